' Builds the server control tree for the feature access admin page. Each builder method creates
' one control, sets its properties, often stores it in a page field, and returns it. Container
' builders (RadPageView1, RadMultiPage1, MainPanel, form1) call their children's builders in
' document order and append each result through IParserAccessor.AddParsedSubObject. Between the
' server controls they place LiteralControl blocks that carry the static markup.
' FrameworkInitialize starts the chain through __BuildControlTree, so the whole tree exists before
' the later page lifecycle stages run.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class admin_featureaccess_default_aspx
        Inherits Global.admin_featureaccess_Default
        Implements System.Web.SessionState.IRequiresSessionState

        ''' <summary>
        ''' Creates the "Clear Request Codes" link button. It stores the button in the ClearButton
        ''' field before returning it, so page code reaches the same instance that RadPageView1 adds
        ''' to the tree.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlClearButton() As LinkButton
            Dim __ctrl As LinkButton = New LinkButton()
            Me.ClearButton = __ctrl
            ' The page's style sheet skin is applied before the explicit settings below, so
            ' CssClass, Text and the other values set here override any skin values.
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ClearButton"
            __ctrl.CssClass = "stLink2"
            __ctrl.Text = "Clear Request Codes"
            ' With validation off, clicking the button posts back even when validators elsewhere
            ' on the page would fail.
            __ctrl.CausesValidation = False
            ' Every builder here ends with this call. The last array element is True for the
            ' LiteralControl builders and False for the server control builders.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56861, 136, False})
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control210() As LiteralControl
            ' This markup closes the fieldset that holds the request code controls and opens the
            ' "Unlock Feature" fieldset. It must stay between ClearButton and UnlockCode in the
            ' parent's order, or the rendered HTML nesting breaks.
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & "                        </fieldset>" & vbCrLf & "        " & vbCrLf & "                         <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Unlock Feature</legend>" & vbCrLf & "                                Once CybeNex provides you with the appropriate Unlock Code, enter it below and click the Unlock button.<br /><br />" & vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56997, 412, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Creates the text box for the unlock code and stores it in the UnlockCode field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUnlockCode() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.UnlockCode = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "UnlockCode"
            __ctrl.Width = New Unit(700.0R, UnitType.Pixel)
            ' The browser limits typing to 700 characters through the rendered maxlength
            ' attribute, which matches the 700 pixel width set above.
            __ctrl.MaxLength = 700
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57409, 88, False})
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control211() As LiteralControl
            ' A single space keeps the Unlock button from rendering flush against the text box.
            Dim __ctrl As LiteralControl = New LiteralControl(" ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57497, 1, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Creates the "Unlock" link button. Like ClearButton, it skips validation on postback.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUnlockButton() As LinkButton
            Dim __ctrl As LinkButton = New LinkButton()
            Me.UnlockButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "UnlockButton"
            __ctrl.CssClass = "stLink2"
            __ctrl.Text = "Unlock"
            __ctrl.CausesValidation = False
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57498, 124, False})
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control212() As LiteralControl
            ' Closes the unlock fieldset and the div that wraps this tab's content, ending the
            ' markup opened by the earlier literals in RadPageView1.
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                             <br /><br />" & vbCrLf & "                             </fieldset>                         " & vbCrLf & "                        <br />" & vbCrLf & "                    </div>" & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57622, 188, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the page view that holds the restricted feature controls. Its children are
        ''' appended in render order: five repeats of Feature, literal, RequestCodeButton, literal,
        ''' Code, literal, then ClearButton and the unlock controls. Several literals open or close
        ''' fieldset and div tags, so moving a call changes the HTML structure as well as the order
        ''' of the controls.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadPageView1() As RadPageView
            Dim __ctrl As RadPageView = New RadPageView()
            Me.RadPageView1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadPageView1"
            Dim __literal As LiteralControl = Me.__BuildControl__control177()
            ' AddParsedSubObject is reached through the IParserAccessor interface, hence the cast.
            ' Every container builder in this class uses the same pattern.
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__literal)
            __parser.AddParsedSubObject(Me.__BuildControlFIPSAlert())
            __parser.AddParsedSubObject(Me.__BuildControl__control179())
            __parser.AddParsedSubObject(Me.__BuildControlFeature1())
            __parser.AddParsedSubObject(Me.__BuildControl__control183())
            __parser.AddParsedSubObject(Me.__BuildControlRequestCodeButton1())
            __parser.AddParsedSubObject(Me.__BuildControl__control184())
            __parser.AddParsedSubObject(Me.__BuildControlCode1())
            __parser.AddParsedSubObject(Me.__BuildControl__control185())
            __parser.AddParsedSubObject(Me.__BuildControlFeature2())
            __parser.AddParsedSubObject(Me.__BuildControl__control189())
            __parser.AddParsedSubObject(Me.__BuildControlRequestCodeButton2())
            __parser.AddParsedSubObject(Me.__BuildControl__control190())
            __parser.AddParsedSubObject(Me.__BuildControlCode2())
            __parser.AddParsedSubObject(Me.__BuildControl__control191())
            __parser.AddParsedSubObject(Me.__BuildControlFeature3())
            __parser.AddParsedSubObject(Me.__BuildControl__control195())
            __parser.AddParsedSubObject(Me.__BuildControlRequestCodeButton3())
            __parser.AddParsedSubObject(Me.__BuildControl__control196())
            __parser.AddParsedSubObject(Me.__BuildControlCode3())
            __parser.AddParsedSubObject(Me.__BuildControl__control197())
            __parser.AddParsedSubObject(Me.__BuildControlFeature4())
            __parser.AddParsedSubObject(Me.__BuildControl__control201())
            __parser.AddParsedSubObject(Me.__BuildControlRequestCodeButton4())
            __parser.AddParsedSubObject(Me.__BuildControl__control202())
            __parser.AddParsedSubObject(Me.__BuildControlCode4())
            __parser.AddParsedSubObject(Me.__BuildControl__control203())
            __parser.AddParsedSubObject(Me.__BuildControlFeature5())
            __parser.AddParsedSubObject(Me.__BuildControl__control207())
            __parser.AddParsedSubObject(Me.__BuildControlRequestCodeButton5())
            __parser.AddParsedSubObject(Me.__BuildControl__control208())
            __parser.AddParsedSubObject(Me.__BuildControlCode5())
            __parser.AddParsedSubObject(Me.__BuildControl__control209())
            ' ClearButton follows the fifth Code control, so it renders after all five feature
            ' rows and before the unlock section.
            __parser.AddParsedSubObject(Me.__BuildControlClearButton())
            __parser.AddParsedSubObject(Me.__BuildControl__control210())
            __parser.AddParsedSubObject(Me.__BuildControlUnlockCode())
            __parser.AddParsedSubObject(Me.__BuildControl__control211())
            __parser.AddParsedSubObject(Me.__BuildControlUnlockButton())
            __parser.AddParsedSubObject(Me.__BuildControl__control212())
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 47260, 10572, False})
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control213() As LiteralControl
            ' The closing literal that follows RadPageView1 inside RadMultiPage1.
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                <!-- End of Restricted Features Tab -->               " & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57832, 86, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the multipage that holds the tab contents. There are eight page views:
        ''' APIKeyPage, FolderOptionsPage, HostsPage, MenuAccessPage, PasswordListOptionsPage,
        ''' PasswordResetPage, RemoteSessionsPage and RadPageView1, with literal markup between
        ''' them.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPage1() As RadMultiPage
            Dim __ctrl As RadMultiPage = New RadMultiPage()
            Me.RadMultiPage1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadMultiPage1"
            ' Index 0 is the first page view in the order below, APIKeyPage, so that view shows on
            ' first load.
            __ctrl.SelectedIndex = 0
            __ctrl.Width = New Unit(993.0R, UnitType.Pixel)
            __ctrl.CssClass = "multiPage"
            Dim __literal As LiteralControl = Me.__BuildControl__control23()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__literal)
            __parser.AddParsedSubObject(Me.__BuildControlAPIKeyPage())
            __parser.AddParsedSubObject(Me.__BuildControl__control30())
            __parser.AddParsedSubObject(Me.__BuildControlFolderOptionsPage())
            __parser.AddParsedSubObject(Me.__BuildControl__control33())
            __parser.AddParsedSubObject(Me.__BuildControlHostsPage())
            __parser.AddParsedSubObject(Me.__BuildControl__control39())
            __parser.AddParsedSubObject(Me.__BuildControlMenuAccessPage())
            __parser.AddParsedSubObject(Me.__BuildControl__control143())
            __parser.AddParsedSubObject(Me.__BuildControlPasswordListOptionsPage())
            __parser.AddParsedSubObject(Me.__BuildControl__control153())
            __parser.AddParsedSubObject(Me.__BuildControlPasswordResetPage())
            __parser.AddParsedSubObject(Me.__BuildControl__control156())
            __parser.AddParsedSubObject(Me.__BuildControlRemoteSessionsPage())
            __parser.AddParsedSubObject(Me.__BuildControl__control176())
            ' Because RadPageView1 is added last, it sits at index 7 among the eight page views.
            ' Inserting a page view earlier would shift its index.
            __parser.AddParsedSubObject(Me.__BuildControlRadPageView1())
            __parser.AddParsedSubObject(Me.__BuildControl__control213())
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3831, 54110, False})
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control214() As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "       " & vbCrLf & "       </div>" & vbCrLf & "            </div>" & vbCrLf & "       ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57941, 53, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the AJAX panel that fills its container at 100% width and height. Image2,
        ''' RadTabStrip1 and RadMultiPage1 are added to it in that order, with markup literals
        ''' between them.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As RadAjaxPanel
            Dim __ctrl As RadAjaxPanel = New RadAjaxPanel()
            Me.MainPanel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "MainPanel"
            __ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            __ctrl.Height = New Unit(100.0R, UnitType.Percentage)
            __ctrl.CssClass = "mainPanel"
            Dim __literal As LiteralControl = Me.__BuildControl__control11()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__literal)
            __parser.AddParsedSubObject(Me.__BuildControlImage2())
            __parser.AddParsedSubObject(Me.__BuildControl__control12())
            __parser.AddParsedSubObject(Me.__BuildControlRadTabStrip1())
            __parser.AddParsedSubObject(Me.__BuildControl__control22())
            __parser.AddParsedSubObject(Me.__BuildControlRadMultiPage1())
            __parser.AddParsedSubObject(Me.__BuildControl__control214())
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1989, 56028, False})
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control215() As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "      " & vbCrLf & vbCrLf & "       </div>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58017, 31, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the server form, which holds everything that posts back. RadScriptManager1 is
        ''' added before RadAjaxManager1 and MainPanel, so the script manager comes ahead of the
        ''' AJAX controls that depend on it in the control tree.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim __ctrl As HtmlForm = New HtmlForm()
            Me.form1 = __ctrl
            __ctrl.ID = "form1"
            Dim __literal As LiteralControl = Me.__BuildControl__control8()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__literal)
            __parser.AddParsedSubObject(Me.__BuildControlRadScriptManager1())
            __parser.AddParsedSubObject(Me.__BuildControl__control9())
            __parser.AddParsedSubObject(Me.__BuildControlRadAjaxManager1())
            __parser.AddParsedSubObject(Me.__BuildControl__control10())
            __parser.AddParsedSubObject(Me.__BuildControlMainPanel())
            __parser.AddParsedSubObject(Me.__BuildControl__control215())
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1586, 56469, False})
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control216() As LiteralControl
            ' Closes the body and html elements. It is the final child of the page itself.
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58055, 18, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' FrameworkInitialize passes Me, so __ctrl and Me are the same page object. The head, form
        ''' and trailing markup are attached directly to the page in render order.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As admin_featureaccess_default_aspx)
            ' View state is always encrypted, whether or not any control asks for encryption.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' The culture is set before any child control is built, so values created during
            ' building see the request's culture.
            Me.InitializeCulture()
            Dim __literal As LiteralControl = Me.__BuildControl__control2()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            ' The first literal, built by __BuildControl__control2, is the page's leading markup
            ' before the head element.
            __parser.AddParsedSubObject(__literal)
            __parser.AddParsedSubObject(Me.__BuildControlHead1())
            __parser.AddParsedSubObject(Me.__BuildControl__control7())
            __parser.AddParsedSubObject(Me.__BuildControlform1())
            __parser.AddParsedSubObject(Me.__BuildControl__control216())
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The base initialization runs before the tree is built. Request validation is enabled
            ' only after the tree exists.
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
            ' Registers the paths in __fileDependencies as dependencies of this page.
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Once validation is enabled, later reads of form fields, query string values and
            ' cookies throw HttpRequestValidationException if they hold potentially dangerous
            ' markup.
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' A fixed value that the page framework uses to identify this page type, for example
            ' when checking view state.
            Return 1588170928
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            ' No extra handling here: the whole request goes through the base page pipeline, which
            ' calls FrameworkInitialize to build the tree.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
