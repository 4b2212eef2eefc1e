' Builds and renders the error page shown when sending an email fails, on top of the
' error_emailerror code-behind class. The constructor sets the page path and, only for the first
' instance, reads the shared string resource and the dependency list. FrameworkInitialize then
' points the page at that resource, builds the control tree and registers the dependencies. The
' tree is a head (stylesheet link, title, script) and a form holding a script manager and an AJAX
' panel. The panel's code block writes the ErrorCode and stacktrace query values HTML-encoded, and
' the page's render delegate wraps the head and form in html and body tags.
Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class error_emailerror_aspx
        Inherits Global.error_emailerror

        ''' <summary>
        ''' Shared by every instance; it becomes True once the first constructor has filled the two
        ''' shared fields below, so later instances reuse them instead of reading them again.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Filled once by ReadStringResource. FrameworkInitialize hands it to
        ''' SetStringResourcePointer, which is what WriteUTF8ResourceString in the code block's
        ''' renderer reads from.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Wrapped list of the two dependency paths, added to each instance in FrameworkInitialize.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            ' Set on every instance, outside the once-only block, because each new page object
            ' starts without a virtual path.
            Me.AppRelativeVirtualPath = "~/error/emailerror.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' An upper bound of 1 gives two slots: the markup file and its code-behind file.
                Dim dependencies(1) As String
                dependencies(0) = "~/error/emailerror.aspx"
                dependencies(1) = "~/error/emailerror.aspx.vb"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' Runs on every construction, not only the first, so every request served by a new
            ' instance sets this timeout again.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False turns off binding of Page_Load-style methods by name, so code-behind
        ''' handlers must be attached with Handles or AddHandler.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlLink
            ' Href uses a ~ path that is resolved against the application root at render time. rel
            ' and type are set through IAttributeAccessor because HtmlLink has no typed properties
            ' for them.
            Dim link As New System.Web.UI.HtmlControls.HtmlLink()
            link.Href = "~/App_Themes/stylesheet.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlTitle
            Dim title As New System.Web.UI.HtmlControls.HtmlTitle()
            Dim parser As System.Web.UI.IParserAccessor = title
            ' The title is a literal child, so this text is what the browser shows as the page
            ' title.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Passwordstate"))
            Return title
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            Dim head As New System.Web.UI.HtmlControls.HtmlHead("head")
            ' Assigned to the inherited Head1 field before children are added, so code-behind code
            ' can reach the head by that name.
            Head1 = head
            head.ID = "Head1"
            Dim link As System.Web.UI.HtmlControls.HtmlLink = __BuildControl__control2()
            Dim title As System.Web.UI.HtmlControls.HtmlTitle
            Dim parser As System.Web.UI.IParserAccessor = head
            ' Children go in markup order (link, title, then the script literal), and they render
            ' in that order.
            parser.AddParsedSubObject(link)
            title = __BuildControl__control3()
            parser.AddParsedSubObject(title)
            ' pageLoad is called by the client AJAX framework that the script manager loads. It
            ' calls window.top.shell_frame, so the page expects to sit inside a frame set whose
            ' top window exposes that object.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" language=""javascript"">" & vbCrLf & "    function pageLoad() {" & vbCrLf & "        //Hide the loading panel" & vbCrLf & "        window.top.shell_frame.HideLoadingPanel();" & vbCrLf & "    } " & vbCrLf & "</script>" & vbCrLf))
            Return head
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
            ' Kept in the inherited RadScriptManager1 field. The form adds it before the AJAX
            ' panel that relies on it.
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            Return scriptManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
            Dim image As New System.Web.UI.WebControls.Image()
            Image2 = image
            ' The skin is applied before the explicit properties, so the ImageUrl and ImageAlign
            ' set below override any skin values.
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
            ' The code block does not render child controls. Its output comes entirely from
            ' __RenderRadCodeBlock1, which writes markup and query values straight to the writer.
            codeBlock.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __RenderRadCodeBlock1))
            Return codeBlock
        End Function

        Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            ' A stored block of markup is copied from the shared string resource first. The
            ' literals below close a cell, a row and finally a table that this method never opens,
            ' so that stored block must leave them open.
            Me.WriteUTF8ResourceString(__w, 10894, 663, True)
            ' Query keys match regardless of case. HtmlEncode makes characters such as < and &
            ' show as text. When the parameter is missing, Nothing comes back and nothing is
            ' written.
            __w.Write(System.Web.HttpUtility.HtmlEncode(Request.QueryString("ErrorCode")))
            __w.Write("</td>" & vbCrLf & "      </tr>" & vbCrLf & "      <tr>" & vbCrLf & "        <td><strong>Stack Trace: </strong>")
            ' Same handling as ErrorCode: the stack trace text from the query string is
            ' HTML-encoded into its own cell.
            __w.Write(System.Web.HttpUtility.HtmlEncode(Request.QueryString("stacktrace")))
            __w.Write("</td>" & vbCrLf & "      </tr>" & vbCrLf & "      <tr>" & vbCrLf & "        <td>&nbsp;</td>" & vbCrLf & "      </tr>" & vbCrLf & "      <tr>" & vbCrLf & "        <td>&nbsp;</td>" & vbCrLf & "      </tr>" & vbCrLf & "    </table>" & vbCrLf & "    ")
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim panel As New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            Dim image As System.Web.UI.WebControls.Image
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim parser As System.Web.UI.IParserAccessor
            ' Width and height of 100 percent let the panel fill the outer page container it is
            ' placed in.
            panel.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            panel.Height = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            panel.CssClass = "mainPanel"
            parser = panel
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & vbCrLf & "         <div class=""title"">"))
            ' The icon is added between two literals so that it sits inside the title div, before
            ' the heading text. The message block comes after the separator line.
            image = __BuildControlImage2()
            parser.AddParsedSubObject(image)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;Error Sending Email</div> " & vbCrLf & "    <div class=""line"" style=""width: 200px; margin-top: 2px;""></div>  " & vbCrLf & "        <br />" & vbCrLf & "        "))
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        </div>" & vbCrLf & "        "))
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
            Dim form As New System.Web.UI.HtmlControls.HtmlForm()
            ' Kept in the inherited form1 field. The script manager is added before the panel, and
            ' the page renders this form second, after the head.
            form1 = form
            form.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim panel As Telerik.Web.UI.RadAjaxPanel
            Dim parser As System.Web.UI.IParserAccessor = form
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "    "))
            panel = __BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
            Return form
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As error_emailerror_aspx)
            ' Forces view-state encryption for this page whatever its controls request.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            ' The culture is set before any control is built, so every control is created under
            ' it.
            InitializeCulture()
            Dim head As System.Web.UI.HtmlControls.HtmlHead = __BuildControlHead1()
            Dim form As System.Web.UI.HtmlControls.HtmlForm
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' The head goes in at index 0 and the form at index 1. __Render__control1 reads the
            ' controls by those positions.
            parser.AddParsedSubObject(head)
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            ' The page renders through this delegate instead of walking its child list, so only
            ' the two indexed children are output.
            __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __Render__control1))
        End Sub

        Private Sub __Render__control1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            __w.Write(vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            ' Controls(0) is the head and Controls(1) the form, following the add order in
            ' __BuildControlTree. Adding a child ahead of them would change what is rendered here.
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf & "<body>" & vbCrLf & "    ")
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Must come before the tree is built and rendered, because the code block's renderer
            ' copies markup from this resource.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            ' Registers the .aspx and .vb paths gathered in the constructor as dependencies of
            ' this page.
            AddWrappedFileDependencies(__fileDependencies)
            ' Asks the request to validate its query string, form and cookies as they are read. A
            ' value such as stacktrace holding markup then raises an error when it is read, before
            ' the renderer writes it.
            Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Fixed constant returned for this page type.
            Return 2063539864
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Passes the request straight to the base page, which runs the page life cycle,
            ' including FrameworkInitialize.
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
