Option Strict On
Option Explicit On

Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpassword_aspx
    Inherits Global.passwords_shared_viewpassword

    '''<summary>
    '''Head1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    '''<summary>
    '''Image2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As Global.System.Web.UI.HtmlControls.HtmlHead
        Dim head As New Global.System.Web.UI.HtmlControls.HtmlHead("head")
        Me.Head1 = head
        head.ID = "Head1"
        Dim link As Global.System.Web.UI.HtmlControls.HtmlLink = __BuildControl__control3()
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(link)
        Dim literal1 As LiteralControl = __BuildControl__control4()
        parser.AddParsedSubObject(literal1)
        Dim title As Global.System.Web.UI.HtmlControls.HtmlTitle = __BuildControl__control5()
        parser.AddParsedSubObject(title)
        Dim literal2 As LiteralControl = __BuildControl__control7()
        parser.AddParsedSubObject(literal2)
        Dim codeBlock As RadCodeBlock = __BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(codeBlock)
        Me.__PageInspector_SetTraceData(New Object() {head, Nothing, 409, 25440, False})
        Return head
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 25849, 14, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 25895, 6, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        Dim scriptManager As New RadScriptManager()
        Me.RadScriptManager1 = scriptManager
        scriptManager.ID = "RadScriptManager1"
        Me.__PageInspector_SetTraceData(New Object() {scriptManager, Nothing, 25901, 91, False})
        Return scriptManager
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 25992, 6, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadAjaxPanel1"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control13(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control14()
        __ctrl.Add(updatedControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "VisibilityButton"
        __BuildControl__control13(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadAjaxPanel1"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control16(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control17()
        __ctrl.Add(updatedControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenericField1VisibilityButton"
        __BuildControl__control16(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadAjaxPanel1"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control19(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control20()
        __ctrl.Add(updatedControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenericField2VisibilityButton"
        __BuildControl__control19(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadAjaxPanel1"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control22(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control23()
        __ctrl.Add(updatedControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenericField3VisibilityButton"
        __BuildControl__control22(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadAjaxPanel1"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control25(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control26()
        __ctrl.Add(updatedControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenericField4VisibilityButton"
        __BuildControl__control25(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadAjaxPanel1"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control28(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control29()
        __ctrl.Add(updatedControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenericField5VisibilityButton"
        __BuildControl__control28(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadAjaxPanel1"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control31(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control32()
        __ctrl.Add(updatedControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenericField6VisibilityButton"
        __BuildControl__control31(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadAjaxPanel1"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control34(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control35()
        __ctrl.Add(updatedControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenericField7VisibilityButton"
        __BuildControl__control34(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadAjaxPanel1"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control37(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control38()
        __ctrl.Add(updatedControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenericField8VisibilityButton"
        __BuildControl__control37(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadAjaxPanel1"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control40(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control41()
        __ctrl.Add(updatedControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenericField9VisibilityButton"
        __BuildControl__control40(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadAjaxPanel1"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control43(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control44()
        __ctrl.Add(updatedControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenericField10VisibilityButton"
        __BuildControl__control43(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "AddAuditLink"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "hiddenPasswordField"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control46(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl1 As AjaxUpdatedControl = __BuildControl__control47()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As AjaxUpdatedControl = __BuildControl__control48()
        __ctrl.Add(updatedControl2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "CopyClipboard"
        __BuildControl__control46(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "AddAuditLink"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "hiddenPasswordField"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control50(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl1 As AjaxUpdatedControl = __BuildControl__control51()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As AjaxUpdatedControl = __BuildControl__control52()
        __ctrl.Add(updatedControl2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "CopyClipboard2"
        __BuildControl__control50(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "ConfirmPassword"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "BadPasswordImage"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control54(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl1 As AjaxUpdatedControl = __BuildControl__control55()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As AjaxUpdatedControl = __BuildControl__control56()
        __ctrl.Add(updatedControl2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "Password"
        __BuildControl__control54(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadAjaxPanel1"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "SaveButton"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control58(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl1 As AjaxUpdatedControl = __BuildControl__control59()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As AjaxUpdatedControl = __BuildControl__control60()
        __ctrl.Add(updatedControl2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "SaveButton"
        __BuildControl__control58(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "CheckPasswordButton"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control62(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control63()
        __ctrl.Add(updatedControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "QueryADButton"
        __BuildControl__control62(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "DomainorHostField"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control65(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control66()
        __ctrl.Add(updatedControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "ImageComboBox"
        __BuildControl__control65(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As AjaxSettingsCollection)
        Dim setting1 As AjaxSetting = __BuildControl__control12()
        __ctrl.Add(setting1)
        Dim setting2 As AjaxSetting = __BuildControl__control15()
        __ctrl.Add(setting2)
        Dim setting3 As AjaxSetting = __BuildControl__control18()
        __ctrl.Add(setting3)
        Dim setting4 As AjaxSetting = __BuildControl__control21()
        __ctrl.Add(setting4)
        Dim setting5 As AjaxSetting = __BuildControl__control24()
        __ctrl.Add(setting5)
        Dim setting6 As AjaxSetting = __BuildControl__control27()
        __ctrl.Add(setting6)
        Dim setting7 As AjaxSetting = __BuildControl__control30()
        __ctrl.Add(setting7)
        Dim setting8 As AjaxSetting = __BuildControl__control33()
        __ctrl.Add(setting8)
        Dim setting9 As AjaxSetting = __BuildControl__control36()
        __ctrl.Add(setting9)
        Dim setting10 As AjaxSetting = __BuildControl__control39()
        __ctrl.Add(setting10)
        Dim setting11 As AjaxSetting = __BuildControl__control42()
        __ctrl.Add(setting11)
        Dim setting12 As AjaxSetting = __BuildControl__control45()
        __ctrl.Add(setting12)
        Dim setting13 As AjaxSetting = __BuildControl__control49()
        __ctrl.Add(setting13)
        Dim setting14 As AjaxSetting = __BuildControl__control53()
        __ctrl.Add(setting14)
        Dim setting15 As AjaxSetting = __BuildControl__control57()
        __ctrl.Add(setting15)
        Dim setting16 As AjaxSetting = __BuildControl__control61()
        __ctrl.Add(setting16)
        Dim setting17 As AjaxSetting = __BuildControl__control64()
        __ctrl.Add(setting17)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
        Dim ajaxManager As New RadAjaxManager()
        Me.RadAjaxManager1 = ajaxManager
        ajaxManager.ApplyStyleSheetSkin(Me)
        ajaxManager.ID = "RadAjaxManager1"
        __BuildControl__control11(ajaxManager.AjaxSettings)
        Me.__PageInspector_SetTraceData(New Object() {ajaxManager, Nothing, 25998, 5085, False})
        Return ajaxManager
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "   <table cellpadding=""0"" cellspacing=""0"" border=""0"" style=""position: absolute; width: 620px;"">" & vbCrLf & "   <tr>" & vbCrLf & "    <td valign=""top"">" & vbCrLf & vbCrLf & "   <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 31083, 204, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "    <div class=""title"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 31413, 184, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
        Dim image As New Global.System.Web.UI.WebControls.Image()
        Me.Image2 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image2"
        image.ImageUrl = "~/images/nav-osc.png"
        image.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 31597, 94, False})
        Return image
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control69() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;View Password</div> " & vbCrLf & "    <div class=""line"" style=""width: 180px;""></div>  " & vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 31691, 92, True})
        Return literal
    End Function
End Class
End Namespace
