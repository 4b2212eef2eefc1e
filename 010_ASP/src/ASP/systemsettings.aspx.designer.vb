Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Public Class setup_systemsettings_aspx
        Inherits Global.setup_systemsettings

        Public Sub New()
            Me.AppRelativeVirtualPath = "~/setup/systemsettings.aspx"
            Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        Private Function BuildStylesheetLink() As HtmlLink
            Dim ctrl As HtmlLink = New HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet.css"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        Private Function BuildTitle() As HtmlTitle
            Dim ctrl As HtmlTitle = New HtmlTitle()
            Return ctrl
        End Function

        Private Function __BuildControlHead1() As HtmlHead
            Dim ctrl As HtmlHead = New HtmlHead("head")
            Head1 = ctrl
            ctrl.ID = "Head1"
            Dim stylesheetLink As HtmlLink = BuildStylesheetLink()
            Dim titleControl As HtmlTitle
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(stylesheetLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script src=""/App_JScript/jquery-1.4.4.min.js"" type=""text/javascript""></script>" & vbCrLf & "    "))
            titleControl = BuildTitle()
            parser.AddParsedSubObject(titleControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "    <script language=""javascript"" type=""text/javascript"">" & vbCrLf &
                vbCrLf &
                "        function showHideAccountSettings() {" & vbCrLf &
                vbCrLf &
                "            if ($(""input[type=radio][name$='UseMailboxtoSend']:checked"").val() == ""True"") " & vbCrLf &
                "            {" & vbCrLf &
                "                $get(""MailboxSettings"").style.display = 'block';" & vbCrLf &
                "            }" & vbCrLf &
                "            else " & vbCrLf &
                "            {" & vbCrLf &
                "                $get(""MailboxSettings"").style.display = 'none';" & vbCrLf &
                "            }" & vbCrLf &
                "        }" & vbCrLf &
                "        " & vbCrLf &
                "    </script>" & vbCrLf &
                vbCrLf))
            Return ctrl
        End Function

        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim ctrl As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            Return ctrl
        End Function

        Private Function __BuildControlRadToolTipManager1() As Telerik.Web.UI.RadToolTipManager
            Dim ctrl As Telerik.Web.UI.RadToolTipManager = New Telerik.Web.UI.RadToolTipManager()
            RadToolTipManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadToolTipManager1"
            ctrl.Skin = "Windows7"
            ctrl.AutoTooltipify = True
            ctrl.OffsetY = 15
            ctrl.AutoCloseDelay = 20000
            ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomRight
            Return ctrl
        End Function

        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ctrl As Telerik.Web.UI.RadAjaxManager = New Telerik.Web.UI.RadAjaxManager()
            RadAjaxManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            Return ctrl
        End Function

        Private Function __BuildControlImage1() As Image
            Dim ctrl As Image = New Image()
            Image1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image1"
            ctrl.ImageUrl = "~/images/setup_settings.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        Private Function __BuildControlADDomainLabel() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            ADDomainLabel = ctrl
            ctrl.ID = "ADDomainLabel"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: block; vertical-align: top;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "      " & vbCrLf & "       "))
            Return ctrl
        End Function

        Private Function BuildMiscellaneousTab() As Telerik.Web.UI.RadTab
            Dim ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Miscellaneous"
            Return ctrl
        End Function

        Private Function BuildActiveDirectoryTab() As Telerik.Web.UI.RadTab
            Dim ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Active Directory Options"
            Return ctrl
        End Function

        Private Function BuildEmailSettingsTab() As Telerik.Web.UI.RadTab
            Dim ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Email Settings"
            Return ctrl
        End Function

        Private Function BuildEmergencyAccessTab() As Telerik.Web.UI.RadTab
            Dim ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Emergency Access Account"
            Return ctrl
        End Function

        Private Sub BuildTabs(ByVal tabs As Telerik.Web.UI.RadTabCollection)
            Dim miscellaneousTab As Telerik.Web.UI.RadTab = BuildMiscellaneousTab()
            tabs.Add(miscellaneousTab)
            Dim activeDirectoryTab As Telerik.Web.UI.RadTab = BuildActiveDirectoryTab()
            tabs.Add(activeDirectoryTab)
            Dim emailSettingsTab As Telerik.Web.UI.RadTab = BuildEmailSettingsTab()
            tabs.Add(emailSettingsTab)
            Dim emergencyAccessTab As Telerik.Web.UI.RadTab = BuildEmergencyAccessTab()
            tabs.Add(emergencyAccessTab)
        End Sub

        Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
            Dim ctrl As Telerik.Web.UI.RadTabStrip = New Telerik.Web.UI.RadTabStrip()
            RadTabStrip1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadTabStrip1"
            ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
            ctrl.SelectedIndex = 0
            ctrl.MultiPageID = "RadMultiPage1"
            ctrl.Skin = "Windows7"
            ctrl.CausesValidation = False
            ctrl.Width = New Unit(654, UnitType.Pixel)
            BuildTabs(ctrl.Tabs)
            Return ctrl
        End Function

        Private Function __BuildControlLocaleComboBox() As Telerik.Web.UI.RadComboBox
            Dim ctrl As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
            LocaleComboBox = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LocaleComboBox"
            ctrl.Skin = "Windows7"
            ctrl.Width = New Unit(350, UnitType.Pixel)
            ctrl.MaxHeight = New Unit(300, UnitType.Pixel)
            ctrl.Sort = Telerik.Web.UI.RadComboBoxSort.Ascending
            Return ctrl
        End Function

        Private Function __BuildControlImage3() As Image
            Dim ctrl As Image = New Image()
            Image3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image3"
            ctrl.ImageUrl = "~/images/viewguide.png"
            ctrl.ImageAlign = ImageAlign.AbsMiddle
            ctrl.ToolTip = "Locale is used to apply correct date formatting for your region. Individual <br />Locale's for different users can be specified once you start using Passwordstate.<br />"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 5px;")
            Return ctrl
        End Function

        Private Function __BuildControlProxyServer() As TextBox
            Dim ctrl As TextBox = New TextBox()
            ProxyServer = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ProxyServer"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(170, UnitType.Pixel)
            Return ctrl
        End Function

        Private Function __BuildControlProxyUserName() As TextBox
            Dim ctrl As TextBox = New TextBox()
            ProxyUserName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ProxyUserName"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(170, UnitType.Pixel)
            Return ctrl
        End Function

        Private Function __BuildControlProxyPassword() As TextBox
            Dim ctrl As TextBox = New TextBox()
            ProxyPassword = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ProxyPassword"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(170, UnitType.Pixel)
            ctrl.TextMode = TextBoxMode.Password
            ctrl.AutoCompleteType = AutoCompleteType.Disabled
            Return ctrl
        End Function

        Private Function __BuildControlMiscellaneousPage() As Telerik.Web.UI.RadPageView
            Dim ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            MiscellaneousPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MiscellaneousPage"
            Dim localeCombo As Telerik.Web.UI.RadComboBox
            Dim guideImage As Image
            Dim proxyServerBox, proxyUserNameBox, proxyPasswordBox As TextBox
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "            " & vbCrLf &
                "            <table>" & vbCrLf &
                "                <tr>" & vbCrLf &
                "                    <td class=""style16"">Locale</td>" & vbCrLf &
                "                    <td class=""style3"">" & vbCrLf &
                "                        :</td>" & vbCrLf &
                "                    <td>    " & vbCrLf &
                "                        "))
            localeCombo = __BuildControlLocaleComboBox()
            parser.AddParsedSubObject(localeCombo)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            guideImage = __BuildControlImage3()
            parser.AddParsedSubObject(guideImage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                    " & vbCrLf &
                "                    </td>" & vbCrLf &
                "                </tr>" & vbCrLf &
                "                <tr>" & vbCrLf &
                "                    <td class=""style16"">Proxy Server</td>" & vbCrLf &
                "                    <td class=""style3"">" & vbCrLf &
                "                        :</td>" & vbCrLf &
                "                    <td>" & vbCrLf &
                "                        "))
            proxyServerBox = __BuildControlProxyServer()
            parser.AddParsedSubObject(proxyServerBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                    " & vbCrLf &
                "                    </td>" & vbCrLf &
                "                </tr>" & vbCrLf &
                "                <tr>" & vbCrLf &
                "                    <td class=""style16"">Proxy User Name</td>" & vbCrLf &
                "                    <td class=""style3"">" & vbCrLf &
                "                        :</td>" & vbCrLf &
                "                    <td>" & vbCrLf &
                "                        "))
            proxyUserNameBox = __BuildControlProxyUserName()
            parser.AddParsedSubObject(proxyUserNameBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                    " & vbCrLf &
                "                    </td>" & vbCrLf &
                "                </tr>" & vbCrLf &
                "                <tr>" & vbCrLf &
                "                    <td class=""style16"">Proxy Password</td>" & vbCrLf &
                "                    <td class=""style3"">" & vbCrLf &
                "                        :</td>" & vbCrLf &
                "                    <td>" & vbCrLf &
                "                        "))
            proxyPasswordBox = __BuildControlProxyPassword()
            parser.AddParsedSubObject(proxyPasswordBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                </td>" & vbCrLf &
                "            </tr>" & vbCrLf &
                "            </table>" & vbCrLf &
                vbCrLf &
                "            <br /><br />" & vbCrLf &
                "            </div>" & vbCrLf &
                "        "))
            Return ctrl
        End Function

        Private Function __BuildControlPleaseNote() As Label
            Dim ctrl As Label = New Label()
            PleaseNote = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PleaseNote"
            ctrl.ForeColor = System.Drawing.Color.FromArgb(204, 0, 51)
            ctrl.Font.Bold = True
            ctrl.Text = "Please Note: "
            Return ctrl
        End Function

        Private Function __BuildControlADDomainNetBIOS() As TextBox
            Dim ctrl As TextBox = New TextBox()
            ADDomainNetBIOS = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ADDomainNetBIOS"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(285, UnitType.Pixel)
            Return ctrl
        End Function

        Private Function __BuildControlADDomainLDAP() As TextBox
            Dim ctrl As TextBox = New TextBox()
            ADDomainLDAP = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ADDomainLDAP"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(285, UnitType.Pixel)
            Return ctrl
        End Function

        Private Function __BuildControlActiveDirectoryPage() As Telerik.Web.UI.RadPageView
            Dim ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            ActiveDirectoryPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ActiveDirectoryPage"
            Dim noteLabel As Label
            Dim netBIOSBox, ldapBox As TextBox
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div style=""padding: 10px;"">" & vbCrLf & "            <br />" & vbCrLf & vbCrLf & "            "))
            noteLabel = __BuildControlPleaseNote()
            parser.AddParsedSubObject(noteLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                vbCrLf &
                "            If one of more Auditing events were to occur within the AD Domain you specify below, the application will record plain text credenetials used to call the AD API's. This is" & vbCrLf &
                "            so Auditors can clearly see in your Event Viewer, what user has <u>actually</u> performed the action in AD. While we highly recommended to use a Domain" & vbCrLf &
                "            Admin account when changing Active Directory objects, if you want Auditors to have transparent visibility into who has performed actions in your AD Domain, you should have ." & vbCrLf &
                "            strict internal processes and Data Leakage governance controls to ensure that Domain Admin account passwords are kept confidential.<br /><br />" & vbCrLf &
                vbCrLf &
                "                    <table>" & vbCrLf &
                "                <tr>" & vbCrLf &
                "                    <td class=""style16"">AD Domain (NetBIOS)</td>" & vbCrLf &
                "                    <td class=""style3"">" & vbCrLf &
                "                        :</td>" & vbCrLf &
                "                    <td>" & vbCrLf &
                "                        "))
            netBIOSBox = __BuildControlADDomainNetBIOS()
            parser.AddParsedSubObject(netBIOSBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                    " & vbCrLf &
                "                    </td>" & vbCrLf &
                "                </tr>" & vbCrLf &
                "                <tr>" & vbCrLf &
                "                    <td class=""style16"">AD Domain (LDAP Query String)</td>" & vbCrLf &
                "                    <td class=""style3"">" & vbCrLf &
                "                        :</td>" & vbCrLf &
                "                    <td>" & vbCrLf &
                "                        "))
            ldapBox = __BuildControlADDomainLDAP()
            parser.AddParsedSubObject(ldapBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                    " & vbCrLf &
                "                    </td>" & vbCrLf &
                "                </tr>" & vbCrLf &
                "                </table>" & vbCrLf &
                "            <br /><br />" & vbCrLf &
                "            </div>" & vbCrLf &
                "        "))
            Return ctrl
        End Function

        Private Function __BuildControlEmailServer() As TextBox
            Dim ctrl As TextBox = New TextBox()
            EmailServer = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "EmailServer"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(285, UnitType.Pixel)
            Return ctrl
        End Function

        Private Function __BuildControlPortNumber() As TextBox
            Dim ctrl As TextBox = New TextBox()
            PortNumber = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PortNumber"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(285, UnitType.Pixel)
            ctrl.Text = "25"
            Return ctrl
        End Function

        Private Function __BuildControlMB_SMTPAddress() As TextBox
            Dim ctrl As TextBox = New TextBox()
            MB_SMTPAddress = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MB_SMTPAddress"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(285, UnitType.Pixel)
            Return ctrl
        End Function

        Private Function BuildYesItem() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "True"
            item.Selected = True
            item.Text = "Yes"
            Return item
        End Function

        Private Function BuildNoItem() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        Private Sub BuildUseMailboxtoSendItems(ByVal items As ListItemCollection)
            Dim yesItem As ListItem = BuildYesItem()
            items.Add(yesItem)
            Dim noItem As ListItem = BuildNoItem()
            items.Add(noItem)
        End Sub

        Private Function __BuildControlUseMailboxtoSend() As RadioButtonList
            Dim ctrl As RadioButtonList = New RadioButtonList()
            UseMailboxtoSend = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UseMailboxtoSend"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("onclick", "showHideAccountSettings();")
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            BuildUseMailboxtoSendItems(ctrl.Items)
            Return ctrl
        End Function

        Private Function __BuildControlUserName() As TextBox
            Dim ctrl As TextBox = New TextBox()
            UserName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UserName"
            ctrl.MaxLength = 50
            ctrl.Width = New Unit(285, UnitType.Pixel)
            Return ctrl
        End Function

        Private Function __BuildControlPassword() As TextBox
            Dim ctrl As TextBox = New TextBox()
            Password = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Password"
            ctrl.MaxLength = 50
            ctrl.TextMode = TextBoxMode.Password
            ctrl.AutoCompleteType = AutoCompleteType.Disabled
            ctrl.Width = New Unit(285, UnitType.Pixel)
            Return ctrl
        End Function

        Private Function __BuildControlDomainName() As TextBox
            Dim ctrl As TextBox = New TextBox()
            DomainName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DomainName"
            ctrl.MaxLength = 50
            ctrl.Width = New Unit(285, UnitType.Pixel)
            Return ctrl
        End Function

        Private Function __BuildControlMailboxSettings() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            MailboxSettings = ctrl
            ctrl.ID = "MailboxSettings"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: block; vertical-align: top;")
            Dim userNameBox, passwordBox, domainNameBox As TextBox
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "            " & vbCrLf &
                "            <table>" & vbCrLf &
                "                <tr>" & vbCrLf &
                "                    <td class=""style16"">User Name</td>" & vbCrLf &
                "                    <td class=""style3"">" & vbCrLf &
                "                        :</td>" & vbCrLf &
                "                    <td>" & vbCrLf &
                "                        "))
            userNameBox = __BuildControlUserName()
            parser.AddParsedSubObject(userNameBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                    " & vbCrLf &
                "                    </td>" & vbCrLf &
                "                </tr>" & vbCrLf &
                "                <tr>" & vbCrLf &
                "                    <td class=""style16"">Password</td>" & vbCrLf &
                "                    <td class=""style3"">" & vbCrLf &
                "                        :</td>" & vbCrLf &
                "                    <td>" & vbCrLf &
                "                        "))
            passwordBox = __BuildControlPassword()
            parser.AddParsedSubObject(passwordBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                    </td>" & vbCrLf &
                "                </tr>" & vbCrLf &
                "                <tr>" & vbCrLf &
                "                    <td class=""style16"">Domain Name</td>" & vbCrLf &
                "                    <td class=""style3"">" & vbCrLf &
                "                        :</td>" & vbCrLf &
                "                    <td>" & vbCrLf &
                "                        "))
            domainNameBox = __BuildControlDomainName()
            parser.AddParsedSubObject(domainNameBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                    </td>" & vbCrLf &
                "                </tr>" & vbCrLf &
                "            </table>" & vbCrLf &
                "            "))
            Return ctrl
        End Function

        Private Function __BuildControlEmailSettingsPage() As Telerik.Web.UI.RadPageView
            Dim ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            EmailSettingsPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "EmailSettingsPage"
            Dim emailServerBox, portNumberBox, smtpAddressBox As TextBox
            Dim useMailboxList As RadioButtonList
            Dim mailboxSettingsDiv As HtmlGenericControl
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("        " & vbCrLf &
                "            " & vbCrLf &
                "            <table>" & vbCrLf &
                "                <tr>" & vbCrLf &
                "                    <td class=""style16"">Email Server</td>" & vbCrLf &
                "                    <td class=""style3"">" & vbCrLf &
                "                        :</td>" & vbCrLf &
                "                    <td>" & vbCrLf &
                "                        "))
            emailServerBox = __BuildControlEmailServer()
            parser.AddParsedSubObject(emailServerBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                    " & vbCrLf &
                "                    </td>" & vbCrLf &
                "                </tr>" & vbCrLf &
                "                <tr>" & vbCrLf &
                "                    <td class=""style16"">Port Number</td>" & vbCrLf &
                "                    <td class=""style3"">" & vbCrLf &
                "                        :</td>" & vbCrLf &
                "                    <td>" & vbCrLf &
                "                        "))
            portNumberBox = __BuildControlPortNumber()
            parser.AddParsedSubObject(portNumberBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                    " & vbCrLf &
                "                    </td>" & vbCrLf &
                "                </tr>" & vbCrLf &
                "                <tr>" & vbCrLf &
                "                    <td class=""style16"">Mailbox SMTP Address</td>" & vbCrLf &
                "                    <td class=""style3"">" & vbCrLf &
                "                        :</td>" & vbCrLf &
                "                    <td>    " & vbCrLf &
                "                        "))
            smtpAddressBox = __BuildControlMB_SMTPAddress()
            parser.AddParsedSubObject(smtpAddressBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                vbCrLf &
                "                    </td>" & vbCrLf &
                "                </tr>" & vbCrLf &
                "                <tr>" & vbCrLf &
                "                    <td class=""style16"">Use Mailbox to send Alerts and Emails?</td>" & vbCrLf &
                "                    <td class=""style3"">" & vbCrLf &
                "                        :</td>" & vbCrLf &
                "                    <td>" & vbCrLf &
                "                        "))
            useMailboxList = __BuildControlUseMailboxtoSend()
            parser.AddParsedSubObject(useMailboxList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                    </td>" & vbCrLf &
                "                </tr>" & vbCrLf &
                "            </table>" & vbCrLf &
                "            "))
            mailboxSettingsDiv = __BuildControlMailboxSettings()
            parser.AddParsedSubObject(mailboxSettingsDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "            <br /><br />" & vbCrLf &
                "            </div>" & vbCrLf &
                "        "))
            Return ctrl
        End Function

        Private Function __BuildControlURLLabel() As Label
            Dim ctrl As Label = New Label()
            URLLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "URLLabel"
            Return ctrl
        End Function

        Private Function __BuildControlEmergencyAccessPassword() As TextBox
            Dim ctrl As TextBox = New TextBox()
            EmergencyAccessPassword = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "EmergencyAccessPassword"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(170, UnitType.Pixel)
            ctrl.TextMode = TextBoxMode.Password
            ctrl.AutoCompleteType = AutoCompleteType.Disabled
            Return ctrl
        End Function

        Private Function __BuildControlEmergencyAccessPage() As Telerik.Web.UI.RadPageView
            Dim ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            EmergencyAccessPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "EmergencyAccessPage"
            Dim urlLabelControl As Label
            Dim emergencyPasswordBox As TextBox
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "        " & vbCrLf &
                "            " & vbCrLf &
                "            <br /><br />" & vbCrLf &
                "            Below, you only have to configure an <b>Emergency Access Account</b> - which will then be usable to any non-Domain user that accesses this URL: '"))
            urlLabelControl = __BuildControlURLLabel()
            parser.AddParsedSubObject(urlLabelControl)
            parser.AddParsedSubObject(New LiteralControl("'" & vbCrLf & vbCrLf & "            <br /><br />" & vbCrLf & "            "))
            emergencyPasswordBox = __BuildControlEmergencyAccessPassword()
            parser.AddParsedSubObject(emergencyPasswordBox)
            parser.AddParsedSubObject(New LiteralControl("           " & vbCrLf & vbCrLf & "            <br /><br />" & vbCrLf & "            </div>" & vbCrLf & "        "))
            Return ctrl
        End Function

        Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
            Dim ctrl As Telerik.Web.UI.RadMultiPage = New Telerik.Web.UI.RadMultiPage()
            RadMultiPage1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadMultiPage1"
            ctrl.SelectedIndex = 0
            Dim miscellaneousView, activeDirectoryView, emailSettingsView, emergencyAccessView As Telerik.Web.UI.RadPageView
            Dim parser As IParserAccessor
            ctrl.Width = New Unit(650, UnitType.Pixel)
            ctrl.CssClass = "multiPage"
            ctrl.BorderStyle = BorderStyle.Solid
            ctrl.BorderWidth = New Unit(2, UnitType.Pixel)
            ctrl.BorderColor = System.Drawing.Color.FromArgb(223, 233, 245)
            parser = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        " & vbCrLf & "        <!-- Beginning of Miscellaneous Tab -->" & vbCrLf & "        "))
            miscellaneousView = __BuildControlMiscellaneousPage()
            parser.AddParsedSubObject(miscellaneousView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- End of Miscellaneous Tab -->" & vbCrLf & vbCrLf & "        <!-- Beginning of Active Directory Options Tab -->" & vbCrLf & "        "))
            activeDirectoryView = __BuildControlActiveDirectoryPage()
            parser.AddParsedSubObject(activeDirectoryView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- End of Active Directory Options Tab -->" & vbCrLf & vbCrLf & "        <!-- Beginning of Email Settings Tab -->" & vbCrLf & "        "))
            emailSettingsView = __BuildControlEmailSettingsPage()
            parser.AddParsedSubObject(emailSettingsView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- End of Email Settings-->" & vbCrLf & "         " & vbCrLf & "        <!-- Beginning of EmergencyAccessPage Tab -->" & vbCrLf & "        "))
            emergencyAccessView = __BuildControlEmergencyAccessPage()
            parser.AddParsedSubObject(emergencyAccessView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- End of EmergencyAccessPage Tab -->" & vbCrLf & vbCrLf & "        "))
            Return ctrl
        End Function

        Private Function __BuildControlNextButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            NextButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NextButton"
            ctrl.CssClass = "stLink"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Next"))
            Return ctrl
        End Function

        Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
            Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
            RequiredFieldValidator1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator1"
            ctrl.ControlToValidate = "EmailServer"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Email Server is a required field"
            Return ctrl
        End Function

        Private Function __BuildControlRequiredFieldValidator2() As RequiredFieldValidator
            Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
            RequiredFieldValidator2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator2"
            ctrl.ControlToValidate = "PortNumber"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Port Number is a required field"
            Return ctrl
        End Function

        Private Function __BuildControlRequiredFieldValidator3() As RequiredFieldValidator
            Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
            RequiredFieldValidator3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator3"
            ctrl.ControlToValidate = "UserName"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "UserName is a required field"
            Return ctrl
        End Function

        Private Function __BuildControlRequiredFieldValidator4() As RequiredFieldValidator
            Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
            RequiredFieldValidator4 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator4"
            ctrl.ControlToValidate = "Password"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Password is a required field"
            Return ctrl
        End Function

        Private Function __BuildControlRequiredFieldValidator5() As RequiredFieldValidator
            Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
            RequiredFieldValidator5 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator5"
            ctrl.ControlToValidate = "ADDomainNetBIOS"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "AD Domain NetBIOS Name is a required field"
            Return ctrl
        End Function

        Private Function __BuildControlRequiredFieldValidator6() As RequiredFieldValidator
            Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
            RequiredFieldValidator6 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator6"
            ctrl.ControlToValidate = "ADDomainLDAP"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "AD Domain LDAP Query String"
            Return ctrl
        End Function

        Private Function __BuildControlRequiredFieldValidator7() As RequiredFieldValidator
            Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
            RequiredFieldValidator7 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator7"
            ctrl.ControlToValidate = "EmergencyAccessPassword"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Emergency Access Password is a required field"
            Return ctrl
        End Function

        Private Function __BuildControlRegularExpressionValidator3() As RegularExpressionValidator
            Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
            RegularExpressionValidator3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator3"
            ctrl.ControlToValidate = "PortNumber"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
            ctrl.ErrorMessage = "Please enter a positive integer value for the Port Number field"
            Return ctrl
        End Function

        Private Function __BuildControlValidationSummary1() As ValidationSummary
            Dim ctrl As ValidationSummary = New ValidationSummary()
            ValidationSummary1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ValidationSummary1"
            ctrl.Height = New Unit(67, UnitType.Pixel)
            ctrl.ShowMessageBox = True
            ctrl.ShowSummary = False
            Return ctrl
        End Function

        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            Dim titleImage As Image
            Dim netBIOSValidator, ldapValidator, emergencyPasswordValidator As RequiredFieldValidator
            Dim portNumberValidator As RegularExpressionValidator
            Dim summary As ValidationSummary
            Dim domainLabelDiv As HtmlGenericControl
            Dim tabStrip As Telerik.Web.UI.RadTabStrip
            Dim multiPage As Telerik.Web.UI.RadMultiPage
            Dim nextLink As LinkButton
            Dim emailServerValidator, portRequiredValidator, userNameValidator, passwordValidator As RequiredFieldValidator
            Dim parser As IParserAccessor
            ctrl.Width = New Unit(100, UnitType.Percentage)
            ctrl.Height = New Unit(100, UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            parser = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & vbCrLf & "         <div class=""helpTitle"">"))
            titleImage = __BuildControlImage1()
            parser.AddParsedSubObject(titleImage)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "         Passwordstate Setup</div>" & vbCrLf & "         "))
            domainLabelDiv = __BuildControlADDomainLabel()
            parser.AddParsedSubObject(domainLabelDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "       <br /><br />" & vbCrLf & vbCrLf & "       "))
            tabStrip = __BuildControlRadTabStrip1()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "        "))
            multiPage = __BuildControlRadMultiPage1()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <br />" & vbCrLf & "        <div style=""padding-top: 5px; width: 640px; text-align:right;"">"))
            nextLink = __BuildControlNextButton()
            parser.AddParsedSubObject(nextLink)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & vbCrLf & "        <!-- End of Content Area -->" & vbCrLf & "        <br />" & vbCrLf & vbCrLf & "        "))
            emailServerValidator = __BuildControlRequiredFieldValidator1()
            parser.AddParsedSubObject(emailServerValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            portRequiredValidator = __BuildControlRequiredFieldValidator2()
            parser.AddParsedSubObject(portRequiredValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            userNameValidator = __BuildControlRequiredFieldValidator3()
            parser.AddParsedSubObject(userNameValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            passwordValidator = __BuildControlRequiredFieldValidator4()
            parser.AddParsedSubObject(passwordValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            netBIOSValidator = __BuildControlRequiredFieldValidator5()
            parser.AddParsedSubObject(netBIOSValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            ldapValidator = __BuildControlRequiredFieldValidator6()
            parser.AddParsedSubObject(ldapValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            emergencyPasswordValidator = __BuildControlRequiredFieldValidator7()
            parser.AddParsedSubObject(emergencyPasswordValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            portNumberValidator = __BuildControlRegularExpressionValidator3()
            parser.AddParsedSubObject(portNumberValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            summary = __BuildControlValidationSummary1()
            parser.AddParsedSubObject(summary)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "        </div>" & vbCrLf & "        "))
            Return ctrl
        End Function

        Private Function __BuildControlform1() As HtmlForm
            Dim ctrl As HtmlForm = New HtmlForm()
            form1 = ctrl
            ctrl.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim toolTipManager As Telerik.Web.UI.RadToolTipManager
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
            Dim panel As Telerik.Web.UI.RadAjaxPanel
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            toolTipManager = __BuildControlRadToolTipManager1()
            parser.AddParsedSubObject(toolTipManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            panel = __BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
            Return ctrl
        End Function

        Private Sub __BuildControlTree(ByVal pageControl As setup_systemsettings_aspx)
            pageControl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = pageControl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body class=""helpBody"">" & vbCrLf & "    "))
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
            Request.ValidateInput()
        End Sub

        Public Overrides Function GetTypeHashCode() As Integer
            Return -617519831
        End Function

        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
