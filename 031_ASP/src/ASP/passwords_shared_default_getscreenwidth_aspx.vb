' Builds the page's control tree in code: a doctype literal, a head holding the title, the opening
' body tag, the form and the closing tags, added to the page in that order. The head is drawn by a
' delegate that writes stored resource text around the two query-string IDs, each encoded for a
' JavaScript string. Shared fields cache the string resource and file dependencies on the first
' construction, so later instances reuse them. FrameworkInitialize attaches that resource to the
' page before building the tree, and RenderHead reads from it when it renders.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class passwords_shared_default_getscreenwidth_aspx
        Inherits Global.passwords_shared_default_getscreenwidth

        Private Shared initialized As Boolean
        Private Shared stringResource As Object
        Private Shared fileDependencies As Object

        Public Sub New()
            Me.AppRelativeVirtualPath = "~/passwords/shared/default_getscreenwidth.aspx"
            ' Only the first instance reads the resource and builds the dependency list. Later
            ' instances skip this and reuse the shared values.
            If Not initialized Then
                stringResource = Me.ReadStringResource()
                ' An upper bound of 1 gives two slots, one for each path below.
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/shared/default_getscreenwidth.aspx"
                dependencies(1) = "~/passwords/shared/default_getscreenwidth.aspx.vb"
                fileDependencies = GetWrappedFileDependencies(dependencies)
                initialized = True
            End If
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False stops the framework from wiring Page_ methods by name. The code-behind
        ''' Page_Load still runs through its Handles clause.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        Private Function BuildDocTypeLiteral() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Return literal
        End Function

        Private Function BuildTitleLiteral() As LiteralControl
            Dim literal As New LiteralControl("Passwordstate")
            Return literal
        End Function

        Private Function BuildTitle() As HtmlTitle
            Dim title As New HtmlTitle()
            Dim literal As LiteralControl = BuildTitleLiteral()
            Dim parser As IParserAccessor = title
            parser.AddParsedSubObject(literal)
            Return title
        End Function

        Private Function BuildHead() As HtmlHead
            Dim head As New HtmlHead("head")
            Dim title As HtmlTitle = BuildTitle()
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(title)
            ' The delegate replaces the head's default rendering, so RenderHead must draw the
            ' title itself.
            head.SetRenderMethodDelegate(New RenderMethod(AddressOf RenderHead))
            Return head
        End Function

        Private Sub RenderHead(ByVal writer As HtmlTextWriter, ByVal parameterContainer As Control)
            ' Controls(0) is the title that BuildHead added as the head's only child.
            parameterContainer.Controls(0).RenderControl(writer)
            ' Writes the resource slice at offset 0 with length 517, then the list ID. The written
            ' literal that follows closes that quoted value and opens the one for the folder ID.
            ' The second slice, at offset 517, must come last to close the folder quote.
            Me.WriteUTF8ResourceString(writer, 0, 517, True)
            ' JavaScriptStringEncode escapes quotes and backslashes, so a query value cannot end
            ' the quoted literal early.
            writer.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")))
            writer.Write("';" & vbCrLf & "            var PasswordFolderID = '")
            writer.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordFolderID")))
            Me.WriteUTF8ResourceString(writer, 517, 305, True)
        End Sub

        Private Function BuildBodyLiteral() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "<body onload=""GetScreenWidth()"">" & vbCrLf & "    ")
            Return literal
        End Function

        Private Function BuildFormLiteral() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    <div>" & vbCrLf & "    " & vbCrLf & "    </div>" & vbCrLf & "    ")
            Return literal
        End Function

        Private Function BuildForm1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim literal As LiteralControl = BuildFormLiteral()
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(literal)
            Return form
        End Function

        Private Function BuildEndLiteral() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
            Return literal
        End Function

        Private Sub BuildControlTree(ByVal ctrl As passwords_shared_default_getscreenwidth_aspx)
            ' This is set before any children are added, so this page's view state is always
            ' encrypted.
            ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim docType As LiteralControl = BuildDocTypeLiteral()
            Dim head As HtmlHead
            Dim body As LiteralControl
            Dim form As HtmlForm
            Dim ending As LiteralControl
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(docType)
            head = BuildHead()
            parser.AddParsedSubObject(head)
            body = BuildBodyLiteral()
            parser.AddParsedSubObject(body)
            form = BuildForm1()
            parser.AddParsedSubObject(form)
            ending = BuildEndLiteral()
            parser.AddParsedSubObject(ending)
        End Sub

        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Points the page at the cached resource that RenderHead slices from at render time.
            Me.SetStringResourcePointer(stringResource, 0)
            BuildControlTree(Me)
            AddWrappedFileDependencies(fileDependencies)
            ' Turns on request validation, so query and form values are checked when first read.
            ' This includes the IDs read in RenderHead and Page_Load.
            Request.ValidateInput()
        End Sub

        Public Overrides Function GetTypeHashCode() As Integer
            Return 1400905754
        End Function

        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
