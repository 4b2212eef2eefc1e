Option Strict On
Option Explicit On

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class passwords_handshake_handshakealert_aspx
        Inherits Global.passwords_handshake_handshakealert

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")

        Private Shared __PageInspector_BeginRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")

        Private Shared __PageInspector_EndRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/passwords/handshake/handshakealert.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/handshake/handshakealert.aspx"
                dependencies(1) = "~/passwords/handshake/handshakealert.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 129, 23, True})
            Return literal
        End Function

        Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
            Dim helperType As System.Type = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Runtime, Version=1.2.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                Return helperType.GetMethod(helperName)
            Else
                Return Nothing
            End If
        End Function

        Private Sub __PageInspector_SetTraceData(ByVal parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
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

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 240, 49, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As New System.Web.UI.HtmlControls.HtmlLink()
            link.Href = "~/App_Themes/stylesheetv6.css"
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 323, 78, False})
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.8.2.min.js""></script>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 401, 87, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl("Passwordstate")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 495, 13, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As System.Web.UI.HtmlControls.HtmlTitle
            Dim title As New System.Web.UI.HtmlControls.HtmlTitle()
            Dim literal As System.Web.UI.LiteralControl = Me.__BuildControl__control7()
            Dim parser As System.Web.UI.IParserAccessor = title
            parser.AddParsedSubObject(literal)
            Me.__PageInspector_SetTraceData(New Object() {title, Nothing, 488, 28, False})
            Return title
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "<style type=""text/css"">" & vbCrLf & "    html,body,form " & vbCrLf & "    { " & vbCrLf & "    /* We need to change the autoflow here compare to stylesheetv6.css as we are using a table to wrap all content so the Password Strength image will scroll with the page. " & vbCrLf & "        To ensure the image scrolls we need 'position: absolute' on the wrapping table */" & vbCrLf & "    overflow: auto; " & vbCrLf & "    padding: 0;" & vbCrLf & "    margin: 0;" & vbCrLf & "    height: 100%; " & vbCrLf & "} " & vbCrLf & "</style>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 516, 415, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            codeBlock.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
            Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 931, 1929, False})
            Return codeBlock
        End Function

        Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/handshake/handshakealert.aspx", 987, 535, True})
            Me.WriteUTF8ResourceString(__w, 0, 535, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/handshake/handshakealert.aspx", 1522, 30, False})
            __w.Write(Session("BrowserHeight"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/handshake/handshakealert.aspx", 1552, 1203, True})
            Me.WriteUTF8ResourceString(__w, 535, 1203, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/handshake/handshakealert.aspx", 2755, 47, False})
            __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString("HandshakeRequestID")))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/handshake/handshakealert.aspx", 2802, 35, True})
            __w.Write("', 490, 570);" & vbCrLf & "    }" & vbCrLf & vbCrLf & "</script>" & vbCrLf)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            Dim head As New System.Web.UI.HtmlControls.HtmlHead("head")
            Me.Head1 = head
            head.ID = "Head1"
            Dim link As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control4()
            Dim scriptLiteral As System.Web.UI.LiteralControl
            Dim title As System.Web.UI.HtmlControls.HtmlTitle
            Dim styleLiteral As System.Web.UI.LiteralControl
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim parser As System.Web.UI.IParserAccessor = head
            parser.AddParsedSubObject(link)
            scriptLiteral = Me.__BuildControl__control5()
            parser.AddParsedSubObject(scriptLiteral)
            title = Me.__BuildControl__control6()
            parser.AddParsedSubObject(title)
            styleLiteral = Me.__BuildControl__control8()
            parser.AddParsedSubObject(styleLiteral)
            codeBlock = Me.__BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Me.__PageInspector_SetTraceData(New Object() {head, Nothing, 289, 2580, False})
            Return head
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 2869, 14, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 2915, 6, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            Me.__PageInspector_SetTraceData(New Object() {scriptManager, Nothing, 2921, 91, False})
            Return scriptManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 3012, 6, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ajaxManager As New Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = ajaxManager
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            Me.__PageInspector_SetTraceData(New Object() {ajaxManager, Nothing, 3018, 140, False})
            Return ajaxManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 3158, 72, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "            <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "                <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "                <div style=""width: 100%; height: 100%; float: left;"">" & vbCrLf & vbCrLf & "                <div class=""title"" style=""font-size: 20px; padding-bottom: 10px; padding-top: 15px; text-align: center;"">Alert -  Outstanding Handshake Approval Request</div> " & vbCrLf & "   " & vbCrLf & "                    <br />" & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <table cellpadding=""0"" cellspacing = ""0"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td valign=""top"">" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 3354, 642, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
            Dim alertImage As New System.Web.UI.WebControls.Image()
            Me.Image2 = alertImage
            alertImage.ApplyStyleSheetSkin(Me)
            alertImage.ID = "Image2"
            alertImage.ImageUrl = "~/images/black-alert-16.png"
            alertImage.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop
            Me.__PageInspector_SetTraceData(New Object() {alertImage, Nothing, 3996, 100, False})
            Return alertImage
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""width: 10px;""></td>" & vbCrLf & "                        <td valign=""top"">" & vbCrLf & "                            Please be aware you have an outstanding Handshake Approve Request which requires your attention. " & vbCrLf & "                            <br /><br />" & vbCrLf & "                            If you would like to view the request now, please click on the 'View Request' button below." & vbCrLf & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    </table>" & vbCrLf & vbCrLf & "                    <br />" & vbCrLf & "                    <br />" & vbCrLf & "                    <br />" & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 4096, 648, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""float: left; text-align: center; width: 100%;"">" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 4825, 107, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlViewRequestButton() As Telerik.Web.UI.RadButton
            Dim button As New Telerik.Web.UI.RadButton()
            Me.ViewRequestButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ViewRequestButton"
            button.Skin = "Metro"
            button.Text = "View Request"
            button.OnClientClicked = "Open_Handshake_Window"
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 4932, 150, False})
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 5082, 26, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlReminderButton() As Telerik.Web.UI.RadButton
            Dim button As New Telerik.Web.UI.RadButton()
            Me.ReminderButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ReminderButton"
            button.Skin = "Metro"
            button.Text = "Remind Me Later"
            button.OnClientClicked = "Close_Window"
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 5108, 141, False})
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 5249, 50, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlButtonPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim panel As New Telerik.Web.UI.RadAjaxPanel()
            Me.ButtonPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "ButtonPanel"
            Dim openingLiteral As System.Web.UI.LiteralControl
            Dim viewButton As Telerik.Web.UI.RadButton
            Dim middleLiteral As System.Web.UI.LiteralControl
            Dim remindButton As Telerik.Web.UI.RadButton
            Dim closingLiteral As System.Web.UI.LiteralControl
            Dim parser As System.Web.UI.IParserAccessor
            panel.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            panel.Height = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            openingLiteral = Me.__BuildControl__control15()
            parser = panel
            parser.AddParsedSubObject(openingLiteral)
            viewButton = Me.__BuildControlViewRequestButton()
            parser.AddParsedSubObject(viewButton)
            middleLiteral = Me.__BuildControl__control16()
            parser.AddParsedSubObject(middleLiteral)
            remindButton = Me.__BuildControlReminderButton()
            parser.AddParsedSubObject(remindButton)
            closingLiteral = Me.__BuildControl__control17()
            parser.AddParsedSubObject(closingLiteral)
            Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 4744, 578, False})
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                </div>" & vbCrLf & "            </div>" & vbCrLf & "                </div>" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 5322, 78, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim panel As New Telerik.Web.UI.RadAjaxPanel()
            Me.MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            Dim openingLiteral As System.Web.UI.LiteralControl
            Dim alertImage As System.Web.UI.WebControls.Image
            Dim messageLiteral As System.Web.UI.LiteralControl
            Dim buttons As Telerik.Web.UI.RadAjaxPanel
            Dim closingLiteral As System.Web.UI.LiteralControl
            Dim parser As System.Web.UI.IParserAccessor
            panel.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            panel.Height = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            panel.CssClass = "mainPanel"
            CType(panel, System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            openingLiteral = Me.__BuildControl__control13()
            parser = panel
            parser.AddParsedSubObject(openingLiteral)
            alertImage = Me.__BuildControlImage2()
            parser.AddParsedSubObject(alertImage)
            messageLiteral = Me.__BuildControl__control14()
            parser.AddParsedSubObject(messageLiteral)
            buttons = Me.__BuildControlButtonPanel()
            parser.AddParsedSubObject(buttons)
            closingLiteral = Me.__BuildControl__control18()
            parser.AddParsedSubObject(closingLiteral)
            Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 3230, 2193, False})
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 5423, 18, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
            Dim form As New System.Web.UI.HtmlControls.HtmlForm()
            Me.form1 = form
            form.ID = "form1"
            Dim firstLiteral As System.Web.UI.LiteralControl = Me.__BuildControl__control10()
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim secondLiteral As System.Web.UI.LiteralControl
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
            Dim containerLiteral As System.Web.UI.LiteralControl
            Dim panel As Telerik.Web.UI.RadAjaxPanel
            Dim closingLiteral As System.Web.UI.LiteralControl
            Dim parser As System.Web.UI.IParserAccessor = form
            parser.AddParsedSubObject(firstLiteral)
            scriptManager = Me.__BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            secondLiteral = Me.__BuildControl__control11()
            parser.AddParsedSubObject(secondLiteral)
            ajaxManager = Me.__BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            containerLiteral = Me.__BuildControl__control12()
            parser.AddParsedSubObject(containerLiteral)
            panel = Me.__BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            closingLiteral = Me.__BuildControl__control19()
            parser.AddParsedSubObject(closingLiteral)
            Me.__PageInspector_SetTraceData(New Object() {form, Nothing, 2883, 2565, False})
            Return form
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 5448, 18, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_handshake_handshakealert_aspx)
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim doctypeLiteral As System.Web.UI.LiteralControl = Me.__BuildControl__control2()
            Dim htmlLiteral As System.Web.UI.LiteralControl
            Dim head As System.Web.UI.HtmlControls.HtmlHead
            Dim bodyLiteral As System.Web.UI.LiteralControl
            Dim form As System.Web.UI.HtmlControls.HtmlForm
            Dim closingLiteral As System.Web.UI.LiteralControl
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(doctypeLiteral)
            htmlLiteral = Me.__BuildControl__control3()
            parser.AddParsedSubObject(htmlLiteral)
            head = Me.__BuildControlHead1()
            parser.AddParsedSubObject(head)
            bodyLiteral = Me.__BuildControl__control9()
            parser.AddParsedSubObject(bodyLiteral)
            form = Me.__BuildControlform1()
            parser.AddParsedSubObject(form)
            closingLiteral = Me.__BuildControl__control20()
            parser.AddParsedSubObject(closingLiteral)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 398141375
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
