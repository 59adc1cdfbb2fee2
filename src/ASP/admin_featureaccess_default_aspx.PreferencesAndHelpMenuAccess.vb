' Builds the web controls for the Preferences table rows, the Help menu heading, and the Help
' table rows of the feature-access page. Each row combines a raw-HTML LiteralControl that closes
' the previous cell and opens the next, an Image icon, a label literal that opens a centered cell,
' and a LinkButton whose visible content is a separate "Set Permissions" literal. The literals
' close tags opened by the fragment before them, so the HTML is well formed only when the pieces
' are emitted in the sequence shown. Every builder reports its control to
' __PageInspector_SetTraceData before returning it, with True for literals and False for images
' and buttons.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_featureaccess_default_aspx
    Inherits Global.admin_featureaccess_Default

    ''' <summary>
    ''' Closes the previous heading cell and table, then opens a mystyle table with a header row
    ''' ("Menu" at 330px and an empty 125px column). It then opens the first data row with a plain
    ''' cell for the Preferences icon. Unlike the Tools table, this table's first data row has no
    ''' alternateRow class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control103() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </table>" & vbCrLf & "                                    <table cellpadding=""0"" cellspacing=""0"" class=""mystyle"">" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 330px;"">Menu</td>" & vbCrLf & "                                            <td style=""width: 125px;""></td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                         <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 26504, 589, True})
        Return literal
    End Function

    ''' <summary>
    ''' Preferences icon. The control is stored in Image26 before the skin is applied, and the skin
    ''' is applied before ID, ImageUrl and ImageAlign are set, so those explicit values override the
    ''' skin.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage26() As Global.System.Web.UI.WebControls.Image
        Dim imageControl As New Global.System.Web.UI.WebControls.Image()
        Image26 = imageControl
        imageControl.ApplyStyleSheetSkin(Me)
        imageControl.ID = "Image26"
        imageControl.ImageUrl = "~/images/black-preferences-16.png"
        imageControl.ImageAlign = ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {imageControl, Nothing, 27093, 108, False})
        Return imageControl
    End Function

    ''' <summary>
    ''' Finishes the Preferences cell with a non-breaking space and the label, then opens the
    ''' centered plain cell that LinkButton30 renders into.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control104() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;Preferences</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 27201, 150, True})
        Return literal
    End Function

    ''' <summary>
    ''' Text for LinkButton30. It is a fresh literal instance because a control can belong to only
    ''' one parent.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control105() As LiteralControl
        Dim literal As New LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 27443, 15, True})
        Return literal
    End Function

    ''' <summary>
    ''' Link for the Preferences row. After the skin, it gets the stLink class and CausesValidation
    ''' False, so clicking it posts back without running validators. The literal is attached through
    ''' IParserAccessor as if it were written between the tags, and the ID must stay unique within
    ''' the naming container because postback events are routed by it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton30() As LinkButton
        Dim button As New LinkButton()
        LinkButton30 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton30"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim literal As LiteralControl = __BuildControl__control105()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 27351, 124, False})
        Return button
    End Function

    ''' <summary>
    ''' Closes the Preferences row and opens the next row with an alternateRow first cell, so the
    ''' two rows in this table differ in class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control106() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 27475, 265, True})
        Return literal
    End Function

    ''' <summary>
    ''' Email-templates icon, placed in the alternateRow cell for the "Email Notifications" row. The
    ''' "~/" path resolves from the application root.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage19() As Global.System.Web.UI.WebControls.Image
        Dim imageControl As New Global.System.Web.UI.WebControls.Image()
        Image19 = imageControl
        imageControl.ApplyStyleSheetSkin(Me)
        imageControl.ID = "Image19"
        imageControl.ImageUrl = "~/images/black-email-templates-16.png"
        imageControl.ImageAlign = ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {imageControl, Nothing, 27740, 112, False})
        Return imageControl
    End Function

    ''' <summary>
    ''' Label "Email Notifications", then a second cell that carries both the alternateRow class and
    ''' the centered style, so the class covers both cells of the row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control107() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;Email Notifications</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 27852, 179, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control108() As LiteralControl
        Dim literal As New LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 28123, 15, True})
        Return literal
    End Function

    ''' <summary>
    ''' Link for the email-notifications row, filled from __BuildControl__control108 and kept in
    ''' LinkButton23.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton23() As LinkButton
        Dim button As New LinkButton()
        LinkButton23 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton23"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim literal As LiteralControl = __BuildControl__control108()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 28031, 124, False})
        Return button
    End Function

    ''' <summary>
    ''' Ends the Preferences table and opens a heading table with a 350px cell containing a title
    ''' div. The div is left open here and closed by __BuildControl__control110, so those two
    ''' fragments must be edited together.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control109() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </table>" & vbCrLf & vbCrLf & "                                    <table cellpadding=""0"" cellspacing=""0"" style=""padding-top: 10px;"">" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 350px;""><div class=""title"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 28155, 387, True})
        Return literal
    End Function

    ''' <summary>
    ''' Help icon, placed inside the title div before the "Help Menu" text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage37() As Global.System.Web.UI.WebControls.Image
        Dim imageControl As New Global.System.Web.UI.WebControls.Image()
        Image37 = imageControl
        imageControl.ApplyStyleSheetSkin(Me)
        imageControl.ID = "Image37"
        imageControl.ImageUrl = "~/images/black-help-16.png"
        imageControl.ImageAlign = ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {imageControl, Nothing, 28542, 101, False})
        Return imageControl
    End Function

    ''' <summary>
    ''' Closes the title div and cell, then opens a 125px cell with 7px top padding. That cell holds
    ''' LinkButton29 beside the heading rather than inside a menu row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control110() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;Help Menu</div></td>" & vbCrLf & "                                            <td style=""width: 125px; padding-top: 7px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 28643, 116, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control111() As LiteralControl
        Dim literal As New LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 28851, 15, True})
        Return literal
    End Function

    ''' <summary>
    ''' Heading-level link for the Help menu, filled from __BuildControl__control111.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton29() As LinkButton
        Dim button As New LinkButton()
        LinkButton29 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton29"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim literal As LiteralControl = __BuildControl__control111()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 28759, 124, False})
        Return button
    End Function

    ''' <summary>
    ''' Closes the Help heading table and opens the Help mystyle table with the same header row as
    ''' the Preferences table. Its first data row starts with a plain cell for the browser-extension
    ''' entry.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control112() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </table>" & vbCrLf & "                                    <table cellpadding=""0"" cellspacing=""0"" class=""mystyle"">" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 330px;"">Menu</td>" & vbCrLf & "                                            <td style=""width: 125px;""></td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                         <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 28883, 589, True})
        Return literal
    End Function

    ''' <summary>
    ''' Icon for the "Browser Extension Manual" row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage39() As Global.System.Web.UI.WebControls.Image
        Dim imageControl As New Global.System.Web.UI.WebControls.Image()
        Image39 = imageControl
        imageControl.ApplyStyleSheetSkin(Me)
        imageControl.ID = "Image39"
        imageControl.ImageUrl = "~/images/black-chrome-16.png"
        imageControl.ImageAlign = ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {imageControl, Nothing, 29472, 103, False})
        Return imageControl
    End Function

    ''' <summary>
    ''' Browser-extension label, then the centered plain cell for LinkButton36.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control113() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;Browser Extension Manual</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 29575, 163, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control114() As LiteralControl
        Dim literal As New LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 29830, 15, True})
        Return literal
    End Function

    ''' <summary>
    ''' Link for the browser-extension row. Like every link in these builders, it is stored in its
    ''' member before configuration, and ApplyStyleSheetSkin runs first.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton36() As LinkButton
        Dim button As New LinkButton()
        LinkButton36 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton36"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim literal As LiteralControl = __BuildControl__control114()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 29738, 124, False})
        Return button
    End Function

    ''' <summary>
    ''' Opens an alternateRow row for the guided-tour entry, after the plain browser-extension row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 29862, 265, True})
        Return literal
    End Function

    ''' <summary>
    ''' Guided-tour icon in the alternateRow cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage28() As Global.System.Web.UI.WebControls.Image
        Dim imageControl As New Global.System.Web.UI.WebControls.Image()
        Image28 = imageControl
        imageControl.ApplyStyleSheetSkin(Me)
        imageControl.ID = "Image28"
        imageControl.ImageUrl = "~/images/black-guided-tour-16.png"
        imageControl.ImageAlign = ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {imageControl, Nothing, 30127, 108, False})
        Return imageControl
    End Function

    ''' <summary>
    ''' Label "Guided Tour" with an alternateRow centered cell for LinkButton32.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control116() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;Guided Tour</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30235, 171, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As LiteralControl
        Dim literal As New LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30498, 15, True})
        Return literal
    End Function

    ''' <summary>
    ''' Link for the guided-tour row, filled from __BuildControl__control117.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton32() As LinkButton
        Dim button As New LinkButton()
        LinkButton32 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton32"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim literal As LiteralControl = __BuildControl__control117()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 30406, 124, False})
        Return button
    End Function

    ''' <summary>
    ''' Plain row for the mobile-client entry, continuing the switch between plain and alternateRow
    ''' rows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30530, 244, True})
        Return literal
    End Function

    ''' <summary>
    ''' Mobile icon for the "Mobile Client Manual" row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage29() As Global.System.Web.UI.WebControls.Image
        Dim imageControl As New Global.System.Web.UI.WebControls.Image()
        Image29 = imageControl
        imageControl.ApplyStyleSheetSkin(Me)
        imageControl.ID = "Image29"
        imageControl.ImageUrl = "~/images/black-mobile-16.png"
        imageControl.ImageAlign = ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {imageControl, Nothing, 30774, 103, False})
        Return imageControl
    End Function

    ''' <summary>
    ''' Mobile-client label and a centered plain cell for LinkButton33.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control119() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;Mobile Client Manual</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30877, 159, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As LiteralControl
        Dim literal As New LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 31128, 15, True})
        Return literal
    End Function

    ''' <summary>
    ''' Link for the mobile-client row, filled from __BuildControl__control120.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton33() As LinkButton
        Dim button As New LinkButton()
        LinkButton33 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton33"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim literal As LiteralControl = __BuildControl__control120()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 31036, 124, False})
        Return button
    End Function

    ''' <summary>
    ''' Opens an alternateRow row for the "Online Help" entry.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 31160, 265, True})
        Return literal
    End Function

    ''' <summary>
    ''' The "Online Help" row uses the web-servers image file as its icon. This URL is the only
    ''' place that ties the row to that image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage30() As Global.System.Web.UI.WebControls.Image
        Dim imageControl As New Global.System.Web.UI.WebControls.Image()
        Image30 = imageControl
        imageControl.ApplyStyleSheetSkin(Me)
        imageControl.ID = "Image30"
        imageControl.ImageUrl = "~/images/black-web-servers-16.png"
        imageControl.ImageAlign = ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {imageControl, Nothing, 31425, 108, False})
        Return imageControl
    End Function

    ''' <summary>
    ''' Label "Online Help", then an alternateRow centered cell for LinkButton34.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;Online Help</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 31533, 171, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control123() As LiteralControl
        Dim literal As New LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 31796, 15, True})
        Return literal
    End Function

    ''' <summary>
    ''' Link for the online-help row, filled from __BuildControl__control123.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton34() As LinkButton
        Dim button As New LinkButton()
        LinkButton34 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton34"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim literal As LiteralControl = __BuildControl__control123()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 31704, 124, False})
        Return button
    End Function

    ''' <summary>
    ''' Opens a plain row for the password-reset-portal manual after the alternateRow "Online Help"
    ''' row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control124() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 31828, 244, True})
        Return literal
    End Function

    ''' <summary>
    ''' Reset-portal icon, placed in the plain cell just opened.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage14() As Global.System.Web.UI.WebControls.Image
        Dim imageControl As New Global.System.Web.UI.WebControls.Image()
        Image14 = imageControl
        imageControl.ApplyStyleSheetSkin(Me)
        imageControl.ID = "Image14"
        imageControl.ImageUrl = "~/images/black-reset-portal-16.png"
        imageControl.ImageAlign = ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {imageControl, Nothing, 32072, 109, False})
        Return imageControl
    End Function

    ''' <summary>
    ''' Label "Password Reset Portal User Manual" and the centered plain cell for LinkButton13.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;Password Reset Portal User Manual</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 32181, 172, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control126() As LiteralControl
        Dim literal As New LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 32445, 15, True})
        Return literal
    End Function

    ''' <summary>
    ''' Link for the reset-portal row, filled from __BuildControl__control126 and kept in
    ''' LinkButton13.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton13() As LinkButton
        Dim button As New LinkButton()
        LinkButton13 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton13"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim literal As LiteralControl = __BuildControl__control126()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 32353, 124, False})
        Return button
    End Function

    ''' <summary>
    ''' Opens the next row with a plain cell, the same as the row before it. As a result, the
    ''' reset-portal and remote-site-agent rows both lack the alternateRow class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control127() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 32477, 244, True})
        Return literal
    End Function

    ''' <summary>
    ''' Building icon for the "Remote Site Agent Manual" row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage15() As Global.System.Web.UI.WebControls.Image
        Dim imageControl As New Global.System.Web.UI.WebControls.Image()
        Image15 = imageControl
        imageControl.ApplyStyleSheetSkin(Me)
        imageControl.ID = "Image15"
        imageControl.ImageUrl = "~/images/black-building-16.png"
        imageControl.ImageAlign = ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {imageControl, Nothing, 32721, 105, False})
        Return imageControl
    End Function

    ''' <summary>
    ''' Label for the remote-site-agent row, followed by the opening of a centered plain cell whose
    ''' content and closing tags come from the fragments that follow.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control128() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;Remote Site Agent Manual</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 32826, 163, True})
        Return literal
    End Function

End Class
End Namespace
