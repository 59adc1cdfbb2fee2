' Runs an admin screen for feature access settings. On the first request it checks the session and
' the security admin role, copies settings held in Session into radio lists, and picks a tab from
' the SelectedTab query string. It then fills the remote session and restricted feature sections.
' Most buttons just redirect to featurepermissions.aspx with a feature name in the query string,
' and the selection-change handlers save settings through update helpers. Restricted features use
' a two-step flow: a request button stores a new GUID through RequestCode, and the unlock button
' then checks a base64 unlock code against that GUID before flipping the feature's value.
Imports Telerik.Web.UI
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Passwordstate


Partial Class admin_featureaccess_Default
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Handles the page's Load event, but all of the work sits inside the IsPostBack test. Controls
    ''' therefore keep their view-state values on postback, and the event handlers below run without
    ''' being overwritten by a fresh population.
    ''' </summary>
    Protected Sub Page_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then

            ' Called before the role check and before any Session value below is read, with this
            ' page's path as its only argument.
            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ' The newline keeps the styling text on its own line after whatever the head literal
            ' already renders.
            litHead.Text = System.Environment.NewLine & ReturnCSSStyling()

            ' make sure any redirects coming to this page from within /admin are only for Security Administrators
            If QueryIfSecurityAdminRole("PS Menu Access") = False Then
                ' Redirect with endResponse True stops the rest of Page_Load, so users who fail
                ' the role check never reach the Session reads or the tab selection.
                Response.Redirect("/error/nonsecurityadmin.aspx", True)
            End If

            ' Each Session value, converted with CStr, has to match one of the radio list's item
            ' values, because assigning an unmatched SelectedValue to a list control raises an
            ' exception.
            DisableMenusWithNoAccess.SelectedValue = CStr(Session("DisableMenusWithNoAccess"))
            AllowDisableAddPLWizard.SelectedValue = CStr(Session("AllowDisableAddPLWizard"))


            ' These are separate If blocks rather than an ElseIf chain, and each compares the
            ' whole SelectedTab string exactly. A missing or unknown value matches none of them
            ' and leaves the tab and page view set in markup. Several strings lead to the same
            ' tab; for example, "Hosts Tab Permissions", "Hosts Folder Permissions" and "Host
            ' Document and External Link Permissions" all select Hosts.
            If Request.QueryString("SelectedTab") = "Password Reset Options" Then

                ' The tab strip and the multipage are selected separately: the tab by its display
                ' text, the page view by its ID. If either text or ID stops matching the markup,
                ' the Find call returns Nothing and setting Selected throws.
                RadTabStrip1.FindTabByText("Password Reset Options").Selected = True
                RadMultiPage1.FindPageViewByID("PasswordResetPage").Selected = True

            End If

            If Request.QueryString("SelectedTab") = "Password List Options" Then

                RadTabStrip1.FindTabByText("Password List Options").Selected = True
                RadMultiPage1.FindPageViewByID("PasswordListOptionsPage").Selected = True

                ' A few SelectedTab values also reload a Session entry from QueryFeaturesAccess by
                ' feature name for the current user ID. The other tab values leave Session
                ' unchanged.
                Session("FA_UseAddPLWizard") = QueryFeaturesAccess("Use Add Password List Wizard", CStr(Session("UserID")))

            End If

            If Request.QueryString("SelectedTab") = "Drag and Drop Password Lists in Navigation Tree" Then

                RadTabStrip1.FindTabByText("Password List Options").Selected = True
                RadMultiPage1.FindPageViewByID("PasswordListOptionsPage").Selected = True

            End If

            If Request.QueryString("SelectedTab") = "Create Shared Password Lists in Passwords Home" Or Request.QueryString("SelectedTab") = "Create Private Password Lists in Passwords Home" Then

                RadTabStrip1.FindTabByText("Password List Options").Selected = True
                RadMultiPage1.FindPageViewByID("PasswordListOptionsPage").Selected = True

            End If

            If Request.QueryString("SelectedTab") = "Create Folders in Passwords Home" Then

                RadTabStrip1.FindTabByText("Folder Options").Selected = True
                RadMultiPage1.FindPageViewByID("FolderOptionsPage").Selected = True

            End If

            If Request.QueryString("SelectedTab") = "Hosts Tab Permissions" Then

                RadTabStrip1.FindTabByText("Hosts").Selected = True
                RadMultiPage1.FindPageViewByID("HostsPage").Selected = True

            End If

            If Request.QueryString("SelectedTab") = "Hosts Folder Permissions" Then

                RadTabStrip1.FindTabByText("Hosts").Selected = True
                RadMultiPage1.FindPageViewByID("HostsPage").Selected = True

                ' Stores the Hosts Folder Permissions result under the Session key
                ' HostFolderPermissions.
                Session("HostFolderPermissions") = QueryFeaturesAccess("Hosts Folder Permissions", CStr(Session("UserID")))

            End If

            If Request.QueryString("SelectedTab") = "Host Document and External Link Permissions" Then

                RadTabStrip1.FindTabByText("Hosts").Selected = True
                RadMultiPage1.FindPageViewByID("HostsPage").Selected = True

            End If

            If Request.QueryString("SelectedTab") = "Remote Session Credential Permissions" Then

                RadTabStrip1.FindTabByText("Remote Sessions").Selected = True
                RadMultiPage1.FindPageViewByID("RemoteSessionsPage").Selected = True

            End If

            If Request.QueryString("SelectedTab") = "Record Remote Sessions" Then

                RadTabStrip1.FindTabByText("Remote Sessions").Selected = True
                RadMultiPage1.FindPageViewByID("RemoteSessionsPage").Selected = True

                ' The four remote-session blocks from here down each fill their own Session key
                ' (RecordSessions, BrowserRSL, ClientRSL, ManualLaunchButtons) from the matching
                ' feature name.
                Session("RecordSessions") = QueryFeaturesAccess("Record Remote Sessions", CStr(Session("UserID")))

            End If

            If Request.QueryString("SelectedTab") = "Browser Based Remote Session Launcher" Then

                RadTabStrip1.FindTabByText("Remote Sessions").Selected = True
                RadMultiPage1.FindPageViewByID("RemoteSessionsPage").Selected = True

                Session("BrowserRSL") = QueryFeaturesAccess("Browser Based Remote Session Launcher", CStr(Session("UserID")))

            End If

            If Request.QueryString("SelectedTab") = "Client Based Remote Session Launcher" Then

                RadTabStrip1.FindTabByText("Remote Sessions").Selected = True
                RadMultiPage1.FindPageViewByID("RemoteSessionsPage").Selected = True

                Session("ClientRSL") = QueryFeaturesAccess("Client Based Remote Session Launcher", CStr(Session("UserID")))

            End If


            If Request.QueryString("SelectedTab") = "Manual Launch Buttons" Then

                RadTabStrip1.FindTabByText("Remote Sessions").Selected = True
                RadMultiPage1.FindPageViewByID("RemoteSessionsPage").Selected = True

                Session("ManualLaunchButtons") = QueryFeaturesAccess("Manual Launch Buttons", CStr(Session("UserID")))

            End If

            If Request.QueryString("SelectedTab") = "Client Based Remote Session Launcher" Then

                RadTabStrip1.FindTabByText("Remote Sessions").Selected = True
                RadMultiPage1.FindPageViewByID("RemoteSessionsPage").Selected = True

                Session("ClientRSL") = QueryFeaturesAccess("Client Based Remote Session Launcher", CStr(Session("UserID")))

            End If


            If Request.QueryString("SelectedTab") = "Matching Password Record Permissions" Then

                RadTabStrip1.FindTabByText("Remote Sessions").Selected = True
                RadMultiPage1.FindPageViewByID("RemoteSessionsPage").Selected = True

                ' Selects the Remote Sessions tab, like the blocks above it, and stores its result
                ' under RSLMatchingPasswords.
                Session("RSLMatchingPasswords") = QueryFeaturesAccess("Matching Password Record Permissions", CStr(Session("UserID")))

            End If

            If Request.QueryString("SelectedTab") = "Menu Access" Then

                RadTabStrip1.FindTabByText("Menu Access").Selected = True
                RadMultiPage1.FindPageViewByID("MenuAccessPage").Selected = True

            End If

            ' display a warning about the system running in FIPS mode
            If Session("FIPSMode") = True Then

                ' The alert panel is shown only when the FIPSMode session value compares equal to
                ' True. The same flag later picks the decryption routine in UnlockButton_Click.
                FIPSAlert.Visible = True

            End If

            ' These run after the tab selection, on every first request whichever tab is chosen,
            ' so both sections are filled even when they are not visible.
            PopulateRemoteSessionFields()
            PopulateRestrictedFeatures()

        End If

    End Sub


    ''' <summary>
    ''' Calls the gateway settings query first and then copies three Session values into the radio
    ''' lists. The change handlers further down save and then re-run the same query.
    ''' </summary>
    Sub PopulateRemoteSessionFields()

        QueryRemoteSessionLauncherGatewaySettings()

        HideRSLControls.SelectedValue = CStr(Session("HideRSLControls"))
        SessionRecordingWarning.SelectedValue = CStr(Session("SessionRecordingWarning"))
        HideClientButtonsRemoteSites.SelectedValue = CStr(Session("HideClientButtonsRemoteSites"))

    End Sub


    ''' <summary>
    ''' Maps rows from QueryRestrictedFeatures, keyed by FieldName, onto five Feature/Code pairs:
    ''' ConvertPrivateList to 1, ExportPasswords to 2, ViewEmergency to 3, ChangeSecAdminRoles to 4
    ''' and MultipleTabs to 5. Rows with any other FieldName are ignored, and if a FieldName appears
    ''' twice the later row wins. A non-empty GUID marks a pending code request. For example, with
    ''' ExportPasswords holding no GUID and ViewEmergency holding one, only Code3 is filled and all
    ''' five request buttons are disabled.
    ''' </summary>
    Sub PopulateRestrictedFeatures()

        Dim dr As DataRow
        Dim dt As New DataTable
        ' Set by any row with a pending GUID. One pending request is enough to lock every request
        ' button.
        Dim blRequestCodeMode As Boolean = False

        dt = QueryRestrictedFeatures()

        For Each dr In dt.Rows

            If dr.Item("FieldName").ToString = "ConvertPrivateList" Then

                ' FieldValue is used as the radio list's selected value, so it must be one of that
                ' list's item values.
                Feature1.SelectedValue = dr.Item("FieldValue").ToString

                If dr.Item("GUID").ToString <> "" Then

                    Code1.Text = dr.Item("GUID").ToString
                    blRequestCodeMode = True

                End If

            End If

            If dr.Item("FieldName").ToString = "ExportPasswords" Then

                Feature2.SelectedValue = dr.Item("FieldValue").ToString

                If dr.Item("GUID").ToString <> "" Then

                    Code2.Text = dr.Item("GUID").ToString
                    blRequestCodeMode = True

                End If

            End If

            If dr.Item("FieldName").ToString = "ViewEmergency" Then

                Feature3.SelectedValue = dr.Item("FieldValue").ToString

                If dr.Item("GUID").ToString <> "" Then

                    Code3.Text = dr.Item("GUID").ToString
                    blRequestCodeMode = True

                End If
            End If

            If dr.Item("FieldName").ToString = "ChangeSecAdminRoles" Then

                Feature4.SelectedValue = dr.Item("FieldValue").ToString

                If dr.Item("GUID").ToString <> "" Then

                    Code4.Text = dr.Item("GUID").ToString
                    blRequestCodeMode = True

                End If

            End If

            If dr.Item("FieldName").ToString = "MultipleTabs" Then

                Feature5.SelectedValue = dr.Item("FieldValue").ToString

                If dr.Item("GUID").ToString <> "" Then

                    Code5.Text = dr.Item("GUID").ToString
                    blRequestCodeMode = True

                End If

            End If

        Next


        ' Checked after the loop so that a pending GUID in any row counts. When no row has one,
        ' the buttons are left as they are, not re-enabled; ClearAllFields does that.
        If blRequestCodeMode = True Then

            DisableAllRequestCodeButtons()

        End If

        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Disables all five request buttons, clears their client-side click script and switches them
    ''' to the disabled link style. Called from PopulateRestrictedFeatures and after every code
    ''' request, which allows only one outstanding request at a time.
    ''' </summary>
    Sub DisableAllRequestCodeButtons()

        RequestCodeButton1.Enabled = False
        RequestCodeButton1.OnClientClick = Nothing
        RequestCodeButton1.CssClass = "stLink2_Disabled"

        RequestCodeButton2.Enabled = False
        RequestCodeButton2.OnClientClick = Nothing
        RequestCodeButton2.CssClass = "stLink2_Disabled"

        RequestCodeButton3.Enabled = False
        RequestCodeButton3.OnClientClick = Nothing
        RequestCodeButton3.CssClass = "stLink2_Disabled"

        RequestCodeButton4.Enabled = False
        RequestCodeButton4.OnClientClick = Nothing
        RequestCodeButton4.CssClass = "stLink2_Disabled"

        RequestCodeButton5.Enabled = False
        RequestCodeButton5.OnClientClick = Nothing
        RequestCodeButton5.CssClass = "stLink2_Disabled"

    End Sub


    Protected Sub DisableMenusWithNoAccess_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DisableMenusWithNoAccess.SelectedIndexChanged

        ' CBool on SelectedValue needs item values that convert to Boolean, such as "True" or
        ' "False"; any other value raises InvalidCastException.
        UpdateDisableMenusWithNoAccess(CBool(DisableMenusWithNoAccess.SelectedValue))

    End Sub


#Region " Menu Access Links "

    ''' <summary>
    ''' Every handler in this region redirects to featurepermissions.aspx with a feature name in the
    ''' query string. That name is the only link between the button and the feature edited on the
    ''' next page, so it must match exactly. Redirect with no endResponse argument ends the current
    ''' response.
    ''' </summary>
    Protected Sub LinkButton1_Click(sender As Object, e As EventArgs) Handles LinkButton1.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Add Folder")

    End Sub

    Protected Sub LinkButton2_Click(sender As Object, e As EventArgs) Handles LinkButton2.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Add Private Password List")

    End Sub

    Protected Sub LinkButton3_Click(sender As Object, e As EventArgs) Handles LinkButton3.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Add Shared Password List")

    End Sub

    Protected Sub LinkButton4_Click(sender As Object, e As EventArgs) Handles LinkButton4.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Administer Bulk Permissions")

    End Sub


    Protected Sub LinkButton5_Click(sender As Object, e As EventArgs) Handles LinkButton5.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Expiring Passwords Calendar")

    End Sub

    Protected Sub LinkButton6_Click(sender As Object, e As EventArgs) Handles LinkButton6.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Password List Templates")

    End Sub

    Protected Sub LinkButton7_Click(sender As Object, e As EventArgs) Handles LinkButton7.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Request Access to Password Lists")

    End Sub

    Protected Sub LinkButton8_Click(sender As Object, e As EventArgs) Handles LinkButton8.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Request Access to Passwords")

    End Sub

    Protected Sub LinkButton9_Click(sender As Object, e As EventArgs) Handles LinkButton9.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Toggle All Password Lists Visibility")

    End Sub

    Protected Sub LinkButton10_Click(sender As Object, e As EventArgs) Handles LinkButton10.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Password Generator")

    End Sub


    Protected Sub LinkButton12_Click(sender As Object, e As EventArgs) Handles LinkButton12.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Self Destruct Message")

    End Sub

    Protected Sub LinkButton14_Click(sender As Object, e As EventArgs) Handles LinkButton14.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Account Discovery")

    End Sub

    Protected Sub LinkButton16_Click(sender As Object, e As EventArgs) Handles LinkButton16.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Auditing")

    End Sub

    Protected Sub LinkButton17_Click(sender As Object, e As EventArgs) Handles LinkButton17.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Auditing Graphs")

    End Sub

    Protected Sub LinkButton18_Click(sender As Object, e As EventArgs) Handles LinkButton18.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Scheduled Reports")

    End Sub

    Protected Sub LinkButton19_Click(sender As Object, e As EventArgs) Handles LinkButton19.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Security Administrators Manual")

    End Sub

    Protected Sub LinkButton20_Click(sender As Object, e As EventArgs) Handles LinkButton20.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Web API Documentation")

    End Sub


    Protected Sub LinkButton22_Click(sender As Object, e As EventArgs) Handles LinkButton22.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Password Resets In Progress")

    End Sub

    Protected Sub LinkButton23_Click(sender As Object, e As EventArgs) Handles LinkButton23.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Email Notifications")

    End Sub


    Protected Sub LinkButton26_Click(sender As Object, e As EventArgs) Handles LinkButton26.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Tools Menu")

    End Sub

    Protected Sub LinkButton27_Click(sender As Object, e As EventArgs) Handles LinkButton27.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Reports Menu")

    End Sub

    Protected Sub LinkButton28_Click(sender As Object, e As EventArgs) Handles LinkButton28.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Preferences Menu")

    End Sub

    Protected Sub LinkButton30_Click(sender As Object, e As EventArgs) Handles LinkButton30.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Preferences")

    End Sub


    Protected Sub LinkButton29_Click(sender As Object, e As EventArgs) Handles LinkButton29.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Help Menu")

    End Sub


    Protected Sub LinkButton31_Click(sender As Object, e As EventArgs) Handles LinkButton31.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=User Manual")

    End Sub

    Protected Sub LinkButton32_Click(sender As Object, e As EventArgs) Handles LinkButton32.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Guided Tour")

    End Sub

    Protected Sub LinkButton33_Click(sender As Object, e As EventArgs) Handles LinkButton33.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Mobile Client Manual")

    End Sub

    Protected Sub LinkButton34_Click(sender As Object, e As EventArgs) Handles LinkButton34.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Online Help")

    End Sub

    Protected Sub LinkButton35_Click(sender As Object, e As EventArgs) Handles LinkButton35.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Whats New")

    End Sub

    Protected Sub LinkButton36_Click(sender As Object, e As EventArgs) Handles LinkButton36.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Browser Extension Manual")

    End Sub


    ''' <summary>
    ''' Private handlers are still wired through their Handles clause, just like the Protected ones
    ''' above.
    ''' </summary>
    Private Sub LinkButton11_Click(sender As Object, e As EventArgs) Handles LinkButton11.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Remote Site Agent Manual")

    End Sub

    Private Sub LinkButton13_Click(sender As Object, e As EventArgs) Handles LinkButton13.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Password Reset Portal User Manual")

    End Sub

#End Region

#Region " Password List Options Buttons "

    ''' <summary>
    ''' Follows the same redirect pattern. Several of these feature names are the same strings
    ''' Page_Load accepts as SelectedTab values, for example "Create Folders in Passwords Home".
    ''' </summary>
    Protected Sub EnablePasswordResetButton_Click(sender As Object, e As EventArgs) Handles EnablePasswordResetButton.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Enable Password Reset Option")

    End Sub

    Protected Sub APIPermissionsButton_Click(sender As Object, e As EventArgs) Handles APIPermissionsButton.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=API Permissions")

    End Sub

    Protected Sub CreateSharedPasswordListsInPasswordsHomeButton_Click(sender As Object, e As EventArgs) Handles CreateSharedPasswordListsInPasswordsHomeButton.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Create Shared Password Lists in Passwords Home")

    End Sub

    Protected Sub CreatePrivatePasswordListsInPasswordsHomeButton_Click(sender As Object, e As EventArgs) Handles CreatePrivatePasswordListsInPasswordsHomeButton.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Create Private Password Lists in Passwords Home")

    End Sub

    Protected Sub CreateFoldersInPasswordsHomeButton_Click(sender As Object, e As EventArgs) Handles CreateFoldersInPasswordsHomeButton.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Create Folders in Passwords Home")

    End Sub

    Protected Sub DragNDropButton_Click(sender As Object, e As EventArgs) Handles DragNDropButton.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Drag and Drop Password Lists in Navigation Tree")

    End Sub

#End Region

#Region " Hosts Buttons "

    ''' <summary>
    ''' Follows the same redirect pattern. Three of these four names are SelectedTab values that
    ''' Page_Load maps to the Hosts tab; "Host Permissions" is not one of them.
    ''' </summary>
    Private Sub HostsTabPermissionsButton_Click(sender As Object, e As EventArgs) Handles HostsTabPermissionsButton.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Hosts Tab Permissions")

    End Sub

    Private Sub HostsFolderPermissionsButton_Click(sender As Object, e As EventArgs) Handles HostsFolderPermissionsButton.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Hosts Folder Permissions")

    End Sub


    Private Sub HostDocumentsLinkButton_Click(sender As Object, e As EventArgs) Handles HostDocumentsLinkButton.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Host Document and External Link Permissions")

    End Sub

    Private Sub HostsPermissionsButton_Click(sender As Object, e As EventArgs) Handles HostsPermissionsButton.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Host Permissions")

    End Sub

#End Region

#Region "Remote Sessions"

    ''' <summary>
    ''' Follows the same redirect pattern for remote session features. Apart from "WinAPI
    ''' Permissions", these names also appear as SelectedTab values mapped to the Remote Sessions
    ''' tab.
    ''' </summary>
    Private Sub RemoteSessioCredLinkButton_Click(sender As Object, e As EventArgs) Handles RemoteSessioCredLinkButton.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Remote Session Credential Permissions")

    End Sub

    Private Sub WinAPIPermissionsButton_Click(sender As Object, e As EventArgs) Handles WinAPIPermissionsButton.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=WinAPI Permissions")

    End Sub

    Private Sub RecordSesssionsButton_Click(sender As Object, e As EventArgs) Handles RecordSesssionsButton.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Record Remote Sessions")

    End Sub

    Private Sub WebRSLLauncherButton_Click(sender As Object, e As EventArgs) Handles WebRSLLauncherButton.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Browser Based Remote Session Launcher")

    End Sub

    Private Sub ClientRSLLauncherButton_Click(sender As Object, e As EventArgs) Handles ClientRSLLauncherButton.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Client Based Remote Session Launcher")

    End Sub

    Private Sub MatchingPasswordPermissions_Click(sender As Object, e As EventArgs) Handles MatchingPasswordPermissions.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Matching Password Record Permissions")

    End Sub

    Private Sub ManualLaunchButtons_Click(sender As Object, e As EventArgs) Handles ManualLaunchButtons.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Manual Launch Buttons")

    End Sub

#End Region

#Region " Restricted Features "

    ''' <summary>
    ''' Creates a new GUID, shows it in Code1, stores it through RequestCode against
    ''' ConvertPrivateList and then locks every request button. That stored GUID is the value
    ''' UnlockButton_Click later compares the decrypted unlock code with.
    ''' </summary>
    Private Sub RequestCodeButton1_Click(sender As Object, e As EventArgs) Handles RequestCodeButton1.Click

        Dim strFeatureGUID As String = Guid.NewGuid.ToString()

        Code1.Text = strFeatureGUID

        RequestCode("ConvertPrivateList", strFeatureGUID)

        DisableAllRequestCodeButtons()

    End Sub

    ''' <summary>
    ''' Button N is paired with Code N and the same FieldName that PopulateRestrictedFeatures maps
    ''' to it: here 2 and ExportPasswords.
    ''' </summary>
    Private Sub RequestCodeButton2_Click(sender As Object, e As EventArgs) Handles RequestCodeButton2.Click

        Dim strFeatureGUID As String = Guid.NewGuid.ToString()

        Code2.Text = strFeatureGUID

        RequestCode("ExportPasswords", strFeatureGUID)

        DisableAllRequestCodeButtons()

    End Sub

    ''' <summary>
    ''' Pair 3 goes with ViewEmergency.
    ''' </summary>
    Private Sub RequestCodeButton3_Click(sender As Object, e As EventArgs) Handles RequestCodeButton3.Click

        Dim strFeatureGUID As String = Guid.NewGuid.ToString()

        Code3.Text = strFeatureGUID

        RequestCode("ViewEmergency", strFeatureGUID)

        DisableAllRequestCodeButtons()

    End Sub

    ''' <summary>
    ''' Pair 4 goes with ChangeSecAdminRoles.
    ''' </summary>
    Private Sub RequestCodeButton4_Click(sender As Object, e As EventArgs) Handles RequestCodeButton4.Click

        Dim strFeatureGUID As String = Guid.NewGuid.ToString()

        Code4.Text = strFeatureGUID

        RequestCode("ChangeSecAdminRoles", strFeatureGUID)

        DisableAllRequestCodeButtons()

    End Sub


    ''' <summary>
    ''' Pair 5 goes with MultipleTabs, the only feature whose unlock also re-runs
    ''' QuerySystemSettings.
    ''' </summary>
    Private Sub RequestCodeButton5_Click(sender As Object, e As EventArgs) Handles RequestCodeButton5.Click

        Dim strFeatureGUID As String = Guid.NewGuid.ToString()

        Code5.Text = strFeatureGUID

        RequestCode("MultipleTabs", strFeatureGUID)

        DisableAllRequestCodeButtons()

    End Sub

    ''' <summary>
    ''' Finds the feature with a pending GUID, decodes and decrypts the unlock code, and on an exact
    ''' match inverts that feature's stored Boolean. It then repopulates the section, resets the
    ''' inputs and shows a client popup.
    ''' </summary>
    Private Sub UnlockButton_Click(sender As Object, e As EventArgs) Handles UnlockButton.Click

        ' An empty box is stopped here with an alert, before any database read or Base64 decoding.
        If UnlockCode.Text = "" Then

            RadAjaxManager1.Alert("Please enter the Unlock Code before clicking this button")
            Exit Sub

        End If

        Dim strKeyGUID As String = ""
        Dim strRegistryKey As String = ""
        Dim strFeatureName As String = ""
        Dim blFeatureValue As Boolean = False

        Dim dtFeatures As DataTable = QueryRestrictedFeatures()

        ' Only the five known FieldNames are considered, and only rows with a non-empty GUID. If
        ' several rows have one, the last in table order supplies the key, name and value.
        For Each drFeature As DataRow In dtFeatures.Rows

            Select Case drFeature.Item("FieldName").ToString

                Case "ConvertPrivateList", "ExportPasswords", "ViewEmergency", "ChangeSecAdminRoles", "MultipleTabs"

                    If drFeature.Item("GUID").ToString <> "" Then

                        strKeyGUID = drFeature.Item("GUID").ToString
                        strFeatureName = drFeature.Item("FieldName").ToString
                        ' FieldValue must convert to Boolean; it is inverted later, not shown.
                        blFeatureValue = CBool(drFeature.Item("FieldValue").ToString)

                    End If

            End Select

        Next

        dtFeatures.Dispose()

        ' The box must hold valid Base64. Malformed text makes FromBase64String throw
        ' FormatException rather than reaching the "Invalid" alert.
        Dim bytDecrypted As Byte() = Convert.FromBase64String(UnlockCode.Text)

        ' Picks the decryption routine by the session FIPS flag, the same flag Page_Load uses to
        ' show the FIPS alert.
        If HttpContext.Current.Session("FIPSMode") = True Then

            strRegistryKey = DecryptRegKey_FIPS(bytDecrypted)

        Else

            strRegistryKey = DecryptRegKey(bytDecrypted)

        End If

        ' The comparison is an exact, case-sensitive string match. The decrypted text must equal
        ' the stored GUID exactly as Guid.ToString wrote it: 36 lowercase hex digits and hyphens.
        If strRegistryKey <> strKeyGUID Then

            RadAjaxManager1.Alert("Unlock Code is Invalid")

            Exit Sub

        End If

        ' Toggles the feature. For example, a stored "True" has blFeatureValue True and is saved
        ' as False; "False" is saved as True.
        UpdateRestrictedFeature(strFeatureName, Not blFeatureValue)

        ' The order matters. PopulateRestrictedFeatures reloads the radio values and may disable
        ' the request buttons if a GUID remains; ClearAllFields then blanks all codes and
        ' re-enables the buttons. Swapping the two would leave the buttons locked.
        PopulateRestrictedFeatures()
        ClearAllFields()

        If strFeatureName = "MultipleTabs" Then

            ' Only the MultipleTabs change also calls QuerySystemSettings after saving.
            QuerySystemSettings()

        End If


        Dim strScript As String = "displayPopupMessage('Restricted Feature Setting Successfully Changed.');"
        ' The script key "runJavaScript" with addScriptTags True wraps the call in script tags.
        ' The displayPopupMessage function must exist on the client page.
        ScriptManager.RegisterStartupScript(Me, Me.GetType, "runJavaScript", strScript, True)

    End Sub

    ''' <summary>
    ''' Uses the same reset order as a successful unlock: the stored request codes are cleared
    ''' first, then the section is reloaded, then the inputs are blanked and the buttons re-enabled.
    ''' </summary>
    Private Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click

        ClearAllRequestCodes()
        PopulateRestrictedFeatures()
        ClearAllFields()

    End Sub


    ''' <summary>
    ''' Blanks the unlock box and all five code boxes, re-enables the five request buttons and
    ''' restores the normal stLink2 style. The Feature1 to Feature5 selections are not touched.
    ''' </summary>
    Sub ClearAllFields()

        UnlockCode.Text = ""
        Code1.Text = ""
        Code2.Text = ""
        Code3.Text = ""
        Code4.Text = ""
        Code5.Text = ""

        RequestCodeButton1.Enabled = True
        RequestCodeButton1.CssClass = "stLink2"

        RequestCodeButton2.Enabled = True
        RequestCodeButton2.CssClass = "stLink2"

        RequestCodeButton3.Enabled = True
        RequestCodeButton3.CssClass = "stLink2"

        RequestCodeButton4.Enabled = True
        RequestCodeButton4.CssClass = "stLink2"

        RequestCodeButton5.Enabled = True
        RequestCodeButton5.CssClass = "stLink2"

    End Sub

#End Region


    Private Sub HideRSLControls_SelectedIndexChanged(sender As Object, e As EventArgs) Handles HideRSLControls.SelectedIndexChanged

        ' All three radio lists are saved together on every change. Changing one list also
        ' re-saves the other two with their current selections, so each list's value must convert
        ' with CBool.
        UpdateRemoteSessionLauncherFeatures(CBool(HideRSLControls.SelectedValue), CBool(SessionRecordingWarning.SelectedValue), CBool(HideClientButtonsRemoteSites.SelectedValue))

        ' Re-runs the same query used by PopulateRemoteSessionFields after each save.
        QueryRemoteSessionLauncherGatewaySettings()

    End Sub

    Private Sub SessionRecordingWarning_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SessionRecordingWarning.SelectedIndexChanged

        ' Identical to the handler above; only the triggering list differs.
        UpdateRemoteSessionLauncherFeatures(CBool(HideRSLControls.SelectedValue), CBool(SessionRecordingWarning.SelectedValue), CBool(HideClientButtonsRemoteSites.SelectedValue))

        QueryRemoteSessionLauncherGatewaySettings()

    End Sub

    Private Sub HideClientButtonsRemoteSites_SelectedIndexChanged(sender As Object, e As EventArgs) Handles HideClientButtonsRemoteSites.SelectedIndexChanged

        ' Identical again, for the third list.
        UpdateRemoteSessionLauncherFeatures(CBool(HideRSLControls.SelectedValue), CBool(SessionRecordingWarning.SelectedValue), CBool(HideClientButtonsRemoteSites.SelectedValue))

        QueryRemoteSessionLauncherGatewaySettings()

    End Sub

    Private Sub WizardButton_Click(sender As Object, e As EventArgs) Handles WizardButton.Click

        ' The same feature name, "Use Add Password List Wizard", is what Page_Load uses to reload
        ' Session FA_UseAddPLWizard when the Password List Options tab is requested.
        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Use Add Password List Wizard")

    End Sub

    Private Sub AllowDisableAddPLWizard_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AllowDisableAddPLWizard.SelectedIndexChanged

        UpdateAllowDisableAddPLWizard(CBool(AllowDisableAddPLWizard.SelectedValue))

        ' Copies the new value into Session after saving, so the read at the top of Page_Load
        ' shows it on the next first request.
        Session("AllowDisableAddPLWizard") = AllowDisableAddPLWizard.SelectedValue

    End Sub

    Private Sub ChangeAPIKeyButton_Click(sender As Object, e As EventArgs) Handles ChangeAPIKeyButton.Click

        ' The three API buttons follow the same redirect pattern, each naming its own feature.
        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Change API Keys")

    End Sub

    Private Sub ChangeAPISettingsButton_Click(sender As Object, e As EventArgs) Handles ChangeAPISettingsButton.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Change API Settings")

    End Sub

    Private Sub ChangeAPIIPRangesButton_Click(sender As Object, e As EventArgs) Handles ChangeAPIIPRangesButton.Click

        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Change API Allowed IP Ranges")

    End Sub
End Class
