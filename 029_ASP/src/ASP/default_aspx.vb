' Builds the default page's markup as a tree of controls: literal HTML and script tags, a favicon
' link, two stylesheet links, a title holding literal text, an inline CSS block, and a code-block
' container whose output comes from a separate render method. Each builder method creates one
' control, sends it to an optional trace helper, and returns it. The trace helpers are looked up
' by reflection once, when the type loads. The first constructor call fills the shared
' string-resource and dependency fields, and later instances reuse them.
Imports System.Reflection
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope>
    Partial Public Class default_aspx
        Inherits Global._default

        ''' <summary>
        ''' Shared by all instances, so the one-time setup in the constructor runs only while this
        ''' is False.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the result of ReadStringResource, read once and kept for every later instance.
        ''' </summary>
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object
        ''' <summary>
        ''' These initializers run once, when the type loads. Each field stays Nothing if the helper
        ''' type or a public method of that name cannot be found, and the matching wrapper then does
        ''' nothing.
        ''' </summary>
        Private Shared __PageInspector_SetTraceDataMethod As MethodInfo = __PageInspector_LoadHelper("SetTraceData")
        Private Shared __PageInspector_BeginRenderTracingMethod As MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")
        Private Shared __PageInspector_EndRenderTracingMethod As MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

        <DebuggerNonUserCode>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Default.aspx"
            ' The resource read and the dependency list are built only on the first construction,
            ' because the fields they fill are shared.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' Dim with upper bound 1 gives two elements: the markup file and its code-behind
                ' file.
                Dim dependencies(1) As String
                dependencies(0) = "~/Default.aspx"
                dependencies(1) = "~/Default.aspx.vb"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' Runs on every construction, unlike the block above. ScriptTimeout is in seconds, so
            ' 30,000,000 is about 347 days.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False stops the page from wiring Page_Load-style handlers by name, so event
        ''' handlers must be attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode>
        Private Function __BuildControl__control2() As LiteralControl
            ' Opens the document with the doctype and the opening html tag. The trailing
            ' indentation is sent as-is, before the head content.
            Dim literal As New LiteralControl(vbCrLf & vbCrLf &
                "<!DOCTYPE html>" & vbCrLf & vbCrLf &
                "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf &
                "    ")
            ' The numeric and Boolean values are passed through to the trace helper unchanged. If
            ' the helper was not found, this call does nothing.
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 188, 72, True})
            Return literal
        End Function

        ''' <summary>
        ''' Returns Nothing rather than throwing when the helper type is absent. Type.GetType is
        ''' called with throwOnError and ignoreCase both False, so a missing assembly gives Nothing
        ''' and the name must match exactly.
        ''' </summary>
        Private Shared Function __PageInspector_LoadHelper(helperName As String) As MethodInfo
            Dim helperType As Type = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Runtime, Version=1.2.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                ' GetMethod finds only public methods and returns Nothing when there is no match.
                ' The wrappers check for that before calling Invoke.
                Return helperType.GetMethod(helperName)
            Else
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Passing Nothing as the target to Invoke means the helper must be a static method. The
        ''' array is passed through as its argument list.
        ''' </summary>
        Private Sub __PageInspector_SetTraceData(parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' Works like the SetTraceData wrapper: a no-op when the begin helper was not found.
        ''' </summary>
        Private Sub __PageInspector_BeginRenderTracing(parameters As Object())
            If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
                __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' Also a no-op when the end helper is missing, so begin and end calls stay harmless
        ''' without the helper assembly.
        ''' </summary>
        Private Sub __PageInspector_EndRenderTracing(parameters As Object())
            If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
                __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control3() As HtmlLink
            Dim link As New HtmlLink()
            ' rel and type are not typed properties of HtmlLink, so they are written through
            ' IAttributeAccessor as plain attributes.
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "shortcut icon")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "image/x-icon")
            ' The "~/" prefix is application-relative. The control resolves it against the
            ' application root when it renders.
            link.Href = "~/images/favicon.ico"
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 302, 76, False})
            Return link
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control4() As HtmlLink
            Dim link As New HtmlLink()
            ' Setting Href before or after the attributes gives the same output. Only the
            ' attribute values matter.
            link.Href = "~/App_Themes/stylesheetv6.css"
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 388, 78, False})
            Return link
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control5() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/Menu.MetroTouch.css"
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 476, 81, False})
            Return link
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control6() As LiteralControl
            ' These script paths start at the site root ("/"), not "~/", so they are not adjusted
            ' when the application runs under a virtual directory.
            Dim literal As New LiteralControl(vbCrLf &
                "        <script type=""text/javascript"" src=""/App_JScript/ZeroClipboard.js""></script>" & vbCrLf &
                "        <script type=""text/javascript"" src=""/App_JScript/cs_library.min.js""></script>" & vbCrLf &
                "        <script type=""text/javascript"" src=""/App_JScript/jquery-1.8.2.min.js""></script>" & vbCrLf &
                "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 557, 272, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control8() As LiteralControl
            ' Plain text that becomes the only child of the page title built below.
            Dim literal As New LiteralControl("Passwordstate")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 836, 13, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control7() As HtmlTitle
            Dim title As New HtmlTitle()
            ' The text literal has to exist before it can be added to the title, so its builder
            ' runs first.
            Dim titleText As LiteralControl = __BuildControl__control8()
            Dim parser As IParserAccessor = title
            ' AddParsedSubObject makes the literal a child of the title, so the text renders
            ' inside the title element.
            parser.AddParsedSubObject(titleText)
            Me.__PageInspector_SetTraceData(New Object() {title, Nothing, 829, 28, False})
            Return title
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control9() As LiteralControl
            ' Header and footer have fixed heights, and the content area is absolutely placed
            ' between them. With top 72px and bottom 55px, content fills the viewport minus 127px;
            ' in a 900px-tall window that leaves 773px. Overflow is hidden on html, body and form,
            ' so the page itself never scrolls.
            Dim literal As New LiteralControl(vbCrLf &
                "        <style type=""text/css"">" & vbCrLf &
                "            html, body, form " & vbCrLf &
                "            {" & vbCrLf &
                "            height:100%;" & vbCrLf &
                "            margin:0;" & vbCrLf &
                "            padding:0;" & vbCrLf &
                "            overflow:hidden;" & vbCrLf &
                "            }" & vbCrLf &
                vbCrLf &
                "            #wrapper {" & vbCrLf &
                "            width: 100%;" & vbCrLf &
                "            height: 100%;" & vbCrLf &
                "            margin: auto;" & vbCrLf &
                "            position: relative;" & vbCrLf &
                "            }" & vbCrLf &
                vbCrLf &
                "            #header {" & vbCrLf &
                "            height: 72px;" & vbCrLf &
                "            color: #fff;" & vbCrLf &
                "            }" & vbCrLf &
                vbCrLf &
                "            #content {" & vbCrLf &
                "            position:absolute;" & vbCrLf &
                "            top: 72px;" & vbCrLf &
                "            bottom:55px;" & vbCrLf &
                "            width:100%;" & vbCrLf &
                "            overflow: none;" & vbCrLf &
                "            background-color: #fff;" & vbCrLf &
                "            }" & vbCrLf &
                vbCrLf &
                "            #footer {" & vbCrLf &
                "            height: 55px;" & vbCrLf &
                "            width:100%;" & vbCrLf &
                "            position:absolute;" & vbCrLf &
                "            bottom:0;" & vbCrLf &
                "            background-color: #249fd9;" & vbCrLf &
                "            color: #fff;" & vbCrLf &
                "            }        " & vbCrLf &
                "            " & vbCrLf &
                "            div.TelerikModalOverlay" & vbCrLf &
                "            {" & vbCrLf &
                "            background: black;" & vbCrLf &
                "            background-color: Black !important;" & vbCrLf &
                "            filter: alpha(opacity=40) !important;/*for IE 5.5+*/ " & vbCrLf &
                "            opacity: .4 !important;/*for FF 2x, Opera 9x*/ " & vbCrLf &
                "            -moz-opacity: .4 !important;/*for FF 1x*/  " & vbCrLf &
                "            }" & vbCrLf &
                "    " & vbCrLf &
                "            .hiddenClipboardButton " & vbCrLf &
                "            {" & vbCrLf &
                "            float: right; " & vbCrLf &
                "            text-decoration: none;" & vbCrLf &
                "            filter: alpha(opacity=0) !important; " & vbCrLf &
                "            opacity: 0 !important; " & vbCrLf &
                "            -moz-opacity: 0 !important;" & vbCrLf &
                "            }" & vbCrLf &
                "    " & vbCrLf &
                "            .visibleClipboardButton " & vbCrLf &
                "            {" & vbCrLf &
                "            float: right; " & vbCrLf &
                "            text-decoration: none;" & vbCrLf &
                "            filter: alpha(opacity=1) !important; " & vbCrLf &
                "            opacity: 1 !important; " & vbCrLf &
                "            -moz-opacity: 1 !important;" & vbCrLf &
                "            }" & vbCrLf &
                "        </style>" & vbCrLf &
                "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 857, 1787, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            ' Creates the container, stores it in the page's RadCodeBlock1 field so page code can
            ' reach it, and gives it a fixed ID.
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = codeBlock
            DirectCast(codeBlock, Control).ID = "RadCodeBlock1"
            ' With a render delegate set, the container's children are rendered by calling
            ' __RenderRadCodeBlock1 instead of the usual child rendering, so its output comes from
            ' that method.
            DirectCast(codeBlock, Control).SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
            Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 2644, 45374, False})
            Return codeBlock
        End Function

    End Class

End Namespace
