Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''ShowRecentActivityGridTo control.
    '''</summary>
    Protected WithEvents ShowRecentActivityGridTo As Global.System.Web.UI.WebControls.CheckBoxList

    '''<summary>
    '''Image1 control.
    '''</summary>
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "19"
        item.Value = "19"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "21"
        item.Value = "21"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "22"
        item.Value = "22"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "23"
        item.Value = "23"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control28(ByVal items As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control29()
        items.Add(item1)
        Dim item2 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control30()
        items.Add(item2)
        Dim item3 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control31()
        items.Add(item3)
        Dim item4 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control32()
        items.Add(item4)
        Dim item5 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control33()
        items.Add(item5)
        Dim item6 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control34()
        items.Add(item6)
        Dim item7 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control35()
        items.Add(item7)
        Dim item8 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control36()
        items.Add(item8)
        Dim item9 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control37()
        items.Add(item9)
        Dim item10 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control38()
        items.Add(item10)
        Dim item11 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control39()
        items.Add(item11)
        Dim item12 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control40()
        items.Add(item12)
        Dim item13 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control41()
        items.Add(item13)
        Dim item14 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control42()
        items.Add(item14)
        Dim item15 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control43()
        items.Add(item15)
        Dim item16 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control44()
        items.Add(item16)
        Dim item17 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control45()
        items.Add(item17)
        Dim item18 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control46()
        items.Add(item18)
        Dim item19 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control47()
        items.Add(item19)
        Dim item20 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control48()
        items.Add(item20)
        Dim item21 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control49()
        items.Add(item21)
        Dim item22 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control50()
        items.Add(item22)
        Dim item23 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control51()
        items.Add(item23)
        Dim item24 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control52()
        items.Add(item24)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHourRadComboBox() As Telerik.Web.UI.RadComboBox
        Dim combo As New Telerik.Web.UI.RadComboBox()
        HourRadComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "HourRadComboBox"
        CType(combo, Telerik.Web.UI.RadDataBoundControl).Skin = "Windows7"
        Dim comboWidth As New System.Web.UI.WebControls.Unit(45.0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(combo, Telerik.Web.UI.RadDataBoundControl).Width = comboWidth
        __BuildControl__control28(combo.Items)
        Return combo
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "00"
        item.Value = "00"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "05"
        item.Value = "05"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15"
        item.Value = "15"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "25"
        item.Value = "25"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "30"
        item.Value = "30"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "35"
        item.Value = "35"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "40"
        item.Value = "40"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "45"
        item.Value = "45"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "50"
        item.Value = "50"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "55"
        item.Value = "55"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control53(ByVal items As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control54()
        items.Add(item1)
        Dim item2 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control55()
        items.Add(item2)
        Dim item3 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control56()
        items.Add(item3)
        Dim item4 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control57()
        items.Add(item4)
        Dim item5 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control58()
        items.Add(item5)
        Dim item6 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control59()
        items.Add(item6)
        Dim item7 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control60()
        items.Add(item7)
        Dim item8 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control61()
        items.Add(item8)
        Dim item9 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control62()
        items.Add(item9)
        Dim item10 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control63()
        items.Add(item10)
        Dim item11 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control64()
        items.Add(item11)
        Dim item12 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control65()
        items.Add(item12)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMinuteRadComboBox() As Telerik.Web.UI.RadComboBox
        Dim combo As New Telerik.Web.UI.RadComboBox()
        MinuteRadComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "MinuteRadComboBox"
        CType(combo, Telerik.Web.UI.RadDataBoundControl).Skin = "Windows7"
        Dim comboWidth As New System.Web.UI.WebControls.Unit(45.0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(combo, Telerik.Web.UI.RadDataBoundControl).Width = comboWidth
        __BuildControl__control53(combo.Items)
        Return combo
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "List Administrator"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Modify"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control69() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "View"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Guest"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Security Administrator"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control66(ByVal items As System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As System.Web.UI.WebControls.ListItem = __BuildControl__control67()
        items.Add(item1)
        Dim item2 As System.Web.UI.WebControls.ListItem = __BuildControl__control68()
        items.Add(item2)
        Dim item3 As System.Web.UI.WebControls.ListItem = __BuildControl__control69()
        items.Add(item3)
        Dim item4 As System.Web.UI.WebControls.ListItem = __BuildControl__control70()
        items.Add(item4)
        Dim item5 As System.Web.UI.WebControls.ListItem = __BuildControl__control71()
        items.Add(item5)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowRecentActivityGridTo() As System.Web.UI.WebControls.CheckBoxList
        Dim list As New System.Web.UI.WebControls.CheckBoxList()
        ShowRecentActivityGridTo = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ShowRecentActivityGridTo"
        list.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control66(list.Items)
        Return list
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "      Select Option..."
        item.ImageUrl = "/images/selectaction.png"
        CType(item, System.Web.UI.WebControls.WebControl).Font.Italic = True
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Navigation Tabs"
        item.IsSeparator = True
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Generator Tab"
        item.Value = "PasswordGeneratorTab"
        item.ImageUrl = "/images/plus.png"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control76() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Expiring Passwords Tab"
        item.Value = "ExpiringPasswordsTab"
        item.ImageUrl = "/images/plus.png"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Preferences Tab"
        item.Value = "PreferencesTab"
        item.ImageUrl = "/images/plus.png"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control78() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Auditing Tab"
        item.Value = "AuditingTab"
        item.ImageUrl = "/images/plus.png"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Select an Action"
        item.IsSeparator = True
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Create Shared Password Lists"
        item.Value = "SharedPasswordLists"
        item.ImageUrl = "/images/plus.png"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control81() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Create Private Password Lists"
        item.Value = "PrivatePasswordLists"
        item.ImageUrl = "/images/plus.png"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control82() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Create Password Folders"
        item.Value = "PasswordFolders"
        item.ImageUrl = "/images/passwordfolder.png"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Administer Password List Templates"
        item.Value = "AdministerTemplates"
        item.ImageUrl = "/images/passwordlisttemplates.png"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Administer Bulk Permissions"
        item.Value = "BulkPermissions"
        item.ImageUrl = "/images/bulkpermissions.png"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Request Access to Password Lists"
        item.Value = "RequestAccessPasswordLists"
        item.ImageUrl = "/images/requestaccess.png"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control86() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Request Access to Individual Passwords"
        item.Value = "RequestAccessPasswords"
        item.ImageUrl = "/images/requestaccess.png"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Toggle All Password Lists Visibility"
        item.Value = "ToggleVisibility"
        item.ImageUrl = "/images/requestaccess.png"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Drag and Drop Password Lists in Navigation Tree"
        item.Value = "DragDropPasswordLists"
        item.ImageUrl = "/images/requestaccess.png"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control72(ByVal items As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control73()
        items.Add(item1)
        Dim item2 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control74()
        items.Add(item2)
        Dim item3 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control75()
        items.Add(item3)
        Dim item4 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control76()
        items.Add(item4)
        Dim item5 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control77()
        items.Add(item5)
        Dim item6 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control78()
        items.Add(item6)
        Dim item7 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control79()
        items.Add(item7)
        Dim item8 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control80()
        items.Add(item8)
        Dim item9 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control81()
        items.Add(item9)
        Dim item10 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control82()
        items.Add(item10)
        Dim item11 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control83()
        items.Add(item11)
        Dim item12 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control84()
        items.Add(item12)
        Dim item13 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control85()
        items.Add(item13)
        Dim item14 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control86()
        items.Add(item14)
        Dim item15 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control87()
        items.Add(item15)
        Dim item16 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control88()
        items.Add(item16)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserActions1() As Telerik.Web.UI.RadComboBox
        Dim combo As New Telerik.Web.UI.RadComboBox()
        UserActions1 = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "UserActions1"
        CType(combo, Telerik.Web.UI.RadDataBoundControl).Skin = "Windows7"
        Dim comboWidth As New System.Web.UI.WebControls.Unit(310.0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(combo, Telerik.Web.UI.RadDataBoundControl).Width = comboWidth
        combo.AutoPostBack = True
        combo.OnClientSelectedIndexChanged = "onSelectedIndexChanged"
        combo.OnClientLoad = "showFirstItemImage"
        CType(combo, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        __BuildControl__control72(combo.Items)
        Return combo
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage1() As System.Web.UI.WebControls.Image
        Dim img As New System.Web.UI.WebControls.Image()
        Image1 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image1"
        img.ImageUrl = "~/images/comment.png"
        img.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsMiddle
        img.ToolTip = "For example, Password01 would be a bad password as the word 'password' is deemed to be bad"
        Return img
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control90() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control89(ByVal items As System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As System.Web.UI.WebControls.ListItem = __BuildControl__control90()
        items.Add(item1)
        Dim item2 As System.Web.UI.WebControls.ListItem = __BuildControl__control91()
        items.Add(item2)
    End Sub
End Class
End Namespace
