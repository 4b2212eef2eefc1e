Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode()>
    Private Function __BuildControlUseMailboxtoSend() As RadioButtonList
        Dim result As RadioButtonList
        Dim control As New RadioButtonList()
        UseMailboxtoSend = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "UseMailboxtoSend"
        CType(control, IAttributeAccessor).SetAttribute("onclick", "showHideAccountSettings();")
        control.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control363(control.Items)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserName() As TextBox
        Dim result As TextBox
        Dim control As New TextBox()
        UserName = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "UserName"
        control.MaxLength = 50
        control.Width = New Unit(170.0R, UnitType.Pixel)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPassword() As TextBox
        Dim result As TextBox
        Dim control As New TextBox()
        Password = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Password"
        control.MaxLength = 50
        control.TextMode = TextBoxMode.Password
        control.AutoCompleteType = AutoCompleteType.Disabled
        control.Width = New Unit(170.0R, UnitType.Pixel)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDomainName() As TextBox
        Dim result As TextBox
        Dim control As New TextBox()
        DomainName = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "DomainName"
        control.MaxLength = 50
        control.Width = New Unit(170.0R, UnitType.Pixel)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMailboxSettings() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim control As New HtmlGenericControl("div")
        MailboxSettings = control
        control.ID = "MailboxSettings"
        CType(control, IAttributeAccessor).SetAttribute("style", "display: block; vertical-align: top;")
        Dim userNameBox, passwordBox, domainNameBox As TextBox
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(27725, 426, True))
        userNameBox = __BuildControlUserName()
        parser.AddParsedSubObject(userNameBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(28151, 422, True))
        passwordBox = __BuildControlPassword()
        parser.AddParsedSubObject(passwordBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(28573, 351, True))
        domainNameBox = __BuildControlDomainName()
        parser.AddParsedSubObject(domainNameBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    "))
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTestButton() As LinkButton
        Dim result As LinkButton
        Dim control As New LinkButton()
        TestButton = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "TestButton"
        control.CssClass = "stLink"
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(New LiteralControl("Test Email"))
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlEmailOptionsPage() As Telerik.Web.UI.RadPageView
        Dim result As Telerik.Web.UI.RadPageView
        Dim control As New Telerik.Web.UI.RadPageView()
        EmailOptionsPage = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "EmailOptionsPage"
        Dim failedLoginList, mailboxList As RadioButtonList
        Dim mailboxPanel As HtmlGenericControl
        Dim testLink As LinkButton
        Dim eventsBox, minutesBox As TextBox
        Dim accessRequestsCombo, exportAlertCombo, tamperAlertCombo As Telerik.Web.UI.RadComboBox
        Dim emailServerBox, portNumberBox, smtpAddressBox As TextBox
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & vbCrLf & "                    <strong>Send email alerts to Security Administrators (who have User Accounts role) for failed login attempts:</strong>&nbsp;<br />" & vbCrLf & "                     "))
        failedLoginList = __BuildControlFailedLoginAttemptsAlert()
        parser.AddParsedSubObject(failedLoginList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(28924, 338, True))
        eventsBox = __BuildControlExcessiveEvents()
        parser.AddParsedSubObject(eventsBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                     Events are detected within" & vbCrLf & "                     "))
        minutesBox = __BuildControlExcessiveMinutes()
        parser.AddParsedSubObject(minutesBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29262, 412, True))
        accessRequestsCombo = __BuildControlSendAccessRequestsTo()
        parser.AddParsedSubObject(accessRequestsCombo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br /><br />" & vbCrLf & vbCrLf & "                    <strong>Send email alerts to Security Administrators (with the following role) when passwords are exported:</strong>&nbsp;<br />" & vbCrLf & "                     "))
        exportAlertCombo = __BuildControlExportPasswordsAlert()
        parser.AddParsedSubObject(exportAlertCombo)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29674, 257, True))
        tamperAlertCombo = __BuildControlSendAuditLogTamperAlertsTo()
        parser.AddParsedSubObject(tamperAlertCombo)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29931, 592, True))
        emailServerBox = __BuildControlEmailServer()
        parser.AddParsedSubObject(emailServerBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(30523, 411, True))
        portNumberBox = __BuildControlPortNumber()
        parser.AddParsedSubObject(portNumberBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(30934, 410, True))
        smtpAddressBox = __BuildControlMB_SMTPAddress()
        parser.AddParsedSubObject(smtpAddressBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31344, 370, True))
        mailboxList = __BuildControlUseMailboxtoSend()
        parser.AddParsedSubObject(mailboxList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                             </td>" & vbCrLf & "                         </tr>" & vbCrLf & "                     </table>" & vbCrLf & vbCrLf & "                     "))
        mailboxPanel = __BuildControlMailboxSettings()
        parser.AddParsedSubObject(mailboxPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <br />" & vbCrLf & "                    <div style=""width: 370px; text-align: right;"">" & vbCrLf & "                        "))
        testLink = __BuildControlTestButton()
        parser.AddParsedSubObject(testLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                    </div>" & vbCrLf & "                "))
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlProxyServer() As TextBox
        Dim result As TextBox
        Dim control As New TextBox()
        ProxyServer = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ProxyServer"
        control.MaxLength = 100
        control.Width = New Unit(170.0R, UnitType.Pixel)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlProxyUserName() As TextBox
        Dim result As TextBox
        Dim control As New TextBox()
        ProxyUserName = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ProxyUserName"
        control.MaxLength = 100
        control.Width = New Unit(170.0R, UnitType.Pixel)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlProxyPassword() As TextBox
        Dim result As TextBox
        Dim control As New TextBox()
        ProxyPassword = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ProxyPassword"
        control.MaxLength = 100
        control.Width = New Unit(170.0R, UnitType.Pixel)
        control.TextMode = TextBoxMode.Password
        control.AutoCompleteType = AutoCompleteType.Disabled
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlVisibilityButton() As ImageButton
        Dim result As ImageButton
        Dim control As New ImageButton()
        VisibilityButton = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "VisibilityButton"
        control.ImageUrl = "~/images/zoomin.png"
        control.ImageAlign = ImageAlign.AbsMiddle
        control.ToolTip = "Click to toggle password visibility"
        control.TabIndex = CShort(101)
        control.CausesValidation = False
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSyslogServer() As TextBox
        Dim result As TextBox
        Dim control As New TextBox()
        SyslogServer = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "SyslogServer"
        control.MaxLength = 100
        control.Width = New Unit(170.0R, UnitType.Pixel)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSyslogServerPort() As TextBox
        Dim result As TextBox
        Dim control As New TextBox()
        SyslogServerPort = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "SyslogServerPort"
        control.MaxLength = 100
        control.Width = New Unit(170.0R, UnitType.Pixel)
        control.Text = "514"
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlProxyServerPage() As Telerik.Web.UI.RadPageView
        Dim result As Telerik.Web.UI.RadPageView
        Dim control As New Telerik.Web.UI.RadPageView()
        ProxyServerPage = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ProxyServerPage"
        Dim proxyServerBox, proxyUserNameBox, proxyPasswordBox As TextBox
        Dim visibilityImage As ImageButton
        Dim syslogServerBox, syslogPortBox As TextBox
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31714, 922, True))
        proxyServerBox = __BuildControlProxyServer()
        parser.AddParsedSubObject(proxyServerBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(32636, 537, True))
        proxyUserNameBox = __BuildControlProxyUserName()
        parser.AddParsedSubObject(proxyUserNameBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(33173, 561, True))
        proxyPasswordBox = __BuildControlProxyPassword()
        parser.AddParsedSubObject(proxyPasswordBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        visibilityImage = __BuildControlVisibilityButton()
        parser.AddParsedSubObject(visibilityImage)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(33734, 1059, True))
        syslogServerBox = __BuildControlSyslogServer()
        parser.AddParsedSubObject(syslogServerBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34793, 510, True))
        syslogPortBox = __BuildControlSyslogServerPort()
        parser.AddParsedSubObject(syslogPortBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                        </div>" & vbCrLf & "                "))
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlADSyncAutoAddUsersYes() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlADSyncAutoAddUsersNo() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlADSyncAutoAddUsersItems(ByVal items As ListItemCollection)
        Dim yesItem As ListItem = __BuildControlADSyncAutoAddUsersYes()
        items.Add(yesItem)
        Dim noItem As ListItem = __BuildControlADSyncAutoAddUsersNo()
        items.Add(noItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlADSyncAutoAddUsers() As RadioButtonList
        Dim result As RadioButtonList
        Dim control As New RadioButtonList()
        ADSyncAutoAddUsers = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ADSyncAutoAddUsers"
        control.RepeatDirection = RepeatDirection.Horizontal
        __BuildControlADSyncAutoAddUsersItems(control.Items)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSyncADEnabledStatusSynchronize() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Synchronize Account Status"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSyncADEnabledStatusDoNothing() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "Do Nothing"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlSyncADEnabledStatusItems(ByVal items As ListItemCollection)
        Dim synchronizeItem As ListItem = __BuildControlSyncADEnabledStatusSynchronize()
        items.Add(synchronizeItem)
        Dim doNothingItem As ListItem = __BuildControlSyncADEnabledStatusDoNothing()
        items.Add(doNothingItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlSyncADEnabledStatus() As RadioButtonList
        Dim result As RadioButtonList
        Dim control As New RadioButtonList()
        SyncADEnabledStatus = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "SyncADEnabledStatus"
        control.RepeatDirection = RepeatDirection.Horizontal
        __BuildControlSyncADEnabledStatusItems(control.Items)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSyncADDeleteStatusDelete() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        item.Text = "Delete Passwordstate Account"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSyncADDeleteStatusDisable() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "Disable Passwordstate Account"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSyncADDeleteStatusDoNothing() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Selected = True
        item.Text = "Do Nothing"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlSyncADDeleteStatusItems(ByVal items As ListItemCollection)
        Dim deleteItem As ListItem = __BuildControlSyncADDeleteStatusDelete()
        items.Add(deleteItem)
        Dim disableItem As ListItem = __BuildControlSyncADDeleteStatusDisable()
        items.Add(disableItem)
        Dim doNothingItem As ListItem = __BuildControlSyncADDeleteStatusDoNothing()
        items.Add(doNothingItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlSyncADDeleteStatus() As RadioButtonList
        Dim result As RadioButtonList
        Dim control As New RadioButtonList()
        SyncADDeleteStatus = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "SyncADDeleteStatus"
        control.RepeatDirection = RepeatDirection.Horizontal
        __BuildControlSyncADDeleteStatusItems(control.Items)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlWindowsSyncUserID() As TextBox
        Dim result As TextBox
        Dim control As New TextBox()
        WindowsSyncUserID = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "WindowsSyncUserID"
        control.MaxLength = 50
        control.Width = New Unit(170.0R, UnitType.Pixel)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlWindowsSyncPassword() As TextBox
        Dim result As TextBox
        Dim control As New TextBox()
        WindowsSyncPassword = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "WindowsSyncPassword"
        control.MaxLength = 100
        control.Width = New Unit(170.0R, UnitType.Pixel)
        control.TextMode = TextBoxMode.Password
        control.AutoCompleteType = AutoCompleteType.Disabled
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control377() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "00"
        item.Value = "00"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control378() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "01"
        item.Value = "01"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control379() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "02"
        item.Value = "02"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control380() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "03"
        item.Value = "03"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control381() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "04"
        item.Value = "04"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control382() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "05"
        item.Value = "05"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control383() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "06"
        item.Value = "06"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control384() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "07"
        item.Value = "07"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control385() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "08"
        item.Value = "08"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control386() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "09"
        item.Value = "09"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control387() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control388() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "11"
        item.Value = "11"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control389() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "12"
        item.Value = "12"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control390() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "13"
        item.Value = "13"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control391() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "14"
        item.Value = "14"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control392() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15"
        item.Value = "15"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control393() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "16"
        item.Value = "16"
        result = item
        Return result
    End Function

End Class
End Namespace
