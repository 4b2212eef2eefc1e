Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control13() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "    <!-- onRequestStart Client Event is required to cancel the ajax request when the Export option is selected -->" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27494, 122, True})

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control14(ByVal __ctrl As Telerik.Web.UI.AjaxClientEvents)

        __ctrl.OnRequestStart = "onRequestStart"

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control18() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid1"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control19() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RecentActivityPanel"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control17(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control18()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control19()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control16() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "RadAjaxManager1"
        Me.__BuildControl__control17(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control22() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid1"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control23() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid2"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control24() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ClearFilterButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control21(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control22()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control23()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control24()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control20() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "RadGrid1"
        Me.__BuildControl__control21(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control27() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "PasswordColumnsListBox"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control26(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control27()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control25() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "PasswordColumnsListBox"
        Me.__BuildControl__control26(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control30() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid2"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control29(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control30()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control28() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "RadGrid2"
        Me.__BuildControl__control29(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control33() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid2"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control32(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control33()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control31() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "RecentActivityPanel"
        Me.__BuildControl__control32(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control36() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ClearFilterButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control37() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid2"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control35(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control36()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control37()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control34() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "ClearFilterButton"
        Me.__BuildControl__control35(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control40() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid1"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control39(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control40()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control38() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "PasswordsPanel"
        Me.__BuildControl__control39(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control43() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadComboBox1"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control44() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "EraseButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control45() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "GeneratePasswordButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control42(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control43()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control44()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control45()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control41() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "GeneratePasswordButton"
        Me.__BuildControl__control42(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control48() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid2"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control47(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control48()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control46() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "Timer1"
        Me.__BuildControl__control47(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control51() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid1"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control52() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid2"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control50(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control51()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control52()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control49() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "AddAuditLink"
        Me.__BuildControl__control50(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control55() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid2"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control56() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RecentActivityPanel"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control54(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control55()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control56()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control53() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "MaskedPasswordButton"
        Me.__BuildControl__control54(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control59() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "TheValue"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control58(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control59()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control57() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "GetValueButton"
        Me.__BuildControl__control58(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control62() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid2"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control63() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "PasswordViewedLink"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control61(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control62()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control63()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control60() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "PasswordViewedLink"
        Me.__BuildControl__control61(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control66() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid1"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control65(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control66()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control64() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "ExportButton"
        Me.__BuildControl__control65(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control69() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid1"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control68(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control69()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control67() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "ExportHistoryButton"
        Me.__BuildControl__control68(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control72() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid1"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control71(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control72()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control70() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "OneTimeAccessButton"
        Me.__BuildControl__control71(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control75() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid1"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control74(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control75()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control73() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "ExportPermissionsButton"
        Me.__BuildControl__control74(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control78() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid1"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control77(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control78()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control76() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "ExportPasswordStrengthButton"
        Me.__BuildControl__control77(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control81() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ListAdminActionsComboBox"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control82() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid1"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control83() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "PasswordListTitle"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control84() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "GridHeaderInformation"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control85() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "APIInformation"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control80(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control81()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control82()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control83()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control84()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control85()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control79() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "ListAdminActionsComboBox"
        Me.__BuildControl__control80(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control88() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ListAdminActionsComboBox2"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control89() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid1"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control90() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "PasswordListTitle"

        Return __ctrl
    End Function

End Class
End Namespace
