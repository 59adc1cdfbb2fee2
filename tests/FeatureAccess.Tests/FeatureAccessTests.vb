' Drives the feature access page over real HTTP through Browser and checks both the returned HTML
' and the test database. xUnit builds a new instance for each test, so the constructor reseeds
' before every test. Parallel runs are off because all tests share one database and one site. A
' new Browser has its own cookie container and therefore its own session, which is how tests check
' that a change outlives the session that made it.
Imports System.Net
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The page's jobs, through the running site as a browser uses it. Each test starts from the
''' seeded database.
''' </summary>
Public Class FeatureAccessTests

    ''' <summary>
    ''' This must follow the page's tab order, because ClickTab posts the index. For example, "Menu
    ''' Access" is index 3, the argument checked in the selected link below.
    ''' </summary>
    Public Shared ReadOnly TabNames As String() = {"API", "Folder Options", "Hosts", "Menu Access", "Password List Options", "Password Reset Options", "Remote Sessions", "Restricted Features"}

    ''' <summary>
    ''' The names are in the page's row order: the nth name owns Feature n, Code n and
    ''' RequestCodeButton n. So ViewEmergency is row 3 and MultipleTabs is row 5.
    ''' </summary>
    Private ReadOnly RestrictedFeatures As String() = {"ConvertPrivateList", "ExportPasswords", "ViewEmergency", "ChangeSecAdminRoles", "MultipleTabs"}

    Public Sub New()
        Database.Reset()
    End Sub

    <Fact>
    Public Sub OpeningThePageShowsTheTabsAndTheStoredRestrictedFeatures()
        ' The row is written before the first request, so the page must read the value and the
        ' code from the database.
        Database.Execute("UPDATE restricted_features SET field_value = true, request_guid = $1 WHERE field_name = $2", "pending-code", "ViewEmergency")
        Dim browser As New Browser()
        browser.Open()

        Assert.Equal(HttpStatusCode.OK, browser.Response.StatusCode)
        Assert.All(TabNames, Sub(name) Assert.Contains(">" & name & "</a>", browser.Html))

        browser.ClickTab("Restricted Features")
        ' Only Feature3, the ViewEmergency row, reads "True".
        Assert.Equal({"False", "False", "True", "False", "False"}, Enumerable.Range(1, 5).Select(Function(i) browser.Value("Feature" & i)))
        Assert.Equal("pending-code", browser.Value("Code3"))
        Assert.False(browser.Has("FIPSAlert"))
    End Sub

    <Fact>
    Public Sub OnlySecurityAdministratorsWithMenuAccessAreLetIn()
        Dim user As New Browser("user")
        user.Open()
        ' Browser does not follow redirects, so the 302 to the error page is checked directly.
        Assert.Equal(HttpStatusCode.Redirect, user.Response.StatusCode)
        Assert.Equal("/error/nonsecurityadmin.aspx", user.Response.Headers.Location.OriginalString)

        Dim admin As New Browser("admin")
        admin.Open()
        Assert.Equal(HttpStatusCode.OK, admin.Response.StatusCode)
    End Sub

    <Theory>
    <InlineData("Password Reset Options", "EnablePasswordResetButton")>
    <InlineData("Password List Options", "AllowDisableAddPLWizard")>
    <InlineData("Create Folders in Passwords Home", "CreateFoldersInPasswordsHomeButton")>
    <InlineData("Hosts Folder Permissions", "HostsFolderPermissionsButton")>
    <InlineData("Client Based Remote Session Launcher", "HideRSLControls")>
    <InlineData("Matching Password Record Permissions", "MatchingPasswordPermissions")>
    <InlineData("Menu Access", "DisableMenusWithNoAccess")>
    Public Sub SelectedTabOpensItsTab(selectedTab As String, controlOnTab As String)
        Dim browser As New Browser()
        ' Some values are tab captions and others name a setting, such as "Create Folders in
        ' Passwords Home". Either way the page must open the tab that holds the control.
        browser.Open("?SelectedTab=" & Uri.EscapeDataString(selectedTab))

        Assert.True(browser.Has(controlOnTab))
        ' APIPermissionsButton sits on the default API tab, so its absence shows that another view
        ' was rendered.
        Assert.False(browser.Has("APIPermissionsButton"))
    End Sub

    <Fact>
    Public Sub ClickingATabShowsItsViewAcrossPostbacks()
        Dim browser As New Browser()
        browser.Open()
        browser.ClickTab("Menu Access")

        ' The selected link's postback argument appears HTML-encoded as &#39;3&#39;, which is
        ' index 3 in TabNames.
        Assert.Contains("class=""rtsLink rtsSelected"" href=""javascript:__doPostBack(&#39;RadTabStrip1&#39;,&#39;3&#39;)""", browser.Html)
        Assert.True(browser.Has("DisableMenusWithNoAccess"))
        Assert.False(browser.Has("APIPermissionsButton"))

        ' A postback that is not a tab click must still keep the Menu Access view.
        browser.PostBack("DisableMenusWithNoAccess$0", field:="DisableMenusWithNoAccess", value:="True")
        Assert.True(browser.Has("DisableMenusWithNoAccess"))
        Assert.False(browser.Has("APIPermissionsButton"))
    End Sub

    <Theory>
    <InlineData("API", "APIPermissionsButton", "API Permissions")>
    <InlineData("Hosts", "HostsFolderPermissionsButton", "Hosts Folder Permissions")>
    Public Sub PermissionLinksGoToTheFeaturesPermissions(tab As String, link As String, feature As String)
        Dim browser As New Browser()
        browser.Open()
        browser.ClickTab(tab)
        browser.PostBack(link)

        Assert.Equal(HttpStatusCode.Redirect, browser.Response.StatusCode)
        ' The Location header is unescaped first, because feature names contain spaces.
        Assert.Equal("/admin/featureaccess/featurepermissions.aspx?feature=" & feature, Uri.UnescapeDataString(browser.Response.Headers.Location.OriginalString))
    End Sub

    ''' <summary>
    ''' Each list's change to Yes is stored, shown again in the same session and in a new one.
    ''' </summary>
    <Theory>
    <InlineData("Menu Access", "DisableMenusWithNoAccess")>
    <InlineData("Password List Options", "AllowDisableAddPLWizard")>
    <InlineData("Remote Sessions", "HideRSLControls")>
    <InlineData("Remote Sessions", "SessionRecordingWarning")>
    <InlineData("Remote Sessions", "HideClientButtonsRemoteSites")>
    Public Sub SettingListChangesAreStored(tab As String, list As String)
        Dim browser As New Browser()
        browser.Open()
        browser.ClickTab(tab)
        ' The target list$0 is the list's first radio button, and the posted field sets the list
        ' to True.
        browser.PostBack(list & "$0", field:=list, value:="True")

        ' The check runs in the session that made the change, which caches some settings, and in a
        ' fresh session that reads them anew.
        For Each session In {browser, New Browser()}
            session.Open()
            session.ClickTab(tab)
            Assert.Equal("True", session.Value(list))
        Next
        ' One UPDATE writes all three Remote Sessions flags, so changing one must leave the others
        ' False. For SessionRecordingWarning, the expected values are False, True, False.
        If tab = "Remote Sessions" Then
            Dim lists = {"HideRSLControls", "SessionRecordingWarning", "HideClientButtonsRemoteSites"}
            Assert.Equal(lists.Select(Function(l) (l = list).ToString()), lists.Select(Function(l) browser.Value(l)))
        End If
    End Sub

    <Fact>
    Public Sub GeneratingARequestCodeStoresItAndDisablesEveryRequestButton()
        Dim browser As New Browser()
        browser.Open()
        browser.ClickTab("Restricted Features")
        browser.PostBack("RequestCodeButton2")

        Dim code = browser.Value("Code2")
        Assert.True(Guid.TryParse(code, Nothing))
        Assert.Equal(code, CStr(Database.Execute("SELECT request_guid FROM restricted_features WHERE field_name = $1", "ExportPasswords")))
        For Each session In {browser, New Browser()}
            ' The first browser already holds the postback's response, so only the fresh session
            ' opens the page.
            If session IsNot browser Then session.Open() : session.ClickTab("Restricted Features")
            Assert.Equal(code, session.Value("Code2"))
            ' While any code is pending, all five request links render without href.
            Assert.All(Enumerable.Range(1, 5), Sub(i) Assert.False(session.Enabled("RequestCodeButton" & i)))
        Next
    End Sub

    <Fact>
    Public Sub ClearingRequestCodesEmptiesTheBoxesAndEnablesTheButtons()
        ' A code pending on row 5 is enough to disable the button on row 1.
        Database.Execute("UPDATE restricted_features SET request_guid = $1 WHERE field_name = $2", "pending-code", "MultipleTabs")
        Dim browser As New Browser()
        browser.Open()
        browser.ClickTab("Restricted Features")
        Assert.False(browser.Enabled("RequestCodeButton1"))
        browser.PostBack("ClearButton")

        For Each session In {browser, New Browser()}
            If session IsNot browser Then session.Open() : session.ClickTab("Restricted Features")
            Assert.Equal("", session.Value("Code5"))
            Assert.All(Enumerable.Range(1, 5), Sub(i) Assert.True(session.Enabled("RequestCodeButton" & i)))
        Next
        ' count of a column skips NULLs, so 0 means no feature still has a pending code.
        Assert.Equal(0L, Database.Execute("SELECT count(request_guid) FROM restricted_features"))
    End Sub

    ''' <summary>
    ''' In either FIPS mode, an empty code is asked for and a wrong one is refused with nothing
    ''' stored, with a request code pending and without; FIPS mode shows its warning.
    ''' </summary>
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub UnlockRefusesAnEmptyOrWrongCode(fipsMode As Boolean)
        ' FIPS mode is set before the first request, since it is read into the session when the
        ' session starts.
        Database.Execute("UPDATE system_settings SET fips_mode = $1", fipsMode)
        Dim browser As New Browser()
        browser.Open()
        browser.ClickTab("Restricted Features")
        Assert.Equal(fipsMode, browser.Has("FIPSAlert"))

        browser.PostBack("UnlockButton", field:="UnlockCode", value:="")
        Assert.Contains("window.alert(""Please enter the Unlock Code before clicking this button"");", browser.Html)

        ' A wrong code is refused whether or not a request code is pending.
        For Each pending In {False, True}
            ' On the second pass a code is requested first, so Code1 holds it and the refusal must
            ' leave it in place.
            If pending Then browser.PostBack("RequestCodeButton1")
            Dim code = browser.Value("Code1")
            browser.PostBack("UnlockButton", field:="UnlockCode", value:=Convert.ToBase64String(New Byte(31) {}))
            Assert.Contains("window.alert(""Unlock Code is Invalid"");", browser.Html)
            Assert.DoesNotContain("Successfully Changed", browser.Html)
            ' string_agg joins the non-NULL codes and gives NULL when there are none, which
            ' coalesce turns into an empty string. Matching Code1 shows that the pending code is
            ' unchanged and no other code was added.
            Assert.Equal(code, CStr(Database.Execute("SELECT coalesce(string_agg(request_guid, ''), '') FROM restricted_features")))
            Assert.Equal(0L, Database.Execute("SELECT count(*) FROM restricted_features WHERE field_value"))
        Next
    End Sub

End Class
