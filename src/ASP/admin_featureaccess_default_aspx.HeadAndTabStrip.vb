' Sets up the page class for the feature access admin page and builds the document head, the
' body's script and AJAX managers, the heading, the tab strip and the opening pieces of the API
' tab. The constructor records the virtual path and, once per application domain, the file
' dependencies in shared fields. Every builder creates a control, configures it, often stores it
' in a page member, and reports it to __PageInspector_SetTraceData, which calls a helper found by
' reflection only when one is available. Container builders such as __BuildControlHead1 and
' __BuildControlRadTabStrip1 call the leaf builders and append their results in render order.
Option Strict On
Option Explicit On

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class admin_featureaccess_default_aspx
    Inherits Global.admin_featureaccess_Default

    ''' <summary>
    ''' Shared by all instances of the page. It is False until the first constructor run has filled
    ''' __fileDependencies.
    ''' </summary>
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' Wrapped dependency list for the .aspx file and its code file. It is computed once and reused
    ''' by every later instance.
    ''' </summary>
    Private Shared __fileDependencies As Object

    ''' <summary>
    ''' Resolved once, when the type is initialised. It stays Nothing when the helper type cannot be
    ''' loaded, which makes every trace call a no-op.
    ''' </summary>
    Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")

    ''' <summary>
    ''' Sets the page's app-relative path on every instance, then builds the shared dependency list
    ''' only on the first construction.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/admin/featureaccess/Default.aspx"
        If Not __initialized Then
            ' In VB the declared bound is the last index, so dependencies(1) makes a two-element
            ' array with indexes 0 and 1, matching the two assignments below.
            Dim dependencies(1) As String
            dependencies(0) = "~/admin/featureaccess/Default.aspx"
            dependencies(1) = "~/admin/featureaccess/Default.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' Runs on every construction, not only the first, so each request's server object gets
        ' this script timeout.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' Returning False turns off automatic wiring of handlers by method name, such as Page_Load.
    ''' Handlers in the code-behind only run if they are attached another way, for example with
    ''' Handles.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' First output of the page: blank lines, the HTML5 doctype and the opening html tag, before
    ''' the head control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 209, 68, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Looks up a named public method on the tracing helper type. It returns Nothing when either
    ''' the type or the method is absent, and callers must handle that.
    ''' </summary>
    Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
        ' Passing False for throwOnError makes a missing assembly or type return Nothing instead
        ' of raising an exception. The second False keeps the type name match case-sensitive.
        Dim helperType As System.Type = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=15.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
        If helperType IsNot Nothing Then
            Return helperType.GetMethod(helperName)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Single entry point for all trace reporting. Builders pass one Object array, which becomes
    ''' the helper's argument list.
    ''' </summary>
    Private Sub __PageInspector_SetTraceData(ByVal ParamArray parameters As Object())
        If __PageInspector_SetTraceDataMethod IsNot Nothing Then
            ' Invoked with a Nothing target, so only a shared method can be called this way. For
            ' example, New Object() {ctrl, Nothing, 209, 68, True} becomes five arguments.
            __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    ''' <summary>
    ''' Stylesheet link for the head. Its ~ path is resolved against the application root when the
    ''' link renders, unlike the literal script paths that follow.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlLink()
        ctrl.Href = "~/App_Themes/stylesheet-8000.css"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 313, 81, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As System.Web.UI.LiteralControl
        ' Script tags written verbatim as plain text. Their root-relative src paths are not
        ' rewritten, and the browser loads the scripts in the order they appear here.
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf &
            "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf &
            "<script type=""text/javascript"" src=""/App_JScript/cs_library-8397.min.js""></script>" & vbCrLf &
            "<script src=""/App_JScript/ace.js"" type=""text/javascript"" charset=""utf-8""></script>" & vbCrLf &
            "<script src=""/App_JScript/mode-powershell.js""></script>" & vbCrLf &
            "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 394, 312, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Empty title element. No text is set here, so it renders blank unless code changes it later.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlTitle
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTitle()
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 706, 15, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Empty named Literal in the head, stored in litHead so page code can inject head markup
    ''' between the title and the style block.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
        Dim ctrl As New System.Web.UI.WebControls.Literal()
        Me.litHead = ctrl
        ctrl.ID = "litHead"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 723, 43, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Inline styles for the loading image, the bordered mystyle tables and the grey alternateRow
    ''' cells used by the menu access tab's rows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf &
            "      <style type=""text/css"">" & vbCrLf &
            "        .loadingImage {" & vbCrLf &
            "            float: left;" & vbCrLf &
            "            padding-top: 5px;" & vbCrLf &
            "            padding-left: 5px;" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        .style1 {" & vbCrLf &
            "            height: 25px;" & vbCrLf &
            "            width: 25px;" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        table.mystyle {" & vbCrLf &
            "            border-width: 0 0 1px 1px;" & vbCrLf &
            "            border-spacing: 0;" & vbCrLf &
            "            border-collapse: collapse;" & vbCrLf &
            "            border-style: solid;" & vbCrLf &
            "            border-color: #ebebeb;" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        .mystyle td, .mystyle th {" & vbCrLf &
            "            margin: 0;" & vbCrLf &
            "            padding: 4px;" & vbCrLf &
            "            border-width: 1px 1px 0 0;" & vbCrLf &
            "            border-style: solid;" & vbCrLf &
            "            vertical-align: top;" & vbCrLf &
            "            border-color: #ebebeb;" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        .alternateRow {" & vbCrLf &
            "            background-color: #ebebeb;" & vbCrLf &
            "        }" & vbCrLf &
            "    </style>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 766, 799, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the head element. Its children are appended in the order link, scripts, title,
    ''' litHead, styles. The style block comes last, so its rules follow any markup placed in
    ''' litHead.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
        ' The string argument is the tag name written for this control.
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlHead("head")
        Me.Head1 = ctrl
        ctrl.ID = "Head1"
        Dim link As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control3()
        Dim scripts As System.Web.UI.LiteralControl
        Dim title As System.Web.UI.HtmlControls.HtmlTitle
        Dim headLiteral As System.Web.UI.WebControls.Literal
        Dim styles As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(link)
        scripts = Me.__BuildControl__control4()
        parser.AddParsedSubObject(scripts)
        title = Me.__BuildControl__control5()
        parser.AddParsedSubObject(title)
        headLiteral = Me.__BuildControllitHead()
        parser.AddParsedSubObject(headLiteral)
        styles = Me.__BuildControl__control6()
        parser.AddParsedSubObject(styles)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 277, 1295, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the body tag after the head control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1572, 14, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between body elements.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "     ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1618, 7, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Page-level script manager. Unlike most controls here, no skin is applied to it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
        Dim ctrl As New Global.Telerik.Web.UI.RadScriptManager()
        Me.RadScriptManager1 = ctrl
        ctrl.ID = "RadScriptManager1"
        ' The value is in seconds, so an asynchronous postback may run 3600 / 60 = 60 minutes
        ' before the client gives up.
        ctrl.AsyncPostBackTimeout = 3600
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1625, 119, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between the two managers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1744, 6, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' AJAX manager for the page, stored in RadAjaxManager1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
        Dim ctrl As New Global.Telerik.Web.UI.RadAjaxManager()
        Me.RadAjaxManager1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"
        ' Set through IAttributeAccessor, so the value is stored as the string "3600" in the
        ' attribute collection rather than assigned to a typed property.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1750, 165, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As System.Web.UI.LiteralControl
        ' Opens outerPageContainer, which wraps the rest of the page content.
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1915, 74, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As System.Web.UI.LiteralControl
        ' Opens the inner and padding containers and then a title div. The title div is closed by
        ' __BuildControl__control12 after Image2, so Image2 ends up inside the heading.
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf &
            "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf &
            "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf &
            "         <div class=""title"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2089, 189, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon at the start of the page heading.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()
        Me.Image2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image2"
        ctrl.ImageUrl = "~/images/black-feature-access-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2278, 110, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As System.Web.UI.LiteralControl
        ' Closes the heading div, draws a 170px divider and writes the introductory text above the
        ' tab strip.
        Dim ctrl As New System.Web.UI.LiteralControl("&nbsp;Feature Access</div>" & vbCrLf &
            "    <div class=""line"" style=""width: 170px;""></div>" & vbCrLf &
            "    Feature Access allows you to grant or deny access to various Features and Menus, for either User's Accounts or Security Groups. " & vbCrLf &
            "    <br /><br />" & vbCrLf &
            "               To change access to various features and menus in Passwordstate, please review and modify permissions on each of the tabs below as appropriate.<br /><br />" & vbCrLf &
            vbCrLf &
            vbCrLf &
            "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2388, 420, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' First tab, so it has index 0 and is selected by the strip's SelectedIndex of 0.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "API"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 3034, 44, False})
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Folder Options"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 3100, 55, False})
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Hosts"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 3177, 46, False})
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Menu Access"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 3245, 52, False})
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Password List Options"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 3319, 62, False})
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Password Reset Options"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 3403, 63, False})
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Remote Sessions"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 3488, 56, False})
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Restricted Features"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 3566, 60, False})
        Return tab
    End Function

    ''' <summary>
    ''' Adds eight tabs in a fixed order: API, Folder Options, Hosts, Menu Access, Password List
    ''' Options, Password Reset Options, Remote Sessions and Restricted Features. With no tab naming
    ''' its own page view, RadTabStrip maps tabs to the linked multipage's views by position. Index
    ''' 2, Hosts, therefore shows the third view, so this order must match the order of the page
    ''' views.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control13(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim apiTab As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control14()
        __ctrl.Add(apiTab)
        Dim folderTab As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control15()
        __ctrl.Add(folderTab)
        Dim hostsTab As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control16()
        __ctrl.Add(hostsTab)
        Dim menuTab As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control17()
        __ctrl.Add(menuTab)
        Dim listTab As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control18()
        __ctrl.Add(listTab)
        Dim resetTab As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control19()
        __ctrl.Add(resetTab)
        Dim sessionsTab As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control20()
        __ctrl.Add(sessionsTab)
        Dim restrictedTab As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control21()
        __ctrl.Add(restrictedTab)
    End Sub

    ''' <summary>
    ''' Tab strip above the page views. Its tabs are added only after the layout and linking
    ''' properties are set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Global.Telerik.Web.UI.RadTabStrip
        Dim ctrl As New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStrip1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStrip1"
        ctrl.Orientation = Global.Telerik.Web.UI.TabStripOrientation.HorizontalTop
        ' Starts on the first tab, API, on an initial render.
        ctrl.SelectedIndex = 0
        ' Links the strip to the multipage by ID string. A control with the ID RadMultiPage1 must
        ' exist for tab clicks to switch views.
        ctrl.MultiPageID = "RadMultiPage1"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ' Fixed width of 993 pixels.
        ctrl.Width = New System.Web.UI.WebControls.Unit(993.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control13(ctrl.Tabs)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2808, 899, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As System.Web.UI.LiteralControl
        ' Literal placed right after the tab strip. It holds only an HTML comment and whitespace.
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf &
            "            <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf &
            "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3707, 124, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As System.Web.UI.LiteralControl
        ' Marker comment at the start of the API tab's markup.
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf &
            "                              " & vbCrLf &
            "                <!-- Beginning of API Tab -->" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3940, 97, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As System.Web.UI.LiteralControl
        ' Opens the API tab's padded div and its first fieldset. The fieldset is closed by
        ' __BuildControl__control25 after APIPermissionsButton.
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf &
            "                    <div style=""padding: 10px;"">   " & vbCrLf &
            "                        <br />" & vbCrLf &
            "                        Please select which users are allowed to use either of the supported APIs in Passwordstate." & vbCrLf &
            vbCrLf &
            "                        <br /><br />" & vbCrLf &
            "                         <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Anonymous API Settings & Key</legend>" & vbCrLf &
            "                             " & vbCrLf &
            "                                 By default, users who are 'Administrators' of Password Lists and Folder can create an API keys, and configure settings as appropriate. If you wish to control who is allowed to do this, please click on the 'Set Permissions' button below." & vbCrLf &
            "                                 <br /><br />" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4089, 774, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Permissions button for the first API fieldset. It is floated left with a right margin like
    ''' the other API buttons, and skips validation on click.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAPIPermissionsButton() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As New System.Web.UI.WebControls.LinkButton()
        Me.APIPermissionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "APIPermissionsButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Set Permissions"
        ctrl.CausesValidation = False
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4863, 181, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As System.Web.UI.LiteralControl
        ' Closes the first API fieldset and opens the second one, so WinAPIPermissionsButton
        ' renders inside its own box.
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf &
            "                                 <br /><br />" & vbCrLf &
            vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "           " & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Windows Integrated API Settings</legend>" & vbCrLf &
            vbCrLf &
            "                            By default, all users can make calls to the Windows Integrated API, but if you wish to restict this to only certain users, then you can click on the 'Set Permissions' button below." & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5044, 533, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Permissions button for the second API fieldset, placed between __BuildControl__control25 and
    ''' __BuildControl__control26.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlWinAPIPermissionsButton() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As New System.Web.UI.WebControls.LinkButton()
        Me.WinAPIPermissionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "WinAPIPermissionsButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Set Permissions"
        ctrl.CausesValidation = False
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5577, 184, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As System.Web.UI.LiteralControl
        ' Closes the second fieldset and opens the third. That fieldset holds the three change
        ' buttons and is closed by __BuildControl__control29.
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                                  " & vbCrLf &
            vbCrLf &
            "                            </fieldset>                       " & vbCrLf &
            vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Password List API Key & Settings Tab Permissions</legend>" & vbCrLf &
            vbCrLf &
            "                            By default, all 'Administrators' of a Password List have access to change various settings on the 'API Key & Settings' tab for Password Lists. If you want to restrict this from Password List Administrators, then you can use the buttons below." & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5761, 659, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' First of three floated change buttons in the third fieldset.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlChangeAPIKeyButton() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As New System.Web.UI.WebControls.LinkButton()
        Me.ChangeAPIKeyButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ChangeAPIKeyButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Change API Keys"
        ctrl.CausesValidation = False
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6420, 179, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As System.Web.UI.LiteralControl
        ' A non-breaking space between two floated buttons, adding a small gap in addition to the
        ' 5px margin.
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                            &nbsp;" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6599, 66, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Second change button, between the two &amp;nbsp; separators.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlChangeAPISettingsButton() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As New System.Web.UI.WebControls.LinkButton()
        Me.ChangeAPISettingsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ChangeAPISettingsButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Change API Settings"
        ctrl.CausesValidation = False
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6665, 188, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As System.Web.UI.LiteralControl
        ' Same separator as __BuildControl__control27, placed before ChangeAPIIPRangesButton.
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                            &nbsp;" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6853, 66, True})
        Return ctrl
    End Function

End Class
End Namespace
