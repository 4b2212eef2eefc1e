' Builds and renders a fixed page whose form holds a script manager, an AJAX manager and a
' full-window splitter with one pane, followed by a generated client script. The constructor loads
' the shared string resource and the file-dependency list once, and the first instance to run does
' that loading. FrameworkInitialize then points the page at that resource and calls
' __BuildControlTree. The tree is assembled by chained builder functions, each attaching children
' in order through IParserAccessor. At render time the form's delegate writes its three children
' around script text taken from the resource, filled in with query-string values, session values
' and client IDs.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope>
    Public Class navshell_aspx
        Inherits Global.navshell

        ''' <summary>
        ''' Shared flag guarding the one-time setup in the constructor, so later instances reuse
        ''' __stringResource and __fileDependencies instead of reading them again.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/navshell.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' Lists the markup file and its code file so that AddWrappedFileDependencies can
                ' tie the page to both.
                Dim dependencies(1) As String
                dependencies(0) = "~/navshell.aspx"
                dependencies(1) = "~/navshell.aspx.vb"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' Sets the request's script timeout on every construction, outside the one-time block.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False stops the page from wiring lifecycle handlers to methods by their names.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode>
        Private Function __BuildControl__control2() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control4() As LiteralControl
            ' Becomes the first child of the head, ahead of the title and the style block.
            Dim literal As New LiteralControl(vbCrLf & "<script src=""/App_JScript/jquery-1.8.2.min.js"" type=""text/javascript""></script>" & vbCrLf & "    ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control6() As LiteralControl
            Dim literal As New LiteralControl("Passwordstate")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control5() As HtmlTitle
            Dim title As New HtmlTitle()
            Dim titleText As LiteralControl = __BuildControl__control6()
            Dim parser As IParserAccessor = title
            parser.AddParsedSubObject(titleText)
            Return title
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control7() As LiteralControl
            ' Gives html, body and form full height, no margin and hidden overflow, so the 100%
            ' splitter can fill the window without scrollbars.
            Dim literal As New LiteralControl(vbCrLf & "    <style type=""text/css"">" & vbCrLf & "    html, body, form " & vbCrLf & "    {" & vbCrLf & vbTab & "    height:100%;" & vbCrLf & vbTab & "    margin:0;" & vbCrLf & vbTab & "    padding:0;" & vbCrLf & vbTab & "    overflow:hidden;" & vbCrLf & "    }" & vbCrLf & "</style>" & vbCrLf)
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control3() As HtmlHead
            ' Children are added in the order script literal, title, style literal, and they
            ' render in that same order inside the head.
            Dim head As New HtmlHead("head")
            Dim scriptLiteral As LiteralControl = __BuildControl__control4()
            Dim title As HtmlTitle
            Dim styleLiteral As LiteralControl
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(scriptLiteral)
            title = __BuildControl__control5()
            parser.AddParsedSubObject(title)
            styleLiteral = __BuildControl__control7()
            parser.AddParsedSubObject(styleLiteral)
            Return head
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control8() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim scriptManager As New RadScriptManager()
            ' Stores the instance in RadScriptManager1 so page code can reach it; the render
            ' delegate reaches it as the form's child at index 0.
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            Return scriptManager
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
            Dim ajaxManager As New RadAjaxManager()
            RadAjaxManager1 = ajaxManager
            ' Applies the page theme's skin before the ID is assigned.
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            Return ajaxManager
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control9() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbTab & vbTab)
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control10() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbTab & vbTab & vbTab & "<!-- Navigation Content -->" & vbCrLf & vbTab & vbTab)
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControltopLeftPane() As RadPane
            Dim pane As New RadPane()
            topLeftPane = pane
            pane.ApplyStyleSheetSkin(Me)
            pane.ID = "topLeftPane"
            Dim content As LiteralControl
            Dim parser As IParserAccessor
            ' The pane fills its splitter in both directions; Scrolling X applies the X setting of
            ' SplitterPaneScrolling to the pane's content.
            pane.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            pane.Height = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            ' The pane's only child is the navigation-content literal, so its content is filled in
            ' on the client side.
            pane.Scrolling = SplitterPaneScrolling.X
            content = __BuildControl__control10()
            parser = pane
            parser.AddParsedSubObject(content)
            Return pane
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control11() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbTab)
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadSplitter1() As RadSplitter
            Dim splitter As New RadSplitter()
            RadSplitter1 = splitter
            splitter.ApplyStyleSheetSkin(Me)
            splitter.ID = "RadSplitter1"
            splitter.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
            ' Pane and splitter borders are zeroed and BorderStyle is None, so the splitter runs
            ' edge to edge with the full-height CSS.
            splitter.PanesBorderSize = 0
            splitter.BorderSize = 0
            Dim leadingLiteral As LiteralControl
            Dim pane As RadPane
            Dim trailingLiteral As LiteralControl
            Dim parser As IParserAccessor
            splitter.Height = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            splitter.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            splitter.Orientation = System.Web.UI.WebControls.Orientation.Horizontal
            splitter.Skin = "Metro"
            ' Keeps the splitter hidden while it initializes.
            splitter.VisibleDuringInit = False
            leadingLiteral = __BuildControl__control9()
            parser = splitter
            parser.AddParsedSubObject(leadingLiteral)
            pane = __BuildControltopLeftPane()
            parser.AddParsedSubObject(pane)
            trailingLiteral = __BuildControl__control11()
            parser.AddParsedSubObject(trailingLiteral)
            Return splitter
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            ' The order of these three AddParsedSubObject calls fixes the child indices the render
            ' delegate uses: 0 is the script manager, 1 the AJAX manager and 2 the splitter.
            Dim scriptManager As RadScriptManager = __BuildControlRadScriptManager1()
            Dim ajaxManager As RadAjaxManager
            Dim splitter As RadSplitter
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(scriptManager)
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            splitter = __BuildControlRadSplitter1()
            parser.AddParsedSubObject(splitter)
            ' Replaces the form's default child rendering with __Renderform1, so the inline script
            ' is written between the managers and the splitter.
            form.SetRenderMethodDelegate(New RenderMethod(AddressOf __Renderform1))
            Return form
        End Function

        ''' <summary>
        ''' Writes the form body by index, not by walking Controls, so adding or reordering a child
        ''' in __BuildControlform1 would shift what each index renders.
        ''' </summary>
        Private Sub __Renderform1(__w As HtmlTextWriter, parameterContainer As Control)
            __w.Write(vbCrLf & "        ")
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf & "        ")
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write(vbCrLf & "    <script type=""text/javascript"">" & vbCrLf & "        function pageLoad() {" & vbCrLf & vbCrLf & "            var viewPasswordLink = '")
            ' Query-string values go through JavaScriptStringEncode because they are placed inside
            ' single-quoted JavaScript string literals.
            __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("ViewPassword")))
            __w.Write("';" & vbCrLf & "            var viewPasswordListLink = '")
            __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("ViewPasswordList")))
            ' Each WriteUTF8ResourceString call takes an offset and a length. The offsets chain
            ' end to end, for example 0+395=395, 395+956=1351 and 1351+695=2046, up to
            ' 5489+313=5802, so editing one segment means shifting every later offset.
            Me.WriteUTF8ResourceString(__w, 0, 395, True)
            ' Session values are written as they are, between quote characters that the
            ' surrounding resource segments supply.
            __w.Write(Session("HP_PasswordListID"))
            __w.Write("';" & vbCrLf & "            var HomePageIsFolder = '")
            __w.Write(Session("HomePageIsFolder"))
            __w.Write("';" & vbCrLf & "            var MenuID = '")
            __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("MenuID")))
            Me.WriteUTF8ResourceString(__w, 395, 956, True)
            ' The server-generated client ID is written so the script can find the splitter
            ' element, whose rendered ID may differ from "RadSplitter1".
            __w.Write(RadSplitter1.ClientID)
            Me.WriteUTF8ResourceString(__w, 1351, 695, True)
            __w.Write(RadSplitter1.ClientID)
            Me.WriteUTF8ResourceString(__w, 2046, 466, True)
            __w.Write(RadSplitter1.ClientID)
            Me.WriteUTF8ResourceString(__w, 2512, 1214, True)
            ' The whole query string, serialized, is JavaScript-encoded before it goes into the
            ' script.
            __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString.ToString()))
            Me.WriteUTF8ResourceString(__w, 3726, 309, True)
            __w.Write(RadSplitter1.ClientID)
            Me.WriteUTF8ResourceString(__w, 4035, 429, True)
            __w.Write(RadSplitter1.ClientID)
            Me.WriteUTF8ResourceString(__w, 4464, 605, True)
            ' The pane's client ID is written in the same way, for the script parts that work on
            ' the pane rather than the splitter.
            __w.Write(topLeftPane.ClientID)
            Me.WriteUTF8ResourceString(__w, 5069, 420, True)
            __w.Write(topLeftPane.ClientID)
            Me.WriteUTF8ResourceString(__w, 5489, 313, True)
            ' The splitter renders last, after the inline script.
            parameterContainer.Controls(2).RenderControl(__w)
            __w.Write(vbCrLf & vbCrLf & "    ")
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control12() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControlTree(__ctrl As navshell_aspx)
            ' Always encrypts this page's view state.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Applies culture settings before any child control is created.
            InitializeCulture()
            Dim docTypeLiteral As LiteralControl = __BuildControl__control2()
            Dim head As HtmlHead
            Dim bodyLiteral As LiteralControl
            Dim form As HtmlForm
            Dim closingLiteral As LiteralControl
            Dim parser As IParserAccessor = __ctrl
            ' The top-level children in order are doctype and html opening, head, body opening,
            ' form, and closing tags, giving the whole document.
            parser.AddParsedSubObject(docTypeLiteral)
            head = __BuildControl__control3()
            parser.AddParsedSubObject(head)
            bodyLiteral = __BuildControl__control8()
            parser.AddParsedSubObject(bodyLiteral)
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            closingLiteral = __BuildControl__control12()
            parser.AddParsedSubObject(closingLiteral)
        End Sub

        <DebuggerNonUserCode>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Must come before the tree is built and rendered, because the WriteUTF8ResourceString
            ' calls in __Renderform1 read offsets from this resource.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            ' Registers the two file paths listed in the constructor as dependencies of this page.
            AddWrappedFileDependencies(__fileDependencies)
            ' Switches on request validation for the Request collections this page reads later.
            Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -585336649
        End Function

        <DebuggerNonUserCode>
        Public Overrides Sub ProcessRequest(context As HttpContext)
            ' Passes the request straight to the base handler.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
