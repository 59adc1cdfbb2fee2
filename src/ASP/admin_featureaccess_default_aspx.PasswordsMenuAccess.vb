' Builds the web controls for one stretch of the feature-access page. First come the remaining
' rows of a table of password features, then the heading and the start of a separate Tools menu
' table. Each feature row is built from four pieces: a LiteralControl of raw HTML that closes the
' previous cell and opens the next, an Image icon, a second literal holding the label and opening
' a centered cell, and a LinkButton whose visible content is its own "Set Permissions" literal.
' The HTML nests correctly only when the pieces are emitted in the sequence they appear here,
' because each literal closes tags that the one before it opened. Rows switch between a plain
' first cell and one with the alternateRow class. Every builder passes its new control to
' __PageInspector_SetTraceData before returning it; literals pass True as the last array element,
' and images and buttons pass False.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_featureaccess_default_aspx
    Inherits Global.admin_featureaccess_Default

    ''' <summary>
    ''' Creates the link for the row above and stores it in LinkButton2 before setting anything, so
    ''' that member refers to the same instance that renders. ApplyStyleSheetSkin runs first so the
    ''' ID, CssClass and CausesValidation values set after it override anything the page's
    ''' stylesheet-theme skin assigns. With CausesValidation False, a postback from this link does
    ''' not run the page's validators.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton2() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As New System.Web.UI.WebControls.LinkButton()
        LinkButton2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton2"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        ' The link text is not set through the Text property. It is a child literal from
        ' __BuildControl__control51, added through IParserAccessor in the same way content written
        ' between the tags in markup would be.
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control51()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        ' Hands the finished button to the page-inspector hook. The two numbers are passed through
        ' unchanged, and False marks a non-literal control, as it does for each image and button
        ' in these builders.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14284, 123, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the cell that holds LinkButton2 and its row, then opens a new row whose first cell
    ''' has no class. Image7 and the "Add Shared Password List" label that follow are placed inside
    ''' that cell. The newlines and indentation are emitted verbatim as part of the page's HTML.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14407, 244, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the icon for the shared-password-list row. The "~/" prefix in ImageUrl is resolved
    ''' against the application root at render time, so the path does not depend on the page's
    ''' folder. The skin is applied before the explicit properties, so those properties take
    ''' precedence.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage7() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()
        Image7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image7"
        ctrl.ImageUrl = "~/images/black-add-password-list-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14651, 113, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Completes the plain cell opened by __BuildControl__control52 with a non-breaking space and
    ''' the label. It then opens the centered second cell that LinkButton3 renders into. Changing
    ''' one fragment without its neighbour leaves the td tags unbalanced.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl("&nbsp;Add Shared Password List</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14764, 163, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Inner content for LinkButton3. Each link in these builders gets its own "Set Permissions"
    ''' literal instance, because a control can have only one parent.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15018, 15, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Built the same way as LinkButton2: skin first, then the ID, the stLink class and no
    ''' validation, with __BuildControl__control54 parsed in as the visible text. The ID must stay
    ''' unique within its naming container, because postback events are routed back to the control
    ''' by it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton3() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As New System.Web.UI.WebControls.LinkButton()
        LinkButton3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton3"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control54()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14927, 123, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the centered cell and the shared-password-list row, then opens a row whose first cell
    ''' has the alternateRow class. Worked through the sequence: the shared-list row opens with
    ''' "&lt;td&gt;", the bulk-permissions row with "&lt;td class=\"alternateRow\"&gt;", and the
    ''' calendar row with "&lt;td&gt;" again from __BuildControl__control58.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15050, 265, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Bulk-permissions icon. It goes into the alternateRow cell opened by
    ''' __BuildControl__control55 and is followed by its label literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage1() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()
        Image1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image1"
        ctrl.ImageUrl = "~/images/black-bulk-permissions-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15315, 112, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the "Administer Bulk Permissions" label and opens the link cell. In alternateRow rows
    ''' this second cell carries both the alternateRow class and the centered style, while in plain
    ''' rows it carries only the style, so the class covers both cells of the row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl("&nbsp;Administer Bulk Permissions</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15427, 187, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15705, 15, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Link for the bulk-permissions row, filled from __BuildControl__control57. It is stored in
    ''' LinkButton4 before any property is set, like the other links.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton4() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As New System.Web.UI.WebControls.LinkButton()
        LinkButton4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton4"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control57()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15614, 123, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Returns to a plain first cell for the expiring-passwords calendar row, keeping the plain and
    ''' alternateRow rows in turn.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15737, 244, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Calendar icon. ImageAlign.Baseline aligns it with the baseline of the label text in the
    ''' literal that follows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage9() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()
        Image9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image9"
        ctrl.ImageUrl = "~/images/black-calendar-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15981, 104, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Label for the calendar row, then the opening of a centered cell with no class, matching the
    ''' other plain rows in this table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl("&nbsp;Expiring Passwords Calendar</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16085, 166, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16342, 15, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' LinkButton5 wraps the literal from __BuildControl__control60. Like the other links, it
    ''' renders with the stLink class and skips validation on postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton5() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As New System.Web.UI.WebControls.LinkButton()
        LinkButton5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton5"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control60()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16251, 123, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens an alternateRow row for the password-list-templates entry, following the plain
    ''' calendar row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16374, 265, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Templates icon, placed in the alternateRow cell opened just before it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage10() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()
        Image10 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image10"
        ctrl.ImageUrl = "~/images/black-password-list-templates-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16639, 120, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the "Password List Templates" label, then opens a second cell with alternateRow and
    ''' centered text for LinkButton6.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl("&nbsp;Password List Templates</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16759, 183, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17033, 15, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Link for the templates row. Its text comes from __BuildControl__control63, and the control
    ''' is kept in LinkButton6.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton6() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As New System.Web.UI.WebControls.LinkButton()
        LinkButton6 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton6"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control63()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16942, 123, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Plain row for the "Request Access to Password Lists" entry.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17065, 244, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Image11 and Image12 use the same image file, so both request-access rows show the same icon.
    ''' Changing one URL does not change the other.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage11() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()
        Image11 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image11"
        ctrl.ImageUrl = "~/images/black-request-access-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17309, 111, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Label for requesting access to password lists, plus the centered cell for LinkButton7.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl("&nbsp;Request Access to Password Lists</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17420, 171, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17682, 15, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Link for the password-list access row, filled from __BuildControl__control66.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton7() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As New System.Web.UI.WebControls.LinkButton()
        LinkButton7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton7"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control66()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17591, 123, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens an alternateRow row for the "Request Access to Passwords" entry.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17714, 265, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Second use of the request-access icon, this time inside an alternateRow cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage12() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()
        Image12 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image12"
        ctrl.ImageUrl = "~/images/black-request-access-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17979, 111, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Label for requesting access to passwords, with an alternateRow centered cell for
    ''' LinkButton8.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl("&nbsp;Request Access to Passwords</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18090, 187, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control69() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18368, 15, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Link for the password access row, filled from __BuildControl__control69.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton8() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As New System.Web.UI.WebControls.LinkButton()
        LinkButton8 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton8"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control69()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18277, 123, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Plain row for the toggle-visibility entry, which is the last row before this table closes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18400, 244, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Toggle-visibility icon for the final row of the password table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage13() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()
        Image13 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image13"
        ctrl.ImageUrl = "~/images/black-toggle-visibility-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18644, 114, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Label "Toggle All Password Lists Visibility" and the centered cell for LinkButton9.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl("&nbsp;Toggle All Password Lists Visibility</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18758, 175, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19024, 15, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Link for the toggle row, filled from __BuildControl__control72.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton9() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As New System.Web.UI.WebControls.LinkButton()
        LinkButton9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton9"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control72()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18933, 123, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Ends the password table after the toggle row and opens a separate heading table with a 350px
    ''' cell containing a title div. Image33 and the "Tools Menu" text go into that div. The
    ''' matching &lt;/div&gt;&lt;/td&gt; comes from __BuildControl__control74, so the two fragments
    ''' must change together.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </table>" & vbCrLf & vbCrLf & "                                    <table cellpadding=""0"" cellspacing=""0"" style=""padding-top: 10px;"">" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 350px;""><div class=""title"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19056, 387, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Tools icon, placed inside the title div opened by __BuildControl__control73.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage33() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()
        Image33 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image33"
        ctrl.ImageUrl = "~/images/black-tools-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19443, 102, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the title div and cell, then opens a 125px cell with 7px top padding. That cell holds
    ''' LinkButton26 beside the heading rather than inside a menu row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl("&nbsp;Tools Menu</div></td>" & vbCrLf & "                                            <td style=""width: 125px; padding-top: 7px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19545, 117, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19754, 15, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Heading-level link for the Tools menu, filled from __BuildControl__control75 and stored in
    ''' LinkButton26.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton26() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As New System.Web.UI.WebControls.LinkButton()
        LinkButton26 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton26"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control75()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19662, 124, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the heading table and starts the Tools table with class mystyle. It writes a header
    ''' row with "Menu" in a 330px column and an empty 125px column, then opens the first data row,
    ''' whose first cell here has the alternateRow class. The table's columns total 330 + 125 =
    ''' 455px, against the 350 + 125 = 475px of the heading table above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control76() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </table>" & vbCrLf & "                                    " & vbCrLf & "                                    <table cellpadding=""0"" cellspacing=""0"" class=""mystyle"">" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 330px;"">Menu</td>" & vbCrLf & "                                            <td style=""width: 125px;""></td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19786, 647, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Discover-hosts icon, the first thing placed inside the alternateRow cell opened by
    ''' __BuildControl__control76.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage21() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()
        Image21 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image21"
        ctrl.ImageUrl = "~/images/black-discover-hosts-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20433, 111, False})
        Return ctrl
    End Function
End Class
End Namespace
