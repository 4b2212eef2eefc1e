Imports System.Reflection
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope>
    Public Class help_tips_tip4_aspx
        Inherits Global.help_tips_tip4

        Private Shared initialized As Boolean
        Private Shared fileDependencies As Object
        Private Shared pageInspectorSetTraceDataMethod As MethodInfo = __PageInspector_LoadHelper("SetTraceData")

        Protected Head1 As HtmlHead
        Protected form1 As HtmlForm
        Protected Image1 As System.Web.UI.WebControls.Image

        <DebuggerNonUserCode>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/help/tips/tip4.aspx"
            If Not initialized Then
                Dim dependencies(1) As String
                dependencies(0) = "~/help/tips/tip4.aspx"
                dependencies(1) = "~/help/tips/tip4.aspx.vb"
                fileDependencies = GetWrappedFileDependencies(dependencies)
                initialized = True
            End If
            Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode>
        Private Function __BuildControl__control2() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 191, 68, True})
            Return literal
        End Function

        Private Shared Function __PageInspector_LoadHelper(helperName As String) As MethodInfo
            Dim helperType As Type = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Runtime, Version=1.2.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                Return helperType.GetMethod(helperName)
            Else
                Return Nothing
            End If
        End Function

        Private Sub __PageInspector_SetTraceData(parameters As Object())
            If pageInspectorSetTraceDataMethod IsNot Nothing Then
                pageInspectorSetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control3() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheetv6.css"
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 295, 78, False})
            Return link
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control4() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.8.2.min.js""></script>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 373, 87, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control6() As LiteralControl
            Dim literal As New LiteralControl("Passwordstate")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 467, 13, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control5() As HtmlTitle
            Dim title As New HtmlTitle()
            Dim titleText As LiteralControl = __BuildControl__control6()
            Dim parser As IParserAccessor = title
            parser.AddParsedSubObject(titleText)
            Me.__PageInspector_SetTraceData(New Object() {title, Nothing, 460, 28, False})
            Return title
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control7() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "<style type=""text/css"">" & vbCrLf &
                "    html,body,form " & vbCrLf &
                "    { " & vbCrLf &
                "    /* We need to change the autoflow here compare to stylesheetv6.css as we are using a table to wrap all content so the Password Strength image will scroll with the page. " & vbCrLf &
                "        To ensure the image scrolls we need 'position: absolute' on the wrapping table */" & vbCrLf &
                "    overflow: auto; " & vbCrLf &
                "    padding: 0;" & vbCrLf &
                "    margin: 0;" & vbCrLf &
                "    height: 100%; " & vbCrLf &
                "} " & vbCrLf &
                "</style>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 488, 415, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control8() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & vbCrLf &
                "    function pageLoad(sender, args) {" & vbCrLf &
                "        var oWindow = GetRadWindow();" & vbCrLf &
                "        oWindow.setSize(615, 600);" & vbCrLf &
                "        oWindow.center();" & vbCrLf &
                "    }" & vbCrLf & vbCrLf &
                "    //This code is used to provide a reference to the radwindow ""wrapper""" & vbCrLf &
                "    function GetRadWindow() {" & vbCrLf &
                "        var oWindow = null;" & vbCrLf &
                "        if (window.radWindow) oWindow = window.radWindow;" & vbCrLf &
                "        else if (window.frameElement.radWindow) oWindow = window.frameElement.radWindow;" & vbCrLf &
                "        return oWindow;" & vbCrLf &
                "    }" & vbCrLf & vbCrLf &
                "    function Close_Window() {" & vbCrLf &
                "        var oWindow = GetRadWindow();" & vbCrLf &
                "        oWindow.close(""Confirmed"");" & vbCrLf &
                "    }" & vbCrLf & vbCrLf &
                "    function NavNextTip() {" & vbCrLf &
                "        document.location.href = 'tip5.aspx';" & vbCrLf &
                "    }" & vbCrLf & vbCrLf &
                "    function NavPreviousTip() {" & vbCrLf &
                "        document.location.href = 'tip3.aspx';" & vbCrLf &
                "    }" & vbCrLf & vbCrLf &
                "</script>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 959, 806, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            Dim script As LiteralControl = __BuildControl__control8()
            Dim parser As IParserAccessor = codeBlock
            parser.AddParsedSubObject(script)
            Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 903, 885, False})
            Return codeBlock
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim link As HtmlLink = __BuildControl__control3()
            Dim scriptLiteral As LiteralControl
            Dim title As HtmlTitle
            Dim styleLiteral As LiteralControl
            Dim codeBlock As RadCodeBlock
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(link)
            scriptLiteral = __BuildControl__control4()
            parser.AddParsedSubObject(scriptLiteral)
            title = __BuildControl__control5()
            parser.AddParsedSubObject(title)
            styleLiteral = __BuildControl__control7()
            parser.AddParsedSubObject(styleLiteral)
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Me.__PageInspector_SetTraceData(New Object() {head, Nothing, 259, 1538, False})
            Return head
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control9() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "<body class=""helpBody"">" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 1797, 31, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control10() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "     ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 1860, 7, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim scriptManager As New RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            Me.__PageInspector_SetTraceData(New Object() {scriptManager, Nothing, 1867, 91, False})
            Return scriptManager
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control11() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 1958, 6, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
            Dim ajaxManager As New RadAjaxManager()
            RadAjaxManager1 = ajaxManager
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            Me.__PageInspector_SetTraceData(New Object() {ajaxManager, Nothing, 1964, 140, False})
            Return ajaxManager
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control12() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "     <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 2104, 73, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control13() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "            <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: no-content;"">" & vbCrLf &
                "                <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf &
                "         <div class=""title"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 2287, 200, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlImage1() As System.Web.UI.WebControls.Image
            Dim titleImage As New System.Web.UI.WebControls.Image()
            Image1 = titleImage
            titleImage.ApplyStyleSheetSkin(Me)
            titleImage.ID = "Image1"
            titleImage.ImageUrl = "~/images/black-guided-tour-16.png"
            titleImage.ImageAlign = ImageAlign.Baseline
            Me.__PageInspector_SetTraceData(New Object() {titleImage, Nothing, 2487, 107, False})
            Return titleImage
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control14() As LiteralControl
            Dim literal As New LiteralControl("&nbsp;Passwordstate - Hints & Tips 4 of 14</div> " & vbCrLf &
                "    <div class=""line"" style=""width: 330px;""></div>  " & vbCrLf &
                "        <!-- Beginning of Content Area -->" & vbCrLf &
                "         " & vbCrLf &
                "        <br />" & vbCrLf & vbCrLf &
                "        <div class=""helpHeader"">Password List Administrator Actions</div>" & vbCrLf &
                "        <img src=""/images/tips-listadminactions.png"" alt="""" style=""height: 368px; float: left; vertical-align: middle; margin-right: 7px; margin-bottom: 20px;""/>" & vbCrLf &
                "        <div style=""line-height: 18px;"">" & vbCrLf &
                "        At the bottom of each of the Passwords grids, you may see a 'List Administrator Actions' drop-down list as per the image to the left. From this drop-down you are able to administer permissions and edit details for the Password List, as well as various types of reporting." & vbCrLf &
                "        " & vbCrLf &
                "        <br /><br />" & vbCrLf &
                "        Note: This drop-down list will not be available to you if you only have Read or Modify access to the Password List." & vbCrLf &
                "        <br /><br /><br />" & vbCrLf &
                "        </div>" & vbCrLf & vbCrLf &
                "        <!-- End of Content Area -->" & vbCrLf &
                "        <br /><br />" & vbCrLf &
                "        <div style=""float: left; text-align: center; width: 100%;"">" & vbCrLf &
                "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 2594, 1083, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control15(icon As RadButtonIcon)
            icon.PrimaryIconUrl = "~/images/button_previous.png"
            Dim offset As New Unit(6.0R, UnitType.Pixel)
            icon.PrimaryIconTop = offset
            offset = New Unit(10.0R, UnitType.Pixel)
            icon.PrimaryIconLeft = offset
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlPreviousButton() As RadButton
            Dim button As New RadButton()
            PreviousButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "PreviousButton"
            button.Skin = "Metro"
            button.Text = "Previous"
            button.OnClientClicked = "NavPreviousTip"
            __BuildControl__control15(button.Icon)
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 3677, 230, False})
            Return button
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control16() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 3907, 14, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control17(icon As RadButtonIcon)
            icon.SecondaryIconUrl = "~/images/button_next.png"
            Dim offset As New Unit(6.0R, UnitType.Pixel)
            icon.SecondaryIconTop = offset
            offset = New Unit(5.0R, UnitType.Pixel)
            icon.SecondaryIconRight = offset
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlNextButton() As RadButton
            Dim button As New RadButton()
            NextButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "NextButton"
            button.Skin = "Metro"
            button.Text = "Next"
            button.OnClientClicked = "NavNextTip"
            __BuildControl__control17(button.Icon)
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 3921, 220, False})
            Return button
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control18() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 4141, 14, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlCloseButton() As RadButton
            Dim button As New RadButton()
            CloseButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "CloseButton"
            button.Skin = "Metro"
            button.Text = "Close"
            button.OnClientClicked = "Close_Window"
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 4155, 128, False})
            Return button
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control19() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "                </div>" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 4283, 66, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlMainPanel() As RadAjaxPanel
            Dim panel As New RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            Dim innerLiteral As LiteralControl
            Dim titleImage As System.Web.UI.WebControls.Image
            Dim contentLiteral As LiteralControl
            Dim previous As RadButton
            Dim spacer1 As LiteralControl
            Dim [next] As RadButton
            Dim spacer2 As LiteralControl
            Dim close As RadButton
            Dim closingLiteral As LiteralControl
            Dim parser As IParserAccessor
            Dim width As New Unit(100.0R, UnitType.Percentage)
            panel.Width = width
            panel.CssClass = "mainPanel"
            DirectCast(panel, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            innerLiteral = __BuildControl__control13()
            parser = panel
            parser.AddParsedSubObject(innerLiteral)
            titleImage = __BuildControlImage1()
            parser.AddParsedSubObject(titleImage)
            contentLiteral = __BuildControl__control14()
            parser.AddParsedSubObject(contentLiteral)
            previous = __BuildControlPreviousButton()
            parser.AddParsedSubObject(previous)
            spacer1 = __BuildControl__control16()
            parser.AddParsedSubObject(spacer1)
            [next] = __BuildControlNextButton()
            parser.AddParsedSubObject([next])
            spacer2 = __BuildControl__control18()
            parser.AddParsedSubObject(spacer2)
            close = __BuildControlCloseButton()
            parser.AddParsedSubObject(close)
            closingLiteral = __BuildControl__control19()
            parser.AddParsedSubObject(closingLiteral)
            Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 2177, 2195, False})
            Return panel
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control20() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 4372, 22, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim leadingLiteral As LiteralControl = __BuildControl__control10()
            Dim scriptManager As RadScriptManager
            Dim spacer As LiteralControl
            Dim ajaxManager As RadAjaxManager
            Dim containerLiteral As LiteralControl
            Dim panel As RadAjaxPanel
            Dim closingLiteral As LiteralControl
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(leadingLiteral)
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            spacer = __BuildControl__control11()
            parser.AddParsedSubObject(spacer)
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            containerLiteral = __BuildControl__control12()
            parser.AddParsedSubObject(containerLiteral)
            panel = __BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            closingLiteral = __BuildControl__control20()
            parser.AddParsedSubObject(closingLiteral)
            Me.__PageInspector_SetTraceData(New Object() {form, Nothing, 1828, 2573, False})
            Return form
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control21() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 4401, 20, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControlTree(page As help_tips_tip4_aspx)
            page.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim docType As LiteralControl = __BuildControl__control2()
            Dim head As HtmlHead
            Dim bodyLiteral As LiteralControl
            Dim form As HtmlForm
            Dim closingLiteral As LiteralControl
            Dim parser As IParserAccessor = page
            parser.AddParsedSubObject(docType)
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            bodyLiteral = __BuildControl__control9()
            parser.AddParsedSubObject(bodyLiteral)
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            closingLiteral = __BuildControl__control21()
            parser.AddParsedSubObject(closingLiteral)
        End Sub

        <DebuggerNonUserCode>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
            AddWrappedFileDependencies(fileDependencies)
            Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 747107747
        End Function

        <DebuggerNonUserCode>
        Public Overrides Sub ProcessRequest(context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
