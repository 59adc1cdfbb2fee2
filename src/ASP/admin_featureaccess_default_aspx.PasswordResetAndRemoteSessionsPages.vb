' Builds the password reset and remote sessions tab panes of the feature-access admin page as
' Telerik RadPageView controls, plus several HTML fragments and a hidden label used around them.
' Each control method creates one control, stores it in the page field of the same name, applies
' the page's stylesheet skin, sets its ID and properties, passes it to
' __PageInspector_SetTraceData, and returns it. The two page-view methods call the smaller methods
' in a fixed sequence and append each result with IParserAccessor.AddParsedSubObject, so the order
' of calls is the order of the rendered markup. Several literal fragments open div and fieldset
' elements that a later fragment closes, so those fragments only form valid HTML in the sequence
' the page-view methods use. Link buttons and radio lists post back without running validation,
' and the radio lists post back as soon as the selection changes.
Namespace ASP
Partial Public Class admin_featureaccess_default_aspx
    Inherits Global.admin_featureaccess_Default

    ''' <summary>
    ''' Holds only HTML comments that mark one tab's end and the password reset tab's start, so it
    ''' adds markup to the response but nothing visible.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                <!-- End of Password List Options Tab -->" & vbCrLf &
            "                               " & vbCrLf &
            "                 <!-- Beginning of Password Reset Options Tab -->" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39450, 177, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens an outer div, a fieldset and an inner div and leaves all three open.
    ''' __BuildControl__control155 closes them, so these two fragments must stay paired, with the
    ''' permissions button between them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                    <div style=""padding: 10px;"">" & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    Please select which users have access to the Password Reset feature detailed below." & vbCrLf &
            "                    <br /><br />" & vbCrLf &
            vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">'Enable Password Reset Option' Permissions</legend>" & vbCrLf &
            "                             <div style=""padding: 10px;"">" & vbCrLf &
            vbCrLf &
            "                                 When creating or editing the settings for a Shared Password List or Password List Template, there is an option called 'Enable Password Resets'." & vbCrLf &
            "                                 <br /><br />" & vbCrLf &
            "                                 You may not wish all Administrators of Password Lists to be able to enable this option. If this is the case, click on the 'Set Permissions' button below and specify which users can use this option - any users who have not been given permission will have the checkbox disabled for them." & vbCrLf &
            "                                 <br /><br />" & vbCrLf &
            "                                 ")
        ' Trace data is set only after the literal's text is complete, so the traced object is the
        ' finished control.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39686, 1068, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the "Set Permissions" link for the password reset pane; the page reaches this
    ''' instance through the EnablePasswordResetButton field, not through a lookup by ID.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlEnablePasswordResetButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As New Global.System.Web.UI.WebControls.LinkButton()
        ' The field is assigned before any property is set, so it always refers to the same
        ' instance that is returned and appended to the pane.
        EnablePasswordResetButton = ctrl
        ' The stylesheet skin is applied before the explicit properties below, so CssClass, Text
        ' and the other values set here take precedence over the skin.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EnablePasswordResetButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Set Permissions"
        ' With CausesValidation off, a click posts back without running page validators, so other
        ' controls' invalid input cannot block this action.
        ctrl.CausesValidation = False
        ' The inline style is written as a raw attribute through IAttributeAccessor and renders
        ' alongside the CssClass. Floating the link left is why the following fragment starts with
        ' line breaks before closing the inner div.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40754, 186, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes, in order, the inner div, the fieldset and the outer div opened by
    ''' __BuildControl__control154. Dropping or reordering either fragment leaves the pane's HTML
    ''' unbalanced.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                 <br /><br />" & vbCrLf &
            "                              </div>" & vbCrLf &
            vbCrLf &
            "                            </fieldset>" & vbCrLf &
            "                            " & vbCrLf &
            "                            <br />" & vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40940, 240, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Assembles the password reset pane from three children in rendering order: the opening text,
    ''' the Set Permissions link, then the closing fragment.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordResetPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
        PasswordResetPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordResetPage"
        ' The opening fragment is built first because it opens the elements that the link sits
        ' inside.
        Dim introText As Global.System.Web.UI.LiteralControl = __BuildControl__control154()
        Dim resetButton As Global.System.Web.UI.WebControls.LinkButton
        Dim closingText As Global.System.Web.UI.LiteralControl
        ' The RadPageView is used through IParserAccessor so children are added the same way
        ' parsed markup would add them; each AddParsedSubObject call appends, so call order fixes
        ' child order.
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(introText)
        resetButton = __BuildControlEnablePasswordResetButton()
        parser.AddParsedSubObject(resetButton)
        closingText = __BuildControl__control155()
        ' The closing fragment must be the last child; appending anything after it would place
        ' that control outside the fieldset and both divs.
        parser.AddParsedSubObject(closingText)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39627, 1575, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' HTML comments only, marking the end of the password reset tab and the start of the remote
    ''' sessions tab.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                <!-- End of Password Reset Options Tab -->" & vbCrLf &
            vbCrLf &
            "                  <!-- Beginning of Remote Sessions Tab -->" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41202, 141, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the outer div, fieldset and inner div for the remote sessions pane and ends with the
    ''' first prompt. These elements stay open until __BuildControl__control175, which
    ''' __BuildControlRemoteSessionsPage appends last.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control157() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                    <div style=""padding: 10px;"">" & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    Please select which users have access to the various features for Remote Session Management." & vbCrLf &
            "                    <br /><br />" & vbCrLf &
            vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">'Remote Session Management' Permissions</legend>" & vbCrLf &
            "                             <div style=""padding: 10px;"">" & vbCrLf &
            "                                                 " & vbCrLf &
            "                                <strong>Specify which users are to use the Client Based version of the Remote Session Launcher:</strong>" & vbCrLf &
            "                                <br /><br />" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41403, 714, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Link for the client-based launcher permissions. Unlike EnablePasswordResetButton it sets no
    ''' inline style, so only CssClass and the skin govern how it looks.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlClientRSLLauncherButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As New Global.System.Web.UI.WebControls.LinkButton()
        ClientRSLLauncherButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ClientRSLLauncherButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Client Based Remote Session Launcher Permissions"
        ' Validation is skipped on postback, as with the other permission links.
        ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42117, 177, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Separates the two launcher links with three line breaks and introduces the browser-based
    ''' launcher link that follows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control158() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            vbCrLf &
            "                                <br /><br /><br />" & vbCrLf &
            vbCrLf &
            "                                <strong>Specify which users are to use the Browser Based version of the Remote Session Launcher:</strong>" & vbCrLf &
            "                                <br /><br />" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42294, 275, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Same construction as ClientRSLLauncherButton; only the ID, field and caption differ, and the
    ''' page tells the two apart by field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlWebRSLLauncherButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As New Global.System.Web.UI.WebControls.LinkButton()
        WebRSLLauncherButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "WebRSLLauncherButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Browser Based Remote Session Launcher Permissions"
        ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42569, 175, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Prompt for the HideRSLControls radio list. It ends with a single line break so the
    ''' horizontal options start on their own line.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control159() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            vbCrLf &
            "                                <br /><br /><br />" & vbCrLf &
            vbCrLf &
            "                                <strong>If users have not been given access to one of the specific Remote Session Launcher types above, do you want to hide additional launch buttons and configuration screens which are not applicable to that feature:</strong><br />" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42744, 356, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' The Yes option carries the string value "True", so the list's SelectedValue for this choice
    ''' is a string that Boolean parsing accepts.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' The No option carries the string value "False"; together with "True" the list yields only
    ''' these two values when an item is selected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes and then No, so Yes is at index 0 and No at index 1. Neither item is marked
    ''' Selected here, so a new list starts with SelectedIndex -1 unless other code selects one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control160(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control161()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control162()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Yes/No list for hiding launcher buttons and screens when a user lacks access to a launcher
    ''' type. Options render side by side because RepeatDirection is horizontal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHideRSLControls() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        HideRSLControls = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HideRSLControls"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.CausesValidation = False
        ' AutoPostBack submits the form as soon as the user picks an option, so a change reaches
        ' the server without a separate save step; CausesValidation off keeps validators from
        ' blocking that postback.
        ctrl.AutoPostBack = True
        ' The items are added straight into this list's Items collection after the list's own
        ' properties are set.
        __BuildControl__control160(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43100, 353, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Prompt for the HideClientButtonsRemoteSites list, which asks about client launcher buttons
    ''' for hosts from remote sites.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control163() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                 " & vbCrLf &
            "                                <br />" & vbCrLf &
            vbCrLf &
            "                                <strong>Do you want to hide the Client Based Launcher buttons for hosts from Remote Sites i.e. the Remote Site Locations module:</strong><br />" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43453, 288, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Yes option for the remote sites list, with value "True", built separately from the other
    ''' lists' items so each list holds its own ListItem objects.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control165() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' No option for the remote sites list, with value "False".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control166() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Fills the remote sites list with Yes at index 0 and No at index 1, the same layout as the
    ''' other yes/no lists, so code reading any of them can rely on the same indices and values.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control164(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control165()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control166()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Yes/No list for hiding client launcher buttons on remote-site hosts; it is configured the
    ''' same way as HideRSLControls, including postback on change.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHideClientButtonsRemoteSites() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        HideClientButtonsRemoteSites = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HideClientButtonsRemoteSites"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.CausesValidation = False
        ctrl.AutoPostBack = True
        __BuildControl__control164(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43741, 366, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Prompt for the session recording link. Its own text limits recording to the browser-based
    ''' launcher.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control167() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                 " & vbCrLf &
            "                                <br />" & vbCrLf &
            vbCrLf &
            "                                <strong>Specify which users will have their sessions recorded, for later playback if required:</strong> (Browser Based Remote Session Launcher only)" & vbCrLf &
            "                                <br /><br />" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44107, 339, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Link that opens the choice of users whose sessions are recorded. The field name and the ID
    ''' are both spelled RecordSesssionsButton; use that spelling as it stands when referring to
    ''' either.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRecordSesssionsButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As New Global.System.Web.UI.WebControls.LinkButton()
        RecordSesssionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RecordSesssionsButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Record Sessions For Selected Users"
        ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44446, 161, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Prompt for the SessionRecordingWarning list, placed after the recording link so the warning
    ''' choice follows the choice of recorded users.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control168() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            vbCrLf &
            "                                <br /><br /><br />" & vbCrLf &
            vbCrLf &
            "                                <strong>Do you want to display a Session Recording warning to users so they know their remote sessions are being recorded:</strong><br />" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44607, 261, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Yes option for the recording warning list, value "True".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control170() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' No option for the recording warning list, value "False".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control171() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes then No to the recording warning list, giving indices 0 and 1 as in the other two
    ''' lists.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control169(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control170()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control171()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Yes/No list for whether users see a recording warning; it posts back on change and skips
    ''' validation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSessionRecordingWarning() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        SessionRecordingWarning = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SessionRecordingWarning"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.CausesValidation = False
        ctrl.AutoPostBack = True
        __BuildControl__control169(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44868, 361, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Prompt for the remote session credential permissions link.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control172() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                 " & vbCrLf &
            "                                <br />" & vbCrLf &
            vbCrLf &
            "                                 <strong>Specify which users are allowed to manage Remote Session Credentials from within the Hosts Navigation Tab:</strong>" & vbCrLf &
            "                                 <br /><br />" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45229, 317, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Link for remote session credential permissions; the field name and ID are both spelled
    ''' RemoteSessioCredLinkButton, and that spelling is used as it stands.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRemoteSessioCredLinkButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As New Global.System.Web.UI.WebControls.LinkButton()
        RemoteSessioCredLinkButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RemoteSessioCredLinkButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Remote Session Credential Permissions"
        ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45546, 169, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Prompt for the matching password record link. Its text ties the option to the password
    ''' records a user already has access to and to launching from the Passwords tab.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control173() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            vbCrLf &
            "                                 <br /><br /><br />" & vbCrLf &
            vbCrLf &
            "                                 <strong>Specify which users are allowed to use matching password records to authenticate, if there are no Remote Session Credentials found for them:</strong> (this will only be password records the user has been given access to in the Passwords tab, and it will also allow them to Launch Remote Sessions directly from the Passwords tab):" & vbCrLf &
            "                                 <br /><br />" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45715, 511, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Despite a name with no "Button" suffix, this builds a LinkButton configured like the other
    ''' permission links.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMatchingPasswordPermissions() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As New Global.System.Web.UI.WebControls.LinkButton()
        MatchingPasswordPermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MatchingPasswordPermissions"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Matching Password Record Permissions"
        ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46226, 169, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Prompt for the manual launch permissions link.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control174() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            vbCrLf &
            "                                 <br /><br /><br />" & vbCrLf &
            vbCrLf &
            "                                 <strong>Specify which users are allowed to use the 'Manual Launch' buttons for launching remote sessions with manual credentials:</strong>" & vbCrLf &
            "                                 <br /><br />" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46395, 312, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Link for manual launch button permissions; it is the last interactive control before the
    ''' pane's closing fragment.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlManualLaunchButtons() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As New Global.System.Web.UI.WebControls.LinkButton()
        ManualLaunchButtons = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ManualLaunchButtons"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Manual Launch Button Permissions"
        ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46707, 157, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the inner div, the fieldset and the outer div opened by __BuildControl__control157,
    ''' so it must remain the last child of the remote sessions pane.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control175() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            vbCrLf &
            "                                 <br />" & vbCrLf &
            "                              </div>" & vbCrLf &
            vbCrLf &
            "                            </fieldset>" & vbCrLf &
            "                            " & vbCrLf &
            "                            <br />" & vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46864, 236, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Assembles the remote sessions pane. The locals are declared in a different order from the
    ''' one in which they are appended; only the order of the AddParsedSubObject calls decides the
    ''' rendering.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRemoteSessionsPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
        RemoteSessionsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RemoteSessionsPage"
        Dim introText As Global.System.Web.UI.LiteralControl = __BuildControl__control157()
        Dim recordButton As Global.System.Web.UI.WebControls.LinkButton
        Dim recordingWarningText As Global.System.Web.UI.LiteralControl
        Dim recordingWarningList As Global.System.Web.UI.WebControls.RadioButtonList
        Dim credentialsText As Global.System.Web.UI.LiteralControl
        Dim credentialsButton As Global.System.Web.UI.WebControls.LinkButton
        Dim matchingPasswordText As Global.System.Web.UI.LiteralControl
        Dim matchingPasswordButton As Global.System.Web.UI.WebControls.LinkButton
        Dim manualLaunchText As Global.System.Web.UI.LiteralControl
        Dim manualLaunchButton As Global.System.Web.UI.WebControls.LinkButton
        Dim closingText As Global.System.Web.UI.LiteralControl
        Dim clientLauncherButton As Global.System.Web.UI.WebControls.LinkButton
        Dim webLauncherText As Global.System.Web.UI.LiteralControl
        Dim webLauncherButton As Global.System.Web.UI.WebControls.LinkButton
        Dim hideControlsText As Global.System.Web.UI.LiteralControl
        Dim hideControlsList As Global.System.Web.UI.WebControls.RadioButtonList
        Dim remoteSitesText As Global.System.Web.UI.LiteralControl
        Dim remoteSitesList As Global.System.Web.UI.WebControls.RadioButtonList
        Dim recordText As Global.System.Web.UI.LiteralControl
        ' Appends 19 children in sequence. For example, the opening text is Controls(0),
        ' ClientRSLLauncherButton is Controls(1), HideRSLControls is Controls(5),
        ' SessionRecordingWarning is Controls(11), and the closing fragment is Controls(18).
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(introText)
        clientLauncherButton = __BuildControlClientRSLLauncherButton()
        parser.AddParsedSubObject(clientLauncherButton)
        webLauncherText = __BuildControl__control158()
        parser.AddParsedSubObject(webLauncherText)
        webLauncherButton = __BuildControlWebRSLLauncherButton()
        parser.AddParsedSubObject(webLauncherButton)
        hideControlsText = __BuildControl__control159()
        parser.AddParsedSubObject(hideControlsText)
        ' The radio list is built only after the prompt before it is appended, so each prompt
        ' renders directly above its control.
        hideControlsList = __BuildControlHideRSLControls()
        parser.AddParsedSubObject(hideControlsList)
        remoteSitesText = __BuildControl__control163()
        parser.AddParsedSubObject(remoteSitesText)
        remoteSitesList = __BuildControlHideClientButtonsRemoteSites()
        parser.AddParsedSubObject(remoteSitesList)
        recordText = __BuildControl__control167()
        parser.AddParsedSubObject(recordText)
        recordButton = __BuildControlRecordSesssionsButton()
        parser.AddParsedSubObject(recordButton)
        recordingWarningText = __BuildControl__control168()
        parser.AddParsedSubObject(recordingWarningText)
        recordingWarningList = __BuildControlSessionRecordingWarning()
        parser.AddParsedSubObject(recordingWarningList)
        credentialsText = __BuildControl__control172()
        parser.AddParsedSubObject(credentialsText)
        credentialsButton = __BuildControlRemoteSessioCredLinkButton()
        parser.AddParsedSubObject(credentialsButton)
        matchingPasswordText = __BuildControl__control173()
        parser.AddParsedSubObject(matchingPasswordText)
        matchingPasswordButton = __BuildControlMatchingPasswordPermissions()
        parser.AddParsedSubObject(matchingPasswordButton)
        manualLaunchText = __BuildControl__control174()
        parser.AddParsedSubObject(manualLaunchText)
        manualLaunchButton = __BuildControlManualLaunchButtons()
        parser.AddParsedSubObject(manualLaunchButton)
        ' The closing fragment is appended after the manual launch link, closing the elements the
        ' opening fragment left open.
        closingText = __BuildControl__control175()
        parser.AddParsedSubObject(closingText)
        ' Trace data is set once all children are in place, so the traced pane is complete.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41343, 5779, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' HTML comments only, marking the end of the remote sessions tab and the start of the
    ''' restricted features tab.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control176() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                <!-- End of Remote Sessions tab -->" & vbCrLf &
            vbCrLf &
            "                  <!-- Beginning of Restricted Features Tab -->" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47122, 138, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens a div, a fieldset titled Instructions and a bulleted list, and stops partway through
    ''' the text of an open list item. Whatever follows this fragment in the page has to continue
    ''' that item and close the list item, list, fieldset and div.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control177() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                    <div style=""padding: 10px;"">   " & vbCrLf &
            "                          <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Instructions</legend>" & vbCrLf &
            "                                With the Restricted Features on this screen, please follow the instructions below to unlock/change certain features." & vbCrLf &
            vbCrLf &
            "                                <br />" & vbCrLf &
            "                                <ul>" & vbCrLf &
            "                                    <li>Click on the appropriate 'Generate Request Code' button</li>" & vbCrLf &
            "                                    <li>Email the generated unlock code to support@vendor.example ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47314, 623, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Bold notice text that becomes the body of the FIPSAlert label.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control178() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl("<strong>(Please let Example Software know you are using FIPS Encryption)</strong>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47994, 78, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the FIPSAlert label, hidden by default. While Visible is False neither the label nor
    ''' its notice renders; page code has to set Visible to True to show it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFIPSAlert() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As New Global.System.Web.UI.WebControls.Label()
        FIPSAlert = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "FIPSAlert"
        ctrl.Visible = False
        Dim alertText As Global.System.Web.UI.LiteralControl = __BuildControl__control178()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        ' The literal is passed to the label's AddParsedSubObject, which makes it the label's
        ' content rather than a separately rendered sibling.
        parser.AddParsedSubObject(alertText)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47937, 147, False})
        Return ctrl
    End Function
End Class
End Namespace
