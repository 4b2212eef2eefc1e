' Builds the control tree for a page whose only behavior is a client script that, once the page
' loads, sends the top-level browser window to /loggedout.aspx. The constructor records the page's
' file dependencies once per process. FrameworkInitialize then assembles the tree by calling the
' builder methods, which nest their results through IParserAccessor.AddParsedSubObject in document
' order. Each builder hands its control to an optional trace helper found through reflection, and
' when that helper cannot be loaded the tracing calls do nothing. The only shared state is the
' dependency list, its flag and the cached helper method.
Imports System.Reflection
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class sessionendprep_aspx
        Inherits Global.sessionendprep

        ''' <summary>
        ''' Shared across all instances, so the dependency list is built only by the first instance
        ''' constructed in the process.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __fileDependencies As Object
        ''' <summary>
        ''' Resolved once, when the class is first used; it stays Nothing if the helper assembly or
        ''' method cannot be found.
        ''' </summary>
        Private Shared __PageInspector_SetTraceDataMethod As MethodInfo = __PageInspector_LoadHelper("SetTraceData")

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/sessionendprep.aspx"
            If Not __initialized Then
                ' In VB the bound 1 means indices 0 and 1, so this array holds two paths: the
                ' markup file and its code-behind.
                Dim dependencies(1) As String
                dependencies(0) = "~/sessionendprep.aspx"
                dependencies(1) = "~/sessionendprep.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is in seconds and is reassigned on every construction, not just the
            ' first.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' False turns off automatic wiring of Page_Load-style handlers by name, so any handlers
        ''' must be attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf)
            ' The array is passed unchanged as the helper's argument list, so its element count
            ' and order must match what that method expects.
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 109, 23, True})
            Return literal
        End Function

        Private Shared Function __PageInspector_LoadHelper(helperName As String) As MethodInfo
            ' With throwOnError set to False, a missing assembly gives Nothing instead of an
            ' exception, so the page runs without the helper.
            Dim helperType As Type = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Runtime, Version=1.2.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                ' GetMethod returns Nothing when no public method has this name, and SetTraceData
                ' also tolerates that case.
                Return helperType.GetMethod(helperName)
            Else
                Return Nothing
            End If
        End Function

        Private Sub __PageInspector_SetTraceData(parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                ' Nothing is the target because the helper method is called as a static method.
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 220, 49, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlLink
            Dim link As New HtmlLink()
            ' The "~" prefix is resolved against the application root when the link renders, so
            ' the stylesheet path does not depend on the page's folder.
            link.Href = "~/App_Themes/stylesheetv6.css"
            ' These attributes are not typed properties on HtmlLink, so they are written through
            ' the attribute accessor as raw key/value pairs.
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 305, 78, False})
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As LiteralControl
            Dim literal As New LiteralControl("Passwordstate")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 392, 13, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlTitle
            Dim title As New HtmlTitle()
            ' The title's text is supplied as a literal child control rather than through a
            ' property.
            Dim text As LiteralControl = __BuildControl__control6()
            Dim parser As IParserAccessor = title
            parser.AddParsedSubObject(text)
            Me.__PageInspector_SetTraceData(New Object() {title, Nothing, 385, 28, False})
            Return title
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            ' Storing the control in the Head1 member lets page code reach the head by that name.
            Head1 = head
            head.ID = "Head1"
            Dim link As HtmlLink = __BuildControl__control4()
            Dim title As HtmlTitle
            Dim parser As IParserAccessor = head
            ' Render order follows the order of AddParsedSubObject calls, so the stylesheet link
            ' comes out before the title.
            parser.AddParsedSubObject(link)
            title = __BuildControl__control5()
            parser.AddParsedSubObject(title)
            Me.__PageInspector_SetTraceData(New Object() {head, Nothing, 269, 153, False})
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "<body>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 422, 16, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 470, 6, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As LiteralControl
            ' The client AJAX library calls pageLoad after the page loads, and that needs the
            ' script manager added to the form below. Setting top.document.location also redirects
            ' an enclosing frameset, not just this frame.
            Dim literal As New LiteralControl(vbCrLf & "    <script type=""text/javascript"">" & vbCrLf & "        function pageLoad() {" & vbCrLf & "            top.document.location.href = '/loggedout.aspx';" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 532, 149, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            ' Publishes the code block through the page's RadCodeBlock1 member before it is
            ' configured.
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            Dim script As LiteralControl = __BuildControl__control9()
            Dim parser As IParserAccessor = codeBlock
            parser.AddParsedSubObject(script)
            Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 476, 228, False})
            Return codeBlock
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 704, 2, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            ' The script manager emits the client script libraries that call pageLoad, so without
            ' it the redirect script never runs.
            Dim scriptManager As New RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            Me.__PageInspector_SetTraceData(New Object() {scriptManager, Nothing, 706, 93, False})
            Return scriptManager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    <div>" & vbCrLf & "    </div>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 799, 29, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            ' Stores the form in the page's form1 member, as the other builders do for their named
            ' controls.
            form1 = form
            form.ID = "form1"
            Dim leadingText As LiteralControl = __BuildControl__control8()
            Dim codeBlock As RadCodeBlock
            Dim middleText As LiteralControl
            Dim scriptManager As RadScriptManager
            Dim trailingText As LiteralControl
            Dim parser As IParserAccessor = form
            ' Children are added in markup order, so the script block renders before the script
            ' manager inside the form.
            parser.AddParsedSubObject(leadingText)
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            middleText = __BuildControl__control10()
            parser.AddParsedSubObject(middleText)
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            trailingText = __BuildControl__control11()
            parser.AddParsedSubObject(trailingText)
            Me.__PageInspector_SetTraceData(New Object() {form, Nothing, 438, 397, False})
            Return form
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 835, 20, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(__ctrl As sessionendprep_aspx)
            ' Encrypts view state for every request to this page, whatever the controls ask for.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Culture is set before any child control is built, so anything built afterward sees
            ' the page's culture.
            InitializeCulture()
            Dim doctype As LiteralControl = __BuildControl__control2()
            Dim htmlStart As LiteralControl
            Dim head As HtmlHead
            Dim bodyStart As LiteralControl
            Dim form As HtmlForm
            Dim htmlEnd As LiteralControl
            Dim parser As IParserAccessor = __ctrl
            ' Each top-level piece is added to the page itself in markup order: doctype, html
            ' start, head, body start, form, closing tags.
            parser.AddParsedSubObject(doctype)
            htmlStart = __BuildControl__control3()
            parser.AddParsedSubObject(htmlStart)
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            bodyStart = __BuildControl__control7()
            parser.AddParsedSubObject(bodyStart)
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            htmlEnd = __BuildControl__control12()
            parser.AddParsedSubObject(htmlEnd)
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The base initialization must run first so that the page is ready to receive the
            ' parsed children.
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
            ' Registers the paths recorded in the constructor, so changes to either file
            ' invalidate the built page.
            AddWrappedFileDependencies(__fileDependencies)
            ' Turns on request validation, so unsafe-looking form, query or cookie values raise an
            ' exception when they are first read.
            Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' A fixed constant that identifies this page type; it must stay stable for view state
            ' produced by this type to be accepted.
            Return -1726370505
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
            ' Adds no behavior; the request is handled entirely by the base page pipeline.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
