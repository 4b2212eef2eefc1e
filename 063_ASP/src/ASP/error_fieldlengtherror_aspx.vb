' Builds and renders the page telling a user that a field value is too long, on top of the
' error_fieldlengtherror code-behind class. Only the first instance reads the shared string
' resource and dependency list. Every instance then builds its control tree in
' FrameworkInitialize, before the request is processed. The tree is a head and a form holding a
' script manager and an AJAX panel. The panel holds a title icon, a code block that writes the
' fieldname and length query values HTML-encoded, and a Back button that works only in the
' browser. The page's render delegate writes an XHTML doctype and wraps the head and form in html
' and body tags.
Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class error_fieldlengtherror_aspx
        Inherits Global.error_fieldlengtherror

        ''' <summary>
        ''' Shared flag that becomes True once the first constructor has filled the two shared
        ''' fields below, so later instances skip that work.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Read once by ReadStringResource and handed to SetStringResourcePointer in every
        ''' FrameworkInitialize.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Wrapped list of the markup and code-behind paths, added to each instance's dependencies.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            ' Set on every instance, because only the shared fields are filled once.
            Me.AppRelativeVirtualPath = "~/error/fieldlengtherror.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' An upper bound of 1 declares two slots, one for each file path below.
                Dim dependencies(1) As String
                dependencies(0) = "~/error/fieldlengtherror.aspx"
                dependencies(1) = "~/error/fieldlengtherror.aspx.vb"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' Outside the once-only block, so every new instance sets this timeout for the request
            ' it serves.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' False stops Page_Load-style methods from being bound by name; code-behind handlers need
        ''' Handles or AddHandler.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As New System.Web.UI.HtmlControls.HtmlLink()
            link.Href = "~/App_Themes/stylesheet.css"
            ' HtmlLink exposes only Href as a property, so rel and type are written as raw
            ' attributes.
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlTitle
            Dim title As New System.Web.UI.HtmlControls.HtmlTitle()
            Dim parser As System.Web.UI.IParserAccessor = title
            ' The literal child is the text the browser shows as the page title.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Passwordstate"))
            Return title
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            Dim head As New System.Web.UI.HtmlControls.HtmlHead("head")
            ' Stored in the inherited Head1 field before children are added, so code-behind can
            ' reach the head by name.
            Head1 = head
            head.ID = "Head1"
            Dim link As System.Web.UI.HtmlControls.HtmlLink = __BuildControl__control2()
            Dim title As System.Web.UI.HtmlControls.HtmlTitle
            Dim parser As System.Web.UI.IParserAccessor = head
            ' The link, the title and the script literal are added in markup order and render in
            ' that order.
            parser.AddParsedSubObject(link)
            title = __BuildControl__control3()
            parser.AddParsedSubObject(title)
            ' pageLoad runs when the client AJAX framework loaded by the script manager finishes
            ' loading. It calls window.top.shell_frame, so the page expects to be shown inside a
            ' frame set whose top window exposes it.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" language=""javascript"">" & vbCrLf & "    function pageLoad() {" & vbCrLf & "        //Hide the loading panel" & vbCrLf & "        window.top.shell_frame.HideLoadingPanel();" & vbCrLf & "    } " & vbCrLf & "</script>" & vbCrLf))
            Return head
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
            ' Stored in the inherited RadScriptManager1 field. The form adds it before the panel
            ' that depends on it.
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            Return scriptManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
            Dim image As New System.Web.UI.WebControls.Image()
            Image2 = image
            ' The skin is applied first, so the ImageUrl and ImageAlign set after it take
            ' precedence over skin values.
            image.ApplyStyleSheetSkin(Me)
            image.ID = "Image2"
            image.ImageUrl = "~/images/error.gif"
            image.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
            Return image
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            ' The code block's output comes only from __RenderRadCodeBlock1, not from child
            ' controls.
            codeBlock.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __RenderRadCodeBlock1))
            Return codeBlock
        End Function

        ''' <summary>
        ''' Builds the message from two query values. For example, fieldname=Title and length=50
        ''' render as: the field &lt;strong&gt;Title&lt;/strong&gt; ... maximum size of
        ''' &lt;strong&gt;'50'&lt;/strong&gt; characters. Each value is HTML-encoded, so markup in
        ''' it shows as text. Keys match regardless of case, and a missing parameter writes nothing
        ''' between the tags.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            __w.Write(vbCrLf & "        Please note that the field <strong>")
            __w.Write(System.Web.HttpUtility.HtmlEncode(Request.QueryString("fieldname")))
            __w.Write("</strong> is to large and can only be a maximum size of <strong>'")
            ' The length value is written as given, not checked as a number; only HTML encoding is
            ' applied.
            __w.Write(System.Web.HttpUtility.HtmlEncode(Request.QueryString("length")))
            __w.Write("'</strong> characters. Please click on the 'Back' link below and reduce the size of the field." & vbCrLf & "        ")
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlButton1() As System.Web.UI.WebControls.Button
            Dim button As New System.Web.UI.WebControls.Button()
            Button1 = button
            ' The skin is applied before Text and OnClientClick, so those explicit values win over
            ' the skin.
            button.ApplyStyleSheetSkin(Me)
            button.ID = "Button1"
            button.Text = "Back"
            ' return false cancels the postback, so the button never submits the form. Going back
            ' happens in the browser only, and no server-side click handling runs.
            button.OnClientClick = "javascript:window.history.go(-1); return false;"
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim panel As New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = panel
            ' Stored in the inherited MainPanel field and skinned before its size and CSS class
            ' are set, so those settings override the skin.
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            Dim image As System.Web.UI.WebControls.Image
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim button As System.Web.UI.WebControls.Button
            Dim parser As System.Web.UI.IParserAccessor
            ' 100 percent width and height make the panel fill the outer page container around it.
            panel.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            panel.Height = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            panel.CssClass = "mainPanel"
            parser = panel
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & vbCrLf & "         <div class=""title"">"))
            ' The icon is added between literals so it lands inside the title div, before the
            ' heading text.
            image = __BuildControlImage2()
            parser.AddParsedSubObject(image)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;Field Length Error</div> " & vbCrLf & "    <div class=""line"" style=""width: 200px; margin-top: 2px;""></div>  " & vbCrLf & "        <br />" & vbCrLf & "        <table border=""0"" cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "      <tr>" & vbCrLf & "        <td>" & vbCrLf & "        "))
            ' The code block sits inside the first table cell that the preceding literal opens,
            ' and the next literal closes that cell.
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "      </tr>" & vbCrLf & "      <tr>" & vbCrLf & "        <td>&nbsp;</td>" & vbCrLf & "      </tr>" & vbCrLf & "      <tr>" & vbCrLf & "        <td>&nbsp;</td>" & vbCrLf & "      </tr>" & vbCrLf & "      <tr>" & vbCrLf & "        <td>"))
            ' The Back button is placed in a cell of its own, opened by the previous literal and
            ' closed by the next one.
            button = __BuildControlButton1()
            parser.AddParsedSubObject(button)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "      </tr>" & vbCrLf & "      <tr>" & vbCrLf & "        <td>&nbsp;</td>" & vbCrLf & "      </tr>" & vbCrLf & "    </table>" & vbCrLf & "        " & vbCrLf & "        </div>" & vbCrLf & "    "))
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
            Dim form As New System.Web.UI.HtmlControls.HtmlForm()
            ' Stored in the inherited form1 field. The script manager goes in first, then the
            ' panel inside the outer container div.
            form1 = form
            form.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim panel As Telerik.Web.UI.RadAjaxPanel
            Dim parser As System.Web.UI.IParserAccessor = form
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    " & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            panel = __BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
            Return form
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As error_fieldlengtherror_aspx)
            ' View state is encrypted for this page whatever its controls request.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            ' Culture is set before any control is created, so the whole tree is built under it.
            InitializeCulture()
            Dim head As System.Web.UI.HtmlControls.HtmlHead = __BuildControlHead1()
            Dim form As System.Web.UI.HtmlControls.HtmlForm
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' The head is added at index 0 and the form at index 1, which are the positions
            ' __Render__control1 reads.
            parser.AddParsedSubObject(head)
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            ' The page renders through this delegate rather than its child list, so only the head
            ' and the form are output.
            __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __Render__control1))
        End Sub

        Private Sub __Render__control1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            ' Writes the XHTML 1.1 doctype and opening html tag ahead of the head control.
            __w.Write(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            ' Controls(0) is the head and Controls(1) the form, by add order. Inserting another
            ' child before them would change what renders.
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf & "<body>" & vbCrLf & "    ")
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write(vbCrLf & "</body>" & vbCrLf & "</html>")
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Sets the resource pointer before the tree is built, following the same order as the
            ' other error pages.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            ' Registers the two paths gathered in the constructor as this page's dependencies.
            AddWrappedFileDependencies(__fileDependencies)
            ' Makes the query string, form and cookies validate as they are read. Markup in
            ' fieldname or length then raises an error when read, before the renderer writes it.
            Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Fixed constant returned for this page type.
            Return -1302830893
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Hands the request to the base page, whose life cycle calls FrameworkInitialize and
            ' the render delegates.
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
