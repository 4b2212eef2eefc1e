Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class admin_auditing_tamperdetection_aspx
        Inherits Global.admin_auditing_tamperdetection

        Private Shared __initialized As Boolean

        Private Shared __fileDependencies As Object

        Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/admin/auditing/tamperdetection.aspx"
            If Not __initialized Then
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/auditing/tamperdetection.aspx"
                dependencies(1) = "~/admin/auditing/tamperdetection.aspx.vb"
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
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 218, 68, True})
            Return __ctrl
        End Function

        Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
            Dim helperClass As System.Type = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Runtime, Version=1.2.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperClass IsNot Nothing Then
                Return helperClass.GetMethod(helperName)
            Else
                Return Nothing
            End If
        End Function

        Private Sub __PageInspector_SetTraceData(ByVal parameters() As Object)
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "shortcut icon")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "image/x-icon")
            __ctrl.Href = "~/images/favicon.ico"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 322, 76, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlLink
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
            __ctrl.Href = "~/App_Themes/stylesheetv6.css"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 400, 78, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/cs_library.min.js""></script>" & vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/jquery-1.8.2.min.js""></script>" & vbCrLf &
                "    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 478, 166, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("Passwordstate")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 651, 13, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As System.Web.UI.HtmlControls.HtmlTitle
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlTitle = New System.Web.UI.HtmlControls.HtmlTitle()
            Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control7()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 644, 28, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
                "<style type=""text/css"">" & vbCrLf &
                "html, body, form " & vbCrLf &
                "    {" & vbCrLf &
                "    height:100%;" & vbCrLf &
                "    margin:0;" & vbCrLf &
                "    padding:0;" & vbCrLf &
                "    overflow:hidden;" & vbCrLf &
                "    }" & vbCrLf &
                vbCrLf &
                "    #wrapper {" & vbCrLf &
                "    width: 100%;" & vbCrLf &
                "    height: 100%;" & vbCrLf &
                "    margin: auto;" & vbCrLf &
                "    position: relative;" & vbCrLf &
                "    }" & vbCrLf &
                vbCrLf &
                "    #header {" & vbCrLf &
                "    height: 72px;" & vbCrLf &
                "    color: #fff;" & vbCrLf &
                "    }" & vbCrLf &
                vbCrLf &
                "    #content {" & vbCrLf &
                "    position:absolute;" & vbCrLf &
                "    bottom:55px;" & vbCrLf &
                "    top: 72px;" & vbCrLf &
                "    width:100%;" & vbCrLf &
                "    overflow:none;" & vbCrLf &
                "    background-color: #fff;" & vbCrLf &
                "    }" & vbCrLf &
                vbCrLf &
                "    #footer {" & vbCrLf &
                "    height: 55px;" & vbCrLf &
                "    width:100%;" & vbCrLf &
                "    position:absolute;" & vbCrLf &
                "    bottom:0;" & vbCrLf &
                "    background-color: #249fd9;" & vbCrLf &
                "    color: #fff;" & vbCrLf &
                "    }        " & vbCrLf &
                "</style>" & vbCrLf &
                vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 672, 616, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
                "<script type=""text/javascript"">" & vbCrLf &
                "function initiateIgnoreAudit(objectID) {" & vbCrLf &
                "    " & vbCrLf &
                "        $(document).ready(function () {" & vbCrLf &
                "            var myObject;" & vbCrLf &
                "            myObject = $get(objectID);" & vbCrLf &
                vbCrLf &
                "            var alertMessage = ""Are you sure you want to mark the record as investigated, and ignore in the future?"";" & vbCrLf &
                "            var proceed = confirm(alertMessage);" & vbCrLf &
                "            if (!proceed) {" & vbCrLf &
                "                eventArgs.set_cancel(true);" & vbCrLf &
                "            }" & vbCrLf &
                "            else {" & vbCrLf &
                "                document.getElementById('hiddenValues').value = myObject.getAttribute('hiddenValues');" & vbCrLf &
                "                window.location.href = document.getElementById('IgnoreAuditButton').href;  " & vbCrLf &
                "            }   " & vbCrLf &
                "            " & vbCrLf &
                "        });" & vbCrLf &
                "    }" & vbCrLf &
                vbCrLf &
                "    function initiateDeleteAllRecords() {" & vbCrLf &
                "        var alertMessage = ""Are you sure you wish to mark all records as investigated, and ignore in the future?"";" & vbCrLf &
                "        var proceed = confirm(alertMessage);" & vbCrLf &
                "        if (!proceed) " & vbCrLf &
                "            return false;" & vbCrLf &
                "        else" & vbCrLf &
                "            return true;" & vbCrLf &
                "    }" & vbCrLf &
                vbCrLf &
                "function initiateCompare(objectID) {" & vbCrLf &
                vbCrLf &
                "    $(document).ready(function () {" & vbCrLf &
                "        var myObject;" & vbCrLf &
                "        myObject = $get(objectID);" & vbCrLf &
                vbCrLf &
                "        var commandArgs = myObject.getAttribute('hiddenValues').split(""¿""); //Needed the split within this if statement - wasn't working outside of it " & vbCrLf &
                "        var strURL = 'comparetamper.aspx?AuditID=' + commandArgs[0]" & vbCrLf &
                "        openMyRadWindow(strURL, 800, 700);" & vbCrLf &
                "    });" & vbCrLf &
                "}" & vbCrLf &
                vbCrLf &
                "function openMyRadWindow(strURL, strWidth, strHeight) {" & vbCrLf &
                "    // Open the RadWindow with the specified parameters" & vbCrLf &
                "    var wnd = radopen(strURL, ""HelpWindow"");" & vbCrLf &
                "    wnd.setSize(strWidth, strHeight);" & vbCrLf &
                "    wnd.set_modal(true);" & vbCrLf &
                "    wnd.center();" & vbCrLf &
                "}" & vbCrLf &
                vbCrLf &
                "//This function is needed to prevent the iframes behind the popup window" & vbCrLf &
                "//being hidden (go blank) when we click on the title, or resize, etc." & vbCrLf &
                "function WindowDragStart(oWin, args) {" & vbCrLf &
                "    var resizeExtender = oWin._resizeExtender;" & vbCrLf &
                "    //DISABLE iframe hiding" & vbCrLf &
                "    resizeExtender.set_hideIframes(false);" & vbCrLf &
                "}" & vbCrLf &
                vbCrLf &
                "</script>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1344, 2016, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim __ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock1 = __ctrl
            __ctrl.ID = "RadCodeBlock1"
            Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control9()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1288, 2095, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlHead = New System.Web.UI.HtmlControls.HtmlHead("head")
            Me.Head1 = __ctrl
            __ctrl.ID = "Head1"
            Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control3()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control4()
            __parser.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control5()
            __parser.AddParsedSubObject(__ctrl3)
            Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTitle = Me.__BuildControl__control6()
            __parser.AddParsedSubObject(__ctrl4)
            Dim __ctrl5 As System.Web.UI.LiteralControl = Me.__BuildControl__control8()
            __parser.AddParsedSubObject(__ctrl5)
            Dim __ctrl6 As Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock1()
            __parser.AddParsedSubObject(__ctrl6)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 286, 3106, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "<body style=""background-color: #249fd9;"">" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3392, 45, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3469, 2, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim __ctrl As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = __ctrl
            __ctrl.ID = "RadScriptManager1"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3471, 91, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3562, 2, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPopupWindow() As Telerik.Web.UI.RadWindowManager
            Dim __ctrl As Telerik.Web.UI.RadWindowManager = New Telerik.Web.UI.RadWindowManager()
            Me.PopupWindow = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PopupWindow"
            __ctrl.Skin = "Metro"
            __ctrl.VisibleStatusbar = False
            __ctrl.Modal = True
            __ctrl.Behaviors = Telerik.Web.UI.WindowBehaviors.Resize Or Telerik.Web.UI.WindowBehaviors.Move
            __ctrl.VisibleTitlebar = True
            __ctrl.ReloadOnShow = True
            __ctrl.DestroyOnClose = True
            __ctrl.ShowContentDuringLoad = False
            __ctrl.KeepInScreenBounds = True
            __ctrl.OnClientDragStart = "WindowDragStart"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3564, 318, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3882, 2, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control14(ByVal __ctrl As Telerik.Web.UI.AjaxClientEvents)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control17(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control18()
            __ctrl.Add(__ctrl1)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "RadGrid1"
            Me.__BuildControl__control17(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control20(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control21()
            __ctrl.Add(__ctrl1)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "ExportButton"
            Me.__BuildControl__control20(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control23(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control24()
            __ctrl.Add(__ctrl1)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "ExportAllButton"
            Me.__BuildControl__control23(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control15(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control16()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control19()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control22()
            __ctrl.Add(__ctrl3)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim __ctrl As Telerik.Web.UI.RadAjaxManager = New Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadAjaxManager1"
            Me.__BuildControl__control14(__ctrl.ClientEvents)
            Me.__BuildControl__control15(__ctrl.AjaxSettings)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3884, 847, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & " ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4731, 5, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
                "                <div style=""padding-left: 10px; padding-right: 10px; height: 100%;"">" & vbCrLf &
                "                    <div id=""wrapper"">" & vbCrLf &
                "                        <!-- Header -->" & vbCrLf &
                "                        <div id=""header"">" & vbCrLf &
                "                            <table style=""width: 100%; border-style: none;"">" & vbCrLf &
                "                                <tr>" & vbCrLf &
                "                                    <td style=""padding-top: 3px; vertical-align: top;"">" & vbCrLf &
                "                                        <a href=""/"" title=""Passwordstate Home Page"">" & vbCrLf &
                "                                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4792, 547, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordstateLogo() As System.Web.UI.HtmlControls.HtmlImage
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlImage = New System.Web.UI.HtmlControls.HtmlImage()
            Me.PasswordstateLogo = __ctrl
            __ctrl.ID = "PasswordstateLogo"
            __ctrl.Src = "/images/logos/passwordstate_logo.png"
            __ctrl.Alt = "Passwordstate Home Page"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; border-style: none; margin-left: -3px; padding-right: 10px;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5339, 199, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
                "                                        </a>" & vbCrLf &
                "                                    </td>" & vbCrLf &
                "                                </tr>" & vbCrLf &
                "                            </table>" & vbCrLf &
                "                            <div style=""height: 35px; background-color: #f0f1f4; padding-top: 7px;"">" & vbCrLf &
                "                                <div id=""NavTitle"" class=""panelTitle"" style=""float: left; width: 270px; margin-left: 7px;"">Audit Log Tamper Detection</div>" & vbCrLf &
                "                            </div>" & vbCrLf &
                "                        </div>" & vbCrLf &
                "                        " & vbCrLf &
                "                        <!-- Content -->" & vbCrLf &
                "                        <div id=""content"">                            " & vbCrLf &
                "                         <div id=""pageContainer"" class=""pageContainer"" style=""height: 100%"">" & vbCrLf &
                "                                    <div class=""title"">")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5538, 784, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
            Dim __ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
            Me.Image2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image2"
            __ctrl.ImageUrl = "~/images/black-email-templates-16.png"
            __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6322, 111, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;Audit Log Tamper Detection</div> " & vbCrLf &
                "                                    <div class=""line"" style=""width: 260px;""></div>" & vbCrLf &
                "                                     Below are all the audit records which are believed to have been tampered with." & vbCrLf &
                "                                    <br /><br />" & vbCrLf &
                "                                    An audit record can be tampered by one of two means - 1. Deleted from the database, or 2. Modified within the database." & vbCrLf &
                "                                    <br /><br />" & vbCrLf &
                "                                    You can compare a modified record by clicking on the 'Compare' button " & vbCrLf &
                "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6433, 643, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlIgnoreImageHelp() As System.Web.UI.WebControls.Image
            Dim __ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
            Me.IgnoreImageHelp = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "IgnoreImageHelp"
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ImageUrl = "~/images/issue_compare.png"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            __ctrl.Width = New System.Web.UI.WebControls.Unit(16, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Height = New System.Web.UI.WebControls.Unit(16, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7076, 170, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
                "                                    or you can tag a record as 'Ignore' ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7246, 74, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCompareImageHelp() As System.Web.UI.WebControls.Image
            Dim __ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
            Me.CompareImageHelp = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "CompareImageHelp"
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ImageUrl = "~/images/issue_ignore.png"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            __ctrl.Width = New System.Web.UI.WebControls.Unit(16, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Height = New System.Web.UI.WebControls.Unit(16, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7320, 170, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
                "                                    so no further investigation is required." & vbCrLf &
                "                                    <br /><br /><br />" & vbCrLf &
                vbCrLf &
                "                    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7490, 158, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control35
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8379, 31, False})
            Return __ctrl
        End Function

        Public Sub __DataBind__control35(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(Eval("AuditID").ToString(), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control34(ByVal __ctrl As System.Web.UI.Control)
            Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control35()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control36(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control34), Nothing)
            __ctrl.DataField = "AuditID"
            __ctrl.UniqueName = "AuditID"
            __ctrl.SortExpression = "AuditID"
            __ctrl.HeaderText = "AuditID"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(110, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(110, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control36(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As Telerik.Web.UI.GridDateTimeColumn
            Dim __ctrl As Telerik.Web.UI.GridDateTimeColumn = New Telerik.Web.UI.GridDateTimeColumn()
            __ctrl.DataField = "AuditDate"
            __ctrl.HeaderText = "Date"
            __ctrl.SortExpression = "AuditDate"
            __ctrl.UniqueName = "AuditDate"
            __ctrl.DataType = GetType(System.DateTime)
            __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(190, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(190, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(140, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.AutoPostBackOnFilter = True
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control40
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9149, 57, False})
            Return __ctrl
        End Function

        Public Sub __DataBind__control40(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Eval("FirstName").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control39(ByVal __ctrl As System.Web.UI.Control)
            Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control40()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control41(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control39), Nothing)
            __ctrl.DataField = "FirstName"
            __ctrl.UniqueName = "FirstName"
            __ctrl.SortExpression = "FirstName"
            __ctrl.HeaderText = "First Name"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            Me.__BuildControl__control41(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control44
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9600, 55, False})
            Return __ctrl
        End Function

        Public Sub __DataBind__control44(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Eval("Surname").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control43(ByVal __ctrl As System.Web.UI.Control)
            Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control44()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control45(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control42() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control43), Nothing)
            __ctrl.DataField = "Surname"
            __ctrl.UniqueName = "Surname"
            __ctrl.SortExpression = "Surname"
            __ctrl.HeaderText = "Surname"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            Me.__BuildControl__control45(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control48() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control48
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10056, 33, False})
            Return __ctrl
        End Function

        Public Sub __DataBind__control48(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Eval("IPAddress").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control47(ByVal __ctrl As System.Web.UI.Control)
            Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control48()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control49(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control47), Nothing)
            __ctrl.DataField = "IPAddress"
            __ctrl.UniqueName = "IPAddress"
            __ctrl.SortExpression = "IPAddress"
            __ctrl.HeaderText = "IP Address"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            Me.__BuildControl__control49(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control52() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control52
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10486, 32, False})
            Return __ctrl
        End Function

        Public Sub __DataBind__control52(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Eval("Activity").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control51(ByVal __ctrl As System.Web.UI.Control)
            Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control52()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control53(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control51), Nothing)
            __ctrl.DataField = "Activity"
            __ctrl.UniqueName = "Activity"
            __ctrl.SortExpression = "Activity"
            __ctrl.HeaderText = "Activity"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            Me.__BuildControl__control53(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control56() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control56
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10927, 59, False})
            Return __ctrl
        End Function

        Public Sub __DataBind__control56(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control55(ByVal __ctrl As System.Web.UI.Control)
            Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control56()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control57(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control54() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control55), Nothing)
            __ctrl.DataField = "Description"
            __ctrl.UniqueName = "Description"
            __ctrl.SortExpression = "Description"
            __ctrl.HeaderText = "Description"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            Me.__BuildControl__control57(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control60() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                 ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11484, 35, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control61() As System.Web.UI.WebControls.Image
            Dim __ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "IssueTypeImage"
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control61
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11519, 260, False})
            Return __ctrl
        End Function

        Public Sub __DataBinding__control61(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.ImageUrl = System.Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "IssueType").ToString() = "0", "~/images/issue_modified.png", "~/images/issue_deleted.png"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control62() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11779, 30, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control59(ByVal __ctrl As System.Web.UI.Control)
            Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control60()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As System.Web.UI.WebControls.Image = Me.__BuildControl__control61()
            __parser.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control62()
            __parser.AddParsedSubObject(__ctrl3)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control63(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control58() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control59), Nothing)
            __ctrl.DataField = "IssueType"
            __ctrl.UniqueName = "IssueType"
            __ctrl.SortExpression = "IssueType"
            __ctrl.AllowFiltering = False
            __ctrl.HeaderText = "Issue Type"
            __ctrl.DataType = GetType(String)
            __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
            __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
            __ctrl.AutoPostBackOnFilter = True
            Me.__BuildControl__control63(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control66() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12221, 34, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control67() As System.Web.UI.WebControls.ImageButton
            Dim __ctrl As System.Web.UI.WebControls.ImageButton = New System.Web.UI.WebControls.ImageButton()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "CompareImage"
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ImageUrl = "~/images/issue_compare.png"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            __ctrl.ToolTip = "Click to compare the modified record"
            __ctrl.OnClientClick = "initiateCompare(this.id); return false;"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control67
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12255, 449, False})
            Return __ctrl
        End Function

        Public Sub __DataBinding__control67(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.WebControls.ImageButton = CType(sender, System.Web.UI.WebControls.ImageButton)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.Visible = CBool(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "IssueType").ToString() = "0", "True", "False"))
            CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}", Eval("AuditID"), Eval("IssueType")), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control68() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12704, 34, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control69() As System.Web.UI.WebControls.ImageButton
            Dim __ctrl As System.Web.UI.WebControls.ImageButton = New System.Web.UI.WebControls.ImageButton()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "IgnoreImage"
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ImageUrl = "~/images/issue_ignore.png"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            __ctrl.ToolTip = "Click to accept this record and ignore it in the future"
            __ctrl.OnClientClick = "initiateIgnoreAudit(this.id); return false;"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control69
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12738, 363, False})
            Return __ctrl
        End Function

        Public Sub __DataBinding__control69(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.WebControls.ImageButton = CType(sender, System.Web.UI.WebControls.ImageButton)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}", Eval("AuditID"), Eval("IssueType")), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control70() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13101, 30, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control65(ByVal __ctrl As System.Web.UI.Control)
            Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control66()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As System.Web.UI.WebControls.ImageButton = Me.__BuildControl__control67()
            __parser.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control68()
            __parser.AddParsedSubObject(__ctrl3)
            Dim __ctrl4 As System.Web.UI.WebControls.ImageButton = Me.__BuildControl__control69()
            __parser.AddParsedSubObject(__ctrl4)
            Dim __ctrl5 As System.Web.UI.LiteralControl = Me.__BuildControl__control70()
            __parser.AddParsedSubObject(__ctrl5)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control64() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control65), Nothing)
            __ctrl.UniqueName = "ActionsColumn"
            __ctrl.HeaderText = "Action"
            __ctrl.AllowFiltering = False
            __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
            __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
            __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(60, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(60, System.Web.UI.WebControls.UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control32(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
            Dim __ctrl1 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control33()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Telerik.Web.UI.GridDateTimeColumn = Me.__BuildControl__control37()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control38()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control42()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control46()
            __ctrl.Add(__ctrl5)
            Dim __ctrl6 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control50()
            __ctrl.Add(__ctrl6)
            Dim __ctrl7 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control54()
            __ctrl.Add(__ctrl7)
            Dim __ctrl8 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control58()
            __ctrl.Add(__ctrl8)
            Dim __ctrl9 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control64()
            __ctrl.Add(__ctrl9)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control31(ByVal __ctrl As Telerik.Web.UI.GridTableView)
            __ctrl.DataKeyNames = New String() {"AuditDate"}
            __ctrl.ClientDataKeyNames = New String() {"AuditDate"}
            __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.Advanced
            Me.__BuildControl__control32(__ctrl.Columns)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control71(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
            __ctrl.CaseSensitive = False
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control73(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
            __ctrl.AllowRowSelect = False
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control74(ByVal __ctrl As Telerik.Web.UI.GridResizing)
            __ctrl.AllowResizeToFit = True
            __ctrl.AllowColumnResize = True
            __ctrl.AllowRowResize = False
            __ctrl.ResizeGridOnColumnResize = False
            __ctrl.ClipCellContentOnResize = False
            __ctrl.EnableRealTimeResize = False
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control72(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
            __ctrl.AllowColumnsReorder = True
            __ctrl.ReorderColumnsOnClient = False
            __ctrl.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
            __ctrl.EnableRowHoverStyle = True
            Me.__BuildControl__control73(__ctrl.Selecting)
            Me.__BuildControl__control74(__ctrl.Resizing)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control76(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
            __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
            __ctrl.Duration = 200
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control75(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
            __ctrl.Skin = "Metro"
            __ctrl.EnableTheming = True
            Me.__BuildControl__control76(__ctrl.CollapseAnimation)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadGrid1() As Telerik.Web.UI.RadGrid
            Dim __ctrl As Telerik.Web.UI.RadGrid = New Telerik.Web.UI.RadGrid()
            Me.RadGrid1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadGrid1"
            __ctrl.AllowPaging = True
            __ctrl.AllowSorting = True
            __ctrl.ShowStatusBar = True
            __ctrl.Skin = "Metro"
            __ctrl.AutoGenerateColumns = False
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
            __ctrl.PageSize = 10
            __ctrl.EnableLinqExpressions = False
            __ctrl.AllowFilteringByColumn = True
            __ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
            Me.__BuildControl__control31(__ctrl.MasterTableView)
            Me.__BuildControl__control71(__ctrl.GroupingSettings)
            Me.__BuildControl__control72(__ctrl.ClientSettings)
            Me.__BuildControl__control75(__ctrl.FilterMenu)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7648, 6456, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control77() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
                vbCrLf &
                "                    <br /><br />" & vbCrLf &
                "                    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14104, 58, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control78() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("Ignore all Deleted Records")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14322, 26, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlIgnoreAllDeletesButton() As System.Web.UI.WebControls.LinkButton
            Dim __ctrl As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
            Me.IgnoreAllDeletesButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "IgnoreAllDeletesButton"
            __ctrl.CssClass = "stLink"
            __ctrl.CausesValidation = False
            __ctrl.OnClientClick = "return initiateDeleteAllRecords(this.id);"
            Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control78()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14162, 203, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control79() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14365, 35, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control80() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("Ignore all Modified Records")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14561, 27, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlIgnoreAllModifiedButton() As System.Web.UI.WebControls.LinkButton
            Dim __ctrl As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
            Me.IgnoreAllModifiedButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "IgnoreAllModifiedButton"
            __ctrl.CssClass = "stLink"
            __ctrl.CausesValidation = False
            __ctrl.OnClientClick = "return initiateDeleteAllRecords(this.id);"
            Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control80()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14400, 205, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control81() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14605, 35, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control82() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("Return to Passwordstate")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14790, 23, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlReturnButton() As System.Web.UI.WebControls.LinkButton
            Dim __ctrl As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
            Me.ReturnButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ReturnButton"
            __ctrl.CssClass = "stLink"
            __ctrl.CausesValidation = False
            __ctrl.OnClientClick = "document.location.href='/'; return false;"
            Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control82()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14640, 190, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control83() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
                vbCrLf &
                "                </div>" & vbCrLf &
                "            </div>" & vbCrLf &
                vbCrLf &
                "            <!-- Footer -->" & vbCrLf &
                "            <div id=""footer"">" & vbCrLf &
                "                <div style=""height: 40px; background-color: #f0f1f4;""></div>" & vbCrLf &
                "            </div>" & vbCrLf &
                "    </div>" & vbCrLf &
                " </div>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14830, 229, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock2() As Telerik.Web.UI.RadCodeBlock
            Dim __ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock2 = __ctrl
            __ctrl.ID = "RadCodeBlock2"
            Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control26()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlImage = Me.__BuildControlPasswordstateLogo()
            __parser.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control27()
            __parser.AddParsedSubObject(__ctrl3)
            Dim __ctrl4 As System.Web.UI.WebControls.Image = Me.__BuildControlImage2()
            __parser.AddParsedSubObject(__ctrl4)
            Dim __ctrl5 As System.Web.UI.LiteralControl = Me.__BuildControl__control28()
            __parser.AddParsedSubObject(__ctrl5)
            Dim __ctrl6 As System.Web.UI.WebControls.Image = Me.__BuildControlIgnoreImageHelp()
            __parser.AddParsedSubObject(__ctrl6)
            Dim __ctrl7 As System.Web.UI.LiteralControl = Me.__BuildControl__control29()
            __parser.AddParsedSubObject(__ctrl7)
            Dim __ctrl8 As System.Web.UI.WebControls.Image = Me.__BuildControlCompareImageHelp()
            __parser.AddParsedSubObject(__ctrl8)
            Dim __ctrl9 As System.Web.UI.LiteralControl = Me.__BuildControl__control30()
            __parser.AddParsedSubObject(__ctrl9)
            Dim __ctrl10 As Telerik.Web.UI.RadGrid = Me.__BuildControlRadGrid1()
            __parser.AddParsedSubObject(__ctrl10)
            Dim __ctrl11 As System.Web.UI.LiteralControl = Me.__BuildControl__control77()
            __parser.AddParsedSubObject(__ctrl11)
            Dim __ctrl12 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlIgnoreAllDeletesButton()
            __parser.AddParsedSubObject(__ctrl12)
            Dim __ctrl13 As System.Web.UI.LiteralControl = Me.__BuildControl__control79()
            __parser.AddParsedSubObject(__ctrl13)
            Dim __ctrl14 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlIgnoreAllModifiedButton()
            __parser.AddParsedSubObject(__ctrl14)
            Dim __ctrl15 As System.Web.UI.LiteralControl = Me.__BuildControl__control81()
            __parser.AddParsedSubObject(__ctrl15)
            Dim __ctrl16 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlReturnButton()
            __parser.AddParsedSubObject(__ctrl16)
            Dim __ctrl17 As System.Web.UI.LiteralControl = Me.__BuildControl__control83()
            __parser.AddParsedSubObject(__ctrl17)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4736, 10346, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control84() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15082, 4, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhiddenValues() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hiddenValues = __ctrl
            __ctrl.ID = "hiddenValues"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15086, 56, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control85() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15142, 2, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlIgnoreAuditButton() As System.Web.UI.HtmlControls.HtmlAnchor
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlAnchor = New System.Web.UI.HtmlControls.HtmlAnchor()
            Me.IgnoreAuditButton = __ctrl
            __ctrl.ID = "IgnoreAuditButton"
            __ctrl.HRef = "#"
            AddHandler __ctrl.ServerClick, AddressOf Me.IgnoreAuditTampering
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15144, 91, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control86() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15235, 4, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlForm = New System.Web.UI.HtmlControls.HtmlForm()
            Me.form1 = __ctrl
            __ctrl.ID = "form1"
            Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control11()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As Telerik.Web.UI.RadScriptManager = Me.__BuildControlRadScriptManager1()
            __parser.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control12()
            __parser.AddParsedSubObject(__ctrl3)
            Dim __ctrl4 As Telerik.Web.UI.RadWindowManager = Me.__BuildControlPopupWindow()
            __parser.AddParsedSubObject(__ctrl4)
            Dim __ctrl5 As System.Web.UI.LiteralControl = Me.__BuildControl__control13()
            __parser.AddParsedSubObject(__ctrl5)
            Dim __ctrl6 As Telerik.Web.UI.RadAjaxManager = Me.__BuildControlRadAjaxManager1()
            __parser.AddParsedSubObject(__ctrl6)
            Dim __ctrl7 As System.Web.UI.LiteralControl = Me.__BuildControl__control25()
            __parser.AddParsedSubObject(__ctrl7)
            Dim __ctrl8 As Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock2()
            __parser.AddParsedSubObject(__ctrl8)
            Dim __ctrl9 As System.Web.UI.LiteralControl = Me.__BuildControl__control84()
            __parser.AddParsedSubObject(__ctrl9)
            Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhiddenValues()
            __parser.AddParsedSubObject(__ctrl10)
            Dim __ctrl11 As System.Web.UI.LiteralControl = Me.__BuildControl__control85()
            __parser.AddParsedSubObject(__ctrl11)
            Dim __ctrl12 As System.Web.UI.HtmlControls.HtmlAnchor = Me.__BuildControlIgnoreAuditButton()
            __parser.AddParsedSubObject(__ctrl12)
            Dim __ctrl13 As System.Web.UI.LiteralControl = Me.__BuildControl__control86()
            __parser.AddParsedSubObject(__ctrl13)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3437, 11809, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control87() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("                   " & vbCrLf & "</body>" & vbCrLf & "</html>")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15246, 37, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As admin_auditing_tamperdetection_aspx)
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control2()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlHead = Me.__BuildControlHead1()
            __parser.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control10()
            __parser.AddParsedSubObject(__ctrl3)
            Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlForm = Me.__BuildControlform1()
            __parser.AddParsedSubObject(__ctrl4)
            Dim __ctrl5 As System.Web.UI.LiteralControl = Me.__BuildControl__control87()
            __parser.AddParsedSubObject(__ctrl5)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1796697663
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
