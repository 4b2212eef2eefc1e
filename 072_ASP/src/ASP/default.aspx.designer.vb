Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control58 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control58() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "PasswordsPanel"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control59 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control59() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "FavoritesPanel"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control57 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control57(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control58
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control59
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControl__control56 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control56() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting

        ctrl.AjaxControlID = "multiple"
        Me.__BuildControl__control57(ctrl.UpdatedControls)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control62 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control62() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "TheValue"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control63 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control63() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "hiddenPasswordField"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control61 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control61(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control62
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control63
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControl__control60 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control60() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting

        ctrl.AjaxControlID = "GetValueButton"
        Me.__BuildControl__control61(ctrl.UpdatedControls)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control66 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control66() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "RadGrid1"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control67 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control67() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "EraseButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control68 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control68() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "RadComboBox1"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control65 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control65(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control66
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control67
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control68
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControl__control64 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control64() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting

        ctrl.AjaxControlID = "RadComboBox1"
        Me.__BuildControl__control65(ctrl.UpdatedControls)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control71 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control71() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "RadComboBox1"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control72 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control72() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "EraseButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control73 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control73() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "RadGrid1"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control70 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control70(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control71
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control72
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control73
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControl__control69 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control69() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting

        ctrl.AjaxControlID = "EraseButton"
        Me.__BuildControl__control70(ctrl.UpdatedControls)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control5(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting

        ctrl = Me.__BuildControl__control6
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control9
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control13
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control18
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control22
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control26
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control30
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control34
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control38
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control42
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control46
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control51
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control56
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control60
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control64
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control69
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''RadAjaxManager1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxManager
        ctrl = New Global.Telerik.Web.UI.RadAjaxManager
        Me.RadAjaxManager1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"
        Me.__BuildControl__control5(ctrl.AjaxSettings)

        Return ctrl
    End Function

    '''<summary>
    '''RadComboBox1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadComboBox1() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.RadComboBox1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadComboBox1"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(360.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        ctrl.Skin = "Windows7"
        ctrl.AutoPostBack = True
        ctrl.ShowDropDownOnTextboxClick = False
        ctrl.OpenDropDownOnLoad = False
        ctrl.ShowToggleImage = False
        ctrl.ShowWhileLoading = False
        ctrl.TabIndex = CType(0, Short)

        Return ctrl
    End Function

    '''<summary>
    '''SearchButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSearchButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton
        ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.SearchButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SearchButton"
        ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "~/images/search.gif"
        ctrl.ToolTip = "Click to search for one or more Passwords"
        ctrl.CssClass = "searchButton"

        Return ctrl
    End Function

    '''<summary>
    '''GeneratePasswordButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGeneratePasswordButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton
        ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.GeneratePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GeneratePasswordButton"
        ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "~/images/generatepassword_embedded.png"
        ctrl.ToolTip = "Click to generate a Random Password"
        ctrl.Attributes("style") = "margin-top: 2px; position: absolute; margin-left: -40px !important;"

        Return ctrl
    End Function

    '''<summary>
    '''EraseButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlEraseButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton
        ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.EraseButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EraseButton"
        ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "~/images/clear.png"
        ctrl.ToolTip = "Click to clear the search textbox"
        ctrl.Attributes("style") = "margin-top: 3px; position: absolute; margin-left: -60px !important;"

        Return ctrl
    End Function

    '''<summary>
    '''ScreenOptionsButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlScreenOptionsButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton
        ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.ScreenOptionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ScreenOptionsButton"
        ctrl.ImageUrl = "~/images/screenoptions.png"
        ctrl.ToolTip = "Click to show screen options"
        ctrl.OnClientClick = "showHideScreenOptions(); return false;"
        ctrl.Attributes("onmouseover") = "screenOptionsMouseOver(); return true;"
        ctrl.Attributes("onmouseout") = "screenOptionsMouseOut(); return true;"

        Return ctrl
    End Function

    '''<summary>
    '''FolderOptionsButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlFolderOptionsButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton
        ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.FolderOptionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "FolderOptionsButton"
        ctrl.ImageUrl = "~/images/folderoptions.png"
        ctrl.ToolTip = "Click to edit details for the Password Folder"
        ctrl.Attributes("style") = "padding-left: 3px;"

        Return ctrl
    End Function

    '''<summary>
    '''ImageButton1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlImageButton1() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton
        ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.ImageButton1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ImageButton1"
        ctrl.ImageUrl = "~/images/helpbutton.png"
        ctrl.ToolTip = "Click to show help for this screen"
        ctrl.OnClientClick = "top.openMyRadWindow('/help/passwords/shared/default.aspx', '850', '550'); return false;"
        ctrl.Attributes("style") = "padding-left: 3px;"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control75 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control75() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab
        ctrl = New Global.Telerik.Web.UI.RadTab
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Search Results"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control76 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control76() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab
        ctrl = New Global.Telerik.Web.UI.RadTab
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Favorite Passwords"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control77 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control77() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab
        ctrl = New Global.Telerik.Web.UI.RadTab
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Number Of Records"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control78 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control78() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab
        ctrl = New Global.Telerik.Web.UI.RadTab
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Pager Style"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control79 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control79() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab
        ctrl = New Global.Telerik.Web.UI.RadTab
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Statistics"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control74 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control74(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim ctrl As Global.Telerik.Web.UI.RadTab

        ctrl = Me.__BuildControl__control75
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control76
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control77
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control78
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control79
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''RadTabStrip1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadTabStrip1() As Global.Telerik.Web.UI.RadTabStrip
        Dim ctrl As Global.Telerik.Web.UI.RadTabStrip
        ctrl = New Global.Telerik.Web.UI.RadTabStrip
        Me.RadTabStrip1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStrip1"
        ctrl.Orientation = Global.Telerik.Web.UI.TabStripOrientation.HorizontalTop
        ctrl.SelectedIndex = 0
        ctrl.MultiPageID = "RadMultiPage1"
        ctrl.Skin = "Windows7"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(680.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control74(ctrl.Tabs)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control81 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control81() As Global.Telerik.Web.UI.RadListBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadListBoxItem
        ctrl = New Global.Telerik.Web.UI.RadListBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Title"
        ctrl.Value = "Title"
        ctrl.Enabled = False
        ctrl.Checked = True

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control82 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control82() As Global.Telerik.Web.UI.RadListBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadListBoxItem
        ctrl = New Global.Telerik.Web.UI.RadListBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "User Name"
        ctrl.Value = "UserName"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control83 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control83() As Global.Telerik.Web.UI.RadListBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadListBoxItem
        ctrl = New Global.Telerik.Web.UI.RadListBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Description"
        ctrl.Value = "Description"
        ctrl.Checked = True

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control84 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control84() As Global.Telerik.Web.UI.RadListBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadListBoxItem
        ctrl = New Global.Telerik.Web.UI.RadListBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Generic Field 1"
        ctrl.Value = "GenericField1"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control85 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control85() As Global.Telerik.Web.UI.RadListBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadListBoxItem
        ctrl = New Global.Telerik.Web.UI.RadListBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Generic Field 2"
        ctrl.Value = "GenericField2"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control86 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control86() As Global.Telerik.Web.UI.RadListBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadListBoxItem
        ctrl = New Global.Telerik.Web.UI.RadListBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Generic Field 3"
        ctrl.Value = "GenericField3"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control87 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control87() As Global.Telerik.Web.UI.RadListBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadListBoxItem
        ctrl = New Global.Telerik.Web.UI.RadListBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Account Type"
        ctrl.Value = "AccountType"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control88 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control88() As Global.Telerik.Web.UI.RadListBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadListBoxItem
        ctrl = New Global.Telerik.Web.UI.RadListBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "URL"
        ctrl.Value = "URL"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control89 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control89() As Global.Telerik.Web.UI.RadListBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadListBoxItem
        ctrl = New Global.Telerik.Web.UI.RadListBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password"
        ctrl.Value = "Password"
        ctrl.Checked = True

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control90 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control90() As Global.Telerik.Web.UI.RadListBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadListBoxItem
        ctrl = New Global.Telerik.Web.UI.RadListBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Strength"
        ctrl.Value = "PasswordStrength"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control91 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control91() As Global.Telerik.Web.UI.RadListBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadListBoxItem
        ctrl = New Global.Telerik.Web.UI.RadListBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Expiry Date"
        ctrl.Value = "ExpiryDate"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control80 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control80(ByVal __ctrl As Global.Telerik.Web.UI.RadListBoxItemCollection)
        Dim ctrl As Global.Telerik.Web.UI.RadListBoxItem

        ctrl = Me.__BuildControl__control81
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control82
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control83
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control84
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control85
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control86
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control87
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control88
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control89
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control90
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control91
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''SearchResultsColumns control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSearchResultsColumns() As Global.Telerik.Web.UI.RadListBox
        Dim ctrl As Global.Telerik.Web.UI.RadListBox
        ctrl = New Global.Telerik.Web.UI.RadListBox
        Me.SearchResultsColumns = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SearchResultsColumns"
        ctrl.CheckBoxes = True
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(250.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(200.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Skin = "Windows7"
        ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control80(ctrl.Items)

        Return ctrl
    End Function

    '''<summary>
    '''RadPageView1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadPageView1() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView
        ctrl = New Global.Telerik.Web.UI.RadPageView
        Me.RadPageView1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadPageView1"

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42081, 549, True))

        Dim __listBox As Global.Telerik.Web.UI.RadListBox
        __listBox = Me.__BuildControlSearchResultsColumns
        parser.AddParsedSubObject(__listBox)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42630, 1031, True))

        Return ctrl
    End Function


End Class
End Namespace
