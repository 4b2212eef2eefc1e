' Builds the control tree for a small page with a hidden logo field and client script that sends
' the top window to the logged-out page. FrameworkInitialize calls BuildControlTree, which adds
' the document literals, the head from BuildHead1 and the form from BuildForm1 in output order.
' Each Build method creates one control, stores it in the page member of the same name and sets
' its ID. The form's timer posts back every minute through the RadAjaxManager, whose only setting
' redraws just the hidden anchor. A shared flag makes the first instance build the file dependency
' list, which later instances reuse.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Partial Public Class sessionstatus_aspx
        Inherits Global.sessionstatus

        ''' <summary>
        ''' Set once the shared dependency list has been built, so later constructions skip
        ''' rebuilding it.
        ''' </summary>
        Private Shared initialized As Boolean
        ''' <summary>
        ''' Holds the wrapped dependency list that every instance registers in FrameworkInitialize;
        ''' it is shared by all instances.
        ''' </summary>
        Private Shared fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/sessionstatus.aspx"
            ' Only the first instance builds the list from the two paths below; all later ones
            ' reuse the shared object.
            If Not initialized Then
                Dim dependencies(1) As String
                dependencies(0) = "~/sessionstatus.aspx"
                dependencies(1) = "~/sessionstatus.aspx.vb"
                fileDependencies = GetWrappedFileDependencies(dependencies)
                initialized = True
            End If
            ' Runs on every construction, outside the one-time block, so each request's Server
            ' object gets this timeout.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' With False, methods named like Page_Load are not bound to page events by name, so a
        ''' handler runs only if it is attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function BuildDocumentStartLiteral() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function BuildLibraryScriptLiteral() As LiteralControl
            ' The src is root-relative and emitted as is, unlike the stylesheet's "~/" path, which
            ' is resolved against the application root.
            Dim literal As New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library.min.js""></script>" & vbCrLf)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function BuildStylesheetLink() As HtmlLink
            Dim link As New HtmlLink()
            ' The "~/" prefix is resolved to the application root when the link renders, so the
            ' stylesheet is found wherever the application is installed.
            link.Href = "~/App_Themes/stylesheetv6.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function BuildTitleTextLiteral() As LiteralControl
            Dim literal As New LiteralControl("Passwordstate")
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function BuildPageTitle() As HtmlTitle
            Dim pageTitle As New HtmlTitle()
            Dim titleText As LiteralControl = BuildTitleTextLiteral()
            Dim parser As IParserAccessor = pageTitle
            ' The title text becomes a child of the title element, so it renders between its tags.
            parser.AddParsedSubObject(titleText)
            Return pageTitle
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function BuildSessionScriptLiteral() As LiteralControl
            ' SessionEnded reads the hidden DialogLogoFileName box that BuildForm1 adds to the
            ' form. If the box holds text, it is appended as a query value. For example, a value
            ' of x.png sends the top window to /loggedout.aspx?DialogLogoFileName=x.png, while an
            ' empty box leaves the query off. Using top replaces the whole window even when the
            ' page sits in a frame.
            Dim literal As New LiteralControl(vbCrLf &
                "<script type=""text/javascript"">" & vbCrLf &
                vbCrLf &
                "    function SessionEnded(InactivityTimeout) {" & vbCrLf &
                "        var DialogLogoFileName = document.getElementById('DialogLogoFileName').value;" & vbCrLf &
                vbCrLf &
                "        if (DialogLogoFileName != '')" & vbCrLf &
                "            top.document.location.href = '/loggedout.aspx?DialogLogoFileName=' + DialogLogoFileName;" & vbCrLf &
                "        else" & vbCrLf &
                "            top.document.location.href = '/loggedout.aspx';" & vbCrLf &
                "        " & vbCrLf &
                "        return false;" & vbCrLf &
                "    }" & vbTab & vbCrLf &
                vbCrLf &
                "</script>" & vbCrLf)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function BuildRadCodeBlock1() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            ' The member is assigned before the ID is set and the children are added, so the page
            ' can reach the block as soon as it exists.
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            Dim script As LiteralControl = BuildSessionScriptLiteral()
            Dim parser As IParserAccessor = codeBlock
            parser.AddParsedSubObject(script)
            Return codeBlock
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function BuildHead1() As HtmlHead
            ' The "head" argument is the tag name the element renders with.
            Dim pageHead As New HtmlHead("head")
            Head1 = pageHead
            pageHead.ID = "Head1"
            Dim libraryScript As LiteralControl = BuildLibraryScriptLiteral()
            Dim stylesheet As HtmlLink
            Dim pageTitle As HtmlTitle
            Dim codeBlock As RadCodeBlock
            Dim parser As IParserAccessor = pageHead
            parser.AddParsedSubObject(libraryScript)
            stylesheet = BuildStylesheetLink()
            parser.AddParsedSubObject(stylesheet)
            pageTitle = BuildPageTitle()
            parser.AddParsedSubObject(pageTitle)
            codeBlock = BuildRadCodeBlock1()
            ' Children are added in this order: library script, stylesheet, title, session script.
            ' They render in the same order inside the head.
            parser.AddParsedSubObject(codeBlock)
            Return pageHead
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function BuildBodyStartLiteral() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function BuildIndentLiteral() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    ")
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function BuildCopyButton() As LinkButton
            Dim button As New LinkButton()
            CopyButton = button
            ' The skin is applied before the ID and other properties are set, so values set
            ' explicitly here override the skin's values.
            button.ApplyStyleSheetSkin(Me)
            button.ID = "CopyButton"
            button.CausesValidation = False
            ' This client function runs before the postback. CausesValidation False lets the
            ' postback go ahead even if page validators would fail.
            button.OnClientClick = "buttonClicked();"
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function BuildRadScriptManager1() As RadScriptManager
            ' The ASP.NET AJAX Timer needs a script manager on the page. This one is added to the
            ' form before the timer and the Ajax manager.
            Dim scriptManager As New RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            Return scriptManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function BuildTimer1() As System.Web.UI.Timer
            Dim refreshTimer As New System.Web.UI.Timer()
            Timer1 = refreshTimer
            refreshTimer.ID = "Timer1"
            ' Interval is in milliseconds, so 60000 means one tick every 60 seconds.
            refreshTimer.Interval = 60000
            Return refreshTimer
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function BuildDummyLinkUpdatedControl() As AjaxUpdatedControl
            Dim updatedControl As New AjaxUpdatedControl()
            ' The control is matched by its ID string. Renaming DummyLinkControl in
            ' BuildDummyLinkControl without changing this string would break the Ajax link.
            updatedControl.ControlID = "DummyLinkControl"
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub BuildTimerUpdatedControls(ByVal updatedControls As AjaxUpdatedControlsCollection)
            Dim updatedControl As AjaxUpdatedControl = BuildDummyLinkUpdatedControl()
            updatedControls.Add(updatedControl)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function BuildTimerAjaxSetting() As AjaxSetting
            Dim setting As New AjaxSetting()
            ' Ties the timer's ticks to an Ajax request by ID string, so the tick refreshes only
            ' the controls listed in UpdatedControls.
            setting.AjaxControlID = "Timer1"
            BuildTimerUpdatedControls(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub BuildAjaxSettings(ByVal settings As AjaxSettingsCollection)
            Dim setting As AjaxSetting = BuildTimerAjaxSetting()
            settings.Add(setting)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function BuildRadAjaxManager1() As RadAjaxManager
            Dim ajaxManager As New RadAjaxManager()
            RadAjaxManager1 = ajaxManager
            ' The skin is applied first, like the other skinned controls, so the ID and settings
            ' below take precedence.
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            BuildAjaxSettings(ajaxManager.AjaxSettings)
            Return ajaxManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function BuildDummyLinkCommentLiteral() As LiteralControl
            ' This HTML comment is sent to the browser as part of the page output. It is not a
            ' server-side note.
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "    <!-- We're using the DummyLinkControl below so we can send the Ajax refresh (timer tick) to the control so that the page refresh animation doesn't show at the bottom of the browser -->" & vbCrLf & "    ")
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function BuildDummyLinkControl() As HtmlAnchor
            Dim anchor As New HtmlAnchor()
            DummyLinkControl = anchor
            anchor.ID = "DummyLinkControl"
            anchor.HRef = "#"
            Return anchor
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function BuildDialogLogoFileName() As TextBox
            Dim logoTextBox As New TextBox()
            DialogLogoFileName = logoTextBox
            logoTextBox.ApplyStyleSheetSkin(Me)
            logoTextBox.ID = "DialogLogoFileName"
            ' Set as a raw attribute, so the box is still rendered and its value stays in the DOM
            ' for SessionEnded to read, but it is not shown.
            CType(logoTextBox, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return logoTextBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function BuildForm1() As HtmlForm
            Dim pageForm As New HtmlForm()
            form1 = pageForm
            pageForm.ID = "form1"
            Dim firstIndent As LiteralControl = BuildIndentLiteral()
            Dim dummyLink As HtmlAnchor
            Dim dummyLinkIndent As LiteralControl
            Dim logoTextBox As TextBox
            Dim lastIndent As LiteralControl
            Dim button As LinkButton
            Dim buttonIndent As LiteralControl
            Dim scriptManager As RadScriptManager
            Dim scriptManagerIndent As LiteralControl
            Dim refreshTimer As System.Web.UI.Timer
            Dim timerIndent As LiteralControl
            Dim ajaxManager As RadAjaxManager
            Dim dummyLinkComment As LiteralControl
            Dim parser As IParserAccessor = pageForm
            ' The order of AddParsedSubObject calls is the render order. The indent literals only
            ' add line breaks and spaces between controls.
            parser.AddParsedSubObject(firstIndent)
            button = BuildCopyButton()
            parser.AddParsedSubObject(button)
            buttonIndent = BuildIndentLiteral()
            parser.AddParsedSubObject(buttonIndent)
            ' The script manager must come before the timer and the Ajax manager, which depend on
            ' it.
            scriptManager = BuildRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            scriptManagerIndent = BuildIndentLiteral()
            parser.AddParsedSubObject(scriptManagerIndent)
            refreshTimer = BuildTimer1()
            parser.AddParsedSubObject(refreshTimer)
            timerIndent = BuildIndentLiteral()
            parser.AddParsedSubObject(timerIndent)
            ajaxManager = BuildRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            dummyLinkComment = BuildDummyLinkCommentLiteral()
            parser.AddParsedSubObject(dummyLinkComment)
            dummyLink = BuildDummyLinkControl()
            parser.AddParsedSubObject(dummyLink)
            dummyLinkIndent = BuildIndentLiteral()
            parser.AddParsedSubObject(dummyLinkIndent)
            ' The logo box comes last in the form. SessionEnded finds it by ID, so its position
            ' does not matter to the script.
            logoTextBox = BuildDialogLogoFileName()
            parser.AddParsedSubObject(logoTextBox)
            lastIndent = BuildIndentLiteral()
            parser.AddParsedSubObject(lastIndent)
            Return pageForm
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function BuildDocumentEndLiteral() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub BuildControlTree(ByVal target As sessionstatus_aspx)
            ' Set on the target before any child is built, so view state is encrypted for this
            ' page whatever the application default is.
            target.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Called before any control is created, so the request's culture is in place while the
            ' tree is built.
            InitializeCulture()
            Dim documentStart As LiteralControl = BuildDocumentStartLiteral()
            Dim pageHead As HtmlHead
            Dim bodyStart As LiteralControl
            Dim pageForm As HtmlForm
            Dim documentEnd As LiteralControl
            Dim parser As IParserAccessor = target
            ' The top-level order gives the full document: doctype and html opening, head, body
            ' opening, form, then the closing tags.
            parser.AddParsedSubObject(documentStart)
            pageHead = BuildHead1()
            parser.AddParsedSubObject(pageHead)
            bodyStart = BuildBodyStartLiteral()
            parser.AddParsedSubObject(bodyStart)
            pageForm = BuildForm1()
            parser.AddParsedSubObject(pageForm)
            documentEnd = BuildDocumentEndLiteral()
            parser.AddParsedSubObject(documentEnd)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The base setup runs first, then the tree is built, then the shared dependencies are
            ' registered on this instance.
            MyBase.FrameworkInitialize()
            BuildControlTree(Me)
            AddWrappedFileDependencies(fileDependencies)
            ' Marks the request for validation, so values read from the form, query string or
            ' cookies after this point are checked when they are accessed.
            Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns a fixed constant for this page type instead of computing one at run time.
            Return -1862768650
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Passes the request straight to the base handler, which runs the page's life cycle
            ' over the tree built in FrameworkInitialize.
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
