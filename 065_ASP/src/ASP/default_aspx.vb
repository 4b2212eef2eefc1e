' Builds this page's server-control tree in code, then renders it through render delegates. These
' delegates join fixed chunks of an embedded UTF-8 string resource with session values,
' query-string values and control client IDs. FrameworkInitialize drives the whole sequence: it
' points the page at the shared string resource, then calls __BuildControlTree, which builds the
' head and the form. Each builder nests smaller builders for links, labels, divs, buttons and
' Telerik managers. The head's code block emits script variables, and the second code block lays
' out the header bar, rendering its twelve child controls by position. Three shared fields hold
' the resource handle, the file-dependency list and the flag guarding their one-time setup.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    ''' <summary>
    ''' ASP.NET instantiates this page class for ~/Default.aspx. It inherits Global._default, and
    ''' the fields the builders below assign (RadCodeBlock1, NoEmails, PendingAccessRequestsLabel
    ''' and the rest) are not declared here, so they come from that base type.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope>
    Public Class default_aspx
        Inherits Global._default

        ''' <summary>
        ''' Shared by every instance of the page. The constructor does its one-time setup only while
        ''' this is False, so the string resource and dependency list are read once and reused by
        ''' later instances.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Handle to the page's embedded UTF-8 string resource. FrameworkInitialize passes it to
        ''' SetStringResourcePointer so every WriteUTF8ResourceString and
        ''' CreateResourceBasedLiteralControl call can copy text by offset and length from it.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Wrapped dependency list for the .aspx file and its code-behind, built once in the
        ''' constructor and registered on each request through AddWrappedFileDependencies in
        ''' FrameworkInitialize.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode>
        Public Sub New()
            ' Set on every construction, before the shared setup, so each instance reports which
            ' app-relative page it serves.
            Me.AppRelativeVirtualPath = "~/Default.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' VB's Dim x(1) gives an upper bound of 1, so this array holds exactly two paths,
                ' at indices 0 and 1.
                Dim dependencies(1) As String
                dependencies(0) = "~/Default.aspx"
                dependencies(1) = "~/default.aspx.vb"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is measured in seconds. It is set on every construction, outside the
            ' one-time block, because it applies to the current request rather than to shared
            ' state.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False stops the framework from wiring handlers by naming convention, such as
        ''' Page_Load. Any page event handling in the base class therefore has to be attached
        ''' explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Builds the favicon link, placed first in the head. HtmlLink has no typed properties for
        ''' rel and type, so they are set through IAttributeAccessor; the ~ in Href is resolved to
        ''' an application-rooted URL.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control2() As HtmlLink
            Dim link As New HtmlLink()
            CType(link, IAttributeAccessor).SetAttribute("rel", "shortcut icon")
            CType(link, IAttributeAccessor).SetAttribute("type", "image/x-icon")
            link.Href = "~/images/favicon.ico"
            Return link
        End Function

        ''' <summary>
        ''' Builds the stylesheet link, which becomes the head's second child.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control3() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        ''' <summary>
        ''' The title text is added as a LiteralControl child, so it renders as plain text inside
        ''' the title element.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control4() As HtmlTitle
            Dim title As New HtmlTitle()
            Dim parser As IParserAccessor = title
            parser.AddParsedSubObject(New LiteralControl("Passwordstate"))
            Return title
        End Function

        ''' <summary>
        ''' This code block gets no child controls. All its output comes from __RenderRadCodeBlock1,
        ''' registered as its render delegate, which replaces normal child rendering.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
            Return codeBlock
        End Function

        ''' <summary>
        ''' Emits the head's inline script by alternating resource chunks with live values. Each
        ''' chunk starts where the previous one ended, e.g. 0+856 = 856, 856+442 = 1298, 1298+282 =
        ''' 1580, so changing one length means shifting every later offset.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(__w As HtmlTextWriter, parameterContainer As Control)
            Me.WriteUTF8ResourceString(__w, 0, 856, True)
            ' The literal fragments between writes open and close single quotes. Each value
            ' therefore becomes the body of a JavaScript string literal, such as var UAPAccepted =
            ' '...'.
            __w.Write(Session("PolicyAlertOption"))
            __w.Write("';" & vbCrLf & "        var UAPAccepted = '")
            __w.Write(Session("UAPAccepted"))
            __w.Write("';" & vbCrLf & "        var UAPReadForActiveSession = '")
            __w.Write(Session("PolicyReadForActiveSession"))
            __w.Write("';" & vbCrLf & "        var intHandshakeRequestID = '")
            ' Query-string values go through JavaScriptStringEncode, which escapes quotes,
            ' backslashes and line breaks so they cannot end the single-quoted literal. A missing
            ' key ends up as an empty literal ''.
            __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("HandshakeRequestID")))
            __w.Write("';" & vbCrLf & "        var outstandingHandshakeRequests = '")
            ' The return value of QueryHandshakeRequests fills the outstandingHandshakeRequests
            ' literal as returned, with no encoding step at this point.
            __w.Write(QueryHandshakeRequests())
            Me.WriteUTF8ResourceString(__w, 856, 442, True)
            __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("AccessRequestID")))
            Me.WriteUTF8ResourceString(__w, 1298, 282, True)
            __w.Write(Session("AccessRequestID"))
            Me.WriteUTF8ResourceString(__w, 1580, 1268, True)
            __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("viewpassword")))
            __w.Write("';" & vbCrLf & "        var viewPasswordListLink = '")
            __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("viewpasswordlist")))
            Me.WriteUTF8ResourceString(__w, 2848, 278, True)
            ' The whole query string, re-serialised by QueryString.ToString(), is encoded as a
            ' single value, so client script receives every parameter at once.
            __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString.ToString()))
            Me.WriteUTF8ResourceString(__w, 3126, 345, True)
            ' Late-bound comparison of the session object with False. Only when it compares equal
            ' is this block written, including the resource range 3471 to 5326 (3471+1042 = 4513,
            ' 4513+813 = 5326); otherwise output resumes directly at offset 5326.
            If Session("PassiveNode") = False Then
                __w.Write(vbCrLf & vbCrLf & "        //We need to determine if we need to update the PendingAccessRequestsLabel, and we do this based on the value of the session variable" & vbCrLf & "        var PendingAccessRequestCount = '")
                __w.Write(Session("AccessRequestCount"))
                ' The emitted script compares the count with the string '0'. Any other text,
                ' including an empty value, takes the pending branch.
                __w.Write("';" & vbCrLf & vbCrLf & "        if (PendingAccessRequestCount != '0' ) {" & vbCrLf & "            document.getElementById('")
                ' ClientID is written rather than the server ID because naming containers can
                ' prefix the rendered id, and getElementById needs the final rendered value.
                __w.Write(PendingAccessRequestsLabel.ClientID)
                Me.WriteUTF8ResourceString(__w, 3471, 1042, True)
                __w.Write(Session("ViewAccessRequests"))
                Me.WriteUTF8ResourceString(__w, 4513, 813, True)
            End If
            ' The largest single chunk, length 6482 from offset 5326. It ends at 11808, the offset
            ' used immediately after the AutoClearClipboard value.
            Me.WriteUTF8ResourceString(__w, 5326, 6482, True)
            __w.Write(Session("AutoClearClipboard"))
            Me.WriteUTF8ResourceString(__w, 11808, 1337, True)
            ' NoEmails and ActiveUsersLabel each have their client id emitted twice, at two
            ' separate places in the script, with resource chunks between them.
            __w.Write(NoEmails.ClientID)
            Me.WriteUTF8ResourceString(__w, 13145, 744, True)
            __w.Write(NoEmails.ClientID)
            Me.WriteUTF8ResourceString(__w, 13889, 380, True)
            __w.Write(ActiveUsersLabel.ClientID)
            Me.WriteUTF8ResourceString(__w, 14269, 518, True)
            __w.Write(ActiveUsersLabel.ClientID)
            Me.WriteUTF8ResourceString(__w, 14787, 834, True)
            ' Last value written. The final chunk, 15621+356, ends at 15977, exactly where the
            ' head's resource-based literal begins.
            __w.Write(PendingAccessRequestsLabel.ClientID)
            Me.WriteUTF8ResourceString(__w, 15621, 356, True)
        End Sub

        ''' <summary>
        ''' Builds the head children in this order: favicon, stylesheet, script-include literal,
        ''' title, resource literal, code block. The head renders them in that order, so the inline
        ''' script comes after the three external script includes.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim iconLink As HtmlLink = __BuildControl__control2()
            Dim styleLink As HtmlLink
            Dim title As HtmlTitle
            Dim codeBlock As RadCodeBlock
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(iconLink)
            styleLink = __BuildControl__control3()
            parser.AddParsedSubObject(styleLink)
            ' Loads the three external scripts, before the title and the inline code-block script
            ' that follows them.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/ZeroClipboard.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.4.4.min.js""></script>" & vbCrLf & "    "))
            title = __BuildControl__control4()
            parser.AddParsedSubObject(title)
            ' Copies 878 units from offset 15977 of the string resource, ending at 16855, which is
            ' where __RenderRadCodeBlock2 picks up.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15977, 878, True))
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return head
        End Function

        ''' <summary>
        ''' Builds the script manager, which __BuildControlform1 adds as the form's first control,
        ''' ahead of the window manager, the AJAX manager and the other Telerik controls.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim scriptManager As New RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            Return scriptManager
        End Function

        ''' <summary>
        ''' Builds the single modal window manager for popups. ApplyStyleSheetSkin is called first,
        ''' so the explicit Skin, size and behaviour settings that follow override anything the
        ''' theme supplies.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlPopupWindow() As RadWindowManager
            Dim manager As New RadWindowManager()
            PopupWindow = manager
            manager.ApplyStyleSheetSkin(Me)
            manager.ID = "PopupWindow"
            manager.Skin = "Windows7"
            ' Default popup size is 400 by 200 pixels. The AutoSizeBehaviors setting below
            ' combines WidthProportional and HeightProportional.
            manager.Width = New Unit(400.0R, UnitType.Pixel)
            manager.Height = New Unit(200.0R, UnitType.Pixel)
            manager.VisibleStatusbar = False
            manager.Modal = True
            ' Behaviors is a flags enum, so the raw integer is converted with Enum.ToObject and
            ' may stand for a combination of several flags.
            manager.Behaviors = CType(System.Enum.ToObject(GetType(WindowBehaviors), 33), WindowBehaviors)
            manager.VisibleTitlebar = True
            manager.AutoSizeBehaviors = WindowAutoSizeBehaviors.WidthProportional Or WindowAutoSizeBehaviors.HeightProportional
            manager.ShowContentDuringLoad = False
            manager.ReloadOnShow = False
            manager.VisibleOnPageLoad = False
            ' DestroyOnClose discards a window when it is closed instead of keeping it for reuse;
            ' ReloadOnShow stays False.
            manager.DestroyOnClose = True
            manager.KeepInScreenBounds = True
            ' OnClientCloseHandler and WindowDragStart are names of client-side functions resolved
            ' in the browser. Renaming those functions in script requires changing these strings.
            manager.OnClientClose = "OnClientCloseHandler"
            manager.OnClientDragStart = "WindowDragStart"
            Return manager
        End Function

        ''' <summary>
        ''' Update target for the first AJAX setting: the PopUpMessage div is refreshed by requests
        ''' it triggers itself.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control8() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "PopUpMessage"
            Return updated
        End Function

        ''' <summary>
        ''' Adds the single PopUpMessage target to the updated-controls collection owned by the
        ''' setting passed in.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control7(__ctrl As AjaxUpdatedControlsCollection)
            Dim updated As AjaxUpdatedControl = __BuildControl__control8()
            __ctrl.Add(updated)
        End Sub

        ''' <summary>
        ''' Pairs initiator PopUpMessage with updated control PopUpMessage, so a callback it raises
        ''' refreshes only its own markup.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control6() As AjaxSetting
            Dim setting As New AjaxSetting()
            setting.AjaxControlID = "PopUpMessage"
            __BuildControl__control7(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' Targets d_clip_container, which is plain HTML written by __RenderRadCodeBlock2 around
        ''' the clipboard button, not a server control built here.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control11() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "d_clip_container"
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control10(__ctrl As AjaxUpdatedControlsCollection)
            Dim updated As AjaxUpdatedControl = __BuildControl__control11()
            __ctrl.Add(updated)
        End Sub

        ''' <summary>
        ''' Lets a click on ClearClipboardButton refresh the d_clip_container area through AJAX
        ''' rather than a full-page postback.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control9() As AjaxSetting
            Dim setting As New AjaxSetting()
            setting.AjaxControlID = "ClearClipboardButton"
            __BuildControl__control10(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' Adds both settings to the manager's collection, the popup setting first and the
        ''' clipboard setting second.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control5(__ctrl As AjaxSettingsCollection)
            Dim popupSetting As AjaxSetting = __BuildControl__control6()
            __ctrl.Add(popupSetting)
            Dim clipboardSetting As AjaxSetting = __BuildControl__control9()
            __ctrl.Add(clipboardSetting)
        End Sub

        ''' <summary>
        ''' The AJAX manager refers to controls only by ID strings. Renaming PopUpMessage,
        ''' ClearClipboardButton or d_clip_container means updating the settings built above.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
            Dim ajaxManager As New RadAjaxManager()
            RadAjaxManager1 = ajaxManager
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            __BuildControl__control5(ajaxManager.AjaxSettings)
            Return ajaxManager
        End Function

        ''' <summary>
        ''' Builds the logo image, rendered by __RenderRadCodeBlock2 as child 0 and immediately
        ''' followed by a literal &lt;/a&gt; closing tag.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlPasswordstateLogo() As HtmlImage
            Dim image As New HtmlImage()
            PasswordstateLogo = image
            image.ID = "PasswordstateLogo"
            image.Src = "/images/logos/passwordstate_logo.png"
            image.Alt = "Passwordstate Home Page"
            CType(image, IAttributeAccessor).SetAttribute("style", "float: left;")
            ' Border 0 renders a zero border attribute on the img element.
            image.Border = 0
            Return image
        End Function

        ''' <summary>
        ''' Builds the clipboard button, rendered as child 1 inside d_clip_container.
        ''' CausesValidation False lets it post back even when page validators fail.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlClearClipboardButton() As RadButton
            Dim button As New RadButton()
            ClearClipboardButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ClearClipboardButton"
            button.Skin = "Office2007"
            button.Text = "Clear Password from Clipboard"
            button.CausesValidation = False
            button.CssClass = "hiddenClipboardButton"
            CType(button, IAttributeAccessor).SetAttribute("style", "float: right; text-decoration: none;")
            Return button
        End Function

        ''' <summary>
        ''' Visible False means this div is not rendered at all until server code sets Visible to
        ''' True. Unlike display:none, client script cannot reveal it.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlPassiveNodeMessage() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            PassiveNodeMessage = div
            div.ID = "PassiveNodeMessage"
            div.Visible = False
            CType(div, IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White; padding-top: 6px; margin-left: 7px; margin-right: 15px;")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl("(High Availability Passive Node - Read Only)&nbsp;"))
            Return div
        End Function

        ''' <summary>
        ''' Builds an empty label for server code to fill. It is BuildDiv's only control child,
        ''' placed between non-breaking-space literals.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlBuildLabel() As Label
            Dim label As New Label()
            BuildLabel = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "BuildLabel"
            label.Text = ""
            Return label
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlBuildDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            BuildDiv = div
            div.ID = "BuildDiv"
            ' Visible True is the default, so BuildDiv renders unless server code hides it.
            div.Visible = True
            CType(div, IAttributeAccessor).SetAttribute("style", "float: left; font-size: 11px; color: White; padding-top: 9px;")
            Dim label As Label
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
            label = __BuildControlBuildLabel()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;"))
            Return div
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlNewBuildLabel() As Label
            Dim label As New Label()
            NewBuildLabel = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "NewBuildLabel"
            label.Text = ""
            Return label
        End Function

        ''' <summary>
        ''' Same layout as BuildDiv but hidden by default. Its label sits between literals that open
        ''' and close an anchor, so the label text becomes the link text.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlNewBuildDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            NewBuildDiv = div
            div.ID = "NewBuildDiv"
            div.Visible = False
            CType(div, IAttributeAccessor).SetAttribute("style", "float: left; font-size: 11px; color: White; padding-top: 9px;")
            Dim label As Label
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl("<a href=""http://www.vendor.example/passwordstate-changelog.html"" target=""_blank"" title=""Click to view Passwordstate Change Log"" style=""color: White; text-decoration: underline;"">"))
            label = __BuildControlNewBuildLabel()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New LiteralControl("</a>&nbsp;&nbsp;"))
            Return div
        End Function

        ''' <summary>
        ''' NoEmails' client id is written twice into the head script, which is how browser code
        ''' finds this label.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlNoEmails() As Label
            Dim label As New Label()
            NoEmails = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "NoEmails"
            label.Text = ""
            Return label
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlQueuedEmailsDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            QueuedEmailsDiv = div
            div.ID = "QueuedEmailsDiv"
            ' display:none keeps the div in the markup but hidden, so client script can show it.
            ' With Visible False it would be missing from the page and script lookups would find
            ' nothing.
            CType(div, IAttributeAccessor).SetAttribute("style", "float: left; font-size: 11px; color: White; padding-top: 9px; display: none;")
            Dim label As Label
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl("Queued Emails <a href=""/help/queuedemails.aspx"" title=""Emails should be sent every minute.&#13Click for information about an excessive number of queued emails"" style=""color: White; text-decoration: underline;"">"))
            label = __BuildControlNoEmails()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New LiteralControl("</a>&nbsp;&nbsp;"))
            Return div
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlAnnualMaintenanceLabel() As Label
            Dim label As New Label()
            AnnualMaintenanceLabel = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "AnnualMaintenanceLabel"
            label.Text = ""
            Return label
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlAnnualMaintenanceDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            AnnualMaintenanceDiv = div
            div.ID = "AnnualMaintenanceDiv"
            div.Visible = False
            CType(div, IAttributeAccessor).SetAttribute("style", "float: left; font-size: 11px; color: White; padding-top: 9px;")
            Dim label As Label
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl("(<a href=""/help/annualmaintenance.aspx"" target=""_blank"" title=""Click to view information about Annual Maintenance renewal"" style=""color: White; text-decoration: underline;"">"))
            label = __BuildControlAnnualMaintenanceLabel()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New LiteralControl("</a>)&nbsp;&nbsp;"))
            Return div
        End Function

        ''' <summary>
        ''' Its client id is written into the head script twice: once inside the PassiveNode block
        ''' and once at the end. This lets client code read or change the label.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlPendingAccessRequestsLabel() As Label
            Dim label As New Label()
            PendingAccessRequestsLabel = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "PendingAccessRequestsLabel"
            label.Text = ""
            Return label
        End Function

        ''' <summary>
        ''' Anchor with href "#" whose onclick runs viewPendingAccessRequests and then returns
        ''' false, so the browser neither follows the link nor jumps to the top of the page.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control12() As HtmlAnchor
            Dim anchor As New HtmlAnchor()
            anchor.HRef = "#"
            CType(anchor, IAttributeAccessor).SetAttribute("onclick", "viewPendingAccessRequests(); return false;")
            anchor.Title = ""
            CType(anchor, IAttributeAccessor).SetAttribute("style", "color: White; text-decoration: underline;")
            Dim label As Label = __BuildControlPendingAccessRequestsLabel()
            Dim parser As IParserAccessor = anchor
            parser.AddParsedSubObject(label)
            Return anchor
        End Function

        ''' <summary>
        ''' Child 7 of the header code block. Like QueuedEmailsDiv, it is hidden by style rather
        ''' than by Visible, so it stays available to script.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlPendingAccessRequestsDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            PendingAccessRequestsDiv = div
            div.ID = "PendingAccessRequestsDiv"
            CType(div, IAttributeAccessor).SetAttribute("style", "float: left; font-size: 11px; color: White; padding-top: 9px; display: none;")
            Dim anchor As HtmlAnchor
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl("Pending Access Requests "))
            anchor = __BuildControl__control12()
            parser.AddParsedSubObject(anchor)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;"))
            Return div
        End Function

        ''' <summary>
        ''' The label starts with the text "(1)", and the head script references it by client id.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlActiveUsersLabel() As Label
            Dim label As New Label()
            ActiveUsersLabel = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "ActiveUsersLabel"
            label.Text = "(1)"
            Return label
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control13() As HtmlAnchor
            Dim anchor As New HtmlAnchor()
            anchor.HRef = "#"
            CType(anchor, IAttributeAccessor).SetAttribute("onclick", "viewActiveUsers(); return false;")
            anchor.Title = ""
            CType(anchor, IAttributeAccessor).SetAttribute("style", "color: White; text-decoration: underline;")
            Dim label As Label = __BuildControlActiveUsersLabel()
            Dim parser As IParserAccessor = anchor
            parser.AddParsedSubObject(label)
            Return anchor
        End Function

        ''' <summary>
        ''' Visible False, so this div and the label inside it are only rendered if server code
        ''' turns it on.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlActiveUsersDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            ActiveUsersDiv = div
            div.ID = "ActiveUsersDiv"
            div.Visible = False
            Dim anchor As HtmlAnchor
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    Active Users "))
            anchor = __BuildControl__control13()
            parser.AddParsedSubObject(anchor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "               "))
            Return div
        End Function

        ''' <summary>
        ''' OnClientClick returns the value of ResetPassword_Clicked(), so the postback goes ahead
        ''' only when that function returns true.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlResetPasswordButton() As ImageButton
            Dim button As New ImageButton()
            ResetPasswordButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ResetPasswordButton"
            button.ToolTip = "Reset your login Password"
            button.ImageUrl = "~/images/resetpassword.png"
            button.CausesValidation = False
            button.ImageAlign = ImageAlign.AbsMiddle
            button.OnClientClick = "return ResetPassword_Clicked();"
            Return button
        End Function

        ''' <summary>
        ''' Wraps the reset-password button with leading spaces in a server-side span, so server
        ''' code can hide both as one unit.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlAD_UI1() As HtmlGenericControl
            Dim span As New HtmlGenericControl("span")
            AD_UI1 = span
            span.ID = "AD_UI1"
            Dim button As ImageButton
            Dim parser As IParserAccessor = span
            parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;"))
            button = __BuildControlResetPasswordButton()
            parser.AddParsedSubObject(button)
            Return span
        End Function

        ''' <summary>
        ''' The tips button always returns false on the client, so it never posts back; it only
        ''' opens a 650 by 350 window through openMyRadWindow.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlTipsButton() As ImageButton
            Dim button As New ImageButton()
            TipsButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "TipsButton"
            button.ToolTip = "Guided Tour for using Passwordstate"
            button.ImageUrl = "~/images/helpicon.png"
            button.CausesValidation = False
            button.ImageAlign = ImageAlign.AbsMiddle
            button.OnClientClick = "openMyRadWindow('/help/tips/tip1.aspx', '650', '350'); return false;"
            Return button
        End Function

        ''' <summary>
        ''' As with the reset button, whether logout posts back depends on the return value of the
        ''' client function.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlLogoutButton() As ImageButton
            Dim button As New ImageButton()
            LogoutButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "LogoutButton"
            button.ToolTip = "Log out of Passwordstate"
            button.ImageUrl = "~/images/logout.png"
            button.CausesValidation = False
            button.ImageAlign = ImageAlign.AbsMiddle
            button.OnClientClick = "return Logout_Clicked();"
            Return button
        End Function

        ''' <summary>
        ''' Builds the header bar's twelve children in a fixed order, and __RenderRadCodeBlock2
        ''' renders them by index 0 to 11. Inserting, removing or reordering an AddParsedSubObject
        ''' call shifts every later index and misplaces controls in the layout.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlRadCodeBlock2() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            RadCodeBlock2 = codeBlock
            codeBlock.ID = "RadCodeBlock2"
            Dim logo As HtmlImage = __BuildControlPasswordstateLogo()
            Dim adSpan As HtmlGenericControl
            Dim tipsButtonControl, logoutButtonControl As ImageButton
            Dim clipboardButton As RadButton
            Dim passiveNode, buildDivControl, newBuildDivControl, queuedEmails, annualMaintenance, pendingRequests, activeUsers As HtmlGenericControl
            ' Only controls are added here, no literals, so each child's index matches the order
            ' of the builder calls.
            Dim parser As IParserAccessor = codeBlock
            parser.AddParsedSubObject(logo)
            clipboardButton = __BuildControlClearClipboardButton()
            parser.AddParsedSubObject(clipboardButton)
            passiveNode = __BuildControlPassiveNodeMessage()
            parser.AddParsedSubObject(passiveNode)
            buildDivControl = __BuildControlBuildDiv()
            parser.AddParsedSubObject(buildDivControl)
            newBuildDivControl = __BuildControlNewBuildDiv()
            parser.AddParsedSubObject(newBuildDivControl)
            queuedEmails = __BuildControlQueuedEmailsDiv()
            parser.AddParsedSubObject(queuedEmails)
            annualMaintenance = __BuildControlAnnualMaintenanceDiv()
            parser.AddParsedSubObject(annualMaintenance)
            pendingRequests = __BuildControlPendingAccessRequestsDiv()
            parser.AddParsedSubObject(pendingRequests)
            activeUsers = __BuildControlActiveUsersDiv()
            parser.AddParsedSubObject(activeUsers)
            adSpan = __BuildControlAD_UI1()
            parser.AddParsedSubObject(adSpan)
            tipsButtonControl = __BuildControlTipsButton()
            parser.AddParsedSubObject(tipsButtonControl)
            logoutButtonControl = __BuildControlLogoutButton()
            parser.AddParsedSubObject(logoutButtonControl)
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock2))
            Return codeBlock
        End Function

        ''' <summary>
        ''' Renders the header table by hand, wrapping each child, rendered by position, in resource
        ''' chunks and literal markup. For example, Controls(1) is the clipboard button inside
        ''' d_clip_container and Controls(8) is ActiveUsersDiv inside the right-hand td.
        ''' </summary>
        Private Sub __RenderRadCodeBlock2(__w As HtmlTextWriter, parameterContainer As Control)
            ' Starts at 16855, where the head literal ended. The chunks then continue 16855+423 =
            ' 17278 and 17278+1192 = 18470.
            Me.WriteUTF8ResourceString(__w, 16855, 423, True)
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write("</a>" & vbCrLf & "              <div id=""d_clip_container"" style=""position:relative;"">" & vbCrLf & "              ")
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write(vbCrLf & "              </div>" & vbCrLf & "              ")
            parameterContainer.Controls(2).RenderControl(__w)
            __w.Write(vbCrLf & "              ")
            parameterContainer.Controls(3).RenderControl(__w)
            __w.Write("          " & vbCrLf & "              ")
            parameterContainer.Controls(4).RenderControl(__w)
            __w.Write("          " & vbCrLf & "              ")
            parameterContainer.Controls(5).RenderControl(__w)
            __w.Write(vbCrLf & "              ")
            parameterContainer.Controls(6).RenderControl(__w)
            __w.Write("                    " & vbCrLf & "              ")
            parameterContainer.Controls(7).RenderControl(__w)
            __w.Write("                    " & vbCrLf & "          </td>" & vbCrLf & vbTab & vbTab & "   <td style=""width: 120px; float: right; font-size: 11px; color: White; padding-top: 12px;"">" & vbCrLf & "               ")
            parameterContainer.Controls(8).RenderControl(__w)
            ' Next come three session values joined into text of the form "First Last (id)",
            ' concatenated as they are.
            Me.WriteUTF8ResourceString(__w, 17278, 1192, True)
            ' This goes through the HtmlTextWriter passed in as __w.
            __w.Write(Session("Firstname") & " " & Session("Surname") & " (" & Session("UserID") & ")")
            ' Controls 9, 10 and 11 follow in turn: the AD_UI1 span holding the reset button, then
            ' the tips button, then the logout button.
            parameterContainer.Controls(9).RenderControl(__w)
            __w.Write(vbCrLf & "            ")
            parameterContainer.Controls(10).RenderControl(__w)
            __w.Write(vbCrLf & "            ")
            parameterContainer.Controls(11).RenderControl(__w)
            Me.WriteUTF8ResourceString(__w, 18470, 1922, True)
            ' The next write begins with a double quote followed by the iframe's width attribute.
            ' The timeout value therefore ends up inside a quoted attribute that the preceding
            ' chunk (18470+1922) leaves open.
            __w.Write(Session("InactivityTimeout"))
            __w.Write(""" width=""100%"" height=""0"" frameborder=""0"" scrolling=""no"" style=""BACKGROUND-COLOR:transparent""></iframe>" & vbCrLf & "    </td>" & vbCrLf & "  </tr>" & vbCrLf & "</table>" & vbCrLf & vbCrLf)
        End Sub

        ''' <summary>
        ''' Builds an empty div with class popupmessage, added last in the form. It is the control
        ''' the AJAX manager refreshes for PopUpMessage.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlPopUpMessage() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            PopUpMessage = div
            div.ID = "PopUpMessage"
            CType(div, IAttributeAccessor).SetAttribute("class", "popupmessage")
            Return div
        End Function

        ''' <summary>
        ''' Adds the form's children in order: script manager, window manager, AJAX manager, header
        ''' code block inside innerPageContainer, popup div. The form has no render delegate, so
        ''' they render in that order with the literals between them.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim scriptManager As RadScriptManager
            Dim windowManager As RadWindowManager
            Dim ajaxManager As RadAjaxManager
            Dim codeBlock As RadCodeBlock
            Dim popUp As HtmlGenericControl
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<!-- Animation Effects on the RadWindowManager caused fonts in IE to be a bit blurry, so I've had to remove - don't add back -->" & vbCrLf))
            windowManager = __BuildControlPopupWindow()
            parser.AddParsedSubObject(windowManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<div id=""innerPageContainer"" style=""overflow: auto; height: 100%;"">" & vbCrLf))
            codeBlock = __BuildControlRadCodeBlock2()
            parser.AddParsedSubObject(codeBlock)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</div>" & vbCrLf))
            popUp = __BuildControlPopUpMessage()
            parser.AddParsedSubObject(popUp)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf))
            Return form
        End Function

        ''' <summary>
        ''' Sets view state to always be encrypted and calls InitializeCulture before any control is
        ''' created. It then adds the head at index 0 and the form at index 1, which
        ''' __Render__control1 relies on.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControlTree(__ctrl As default_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim head As HtmlHead = __BuildControlHead1()
            Dim form As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(head)
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            ' Because a render delegate is set on the page itself, the html and body markup come
            ' from __Render__control1 instead of default child rendering.
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control1))
        End Sub

        ''' <summary>
        ''' Writes the html wrapper; Controls(0) is the head and Controls(1) is the form, matching
        ''' the order in __BuildControlTree.
        ''' </summary>
        Private Sub __Render__control1(__w As HtmlTextWriter, parameterContainer As Control)
            __w.Write(vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf & "<body style=""background-image: url('/images/bkg_header.png'); background-repeat: repeat-x; background-color: #186792;"">" & vbCrLf)
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write("            " & vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf & vbCrLf)
        End Sub

        ''' <summary>
        ''' The order of calls matters: the resource pointer must be set before the tree is built,
        ''' because __BuildControlHead1 calls CreateResourceBasedLiteralControl, and the render
        ''' delegates read the same resource later.
        ''' </summary>
        <DebuggerNonUserCode>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            AddWrappedFileDependencies(__fileDependencies)
            ' Turns on request validation, so Form, QueryString and Cookies are checked when first
            ' read. That includes the query-string reads in __RenderRadCodeBlock1.
            Request.ValidateInput()
        End Sub

        ''' <summary>
        ''' Returns the same constant for every instance of this page type.
        ''' </summary>
        <DebuggerNonUserCode>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1825584213
        End Function

        ''' <summary>
        ''' Passes the request straight to the base page, whose lifecycle calls FrameworkInitialize
        ''' and later the render delegates.
        ''' </summary>
        <DebuggerNonUserCode>
        Public Overrides Sub ProcessRequest(context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
