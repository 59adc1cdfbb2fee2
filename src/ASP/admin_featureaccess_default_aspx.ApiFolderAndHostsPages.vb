' Builds the control trees for three tabs of the feature access page (API, folder options and
' hosts) and the start of the menu access tab. Each page view builder creates a RadPageView,
' stores it in a page member, then calls the smaller builders in display order and appends each
' result through IParserAccessor, so call order is render order. Static HTML is split across
' literals that open a div, fieldset or table in one piece and close it in a later one, so the
' pieces only form valid markup when kept together in sequence. Every builder passes its new
' control to __PageInspector_SetTraceData, which does nothing unless the tracing helper was found.
Imports System.Web
Imports System.Web.Caching
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls


Namespace ASP

    Partial Public Class admin_featureaccess_default_aspx
        Inherits Global.admin_featureaccess_Default

        ''' <summary>
        ''' Creates the allowed IP ranges button, the last button appended to APIKeyPage. It floats
        ''' left beside the key and settings buttons that come before it on the tab.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlChangeAPIIPRangesButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            ' Assigned before any property is set, so the page member and the tree share this one
            ' instance. Handlers that read ChangeAPIIPRangesButton therefore see exactly the
            ' button that __BuildControlAPIKeyPage appends.
            ChangeAPIIPRangesButton = ctrl
            ' Applies the page's style sheet theme skin before the explicit settings below. ID,
            ' CssClass and Text set afterwards therefore win over any skin value. Moving this call
            ' after them would let the skin overwrite them.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ChangeAPIIPRangesButton"
            ctrl.CssClass = "stLink2"
            ctrl.Text = "Change Allowed IP Ranges"
            ' A click posts back without running page validators, so a failing validator elsewhere
            ' on the page cannot block this button.
            ctrl.CausesValidation = False
            ' Set through IAttributeAccessor, the style string is written out as a raw HTML
            ' attribute. The left float with a 5px right margin keeps the buttons of this fieldset
            ' in one row.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
            ' Hands the control and a fixed set of values to the tracing helper. When the helper
            ' is not loaded the call returns at once, so the button is built the same either way.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6919, 193, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As LiteralControl
            ' Closes the fieldset opened by __BuildControl__control26, which is the last fieldset
            ' of the API tab, and the padded div opened by __BuildControl__control24. It must stay
            ' after the final button, or the buttons would render outside their fieldset.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            </fieldset> " & vbCrLf & vbCrLf & "                        <br />" & vbCrLf & "                    </div>" & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 7112, 166, True})
            Return literal
        End Function

        ''' <summary>
        ''' Assembles the API tab page view. The order is: the opening literal,
        ''' APIPermissionsButton, a literal that switches fieldsets, WinAPIPermissionsButton,
        ''' another switch, then ChangeAPIKeyButton, ChangeAPISettingsButton and
        ''' ChangeAPIIPRangesButton with &amp;nbsp; literals between them, and the closing literal.
        ''' Reordering these calls reorders the HTML and breaks the balance of the tags split across
        ''' the literals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAPIKeyPage() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
            APIKeyPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "APIKeyPage"
            Dim firstLiteral As LiteralControl = __BuildControl__control24()
            ' For a standard control, AddParsedSubObject adds each object to its Controls
            ' collection the way the page parser would. The page view's children therefore end up
            ' in the order of the calls below.
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(firstLiteral)
            parser.AddParsedSubObject(__BuildControlAPIPermissionsButton())
            parser.AddParsedSubObject(__BuildControl__control25())
            parser.AddParsedSubObject(__BuildControlWinAPIPermissionsButton())
            parser.AddParsedSubObject(__BuildControl__control26())
            parser.AddParsedSubObject(__BuildControlChangeAPIKeyButton())
            parser.AddParsedSubObject(__BuildControl__control27())
            parser.AddParsedSubObject(__BuildControlChangeAPISettingsButton())
            parser.AddParsedSubObject(__BuildControl__control28())
            parser.AddParsedSubObject(__BuildControlChangeAPIIPRangesButton())
            parser.AddParsedSubObject(__BuildControl__control29())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4037, 3263, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Emits only HTML comments marking where the API tab's markup ends and the folder options
        ''' tab begins. It carries no behaviour but sits between the two page views in the output.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                <!-- End of API Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Folder Options Tab -->" & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 7300, 119, True})
            Return literal
        End Function

        ''' <summary>
        ''' Opens the padded div and the fieldset of the folder options tab. Both stay open until
        ''' __BuildControl__control32 closes them after CreateFoldersInPasswordsHomeButton.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                        Please select which users have access to the Create Folder options below." & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                         <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Creating Passwords Folders</legend>" & vbCrLf & "                             " & vbCrLf & "                            <strong>Use the 'Set Permissions' button below to specify which users are allowed to create Folders in the root of Passwords Home:</strong>" & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 7478, 635, True})
            Return literal
        End Function

        ''' <summary>
        ''' The only action on the folder options tab. Like the API buttons it skips validation on
        ''' postback, but it has no inline style, so it is not floated.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCreateFoldersInPasswordsHomeButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            CreateFoldersInPasswordsHomeButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CreateFoldersInPasswordsHomeButton"
            ctrl.CssClass = "stLink2"
            ctrl.Text = "Set Permissions"
            ctrl.CausesValidation = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 8113, 155, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the fieldset and the div opened by __BuildControl__control31.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                        </fieldset>" & vbCrLf & vbCrLf & "                    </div>" & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 8268, 129, True})
            Return literal
        End Function

        ''' <summary>
        ''' Folder options page view with three children, in this order: the opening literal,
        ''' CreateFoldersInPasswordsHomeButton, then the closing literal. Appending the button after
        ''' the closing literal would render it outside the fieldset and the padded div.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFolderOptionsPage() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
            FolderOptionsPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "FolderOptionsPage"
            Dim firstLiteral As LiteralControl = __BuildControl__control31()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(firstLiteral)
            parser.AddParsedSubObject(__BuildControlCreateFoldersInPasswordsHomeButton())
            parser.AddParsedSubObject(__BuildControl__control32())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 7419, 1000, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Marker comments between the folder options and hosts tabs' markup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                <!-- End of Folder Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Hosts Options Tab -->" & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 8419, 129, True})
            Return literal
        End Function

        ''' <summary>
        ''' Opens the hosts tab container and its single fieldset. The fieldset spans all four
        ''' permission buttons and is closed only by __BuildControl__control38, after the last
        ''' button.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                         Please select which users have access to various Hosts and the Remote Session Launcher features below." & vbCrLf & "                        <br /><br />" & vbCrLf & "                        " & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Hosts Tab Permissions and Options</legend>" & vbCrLf & "                                                                                         " & vbCrLf & "                            <strong>Specify which users are allowed to have access the main Hosts Navigation Tab:</strong>" & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 8599, 714, True})
            Return literal
        End Function

        ''' <summary>
        ''' First of four hosts buttons. None of them carry an inline float style, so they stack
        ''' vertically, with the heading literals between them providing the spacing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHostsTabPermissionsButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            HostsTabPermissionsButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "HostsTabPermissionsButton"
            ctrl.CssClass = "stLink2"
            ctrl.Text = "Hosts Tab Permissions"
            ctrl.CausesValidation = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 9313, 152, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Adds three line breaks, then the heading for HostsPermissionsButton. The extra break
        ''' separates the stacked, unfloated buttons more clearly than the two breaks used on the
        ''' API tab.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br /><br />" & vbCrLf & vbCrLf & "                             <strong>Specify which users are allowed add/edit/delete Host records from within Passwordstate (this can be done on the Hosts Home page under the Hosts navigation tab):</strong>" & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 9465, 332, True})
            Return literal
        End Function

        ''' <summary>
        ''' Host record permissions button, placed between __BuildControl__control35 and
        ''' __BuildControl__control36 in the hosts page view.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHostsPermissionsButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            HostsPermissionsButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "HostsPermissionsButton"
            ctrl.CssClass = "stLink2"
            ctrl.Text = "Host Record Permissions"
            ctrl.CausesValidation = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 9797, 151, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Adds spacing and the heading for HostsFolderPermissionsButton.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br /><br />" & vbCrLf & vbCrLf & "                            <strong>Specify which users are allowed to add/edit/delete Folders within the Hosts Navigation Tab, as well as manage permissions on these Folders:</strong>" & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 9948, 310, True})
            Return literal
        End Function

        ''' <summary>
        ''' Hosts folder permissions button. It is configured like the other hosts buttons: stLink2
        ''' class and no validation on click.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHostsFolderPermissionsButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            HostsFolderPermissionsButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "HostsFolderPermissionsButton"
            ctrl.CssClass = "stLink2"
            ctrl.Text = "Hosts Folder Permissions"
            ctrl.CausesValidation = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 10258, 158, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Adds spacing and the heading for HostDocumentsLinkButton, the last of the four hosts
        ''' actions.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br /><br />" & vbCrLf & vbCrLf & "                            <strong>Specify which users are allowed to add/edit/delete Documents and External Links from within the Hosts Navigation Tab:</strong>" & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 10416, 288, True})
            Return literal
        End Function

        ''' <summary>
        ''' Documents and external links permissions button, the last child of HostsPage before the
        ''' closing literal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHostDocumentsLinkButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            HostDocumentsLinkButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "HostDocumentsLinkButton"
            ctrl.CssClass = "stLink2"
            ctrl.Text = "Host Document and External Link Permissions"
            ctrl.CausesValidation = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 10704, 172, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the hosts fieldset and the padded div opened by __BuildControl__control34. The
        ''' trailing spaces in the string are sent to the browser as they are.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                            " & vbCrLf & "                            <br /><br />" & vbCrLf & "                        </fieldset>" & vbCrLf & vbCrLf & "                       <br />                                                                                   " & vbCrLf & "                        " & vbCrLf & "                    </div>" & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 10876, 297, True})
            Return literal
        End Function

        ''' <summary>
        ''' Hosts page view with nine children: the opening literal, then four buttons each followed
        ''' by the next heading literal, ending with the closing literal. The button-literal
        ''' alternation has to be kept if a button is added or removed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHostsPage() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
            HostsPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "HostsPage"
            Dim firstLiteral As LiteralControl = __BuildControl__control34()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(firstLiteral)
            parser.AddParsedSubObject(__BuildControlHostsTabPermissionsButton())
            parser.AddParsedSubObject(__BuildControl__control35())
            parser.AddParsedSubObject(__BuildControlHostsPermissionsButton())
            parser.AddParsedSubObject(__BuildControl__control36())
            parser.AddParsedSubObject(__BuildControlHostsFolderPermissionsButton())
            parser.AddParsedSubObject(__BuildControl__control37())
            parser.AddParsedSubObject(__BuildControlHostDocumentsLinkButton())
            parser.AddParsedSubObject(__BuildControl__control38())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 8548, 2647, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Marker comments between the hosts and menu access tabs' markup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control39() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                <!-- End of Hosts Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Menu Access Tab -->" & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 11195, 118, True})
            Return literal
        End Function

        ''' <summary>
        ''' Opens the menu access container. The float: left div puts its bold label on the same
        ''' line as DisableMenusWithNoAccess, which is also floated left.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                     To control who is allowed to access each of the main Vertical or Horizontal Menu items, please set Permissions for each of the Menu Item below as appropriate.<br /><br />" & vbCrLf & vbCrLf & "                        <div style=""float: left;""><strong>If a user doesn't have access to a Menu:</strong>&nbsp;</div>" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 11369, 420, True})
            Return literal
        End Function

        ''' <summary>
        ''' Disable option. Its Value is the string "True", not a Boolean, so any code reading the
        ''' list gets text to convert.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control42() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "True"
            item.Text = "Disable it for them"
            Return item
        End Function

        ''' <summary>
        ''' Hide option, pre-selected. On a render with no other selection applied, the list reports
        ''' SelectedIndex 1 and SelectedValue "False".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "False"
            item.Selected = True
            item.Text = "Hide it from them"
            Return item
        End Function

        ''' <summary>
        ''' Fills the list in a fixed order: index 0 is Disable ("True") and index 1 is Hide
        ''' ("False"). Swapping the two Add calls swaps the indexes but not the values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control41(ByVal items As ListItemCollection)
            Dim disableItem As ListItem = __BuildControl__control42()
            items.Add(disableItem)
            Dim hideItem As ListItem = __BuildControl__control43()
            items.Add(hideItem)
        End Sub

        ''' <summary>
        ''' Radio list choosing how menus without access are treated. AutoPostBack makes each change
        ''' post the page back at once, so no separate save button is needed for it. The items are
        ''' added only after the layout properties are set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDisableMenusWithNoAccess() As RadioButtonList
            Dim ctrl As RadioButtonList = New RadioButtonList()
            DisableMenusWithNoAccess = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DisableMenusWithNoAccess"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            ctrl.AutoPostBack = True
            ' The negative top margin lifts the floated list by 3px so it lines up with the
            ' floated label text beside it.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left; margin-top: -3px;")
            __BuildControl__control41(ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11789, 399, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 12188, 66, True})
            Return literal
        End Function

        ''' <summary>
        ''' Red info icon shown before the note about hidden menus. AbsBottom aligns the image's
        ''' bottom with the bottom of the line.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage38() As Image
            Dim ctrl As Image = New Image()
            Image38 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image38"
            ctrl.ImageUrl = "~/images/red-info-16.png"
            ctrl.ImageAlign = ImageAlign.AbsBottom
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 12254, 100, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As LiteralControl
            ' Writes the note text that follows Image38, then opens a 770px layout table, a row, a
            ' cell and a title div. The title div is closed by __BuildControl__control46 after
            ' Image32, so these literals and images must be appended together in this sequence.
            Dim literal As LiteralControl = New LiteralControl("&nbsp;If a user doesn't have access to a top-level menu, then it will be hidden from them - not disabled." & vbCrLf & "                        <br /><br />" & vbCrLf & "                        <table cellpadding=""0"" cellspacing=""0"" style=""width: 770px; border: 0px;"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td>" & vbCrLf & "                                    <div class=""title"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 12354, 372, True})
            Return literal
        End Function

        ''' <summary>
        ''' Icon placed inside the title div that the previous literal leaves open.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage32() As Image
            Dim ctrl As Image = New Image()
            Image32 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image32"
            ctrl.ImageUrl = "~/images/nav-osc.png"
            ctrl.ImageAlign = ImageAlign.Baseline
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 12726, 95, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As LiteralControl
            ' Closes the title div and opens the inner mystyle table: a header row with 330px and
            ' 125px columns, then the first data row's label cell, where Image5 goes.
            Dim literal As LiteralControl = New LiteralControl("&nbsp;Passwords Menu</div>" & vbCrLf & "                                    <table cellpadding=""0"" cellspacing=""0"" class=""mystyle"">" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 330px;"">Menu</td>" & vbCrLf & "                                            <td style=""width: 125px;""></td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 12821, 516, True})
            Return literal
        End Function

        ''' <summary>
        ''' Icon for the Add Folder row, placed at the start of its label cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage5() As Image
            Dim ctrl As Image = New Image()
            Image5 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image5"
            ctrl.ImageUrl = "~/images/black-password-folders-16.png"
            ctrl.ImageAlign = ImageAlign.Baseline
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13337, 112, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As LiteralControl
            ' Ends the Add Folder label cell and opens the centred cell that holds LinkButton1.
            Dim literal As LiteralControl = New LiteralControl("&nbsp;Add Folder</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 13449, 149, True})
            Return literal
        End Function

        ''' <summary>
        ''' Caption text for LinkButton1, attached as a child literal rather than set as Text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control48() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl("Set Permissions")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 13689, 15, True})
            Return literal
        End Function

        ''' <summary>
        ''' Set Permissions link for the Add Folder row. Its caption arrives as a parsed child
        ''' literal through IParserAccessor. It uses the stLink class, unlike the stLink2 class of
        ''' the tab buttons, and skips validation like the others.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton1() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            LinkButton1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LinkButton1"
            ctrl.CssClass = "stLink"
            ctrl.CausesValidation = False
            Dim literal As LiteralControl = __BuildControl__control48()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(literal)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13598, 123, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As LiteralControl
            ' Closes the Add Folder row and opens the next row's cell with the alternateRow class.
            ' That class's grey background, defined in the head styles, gives the table striped
            ' rows.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 13721, 265, True})
            Return literal
        End Function

        ''' <summary>
        ''' Icon for the Add Private Password List row, inside the shaded cell opened just before
        ''' it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage6() As Image
            Dim ctrl As Image = New Image()
            Image6 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image6"
            ctrl.ImageUrl = "~/images/black-add-password-list-16.png"
            ctrl.ImageAlign = ImageAlign.Baseline
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13986, 113, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As LiteralControl
            ' Ends the second row's label cell and opens its centred action cell, also shaded so
            ' the whole row matches.
            Dim literal As LiteralControl = New LiteralControl("&nbsp;Add Private Password List</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 14099, 185, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control51() As LiteralControl
            ' Caption literal with the same text as __BuildControl__control48, returned to
            ' whichever builder adds it as a child.
            Dim literal As LiteralControl = New LiteralControl("Set Permissions")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 14375, 15, True})
            Return literal
        End Function

    End Class

End Namespace
