Imports System.Globalization
Imports Telerik.Web.UI
Imports Telerik.Web.UI.Barcode
Imports TwoFactor
Imports Telerik.Web.UI.Calendar
Imports System.Collections.Generic
Imports System.Text.RegularExpressions

Partial Class preferences_default
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Runs its setup only on the first request. On postbacks the controls keep their state, which
    ''' avoids adding the frequency and locale items a second time. Most settings below are read
    ''' from Session, after the user-settings loader that matches the session's authentication mode
    ''' has run.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then

            ' Receives the request's absolute path and is called before any other setup step.
            QuerySessionStatus(Request.Url.AbsolutePath.ToString())

            ' Forms-authenticated sessions load settings through QueryUserSettings. Other sessions
            ' use QueryADAuthenticationDetails with the UserID and False.
            If (HttpContext.Current.Session("FormsBasedAuthentication") = True) Then
                QueryUserSettings()
            Else
                QueryADAuthenticationDetails(HttpContext.Current.Session("UserID"), False)
            End If

            QueryUsersPasswordsKeys(HttpContext.Current.Session("UserID"))

            ' Builds the password-list tree, from which the user chooses the list saved as the
            ' home-page selection.
            BindTreeViewToDataSet(RadTreeView1)

            ' Notifications 
            ReceiveDailyAuditReport.SelectedValue = Session("ReceiveDailyAuditReport")

            ' Item 0 of RadioButtonList3 means "notify". The frequency panel is shown only in that
            ' case, so the client starts with the panel hidden when notifications are off.
            If Session("NotifyExpiringPasswords") = True Then
                RadioButtonList3.Items(0).Selected = True
                ReportFrequency.Style("Display") = "block"
            Else
                RadioButtonList3.Items(1).Selected = True
                ReportFrequency.Style("Display") = "none"
            End If

            ' The values D, W and M are compared with the stored ExpiringPasswordsFrequency. If no
            ' value matches, this loop marks no item as selected.
            RadComboBox2.Items.Add(New Telerik.Web.UI.RadComboBoxItem("Daily", "D"))
            RadComboBox2.Items.Add(New Telerik.Web.UI.RadComboBoxItem("Weekly", "W"))
            RadComboBox2.Items.Add(New Telerik.Web.UI.RadComboBoxItem("Monthly", "M"))

            For i As Integer = 0 To RadComboBox2.Items.Count - 1
                If RadComboBox2.Items(i).Value = Session("ExpiringPasswordsFrequency") Then
                    RadComboBox2.Items(i).Selected = True
                End If
            Next

            ' Membership in notification groups takes notification control away from the user. The
            ' button is disabled and the shared policy label is shown.
            If Session("UserHasNotificationGroups") = True Then
                NotificationAlert.Visible = True
                UserAccountPolicyLabel.Visible = True
                NotificationsButton.Enabled = False
            End If

            ' Each report is checked separately by name. The user keeps control of a report unless
            ' a group already delivers it.
            If QueryUserHasNotificationGroups("Daily Audit Report", Session("UserID")) Then
                ReceiveDailyAuditReportAlert.Visible = True
                UserAccountPolicyLabel.Visible = True
                ReceiveDailyAuditReport.Enabled = False
            End If
            If QueryUserHasNotificationGroups("Expiring Passwords Report", Session("UserID")) Then
                ExpiringPasswordsAlert.Visible = True
                UserAccountPolicyLabel.Visible = True
                RadioButtonList3.Enabled = False
            End If

            ' Miscellaneous
            PopulateLocaleCombobox()

            RadioButtonList1.SelectedValue = Session("PasswordVisibility")
            AutoGenerateRadio.SelectedValue = Session("AutoGeneratePasswords")
            EnableSearchStickiness.SelectedValue = Session("EnableSearchStickiness")
            Populate_PasswordListTemplates_Combo()

            ' An empty stored culture leaves the combo at its default item rather than selecting a
            ' blank value.
            If Not Session("UserCultureInfo").ToString = "" Then
                LocaleComboBox.SelectedValue = Session("UserCultureInfo")
            End If

            If Not Session("ShowActionsToolbar").ToString = "" Then
                ShowActionsToolbar.SelectedValue = Session("ShowActionsToolbar")
            End If

            ClickToOpenNavMenu.SelectedValue = Session("ClickToOpenNavMenu")

            ' Authentication
            AuthenticationOption.SelectedValue = Session("AuthenticationOption")

            ' Option value 8 is the only option that shows the second password panel.
            If Session("AuthenticationOption").ToString = "8" Then
                AuthPassword2.Style("Display") = "block"

                ' The stored separate password is written into the textbox's value attribute. It
                ' is then removed from Session, so after this render it lives only in the page.
                SeparatePassword.Attributes.Add("value", Session("SeparatePassword").ToString)
                Session("SeparatePassword") = Nothing
            Else
                AuthPassword2.Style("Display") = "none"
            End If

            ' Shows the minimum PIN length that ValidateScrambleDetails enforces on save.
            ScramblePadMinPinLength.Text = "(Minimum length is : " & Session("ScramblePadMinPinLength") & ")"
            If Session("ScramblePadPin") <> "" Then
                ScramblePadPin.Text = Session("ScramblePadPin")
            End If

            ' In forms mode the passthrough and two-factor items are renamed to describe
            ' forms-based variants. The manual AD items and the separate-password item are hidden.
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then

                AuthenticationOption.Items.FindItemByText("Passthrough AD Authentication").Text = "Only Forms Based Authentication"
                AuthenticationOption.Items.FindItemByText("Google Authenticator").Text = "Forms and Google Authenticator"
                AuthenticationOption.Items.FindItemByText("RSA SecurID Authentication").Text = "Forms and RSA SecurID Authentication"
                AuthenticationOption.Items.FindItemByText("ScramblePad Authentication").Text = "Forms and ScramblePad Authentication"

                AuthenticationOption.Items.FindItemByText("Manual AD Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and Google Authenticator").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and ScramblePad Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Separate Password").Visible = False

            End If

            ' The tab strip and the multipage must take the same index, or the selected tab and
            ' the visible page fall out of step.
            If Request.QueryString("SelectedTab") = "Email Notifications" Then
                RadTabStrip1.SelectedIndex = 2
                RadMultiPage1.SelectedIndex = 2
            End If

            ' For internet access, every item except the system-wide option is disabled. The user
            ' can keep the current choice or fall back to system-wide settings.
            If Session("AccessViaInternet") = True Then
                AuthenticationOption.Items.FindItemByText("Use the System Wide Authentication Settings").Enabled = True
                AuthenticationOption.Items.FindItemByText("Passthrough AD Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Google Authenticator").Enabled = False
                AuthenticationOption.Items.FindItemByText("RSA SecurID Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("ScramblePad Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Manual AD Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Manual AD and Google Authenticator").Enabled = False
                AuthenticationOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Manual AD and ScramblePad Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Separate Password").Enabled = False
            End If

            ' With no stored key, there is nothing to show or clear. Only Generate stays usable.
            If Session("GoogleTFSecretKey") Is Nothing OrElse IsDBNull(Session("GoogleTFSecretKey")) Then
                ShowButton.Enabled = False
                ClearButton.Enabled = False
                RadBarcode1.Visible = False
            Else
                Dim gGoogleTOTP As New GoogleTOTP
                Dim strQRCodeText As String
                Dim strStartTextPos As Integer
                Dim strLastTextPos As Integer
                Dim SecretKeyTxt As String
                Dim AccountNameTxt As String

                ' The stored key is Base32-encoded for use in the otpauth URI and for display.
                HiddenGoogleSecretKey.Text = Transcoder.Base32Encode(Session("GoogleTFSecretKey"))

                AccountNameTxt = "Passwordstate-" & Session("UserID")
                ' Backslashes become hyphens in the account label, so "DOMAIN\jsmith" appears as
                ' "DOMAIN-jsmith" after the fixed prefix.
                AccountNameTxt = AccountNameTxt.Replace("\", "-")

                ' Builds the otpauth TOTP URI that authenticator apps read from the QR code: the
                ' account label, then the secret query parameter.
                strQRCodeText = String.Format("otpauth://totp/{0}?secret={1}", AccountNameTxt, HiddenGoogleSecretKey.Text)
                RadBarcode1.Text = strQRCodeText
                ' The QR settings are medium error correction, byte mode, version 6 and dot size
                ' 5, rendered as SVG/VML. These lines are identical in GenerateButton_Click.
                RadBarcode1.QRCodeSettings.ErrorCorrectionLevel = Modes.ErrorCorrectionLevel.M
                RadBarcode1.QRCodeSettings.Mode = Modes.CodeMode.Byte
                RadBarcode1.QRCodeSettings.Version = 6
                RadBarcode1.OutputType = BarcodeOutputType.SVG_VML
                RadBarcode1.QRCodeSettings.DotSize = 5

                strStartTextPos = RadBarcode1.Text.IndexOf("?")
                strLastTextPos = RadBarcode1.Text.Length

                SecretKeyTxt = RadBarcode1.Text.Substring(strStartTextPos + 8, strLastTextPos - strStartTextPos - 8)

                ' The visible box shows only stars. The real secret stays in
                ' HiddenGoogleSecretKey, where ShowButton_Click reads it to reveal the secret.
                SecretKey.Text = MaskPassword(SecretKeyTxt)
                HiddenGoogleSecretKey.Text = SecretKeyTxt

                ' The QR code stays hidden until Show is pressed. Generate is disabled because a
                ' key already exists and must be cleared first.
                RadBarcode1.Visible = False
                GenerateButton.Enabled = False

            End If

            ' Get User Account Policy Options
            Dim UserAccountPolicy() As String = System.Web.HttpContext.Current.Session("UserAccountPolicyValues").ToString().Split("¿"c)
            ' UserAccountPolicyValues is split on "¿", and this code reads fields 0 through 6, so
            ' the value must contain at least seven fields. Any non-empty field locks its control
            ' and shows its alert. For example, "¿¿x¿¿¿¿" locks only search stickiness (field 2).
            Dim DisplayPolicyWarning As Boolean = False
            If Not UserAccountPolicy(0) = "" Then
                RadioButtonList1.Enabled = False
                PasswordVisibilityAlert.Visible = True
                DisplayPolicyWarning = True
            End If
            If Not UserAccountPolicy(1) = "" Then
                AutoGenerateRadio.Enabled = False
                AutoGeneratePasswordAlert.Visible = True
                DisplayPolicyWarning = True
            End If
            If Not UserAccountPolicy(2) = "" Then
                EnableSearchStickiness.Enabled = False
                EnableSearchStickinessAlert.Visible = True
                DisplayPolicyWarning = True
            End If
            If Not UserAccountPolicy(3) = "" Then
                ShowActionsToolbar.Enabled = False
                ShowActionsToolbarAlert.Visible = True
                DisplayPolicyWarning = True
            End If
            If Not UserAccountPolicy(4) = "" Then
                ClickToOpenNavMenu.Enabled = False
                ClickToOpenNavMenuAlert.Visible = True
                DisplayPolicyWarning = True
            End If
            If Not UserAccountPolicy(5) = "" Then
                LocaleComboBox.Enabled = False
                LocaleAlert.Visible = True
                DisplayPolicyWarning = True
            End If
            If Not UserAccountPolicy(6) = "" Then
                AuthenticationOption.Enabled = False
                AuthenticationOptionAlert.Visible = True
                DisplayPolicyWarning = True
            End If
            If DisplayPolicyWarning Then
                UserAccountPolicyLabel.Visible = True
            End If
            ' End Get User Account Policy Options

            If Session("PassiveNode") = True Then
                ' Disabling the save buttons is not enough on its own for link buttons. "return
                ' false;" stops the client click from posting back, and the disabled CSS class
                ' shows the state.
                SaveButton.Enabled = False
                SaveButton.Attributes("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"

                SaveCloseButton.Enabled = False
                SaveCloseButton.Attributes("OnClick") = "return false;"
                SaveCloseButton.CssClass = "LinkButton_Disabled"

                GeneratePinButton.Visible = False
            End If


        End If ' IsPostBack
    End Sub

    ''' <summary>
    ''' Turns the user's accessible password lists into a flat list of (ID, ParentID, Text) items
    ''' under a synthetic root with ID 0, then lets the tree control build the hierarchy. A second
    ''' pass over the same rows sets icons, tooltips, selection and expansion on the bound nodes.
    ''' </summary>
    Public Sub BindTreeViewToDataSet(treeView As RadTreeView)
        Dim PasswordListsDataTable As New DataTable
        PasswordListsDataTable = QueryPasswordListAccess("")

        Dim Settings As RadTreeNode
        Dim TreeList As New List(Of SiteDataItem)()
        TreeList.Add(New SiteDataItem(0, 0, "Passwords Home"))

        If PasswordListsDataTable.Rows.Count = 0 Then
            ' Do Nothing
        Else
            For Each dRow As DataRow In PasswordListsDataTable.Rows
                ' An empty or zero ParentListID puts the list directly under the root.
                If Not dRow("ParentListID").ToString = "" Then
                    If CInt(dRow("ParentListID").ToString) = 0 Then
                        TreeList.Add(New SiteDataItem(dRow("PasswordListID"), 0, dRow("PasswordList")))
                    Else
                        ' Check to see if the user is actually able to see the parent node because of permissions
                        If ParentNodeExists(PasswordListsDataTable, dRow("ParentListID")) = True Then
                            ' A child is nested only when its parent row is also in the user's
                            ' result set. For example, list 12 with parent 5, when list 5 is not
                            ' returned, attaches to root 0 so it stays reachable.
                            TreeList.Add(New SiteDataItem(dRow("PasswordListID"), dRow("ParentListID"), dRow("PasswordList")))
                        Else
                            TreeList.Add(New SiteDataItem(dRow("PasswordListID"), 0, dRow("PasswordList")))
                        End If
                    End If
                Else
                    TreeList.Add(New SiteDataItem(dRow("PasswordListID"), 0, dRow("PasswordList")))
                End If
            Next
        End If

        ' set treeview bindings
        treeView.DataTextField = "Text"
        ' The value field is also the ID, so FindNodeByValue can locate nodes by PasswordListID in
        ' the pass below.
        treeView.DataFieldID = "ID"
        treeView.DataFieldParentID = "ParentID"
        treeView.DataValueField = "ID"
        treeView.DataSource = TreeList
        treeView.DataBind()

        ' set images and expanded state:
        Settings = treeView.FindNodeByValue("0")
        ' The root node is found by the value "0" given to it above. It starts selected and
        ' expanded.
        Settings.ImageUrl = "~/images/nav-osc.png"
        Settings.Selected = True
        Settings.Expanded = True

        For Each dRow As DataRow In PasswordListsDataTable.Rows
            ' A list matching HP_PasswordListID is also marked selected. The root was selected
            ' earlier.
            Settings = treeView.FindNodeByValue(dRow("PasswordListID"))
            If Session("HP_PasswordListID") = dRow("PasswordListID") Then
                Settings.Selected = True
            End If
            Settings.ToolTip = dRow("Description")

            ' Icon priority: folders first, then a custom lookup image if one is named, otherwise
            ' the default key bullet.
            If dRow("Folder").ToString = "True" Then
                Settings.ImageUrl = "~/images/folder.png"
            ElseIf Not dRow("ImageFileName").ToString = "" Then
                Settings.ImageUrl = "~/images/LookupImages/" & dRow("ImageFileName").ToString
            Else
                Settings.ImageUrl = "~/images/bullet_key.png"
            End If

            ' Only the exact text "False" collapses a node. Any other value, including an empty
            ' one, leaves it expanded.
            If dRow("Expanded").ToString = "False" Then
                Settings.Expanded = False
            Else
                Settings.Expanded = True
            End If
        Next

        PasswordListsDataTable.Dispose()

    End Sub

    ''' <summary>
    ''' Compares IDs as strings and scans every row without stopping early. Returns True if any
    ''' row's PasswordListID equals ParentListID.
    ''' </summary>
    Public Function ParentNodeExists(dataTable As DataTable, ParentListID As String) As Boolean
        Dim ReturnValue As Boolean = False

        For Each dRow As DataRow In dataTable.Rows
            If ParentListID = dRow("PasswordListID").ToString Then
                ReturnValue = True
            End If
        Next

        Return ReturnValue
    End Function

    ''' <summary>
    ''' Both save buttons share SavePreferences and differ only in the Redirect flag passed to the
    ''' client script.
    ''' </summary>
    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        SavePreferences(False)
    End Sub

    Protected Sub SaveCloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveCloseButton.Click
        SavePreferences(True)
    End Sub

    ''' <summary>
    ''' Nothing is saved unless the PIN validation passes. When it fails, ValidateScrambleDetails
    ''' has already shown its alert.
    ''' </summary>
    Public Sub SavePreferences(ByVal Redirect As Boolean)

        If ValidateScrambleDetails() = True Then

            ' An empty PIN is stored as an empty string, so a cleared PIN is saved as cleared.
            If ScramblePadPin.Text = "" Then
                UpdateScramblePadPin("", Session("UserID"))
            Else
                UpdateScramblePadPin(ScramblePadPin.Text, Session("UserID"))
            End If

            ' Turning stickiness off also clears any stored search term in the current session.
            If EnableSearchStickiness.SelectedValue = "False" Then
                Session("RadFilter_SearchTerm") = ""
            End If

            ' Saves every preference in one call. The Google key comes from Session, so it holds
            ' whatever Generate or Clear left there: a new key, the loaded one, or Nothing.
            UpdateUserPreferences(RadTreeView1.SelectedValue, RadioButtonList3.SelectedItem.Value, RadComboBox2.SelectedValue, RadioButtonList1.SelectedItem.Value, AutoGenerateRadio.SelectedValue, LocaleComboBox.SelectedValue, CInt(ShowActionsToolbar.SelectedValue), ReceiveDailyAuditReport.SelectedValue, DefaultPasswordListTemplate.SelectedValue, EnableSearchStickiness.SelectedValue, AuthenticationOption.SelectedValue, SeparatePassword.Text, ClickToOpenNavMenu.SelectedValue, Session("GoogleTFSecretKey"))

            ' Clears the sensitive values from Session after the save so they are not kept between
            ' requests.
            Session("SeparatePassword") = Nothing
            Session("ScramblePadPin") = Nothing
            Session("GoogleTFSecretKey") = Nothing


            ' Need to add this statement to refresh the browser page after they save the profile preferences, as they may turn on/off the Expiring Passwords Report and we want to reflect that change on screen
            Dim Script As String = "PreferencesSaved('" & Redirect & "');"
            ' Concatenating the Boolean gives "True" or "False", so the client's PreferencesSaved
            ' receives that text and decides whether to redirect.
            System.Web.UI.ScriptManager.RegisterStartupScript(Me, Me.GetType(), "RunJavascript", Script.ToString(), True)

        End If


    End Sub

    ''' <summary>
    ''' Passes the session's minimum PIN length twice, together with fixed flags, and puts the
    ''' result in the PIN box. The PIN is saved only through SavePreferences.
    ''' </summary>
    Protected Sub GeneratePinButton_Click(sender As Object, e As ImageClickEventArgs) Handles GeneratePinButton.Click
        Dim Pin As String = ""
        Pin = RandomPassword.Generate(True, False, Session("ScramblePadMinPinLength"), Session("ScramblePadMinPinLength"), False, False, True, False, False, False, "", False, "", 0, 0, "P", "D")
        ScramblePadPin.Text = Pin
    End Sub

    Protected Sub NotificationsButton_Click(sender As Object, e As EventArgs) Handles NotificationsButton.Click
        Response.Redirect("notifications.aspx")
    End Sub

    ''' <summary>
    ''' Lists specific and installed Win32 cultures, shown as "Display name - short date pattern"
    ''' with the culture name as the value, for example "en-US". Items are sorted first. The
    ''' system-wide item (value "") and a separator are inserted afterwards at positions 0 and 1 so
    ''' they stay at the top.
    ''' </summary>
    Public Sub PopulateLocaleCombobox()

        Dim rCBITem1 As RadComboBoxItem
        Dim rCBITem2 As RadComboBoxItem

        Dim i As Integer = 0
        Dim Cultures As CultureInfo() = System.Globalization.CultureInfo.GetCultures(CultureTypes.SpecificCultures Or CultureTypes.InstalledWin32Cultures)
        For Each Culture As CultureInfo In Cultures
            Dim rCBITem As New RadComboBoxItem
            rCBITem.Text = Culture.DisplayName & " - " & Culture.DateTimeFormat.ShortDatePattern
            rCBITem.Value = Culture.Name

            LocaleComboBox.Items.Insert(i, rCBITem)
            i += 1
        Next

        LocaleComboBox.Items.Sort()

        ' Add the "Use System Wide Locale Setting" option, and also line below it, separator
        rCBITem1 = New RadComboBoxItem
        rCBITem1.Text = "Use System Wide Locale Setting"
        rCBITem1.Value = ""
        LocaleComboBox.Items.Insert(0, rCBITem1)

        rCBITem2 = New RadComboBoxItem
        rCBITem2.Text = ""
        rCBITem2.IsSeparator = True
        LocaleComboBox.Items.Insert(1, rCBITem2)

    End Sub

    ''' <summary>
    ''' Inserts templates starting at index 2, so the combo must already hold at least two items,
    ''' which stay ahead of the templates. Each template is marked selected when it matches the
    ''' applicable default.
    ''' </summary>
    Public Sub Populate_PasswordListTemplates_Combo()

        Dim i As Integer = 2

        Dim PasswordListTemplatesDataTable As DataTable
        Dim rCBITem As RadComboBoxItem
        PasswordListTemplatesDataTable = QueryAllPasswordListTemplates("")

        For Each dRow As DataRow In PasswordListTemplatesDataTable.Rows
            rCBITem = New RadComboBoxItem
            rCBITem.Text = dRow("PasswordList")
            rCBITem.Value = dRow("PasswordListTemplateID")
            rCBITem.ToolTip = dRow("Description")

            If dRow("ImageFileName").ToString = "" Then
                rCBITem.ImageUrl = "~/images/bullet_key.png"
            Else
                rCBITem.ImageUrl = "/images/LookupImages/" & dRow("ImageFileName").ToString
            End If

            DefaultPasswordListTemplate.Items.Insert(i, rCBITem)
            i += 1

            ' Get personal or systrem wide template selected
            If Session("AllowPersonalDefaultTemplate") = True Then
                ' A personal default of "0" means no personal choice, so selection falls back to
                ' the system-wide default. For example, personal "0" with system "3" selects
                ' template 3.
                If Session("DefaultPasswordListTemplate") <> "0" Then
                    If Session("DefaultPasswordListTemplate").ToString = dRow("PasswordListTemplateID") Then
                        rCBITem.Selected = True
                    End If
                Else
                    If Session("SystemWideDefaultPasswordListTemplate").ToString = dRow("PasswordListTemplateID") Then
                        rCBITem.Selected = True
                    End If
                End If
            Else
                If Session("SystemWideDefaultPasswordListTemplate").ToString = dRow("PasswordListTemplateID") Then
                    rCBITem.Selected = True
                End If
            End If
            ' End Get personal or systrem wide template selected
        Next

        ' When personal defaults are not allowed, the combo is locked and the system-wide notice
        ' is shown.
        If Session("AllowPersonalDefaultTemplate") = False Then
            DefaultPasswordListTemplate.Enabled = False
            UsingSysteWideTemplate.Visible = True
        Else
            UsingSysteWideTemplate.Visible = False
        End If

        DefaultPasswordListTemplate.DataBind()
        DefaultPasswordListTemplate.SortItems()

    End Sub

    ''' <summary>
    ''' Options 4 and 7 require a numeric PIN of at least the minimum length, and both messages can
    ''' build up. For example, with a minimum of 6, "12a" produces both. For other options the PIN
    ''' is optional, but a PIN that is entered is checked the same way.
    ''' </summary>
    Public Function ValidateScrambleDetails() As Boolean
        Dim ReturnValue As Boolean = True
        Dim Message As String = ""

        If AuthenticationOption.SelectedValue = 4 Or AuthenticationOption.SelectedValue = 7 Then
            If Not IsNumeric(ScramblePadPin.Text) Then
                ReturnValue = False
                Message = "Please enter a valid number for the ScramblePad Pin Number.\n"
            End If
            If ScramblePadPin.Text.Length < Session("ScramblePadMinPinLength") Then
                ReturnValue = False
                Message = Message & "Please ensure the ScramblePad Pin Number is of the required length.\n"
            End If
        Else
            If ScramblePadPin.Text <> "" Then
                If Not IsNumeric(ScramblePadPin.Text) Then
                    ReturnValue = False
                    Message = "Please either clear the ScramblePad Pin Number, or enter a valid number.\n"
                ElseIf ScramblePadPin.Text.Length < Session("ScramblePadMinPinLength") Then
                    ReturnValue = False
                    Message = "Please ensure the ScramblePad Pin Number is of the required length.\n"
                End If
            End If
        End If

        ' In forms mode, PIN errors are dropped unless option 4 or 7 is chosen.
        If HttpContext.Current.Session("FormsBasedAuthentication") = True AndAlso Not (AuthenticationOption.SelectedValue = 4 Or AuthenticationOption.SelectedValue = 7) Then
            Message = ""
            ReturnValue = True
        End If

        If Message <> "" Then
            ' The "\n" sequences are JavaScript escapes inside the alert text, so each problem
            ' appears on its own line.
            RadAjaxManager1.Alert(Message)
        End If

        Return ReturnValue
    End Function

    ''' <summary>
    ''' Accepts only digits with an optional leading minus. "12" and "-12" pass. "1-2", "1.5", " 12"
    ''' and "" fail, because either a character falls outside 0-9 and "-", or the whole string does
    ''' not match one of the two anchored patterns.
    ''' </summary>
    Public Shared Function IsNumeric(strVal As String) As Boolean
        Dim blnIsNum As Boolean
        Dim regexNotNum As New Regex("[^0-9-]")
        Dim regexIsNum As New Regex("^-[0-9]+$|^[0-9]+$")
        Dim iResult As Integer = If(regexNotNum.IsMatch(strVal) OrElse Not regexIsNum.IsMatch(strVal), 0, 1)

        blnIsNum = If(iResult <> 0, True, False)

        Return blnIsNum

    End Function

    ''' <summary>
    ''' Stores a new key in Session only. It is persisted when SavePreferences passes
    ''' Session("GoogleTFSecretKey"). The Base32 secret and the QR code are shown unmasked right
    ''' away so the user can enrol.
    ''' </summary>
    Protected Sub GenerateButton_Click(sender As Object, e As EventArgs) Handles GenerateButton.Click
        Dim gGoogleTOTP As New GoogleTOTP

        Session("GoogleTFSecretKey") = gGoogleTOTP.GenerateEncryptedGoogleTFSecretKey()

        Dim strQRCodeText As String
        Dim AccountNameTxt As String

        HiddenGoogleSecretKey.Text = Transcoder.Base32Encode(Session("GoogleTFSecretKey"))

        AccountNameTxt = "Passwordstate-" & Session("UserID")
        AccountNameTxt = AccountNameTxt.Replace("\", "-")

        strQRCodeText = String.Format("otpauth://totp/{0}?secret={1}", AccountNameTxt, HiddenGoogleSecretKey.Text)
        RadBarcode1.Text = strQRCodeText
        RadBarcode1.QRCodeSettings.ErrorCorrectionLevel = Modes.ErrorCorrectionLevel.M
        RadBarcode1.QRCodeSettings.Mode = Modes.CodeMode.Byte
        RadBarcode1.QRCodeSettings.Version = 6
        RadBarcode1.OutputType = BarcodeOutputType.SVG_VML
        RadBarcode1.QRCodeSettings.DotSize = 5

        SecretKey.Text = HiddenGoogleSecretKey.Text

        ' Show stays disabled because the key is already visible. Clear is the only way back to
        ' Generate.
        ShowButton.Enabled = False
        ClearButton.Enabled = True
        GenerateButton.Enabled = False

        RadBarcode1.Visible = True

    End Sub

    ''' <summary>
    ''' Clearing the session key means the next save passes Nothing. The authentication choice is
    ''' reset to the system-wide item.
    ''' </summary>
    Protected Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click
        SecretKey.Text = ""

        Session("GoogleTFSecretKey") = Nothing

        ShowButton.Enabled = False
        ClearButton.Enabled = False
        GenerateButton.Enabled = True

        RadBarcode1.Visible = False

        AuthenticationOption.FindItemByText("Use the System Wide Authentication Settings").Selected = True
    End Sub

    ''' <summary>
    ''' Uses the button's current text as the toggle state. The unmasked secret is always read from
    ''' HiddenGoogleSecretKey.
    ''' </summary>
    Protected Sub ShowButton_Click(sender As Object, e As EventArgs) Handles ShowButton.Click
        If ShowButton.Text = "Show" Then
            SecretKey.Text = HiddenGoogleSecretKey.Text
            RadBarcode1.Visible = True
            ShowButton.Text = "Hide"
        Else
            SecretKey.Text = MaskPassword(HiddenGoogleSecretKey.Text)
            RadBarcode1.Visible = False
            ShowButton.Text = "Show"
        End If
    End Sub

    ''' <summary>
    ''' Returns only stars and never shows any characters of the input. With PasswordMaskingLength
    ''' 0, the count equals the input length, with at least one star, so a 16-character key gives 16
    ''' stars. Otherwise the count is the session length, so 8 gives "********" whatever the input.
    ''' </summary>
    Protected Function MaskPassword(strPassword As String) As String
        Dim iLength As Integer = strPassword.Length()
        Dim iMiddleIndex As Integer = 0

        Dim MaskedPassword As String
        MaskedPassword = "*"

        If Session("PasswordMaskingLength") = 0 Then
            ' add first set of stars
            For iMiddleIndex = 0 To iLength - 2
                MaskedPassword = MaskedPassword & "*"
            Next
        Else
            ' add first set of stars
            For iMiddleIndex = 0 To Session("PasswordMaskingLength") - 2
                MaskedPassword = MaskedPassword & "*"
            Next
        End If

        Return MaskedPassword
    End Function

End Class
