Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''UseRegExMatchingBadPasswords control.
    '''</summary>
    Protected WithEvents UseRegExMatchingBadPasswords As Global.System.Web.UI.WebControls.RadioButtonList

    '''<summary>
    '''PurgeAuditImage control.
    '''</summary>
    Protected WithEvents PurgeAuditImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''AllowAuditPurging control.
    '''</summary>
    Protected WithEvents AllowAuditPurging As Global.System.Web.UI.WebControls.RadioButtonList

    '''<summary>
    '''HideFieldsRequestAccess control.
    '''</summary>
    Protected WithEvents HideFieldsRequestAccess As Global.System.Web.UI.WebControls.CheckBoxList

    '''<summary>
    '''AllowMultiplePermissions control.
    '''</summary>
    Protected WithEvents AllowMultiplePermissions As Global.System.Web.UI.WebControls.RadioButtonList

    '''<summary>
    '''AllowViewPasswordListPermissions control.
    '''</summary>
    Protected WithEvents AllowViewPasswordListPermissions As Global.System.Web.UI.WebControls.RadioButtonList

    '''<summary>
    '''ExportPrivatePasswordLists control.
    '''</summary>
    Protected WithEvents ExportPrivatePasswordLists As Global.System.Web.UI.WebControls.RadioButtonList

    <DebuggerNonUserCode()>
    Private Function __BuildControlUseRegExMatchingBadPasswords() As RadioButtonList
        Dim result As RadioButtonList
        Dim control As RadioButtonList = New RadioButtonList()
        UseRegExMatchingBadPasswords = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "UseRegExMatchingBadPasswords"
        control.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control89(control.Items)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPurgeAuditImage() As Image
        Dim result As Image
        Dim control As Image = New Image()
        PurgeAuditImage = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "PurgeAuditImage"
        control.ImageUrl = "~/images/comment.png"
        control.ImageAlign = ImageAlign.AbsMiddle
        control.ToolTip = "If disabled, your DBA's may need to purge the Auditing table periodically."
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control94() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control92(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control93()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control94()
        __ctrl.Add(secondItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAllowAuditPurging() As RadioButtonList
        Dim result As RadioButtonList
        Dim control As RadioButtonList = New RadioButtonList()
        AllowAuditPurging = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "AllowAuditPurging"
        control.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control92(control.Items)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control96() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Username"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control97() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Description"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control98() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Notes"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control95(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control96()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control97()
        __ctrl.Add(secondItem)
        Dim thirdItem As ListItem = __BuildControl__control98()
        __ctrl.Add(thirdItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHideFieldsRequestAccess() As CheckBoxList
        Dim result As CheckBoxList
        Dim control As CheckBoxList = New CheckBoxList()
        HideFieldsRequestAccess = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "HideFieldsRequestAccess"
        control.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control95(control.Items)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control100() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control101() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control99(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control100()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control101()
        __ctrl.Add(secondItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAllowMultiplePermissions() As RadioButtonList
        Dim result As RadioButtonList
        Dim control As RadioButtonList = New RadioButtonList()
        AllowMultiplePermissions = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "AllowMultiplePermissions"
        control.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control99(control.Items)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control103() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control104() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control102(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control103()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control104()
        __ctrl.Add(secondItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAllowViewPasswordListPermissions() As RadioButtonList
        Dim result As RadioButtonList
        Dim control As RadioButtonList = New RadioButtonList()
        AllowViewPasswordListPermissions = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "AllowViewPasswordListPermissions"
        control.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control102(control.Items)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMiscellaneousPage() As Telerik.Web.UI.RadPageView
        Dim result As Telerik.Web.UI.RadPageView
        Dim pageView As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
        MiscellaneousPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "MiscellaneousPage"
        Dim localeCombo As Telerik.Web.UI.RadComboBox
        Dim auditPurgingList As RadioButtonList
        Dim hideFieldsList As CheckBoxList
        Dim multiplePermissionsList, viewListPermissionsList As RadioButtonList
        Dim inactivityTimeoutBox As TextBox
        Dim hourCombo, minuteCombo As Telerik.Web.UI.RadComboBox
        Dim recentActivityList As CheckBoxList
        Dim userActionsCombo As Telerik.Web.UI.RadComboBox
        Dim regExImage As Image
        Dim useRegExList As RadioButtonList
        Dim purgeImage As Image
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22357, 454, True))
        localeCombo = __BuildControlLocaleComboBox()
        parser.AddParsedSubObject(localeCombo)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22811, 359, True))
        inactivityTimeoutBox = __BuildControlInactivityTimeout()
        parser.AddParsedSubObject(inactivityTimeoutBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23170, 470, True))
        hourCombo = __BuildControlHourRadComboBox()
        parser.AddParsedSubObject(hourCombo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    &nbsp;Hour" & vbCrLf & "                                    "))
        minuteCombo = __BuildControlMinuteRadComboBox()
        parser.AddParsedSubObject(minuteCombo)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23640, 440, True))
        recentActivityList = __BuildControlShowRecentActivityGridTo()
        parser.AddParsedSubObject(recentActivityList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24080, 259, True))
        userActionsCombo = __BuildControlUserActions1()
        parser.AddParsedSubObject(userActionsCombo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Use regular expressions when matching 'Bad Passwords':</strong>&nbsp;"))
        regExImage = __BuildControlImage1()
        parser.AddParsedSubObject(regExImage)
        parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                    "))
        useRegExList = __BuildControlUseRegExMatchingBadPasswords()
        parser.AddParsedSubObject(useRegExList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Enable option for purging of Auditing records:</strong>&nbsp;"))
        purgeImage = __BuildControlPurgeAuditImage()
        parser.AddParsedSubObject(purgeImage)
        parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                    "))
        auditPurgingList = __BuildControlAllowAuditPurging()
        parser.AddParsedSubObject(auditPurgingList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>When users are 'Requesting Access' to passwords, hide the following fields due to possible sensitive information being stored in them:</strong><br />" & vbCrLf & "                    "))
        hideFieldsList = __BuildControlHideFieldsRequestAccess()
        parser.AddParsedSubObject(hideFieldsList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />                 " & vbCrLf & vbCrLf & "                    <strong>Allow permissions to be applied multiple times for a user/security group to the same Password or Password List:</strong><br />" & vbCrLf & "                    "))
        multiplePermissionsList = __BuildControlAllowMultiplePermissions()
        parser.AddParsedSubObject(multiplePermissionsList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />    " & vbCrLf & vbCrLf & "                    <strong>Allow users to view Password List permissions when they are not Administrators of the Password List:</strong><br />" & vbCrLf & "                    "))
        viewListPermissionsList = __BuildControlAllowViewPasswordListPermissions()
        parser.AddParsedSubObject(viewListPermissionsList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />    " & vbCrLf & vbCrLf & "                </div>" & vbCrLf & "                "))
        result = pageView
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control106() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control107() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control105(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control106()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control107()
        __ctrl.Add(secondItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlExportPrivatePasswordLists() As RadioButtonList
        Dim result As RadioButtonList
        Dim control As RadioButtonList = New RadioButtonList()
        ExportPrivatePasswordLists = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ExportPrivatePasswordLists"
        control.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control105(control.Items)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control109() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Web Server Default Code Page"
        item.Value = "0"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control110() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control111() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (864)"
        item.Value = "IBM864"
        item.ToolTip = "CodePage = IBM864"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control112() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (ASMO 708)"
        item.Value = "ASMO-708"
        item.ToolTip = "CodePage = ASMO-708"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control113() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (DOS)"
        item.Value = "DOS-720"
        item.ToolTip = "CodePage = DOS-720"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control114() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (ISO)"
        item.Value = "iso-8859-6"
        item.ToolTip = "CodePage = iso-8859-6"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (Mac)"
        item.Value = "x-mac-arabic"
        item.ToolTip = "CodePage = x-mac-arabic"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control116() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (Windows)"
        item.Value = "windows-1256"
        item.ToolTip = "CodePage = windows-1256"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Baltic (DOS)"
        item.Value = "ibm775"
        item.ToolTip = "CodePage = ibm775"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Baltic (ISO)"
        item.Value = "iso-8859-4"
        item.ToolTip = "CodePage = iso-8859-4"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control119() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Baltic (Windows)"
        item.Value = "windows-1257"
        item.ToolTip = "CodePage = windows-1257"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (DOS)"
        item.Value = "ibm852"
        item.ToolTip = "CodePage = ibm852"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (ISO)"
        item.Value = "iso-8859-2"
        item.ToolTip = "CodePage = iso-8859-2"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (Mac)"
        item.Value = "x-mac-ce"
        item.ToolTip = "CodePage = x-mac-ce"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control123() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (Windows)"
        item.Value = "windows-1250"
        item.ToolTip = "CodePage = windows-1250"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control124() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (EUC)"
        item.Value = "EUC-CN"
        item.ToolTip = "CodePage = EUC-CN"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB18030)"
        item.Value = "GB18030"
        item.ToolTip = "CodePage = GB18030"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control126() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB2312)"
        item.Value = "gb2312"
        item.ToolTip = "CodePage = gb2312"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control127() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB2312-80)"
        item.Value = "x-cp20936"
        item.ToolTip = "CodePage = x-cp20936"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control128() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (HZ)"
        item.Value = "hz-gb-2312"
        item.ToolTip = "CodePage = hz-gb-2312"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control129() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (ISO-2022)"
        item.Value = "x-cp50227"
        item.ToolTip = "CodePage = x-cp50227"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control130() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (Mac)"
        item.Value = "x-mac-chinesesimp"
        item.ToolTip = "CodePage = x-mac-chinesesimp"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (Big5)"
        item.Value = "big5"
        item.ToolTip = "CodePage = big5"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (CNS)"
        item.Value = "x-Chinese-CNS"
        item.ToolTip = "CodePage = x-Chinese-CNS"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control133() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (Eten)"
        item.Value = "x-Chinese-Eten"
        item.ToolTip = "CodePage = x-Chinese-Eten"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (Mac)"
        item.Value = "x-mac-chinesetrad"
        item.ToolTip = "CodePage = x-mac-chinesetrad"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Croatian (Mac)"
        item.Value = "x-mac-croatian"
        item.ToolTip = "CodePage = x-mac-croatian"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control136() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (DOS)"
        item.Value = "cp866"
        item.ToolTip = "CodePage = cp866"
        result = item
        Return result
    End Function
End Class
End Namespace
