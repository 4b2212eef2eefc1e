Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''ShowNewBuildsTo control.
    '''</summary>
    Protected WithEvents ShowNewBuildsTo As Global.System.Web.UI.WebControls.RadioButtonList

    '''<summary>
    '''PasswordstateLogo control.
    '''</summary>
    Protected WithEvents PasswordstateLogo As Global.System.Web.UI.HtmlControls.HtmlImage

    '''<summary>
    '''HACheckForImages control.
    '''</summary>
    Protected WithEvents HACheckForImages As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HelpButton control.
    '''</summary>
    Protected WithEvents HelpButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''SaveButton control.
    '''</summary>
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''RequiredFieldValidator1 control.
    '''</summary>
    Protected WithEvents RequiredFieldValidator1 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''RequiredFieldValidator2 control.
    '''</summary>
    Protected WithEvents RequiredFieldValidator2 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationPage() As Telerik.Web.UI.RadPageView
        Dim pageView As New Telerik.Web.UI.RadPageView()
        AuthenticationPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "AuthenticationPage"
        Dim secondaryCombo, conflictingCombo As Telerik.Web.UI.RadComboBox
        Dim mandatoryList, autoPopList As RadioButtonList
        Dim minPinLengthBox As TextBox
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37774, 1211, True))
        secondaryCombo = __BuildControlSecondaryAuthentication()
        parser.AddParsedSubObject(secondaryCombo)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38985, 696, True))
        conflictingCombo = __BuildControlConflictingAuthentication()
        parser.AddParsedSubObject(conflictingCombo)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(39681, 389, True))
        mandatoryList = __BuildControlGlobalAuthenticationMandatory()
        parser.AddParsedSubObject(mandatoryList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40070, 298, True))
        autoPopList = __BuildControlAutoPopManualUserID()
        parser.AddParsedSubObject(autoPopList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40368, 589, True))
        minPinLengthBox = __BuildControlScramblePadMinPinLength()
        parser.AddParsedSubObject(minPinLengthBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40957, 922, True))
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUAPNoPolicyItem() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "No Policy Required"
        item.Value = "No Policy"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUAPMandatoryItem() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Yes - Mandatory for Each New Session"
        item.Value = "Mandatory"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUAPAcceptanceItem() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Yes - Acceptance Required"
        item.Value = "Acceptance"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlUAPComboBoxItems(ByVal items As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim noPolicyItem As Telerik.Web.UI.RadComboBoxItem = __BuildControlUAPNoPolicyItem()
        items.Add(noPolicyItem)
        Dim mandatoryItem As Telerik.Web.UI.RadComboBoxItem = __BuildControlUAPMandatoryItem()
        items.Add(mandatoryItem)
        Dim acceptanceItem As Telerik.Web.UI.RadComboBoxItem = __BuildControlUAPAcceptanceItem()
        items.Add(acceptanceItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlUAPComboBox() As Telerik.Web.UI.RadComboBox
        Dim comboBox As New Telerik.Web.UI.RadComboBox()
        UAPComboBox = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "UAPComboBox"
        comboBox.Skin = "Windows7"
        comboBox.Width = New Unit(225.0R, UnitType.Pixel)
        __BuildControlUAPComboBoxItems(comboBox.Items)
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSGMandatoryItem() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Yes - Mandatory for Each New Session"
        item.Value = "Mandatory"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSGAcceptanceItem() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Yes - Acceptance Required"
        item.Value = "Acceptance"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlSGPolicyAlertOptionItems(ByVal items As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim mandatoryItem As Telerik.Web.UI.RadComboBoxItem = __BuildControlSGMandatoryItem()
        items.Add(mandatoryItem)
        Dim acceptanceItem As Telerik.Web.UI.RadComboBoxItem = __BuildControlSGAcceptanceItem()
        items.Add(acceptanceItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlSGPolicyAlertOption() As Telerik.Web.UI.RadComboBox
        Dim comboBox As New Telerik.Web.UI.RadComboBox()
        SGPolicyAlertOption = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "SGPolicyAlertOption"
        comboBox.Skin = "Windows7"
        comboBox.Width = New Unit(225.0R, UnitType.Pixel)
        __BuildControlSGPolicyAlertOptionItems(comboBox.Items)
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadEditor1() As Telerik.Web.UI.RadEditor
        Dim editor As New Telerik.Web.UI.RadEditor()
        RadEditor1 = editor
        editor.ApplyStyleSheetSkin(Me)
        editor.ID = "RadEditor1"
        editor.Skin = "Windows7"
        editor.Width = New Unit(100.0R, UnitType.Percentage)
        editor.Height = New Unit(330.0R, UnitType.Pixel)
        editor.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
        editor.ToolbarMode = Telerik.Web.UI.EditorToolbarMode.PageTop
        editor.StripFormattingOnPaste = Telerik.Web.UI.EditorStripFormattingOptions.MSWordRemoveAll
        DirectCast(editor, IAttributeAccessor).SetAttribute("style", "margin-top: 5px;")
        Return editor
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUAPPage() As Telerik.Web.UI.RadPageView
        Dim pageView As New Telerik.Web.UI.RadPageView()
        UAPPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "UAPPage"
        Dim uapCombo, sgCombo As Telerik.Web.UI.RadComboBox
        Dim editor As Telerik.Web.UI.RadEditor
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(41879, 549, True))
        uapCombo = __BuildControlUAPComboBox()
        parser.AddParsedSubObject(uapCombo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""width: 400px;"">" & vbCrLf & "                        Security Group Options<span class=""requiredField"">*</span>" & vbCrLf & "                        "))
        sgCombo = __BuildControlSGPolicyAlertOption()
        parser.AddParsedSubObject(sgCombo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    </table>                   " & vbCrLf & vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                    <strong>Global User Acceptance Policy</strong><br />" & vbCrLf & "                    "))
        editor = __BuildControlRadEditor1()
        parser.AddParsedSubObject(editor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                "))
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNoUpdateCheckItem() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Do not check for new builds"
        item.Value = "0"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlEvery7DaysItem() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Every 7 Days"
        item.Value = "7"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlEvery14DaysItem() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Every 14 Days"
        item.Value = "14"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlEvery30DaysItem() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Every 30 Days"
        item.Value = "30"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlCheckForNewUpdatesItems(ByVal items As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim noCheckItem As Telerik.Web.UI.RadComboBoxItem = __BuildControlNoUpdateCheckItem()
        items.Add(noCheckItem)
        Dim every7Item As Telerik.Web.UI.RadComboBoxItem = __BuildControlEvery7DaysItem()
        items.Add(every7Item)
        Dim every14Item As Telerik.Web.UI.RadComboBoxItem = __BuildControlEvery14DaysItem()
        items.Add(every14Item)
        Dim every30Item As Telerik.Web.UI.RadComboBoxItem = __BuildControlEvery30DaysItem()
        items.Add(every30Item)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckForNewUpdates() As Telerik.Web.UI.RadComboBox
        Dim comboBox As New Telerik.Web.UI.RadComboBox()
        CheckForNewUpdates = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "CheckForNewUpdates"
        comboBox.Skin = "Windows7"
        comboBox.Width = New Unit(225.0R, UnitType.Pixel)
        DirectCast(comboBox, IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        __BuildControlCheckForNewUpdatesItems(comboBox.Items)
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAllUsersItem() As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        item.Selected = True
        item.Text = "All Users of Passwordstate"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSecurityAdminsItem() As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "Only Security Administrators"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlShowNewBuildsToItems(ByVal items As ListItemCollection)
        Dim allUsersItem As ListItem = __BuildControlAllUsersItem()
        items.Add(allUsersItem)
        Dim securityAdminsItem As ListItem = __BuildControlSecurityAdminsItem()
        items.Add(securityAdminsItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlShowNewBuildsTo() As RadioButtonList
        Dim radioList As New RadioButtonList()
        ShowNewBuildsTo = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "ShowNewBuildsTo"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        __BuildControlShowNewBuildsToItems(radioList.Items)
        Return radioList
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckUpdatesPage() As Telerik.Web.UI.RadPageView
        Dim pageView As New Telerik.Web.UI.RadPageView()
        CheckUpdatesPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "CheckUpdatesPage"
        Dim updatesCombo As Telerik.Web.UI.RadComboBox
        Dim showToList As RadioButtonList
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42428, 548, True))
        updatesCombo = __BuildControlCheckForNewUpdates()
        parser.AddParsedSubObject(updatesCombo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Show new build alerts to:</strong>&nbsp;" & vbCrLf & "                    "))
        showToList = __BuildControlShowNewBuildsTo()
        parser.AddParsedSubObject(showToList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                 </div>" & vbCrLf & "                "))
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordstateLogo() As HtmlImage
        Dim image As New HtmlImage()
        PasswordstateLogo = image
        image.ID = "PasswordstateLogo"
        image.Src = ""
        image.Alt = "Passwordstate Home Page"
        image.Border = 0
        Return image
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRestoreLogoButton() As Telerik.Web.UI.RadButton
        Dim button As New Telerik.Web.UI.RadButton()
        RestoreLogoButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "RestoreLogoButton"
        button.Skin = "Windows7"
        button.Text = "Restore Default Logo"
        button.OnClientClicked = "restoreButtonPressed"
        button.CausesValidation = False
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlAsyncUpload1Localization(ByVal localization As Telerik.Web.UI.AsyncUploadStrings)
        localization.[Select] = "Upload New Logo"
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAsyncUpload1() As Telerik.Web.UI.RadAsyncUpload
        Dim upload As New Telerik.Web.UI.RadAsyncUpload()
        AsyncUpload1 = upload
        upload.ApplyStyleSheetSkin(Me)
        upload.ID = "AsyncUpload1"
        upload.Skin = "Windows7"
        upload.OnClientFileUploadFailed = "onUploadFailed"
        upload.OnClientFileSelected = "onFileSelected"
        upload.OnClientFileUploaded = "onFileUploaded"
        upload.OnClientFileUploadRemoved = "OnFileUploadRemoved"
        upload.MaxFileInputsCount = 1
        upload.TemporaryFileExpiration = TimeSpan.Parse("00:05:00")
        upload.TargetFolder = "~/images/logos/"
        DirectCast(upload, IAttributeAccessor).SetAttribute("style", "float: left;")
        __BuildControlAsyncUpload1Localization(upload.Localization)
        Return upload
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCustomLogoPage() As Telerik.Web.UI.RadPageView
        Dim pageView As New Telerik.Web.UI.RadPageView()
        CustomLogoPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "CustomLogoPage"
        Dim logoImage As HtmlImage
        Dim restoreButton As Telerik.Web.UI.RadButton
        Dim upload As Telerik.Web.UI.RadAsyncUpload
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42976, 874, True))
        logoImage = __BuildControlPasswordstateLogo()
        parser.AddParsedSubObject(logoImage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        "))
        restoreButton = __BuildControlRestoreLogoButton()
        parser.AddParsedSubObject(restoreButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        "))
        upload = __BuildControlAsyncUpload1()
        parser.AddParsedSubObject(upload)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf & "                    </div>" & vbCrLf & "                "))
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHACheckForImages() As TextBox
        Dim textBox As New TextBox()
        HACheckForImages = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HACheckForImages"
        textBox.MaxLength = 4
        textBox.Width = New Unit(30.0R, UnitType.Pixel)
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHighAvailabilityPage() As Telerik.Web.UI.RadPageView
        Dim pageView As New Telerik.Web.UI.RadPageView()
        HighAvailabilityPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "HighAvailabilityPage"
        Dim checkForImagesBox As TextBox
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(43850, 382, True))
        checkForImagesBox = __BuildControlHACheckForImages()
        parser.AddParsedSubObject(checkForImagesBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <br /><br /><br />" & vbCrLf & "                    </div>" & vbCrLf & "                "))
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
        Dim multiPage As New Telerik.Web.UI.RadMultiPage()
        RadMultiPage1 = multiPage
        multiPage.ApplyStyleSheetSkin(Me)
        multiPage.ID = "RadMultiPage1"
        multiPage.SelectedIndex = 0
        Dim miscPage, customLogoPageView, highAvailabilityPageView, passwordListOptionsPageView, passwordOptionsPageView, emailOptionsPageView, proxyServerPageView, synchronizationPageView, authenticationPageView, uapPageView, checkUpdatesPageView As Telerik.Web.UI.RadPageView
        Dim parser As IParserAccessor
        multiPage.Width = New Unit(916.0R, UnitType.Pixel)
        multiPage.CssClass = "multiPage"
        multiPage.BorderStyle = BorderStyle.Solid
        multiPage.BorderWidth = New Unit(2.0R, UnitType.Pixel)
        multiPage.BorderColor = System.Drawing.Color.FromArgb(223, 233, 245)
        parser = multiPage
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- Beginning of Miscellaneous Tab -->" & vbCrLf & "                "))
        miscPage = __BuildControlMiscellaneousPage()
        parser.AddParsedSubObject(miscPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Miscellaneous Tab -->" & vbCrLf & vbCrLf & vbCrLf & "                <!-- Beginning of Password List Options Tab -->" & vbCrLf & "                "))
        passwordListOptionsPageView = __BuildControlPasswordListOptionsPage()
        parser.AddParsedSubObject(passwordListOptionsPageView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Password List Options Tab -->" & vbCrLf & vbCrLf & vbCrLf & "                 <!-- Beginning of Password Options Tab -->" & vbCrLf & "                "))
        passwordOptionsPageView = __BuildControlPasswordOptionsPage()
        parser.AddParsedSubObject(passwordOptionsPageView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Password Options Tab -->" & vbCrLf & vbCrLf & vbCrLf & "                <!-- Beginning of Email Options Tab -->" & vbCrLf & "                "))
        emailOptionsPageView = __BuildControlEmailOptionsPage()
        parser.AddParsedSubObject(emailOptionsPageView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Email Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Proxy & Syslog Servers Tab -->" & vbCrLf & "                "))
        proxyServerPageView = __BuildControlProxyServerPage()
        parser.AddParsedSubObject(proxyServerPageView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Proxy Server Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Active Directory Options Tab -->" & vbCrLf & "                "))
        synchronizationPageView = __BuildControlSynchronizationPage()
        parser.AddParsedSubObject(synchronizationPageView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Active Directory Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Authentication Options Tab -->" & vbCrLf & "                "))
        authenticationPageView = __BuildControlAuthenticationPage()
        parser.AddParsedSubObject(authenticationPageView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Authentication Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of User Acceptance Policy Tab -->" & vbCrLf & "                "))
        uapPageView = __BuildControlUAPPage()
        parser.AddParsedSubObject(uapPageView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of User Acceptance Policy Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Check For Updates Tab -->" & vbCrLf & "                "))
        checkUpdatesPageView = __BuildControlCheckUpdatesPage()
        parser.AddParsedSubObject(checkUpdatesPageView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Check For Updates Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Custom Logo Tab -->" & vbCrLf & "                "))
        customLogoPageView = __BuildControlCustomLogoPage()
        parser.AddParsedSubObject(customLogoPageView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Custom Logo Tab -->" & vbCrLf & vbCrLf & "                 <!-- Beginning of High Availability Options Tab -->" & vbCrLf & "                "))
        highAvailabilityPageView = __BuildControlHighAvailabilityPage()
        parser.AddParsedSubObject(highAvailabilityPageView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of High Availability Options Tab -->" & vbCrLf & vbCrLf & "            "))
        Return multiPage
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHelpButton() As LinkButton
        Dim button As New LinkButton()
        HelpButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "HelpButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        button.ToolTip = "Show help information"
        button.OnClientClick = "top.openMyRadWindow('/help/admin/systemsettings/default.aspx', '850', '600'); return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Help"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As LinkButton
        Dim button As New LinkButton()
        SaveButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        button.OnClientClick = "return checkPageValid()"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Save"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        RequiredFieldValidator1 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator1"
        validator.ControlToValidate = "EmailServer"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Email Server is a required field"
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator2() As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        RequiredFieldValidator2 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator2"
        validator.ControlToValidate = "PortNumber"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Port Number is a required field"
        Return validator
    End Function
End Class
End Namespace
