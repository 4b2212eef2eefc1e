Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class passwords_shared_requestaccesspopup_aspx
        Inherits Global.passwords_shared_requestaccesspopup

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object
        Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")
        Private Shared __PageInspector_BeginRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")
        Private Shared __PageInspector_EndRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/passwords/shared/requestaccesspopup.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies As String() = New String(1) {}
                dependencies(0) = "~/passwords/shared/requestaccesspopup.aspx"
                dependencies(1) = "~/passwords/shared/requestaccesspopup.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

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
        Private Function __BuildControl__control2() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 250, 68, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheetv6.css"
            DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 354, 78, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.8.2.min.js""></script>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 432, 87, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl("Passwordstate")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 526, 13, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlTitle
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlTitle()
            Dim child As System.Web.UI.LiteralControl = Me.__BuildControl__control6()
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(child)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 519, 28, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "<style type=""text/css"">" & vbCrLf &
                "    html,body,form " & vbCrLf &
                "    { " & vbCrLf &
                "    /* We need to change the autoflow here compare to stylesheetv6.css as we are using a table to wrap all content so the Password Strength image will scroll with the page. " & vbCrLf &
                "        To ensure the image scrolls we need 'position: absolute' on the wrapping table */" & vbCrLf &
                "    overflow: auto; " & vbCrLf &
                "    padding: 0;" & vbCrLf &
                "    margin: 0;" & vbCrLf &
                "    height: 100%; " & vbCrLf &
                "} " & vbCrLf &
                "</style>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 547, 411, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock1 = ctrl
            ctrl.ID = "RadCodeBlock1"
            ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 958, 757, False})
            Return ctrl
        End Function

        Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/requestaccesspopup.aspx", 1014, 107, True})
            __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & vbCrLf & "    $(document).ready(function () {" & vbCrLf & "        document.getElementById('")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/requestaccesspopup.aspx", 1121, 20, False})
            __w.Write(Me.Reason.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/requestaccesspopup.aspx", 1141, 551, True})
            Me.WriteUTF8ResourceString(__w, 0, 551, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlHead("head")
            Me.Head1 = ctrl
            ctrl.ID = "Head1"
            Dim link As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control3()
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(Me.__BuildControl__control4())
            parser.AddParsedSubObject(Me.__BuildControl__control5())
            parser.AddParsedSubObject(Me.__BuildControl__control7())
            parser.AddParsedSubObject(Me.__BuildControlRadCodeBlock1())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 318, 1406, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1724, 14, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1770, 2, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim ctrl As New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1772, 91, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1863, 6, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ctrl As New Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1869, 144, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2013, 72, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf &
                "     <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf &
                "    <div class=""title"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2158, 177, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
            Dim ctrl As New System.Web.UI.WebControls.Image()
            Me.Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/black-request-access-16.png"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2335, 88, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl("&nbsp;&nbsp;Request Password List Access</div> " & vbCrLf &
                "    <div class=""line"" style=""width: 270px;""></div>  " & vbCrLf &
                "        <div style=""padding: 10px; padding-top: 20px;"">" & vbCrLf &
                "                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2423, 184, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock3() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock3 = ctrl
            ctrl.ID = "RadCodeBlock3"
            ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock3))
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2607, 793, False})
            Return ctrl
        End Function

        Private Sub __RenderRadCodeBlock3(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/requestaccesspopup.aspx", 2663, 26, True})
            __w.Write(vbCrLf & "                        ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/requestaccesspopup.aspx", 2689, 53, False})
            If Me.Request.QueryString("PasswordID") <> "0" Then
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/requestaccesspopup.aspx", 2742, 73, True})
                __w.Write(vbCrLf & "                            To request access to the Password <strong>'")
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/requestaccesspopup.aspx", 2815, 57, False})
                __w.Write(System.Web.HttpUtility.HtmlEncode(Me.Request.QueryString("Title")))
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/requestaccesspopup.aspx", 2872, 3, True})
                __w.Write("' (")
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/requestaccesspopup.aspx", 2875, 52, False})
                __w.Write(System.Web.HttpUtility.HtmlEncode(Me.Session("PasswordList")))
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/requestaccesspopup.aspx", 2927, 122, True})
                __w.Write(")</strong> with the details below, please specify a reason why and click on the 'Submit' button." & vbCrLf & "                        ")
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/requestaccesspopup.aspx", 3049, 9, False})
            Else
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/requestaccesspopup.aspx", 3058, 78, True})
                __w.Write(vbCrLf & "                            To request access to the Password List <strong>'")
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/requestaccesspopup.aspx", 3136, 52, False})
                __w.Write(System.Web.HttpUtility.HtmlEncode(Me.Session("PasswordList")))
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/requestaccesspopup.aspx", 3188, 122, True})
                __w.Write("'</strong> with the details below, please specify a reason why and click on the 'Submit' button." & vbCrLf & "                        ")
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/requestaccesspopup.aspx", 3310, 11, False})
            End If
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf &
                vbTab & vbTab & "                 <fieldset style=""width: 500px; height: 280px;"">" & vbCrLf &
                "                            <legend>Request Details : </legend>" & vbCrLf &
                vbCrLf &
                "                            <div style=""padding: 15px;"">" & vbCrLf &
                "                                <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
                "                                    <tr>" & vbCrLf &
                "                                        <td style=""height: 20px; width: 120px; vertical-align: top;""><strong>Password List :</strong></td>" & vbCrLf &
                "                                        <td style=""vertical-align: top;"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3400, 561, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordList() As System.Web.UI.WebControls.Label
            Dim ctrl As New System.Web.UI.WebControls.Label()
            Me.PasswordList = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PasswordList"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3961, 56, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl("&nbsp;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4017, 6, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDescription1() As System.Web.UI.WebControls.Label
            Dim ctrl As New System.Web.UI.WebControls.Label()
            Me.Description1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Description1"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4023, 56, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl("</td>" & vbCrLf &
                "                                    </tr>" & vbCrLf &
                "                                    <tr>" & vbCrLf &
                "                                        <td style=""height: 20px; width: 120px; vertical-align: top;""><strong>Password Title :</strong></td>" & vbCrLf &
                "                                        <td style=""vertical-align: top;"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4079, 306, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTitle() As System.Web.UI.WebControls.Label
            Dim ctrl As New System.Web.UI.WebControls.Label()
            Me.Title = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Title"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4385, 49, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl("&nbsp;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4434, 6, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDescription2() As System.Web.UI.WebControls.Label
            Dim ctrl As New System.Web.UI.WebControls.Label()
            Me.Description2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Description2"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4440, 56, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl("</td>" & vbCrLf &
                "                                    </tr>" & vbCrLf &
                "                                    <tr>" & vbCrLf &
                "                                        <td style=""height: 20px; width: 120px; vertical-align: top;""><strong>Access Type :</strong></td>" & vbCrLf &
                "                                        <td style=""vertical-align: top;"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4496, 303, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPermissions() As System.Web.UI.WebControls.Label
            Dim ctrl As New System.Web.UI.WebControls.Label()
            Me.Permissions = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Permissions"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4799, 55, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl("</td>" & vbCrLf &
                "                                    </tr>" & vbCrLf &
                "                                    <tr>" & vbCrLf &
                "                                        <td style=""height: 20px; width: 120px; vertical-align: top;""><strong>Access For :</strong></td>" & vbCrLf &
                "                                        <td style=""vertical-align: top;"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4854, 302, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUsername() As System.Web.UI.WebControls.Label
            Dim ctrl As New System.Web.UI.WebControls.Label()
            Me.Username = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Username"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5156, 52, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl("</td>" & vbCrLf &
                "                                    </tr>" & vbCrLf &
                "                                    <tr>" & vbCrLf &
                "                                        <td style=""height: 20px; width: 120px; vertical-align: top;""><strong>Reason :</strong></td>" & vbCrLf &
                "                                        <td style=""vertical-align: top;"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5208, 298, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlReason() As System.Web.UI.WebControls.TextBox
            Dim ctrl As New System.Web.UI.WebControls.TextBox()
            Me.Reason = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Reason"
            ctrl.Rows = 7
            ctrl.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5506, 98, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl("</td>" & vbCrLf &
                "                                    </tr>" & vbCrLf &
                "                                </table>" & vbCrLf &
                "                            </div>" & vbCrLf &
                "                        </fieldset>                       " & vbCrLf &
                vbTab & vbTab & "            </div>          " & vbCrLf &
                "    <div style=""text-align: center; padding-top: 15px;"">" & vbCrLf &
                "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5604, 282, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCancelButton() As Telerik.Web.UI.RadButton
            Dim ctrl As New Telerik.Web.UI.RadButton()
            Me.CancelButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CancelButton"
            ctrl.Text = "Cancel"
            ctrl.Skin = "Metro"
            ctrl.OnClientClicked = "Cancel_Clicked"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5886, 114, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6000, 6, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSubmitButton() As Telerik.Web.UI.RadButton
            Dim ctrl As New Telerik.Web.UI.RadButton()
            Me.SubmitButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SubmitButton"
            ctrl.Text = "Submit"
            ctrl.Skin = "Metro"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6006, 81, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbTab & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6087, 7, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSaveChangesButton() As System.Web.UI.WebControls.LinkButton
            Dim ctrl As New System.Web.UI.WebControls.LinkButton()
            Me.SaveChangesButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SaveChangesButton"
            ctrl.Text = ""
            DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6094, 102, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "     </div>" & vbCrLf & "            </div>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6196, 51, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            Me.MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            ctrl.CssClass = "mainPanel"
            Dim header As System.Web.UI.LiteralControl = Me.__BuildControl__control12()
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(header)
            parser.AddParsedSubObject(Me.__BuildControlImage2())
            parser.AddParsedSubObject(Me.__BuildControl__control13())
            parser.AddParsedSubObject(Me.__BuildControlRadCodeBlock3())
            parser.AddParsedSubObject(Me.__BuildControl__control14())
            parser.AddParsedSubObject(Me.__BuildControlPasswordList())
            parser.AddParsedSubObject(Me.__BuildControl__control15())
            parser.AddParsedSubObject(Me.__BuildControlDescription1())
            parser.AddParsedSubObject(Me.__BuildControl__control16())
            parser.AddParsedSubObject(Me.__BuildControlTitle())
            parser.AddParsedSubObject(Me.__BuildControl__control17())
            parser.AddParsedSubObject(Me.__BuildControlDescription2())
            parser.AddParsedSubObject(Me.__BuildControl__control18())
            parser.AddParsedSubObject(Me.__BuildControlPermissions())
            parser.AddParsedSubObject(Me.__BuildControl__control19())
            parser.AddParsedSubObject(Me.__BuildControlUsername())
            parser.AddParsedSubObject(Me.__BuildControl__control20())
            parser.AddParsedSubObject(Me.__BuildControlReason())
            parser.AddParsedSubObject(Me.__BuildControl__control21())
            parser.AddParsedSubObject(Me.__BuildControlCancelButton())
            parser.AddParsedSubObject(Me.__BuildControl__control22())
            parser.AddParsedSubObject(Me.__BuildControlSubmitButton())
            parser.AddParsedSubObject(Me.__BuildControl__control23())
            parser.AddParsedSubObject(Me.__BuildControlSaveChangesButton())
            parser.AddParsedSubObject(Me.__BuildControl__control24())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2085, 4185, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6270, 14, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlForm()
            Me.form1 = ctrl
            ctrl.ID = "form1"
            Dim lead As System.Web.UI.LiteralControl = Me.__BuildControl__control9()
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(lead)
            parser.AddParsedSubObject(Me.__BuildControlRadScriptManager1())
            parser.AddParsedSubObject(Me.__BuildControl__control10())
            parser.AddParsedSubObject(Me.__BuildControlRadAjaxManager1())
            parser.AddParsedSubObject(Me.__BuildControl__control11())
            parser.AddParsedSubObject(Me.__BuildControlMainPanel())
            parser.AddParsedSubObject(Me.__BuildControl__control25())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1738, 4553, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6291, 20, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_requestaccesspopup_aspx)
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim lead As System.Web.UI.LiteralControl = Me.__BuildControl__control2()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(lead)
            parser.AddParsedSubObject(Me.__BuildControlHead1())
            parser.AddParsedSubObject(Me.__BuildControl__control8())
            parser.AddParsedSubObject(Me.__BuildControlform1())
            parser.AddParsedSubObject(Me.__BuildControl__control26())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.ValidateRequestMode = System.Web.UI.ValidateRequestMode.Disabled
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 167433917
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
