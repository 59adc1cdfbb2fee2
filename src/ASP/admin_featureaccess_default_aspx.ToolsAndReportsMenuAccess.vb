' Builds one stretch of the page's control tree: a table of tool rows (Account Discovery, Password
' Generator, Password Resets In Progress, Self Destruct Message), then a Reports Menu section with
' Auditing, Auditing Graphs and Scheduled Reports rows, then the heading of a Preferences Menu
' section. Each row combines an icon Image, a literal holding the label and surrounding table
' markup, and a Set Permissions LinkButton whose caption comes from its own small literal builder.
' The literal builders emit raw HTML fragments that open and close cells, rows and tables, so the
' markup is well formed only when the controls are emitted in their intended sequence. Every
' builder creates a new control, stores server controls in page fields, applies the stylesheet
' theme skin before setting properties, passes the control to __PageInspector_SetTraceData, and
' returns it without attaching it to a parent, leaving placement to the caller.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_featureaccess_default_aspx
    Inherits Global.admin_featureaccess_Default

    '''<summary>
    '''__BuildControl__control77 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control77() As System.Web.UI.LiteralControl
        ' Produces the markup that finishes the Account Discovery label cell and opens the
        ' centered cell that holds that row's Set Permissions link. A LiteralControl renders its
        ' text without HTML encoding, so the &nbsp; entity and the tags reach the browser exactly
        ' as written. The DebuggerNonUserCode attribute on each builder makes the debugger treat
        ' it as non-user code, so Just My Code stepping passes over it.
        Dim ctrl As System.Web.UI.LiteralControl

        ' The string is split by a line continuation in the middle of the class name alternateRow.
        ' The pieces are concatenated before the control is created, so an edit must keep both
        ' halves joined or the class name breaks. The class gives this row's second cell the same
        ' shading as its first.
        ctrl = New System.Web.UI.LiteralControl("&nbsp;Account Discovery</td>" + vbCrLf + "                                            <td class=""alternateRo" & _
            "w"" style=""text-align: center;"">" + vbCrLf + "                                                ")

        ' Each builder passes an array holding the new control, Nothing, two integers and a
        ' Boolean to __PageInspector_SetTraceData. The Boolean is true in every literal builder
        ' here and false in every Image and LinkButton builder. The call comes just before the
        ' return, so it runs for every control built.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20544, 177, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control78 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control78() As System.Web.UI.LiteralControl
        ' Supplies the caption for LinkButton14 and is called only from
        ' __BuildControlLinkButton14. It returns a new literal on each call, so the link never
        ' shares its child with another control.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("Set Permissions")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20813, 15, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLinkButton14 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton14() As System.Web.UI.WebControls.LinkButton
        ' Builds the Account Discovery row's Set Permissions link. The order matters: the control
        ' is stored in the LinkButton14 field first so page code can reach it, then the stylesheet
        ' theme skin is applied, and only afterwards are ID, CssClass and CausesValidation set, so
        ' those explicit values override anything the skin supplies.
        Dim ctrl As System.Web.UI.WebControls.LinkButton

        ctrl = New System.Web.UI.WebControls.LinkButton

        ' The page field is reassigned on every call, so it always refers to the most recently
        ' built instance.
        Me.LinkButton14 = ctrl

        ' ApplyStyleSheetSkin uses the page passed in to find the StyleSheetTheme skin for
        ' LinkButton. If it were called after the property assignments, skin values would
        ' overwrite them.
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "LinkButton14"
        ctrl.CssClass = "stLink"
        ' With validation switched off, clicking the link posts back without running the page's
        ' validators, so an invalid field elsewhere on the page cannot block it.
        ctrl.CausesValidation = false
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control78

        ' Control exposes AddParsedSubObject only as a protected member, with public access
        ' through the IParserAccessor interface, which is why the cast is needed. For a LinkButton
        ' that has no child controls, a LiteralControl added this way becomes its Text, which
        ' gives the link the caption Set Permissions.
        CType(ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20721, 124, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control79 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control79() As System.Web.UI.LiteralControl
        ' Closes the Account Discovery link cell and its row, then opens the next row and its
        ' first cell without the alternateRow class. The Password Generator icon and label go into
        ' that cell.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("" + vbCrLf + "                                            </td>" + vbCrLf + "                                        <" & _
            "/tr>" + vbCrLf + "                                        <tr>" + vbCrLf + "                                            <td>" + vbCrLf + "                                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20845, 244, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlImage3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage3() As System.Web.UI.WebControls.Image
        ' Builds the Password Generator icon. The tilde in ImageUrl is resolved against the
        ' application root when the image renders, so the path stays valid wherever the page sits.
        ' Baseline alignment keeps the icon level with the label text that follows it in the same
        ' cell.
        Dim ctrl As System.Web.UI.WebControls.Image

        ctrl = New System.Web.UI.WebControls.Image

        Me.Image3 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "Image3"
        ctrl.ImageUrl = "~/images/black-password-generators-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21089, 115, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control80 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control80() As System.Web.UI.LiteralControl
        ' The label shares its cell with Image3. This fragment ends that cell and opens a centered
        ' cell with no alternateRow class, so it matches the row's first cell.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("&nbsp;Password Generator</td>" + vbCrLf + "                                            <td style=""te" & _
            "xt-align: center;"">" + vbCrLf + "                                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21204, 157, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control81 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control81() As System.Web.UI.LiteralControl
        ' Caption for LinkButton10. It is used only by __BuildControlLinkButton10.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("Set Permissions")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21453, 15, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLinkButton10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton10() As System.Web.UI.WebControls.LinkButton
        ' Follows the same build sequence as LinkButton14, for the Password Generator row. Control
        ' IDs must be unique within their naming container, so a copied builder needs a new ID as
        ' well as its own field.
        Dim ctrl As System.Web.UI.WebControls.LinkButton

        ctrl = New System.Web.UI.WebControls.LinkButton

        Me.LinkButton10 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "LinkButton10"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = false
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control81

        CType(ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21361, 124, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control82 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control82() As System.Web.UI.LiteralControl
        ' Emits the same markup as __BuildControl__control79 but through a separate builder that
        ' returns its own control, because a control instance can have only one parent in the
        ' tree. It opens the Password Resets In Progress row.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("" + vbCrLf + "                                            </td>" + vbCrLf + "                                        <" & _
            "/tr>" + vbCrLf + "                                        <tr>" + vbCrLf + "                                            <td>" + vbCrLf + "                                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21485, 244, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlImage18 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage18() As System.Web.UI.WebControls.Image
        ' Icon for the Password Resets In Progress row, stored in Image18 so page code can reach
        ' it after the tree is built.
        Dim ctrl As System.Web.UI.WebControls.Image

        ctrl = New System.Web.UI.WebControls.Image

        Me.Image18 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "Image18"
        ctrl.ImageUrl = "~/images/black-pending-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21729, 104, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control83 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control83() As System.Web.UI.LiteralControl
        ' Ends the label cell that holds Image18 and this text, then opens the unshaded, centered
        ' cell for LinkButton22.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("&nbsp;Password Resets In Progress</td>" + vbCrLf + "                                            <t" & _
            "d style=""text-align: center;"">" + vbCrLf + "                                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21833, 166, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control84 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control84() As System.Web.UI.LiteralControl
        ' Caption for LinkButton22. Only __BuildControlLinkButton22 calls it.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("Set Permissions")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22091, 15, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLinkButton22 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton22() As System.Web.UI.WebControls.LinkButton
        ' Builds the Password Resets In Progress link. Every Set Permissions link in this file
        ' uses the CssClass stLink, so a single stylesheet rule restyles them all.
        Dim ctrl As System.Web.UI.WebControls.LinkButton

        ctrl = New System.Web.UI.WebControls.LinkButton

        Me.LinkButton22 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "LinkButton22"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = false
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control84

        CType(ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21999, 124, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control85 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control85() As System.Web.UI.LiteralControl
        ' Closes the Password Resets In Progress row and opens the Self Destruct Message row. The
        ' first cell has no alternateRow class, matching the centered cell that
        ' __BuildControl__control86 opens.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("" + vbCrLf + "                                            </td>" + vbCrLf + "                                        <" & _
            "/tr>" + vbCrLf + "                                        <tr>" + vbCrLf + "                                            <td>" + vbCrLf + "                                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22123, 244, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlImage17 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage17() As System.Web.UI.WebControls.Image
        ' Icon for the Self Destruct Message row. Its skin is applied before ImageUrl and
        ' ImageAlign are set, so those values take precedence over the theme.
        Dim ctrl As System.Web.UI.WebControls.Image

        ctrl = New System.Web.UI.WebControls.Image

        Me.Image17 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "Image17"
        ctrl.ImageUrl = "~/images/black-self-destruct-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22367, 110, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control86 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control86() As System.Web.UI.LiteralControl
        ' Ends the Self Destruct Message label cell and opens the centered cell for LinkButton12,
        ' the last link in the tools table.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("&nbsp;Self Destruct Message</td>" + vbCrLf + "                                            <td s" & _
            "tyle=""text-align: center;"">" + vbCrLf + "                                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22477, 160, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control87 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control87() As System.Web.UI.LiteralControl
        ' Caption for LinkButton12. Only __BuildControlLinkButton12 calls it.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("Set Permissions")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22729, 15, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLinkButton12 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton12() As System.Web.UI.WebControls.LinkButton
        ' Builds the Self Destruct Message link and stores it in LinkButton12. Postbacks from it
        ' skip validation in the same way as the other links.
        Dim ctrl As System.Web.UI.WebControls.LinkButton

        ctrl = New System.Web.UI.WebControls.LinkButton

        Me.LinkButton12 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "LinkButton12"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = false
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control87

        CType(ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22637, 124, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control88 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control88() As System.Web.UI.LiteralControl
        ' Ends the last row and the tools table, then starts a separate header table for the
        ' Reports section. The header's first cell is 350 pixels wide and holds a title div that
        ' is left open, so the icon and the title text go inside it before
        ' __BuildControl__control89 closes it.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("" + vbCrLf + "                                            </td>" + vbCrLf + "                                        <" & _
            "/tr>" + vbCrLf + "                                    </table>" + vbCrLf + vbCrLf + "                               " & _
            "     <table cellpadding=""0"" cellspacing=""0"" style=""padding-top: 10px;"">" + vbCrLf + "                                        <tr>" + vbCrLf + "                                 " & _
            "           <td style=""width: 350px;""><div class=""title"">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22761, 387, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlImage35 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage35() As System.Web.UI.WebControls.Image
        ' Icon beside the Reports Menu title. It uses the same image file as Image24, but each is
        ' a separate Image control because each needs its own ID and field.
        Dim ctrl As System.Web.UI.WebControls.Image

        ctrl = New System.Web.UI.WebControls.Image

        Me.Image35 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "Image35"
        ctrl.ImageUrl = "~/images/black-reporting-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23148, 106, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control89 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control89() As System.Web.UI.LiteralControl
        ' Closes the title div and its cell, then opens a 125-pixel cell with 7 pixels of top
        ' padding. The cell is left open to receive LinkButton27, which sits in the section header
        ' rather than in a row.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("&nbsp;Reports Menu</div></td>" + vbCrLf + "                                           " & _
            " <td style=""width: 125px; padding-top: 7px;"">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23254, 119, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control90 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control90() As System.Web.UI.LiteralControl
        ' Caption for LinkButton27. Only __BuildControlLinkButton27 calls it.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("Set Permissions")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23465, 15, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLinkButton27 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton27() As System.Web.UI.WebControls.LinkButton
        ' Builds the Set Permissions link in the Reports Menu header and stores it in
        ' LinkButton27. It is the only link built so far that sits outside a data row.
        Dim ctrl As System.Web.UI.WebControls.LinkButton

        ctrl = New System.Web.UI.WebControls.LinkButton

        Me.LinkButton27 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "LinkButton27"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = false
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control90

        CType(ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23373, 124, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control91 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control91() As System.Web.UI.LiteralControl
        ' Closes the header cell, row and table, then opens a table with the class mystyle. Its
        ' first row is a heading row: Menu over a 330-pixel column and an empty 125-pixel column
        ' above the links. The fragment then opens the first data row and its cell for the
        ' Auditing icon.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("</td>" + vbCrLf + "                                        </tr>" + vbCrLf + "                                    </table>" + vbCrLf + "                     " & _
            "               <table cellpadding=""0"" cellspacing=""0"" class=""mystyle"">" + vbCrLf + "                                        <tr>" + vbCrLf + "        " & _
            "                                    <td style=""width: 330px;"">Menu</td>" + vbCrLf + "                                            <td style=""width: 125px;""></td>" + vbCrLf + "               " & _
            "                         </tr>" + vbCrLf + "                                           <tr>" + vbCrLf + "                                            <td>" + vbCrLf + "                                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23497, 591, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlImage23 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage23() As System.Web.UI.WebControls.Image
        ' Icon for the Auditing row, the first data row of the Reports table.
        Dim ctrl As System.Web.UI.WebControls.Image

        ctrl = New System.Web.UI.WebControls.Image

        Me.Image23 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "Image23"
        ctrl.ImageUrl = "~/images/black-auditing-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24088, 105, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control92 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control92() As System.Web.UI.LiteralControl
        ' Ends the Auditing label cell and opens its centered link cell without alternateRow. The
        ' next row carries that class, so the rows alternate between plain and shaded.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("&nbsp;Auditing</td>" + vbCrLf + "                                            <td styl" & _
            "e=""text-align: center;"">" + vbCrLf + "                                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24193, 147, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control93 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control93() As System.Web.UI.LiteralControl
        ' Caption for LinkButton16. Only __BuildControlLinkButton16 calls it.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("Set Permissions")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24432, 15, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLinkButton16 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton16() As System.Web.UI.WebControls.LinkButton
        ' Builds the Auditing link and stores it in LinkButton16. The skin is applied before ID
        ' and CssClass are set, as in the other links.
        Dim ctrl As System.Web.UI.WebControls.LinkButton

        ctrl = New System.Web.UI.WebControls.LinkButton

        Me.LinkButton16 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "LinkButton16"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = false
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control93

        CType(ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24340, 124, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control94 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control94() As System.Web.UI.LiteralControl
        ' Closes the Auditing row and opens the Auditing Graphs row with alternateRow on its first
        ' cell. __BuildControl__control95 puts the same class on the second cell, so the two
        ' fragments must be changed together to keep the row's shading consistent.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("" + vbCrLf + "                                            </td>" + vbCrLf + "                                        <" & _
            "/tr>" + vbCrLf + "                                        <tr>" + vbCrLf + "                                            <td class=""alternateRow""" & _
            ">" + vbCrLf + "                                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24464, 265, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlImage24 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage24() As System.Web.UI.WebControls.Image
        ' Icon for the Auditing Graphs row. It shares its image file with Image35 in the section
        ' header.
        Dim ctrl As System.Web.UI.WebControls.Image

        ctrl = New System.Web.UI.WebControls.Image

        Me.Image24 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "Image24"
        ctrl.ImageUrl = "~/images/black-reporting-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24729, 106, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control95 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control95() As System.Web.UI.LiteralControl
        ' Ends the shaded label cell and opens a shaded, centered cell for LinkButton17.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("&nbsp;Auditing Graphs</td>" + vbCrLf + "                                        " & _
            "    <td class=""alternateRow"" style=""text-align: center;"">" + vbCrLf + "                                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24835, 175, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control96 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control96() As System.Web.UI.LiteralControl
        ' Caption for LinkButton17. Only __BuildControlLinkButton17 calls it.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("Set Permissions")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25102, 15, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLinkButton17 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton17() As System.Web.UI.WebControls.LinkButton
        ' Builds the Auditing Graphs link and stores it in LinkButton17.
        Dim ctrl As System.Web.UI.WebControls.LinkButton

        ctrl = New System.Web.UI.WebControls.LinkButton

        Me.LinkButton17 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "LinkButton17"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = false
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control96

        CType(ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25010, 124, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control97 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control97() As System.Web.UI.LiteralControl
        ' Closes the shaded Auditing Graphs row and opens the Scheduled Reports row without
        ' alternateRow, continuing the alternation.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("" + vbCrLf + "                                            </td>" + vbCrLf + "                                        <" & _
            "/tr>" + vbCrLf + "                                        <tr>" + vbCrLf + "                                            <td>" + vbCrLf + "                                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25134, 244, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlImage25 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage25() As System.Web.UI.WebControls.Image
        ' Icon for the Scheduled Reports row, stored in Image25.
        Dim ctrl As System.Web.UI.WebControls.Image

        ctrl = New System.Web.UI.WebControls.Image

        Me.Image25 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "Image25"
        ctrl.ImageUrl = "~/images/black-history-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25378, 104, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control98 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control98() As System.Web.UI.LiteralControl
        ' Ends the Scheduled Reports label cell and opens the plain, centered cell for
        ' LinkButton18, the last link in the Reports table.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("&nbsp;Scheduled Reports</td>" + vbCrLf + "                                           " & _
            " <td style=""text-align: center;"">" + vbCrLf + "                                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25482, 156, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control99 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control99() As System.Web.UI.LiteralControl
        ' Caption for LinkButton18. Only __BuildControlLinkButton18 calls it.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("Set Permissions")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25730, 15, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLinkButton18 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton18() As System.Web.UI.WebControls.LinkButton
        ' Builds the Scheduled Reports link and stores it in LinkButton18.
        Dim ctrl As System.Web.UI.WebControls.LinkButton

        ctrl = New System.Web.UI.WebControls.LinkButton

        Me.LinkButton18 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "LinkButton18"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = false
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control99

        CType(ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25638, 124, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control100 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control100() As System.Web.UI.LiteralControl
        ' Emits the same markup as __BuildControl__control88. It closes the last Reports row and
        ' table, then opens the Preferences header table with its 350-pixel title cell and an open
        ' title div.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("" + vbCrLf + "                                            </td>" + vbCrLf + "                                        <" & _
            "/tr>" + vbCrLf + "                                    </table>" + vbCrLf + vbCrLf + "                               " & _
            "     <table cellpadding=""0"" cellspacing=""0"" style=""padding-top: 10px;"">" + vbCrLf + "                                        <tr>" + vbCrLf + "                                 " & _
            "           <td style=""width: 350px;""><div class=""title"">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25762, 387, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlImage36 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage36() As System.Web.UI.WebControls.Image
        ' Icon placed inside the open title div of the Preferences header.
        Dim ctrl As System.Web.UI.WebControls.Image

        ctrl = New System.Web.UI.WebControls.Image

        Me.Image36 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "Image36"
        ctrl.ImageUrl = "~/images/black-preferences-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26149, 108, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control101 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control101() As System.Web.UI.LiteralControl
        ' Mirrors __BuildControl__control89 with the title Preferences Menu. It closes the div and
        ' title cell and leaves the padded 125-pixel cell open for LinkButton28.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("&nbsp;Preferences Menu</div></td>" + vbCrLf + "                                           " & _
            " <td style=""width: 125px; padding-top: 7px;"">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26257, 123, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control102 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control102() As System.Web.UI.LiteralControl
        ' Caption for LinkButton28. Only __BuildControlLinkButton28 calls it.
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("Set Permissions")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26472, 15, true})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLinkButton28 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton28() As System.Web.UI.WebControls.LinkButton
        ' Builds the Preferences Menu header link and stores it in LinkButton28. The cell that
        ' __BuildControl__control101 opened stays open after this link, so the markup emitted next
        ' has to close that cell along with its row and table.
        Dim ctrl As System.Web.UI.WebControls.LinkButton

        ctrl = New System.Web.UI.WebControls.LinkButton

        Me.LinkButton28 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "LinkButton28"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = false
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control102

        CType(ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26380, 124, false})
        Return ctrl
    End Function

End Class
End Namespace
