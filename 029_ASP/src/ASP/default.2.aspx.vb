' Builds part of a web page's control tree in code: a status area with a hidden trial-days notice,
' a hidden active-users link, password-change and logout image buttons, a Telerik clipboard
' button, and the first entries of a "Passwords" navigation menu panel. Each builder creates one
' control, sets its ID and properties, stores it in a protected field when one exists, and returns
' it to a parent builder. A parent calls its child builders and appends the results through
' IParserAccessor.AddParsedSubObject, so the call order inside a parent is the render order.
' Literal controls carry raw HTML fragments whose opening and closing div tags are split across
' neighbouring literals, so their sequence must stay intact. Every builder passes the new control
' and a fixed array to __PageInspector_SetTraceData before returning it.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
    Partial Public Class default_aspx
        Inherits Global._default

        ''' <summary>
        ''' Filled by __BuildControlTrialDaysLeft with empty text, so the trial notice shows no
        ''' count until code elsewhere sets Text.
        ''' </summary>
        Protected WithEvents TrialDaysLeft As Global.System.Web.UI.WebControls.Label

        ''' <summary>
        ''' Link that wraps TrialDaysLeft; it is the middle child of TrialDaysLeftDiv.
        ''' </summary>
        Protected WithEvents A3 As Global.System.Web.UI.HtmlControls.HtmlAnchor

        ''' <summary>
        ''' Hidden at build time, so neither it nor the link and label inside it render unless
        ''' Visible is switched on.
        ''' </summary>
        Protected WithEvents TrialDaysLeftDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ''' <summary>
        ''' Starts with the text "(1)" and sits inside A2, so the label is the clickable part of the
        ''' active-users link.
        ''' </summary>
        Protected WithEvents ActiveUsersLabel As Global.System.Web.UI.WebControls.Label

        Protected WithEvents A2 As Global.System.Web.UI.HtmlControls.HtmlAnchor

        ''' <summary>
        ''' Hidden at build time like TrialDaysLeftDiv; its content reaches the browser only once
        ''' Visible is set to True.
        ''' </summary>
        Protected WithEvents ActiveUsersDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ''' <summary>
        ''' Whether a click posts back is decided by its client-side handler; see its builder.
        ''' </summary>
        Protected WithEvents ResetPasswordButton As Global.System.Web.UI.WebControls.ImageButton

        ''' <summary>
        ''' Span holding the spacing text and ResetPasswordButton, so hiding the span hides both.
        ''' </summary>
        Protected WithEvents AD_UI1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ''' <summary>
        ''' Uses the same client-side return pattern as ResetPasswordButton, plus a left margin.
        ''' </summary>
        Protected WithEvents LogoutButton As Global.System.Web.UI.WebControls.ImageButton

        ''' <summary>
        ''' Creates the empty label for the trial-day count and stores it in TrialDaysLeft before
        ''' setting any property, so the field already points at the control that A3 will contain.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTrialDaysLeft() As Label
            Dim ctrl As New Label()
            TrialDaysLeft = ctrl
            ' The skin is applied first so that the ID and Text assigned after it take precedence
            ' over any skin values.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "TrialDaysLeft"
            ctrl.Text = ""
            ' Records the control for page inspection; the final False here, as in every builder
            ' that does not build a LiteralControl, contrasts with the True passed by the literal
            ' builders.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54040, 65, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the trial-information link and nests the day-count label inside it, so the
        ''' label's text becomes the visible link text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlA3() As HtmlAnchor
            Dim ctrl As New HtmlAnchor()
            A3 = ctrl
            ctrl.ID = "A3"
            ctrl.HRef = "/help/trialinformation.aspx"
            ctrl.Title = "Click to find out information about the Enterprise License trial"
            ' The inline style is set as a plain attribute and rendered as written into the anchor
            ' tag.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "color: White; text-decoration: underline;")
            ' Building the label here also assigns the TrialDaysLeft field, so calling this
            ' builder twice would leave the field pointing only at the second label.
            Dim daysLabel As Label = __BuildControlTrialDaysLeft()
            Dim parser As IParserAccessor = ctrl
            ' AddParsedSubObject appends the label to the anchor's child controls; it is the
            ' anchor's only child.
            parser.AddParsedSubObject(daysLabel)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53856, 253, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Trailing text after the trial link: a closing parenthesis and two non-breaking spaces,
        ''' then a line break and indentation that browsers collapse to whitespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As LiteralControl
            Dim ctrl As New LiteralControl(")&nbsp;&nbsp;" & vbCrLf & "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54109, 55, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Assembles the trial notice as leading text, the A3 link and the trailing text, in that
        ''' order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTrialDaysLeftDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            TrialDaysLeftDiv = ctrl
            ctrl.ID = "TrialDaysLeftDiv"
            ' Visible = False keeps the div and all three children out of the output, but the
            ' children are still created and their fields assigned, so code can fill TrialDaysLeft
            ' before revealing the div.
            ctrl.Visible = False
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White; padding-top: 9px;")
            Dim leadingText As LiteralControl = __BuildControl__control33()
            Dim anchor As HtmlAnchor
            Dim trailingText As LiteralControl
            Dim parser As IParserAccessor = ctrl
            ' Append order fixes render order: leading text first, then the link, then the ")"
            ' text.
            parser.AddParsedSubObject(leadingText)
            anchor = __BuildControlA3()
            parser.AddParsedSubObject(anchor)
            trailingText = __BuildControl__control34()
            parser.AddParsedSubObject(trailingText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53601, 569, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Telerik RadButton for clearing the clipboard and stores it in
        ''' ClearClipboardButton.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlClearClipboardButton() As Global.Telerik.Web.UI.RadButton
            Dim ctrl As New Global.Telerik.Web.UI.RadButton()
            ClearClipboardButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ClearClipboardButton"
            ' "Metro" selects one of the library's built-in skins for the button.
            ctrl.Skin = "Metro"
            ctrl.Text = "Clear Password from Clipboard"
            ' CausesValidation False lets a click post back without running the page's validators.
            ctrl.CausesValidation = False
            ' Layout comes from the hiddenClipboardButton CSS class rather than inline styles,
            ' apart from the underline rule set just after.
            ctrl.CssClass = "hiddenClipboardButton"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "text-decoration: none;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54397, 219, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Leading text of ActiveUsersDiv: the words "Active Users" framed by line breaks and
        ''' indentation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                            Active Users" & vbCrLf & "                                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55075, 104, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Whitespace-only text placed before the label inside A2; it affects only the HTML source,
        ''' since browsers collapse it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55316, 50, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Creates the active-user count label; "(1)" remains its text until something overwrites
        ''' Text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlActiveUsersLabel() As Label
            Dim ctrl As New Label()
            ActiveUsersLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ActiveUsersLabel"
            ctrl.Text = "(1)"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55366, 71, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Whitespace after the label inside A2, closing out the link's content.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55437, 46, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the active-users link: an href of "#" plus an onclick that runs viewActiveUsers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlA2() As HtmlAnchor
            Dim ctrl As New HtmlAnchor()
            A2 = ctrl
            ctrl.ID = "A2"
            ctrl.HRef = "#"
            ' Returning false from onclick cancels the default navigation, so the "#" href never
            ' scrolls the page or changes the URL; only the script runs.
            CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "viewActiveUsers(); return false;")
            ' An empty title leaves the link without a tooltip.
            ctrl.Title = ""
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "color: White; text-decoration: underline;")
            ' Children are appended as whitespace, ActiveUsersLabel, whitespace, so the label is
            ' the link's only visible text.
            Dim leadingText As LiteralControl = __BuildControl__control36()
            Dim usersLabel As Label
            Dim trailingText As LiteralControl
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(leadingText)
            usersLabel = __BuildControlActiveUsersLabel()
            parser.AddParsedSubObject(usersLabel)
            trailingText = __BuildControl__control37()
            parser.AddParsedSubObject(trailingText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55179, 308, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Whitespace that ends ActiveUsersDiv after the link.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As LiteralControl
            Dim ctrl As New LiteralControl("                                         " & vbCrLf & "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55487, 83, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Assembles the hidden, right-floated active-users block: "Active Users" text, then the A2
        ''' link, then whitespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlActiveUsersDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            ActiveUsersDiv = ctrl
            ctrl.ID = "ActiveUsersDiv"
            ctrl.Visible = False
            CType(ctrl, IAttributeAccessor).SetAttribute("style", " float: right; margin-right: 12px;")
            Dim leadingText As LiteralControl = __BuildControl__control35()
            Dim anchor As HtmlAnchor
            Dim trailingText As LiteralControl
            Dim parser As IParserAccessor = ctrl
            ' As in the trial block, append order sets what the browser shows: caption, link,
            ' trailing space.
            parser.AddParsedSubObject(leadingText)
            anchor = __BuildControlA2()
            parser.AddParsedSubObject(anchor)
            trailingText = __BuildControl__control38()
            parser.AddParsedSubObject(trailingText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54976, 600, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Two non-breaking spaces then a line break, leaving a gap before the password-change
        ''' button inside AD_UI1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control39() As LiteralControl
            Dim ctrl As New LiteralControl("&nbsp;&nbsp;" & vbCrLf & "                                                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56766, 66, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the image button for changing the password and stores it in ResetPasswordButton.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlResetPasswordButton() As ImageButton
            Dim ctrl As New ImageButton()
            ResetPasswordButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ResetPasswordButton"
            ctrl.ToolTip = "Change Password"
            ' The "~/" prefix is resolved against the application root when the URL is rendered,
            ' so the image path holds when the app runs under a virtual directory.
            ctrl.ImageUrl = "~/images/black-change-password-16.png"
            ' A postback from this button skips the page's validators.
            ctrl.CausesValidation = False
            ctrl.ImageAlign = ImageAlign.TextTop
            ' The client handler's return value decides the outcome: if ResetPassword_Clicked
            ' returns false the postback is cancelled, otherwise the button posts back.
            ctrl.OnClientClick = "return ResetPassword_Clicked();"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56832, 228, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Wraps the spacing literal and ResetPasswordButton in one span with ID AD_UI1, so both
        ''' can be shown or hidden together.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAD_UI1() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("span")
            AD_UI1 = ctrl
            ctrl.ID = "AD_UI1"
            Dim leadingText As LiteralControl = __BuildControl__control39()
            Dim resetButton As ImageButton
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(leadingText)
            resetButton = __BuildControlResetPasswordButton()
            parser.AddParsedSubObject(resetButton)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56733, 334, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the logout image button and stores it in LogoutButton.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLogoutButton() As ImageButton
            Dim ctrl As New ImageButton()
            LogoutButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LogoutButton"
            ctrl.ToolTip = "Log out of Passwordstate"
            ctrl.ImageUrl = "~/images/black-logout-16.png"
            ctrl.CausesValidation = False
            ctrl.ImageAlign = ImageAlign.TextTop
            ' As with the password button, a false return from Logout_Clicked stops the postback;
            ' a true return lets it through.
            ctrl.OnClientClick = "return Logout_Clicked();"
            ' The 5px margin separates this icon from the one before it.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 5px;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57117, 240, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Unlike the other builders this receives an existing group-settings object and only
        ''' changes it: ExpandDirection Up makes the menu group it belongs to open upward.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control42(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemGroupSettings)
            __ctrl.ExpandDirection = Global.Telerik.Web.UI.ExpandDirection.Up
        End Sub

        ''' <summary>
        ''' Opening HTML of the Passwords menu panel: a title div, a close link calling
        ''' collapseMenu('Passwords'), a divider, and the opening tag of the first item's hover div,
        ''' which the literal from __BuildControl__control49 closes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                                        <div class=""title"" style=""font-size: 24px;"">Passwords</div>" & vbCrLf & "                                                        <div style=""float: right; margin-top: -42px; margin-right: -45px;""><a href=""#"" onclick=""collapseMenu('Passwords');"" title=""Close menu""><img src=""/images/black-close-16.png"" alt="""" class=""RadMenu_Navigation_Image"" height=""10"" width=""10"" /></a></div>" & vbCrLf & "                                                        <div style=""border-bottom: 1px solid #E9EAF1; margin-bottom: 10px;""></div>" & vbCrLf & "                                                        <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                            ")
            ' TemplateControl = Me makes this page the literal's template owner, as is done for
            ' the menu LinkButtons and the separator literals but not for literals nested inside a
            ' link.
            ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 59135, 805, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Link text for PasswordHomeButton: an icon image followed by "Passwords Home"; it becomes
        ''' the LinkButton's only child.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control48() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                                                <img src=""/images/nav-osc.png"" alt="""" class=""RadMenu_Navigation_Image"" />Passwords Home" & vbCrLf & "                                                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60111, 215, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the "Passwords Home" menu link; it is not stored in any field here, so its ID is
        ''' the only handle this code gives it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As LinkButton
            Dim ctrl As New LinkButton()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PasswordHomeButton"
            ctrl.CssClass = "RadMenu_Link"
            ctrl.CausesValidation = False
            ' The script ends with "return false;", so the LinkButton never posts back;
            ' navMenuItemClicked receives the item name as a string and acts in the browser.
            ctrl.OnClientClick = "navMenuItemClicked('Passwords Home');return false;"
            Dim linkText As LiteralControl = __BuildControl__control48()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(linkText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 59940, 403, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the Passwords Home item div and opens the hover div for the next item; the same
        ''' separator text recurs between every pair of menu links.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                                        </div>" & vbCrLf & "                                                        <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                            ")
            ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60343, 314, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Icon plus "Add Folder" text, the only child of AddFolderButton.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control51() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                                                <img src=""/images/black-password-folders-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Add Folder" & vbCrLf & "                                                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60821, 228, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Add Folder link; same pattern as the Passwords Home link, passing 'Add Folder' to
        ''' navMenuItemClicked.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As LinkButton
            Dim ctrl As New LinkButton()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AddFolderButton"
            ctrl.CssClass = "RadMenu_Link"
            ctrl.CausesValidation = False
            ' The argument is a separate string from the link text, so renaming the visible label
            ' leaves the client call unchanged.
            ctrl.OnClientClick = "navMenuItemClicked('Add Folder');return false;"
            Dim linkText As LiteralControl = __BuildControl__control51()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(linkText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60657, 409, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Separator identical to the one after Passwords Home: it closes the Add Folder div and
        ''' opens the next hover div.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control52() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                                        </div>" & vbCrLf & "                                                        <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                            ")
            ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 61066, 314, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Icon plus "Add Private Password List" text for NewPrivatePasswordListButton.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control54() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                                                <img src=""/images/black-add-password-list-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Add Private Password List" & vbCrLf & "                                                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 61572, 244, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Link for adding a private password list; like the other menu links it cancels its own
        ''' postback.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control53() As LinkButton
            Dim ctrl As New LinkButton()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NewPrivatePasswordListButton"
            ctrl.CssClass = "RadMenu_Link"
            ctrl.CausesValidation = False
            ctrl.OnClientClick = "navMenuItemClicked('Add Private Password List');return false;"
            Dim linkText As LiteralControl = __BuildControl__control54()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(linkText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 61380, 453, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Separator closing the private-list item div and opening the shared-list one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control55() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                                        </div>" & vbCrLf & "                                                        <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                            ")
            ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 61833, 314, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Same icon as the private-list item, with the text "Add Shared Password List".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control57() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                                                <img src=""/images/black-add-password-list-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Add Shared Password List" & vbCrLf & "                                                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 62331, 243, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Link with ID NewPasswordListButton for the shared-list item; the ID and the client
        ''' argument use different wording, so search for both when tracing it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control56() As LinkButton
            Dim ctrl As New LinkButton()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NewPasswordListButton"
            ctrl.CssClass = "RadMenu_Link"
            ctrl.CausesValidation = False
            ctrl.OnClientClick = "navMenuItemClicked('Add Shared Password List');return false;"
            Dim linkText As LiteralControl = __BuildControl__control57()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(linkText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 62147, 444, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Separator closing the shared-list item div and opening the bulk-permissions one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control58() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                                        </div>" & vbCrLf & "                                                        <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                            ")
            ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 62591, 314, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Icon plus "Administer Bulk Permissions" text for BulkPermissionsButton.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control60() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                                                <img src=""/images/black-bulk-permissions-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Administer Bulk Permissions" & vbCrLf & "                                                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63092, 245, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Bulk-permissions link; the click is handled only by navMenuItemClicked in the browser.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control59() As LinkButton
            Dim ctrl As New LinkButton()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "BulkPermissionsButton"
            ctrl.CssClass = "RadMenu_Link"
            ctrl.CausesValidation = False
            ctrl.OnClientClick = "navMenuItemClicked('Administer Bulk Permissions');return false;"
            Dim linkText As LiteralControl = __BuildControl__control60()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(linkText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 62905, 449, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Separator closing the bulk-permissions div and opening the calendar item's div.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control61() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                                        </div>" & vbCrLf & "                                                        <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                            ")
            ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63354, 314, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Calendar icon plus "Expiring Passwords Calendar" text for ExpiringCalendarButton.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control63() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                                                <img src=""/images/black-calendar-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Expiring Passwords Calendar" & vbCrLf & "                                                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63856, 237, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Expiring-calendar link, built with the same steps as the other menu links.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control62() As LinkButton
            Dim ctrl As New LinkButton()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ExpiringCalendarButton"
            ctrl.CssClass = "RadMenu_Link"
            ctrl.CausesValidation = False
            ctrl.OnClientClick = "navMenuItemClicked('Expiring Passwords Calendar');return false;"
            Dim linkText As LiteralControl = __BuildControl__control63()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(linkText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63668, 442, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Separator after the calendar item; it leaves a hover div open for the Password List
        ''' Templates entry.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control64() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                                        </div>" & vbCrLf & "                                                        <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                            ")
            ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 64110, 314, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Icon plus "Password List Templates" text for that menu entry; like the other link-text
        ''' literals it has no TemplateControl set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control66() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                                                <img src=""/images/black-password-list-templates-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Password List Templates" & vbCrLf & "                                                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 64601, 248, True})
            Return ctrl
        End Function
    End Class
End Namespace
