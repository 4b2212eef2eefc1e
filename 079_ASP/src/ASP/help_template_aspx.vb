' Builds the help page at ~/help/template.aspx in code. The head holds the stylesheet, jQuery and
' a code block. The form holds Telerik script, tooltip and AJAX managers plus a full-size AJAX
' panel with a title image, static help text and a Close button. The first constructor call fills
' three shared fields and later instances reuse them. FrameworkInitialize points the page at the
' string resource, then __BuildControlTree calls the builder functions in render order. Static
' markup comes from slices of that resource, and the code block renders through a delegate so it
' can insert the session's BrowserHeight value.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class help_template_aspx
        Inherits Global.help_template

        ''' <summary>
        ''' Shared by every instance of this page type: filled once by the first constructor, then
        ''' only read.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/help/template.aspx"
            ' Guarded by the shared flag, which is set after both fields are filled, so the
            ' resource and dependency setup happen once per application domain.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/help/template.aspx"
                dependencies(1) = "~/help/template.aspx.vb"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is in seconds, so 30000000 gives a request roughly 347 days before it
            ' is stopped. It is set again on every construction.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' False means handlers like Page_Load are not bound by name, so page events have to be
        ''' attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            Dim title As New HtmlTitle()
            Return title
        End Function

        ''' <summary>
        ''' Unlike the other builders, this adds no child controls. It registers
        ''' __RenderRadCodeBlock1 as the render delegate, so the block's content is produced at
        ''' render time rather than when the tree is built.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
            Return codeBlock
        End Function

        ''' <summary>
        ''' Writes three parts in order: a resource slice, the current Session("BrowserHeight")
        ''' value, then a second slice that starts where the first ends (16281 + 535 = 16816).
        ''' Because this runs during rendering, the session value is read on each request, after
        ''' earlier lifecycle code has had a chance to set it.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(__w As HtmlTextWriter, parameterContainer As Control)
            Me.WriteUTF8ResourceString(__w, 16281, 535, True)
            __w.Write(Session("BrowserHeight"))
            Me.WriteUTF8ResourceString(__w, 16816, 1088, True)
        End Sub

        ''' <summary>
        ''' Children are added in render order: the stylesheet link, the jQuery script tag, the
        ''' title, a resource literal, then the delegate-rendered code block.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim link As HtmlLink = __BuildControl__control2()
            Dim title As HtmlTitle
            Dim codeBlock As RadCodeBlock
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.4.4.min.js""></script>" & vbCrLf & "    "))
            title = __BuildControl__control3()
            parser.AddParsedSubObject(title)
            ' This slice starts at 17904 = 16816 + 1088, right after the code block's second
            ' slice, even though it renders before the code block.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17904, 413, True))
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return head
        End Function

        ''' <summary>
        ''' Must come before the other Telerik controls in the form, since ASP.NET AJAX requires the
        ''' script manager to precede any control that needs it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim scriptManager As New RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            Return scriptManager
        End Function

        ''' <summary>
        ''' With AutoTooltipify on, elements carrying a title attribute get Telerik tooltips in
        ''' place of the browser's. These are shifted 15 pixels vertically, placed at the bottom
        ''' right of the target, and closed after 20000 ms, which is 20 seconds.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadToolTipManager1() As RadToolTipManager
            Dim toolTipManager As New RadToolTipManager()
            RadToolTipManager1 = toolTipManager
            ' The skin is applied first so the explicit Skin and other properties set after it
            ' take precedence.
            toolTipManager.ApplyStyleSheetSkin(Me)
            toolTipManager.ID = "RadToolTipManager1"
            toolTipManager.Skin = "Windows7"
            toolTipManager.AutoTooltipify = True
            toolTipManager.OffsetY = 15
            toolTipManager.AutoCloseDelay = 20000
            toolTipManager.Position = ToolTipPosition.BottomRight
            Return toolTipManager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
            Dim ajaxManager As New RadAjaxManager()
            RadAjaxManager1 = ajaxManager
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            Return ajaxManager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As WebControls.Image
            Dim image As New WebControls.Image()
            Image1 = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "Image1"
            image.ImageUrl = "~/images/helpicon.png"
            image.ImageAlign = WebControls.ImageAlign.TextTop
            Return image
        End Function

        ''' <summary>
        ''' Only a browser-side handler is named: a click runs the Close_Window script function, and
        ''' no server Click handler is wired here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCloseButton() As RadButton
            Dim button As New RadButton()
            CloseButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "CloseButton"
            button.Skin = "Windows7"
            button.Text = "Close"
            button.OnClientClicked = "Close_Window"
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As RadAjaxPanel
            Dim panel As New RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            Dim image As WebControls.Image
            Dim button As RadButton
            Dim parser As IParserAccessor
            ' Unit is a structure, so assigning size to Width copies it, and replacing size
            ' afterward leaves Width unchanged.
            Dim size As New WebControls.Unit(100.0, WebControls.UnitType.Percentage)
            panel.Width = size
            size = New WebControls.Unit(100.0, WebControls.UnitType.Percentage)
            panel.Height = size
            panel.CssClass = "mainPanel"
            parser = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & vbCrLf & "         <div class=""helpTitle"">"))
            image = __BuildControlImage1()
            parser.AddParsedSubObject(image)
            ' This slice continues the resource sequence: 18317 = 17904 + 413.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18317, 3913, True))
            button = __BuildControlCloseButton()
            parser.AddParsedSubObject(button)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "        "))
            Return panel
        End Function

        ''' <summary>
        ''' Children are added in render order, with the script manager first so the tooltip
        ''' manager, AJAX manager and AJAX panel after it can find it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim scriptManager As RadScriptManager
            Dim toolTipManager As RadToolTipManager
            Dim ajaxManager As RadAjaxManager
            Dim panel As RadAjaxPanel
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            toolTipManager = __BuildControlRadToolTipManager1()
            parser.AddParsedSubObject(toolTipManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            panel = __BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
            Return form
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(__ctrl As help_template_aspx)
            ' View state encryption is forced before any control exists, regardless of what the
            ' controls request.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Runs before the tree is built so any culture the page sets there applies to every
            ' control created below.
            InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body class=""helpBody"">" & vbCrLf & "    "))
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        ''' <summary>
        ''' The string resource pointer must be set before __BuildControlTree, because the resource
        ''' literals and the code block's render delegate read from it. Request validation is
        ''' enabled last, and values are checked when the request collections are first read.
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
        ''' A fixed constant, identical for every instance of this page type.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -120209469
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
