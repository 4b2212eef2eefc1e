Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''SearchButton control.
    '''</summary>
    Protected WithEvents SearchButton As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''GeneratePasswordButton control.
    '''</summary>
    Protected WithEvents GeneratePasswordButton As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''EraseButton control.
    '''</summary>
    Protected WithEvents EraseButton As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''ScreenOptionsButton control.
    '''</summary>
    Protected WithEvents ScreenOptionsButton As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''ImageButton1 control.
    '''</summary>
    Protected WithEvents ImageButton1 As Global.System.Web.UI.WebControls.ImageButton

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control53(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim control1 As AjaxUpdatedControl = __BuildControl__control54()
        ctrl.Add(control1)
        Dim control2 As AjaxUpdatedControl = __BuildControl__control55()
        ctrl.Add(control2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "PasswordViewedLink"
        __BuildControl__control53(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadGrid1"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control57(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim control1 As AjaxUpdatedControl = __BuildControl__control58()
        ctrl.Add(control1)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "ExportButton"
        __BuildControl__control57(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadGrid1"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control60(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim control1 As AjaxUpdatedControl = __BuildControl__control61()
        ctrl.Add(control1)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "ExportHistoryButton"
        __BuildControl__control60(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadGrid1"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control63(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim control1 As AjaxUpdatedControl = __BuildControl__control64()
        ctrl.Add(control1)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "OneTimeAccessButton"
        __BuildControl__control63(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadGrid1"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control66(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim control1 As AjaxUpdatedControl = __BuildControl__control67()
        ctrl.Add(control1)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "ExportPermissionsButton"
        __BuildControl__control66(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadGrid1"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control69(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim control1 As AjaxUpdatedControl = __BuildControl__control70()
        ctrl.Add(control1)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "ExportPasswordStrengthButton"
        __BuildControl__control69(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "ListAdminActionsComboBox"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control72(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim control1 As AjaxUpdatedControl = __BuildControl__control73()
        ctrl.Add(control1)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "ListAdminActionsComboBox"
        __BuildControl__control72(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control76() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "ListAdminActionsComboBox2"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control75(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim control1 As AjaxUpdatedControl = __BuildControl__control76()
        ctrl.Add(control1)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "ListAdminActionsComboBox2"
        __BuildControl__control75(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadGrid1"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PasswordsRecords"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control78(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim control1 As AjaxUpdatedControl = __BuildControl__control79()
        ctrl.Add(control1)
        Dim control2 As AjaxUpdatedControl = __BuildControl__control80()
        ctrl.Add(control2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GridActionsComboBox"
        __BuildControl__control78(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadGrid1"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PasswordsRecords"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control82(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim control1 As AjaxUpdatedControl = __BuildControl__control83()
        ctrl.Add(control1)
        Dim control2 As AjaxUpdatedControl = __BuildControl__control84()
        ctrl.Add(control2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control81() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GridActionsComboBox2"
        __BuildControl__control82(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RecentActivityPanel"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RecentActivityRecords"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control86(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim control1 As AjaxUpdatedControl = __BuildControl__control87()
        ctrl.Add(control1)
        Dim control2 As AjaxUpdatedControl = __BuildControl__control88()
        ctrl.Add(control2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GridActionsComboBox3"
        __BuildControl__control86(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "MainPanel"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control90(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim control1 As AjaxUpdatedControl = __BuildControl__control91()
        ctrl.Add(control1)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "multiple"
        __BuildControl__control90(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control94() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "SearchButton"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control95() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "EraseButton"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control96() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadGrid1"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control93(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim control1 As AjaxUpdatedControl = __BuildControl__control94()
        ctrl.Add(control1)
        Dim control2 As AjaxUpdatedControl = __BuildControl__control95()
        ctrl.Add(control2)
        Dim control3 As AjaxUpdatedControl = __BuildControl__control96()
        ctrl.Add(control3)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "SearchButton"
        __BuildControl__control93(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control99() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadComboBox1"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control100() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "EraseButton"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control101() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadGrid1"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control98(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim control1 As AjaxUpdatedControl = __BuildControl__control99()
        ctrl.Add(control1)
        Dim control2 As AjaxUpdatedControl = __BuildControl__control100()
        ctrl.Add(control2)
        Dim control3 As AjaxUpdatedControl = __BuildControl__control101()
        ctrl.Add(control3)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control97() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RadComboBox1"
        __BuildControl__control98(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control104() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadComboBox1"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control105() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "EraseButton"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control106() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadGrid1"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control103(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim control1 As AjaxUpdatedControl = __BuildControl__control104()
        ctrl.Add(control1)
        Dim control2 As AjaxUpdatedControl = __BuildControl__control105()
        ctrl.Add(control2)
        Dim control3 As AjaxUpdatedControl = __BuildControl__control106()
        ctrl.Add(control3)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control102() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "EraseButton"
        __BuildControl__control103(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control7(ByVal ctrl As AjaxSettingsCollection)
        Dim setting1 As AjaxSetting = __BuildControl__control8()
        ctrl.Add(setting1)
        Dim setting2 As AjaxSetting = __BuildControl__control12()
        ctrl.Add(setting2)
        Dim setting3 As AjaxSetting = __BuildControl__control17()
        ctrl.Add(setting3)
        Dim setting4 As AjaxSetting = __BuildControl__control20()
        ctrl.Add(setting4)
        Dim setting5 As AjaxSetting = __BuildControl__control23()
        ctrl.Add(setting5)
        Dim setting6 As AjaxSetting = __BuildControl__control26()
        ctrl.Add(setting6)
        Dim setting7 As AjaxSetting = __BuildControl__control30()
        ctrl.Add(setting7)
        Dim setting8 As AjaxSetting = __BuildControl__control33()
        ctrl.Add(setting8)
        Dim setting9 As AjaxSetting = __BuildControl__control38()
        ctrl.Add(setting9)
        Dim setting10 As AjaxSetting = __BuildControl__control41()
        ctrl.Add(setting10)
        Dim setting11 As AjaxSetting = __BuildControl__control45()
        ctrl.Add(setting11)
        Dim setting12 As AjaxSetting = __BuildControl__control49()
        ctrl.Add(setting12)
        Dim setting13 As AjaxSetting = __BuildControl__control52()
        ctrl.Add(setting13)
        Dim setting14 As AjaxSetting = __BuildControl__control56()
        ctrl.Add(setting14)
        Dim setting15 As AjaxSetting = __BuildControl__control59()
        ctrl.Add(setting15)
        Dim setting16 As AjaxSetting = __BuildControl__control62()
        ctrl.Add(setting16)
        Dim setting17 As AjaxSetting = __BuildControl__control65()
        ctrl.Add(setting17)
        Dim setting18 As AjaxSetting = __BuildControl__control68()
        ctrl.Add(setting18)
        Dim setting19 As AjaxSetting = __BuildControl__control71()
        ctrl.Add(setting19)
        Dim setting20 As AjaxSetting = __BuildControl__control74()
        ctrl.Add(setting20)
        Dim setting21 As AjaxSetting = __BuildControl__control77()
        ctrl.Add(setting21)
        Dim setting22 As AjaxSetting = __BuildControl__control81()
        ctrl.Add(setting22)
        Dim setting23 As AjaxSetting = __BuildControl__control85()
        ctrl.Add(setting23)
        Dim setting24 As AjaxSetting = __BuildControl__control89()
        ctrl.Add(setting24)
        Dim setting25 As AjaxSetting = __BuildControl__control92()
        ctrl.Add(setting25)
        Dim setting26 As AjaxSetting = __BuildControl__control97()
        ctrl.Add(setting26)
        Dim setting27 As AjaxSetting = __BuildControl__control102()
        ctrl.Add(setting27)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
        Dim manager As New RadAjaxManager()
        RadAjaxManager1 = manager
        manager.ApplyStyleSheetSkin(Me)
        manager.ID = "RadAjaxManager1"
        __BuildControl__control6(manager.ClientEvents)
        __BuildControl__control7(manager.AjaxSettings)
        Return manager
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadComboBox1() As RadComboBox
        Dim comboBox As New RadComboBox()
        RadComboBox1 = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "RadComboBox1"
        comboBox.Width = New Unit(360.0R, UnitType.Pixel)
        comboBox.Filter = RadComboBoxFilter.Contains
        comboBox.Skin = "Windows7"
        comboBox.AutoPostBack = True
        comboBox.ShowDropDownOnTextboxClick = False
        comboBox.OpenDropDownOnLoad = False
        comboBox.ShowToggleImage = False
        comboBox.ShowWhileLoading = False
        comboBox.TabIndex = 0S
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSearchButton() As ImageButton
        Dim button As New ImageButton()
        SearchButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SearchButton"
        button.BorderStyle = BorderStyle.None
        button.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        button.ImageUrl = "~/images/search.gif"
        button.ToolTip = "Click to search for one or more Passwords"
        button.CssClass = "searchButton"
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGeneratePasswordButton() As ImageButton
        Dim button As New ImageButton()
        GeneratePasswordButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "GeneratePasswordButton"
        button.BorderStyle = BorderStyle.None
        button.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        button.ImageUrl = "~/images/generatepassword_embedded.png"
        button.ToolTip = "Click to generate a Random Password"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "margin-top: 2px; position: absolute; margin-left: -40px !important;")
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlEraseButton() As ImageButton
        Dim button As New ImageButton()
        EraseButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "EraseButton"
        button.BorderStyle = BorderStyle.None
        button.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        button.ImageUrl = "~/images/clear.png"
        button.ToolTip = "Click to clear the search textbox"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "margin-top: 3px; position: absolute; margin-left: -60px !important;")
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlScreenOptionsButton() As ImageButton
        Dim button As New ImageButton()
        ScreenOptionsButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ScreenOptionsButton"
        button.ImageUrl = "~/images/screenoptions.png"
        button.ToolTip = "Click to show screen options"
        button.OnClientClick = "showHideScreenOptions(); return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("onmouseover", "screenOptionsMouseOver(); return true;")
        DirectCast(button, IAttributeAccessor).SetAttribute("onmouseout", "screenOptionsMouseOut(); return true;")
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImageButton1() As ImageButton
        Dim button As New ImageButton()
        ImageButton1 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ImageButton1"
        button.ImageUrl = "~/images/helpbutton.png"
        button.ToolTip = "Click to show help for this screen"
        button.OnClientClick = "top.openMyRadWindow('/help/passwords/shared/viewpasswords.aspx', '850', '550'); return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "padding-left: 3px;")
        Return button
    End Function
End Class
End Namespace
