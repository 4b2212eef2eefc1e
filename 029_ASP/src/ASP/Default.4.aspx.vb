' Builds part of a web page's server control tree: the Help entry of the navigation menu with its
' templated panel of links, the header code block with status panels, user controls and the menu,
' the main form, and the page root. Builders create a control, set its properties, attach children
' in document order through IParserAccessor.AddParsedSubObject, and return it to the builder one
' level up. Control runs from FrameworkInitialize through __BuildControlTree, the form, the code
' block and the menu, down to the individual link buttons. Several builders also store their
' result in page fields such as RadMenu1, RadCodeBlock2, PopUpMessage and form1 so page code can
' reach them. The header code block renders through a delegate that picks children by position, so
' the order in which children are added must match the indices used at render time.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class default_aspx
        Inherits _default

        ''' <summary>
        ''' Builds the link for the security administrators manual. Clicks are handled only in the
        ''' browser: the client script calls navMenuItemClicked and then returns false, which
        ''' cancels the postback a LinkButton would otherwise make. CausesValidation is off, so no
        ''' validators run. The label comes from __BuildControl__control168 and is attached as the
        ''' button's parsed child, so it renders inside the anchor.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control167() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            ' The page's stylesheet theme is applied before the properties below, so the explicit
            ' values here take precedence over any skin values.
            button.ApplyStyleSheetSkin(Me)
            button.ID = "SecurityAdminManualButton"
            button.CssClass = "RadMenu_Link"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Security Administrators Manual');return false;"
            Dim literal As LiteralControl = __BuildControl__control168()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(literal)
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 92751, 467, False})
            Return button
        End Function

        ''' <summary>
        ''' Static markup between two menu links. It closes the previous link's row and opens the
        ''' next row, whose background changes on mouse over and mouse out. The div tags opened and
        ''' closed here must balance with the neighbouring literals.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control169() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                            </div> " & vbCrLf & "                                                            <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                                ")
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 93218, 327, True})
            Return literal
        End Function

        ''' <summary>
        ''' Label for the Web API documentation link: an icon followed by the caption, placed inside
        ''' the anchor by __BuildControl__control170.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control171() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                                    <img src=""/images/black-web-api-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />Web API Documentation" & vbCrLf & "                                                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 93730, 239, True})
            Return literal
        End Function

        ''' <summary>
        ''' Follows the same pattern as the manual link: navigation happens in the browser through
        ''' navMenuItemClicked, and return false cancels the postback.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control170() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "WebAPIDocumentationButton"
            button.CssClass = "RadMenu_Link"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Web API Documentation');return false;"
            Dim literal As LiteralControl = __BuildControl__control171()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(literal)
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 93545, 441, False})
            Return button
        End Function

        ''' <summary>
        ''' Trailing markup of the help panel. It closes the last link row, adds vertical space with
        ''' line breaks, and places a decorative image carrying the menu's last-item classes, pulled
        ''' upward by a negative bottom margin.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control172() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                            </div> " & vbCrLf & "                                                            <br /><br /><br /><br /><br /><br />" & vbCrLf & "                                                        <img alt="""" src=""/images/knob_down.png"" class=""rmItem rmLast"" style=""margin-left: 30px; margin-bottom: -20px;"" />" & vbCrLf & "                                                    ")
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 93986, 392, True})
            Return literal
        End Function

        ''' <summary>
        ''' Fills a template container for the help panel. Children strictly alternate between
        ''' literal and link button, starting and ending with a literal: five literals and four
        ''' buttons, so each button sits inside the row markup around it. As the body of a compiled
        ''' template, this runs for every container the template is instantiated into and creates
        ''' fresh controls each time. Reordering the calls would misplace the div tags that the
        ''' literals open and close.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control159(ByVal __ctrl As Control)
            Dim literal1 As LiteralControl = __BuildControl__control160()
            Dim button1 As LinkButton
            Dim literal2 As LiteralControl
            Dim button2 As LinkButton
            Dim literal3 As LiteralControl
            Dim button3 As LinkButton
            Dim literal4 As LiteralControl
            Dim button4 As LinkButton
            Dim literal5 As LiteralControl
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal1)
            button1 = __BuildControl__control161()
            parser.AddParsedSubObject(button1)
            literal2 = __BuildControl__control163()
            parser.AddParsedSubObject(literal2)
            button2 = __BuildControl__control164()
            parser.AddParsedSubObject(button2)
            literal3 = __BuildControl__control166()
            parser.AddParsedSubObject(literal3)
            button3 = __BuildControl__control167()
            parser.AddParsedSubObject(button3)
            literal4 = __BuildControl__control169()
            parser.AddParsedSubObject(literal4)
            button4 = __BuildControl__control170()
            parser.AddParsedSubObject(button4)
            literal5 = __BuildControl__control172()
            parser.AddParsedSubObject(literal5)
        End Sub

        ''' <summary>
        ''' Builds the single child of the Help item. Its content comes from a template rather than
        ''' text, and its width is fixed at 330 pixels. Its Value "HelpTemplate" distinguishes it
        ''' from the parent item, whose Value is "Help".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control158() As RadMenuItem
            Dim menuItem As New RadMenuItem()
            menuItem.ApplyStyleSheetSkin(Me)
            ' Wrapping __BuildControl__control159 in a CompiledTemplateBuilder defers building the
            ' links until the menu instantiates the template for this item.
            menuItem.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control159))
            Dim itemWidth As New Unit(330.0R, UnitType.Pixel)
            menuItem.Width = itemWidth
            menuItem.Value = "HelpTemplate"
            Me.__PageInspector_SetTraceData(New Object() {menuItem, Nothing, 90295, 4170, False})
            Return menuItem
        End Function

        ''' <summary>
        ''' Gives the Help item exactly one child, the templated panel.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control157(ByVal __ctrl As RadMenuItemCollection)
            Dim menuItem As RadMenuItem = __BuildControl__control158()
            __ctrl.Add(menuItem)
        End Sub

        ''' <summary>
        ''' Builds the top-level Help entry. The black icon is the resting image, and the red icon
        ''' serves the hovered, clicked and selected states alike. The onclick attribute calls
        ''' navMenuClicked('Help') in the browser, and OffsetY -10 shifts the submenu group upward.
        ''' Group settings are configured by __BuildControl__control156 before the child items are
        ''' attached.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control155() As RadMenuItem
            Dim menuItem As New RadMenuItem()
            menuItem.ApplyStyleSheetSkin(Me)
            menuItem.Value = "Help"
            menuItem.GroupSettings.OffsetY = -10
            menuItem.SelectedImageUrl = "/images/nav-help-red.png"
            menuItem.ClickedImageUrl = "/images/nav-help-red.png"
            menuItem.HoveredImageUrl = "/images/nav-help-red.png"
            menuItem.ImageUrl = "/images/nav-help-black.png"
            DirectCast(menuItem, IAttributeAccessor).SetAttribute("onclick", "navMenuClicked('Help');")
            __BuildControl__control156(menuItem.GroupSettings)
            __BuildControl__control157(menuItem.Items)
            Me.__PageInspector_SetTraceData(New Object() {menuItem, Nothing, 89844, 4739, False})
            Return menuItem
        End Function

        ''' <summary>
        ''' Adds the six top-level menu items in display order; Help is added last, so it is the
        ''' final entry.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control40(ByVal __ctrl As RadMenuItemCollection)
            Dim item1 As RadMenuItem = __BuildControl__control41()
            __ctrl.Add(item1)
            Dim item2 As RadMenuItem = __BuildControl__control74()
            __ctrl.Add(item2)
            Dim item3 As RadMenuItem = __BuildControl__control75()
            __ctrl.Add(item3)
            Dim item4 As RadMenuItem = __BuildControl__control76()
            __ctrl.Add(item4)
            Dim item5 As RadMenuItem = __BuildControl__control77()
            __ctrl.Add(item5)
            Dim item6 As RadMenuItem = __BuildControl__control155()
            __ctrl.Add(item6)
        End Sub

        ''' <summary>
        ''' Builds the navigation menu and stores it in RadMenu1 before configuring it. Embedded
        ''' skins are disabled while Skin is set to MetroTouch, so that skin's styles must be
        ''' supplied by the application rather than by the control library. ClickToOpen makes
        ''' submenus open on click instead of hover. OnClientMouseOverHandler is named as the
        ''' browser-side mouse-over handler. The inline z-index sets the menu's stacking order
        ''' relative to other positioned elements.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadMenu1() As RadMenu
            Dim menu As New RadMenu()
            RadMenu1 = menu
            menu.ApplyStyleSheetSkin(Me)
            menu.ID = "RadMenu1"
            menu.EnableEmbeddedSkins = False
            menu.Skin = "MetroTouch"
            menu.ExpandAnimation.Type = AnimationType.OutExpo
            menu.ExpandDelay = 500
            menu.EnableImagePreloading = True
            menu.ClickToOpen = True
            menu.OnClientMouseOver = "OnClientMouseOverHandler"
            DirectCast(menu, IAttributeAccessor).SetAttribute("style", "z-index: 10;")
            __BuildControl__control40(menu.Items)
            Me.__PageInspector_SetTraceData(New Object() {menu, Nothing, 58139, 36542, False})
            Return menu
        End Function

        ''' <summary>
        ''' Builds the header code block. Thirteen children are added in a fixed order: logo,
        ''' passive node message, build div, new build div, queued emails, annual maintenance,
        ''' pending access requests, trial days left, clear clipboard button, active users, the
        ''' AD_UI1 control, logout button and the menu. __RenderRadCodeBlock2 addresses them by
        ''' indices 0 to 12 in that same order. Inserting, removing or moving a child here shifts
        ''' every later index, so the renderer would emit the wrong control or go out of range.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock2() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            RadCodeBlock2 = codeBlock
            codeBlock.ID = "RadCodeBlock2"
            Dim logo As HtmlImage = __BuildControlPasswordstateLogo()
            Dim activeUsersDiv, adUi As HtmlGenericControl
            Dim logoutButton As ImageButton
            Dim menu As RadMenu
            Dim passiveNodeMessage, buildDiv, newBuildDiv, queuedEmailsDiv, annualMaintenanceDiv, pendingAccessRequestsDiv, trialDaysLeftDiv As HtmlGenericControl
            Dim clearClipboard As RadButton
            Dim parser As IParserAccessor = codeBlock
            parser.AddParsedSubObject(logo)
            passiveNodeMessage = __BuildControlPassiveNodeMessage()
            parser.AddParsedSubObject(passiveNodeMessage)
            buildDiv = __BuildControlBuildDiv()
            parser.AddParsedSubObject(buildDiv)
            newBuildDiv = __BuildControlNewBuildDiv()
            parser.AddParsedSubObject(newBuildDiv)
            queuedEmailsDiv = __BuildControlQueuedEmailsDiv()
            parser.AddParsedSubObject(queuedEmailsDiv)
            annualMaintenanceDiv = __BuildControlAnnualMaintenanceDiv()
            parser.AddParsedSubObject(annualMaintenanceDiv)
            pendingAccessRequestsDiv = __BuildControlPendingAccessRequestsDiv()
            parser.AddParsedSubObject(pendingAccessRequestsDiv)
            trialDaysLeftDiv = __BuildControlTrialDaysLeftDiv()
            parser.AddParsedSubObject(trialDaysLeftDiv)
            clearClipboard = __BuildControlClearClipboardButton()
            parser.AddParsedSubObject(clearClipboard)
            activeUsersDiv = __BuildControlActiveUsersDiv()
            parser.AddParsedSubObject(activeUsersDiv)
            adUi = __BuildControlAD_UI1()
            parser.AddParsedSubObject(adUi)
            logoutButton = __BuildControlLogoutButton()
            parser.AddParsedSubObject(logoutButton)
            menu = __BuildControlRadMenu1()
            parser.AddParsedSubObject(menu)
            ' Once a render delegate is set, the block's children appear only where
            ' __RenderRadCodeBlock2 writes them, interleaved with static markup, instead of
            ' through default child rendering.
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock2))
            Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 49556, 45851, False})
            Return codeBlock
        End Function

        ''' <summary>
        ''' Writes a chunk of static markup, then the next child by position, repeating for children
        ''' 0 through 12, and ends with trailing markup. Static chunks come from inline strings or
        ''' from WriteUTF8ResourceString, which reads the string resource registered in
        ''' FrameworkInitialize. Each write is wrapped in a pair of begin and end tracing calls.
        ''' Session values appear twice: the user's name and ID after the active users control, and
        ''' the inactivity timeout just before the remainder of an iframe tag.
        ''' </summary>
        Private Sub __RenderRadCodeBlock2(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/Default.aspx", 49612, 576, True})
            Me.WriteUTF8ResourceString(__w, 43601, 576, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(0).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/Default.aspx", 50387, 268, True})
            Me.WriteUTF8ResourceString(__w, 44177, 268, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(1).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/Default.aspx", 50879, 42, True})
            __w.Write(vbCrLf & "                                        ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(2).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/Default.aspx", 51208, 42, True})
            __w.Write(vbCrLf & "                                        ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(3).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/Default.aspx", 51717, 42, True})
            __w.Write(vbCrLf & "                                        ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(4).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/Default.aspx", 52360, 42, True})
            __w.Write(vbCrLf & "                                        ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(5).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/Default.aspx", 52978, 42, True})
            __w.Write(vbCrLf & "                                        ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(6).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/Default.aspx", 53559, 42, True})
            __w.Write(vbCrLf & "                                        ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(7).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/Default.aspx", 54170, 227, True})
            __w.Write(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td>" & vbCrLf & "                                        <div id=""d_clip_container"" style=""position:relative;"">" & vbCrLf & "                                            ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            ' The clear clipboard button renders inside the relatively positioned d_clip_container
            ' div that the preceding markup opens, so absolutely positioned content can be placed
            ' relative to it.
            parameterContainer.Controls(8).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/Default.aspx", 54616, 360, True})
            Me.WriteUTF8ResourceString(__w, 44445, 360, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(9).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/Default.aspx", 55576, 1007, True})
            Me.WriteUTF8ResourceString(__w, 44805, 1007, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/Default.aspx", 56583, 100, False})
            ' Evaluated on every render from the current session. A missing value concatenates as
            ' an empty string, so a session without these keys shows " ()". With Firstname "A",
            ' Surname "B" and UserID "c" the output is "A B (c)". This goes through __w.
            __w.Write(Session("Firstname") & " " & Session("Surname") & " (" & Session("UserID") & ")")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(10).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/Default.aspx", 57067, 50, True})
            __w.Write(vbCrLf & "                                                ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(11).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/Default.aspx", 57357, 782, True})
            Me.WriteUTF8ResourceString(__w, 45812, 782, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(12).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/Default.aspx", 94681, 484, True})
            Me.WriteUTF8ResourceString(__w, 46594, 484, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/Default.aspx", 95165, 34, False})
            ' The next literal begins with a double quote that closes an attribute, so this value
            ' ends up inside a quoted attribute of the iframe element. If the session key is
            ' absent, nothing is written here.
            __w.Write(Session("InactivityTimeout"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/Default.aspx", 95199, 185, True})
            __w.Write(""" width=""100%"" height=""0"" frameborder=""0"" scrolling=""no"" style=""BACKGROUND-COLOR:transparent""></iframe>" & vbCrLf & "                    </div>" & vbCrLf & "                </div>                " & vbCrLf & "            ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
        End Sub

        ''' <summary>
        ''' Whitespace that separates the code block from the popup message div in the form's
        ''' output.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control173() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 95407, 14, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the popup message container and stores it in PopUpMessage so page code can fill
        ''' or show it. It starts empty and is styled by the popupmessage class plus a 53-pixel
        ''' bottom margin.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPopUpMessage() As HtmlGenericControl
            Dim messageDiv As New HtmlGenericControl("div")
            PopUpMessage = messageDiv
            messageDiv.ID = "PopUpMessage"
            DirectCast(messageDiv, IAttributeAccessor).SetAttribute("class", "popupmessage")
            DirectCast(messageDiv, IAttributeAccessor).SetAttribute("style", "margin-bottom: 53px;")
            Me.__PageInspector_SetTraceData(New Object() {messageDiv, Nothing, 95421, 94, False})
            Return messageDiv
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control174() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 95515, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the server form and stores it in form1. Children are added in markup order, with
        ''' the RadScriptManager first, ahead of the window manager, the ajax manager and the code
        ''' block, because AJAX-enabled controls later in the form need the script manager to exist
        ''' before them. Literals between the controls carry the static markup, and the popup
        ''' message div comes last before the closing whitespace.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim literal1 As LiteralControl = __BuildControl__control11()
            Dim messageDiv As HtmlGenericControl
            Dim literal6 As LiteralControl
            Dim scriptManager As RadScriptManager
            Dim literal2 As LiteralControl
            Dim windowManager As RadWindowManager
            Dim literal3 As LiteralControl
            Dim ajaxManager As RadAjaxManager
            Dim literal4 As LiteralControl
            Dim codeBlock As RadCodeBlock
            Dim literal5 As LiteralControl
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(literal1)
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            literal2 = __BuildControl__control12()
            parser.AddParsedSubObject(literal2)
            windowManager = __BuildControlPopupWindow()
            parser.AddParsedSubObject(windowManager)
            literal3 = __BuildControl__control13()
            parser.AddParsedSubObject(literal3)
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            literal4 = __BuildControl__control21()
            parser.AddParsedSubObject(literal4)
            codeBlock = __BuildControlRadCodeBlock2()
            parser.AddParsedSubObject(codeBlock)
            literal5 = __BuildControl__control173()
            parser.AddParsedSubObject(literal5)
            messageDiv = __BuildControlPopUpMessage()
            parser.AddParsedSubObject(messageDiv)
            literal6 = __BuildControl__control174()
            parser.AddParsedSubObject(literal6)
            Me.__PageInspector_SetTraceData(New Object() {form, Nothing, 48084, 47448, False})
            Return form
        End Function

        ''' <summary>
        ''' Closing body and html tags; added last to the page root, so they follow the form in the
        ''' output.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control175() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    </body>" & vbCrLf & "</html>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 95532, 24, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the page root. ViewStateEncryptionMode.Always encrypts view state regardless of
        ''' what individual controls request. InitializeCulture runs before any child is created, so
        ''' culture-dependent work during construction sees the request's culture. After that, the
        ''' leading literal, the head, a separator, the form and the closing literal are added in
        ''' document order.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As default_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim literal1 As LiteralControl = __BuildControl__control2()
            Dim head As HtmlHead
            Dim literal2 As LiteralControl
            Dim form As HtmlForm
            Dim literal3 As LiteralControl
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal1)
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            literal2 = __BuildControl__control10()
            parser.AddParsedSubObject(literal2)
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            literal3 = __BuildControl__control175()
            parser.AddParsedSubObject(literal3)
        End Sub

        ''' <summary>
        ''' The base initialization runs first. Next, the string resource pointer is registered so
        ''' render methods can read static chunks through WriteUTF8ResourceString. Then the whole
        ''' control tree is built and the wrapped file dependencies are added. Request.ValidateInput
        ''' comes last and turns on validation of request collections such as form values, query
        ''' string and cookies; the check happens when those collections are read.
        ''' </summary>
        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            AddWrappedFileDependencies(__fileDependencies)
            Request.ValidateInput()
        End Sub

        ''' <summary>
        ''' Returns a fixed number for this page type, the same for every instance.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 753662369
        End Function

        ''' <summary>
        ''' Hands request handling entirely to the base page, which runs the page lifecycle,
        ''' including FrameworkInitialize.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
