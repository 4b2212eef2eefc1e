Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
    ''' <summary>
    ''' Adds the page's fixed markup to the code-behind class passwords_shared_accessrequestprep as
    ''' a control tree: a doctype and html opening, a head whose title reads Passwordstate, and a
    ''' form holding only an empty div, so the visible work is left to Page_Load in the base class.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class passwords_shared_accessrequestprep_aspx
        Inherits Global.passwords_shared_accessrequestprep

        ''' <summary>
        ''' Shared by every instance, so the first constructor to run builds the dependency list and
        ''' later constructors reuse it.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the wrapped paths of the .aspx markup and its .vb code file; FrameworkInitialize
        ''' registers them as file dependencies on each page instance.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            ' The same app-relative path is also the first dependency listed below.
            Me.AppRelativeVirtualPath = "~/passwords/shared/accessrequestprep.aspx"
            If Not __initialized Then
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/shared/accessrequestprep.aspx"
                dependencies(1) = "~/passwords/shared/accessrequestprep.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' Set on every construction, so every request for this page gets this script time
            ' limit, measured in seconds.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False turns off name-based event wiring; Page_Load in the base class still
        ''' runs because its Handles Me.Load clause attaches it directly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As LiteralControl
            ' Plain text emitted ahead of the head element: two line breaks, the XHTML
            ' Transitional doctype and the opening html tag.
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As LiteralControl
            Dim literal As New LiteralControl("Passwordstate")
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlTitle
            ' The title text is added as a parsed child rather than through the Text property, so
            ' it renders as literal content inside the title element.
            Dim title As New HtmlTitle()
            Dim titleText As LiteralControl = Me.__BuildControl__control5()
            Dim parser As IParserAccessor = title
            parser.AddParsedSubObject(titleText)
            Return title
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlHead
            ' The head is created with the tag name "head", which makes it the page header that
            ' renders the title built above.
            Dim head As New HtmlHead("head")
            Dim title As HtmlTitle = Me.__BuildControl__control4()
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(title)
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    <div>" & vbCrLf & "    " & vbCrLf & "    </div>" & vbCrLf & "    ")
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            ' Stores the form in the form1 member inherited from the code-behind class before any
            ' children are added, so page code can reach the form by that name.
            Me.form1 = form
            form.ID = "form1"
            Dim content As LiteralControl = Me.__BuildControl__control7()
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(content)
            Return form
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_accessrequestprep_aspx)
            ' View state for this page is always encrypted, whatever the controls request.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim header As LiteralControl = Me.__BuildControl__control2()
            Dim head As HtmlHead
            Dim bodyStart As LiteralControl
            Dim form As HtmlForm
            Dim bodyEnd As LiteralControl
            ' Children are added to the page in document order: header text, head, body start,
            ' form, then body end; reordering these calls would reorder the rendered HTML.
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(header)
            head = Me.__BuildControl__control3()
            parser.AddParsedSubObject(head)
            bodyStart = Me.__BuildControl__control6()
            parser.AddParsedSubObject(bodyStart)
            form = Me.__BuildControlform1()
            parser.AddParsedSubObject(form)
            bodyEnd = Me.__BuildControl__control8()
            parser.AddParsedSubObject(bodyEnd)
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The base setup runs first, then the tree is built before any life cycle event such
            ' as Load fires.
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Turns on request validation, so input in the request that looks like markup raises
            ' an error when the collection holding it is read, including the QueryString reads in
            ' Page_Load.
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 783430533
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class
End Namespace
