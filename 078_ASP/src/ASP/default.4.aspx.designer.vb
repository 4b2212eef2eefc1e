Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode()>
    Private Function __BuildControlNewPasswordListPermissions() As RadioButtonList
        Dim result As RadioButtonList
        Dim ctrl As New RadioButtonList()
        NewPasswordListPermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NewPasswordListPermissions"
        ctrl.RepeatDirection = WebControls.RepeatDirection.Horizontal
        __BuildControl__control268(ctrl.Items)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildAutoListAdminAccessNoAccessItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Do Not Provide Admin Access"
        item.ImageUrl = "~/images/vote_no.png"
        item.Value = "0"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildAutoListAdminAccessAllAdminsItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Security Administrators"
        item.ImageUrl = "~/images/vote_yes.png"
        item.Value = "1"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildAutoListAdminAccessSeparatorItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.IsSeparator = True
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildAutoListAdminAccessUserAccountsItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "User Accounts"
        item.ImageUrl = "~/images/group.png"
        item.Value = "UA"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildAutoListAdminAccessSecurityAdministratorsItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Security Administrators"
        item.ImageUrl = "~/images/securityadministrators.png"
        item.Value = "SA"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildAutoListAdminAccessSecurityGroupsItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Security Groups"
        item.ImageUrl = "~/images/securitygroups.png"
        item.Value = "SG"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildAutoListAdminAccessPasswordListsItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Lists"
        item.ImageUrl = "~/images/sharedlistreporting.gif"
        item.Value = "PL"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildAutoListAdminAccessReportingItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reporting"
        item.ImageUrl = "~/images/report.png"
        item.Value = "R"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildAutoListAdminAccessExportAllPasswordsItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Export All Passwords"
        item.ImageUrl = "~/images/export.png"
        item.Value = "EP"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildAutoListAdminAccessAuditingItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Auditing"
        item.ImageUrl = "~/images/tree_auditing.png"
        item.Value = "A"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildAutoListAdminAccessEmailTemplatesItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Email Templates"
        item.ImageUrl = "~/images/email.png"
        item.Value = "ET"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildAutoListAdminAccessPasswordStrengthPolicyItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Strength Policy"
        item.ImageUrl = "~/images/passwordstrength.png"
        item.Value = "PS"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildAutoListAdminAccessBadPasswordsItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Bad Passwords"
        item.ImageUrl = "~/images/badpasswords.png"
        item.Value = "BP"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildAutoListAdminAccessPasswordGeneratorItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Generator"
        item.ImageUrl = "~/images/passwordgenerator.png"
        item.Value = "PG"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildAutoListAdminAccessActiveDirectoryDomainsItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Active Directory Domains"
        item.ImageUrl = "~/images/useracceptance.gif"
        item.Value = "AD"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildAutoListAdminAccessSystemSettingsItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "System Settings"
        item.ImageUrl = "~/images/systemsettings.png"
        item.Value = "SS"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildAutoListAdminAccessEmergencyAccessItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Emergency Access"
        item.ImageUrl = "~/images/tab_accesspermissions.png"
        item.Value = "EA"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildAutoListAdminAccessLicensingItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Licensing"
        item.ImageUrl = "~/images/license.gif"
        item.Value = "L"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub BuildAutoListAdminAccessItems(ByVal items As RadComboBoxItemCollection)
        Dim noAccessItem As RadComboBoxItem = BuildAutoListAdminAccessNoAccessItem()
        items.Add(noAccessItem)
        Dim allAdminsItem As RadComboBoxItem = BuildAutoListAdminAccessAllAdminsItem()
        items.Add(allAdminsItem)
        Dim separatorItem As RadComboBoxItem = BuildAutoListAdminAccessSeparatorItem()
        items.Add(separatorItem)
        Dim userAccountsItem As RadComboBoxItem = BuildAutoListAdminAccessUserAccountsItem()
        items.Add(userAccountsItem)
        Dim securityAdministratorsItem As RadComboBoxItem = BuildAutoListAdminAccessSecurityAdministratorsItem()
        items.Add(securityAdministratorsItem)
        Dim securityGroupsItem As RadComboBoxItem = BuildAutoListAdminAccessSecurityGroupsItem()
        items.Add(securityGroupsItem)
        Dim passwordListsItem As RadComboBoxItem = BuildAutoListAdminAccessPasswordListsItem()
        items.Add(passwordListsItem)
        Dim reportingItem As RadComboBoxItem = BuildAutoListAdminAccessReportingItem()
        items.Add(reportingItem)
        Dim exportAllPasswordsItem As RadComboBoxItem = BuildAutoListAdminAccessExportAllPasswordsItem()
        items.Add(exportAllPasswordsItem)
        Dim auditingItem As RadComboBoxItem = BuildAutoListAdminAccessAuditingItem()
        items.Add(auditingItem)
        Dim emailTemplatesItem As RadComboBoxItem = BuildAutoListAdminAccessEmailTemplatesItem()
        items.Add(emailTemplatesItem)
        Dim passwordStrengthPolicyItem As RadComboBoxItem = BuildAutoListAdminAccessPasswordStrengthPolicyItem()
        items.Add(passwordStrengthPolicyItem)
        Dim badPasswordsItem As RadComboBoxItem = BuildAutoListAdminAccessBadPasswordsItem()
        items.Add(badPasswordsItem)
        Dim passwordGeneratorItem As RadComboBoxItem = BuildAutoListAdminAccessPasswordGeneratorItem()
        items.Add(passwordGeneratorItem)
        Dim activeDirectoryDomainsItem As RadComboBoxItem = BuildAutoListAdminAccessActiveDirectoryDomainsItem()
        items.Add(activeDirectoryDomainsItem)
        Dim systemSettingsItem As RadComboBoxItem = BuildAutoListAdminAccessSystemSettingsItem()
        items.Add(systemSettingsItem)
        Dim emergencyAccessItem As RadComboBoxItem = BuildAutoListAdminAccessEmergencyAccessItem()
        items.Add(emergencyAccessItem)
        Dim licensingItem As RadComboBoxItem = BuildAutoListAdminAccessLicensingItem()
        items.Add(licensingItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAutoListAdminAccess() As RadComboBox
        Dim result As RadComboBox
        Dim ctrl As New RadComboBox()
        AutoListAdminAccess = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AutoListAdminAccess"
        ctrl.Skin = "Windows7"
        ctrl.Width = New Unit(225.0R, UnitType.Pixel)
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        BuildAutoListAdminAccessItems(ctrl.Items)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordListOptionsPage() As RadPageView
        Dim result As RadPageView
        Dim ctrl As New RadPageView()
        PasswordListOptionsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordListOptionsPage"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24339, 320, True))
        Dim exportPrivatePasswordLists As RadioButtonList = __BuildControlExportPrivatePasswordLists()
        parser.AddParsedSubObject(exportPrivatePasswordLists)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Select which Code Page to use when Importing or Exporting data:</strong>&nbsp;" & vbCrLf & "                        <br />" & vbCrLf & "                        "))
        Dim codePageCombo As RadComboBox = __BuildControlCodePage()
        parser.AddParsedSubObject(codePageCombo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>Modify permissions for Password Lists can:</strong>&nbsp;" & vbCrLf & "                        "))
        Dim modifyPermissionList As CheckBoxList = __BuildControlModifyPermission()
        parser.AddParsedSubObject(modifyPermissionList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to create password records when they only have Guest permissions to the Password List:</strong>&nbsp;"))
        Dim guestCreateImage As WebControls.Image = __BuildControlImage5()
        parser.AddParsedSubObject(guestCreateImage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                        "))
        Dim guestCanCreatePasswordsList As RadioButtonList = __BuildControlGuestCanCreatePasswords()
        parser.AddParsedSubObject(guestCanCreatePasswordsList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to copy/move/link passwords to Password Lists which they have View access to:</strong>&nbsp;"))
        Dim copyMoveImage As WebControls.Image = __BuildControlImage8()
        parser.AddParsedSubObject(copyMoveImage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                        "))
        Dim copyMoveForViewAccessList As RadioButtonList = __BuildControlCopyMoveForViewAccess()
        parser.AddParsedSubObject(copyMoveForViewAccessList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24659, 332, True))
        Dim copyMoveViewAllListsList As RadioButtonList = __BuildControlCopyMoveViewAllLists()
        parser.AddParsedSubObject(copyMoveViewAllListsList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When searching for users in order to grant them access to Password Lists, only show users who are in the same Security Groups as the person granting the access:</strong>&nbsp;"))
        Dim userSearchImage As WebControls.Image = __BuildControlImage4()
        parser.AddParsedSubObject(userSearchImage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                        "))
        Dim restrictUserSearchList As RadioButtonList = __BuildControlRestrictUserSearchToCommonGroups()
        parser.AddParsedSubObject(restrictUserSearchList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When a new Password List is created, apply the following permission to the user who created the list:</strong>&nbsp;"))
        Dim newListPermissionsImage As WebControls.Image = __BuildControlImage6()
        parser.AddParsedSubObject(newListPermissionsImage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                        "))
        Dim newPasswordListPermissionsList As RadioButtonList = __BuildControlNewPasswordListPermissions()
        parser.AddParsedSubObject(newPasswordListPermissionsList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24991, 284, True))
        Dim autoListAdminAccessCombo As RadComboBox = __BuildControlAutoListAdminAccess()
        parser.AddParsedSubObject(autoListAdminAccessCombo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </div>" & vbCrLf & vbCrLf & "                "))
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage7() As WebControls.Image
        Dim result As WebControls.Image
        Dim ctrl As New WebControls.Image()
        Image7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image7"
        ctrl.ImageUrl = "~/images/comment.png"
        ctrl.ImageAlign = WebControls.ImageAlign.AbsMiddle
        ctrl.ToolTip = "This includes deleting and restoring password records, but excludes the option to unlink them.<br>Deleting an entire Password List will not delete linked Passwords in other Password Lists as well."
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildSyncLinkedPasswordDeleteStatusYesItem() As WebControls.ListItem
        Dim result As WebControls.ListItem
        Dim item As New WebControls.ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildSyncLinkedPasswordDeleteStatusNoItem() As WebControls.ListItem
        Dim result As WebControls.ListItem
        Dim item As New WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub BuildSyncLinkedPasswordDeleteStatusItems(ByVal items As WebControls.ListItemCollection)
        Dim yesItem As WebControls.ListItem = BuildSyncLinkedPasswordDeleteStatusYesItem()
        items.Add(yesItem)
        Dim noItem As WebControls.ListItem = BuildSyncLinkedPasswordDeleteStatusNoItem()
        items.Add(noItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlSyncLinkedPasswordDeleteStatus() As RadioButtonList
        Dim result As RadioButtonList
        Dim ctrl As New RadioButtonList()
        SyncLinkedPasswordDeleteStatus = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SyncLinkedPasswordDeleteStatus"
        ctrl.RepeatDirection = WebControls.RepeatDirection.Horizontal
        BuildSyncLinkedPasswordDeleteStatusItems(ctrl.Items)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildBadPasswordStrengthAllowItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Allow Bad Passwords"
        item.Value = "5"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildBadPasswordStrengthVeryPoorItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Very Poor"
        item.Value = "0"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildBadPasswordStrengthWeakItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Weak"
        item.Value = "1"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildBadPasswordStrengthAverageItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Average"
        item.Value = "2"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildBadPasswordStrengthStrongItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Strong"
        item.Value = "3"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildBadPasswordStrengthExcellentItem() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Excellent"
        item.Value = "4"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub BuildBadPasswordStrengthIndicatorItems(ByVal items As RadComboBoxItemCollection)
        Dim allowItem As RadComboBoxItem = BuildBadPasswordStrengthAllowItem()
        items.Add(allowItem)
        Dim veryPoorItem As RadComboBoxItem = BuildBadPasswordStrengthVeryPoorItem()
        items.Add(veryPoorItem)
        Dim weakItem As RadComboBoxItem = BuildBadPasswordStrengthWeakItem()
        items.Add(weakItem)
        Dim averageItem As RadComboBoxItem = BuildBadPasswordStrengthAverageItem()
        items.Add(averageItem)
        Dim strongItem As RadComboBoxItem = BuildBadPasswordStrengthStrongItem()
        items.Add(strongItem)
        Dim excellentItem As RadComboBoxItem = BuildBadPasswordStrengthExcellentItem()
        items.Add(excellentItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlBadPasswordStrengthIndicator() As RadComboBox
        Dim result As RadComboBox
        Dim ctrl As New RadComboBox()
        BadPasswordStrengthIndicator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BadPasswordStrengthIndicator"
        ctrl.Skin = "Windows7"
        ctrl.Width = New Unit(225.0R, UnitType.Pixel)
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        BuildBadPasswordStrengthIndicatorItems(ctrl.Items)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage3() As WebControls.Image
        Dim result As WebControls.Image
        Dim ctrl As New WebControls.Image()
        Image3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image3"
        ctrl.ImageUrl = "~/images/comment.png"
        ctrl.ImageAlign = WebControls.ImageAlign.AbsMiddle
        ctrl.ToolTip = "In Chrome and Firefox, a button will be presented to the user to manually clear the clipboard"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAutoClearClipboard() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        AutoClearClipboard = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AutoClearClipboard"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(150.0R, UnitType.Pixel)
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 7px;")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordMaskingLength() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        PasswordMaskingLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordMaskingLength"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(150.0R, UnitType.Pixel)
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 7px;")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildHidePasswordsSetTimeItem() As WebControls.ListItem
        Dim result As WebControls.ListItem
        Dim item As New WebControls.ListItem()
        item.Value = "T"
        item.Selected = True
        item.Text = "Set Time"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildHidePasswordsComplexityItem() As WebControls.ListItem
        Dim result As WebControls.ListItem
        Dim item As New WebControls.ListItem()
        item.Value = "C"
        item.Text = "Password Complexity"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildHidePasswordsLengthItem() As WebControls.ListItem
        Dim result As WebControls.ListItem
        Dim item As New WebControls.ListItem()
        item.Value = "L"
        item.Text = "Password Length"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub BuildHidePasswordsRadioButtonItems(ByVal items As WebControls.ListItemCollection)
        Dim setTimeItem As WebControls.ListItem = BuildHidePasswordsSetTimeItem()
        items.Add(setTimeItem)
        Dim complexityItem As WebControls.ListItem = BuildHidePasswordsComplexityItem()
        items.Add(complexityItem)
        Dim lengthItem As WebControls.ListItem = BuildHidePasswordsLengthItem()
        items.Add(lengthItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHidePasswordsRadioButton() As RadioButtonList
        Dim result As RadioButtonList
        Dim ctrl As New RadioButtonList()
        HidePasswordsRadioButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HidePasswordsRadioButton"
        ctrl.RepeatDirection = WebControls.RepeatDirection.Horizontal
        CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "showHidePasswordsOptions();")
        BuildHidePasswordsRadioButtonItems(ctrl.Items)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAutoHidePasswords() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        AutoHidePasswords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AutoHidePasswords"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(150.0R, UnitType.Pixel)
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 7px;")
        result = ctrl
        Return result
    End Function
End Class
End Namespace
