' Builds the controls for a run of table rows. Each row pairs an icon and a label with a "Set
' Permissions" link button. Every method creates one control, configures it, passes it to
' __PageInspector_SetTraceData and returns it. Each button builder calls a literal builder for its
' caption and adds that literal as parsed content. The HTML fragments leave cells and rows open
' for the next piece, so the markup is well formed only when the pieces are placed in the order
' they appear here, ending with control142. Button and image builders also store their control in
' the page member of the same name, which is how the rest of the page reaches them.
Namespace ASP
Partial Public Class admin_featureaccess_default_aspx
    Inherits Global.admin_featureaccess_Default

    '''<summary>
    '''__BuildControl__control129 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control129() As System.Web.UI.LiteralControl

        ' Each call creates a new literal, so each button gets its own caption object, since a
        ' control can have only one parent. The same text is built again in control132,
        ' control135, control138 and control141, so renaming all five buttons means editing all
        ' five builders.
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("Set Permissions")

        ' The array passed here holds the control, Nothing, two integers and a flag. The literal
        ' builders pass True and the button and image builders pass False.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33081, 15, true})

        Return __ctrl

    End Function

    '''<summary>
    '''LinkButton11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton11() As System.Web.UI.WebControls.LinkButton

        ' Runs in this order: create the button, publish it to the member, apply the skin, set
        ' properties, attach the caption, and record trace data.
        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        ' Publishing the button in LinkButton11 is what lets the page's other code reach this
        ' instance. Without it the member stays unset.
        Me.LinkButton11 = __ctrl

        ' The stylesheet skin is applied before the explicit settings below, so the ID, CssClass
        ' and CausesValidation set here replace any values the skin supplied.
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "LinkButton11"

        ' All five permission buttons use stLink, so one CSS rule styles them together.
        __ctrl.CssClass = "stLink"

        ' With validation off, a click posts back without running the page's validators, so an
        ' invalid field elsewhere on the page cannot block the permission link.
        __ctrl.CausesValidation = false

        ' The caption goes in through IParserAccessor, the same route used for content nested
        ' between a control's tags, so the button treats the literal as its parsed inner content.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control129

        __parser.AddParsedSubObject(__ctrl1)

        ' The button is returned with its caption already attached, so the caller only has to
        ' place it in the control tree.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32989, 124, false})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control130 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control130() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Closes the cell that holds LinkButton11 and that cell's row. It then opens the first new
        ' row and a first cell with class alternateRow, which stays open for Image16 and the label
        ' after it.
        __ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                "& _ 
"")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33113, 265, true})

        Return __ctrl

    End Function

    '''<summary>
    '''Image16 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage16() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image

        ' Stores the icon in the Image16 member, the same way the button builders publish their
        ' buttons.
        Me.Image16 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Image16"

        ' The ~ prefix resolves the path against the application root, so the icon URL does not
        ' depend on the folder this page is served from.
        __ctrl.ImageUrl = "~/images/black-security-admins-16.png"

        ' Baseline alignment keeps the icon level with the text of the label that follows it in
        ' the same cell.
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33378, 112, false})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control131 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control131() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The leading &nbsp; keeps a space between the icon and the label. The fragment then
        ' closes the first cell and opens a centered second cell that repeats the row's
        ' alternateRow class. That cell is left open for LinkButton19.
        __ctrl = New System.Web.UI.LiteralControl("&nbsp;Security Administrators Manual</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-al"& _ 
"ign: center;"">" & vbCrLf & "                                                "& _ 
"")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33490, 190, true})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control132 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control132() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Caption for LinkButton19.
        __ctrl = New System.Web.UI.LiteralControl("Set Permissions")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33772, 15, true})

        Return __ctrl

    End Function

    '''<summary>
    '''LinkButton19 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton19() As System.Web.UI.WebControls.LinkButton

        ' Follows the same steps as the LinkButton11 builder. Only the member, the ID and the
        ' caption builder differ.
        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        Me.LinkButton19 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        ' The ID must stay unique within the page's naming container, or the page cannot tell the
        ' five buttons apart.
        __ctrl.ID = "LinkButton19"

        __ctrl.CssClass = "stLink"

        __ctrl.CausesValidation = false

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control132

        __parser.AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33680, 124, false})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control133 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control133() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Closes the shaded row and opens a plain row whose first cell has no class. Shading
        ' therefore alternates: rows one and three (security administrators, web API) use
        ' alternateRow, and rows two and four (user manual, what's new) do not.
        __ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "& _ 
"")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33804, 244, true})

        Return __ctrl

    End Function

    '''<summary>
    '''Image27 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage27() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image

        ' Icon for the plain user manual row, stored in Image27.
        Me.Image27 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Image27"

        __ctrl.ImageUrl = "~/images/black-user-accounts-16.png"

        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34048, 110, false})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control134 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control134() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Label for the plain row. Its centered cell also omits alternateRow to match the row.
        ' Moving a row to the other shading means changing the class in both its row-opening
        ' fragment and its label fragment.
        __ctrl = New System.Web.UI.LiteralControl("&nbsp;User Manual</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "& _ 
"")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34158, 150, true})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control135 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control135() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Caption for LinkButton31.
        __ctrl = New System.Web.UI.LiteralControl("Set Permissions")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34400, 15, true})

        Return __ctrl

    End Function

    '''<summary>
    '''LinkButton31 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton31() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        ' Button numbers do not follow row order. LinkButton31 sits in the user manual row and
        ' LinkButton20 in the web API row, so a row is found by its member name, not by the
        ' number's position.
        Me.LinkButton31 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "LinkButton31"

        __ctrl.CssClass = "stLink"

        ' Like the other permission buttons, this one skips validation on postback.
        __ctrl.CausesValidation = false

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control135

        __parser.AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34308, 124, false})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control136 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control136() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Same close-and-open sequence as control130. It ends the user manual row and starts the
        ' third row, shaded again with alternateRow.
        __ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                "& _ 
"")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34432, 265, true})

        Return __ctrl

    End Function

    '''<summary>
    '''Image20 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage20() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image

        ' Icon for the web API row, stored in Image20.
        Me.Image20 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Image20"

        __ctrl.ImageUrl = "~/images/black-web-api-16.png"

        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34697, 104, false})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control137 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control137() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Label and centered alternateRow cell for the third row. The cell stays open for
        ' LinkButton20.
        __ctrl = New System.Web.UI.LiteralControl("&nbsp;Web API Documentation</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-al"& _ 
"ign: center;"">" & vbCrLf & "                                                "& _ 
"")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34801, 181, true})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control138 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control138() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Caption for LinkButton20.
        __ctrl = New System.Web.UI.LiteralControl("Set Permissions")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35074, 15, true})

        Return __ctrl

    End Function

    '''<summary>
    '''LinkButton20 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton20() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        ' LinkButton20 is the button placed in the web API row's open cell.
        Me.LinkButton20 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "LinkButton20"

        __ctrl.CssClass = "stLink"

        __ctrl.CausesValidation = false

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control138

        __parser.AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34982, 124, false})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control139 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control139() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Same sequence as control133: it closes the shaded row and opens the plain fourth row.
        ' The extra spaces after </tr> are whitespace between rows and do not change the rendered
        ' table.
        __ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>                                        " & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "& _ 
"")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35106, 284, true})

        Return __ctrl

    End Function

    '''<summary>
    '''Image31 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage31() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image

        ' Icon for the what's new row, stored in Image31.
        Me.Image31 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Image31"

        __ctrl.ImageUrl = "~/images/black-new-16.png"

        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35390, 100, false})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control140 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control140() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Label for the plain fourth row, with an unclassed centered cell left open for
        ' LinkButton35.
        __ctrl = New System.Web.UI.LiteralControl("&nbsp;Whats New</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "& _ 
"")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35490, 148, true})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control141 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control141() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Caption for LinkButton35.
        __ctrl = New System.Web.UI.LiteralControl("Set Permissions")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35730, 15, true})

        Return __ctrl

    End Function

    '''<summary>
    '''LinkButton35 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton35() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        ' LinkButton35 is the last button. Anything rendered after it belongs to control142's
        ' closing markup.
        Me.LinkButton35 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "LinkButton35"

        __ctrl.CssClass = "stLink"

        __ctrl.CausesValidation = false

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control141

        __parser.AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35638, 124, false})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control142 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control142() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Closes everything still open after LinkButton35: its cell and row, the inner table, the
        ' enclosing cell, row and table, and the div. A new row's fragments must come before this
        ' one, or the row would render outside the tables.
        __ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </table>" & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    " & vbCrLf & "                    </div>" & vbCrLf & "                ")

        ' Recorded like the other literals, with the flag set to True.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35762, 320, true})

        Return __ctrl

    End Function

End Class
End Namespace
