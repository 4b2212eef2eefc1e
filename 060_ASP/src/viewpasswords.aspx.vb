' Builds parts of the control tree for the page at ~/passwords/shared/viewpasswords.aspx. The
' constructor sets the page's virtual path. On first use it also loads a string resource and file
' dependencies into shared fields. Each private builder function creates one piece of the page:
' the head's leading literal, stylesheet links, script tags, title, inline styles and a Telerik
' code block, and returns it to the caller. Every builder reports its new control to an optional
' tracing helper. That helper is located by reflection when the type loads and is silently skipped
' when it cannot be found.
Imports System.Web.UI.Page
Imports System.Security.Principal
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Telerik.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope>
    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        ''' <summary>
        ''' Set by the first constructor run so that later instances reuse the shared string
        ''' resource and dependency list instead of reading them again.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Shared initializers run before any instance is built, so these three method handles are
        ''' resolved once per type load; each stays Nothing when the helper type or method is
        ''' absent.
        ''' </summary>
        Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")
        Private Shared __PageInspector_BeginRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")
        Private Shared __PageInspector_EndRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

        <System.Diagnostics.DebuggerNonUserCode>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/passwords/shared/viewpasswords.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' The array bound of 1 gives exactly two slots, one for the markup file and one
                ' for its code file.
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/shared/viewpasswords.aspx"
                dependencies(1) = "~/passwords/shared/viewpasswords.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is measured in seconds, so 30,000,000 is about 347 days; it is
            ' assigned on every construction, not only the first.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False turns off name-based hookup of handlers such as Page_Load, so page
        ''' events must be wired explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control2() As System.Web.UI.LiteralControl
            ' Opens the document with blank lines, the doctype and the html tag, emitted as plain
            ' text.
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html>" & vbCrLf)
            ' Passes the control, Nothing, two fixed numbers and a flag to the tracing helper;
            ' nothing happens when the helper was not found.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 240, 31, True})
            Return __ctrl
        End Function

        Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
            ' Both Boolean arguments are False: a missing assembly or type yields Nothing instead
            ' of throwing, and the type name match is case-sensitive.
            Dim helperClass As System.Type = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Runtime, Version=1.2.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperClass IsNot Nothing Then
                ' GetMethod returns Nothing when no public method has this name, and the wrappers
                ' below treat that the same as a missing type.
                Return helperClass.GetMethod(helperName)
            End If
            Return Nothing
        End Function

        Private Sub __PageInspector_SetTraceData(ByVal parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                ' Invoking with a Nothing target calls the helper as a shared method, and the
                ' parameter array is handed over as given.
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        Private Sub __PageInspector_BeginRenderTracing(ByVal parameters As Object())
            If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
                __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        Private Sub __PageInspector_EndRenderTracing(ByVal parameters As Object())
            If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
                __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
            ' The ~ prefix makes the path app-relative; the link resolves it against the
            ' application root when it renders.
            __ctrl.Href = "~/App_Themes/stylesheetv6.css"
            ' Set through IAttributeAccessor so rel and type are written as plain attributes on
            ' the link tag.
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 309, 78, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlLink
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
            __ctrl.Href = "~/App_Themes/Menu.Metro.css"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 393, 76, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlLink
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
            __ctrl.Href = "~/App_Themes/kendo.dataviz.min.css"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 475, 83, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control6() As System.Web.UI.LiteralControl
            ' These script tags are raw text, so their root-relative src paths are sent unchanged,
            ' unlike the ~ paths of the link controls above.
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
                "    <script type=""text/javascript"" src=""/App_JScript/ZeroClipboard.js""></script>" & vbCrLf &
                "    <script type=""text/javascript"" src=""/App_JScript/cs_library.min.js""></script>" & vbCrLf &
                "    <script type=""text/javascript"" src=""/App_JScript/jquery-1.8.2.min.js""></script>" & vbCrLf &
                "    <script type=""text/javascript"" src=""/App_JScript/Dataviz/kendo.dataviz.min.js""></script>" & vbCrLf &
                "    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 558, 350, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control8() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("Passwordstate")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 915, 13, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control7() As System.Web.UI.HtmlControls.HtmlTitle
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlTitle = New System.Web.UI.HtmlControls.HtmlTitle()
            ' The title text is built first as its own literal and then attached as the title's
            ' child.
            Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control8()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            ' AddParsedSubObject adds the literal the same way a child parsed from markup would be
            ' added.
            __parser.AddParsedSubObject(__ctrl1)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 908, 28, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control9() As System.Web.UI.LiteralControl
            ' Inline styles: absolute positioning with a negative left margin for the element with
            ' ID searchSubmit1, a forced 2px height for rcbSeparator elements, and no text
            ' wrapping inside RadListBox items.
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
                "<style type=""text/css"">" & vbCrLf &
                "    " & vbCrLf &
                "   #searchSubmit1{  " & vbCrLf &
                "       margin-top: 2px;" & vbCrLf &
                "       position: absolute;" & vbCrLf &
                vbTab & "   margin-left: -21px !important;" & vbCrLf &
                vbTab & "   " & vbCrLf &
                "   } " & vbCrLf &
                vbCrLf &
                "   .rcbSeparator" & vbCrLf &
                "     {" & vbCrLf &
                "         height: 2px !important;" & vbCrLf &
                "     }" & vbCrLf &
                vbCrLf &
                "   /*So the RadListboxes don't wrap their text */" & vbCrLf &
                "   div.RadListBox .rlbText{" & vbCrLf &
                "        white-space: nowrap;" & vbCrLf &
                "    }" & vbCrLf &
                "</style>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 936, 356, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim __ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            ' Stored in the page's RadCodeBlock1 field so that other page code works with this
            ' same instance.
            Me.RadCodeBlock1 = __ctrl
            __ctrl.ID = "RadCodeBlock1"
            ' The block's output comes from the __RenderRadCodeBlock1 delegate rather than from
            ' child controls added here.
            __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1292, 25920, False})
            Return __ctrl
        End Function
    End Class
End Namespace
