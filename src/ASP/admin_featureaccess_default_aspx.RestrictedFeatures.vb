' Builds the Restricted Features part of the admin feature-access page. It has five rows, and each
' row holds a disabled Yes/No radio list, a "Generate Request Code" link button and a code text
' box. Each builder creates one control, stores it in the page field of the same name and returns
' it. The literal builders return the HTML text around those controls, and each literal ends
' inside an open table cell. The controls must therefore be added in this order for each row:
' literal, radio list, literal, button, literal, text box, literal. Row n always uses FeatureN,
' RequestCodeButtonN and CodeN, so the number in an ID is what ties a row together.
Namespace ASP
Partial Public Class admin_featureaccess_default_aspx
    Inherits Global.admin_featureaccess_Default

    ''' <summary>
    ''' Each call creates a new literal, so calling it twice gives two separate controls with the
    ''' same text. Only one may be added, or the closing tags it starts with appear twice.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control179() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        ' Opens by closing an li and a ul that this literal doesn't open, then ends that fieldset
        ' and starts the Restricted Features one. It stops inside an open table cell: the next
        ' control renders into that cell, and the following literal closes it. Moving or dropping
        ' a control between these literals leaves the table markup unbalanced.
        __ctrl = New System.Web.UI.LiteralControl("</li>" & vbCrLf & _
"                                    <li>Once Northgate Software provides you the Unlock Code, enter it at the bottom of the screen and click the 'Unlock' button</li>" & vbCrLf & _
"                                </ul>" & vbCrLf & _
"                       </fieldset>" & vbCrLf & _
vbCrLf & _
"                        <fieldset style=""height: 100%;"">" & vbCrLf & _
"                            <legend class=""title"">Restricted Features</legend>" & vbCrLf & _
"                             " & vbCrLf & _
"                             <strong>Allow Security Administrators to convert Private Password Lists to Shared:</strong><br />" & vbCrLf & _
"                             <table style=""padding: 0px; border: 0px;"">" & vbCrLf & _
"                                 <tr>" & vbCrLf & _
"                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
"                                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 48084, 771, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the Yes item for the first feature list. Value "True" is what the list's
    ''' SelectedValue returns when Yes is chosen, and Boolean.Parse accepts that string.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control181() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As New System.Web.UI.WebControls.ListItem

        ' Value and Text differ. Code that reads SelectedValue sees "True" or "False", while the
        ' page shows Yes or No, so comparing SelectedValue with "Yes" never matches.
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the No item. Neither item here is marked Selected, so neither radio button in the
    ''' pair is checked until something sets a selection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control182() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills the collection it is given, always Yes first and then No. This puts Yes at index 0 and
    ''' No at index 1, and any code that sets SelectedIndex depends on that order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control180(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        ' One local is reused for both items. Each Add takes the item built just before it, so the
        ' collection ends with exactly two entries when it started empty.
        Dim listItem As System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control181()
        __ctrl.Add(listItem)
        listItem = Me.__BuildControl__control182()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Builds the first feature's Yes/No choice. It assigns the new list to Feature1 before
    ''' configuring it, so the page field and the control added to the page are the same object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlFeature1() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As New System.Web.UI.WebControls.RadioButtonList
        Me.Feature1 = __ctrl
        ' The skin is applied before the settings below, so the ID, layout, Enabled state and
        ' items set here take precedence over anything the page's style sheet skin supplies.
        ' Calling it after them would let the skin's values win.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Feature1"
        ' Horizontal layout puts Yes and No side by side on one line, so both fit in the single
        ' table cell that the surrounding literals open.
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' The list renders disabled, so the user can't change it. Browsers don't post disabled
        ' inputs, so on postback the list keeps the selection it had from view state rather than
        ' anything from the form.
        __ctrl.Enabled = False
        ' Passes this list's own Items collection, so the two items belong to Feature1 only. Each
        ' feature list gets its own pair from its own filler.
        Me.__BuildControl__control180(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 48855, 341, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes the cell that holds Feature1 and adds a 10px spacer cell. It then opens the cell for
    ''' the request-code button and ends inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control183() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & _
"                                     </td>" & vbCrLf & _
"                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & vbCrLf & _
"                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
"                                          ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49196, 261, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the first row's request-code link and stores it in RequestCodeButton1. All five
    ''' buttons have the same text and style, so a handler shared by them can tell the rows apart
    ''' only by the sender's ID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequestCodeButton1() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As New System.Web.UI.WebControls.LinkButton
        Me.RequestCodeButton1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequestCodeButton1"
        ' The class is set after the skin is applied, so this class name replaces any CssClass the
        ' skin gave.
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Generate Request Code"
        ' With this set to False, clicking the link doesn't run page validation first. Client-side
        ' validators elsewhere on the page can't block the postback, and the click reaches the
        ' server even when other fields would fail.
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49457, 145, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Has the same structure as the literal before the button: it closes the button's cell, adds a
    ''' spacer and opens the cell for the code text box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control184() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & _
"                                     </td>" & vbCrLf & _
"                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & vbCrLf & _
"                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
"                                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49602, 260, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the text box for the first row's code and stores it in Code1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCode1() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As New System.Web.UI.WebControls.TextBox
        Me.Code1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Code1"
        ' 300.0R is a Double taken as pixels, so the box renders 300px wide. This width is
        ' on-screen size only and is unrelated to the 300 in MaxLength, which counts characters.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxLength is rendered as the input's maxlength attribute, so only the browser stops
        ' typing at 300 characters. Text posted by other means can be longer, so code that reads
        ' Code1 can't rely on this limit.
        __ctrl.MaxLength = 300
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49862, 83, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes the first row's cell, row and table, then writes the heading of the second feature,
    ''' about exporting shared passwords. It opens a new table and stops in the cell where Feature2
    ''' renders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control185() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & _
"                                     </td>" & vbCrLf & _
"                                 </tr>" & vbCrLf & _
"                             </table>                               " & vbCrLf & _
vbCrLf & _
"                             <br /><br />" & vbCrLf & _
vbCrLf & _
"                             <strong>Allow Security Administrators to export shared passwords from within the Administration area:</strong><br />" & vbCrLf & _
"                             <table style=""padding: 0px; border: 0px;"">" & vbCrLf & _
"                                 <tr>" & vbCrLf & _
"                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
"                                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49945, 578, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Holds the same values as the first row's Yes item, but each row builds its own ListItem
    ''' objects, so changing an item in one row leaves the other rows unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control187() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the No item for the second row, added second so that it sits at index 1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control188() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Uses the same Yes-then-No order as the other fillers, so index 0 means Yes in every feature
    ''' list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control186(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control187()
        __ctrl.Add(listItem)
        listItem = Me.__BuildControl__control188()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Builds the second feature's choice, stored in Feature2. It is disabled like the first, and
    ''' enabling one list has no effect on the others.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlFeature2() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As New System.Web.UI.WebControls.RadioButtonList
        Me.Feature2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Feature2"
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Disabled again, so a posted value for Feature2 is taken into account only if the list
        ' has been enabled before the page renders.
        __ctrl.Enabled = False
        Me.__BuildControl__control186(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50523, 341, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Separates Feature2's cell from the second button's cell, with the same 10px spacer as in
    ''' every row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control189() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & _
"                                     </td>" & vbCrLf & _
"                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & vbCrLf & _
"                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
"                                          ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50864, 261, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the second row's request-code link, stored in RequestCodeButton2. Its rendered link
    ''' looks the same as the others, and only the ID differs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequestCodeButton2() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As New System.Web.UI.WebControls.LinkButton
        Me.RequestCodeButton2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequestCodeButton2"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Generate Request Code"
        ' Validation is off here too, so requesting a code for this row works even when another
        ' row's code box would fail validation.
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51125, 145, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes the button cell and opens the cell where Code2 renders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control190() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & _
"                                     </td>" & vbCrLf & _
"                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & vbCrLf & _
"                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
"                                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51270, 260, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the second row's code box, stored in Code2, with the same 300px width and
    ''' 300-character browser limit as the first.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCode2() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As New System.Web.UI.WebControls.TextBox
        Me.Code2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Code2"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 300
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51530, 83, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Ends the second row's table and writes the third heading, about showing and printing the
    ''' emergency access password. It then opens the third table, ending in the cell for Feature3.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control191() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & _
"                                     </td>" & vbCrLf & _
"                                 </tr>" & vbCrLf & _
"                             </table>" & vbCrLf & _
vbCrLf & _
"                            <br /><br />" & vbCrLf & _
vbCrLf & _
"                            <strong>Allow Security Administrators to see and print the Emergency Access login password:</strong><br />" & vbCrLf & _
"                             <table style=""padding: 0px; border: 0px;"">" & vbCrLf & _
"                                 <tr>" & vbCrLf & _
"                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
"                                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51613, 535, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the third row's Yes item, whose value is "True".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control193() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the third row's No item, whose value is "False".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control194() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills Feature3's items with Yes at index 0 and No at index 1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control192(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control193()
        __ctrl.Add(listItem)
        listItem = Me.__BuildControl__control194()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Builds the third feature's choice and stores it in Feature3 before the skin and settings are
    ''' applied.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlFeature3() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As New System.Web.UI.WebControls.RadioButtonList
        Me.Feature3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Feature3"
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Left disabled, so the user sees the current setting but can't change it from the form.
        __ctrl.Enabled = False
        Me.__BuildControl__control192(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52148, 341, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Moves from Feature3's cell to the third button's cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control195() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & _
"                                     </td>" & vbCrLf & _
"                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & vbCrLf & _
"                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
"                                          ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52489, 261, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the third row's request-code link, stored in RequestCodeButton3.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequestCodeButton3() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As New System.Web.UI.WebControls.LinkButton
        Me.RequestCodeButton3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequestCodeButton3"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Generate Request Code"
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52750, 145, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Moves from the third button's cell to the cell for Code3.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control196() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & _
"                                     </td>" & vbCrLf & _
"                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & vbCrLf & _
"                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
"                                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52895, 260, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the text box for the third row's code, stored in Code3.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCode3() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As New System.Web.UI.WebControls.TextBox
        Me.Code3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Code3"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 300
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53155, 83, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes the third table and writes the fourth heading, about letting the emergency access
    ''' login make changes in the Security Administrators menu. It leaves an open cell for Feature4.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control197() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & _
"                                     </td>" & vbCrLf & _
"                                 </tr>" & vbCrLf & _
"                             </table>" & vbCrLf & _
vbCrLf & _
"                             <br /><br />" & vbCrLf & _
vbCrLf & _
"                             <strong>Allow the Emergency Access login to make changes in the Security Administrators menu:</strong><br />" & vbCrLf & _
"                             <table style=""padding: 0px; border: 0px;"">" & vbCrLf & _
"                                 <tr>" & vbCrLf & _
"                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
"                                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53238, 539, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the fourth row's Yes item, with value "True".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control199() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the fourth row's No item, with value "False".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control200() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills Feature4's items. If the order changed, the meaning of SelectedIndex for this row
    ''' would change with it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control198(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control199()
        __ctrl.Add(listItem)
        listItem = Me.__BuildControl__control200()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Builds the fourth feature's choice and stores it in Feature4.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlFeature4() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As New System.Web.UI.WebControls.RadioButtonList
        Me.Feature4 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Feature4"
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.Enabled = False
        Me.__BuildControl__control198(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53777, 341, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Separates Feature4's cell from the fourth button's cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control201() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & _
"                                     </td>" & vbCrLf & _
"                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & vbCrLf & _
"                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
"                                          ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54118, 261, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the fourth row's request-code link, stored in RequestCodeButton4.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequestCodeButton4() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As New System.Web.UI.WebControls.LinkButton
        Me.RequestCodeButton4 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequestCodeButton4"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Generate Request Code"
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54379, 145, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes the fourth button's cell and opens the cell for Code4.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control202() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & _
"                                     </td>" & vbCrLf & _
"                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & vbCrLf & _
"                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
"                                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54524, 260, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the fourth row's code box, stored in Code4.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCode4() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As New System.Web.UI.WebControls.TextBox
        Me.Code4 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Code4"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 300
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54784, 83, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes the fourth table and writes the fifth heading, about allowing multiple open browser
    ''' tabs. It opens the last table, ending in the cell for Feature5.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control203() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & _
"                                     </td>" & vbCrLf & _
"                                 </tr>" & vbCrLf & _
"                             </table>" & vbCrLf & _
"                             " & vbCrLf & _
"                             <br /><br />" & vbCrLf & _
vbCrLf & _
"                             <strong>Allow the use of Multiple Open Tabs in your browser when using Passwordstate (Excludes Permalinks):</strong><br />" & vbCrLf & _
"                             <table style=""padding: 0px; border: 0px;"">" & vbCrLf & _
"                                 <tr>" & vbCrLf & _
"                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
"                                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54867, 582, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the fifth row's Yes item, with value "True".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control205() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the fifth row's No item, with value "False".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control206() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills Feature5's items in the same Yes-then-No order as the other rows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control204(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control205()
        __ctrl.Add(listItem)
        listItem = Me.__BuildControl__control206()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Builds the fifth and last feature choice and stores it in Feature5, disabled like the
    ''' others.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlFeature5() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As New System.Web.UI.WebControls.RadioButtonList
        Me.Feature5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Feature5"
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.Enabled = False
        Me.__BuildControl__control204(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55449, 341, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Moves from Feature5's cell to the last button's cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control207() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & _
"                                     </td>" & vbCrLf & _
"                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & vbCrLf & _
"                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
"                                          ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55790, 261, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the fifth row's request-code link, stored in RequestCodeButton5.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequestCodeButton5() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As New System.Web.UI.WebControls.LinkButton
        Me.RequestCodeButton5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequestCodeButton5"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Generate Request Code"
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56051, 145, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Moves from the last button's cell to the cell for Code5.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control208() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & _
"                                     </td>" & vbCrLf & _
"                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & vbCrLf & _
"                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
"                                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56196, 260, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the fifth row's code box, stored in Code5, which is the last of the five code inputs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCode5() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As New System.Web.UI.WebControls.TextBox
        Me.Code5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Code5"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 300
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56456, 83, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes the fifth row's table and writes a prompt about clearing request codes, ending with
    ''' two non-breaking spaces. It doesn't close the fieldset, so the control added after it
    ''' renders right after the prompt on the same line, inside the Restricted Features fieldset.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control209() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & _
"                                     </td>" & vbCrLf & _
"                                 </tr>" & vbCrLf & _
"                             </table>" & vbCrLf & _
vbCrLf & _
"                             <br /><br />" & vbCrLf & _
"                            If needed, you can clear any Request Codes above by clicking the following button:&nbsp;&nbsp;" & vbCrLf & _
"                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56539, 322, True})
        Return __ctrl

    End Function

End Class
End Namespace
