Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control20 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control20() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "graphStacked"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control21 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control21() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "graphStyle"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control17 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control17(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        
        Dim __ctrl4 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl4 = Me.__BuildControl__control18()
        __ctrl.Add(__ctrl4)
        
        Dim __ctrl5 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl5 = Me.__BuildControl__control19()
        __ctrl.Add(__ctrl5)
        
        Dim __ctrl3 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl3 = Me.__BuildControl__control20()
        __ctrl.Add(__ctrl3)
        
        Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl2 = Me.__BuildControl__control21()
        __ctrl.Add(__ctrl2)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control16 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control16() As Telerik.Web.UI.AjaxSetting
        Dim ajaxSetting As Telerik.Web.UI.AjaxSetting
        ajaxSetting = New Telerik.Web.UI.AjaxSetting
        
        ajaxSetting.AjaxControlID = "SaveOptionsButton"

        Me.__BuildControl__control17(ajaxSetting.UpdatedControls)
        Return ajaxSetting
    End Function
    
    '''<summary>
    '''__BuildControl__control24 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control24() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "HideFavoritePasswords"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control25 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control25() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "FavoritePasswordsColumns"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control23 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control23(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl1 = Me.__BuildControl__control24()
        __ctrl.Add(__ctrl1)
        
        Dim __ctrl0 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl0 = Me.__BuildControl__control25()
        __ctrl.Add(__ctrl0)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control22 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control22() As Telerik.Web.UI.AjaxSetting
        Dim ajaxSetting As Telerik.Web.UI.AjaxSetting
        ajaxSetting = New Telerik.Web.UI.AjaxSetting
        
        ajaxSetting.AjaxControlID = "HideFavoritePasswords"

        Me.__BuildControl__control23(ajaxSetting.UpdatedControls)
        Return ajaxSetting
    End Function
    
    '''<summary>
    '''__BuildControl__control28 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control28() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "RadGrid1"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control29 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control29() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "RadGrid2"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control30 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control30() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "RadChart1"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control27 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control27(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        
        Dim __ctrl7 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl7 = Me.__BuildControl__control28()
        __ctrl.Add(__ctrl7)
        
        Dim __ctrl6 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl6 = Me.__BuildControl__control29()
        __ctrl.Add(__ctrl6)
        
        Dim __ctrl5 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl5 = Me.__BuildControl__control30()
        __ctrl.Add(__ctrl5)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control26 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control26() As Telerik.Web.UI.AjaxSetting
        Dim ajaxSetting As Telerik.Web.UI.AjaxSetting
        ajaxSetting = New Telerik.Web.UI.AjaxSetting
        
        ajaxSetting.AjaxControlID = "RadAjaxManager1"

        Me.__BuildControl__control27(ajaxSetting.UpdatedControls)
        Return ajaxSetting
    End Function
    
    '''<summary>
    '''__BuildControl__control33 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control33() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "RadComboBox1"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control34 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control34() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "GeneratePasswordButton"

        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control32 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control32(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        
        Dim __ctrl9 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl9 = Me.__BuildControl__control33()
        __ctrl.Add(__ctrl9)
        
        Dim __ctrl8 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl8 = Me.__BuildControl__control34()
        __ctrl.Add(__ctrl8)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control31 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control31() As Telerik.Web.UI.AjaxSetting
        Dim ajaxSetting As Telerik.Web.UI.AjaxSetting
        ajaxSetting = New Telerik.Web.UI.AjaxSetting
        
        ajaxSetting.AjaxControlID = "GeneratePasswordButton"

        Me.__BuildControl__control32(ajaxSetting.UpdatedControls)
        Return ajaxSetting
    End Function
    
    '''<summary>
    '''__BuildControl__control37 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control37() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "PasswordViewedLink"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control36 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control36(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        
        Dim __ctrl10 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl10 = Me.__BuildControl__control37()
        __ctrl.Add(__ctrl10)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control35 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control35() As Telerik.Web.UI.AjaxSetting
        Dim ajaxSetting As Telerik.Web.UI.AjaxSetting
        ajaxSetting = New Telerik.Web.UI.AjaxSetting
        
        ajaxSetting.AjaxControlID = "PasswordViewedLink"

        Me.__BuildControl__control36(ajaxSetting.UpdatedControls)
        Return ajaxSetting
    End Function
    
    '''<summary>
    '''__BuildControl__control40 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control40() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "PasswordsPanel"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control41 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control41() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "FavoritesPanel"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control39 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control39(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        
        Dim __ctrl12 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl12 = Me.__BuildControl__control40()
        __ctrl.Add(__ctrl12)
        
        Dim __ctrl11 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl11 = Me.__BuildControl__control41()
        __ctrl.Add(__ctrl11)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control38 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control38() As Telerik.Web.UI.AjaxSetting
        Dim ajaxSetting As Telerik.Web.UI.AjaxSetting
        ajaxSetting = New Telerik.Web.UI.AjaxSetting
        
        ajaxSetting.AjaxControlID = "PasswordsPanel"

        Me.__BuildControl__control39(ajaxSetting.UpdatedControls)
        Return ajaxSetting
    End Function
    
    '''<summary>
    '''__BuildControl__control44 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control44() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "PasswordsPanel"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control45 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control45() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "FavoritesPanel"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control43 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control43(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        
        Dim __ctrl14 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl14 = Me.__BuildControl__control44()
        __ctrl.Add(__ctrl14)
        
        Dim __ctrl13 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl13 = Me.__BuildControl__control45()
        __ctrl.Add(__ctrl13)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control42 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control42() As Telerik.Web.UI.AjaxSetting
        Dim ajaxSetting As Telerik.Web.UI.AjaxSetting
        ajaxSetting = New Telerik.Web.UI.AjaxSetting
        
        ajaxSetting.AjaxControlID = "FavoritesPanel"

        Me.__BuildControl__control43(ajaxSetting.UpdatedControls)
        Return ajaxSetting
    End Function
    
    '''<summary>
    '''__BuildControl__control48 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control48() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "RadGrid1"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control49 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control49() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "RadGrid2"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control47 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control47(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        
        Dim __ctrl16 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl16 = Me.__BuildControl__control48()
        __ctrl.Add(__ctrl16)
        
        Dim __ctrl15 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl15 = Me.__BuildControl__control49()
        __ctrl.Add(__ctrl15)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control46 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control46() As Telerik.Web.UI.AjaxSetting
        Dim ajaxSetting As Telerik.Web.UI.AjaxSetting
        ajaxSetting = New Telerik.Web.UI.AjaxSetting
        
        ajaxSetting.AjaxControlID = "OneTimeAccessButton"

        Me.__BuildControl__control47(ajaxSetting.UpdatedControls)
        Return ajaxSetting
    End Function
    
    '''<summary>
    '''__BuildControl__control52 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control52() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "RadGrid1"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control53 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control53() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "RadGrid2"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control51 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control51(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        
        Dim __ctrl18 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl18 = Me.__BuildControl__control52()
        __ctrl.Add(__ctrl18)
        
        Dim __ctrl17 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl17 = Me.__BuildControl__control53()
        __ctrl.Add(__ctrl17)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control50 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control50() As Telerik.Web.UI.AjaxSetting
        Dim ajaxSetting As Telerik.Web.UI.AjaxSetting
        ajaxSetting = New Telerik.Web.UI.AjaxSetting
        
        ajaxSetting.AjaxControlID = "RadGrid1"

        Me.__BuildControl__control51(ajaxSetting.UpdatedControls)
        Return ajaxSetting
    End Function
    
    '''<summary>
    '''__BuildControl__control56 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control56() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "RadGrid1"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control57 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control57() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "RadGrid2"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control55 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control55(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        
        Dim __ctrl20 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl20 = Me.__BuildControl__control56()
        __ctrl.Add(__ctrl20)
        
        Dim __ctrl19 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl19 = Me.__BuildControl__control57()
        __ctrl.Add(__ctrl19)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control54 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control54() As Telerik.Web.UI.AjaxSetting
        Dim ajaxSetting As Telerik.Web.UI.AjaxSetting
        ajaxSetting = New Telerik.Web.UI.AjaxSetting
        
        ajaxSetting.AjaxControlID = "RadGrid2"

        Me.__BuildControl__control55(ajaxSetting.UpdatedControls)
        Return ajaxSetting
    End Function
    
    '''<summary>
    '''__BuildControl__control60 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control60() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "RadGrid1"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control61 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control61() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "RadGrid2"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control59 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control59(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        
        Dim __ctrl22 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl22 = Me.__BuildControl__control60()
        __ctrl.Add(__ctrl22)
        
        Dim __ctrl21 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl21 = Me.__BuildControl__control61()
        __ctrl.Add(__ctrl21)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control58 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control58() As Telerik.Web.UI.AjaxSetting
        Dim ajaxSetting As Telerik.Web.UI.AjaxSetting
        ajaxSetting = New Telerik.Web.UI.AjaxSetting
        
        ajaxSetting.AjaxControlID = "AddAuditLink"

        Me.__BuildControl__control59(ajaxSetting.UpdatedControls)
        Return ajaxSetting
    End Function
    
    '''<summary>
    '''__BuildControl__control64 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control64() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "RadGrid1"

        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control65 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control65() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "EraseButton"

        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control66 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control66() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "SearchButton"

        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control63 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control63(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        
        Dim __ctrl25 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl25 = Me.__BuildControl__control64()
        __ctrl.Add(__ctrl25)
        
        Dim __ctrl24 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl24 = Me.__BuildControl__control65()
        __ctrl.Add(__ctrl24)
        
        Dim __ctrl23 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl23 = Me.__BuildControl__control66()
        __ctrl.Add(__ctrl23)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control62 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control62() As Telerik.Web.UI.AjaxSetting
        Dim ajaxSetting As Telerik.Web.UI.AjaxSetting
        ajaxSetting = New Telerik.Web.UI.AjaxSetting
        
        ajaxSetting.AjaxControlID = "SearchButton"

        Me.__BuildControl__control63(ajaxSetting.UpdatedControls)
        Return ajaxSetting
    End Function
    
    '''<summary>
    '''__BuildControl__control69 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control69() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "PasswordsPanel"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control70 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control70() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "FavoritesPanel"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control68 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control68(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        
        Dim __ctrl27 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl27 = Me.__BuildControl__control69()
        __ctrl.Add(__ctrl27)
        
        Dim __ctrl26 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl26 = Me.__BuildControl__control70()
        __ctrl.Add(__ctrl26)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control67 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control67() As Telerik.Web.UI.AjaxSetting
        Dim ajaxSetting As Telerik.Web.UI.AjaxSetting
        ajaxSetting = New Telerik.Web.UI.AjaxSetting
        
        ajaxSetting.AjaxControlID = "multiple"

        Me.__BuildControl__control68(ajaxSetting.UpdatedControls)
        Return ajaxSetting
    End Function
    
    '''<summary>
    '''__BuildControl__control73 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control73() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "TheValue"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control74 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control74() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "hiddenPasswordField"

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control72 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control72(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        
        Dim __ctrl29 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl29 = Me.__BuildControl__control73()
        __ctrl.Add(__ctrl29)
        
        Dim __ctrl28 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl28 = Me.__BuildControl__control74()
        __ctrl.Add(__ctrl28)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control71 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control71() As Telerik.Web.UI.AjaxSetting
        Dim ajaxSetting As Telerik.Web.UI.AjaxSetting
        ajaxSetting = New Telerik.Web.UI.AjaxSetting
        
        ajaxSetting.AjaxControlID = "GetValueButton"

        Me.__BuildControl__control72(ajaxSetting.UpdatedControls)
        Return ajaxSetting
    End Function
    
    '''<summary>
    '''__BuildControl__control77 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control77() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "RadGrid1"

        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control78 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control78() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "EraseButton"

        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control79 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control79() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "RadComboBox1"

        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control76 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control76(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        
        Dim __ctrl32 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl32 = Me.__BuildControl__control77()
        __ctrl.Add(__ctrl32)
        
        Dim __ctrl31 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl31 = Me.__BuildControl__control78()
        __ctrl.Add(__ctrl31)
        
        Dim __ctrl30 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl30 = Me.__BuildControl__control79()
        __ctrl.Add(__ctrl30)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control75 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control75() As Telerik.Web.UI.AjaxSetting
        Dim ajaxSetting As Telerik.Web.UI.AjaxSetting
        ajaxSetting = New Telerik.Web.UI.AjaxSetting
        
        ajaxSetting.AjaxControlID = "RadComboBox1"

        Me.__BuildControl__control76(ajaxSetting.UpdatedControls)
        Return ajaxSetting
    End Function
    
    '''<summary>
    '''__BuildControl__control82 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control82() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "RadComboBox1"

        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control83 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control83() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "EraseButton"

        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control84 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control84() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "RadGrid1"

        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control81 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control81(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        
        Dim __ctrl35 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl35 = Me.__BuildControl__control82()
        __ctrl.Add(__ctrl35)
        
        Dim __ctrl34 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl34 = Me.__BuildControl__control83()
        __ctrl.Add(__ctrl34)
        
        Dim __ctrl33 As Telerik.Web.UI.AjaxUpdatedControl
        __ctrl33 = Me.__BuildControl__control84()
        __ctrl.Add(__ctrl33)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control80 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control80() As Telerik.Web.UI.AjaxSetting
        Dim ajaxSetting As Telerik.Web.UI.AjaxSetting
        ajaxSetting = New Telerik.Web.UI.AjaxSetting
        
        ajaxSetting.AjaxControlID = "EraseButton"

        Me.__BuildControl__control81(ajaxSetting.UpdatedControls)
        Return ajaxSetting
    End Function
    
    '''<summary>
    '''__BuildControl__control15 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control15(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
        
        Dim __ctrl2 As Telerik.Web.UI.AjaxSetting
        __ctrl2 = Me.__BuildControl__control16()
        __ctrl.Add(__ctrl2)
        
        Dim __ctrl1 As Telerik.Web.UI.AjaxSetting
        __ctrl1 = Me.__BuildControl__control22()
        __ctrl.Add(__ctrl1)
        
        Dim __ctrl0 As Telerik.Web.UI.AjaxSetting
        __ctrl0 = Me.__BuildControl__control26()
        __ctrl.Add(__ctrl0)
        
        Dim __ctrl15 As Telerik.Web.UI.AjaxSetting
        __ctrl15 = Me.__BuildControl__control31()
        __ctrl.Add(__ctrl15)
        
        Dim __ctrl3 As Telerik.Web.UI.AjaxSetting
        __ctrl3 = Me.__BuildControl__control35()
        __ctrl.Add(__ctrl3)
        
        Dim __ctrl4 As Telerik.Web.UI.AjaxSetting
        __ctrl4 = Me.__BuildControl__control38()
        __ctrl.Add(__ctrl4)
        
        Dim __ctrl5 As Telerik.Web.UI.AjaxSetting
        __ctrl5 = Me.__BuildControl__control42()
        __ctrl.Add(__ctrl5)
        
        Dim __ctrl6 As Telerik.Web.UI.AjaxSetting
        __ctrl6 = Me.__BuildControl__control46()
        __ctrl.Add(__ctrl6)
        
        Dim __ctrl7 As Telerik.Web.UI.AjaxSetting
        __ctrl7 = Me.__BuildControl__control50()
        __ctrl.Add(__ctrl7)
        
        Dim __ctrl8 As Telerik.Web.UI.AjaxSetting
        __ctrl8 = Me.__BuildControl__control54()
        __ctrl.Add(__ctrl8)
        
        Dim __ctrl9 As Telerik.Web.UI.AjaxSetting
        __ctrl9 = Me.__BuildControl__control58()
        __ctrl.Add(__ctrl9)
        
        Dim __ctrl10 As Telerik.Web.UI.AjaxSetting
        __ctrl10 = Me.__BuildControl__control62()
        __ctrl.Add(__ctrl10)
        
        Dim __ctrl11 As Telerik.Web.UI.AjaxSetting
        __ctrl11 = Me.__BuildControl__control67()
        __ctrl.Add(__ctrl11)
        
        Dim __ctrl12 As Telerik.Web.UI.AjaxSetting
        __ctrl12 = Me.__BuildControl__control71()
        __ctrl.Add(__ctrl12)
        
        Dim __ctrl13 As Telerik.Web.UI.AjaxSetting
        __ctrl13 = Me.__BuildControl__control75()
        __ctrl.Add(__ctrl13)
        
        Dim __ctrl14 As Telerik.Web.UI.AjaxSetting
        __ctrl14 = Me.__BuildControl__control80()
        __ctrl.Add(__ctrl14)
        
    End Sub
    
    '''<summary>
    '''__BuildControlRadAjaxManager1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim ctrl As Telerik.Web.UI.RadAjaxManager
        ctrl = New Telerik.Web.UI.RadAjaxManager
        Me.RadAjaxManager1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        
        ctrl.ID = "RadAjaxManager1"

        Me.__BuildControl__control15(ctrl.AjaxSettings)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23552, 5999, False})
        Return ctrl
    End Function
    
End Class
End Namespace
