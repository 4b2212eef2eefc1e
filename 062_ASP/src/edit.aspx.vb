Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Text.RegularExpressions

Imports System.Globalization

Public Class admin_users_edit
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Controls declared in the page markup; WithEvents is what lets the Handles clauses below bind
    ''' the Load and Click handlers to them.
    ''' </summary>
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadToolTipManager1 As Global.Telerik.Web.UI.RadToolTipManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents UserLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip
    Protected WithEvents Label5 As Global.System.Web.UI.WebControls.Label
    ''' <summary>
    ''' Holds the account id shown on the page; the e-mail handlers pass UserID.Text as the
    ''' recipient id.
    ''' </summary>
    Protected WithEvents UserID As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents FirstName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label3 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Surname As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label4 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents EmailAddress As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label7 As Global.System.Web.UI.WebControls.Label
    ''' <summary>
    ''' Only shown, and only required, in forms-based mode; PopulateFields fills it with a masked
    ''' value and PostedFormsPassword turns that mask back into the stored password on save.
    ''' </summary>
    Protected WithEvents Password As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents AD_UI1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents CreatedLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label6 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents RoleImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RoleLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label8 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents StatusImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents StatusLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents AccountDetailsPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents PasswordVisibilityRadio As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents Label11 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents AutoGeneratePasswordsRadio As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents Label14 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents EnableSearchStickiness As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents Label12 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents ShowActionsToolbar As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents Label10 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents DefaultPasswordListTemplate As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents LocaleComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents MiscellaneousPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents NotificationsButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents UserHasNotificationGroups1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents UserHasNotificationGroups2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents ReceiveDailyAuditReport As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents UserHasNotificationGroups3 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents NotifyExpiringPasswordsRadio As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents ExpiringPasswordsFrequencyCombo As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents ReportFrequency As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents NotificationsPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents Label13 As Global.System.Web.UI.WebControls.Label
    ''' <summary>
    ''' Six check items whose selected states are saved as one colon-joined string of six Boolean
    ''' words, for example "True:False:False:True:False:False".
    ''' </summary>
    Protected WithEvents TabsToSecure As Global.System.Web.UI.WebControls.CheckBoxList
    ''' <summary>
    ''' Value "1" shows the tabs password panel when the page loads, and value 3 makes
    ''' ValidateScrambleDetails demand a ScramblePad pin.
    ''' </summary>
    Protected WithEvents TabsAuthenticationType As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents TabsPassword As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenerateTabsPasswordButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents EmailTabsPasswordButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents AuthPassword1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadAjaxPanel1 As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents SecureFeaturesPage As Global.Telerik.Web.UI.RadPageView
    ''' <summary>
    ''' Value "4" shows the separate password panel, value 3 makes the ScramblePad pin mandatory,
    ''' and value -1 forces the mandatory flag to False when saving.
    ''' </summary>
    Protected WithEvents SecondaryAuthentication As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents SeparatePassword As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenerateSeparatePasswordButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents EmailSeparatePasswordButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents AuthPassword2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label9 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents AuthenticationOptionMandatory As Global.System.Web.UI.WebControls.RadioButtonList
    ''' <summary>
    ''' Only ever shows a mask; the real pin lives in Session("User_ScramblePadPin"), which
    ''' validation, saving and e-mailing all read instead of this box.
    ''' </summary>
    Protected WithEvents ScramblePadPin As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GeneratePinButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents EmailScramblePadPinButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents ScramblePadMinPinLength As Global.System.Web.UI.WebControls.Label
    Protected WithEvents AuthenticationOptionsPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Global.Telerik.Web.UI.RadMultiPage
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents RequiredFieldValidator1 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator2 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator3 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator4 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents Password_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents EmailValidate As Global.System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' Typed access to the request's profile; CType throws InvalidCastException if the profile
    ''' object is not a DefaultProfile.
    ''' </summary>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Typed access to the running application object as the site's global_asax class.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    ''' <summary>
    ''' All setup runs only on the first request; postbacks rely on view state to keep control
    ''' values, so repeating this would overwrite the user's edits and add the frequency items
    ''' again.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Page.IsPostBack = False Then

            ' The session check runs before any data is read. The locale list is then filled
            ' before PopulateFields, because PopulateFields selects the user's saved culture in it
            ' and that item must already exist.
            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            'Populate the locale drop down list
            PopulateLocaleCombobox()

            'Populate Result set
            PopulateFields()

            FirstName.Focus()

            ' In forms-based mode the password block is shown and its required validator switched
            ' on; otherwise both are turned off so the form can submit without a password.
            If System.Web.HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                'Enable Forms-Based Authentication.....
                AD_UI1.Visible = True
                Password_RequiredFieldValidator.Enabled = True
            Else
                AD_UI1.Visible = False
                Password_RequiredFieldValidator.Enabled = False
            End If

            ' The tab strip and the multi-page are set to the same index so the highlighted tab
            ' matches the visible page; index 2 assumes the notifications tab is third in the
            ' markup.
            If Request.QueryString("SelectedTab") = "Email Notifications" Then
                RadTabStrip1.SelectedIndex = 2
                RadMultiPage1.SelectedIndex = 2
            End If

            ' With an empty group name the check covers the user's notification groups in general;
            ' when it is true, the label is shown and the notifications button is disabled.
            If QueryUserHasNotificationGroups("", Request.QueryString("UserID")) Then
                UserHasNotificationGroups1.Visible = True
                NotificationsButton.Enabled = False
            Else
                UserHasNotificationGroups1.Visible = False
            End If

            ' Same pattern per report: when the check is true, the matching radio list is disabled
            ' so the setting cannot be changed on this page.
            If QueryUserHasNotificationGroups("Daily Audit Report", Request.QueryString("UserID")) Then
                UserHasNotificationGroups2.Visible = True
                ReceiveDailyAuditReport.Enabled = False
            Else
                UserHasNotificationGroups2.Visible = False
            End If

            If QueryUserHasNotificationGroups("Expiring Passwords Report", Request.QueryString("UserID")) Then
                UserHasNotificationGroups3.Visible = True
                NotifyExpiringPasswordsRadio.Enabled = False
            Else
                UserHasNotificationGroups3.Visible = False
            End If

            ' Access over the internet hides the Authentication Options tab.
            If Session("AccessViaInternet") = True Then
                RadTabStrip1.FindTabByText("Authentication Options").Visible = False
            End If

            ' On a passive node saving is blocked three ways: the server-side Enabled flag, an
            ' onclick that cancels the click in the browser, and a disabled look. The generate
            ' buttons are hidden because each of them writes to the database at once.
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.Attributes("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"
                GeneratePinButton.Visible = False
                GenerateTabsPasswordButton.Visible = False
                GenerateSeparatePasswordButton.Visible = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Leaves without saving; the generate buttons may already have written new passwords or pins,
    ''' and this does not undo them.
    ''' </summary>
    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Response.Redirect("default.aspx")
    End Sub

    ''' <summary>
    ''' Builds the locale list from the installed specific cultures, sorts it, then puts a default
    ''' entry and a separator on top.
    ''' </summary>
    Sub PopulateLocaleCombobox()

        Dim i As Integer = 0
        ' Both fixed items are created up front but inserted only after sorting, so the sort
        ' cannot move them away from the top two places.
        Dim myItem As New RadComboBoxItem
        Dim myItem2 As New RadComboBoxItem

        Dim AllCultures() As CultureInfo
        ' The two culture-type flags are combined with Or before the lookup.
        AllCultures = CultureInfo.GetCultures(CultureTypes.SpecificCultures Or CultureTypes.InstalledWin32Cultures)
        For Each item In AllCultures
            Dim itm As New RadComboBoxItem()
            ' Text shows the culture's display name with its short date pattern, for example
            ' "English (United States) - M/d/yyyy", while the value is the culture name, such as
            ' "en-US", which is what gets saved.
            itm.Text = item.DisplayName & " - " & item.DateTimeFormat.ShortDatePattern
            itm.Value = item.Name
            LocaleComboBox.Items.Insert(i, itm)

            i = i + 1
        Next
        ' Sorting happens before the fixed entries are inserted so that they stay at positions 0
        ' and 1.
        LocaleComboBox.Items.Sort()

        'Add leading option - Use Default Locale
        myItem.Text = "Use System Wide Locale Setting"
        ' The empty value is what gets saved when the user keeps the system-wide setting;
        ' PopulateFields only changes the selection when the stored culture is non-empty, so an
        ' empty stored value leaves this entry selected.
        myItem.Value = ""
        LocaleComboBox.Items.Insert(0, myItem)

        myItem2.Text = ""
        ' The integer 1 is implicitly converted to True.
        myItem2.IsSeparator = 1
        LocaleComboBox.Items.Insert(1, myItem2)

    End Sub

    ''' <summary>
    ''' Loads the account named in the query string (lower-cased) and fills every tab from it. It
    ''' also copies the tabs password, the separate password and the pin into session, so later
    ''' postbacks can validate, save and e-mail the real values while the text boxes only show
    ''' masks.
    ''' </summary>
    Sub PopulateFields()

        'Instantiate the result set
        Dim Result_UserList As New DataTable

        ' populate Result_UserList 
        Result_UserList = QueryUser(New String(0) {LCase(Request.QueryString("UserID"))})

        Dim Row As DataRow

        ' No row for the id means the query string does not name a real user, so the visitor is
        ' sent to the error page; Response.Redirect ends the response, so the Else part is not
        ' run.
        If Result_UserList.Rows.Count = 0 Then

            'Must be someone attempting to manipulate the query string : redirect
            Response.Redirect("/error/recordnotfound.aspx")

        Else

            Dim strTempDateString As String
            Dim Count As Integer
            Dim ConfigLocale As CultureInfo
            Dim strActivateDateTemplate, strExpireDateTemplate As DateTimeFormatInfo
            Dim TabsToSecure_Array() As String

            ' Each row overwrites the same controls, so if more than one row is returned the last
            ' one wins.
            For Each Row In Result_UserList.Rows
                ' Header text takes the form "First Last (userid)".
                UserLabel.Text = Row.Item("FirstName").ToString + " " + Row.Item("Surname").ToString + " (" + Row.Item("UserID").ToString + ")"
                UserID.Text = Row.Item("UserID").ToString
                FirstName.Text = Row.Item("FirstName").ToString
                Surname.Text = Row.Item("Surname").ToString
                EmailAddress.Text = Row.Item("EmailAddress").ToString

                'Check whether user has a standard account or is a security administrator
                If QueryIfSecurityAdmin(Row.Item("UserID"), "") Then
                    ' The role image and label depend only on QueryIfSecurityAdmin, called with
                    ' the user id and an empty second argument.
                    RoleImage.ImageUrl = "~/images/securityadmin.gif"
                    RoleLabel.Text = "Security Administrator"
                Else
                    RoleImage.ImageUrl = "~/images/passworduser.gif"
                    RoleLabel.Text = "Standard Account"
                End If

                ' The column value is compared with the string "True", so a Boolean True in the
                ' row matches through VB's implicit conversion.
                If Row.Item("Enabled") = "True" Then
                    StatusImage.ImageUrl = "~/images/enabled.gif"
                    StatusLabel.Text = "Enabled"
                Else
                    StatusImage.ImageUrl = "~/images/disabled.gif"
                    StatusLabel.Text = "Disabled"
                End If

                ' The stored value must equal one of the radio list's item values, otherwise
                ' setting SelectedValue throws.
                ReceiveDailyAuditReport.SelectedValue = Row.Item("ReceiveDailyAuditReport")

                ' Item 0 stands for yes; the frequency block is shown only when notification is
                ' on, so its display style follows the radio.
                If Row.Item("NotifyExpiringPasswords") = True Then
                    NotifyExpiringPasswordsRadio.Items(0).Selected = True
                    ReportFrequency.Style("Display") = "block"
                Else
                    NotifyExpiringPasswordsRadio.Items(1).Selected = True
                    ReportFrequency.Style("Display") = "none"
                End If

                'Populate the Expiring Passwords frequency combo
                ExpiringPasswordsFrequencyCombo.Items.Add(New RadComboBoxItem("Daily", "D"))
                ExpiringPasswordsFrequencyCombo.Items.Add(New RadComboBoxItem("Weekly", "W"))
                ExpiringPasswordsFrequencyCombo.Items.Add(New RadComboBoxItem("Monthly", "M"))

                ' The stored one-letter code (D, W or M) picks the matching item; a code that
                ' matches none leaves the combo's default selection.
                For Count = 0 To ExpiringPasswordsFrequencyCombo.Items.Count - 1
                    If ExpiringPasswordsFrequencyCombo.Items(Count).Value = Row.Item("ExpiringPasswordsFrequency") Then
                        ExpiringPasswordsFrequencyCombo.Items(Count).Selected = True
                    End If
                Next

                ' Item 0 means true and item 1 false; SaveUserDetails reads back
                ' Items(0).Selected, so the item order in the markup must not change.
                If Row.Item("PasswordVisibility") = True Then
                    PasswordVisibilityRadio.Items(0).Selected = True
                Else
                    PasswordVisibilityRadio.Items(1).Selected = True
                End If

                If Row.Item("AutoGeneratePasswords") = True Then
                    AutoGeneratePasswordsRadio.Items(0).Selected = True
                Else
                    AutoGeneratePasswordsRadio.Items(1).Selected = True
                End If

                EnableSearchStickiness.SelectedValue = Row.Item("EnableSearchStickiness")

                ' An empty stored value leaves the radio list's markup default in place.
                If Row.Item("ShowActionsToolbar").ToString <> "" Then
                    ShowActionsToolbar.SelectedValue = Row.Item("ShowActionsToolbar")
                End If

                ' Fills the template combo and selects the user's stored template id.
                Populate_PasswordListTemplates_Combo(Row.Item("DefaultPasswordListTemplate"))

                strTempDateString = ""

                ' The creation date uses the user's own culture when the session has one,
                ' otherwise the system-wide culture. Only the pattern comes from that culture:
                ' en-US gives "{0:M/d/yyyy h:mm tt}", and String.Format then applies it under the
                ' thread's current culture, whose date and time separators replace "/" and ":".
                If Session("UserCultureInfo").ToString <> "" Then
                    ConfigLocale = New CultureInfo(Session("UserCultureInfo").ToString, False)
                    strActivateDateTemplate = ConfigLocale.DateTimeFormat
                    strTempDateString = String.Format("{0:" + strActivateDateTemplate.ShortDatePattern + " " + strActivateDateTemplate.ShortTimePattern + "}", CDate(Row.Item("DateCreated")))
                    CreatedLabel.Text = strTempDateString
                Else
                    ConfigLocale = New CultureInfo(Session("CultureInfo").ToString, False)
                    strExpireDateTemplate = ConfigLocale.DateTimeFormat
                    strTempDateString = String.Format("{0:" + strExpireDateTemplate.ShortDatePattern + " " + strExpireDateTemplate.ShortTimePattern + "}", CDate(Row.Item("DateCreated")))
                    CreatedLabel.Text = strTempDateString
                End If

                ' Set the users locale (if it exists)
                If Row.Item("CultureInfo").ToString <> "" Then
                    LocaleComboBox.SelectedValue = Row.Item("CultureInfo")
                End If

                ' The stored string must hold at least six colon-separated tokens, each "True" or
                ' "False"; each token is implicitly converted to Boolean. For example
                ' "True:False:False:True:False:False" ticks items 0 and 3.
                If Row.Item("TabsToSecure").ToString <> "" Then
                    TabsToSecure_Array = Row.Item("TabsToSecure").Split(New Char() {":"c})
                    TabsToSecure.Items(0).Selected = TabsToSecure_Array(0)
                    TabsToSecure.Items(1).Selected = TabsToSecure_Array(1)
                    TabsToSecure.Items(2).Selected = TabsToSecure_Array(2)
                    TabsToSecure.Items(3).Selected = TabsToSecure_Array(3)
                    TabsToSecure.Items(4).Selected = TabsToSecure_Array(4)
                    TabsToSecure.Items(5).Selected = TabsToSecure_Array(5)
                Else
                    ' An empty stored value leaves all six items unticked.
                    TabsToSecure.Items(0).Selected = False
                    TabsToSecure.Items(1).Selected = False
                    TabsToSecure.Items(2).Selected = False
                    TabsToSecure.Items(3).Selected = False
                    TabsToSecure.Items(4).Selected = False
                    TabsToSecure.Items(5).Selected = False
                End If

                TabsAuthenticationType.SelectedValue = Row.Item("TabsAuthenticationType").ToString

                ' Only type "1" shows the tabs password panel. The real password goes to session,
                ' and the text box gets only a mask through its value attribute, so the stored
                ' text is not written into the page.
                If Row.Item("TabsAuthenticationType").ToString = "1" Then
                    AuthPassword1.Style("Display") = "block"
                    Session("User_TabsPassword") = Row.Item("TabsPassword").ToString
                    TabsPassword.Attributes.Add("value", MaskPassword(Row.Item("TabsPassword").ToString))
                Else
                    AuthPassword1.Style("Display") = "none"
                    ' The session copy is cleared so that a tabs password left from an earlier
                    ' page load cannot be saved with this user.
                    Session("User_TabsPassword") = ""
                End If

                ' The three item texts must exist exactly as written, because FindItemByText
                ' returns Nothing for a missing text and setting Visible on it would throw. Forms
                ' mode offers only the forms option; otherwise the other two options are offered.
                If System.Web.HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                    TabsAuthenticationType.Items.FindItemByText("Use Forms Based Authentication").Visible = True
                    TabsAuthenticationType.Items.FindItemByText("Use Active Directory Authentication").Visible = False
                    TabsAuthenticationType.Items.FindItemByText("Use ScramblePad Authentication").Visible = False
                Else
                    TabsAuthenticationType.Items.FindItemByText("Use Forms Based Authentication").Visible = False
                    TabsAuthenticationType.Items.FindItemByText("Use Active Directory Authentication").Visible = True
                    TabsAuthenticationType.Items.FindItemByText("Use ScramblePad Authentication").Visible = True
                End If
                
                ' Same handling as the tabs type above, but value "4" is the one that shows the
                ' separate password panel.
                SecondaryAuthentication.SelectedValue = Row.Item("SecondaryAuthentication")

                If Row.Item("SecondaryAuthentication").ToString = "4" Then
                    AuthPassword2.Style("Display") = "block"
                    Session("User_SeparatePassword") = Row.Item("SeparatePassword").ToString
                    SeparatePassword.Attributes.Add("value", MaskPassword(Row.Item("SeparatePassword").ToString))
                Else
                    AuthPassword2.Style("Display") = "none"
                    Session("User_SeparatePassword") = ""
                End If

                ScramblePadMinPinLength.Text = "(Minumum length is : " & Session("ScramblePadMinPinLength") & ")"
                AuthenticationOptionMandatory.SelectedValue = Row.Item("AuthenticationOptionMandatory")

                ' The pin is kept in session whatever authentication type is chosen, because
                ' ValidateScrambleDetails checks any pin that is present even when it is optional.
                Session("User_ScramblePadPin") = Row.Item("ScramblePadPin").ToString
                ScramblePadPin.Attributes.Add("value", MaskPassword(Row.Item("ScramblePadPin").ToString))


                If System.Web.HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                    ' Disable the Authentication Options tab if using Forms Based Authentication
                    RadTabStrip1.FindTabByText("Authentication Options").Visible = False

                    ' Reinstate the password with a length of six, otherwise this leads to the authentication requirement ALWAYS forcing the end user to access a user's account through re-entering the password. Leaving the password
                    ' within the html tag as a masked value allows us to bypass this control, and the stored value itself is never written to the page...
                    Password.Attributes.Add("value", MaskPassword(Row.Item("Password").ToString))
                    ' A TextBox in Password mode does not render its Text, so the browser receives
                    ' only the mask from the value attribute. An unchanged field therefore posts
                    ' that mask back, and PostedFormsPassword swaps it for the stored password.
                    Password.TextMode = TextBoxMode.Password
                    Password.Text = Row.Item("Password")
                End If
            Next
        End If

        ' The table is disposed once the controls are filled; the redirect branch ends the
        ' response before it is reached.
        Result_UserList.Dispose()

    End Sub

    ''' <summary>
    ''' Returns only asterisks. With PasswordMaskingLength at 0 the count equals the password length
    ''' ("secret" gives six), except that an empty password still gives one. With a setting of N the
    ''' result is N+1 asterisks, whatever the password is (8 gives nine). PostedFormsPassword relies
    ''' on the same input always giving the same mask.
    ''' </summary>
    Protected Function MaskPassword(ByVal strPassword As String) As String

        Dim Count1 As Integer
        Dim intPasswordLength As Integer = strPassword.Length
        Dim strMaskedPassword As String = "*"

        Count1 = 0

        If Session("PasswordMaskingLength") = 0 Then
            ' The loop runs length-1 times on top of the first asterisk; for a length of 0 or 1
            ' the range 0 to -2 or 0 to -1 is empty.
            For Count1 = 0 To intPasswordLength - 2
                strMaskedPassword = strMaskedPassword + "*"
            Next
        Else
            For Count1 = 0 To Session("PasswordMaskingLength") - 1
                strMaskedPassword = strMaskedPassword + "*"
            Next
        End If
        
        Return strMaskedPassword

    End Function

    ''' <summary>
    ''' All validation and saving happens in SaveUserDetails; the required-field validators have
    ''' already run on the client.
    ''' </summary>
    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click

        SaveUserDetails()

    End Sub

    ''' <summary>
    ''' Generates a new pin and saves it to the database at once, without the Save button, so Cancel
    ''' does not undo it. The ScramblePadMinPinLength session value is passed in both places where
    ''' the password generators below pass 8 and 12.
    ''' </summary>
    Protected Sub GeneratePinButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GeneratePinButton.Click

        Dim strMessage As String

        Dim strNewPassword As String = ""

        ' Create Random Password- 
        '  By default initialSeedInput is left blank. However, the user entered value highlights the use of intialSeedInput.
        '  Note, if a seed is used, a random password NOT be produced each time the function is called. Therefore
        '  this ability ONLY should be used to reproduce the same random password each time

        strNewPassword = RandomPassword.Generate(True, False, Session("ScramblePadMinPinLength"), Session("ScramblePadMinPinLength"), False, False, True, False, False, False, "", False, "", 0, 0, "P", "D")

        ' The session copy is updated first so that validation, saving and the e-mail button all
        ' use the new pin.
        Session("User_ScramblePadPin") = strNewPassword
        ScramblePadPin.Attributes.Add("value", MaskPassword(Session("User_ScramblePadPin")))

        UpdateScramblePadPin(Session("User_ScramblePadPin"), LCase(Request.QueryString("UserID")))

        strMessage = "displayPopupMessage('Pin Number Generated and Saved.');"
        ' Registering through ScriptManager lets the popup show after a partial AJAX postback too;
        ' all the handlers share the "ShowMessage" key.
        System.Web.UI.ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ShowMessage", strMessage.ToString, True)

    End Sub

    ''' <summary>
    ''' Generates and saves a new tabs password right away. It also sends the current tab ticks,
    ''' authentication type, mandatory flag and secondary type, so unsaved changes to those controls
    ''' are written along with the password.
    ''' </summary>
    Protected Sub GenerateTabsPasswordButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenerateTabsPasswordButton.Click

        Dim strTabSecurity As String = ""
        Dim strMessage As String
        Dim strNewPassword As String = ""

        ' Create Random Password- 
        '  By default initialSeedInput is left blank. However, the user entered value highlights the use of intialSeedInput.
        '  Note, if a seed is used, a random password NOT be produced each time the function is called. Therefore
        '  this ability ONLY should be used to reproduce the same random password each time

        strTabSecurity = TabsToSecure.Items(0).Selected & ":" & TabsToSecure.Items(1).Selected & ":" & TabsToSecure.Items(2).Selected & ":" & TabsToSecure.Items(3).Selected & ":" & TabsToSecure.Items(4).Selected & ":" & TabsToSecure.Items(5).Selected

        ' The same argument list is used for the separate password below; the pin generator above
        ' differs in several arguments.
        strNewPassword = RandomPassword.Generate(True, False, 8, 12, True, True, True, True, False, False, "", False, "", 0, 0, "P", "D")

        Session("User_TabsPassword") = strNewPassword
        TabsPassword.Attributes.Add("value", MaskPassword(Session("User_TabsPassword")))

        UpdateTabsPassword(Session("User_TabsPassword"), LCase(Request.QueryString("UserID")), TabsAuthenticationType.SelectedValue, AuthenticationOptionMandatory.SelectedValue, strTabSecurity, SecondaryAuthentication.SelectedValue)

        strMessage = "displayPopupMessage('Password Generated and Saved.');"
        System.Web.UI.ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ShowMessage", strMessage.ToString, True)

    End Sub

    ''' <summary>
    ''' Same flow as the tabs password, but UpdateSeparatePassword takes the secondary type before
    ''' the mandatory flag and the tabs type last, so the argument order differs from
    ''' UpdateTabsPassword.
    ''' </summary>
    Protected Sub GenerateSeparatePasswordButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenerateSeparatePasswordButton.Click

        Dim strTabSecurity As String = ""
        Dim strMessage As String
        Dim strNewPassword As String = ""

        ' Create Random Password- 
        '  By default initialSeedInput is left blank. However, the user entered value highlights the use of intialSeedInput.
        '  Note, if a seed is used, a random password NOT be produced each time the function is called. Therefore
        '  this ability ONLY should be used to reproduce the same random password each time

        strTabSecurity = TabsToSecure.Items(0).Selected & ":" & TabsToSecure.Items(1).Selected & ":" & TabsToSecure.Items(2).Selected & ":" & TabsToSecure.Items(3).Selected & ":" & TabsToSecure.Items(4).Selected & ":" & TabsToSecure.Items(5).Selected

        strNewPassword = RandomPassword.Generate(True, False, 8, 12, True, True, True, True, False, False, "", False, "", 0, 0, "P", "D")

        Session("User_SeparatePassword") = strNewPassword
        SeparatePassword.Attributes.Add("value", MaskPassword(Session("User_SeparatePassword")))

        UpdateSeparatePassword(Session("User_SeparatePassword"), LCase(Request.QueryString("UserID")), SecondaryAuthentication.SelectedValue, AuthenticationOptionMandatory.SelectedValue, strTabSecurity, TabsAuthenticationType.SelectedValue)

        strMessage = "displayPopupMessage('Password Generated and Saved.');"
        System.Web.UI.ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ShowMessage", strMessage.ToString, True)

    End Sub

    ''' <summary>
    ''' Saves the whole form only when the pin checks pass; otherwise ValidateScrambleDetails has
    ''' already shown an alert and the page stays open with the user's edits.
    ''' </summary>
    Sub SaveUserDetails()

        Dim strTabSecurity As String = ""
        Dim boolForceTabsPassword As Boolean = False

        If ValidateScrambleDetails() = True Then

            ' When secondary authentication is -1 the mandatory flag stays False whatever the
            ' radio shows; otherwise the radio's selected value ("True" or "False") is converted
            ' to Boolean.
            If SecondaryAuthentication.SelectedValue() <> -1 Then
                boolForceTabsPassword = AuthenticationOptionMandatory.SelectedValue
            End If

            ' Produces the same six-token form that PopulateFields splits, for example
            ' "False:True:False:False:False:False".
            strTabSecurity = TabsToSecure.Items(0).Selected & ":" & TabsToSecure.Items(1).Selected & ":" & TabsToSecure.Items(2).Selected & ":" & TabsToSecure.Items(3).Selected & ":" & TabsToSecure.Items(4).Selected & ":" & TabsToSecure.Items(5).Selected

            ' The check uses item text while page load tests value "1", so the text and the value
            ' must refer to the same item. Clearing both the box and the session copy means an
            ' empty tabs password is saved for any other type.
            If TabsAuthenticationType.SelectedItem.Text <> "Use Separate Password" Then
                TabsPassword.Text = ""
                Session("User_TabsPassword") = ""
            End If

            ' The forms branch sends the account password with the mask replaced by the stored
            ' value, and does not send the separate password. The other branch sends no account
            ' password but does send the separate password from session.
            If System.Web.HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                'Enable Forms-Based Authentication.....
                UpdateUserAccountForms(LCase(Request.QueryString("UserID")), FirstName.Text, Surname.Text, EmailAddress.Text, PostedFormsPassword(), LocaleComboBox.SelectedValue, NotifyExpiringPasswordsRadio.SelectedValue, ExpiringPasswordsFrequencyCombo.SelectedValue, PasswordVisibilityRadio.Items(0).Selected, AutoGeneratePasswordsRadio.Items(0).Selected, ShowActionsToolbar.SelectedValue, boolForceTabsPassword, ReceiveDailyAuditReport.SelectedValue, DefaultPasswordListTemplate.SelectedValue, strTabSecurity, TabsAuthenticationType.SelectedValue, Session("User_TabsPassword"), EnableSearchStickiness.SelectedValue, SecondaryAuthentication.SelectedValue)
            Else
                UpdateUserAccount(LCase(Request.QueryString("UserID")), FirstName.Text, Surname.Text, EmailAddress.Text, LocaleComboBox.SelectedValue, NotifyExpiringPasswordsRadio.SelectedValue, ExpiringPasswordsFrequencyCombo.SelectedValue, PasswordVisibilityRadio.Items(0).Selected, AutoGeneratePasswordsRadio.Items(0).Selected, ShowActionsToolbar.SelectedValue, boolForceTabsPassword, ReceiveDailyAuditReport.SelectedValue, DefaultPasswordListTemplate.SelectedValue, strTabSecurity, TabsAuthenticationType.SelectedValue, Session("User_TabsPassword"), EnableSearchStickiness.SelectedValue, SecondaryAuthentication.SelectedValue, Session("User_SeparatePassword"))
            End If

            ' The redirect happens only after a save; failed validation never gets here.
            Response.Redirect("default.aspx")

        End If

    End Sub

    ''' <summary>
    ''' Returns what the password box posted, unless it equals the mask of the stored password, in
    ''' which case the stored password is returned. With masking length 0, stored "abc123" masks to
    ''' "******", so a posted "******" gives back "abc123", while any other text is returned as
    ''' typed. If the user no longer exists, the posted text is returned.
    ''' </summary>
    Private Function PostedFormsPassword() As String

        Dim strPassword As String = Password.Text
        Dim Result_UserList As DataTable = QueryUser(New String(0) {LCase(Request.QueryString("UserID"))})

        If Result_UserList.Rows.Count > 0 Then
            Dim strStoredPassword As String = Result_UserList.Rows(0).Item("Password").ToString
            If strPassword = MaskPassword(strStoredPassword) Then
                strPassword = strStoredPassword
            End If
        End If

        Result_UserList.Dispose()

        Return strPassword

    End Function

    Protected Sub NotificationsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotificationsButton.Click

      ' Both query values are URL-encoded; the name is built from the current text boxes, which
      ' may hold unsaved edits.
      Response.Redirect("notifications.aspx?UserID=" & Server.UrlEncode(Request.QueryString("UserID")) & "&Username=" & Server.UrlEncode(FirstName.Text & " " & Surname.Text))

    End Sub

    ''' <summary>
    ''' Adds the password list templates to the combo starting at index 2, below the items already
    ''' in the markup, and selects the one whose id equals the given template id.
    ''' </summary>
    Sub Populate_PasswordListTemplates_Combo(ByVal DefaultPasswordListTemplateID As String)

        Dim myItem As RadComboBoxItem
        Dim Count As Integer
        Dim GetPasswordListTemplates_Result As DataTable
        ' The query gets an empty first filter and the user id from the query string.
        GetPasswordListTemplates_Result = QueryPasswordListTemplates(New String() {"", Request.QueryString("UserID")})

        Count = 2

        For Each Row As Data.DataRow In GetPasswordListTemplates_Result.Rows
            ' Add set of Items for each item in the query result
            myItem = New RadComboBoxItem
            myItem.Text = Row.Item("PasswordList")
            myItem.Value = Row.Item("PasswordListTemplateID")
            myItem.ToolTip = Row.Item("Description")
            ' An empty image name falls back to the default key bullet; otherwise the image comes
            ' from the lookup images folder.
            If Row.Item("ImageFileName").ToString = "" Then
                myItem.ImageUrl = "~/images/bullet_key.png"
            Else
                myItem.ImageUrl = "/images/LookupImages/" & Row.Item("ImageFileName").ToString
            End If
            DefaultPasswordListTemplate.Items.Insert(Count, myItem)

            Count = Count + 1

            ' The string id is compared with the row value through VB's late-bound comparison; a
            ' match selects the new item.
            If DefaultPasswordListTemplateID = Row.Item("PasswordListTemplateID") Then
                myItem.Selected = True
            End If
        Next

        DefaultPasswordListTemplate.DataBind()
        ' Items are sorted after insertion, so their final order does not depend on the order of
        ' the query results.
        DefaultPasswordListTemplate.SortItems()

    End Sub

    ''' <summary>
    ''' Hides VB's own IsNumeric inside this class and accepts only an optional leading minus
    ''' followed by digits: "1234" and "-12" pass, "12-3", "1.5" and "" fail. The first regex
    ''' rejects any character other than a digit or '-', and the second checks the layout of the
    ''' whole string. Regex.IsMatch throws on Nothing, so callers must pass a string.
    ''' </summary>
    Public Shared Function IsNumeric(ByVal strVal As String) As Boolean
        Dim objNotNumericRegEx As New Regex("[^0-9-]")
        Dim objNumericRegEx As New Regex("^-[0-9]+$|^[0-9]+$")
        Return Not objNotNumericRegEx.IsMatch(strVal) AndAlso  _
            objNumericRegEx.IsMatch(strVal)
    End Function

    ''' <summary>
    ''' E-mails the pin currently held in session, which may be a freshly generated one, as an HTML
    ''' snippet. This happens only when the session setting "Password Authentication Details" is
    ''' true; otherwise nothing is sent and no message appears.
    ''' </summary>
    Protected Sub EmailScramblePadPinButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles EmailScramblePadPinButton.Click

        Dim strPasswordDetails As String = ""

        strPasswordDetails = "<strong>Password Type:</strong> ScramblePad Pin Number<br />"
        strPasswordDetails = strPasswordDetails + "<strong>ScramblePad Pin Number:</strong> " & Session("User_ScramblePadPin") & "<br />"

        If Session("Password Authentication Details") = True Then
            'Send email to user
            QueueEmail("Password Authentication Details", UserID.Text, EmailAddress.Text, FirstName.Text, "", "", "", "", "", strPasswordDetails, "", "")

            Dim strMessage As String
            strMessage = "displayPopupMessage('Email Successfully Sent.');"
            System.Web.UI.ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ShowMessage", strMessage.ToString, True)


        End If

    End Sub

    ''' <summary>
    ''' Same as the pin e-mail, but it sends the tabs password from session; that copy is empty
    ''' unless the type is "1" or a password was just generated.
    ''' </summary>
    Protected Sub EmailTabsPasswordButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles EmailTabsPasswordButton.Click

        Dim strPasswordDetails As String = ""

        strPasswordDetails = "<strong>Password Type:</strong> Tabs Security Password<br />"
        strPasswordDetails = strPasswordDetails + "<strong>Password:</strong> " & Session("User_TabsPassword") & "<br />"

        If Session("Password Authentication Details") = True Then
            'Send email to user
            QueueEmail("Password Authentication Details", UserID.Text, EmailAddress.Text, FirstName.Text, "", "", "", "", "", strPasswordDetails, "", "")

            Dim strMessage As String
            strMessage = "displayPopupMessage('Email Successfully Sent.');"
            System.Web.UI.ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ShowMessage", strMessage.ToString, True)

        End If

    End Sub

    ''' <summary>
    ''' Same as the pin e-mail, but it sends the separate password from session; that copy is empty
    ''' unless secondary type "4" was loaded or a password was just generated.
    ''' </summary>
    Protected Sub EmailSeparatePasswordButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles EmailSeparatePasswordButton.Click

        Dim strPasswordDetails As String = ""

        strPasswordDetails = "<strong>Password Type:</strong> Secondary Authentication Password<br />"
        strPasswordDetails = strPasswordDetails + "<strong>Password:</strong> " & Session("User_SeparatePassword") & "<br />"

        If Session("Password Authentication Details") = True Then
            'Send email to user
            QueueEmail("Password Authentication Details", UserID.Text, EmailAddress.Text, FirstName.Text, "", "", "", "", "", strPasswordDetails, "", "")

            Dim strMessage As String
            strMessage = "displayPopupMessage('Email Successfully Sent.');"
            System.Web.UI.ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ShowMessage", strMessage.ToString, True)

        End If

    End Sub


    ''' <summary>
    ''' Checks the session pin, not the text box, and collects every failure into one alert. For
    ''' example, with secondary type 3, pin "12a" and a minimum of 4, both the number and the length
    ''' messages are added. Type 3 on the tabs authentication adds the same checks again, so
    ''' messages can repeat.
    ''' </summary>
    Function ValidateScrambleDetails() As Boolean

        Dim boolSubmit As Boolean
        Dim strMessage As String

        boolSubmit = True

        strMessage = ""

        ' Validate Scramble Pad Pin
        If SecondaryAuthentication.SelectedValue = 3 Then
            ' Scramble Pad Pin MANDATORY as 3 = 2nd level authentication via Scramble Pad Pin

            If IsNumeric(Session("User_ScramblePadPin")) <> True Then
                boolSubmit = False
                ' VB does not treat "\n" as an escape, so the backslash and the n reach the client
                ' alert as two characters.
                strMessage = strMessage & "Please enter a valid number for the ScramblePad Pin Number." & "\n"
            End If

            ' The pin length is compared with the session minimum through late binding; a pin
            ' shorter than the minimum fails.
            If Session("User_ScramblePadPin").Length < Session("ScramblePadMinPinLength") Then
                boolSubmit = False
                strMessage = strMessage & "Please ensure the ScramblePad Pin Number is of the required length." & "\n"
            End If
        Else
            ' Scramble Pad Pin optional
            If Session("User_ScramblePadPin") <> "" Then
                ' Validate Scramble Pad Pin - for instances where Scramble Pad value is inserted
                If IsNumeric(Session("User_ScramblePadPin")) <> True Then
                    boolSubmit = False
                    strMessage = strMessage & "Please either clear the ScramblePad Pin Number, or enter a valid number." & "\n"
                ElseIf Session("User_ScramblePadPin").Length < Session("ScramblePadMinPinLength") Then
                    boolSubmit = False
                    strMessage = strMessage & "Please ensure the ScramblePad Pin Number is of the required length." & "\n"
                End If
            End If
        End If

        ' This check does not depend on the secondary type, so a tabs type of 3 requires a valid
        ' pin even when the secondary check passed.
        If TabsAuthenticationType.SelectedValue = 3 Then
            ' Scramble Pad Pin MANDATORY as 3 = 2nd level authentication via Scramble Pad Pin

            If IsNumeric(Session("User_ScramblePadPin")) <> True Then
                boolSubmit = False
                strMessage = strMessage & "Please enter a valid number for the ScramblePad Pin Number." & "\n"
            End If

            If Session("User_ScramblePadPin").Length < Session("ScramblePadMinPinLength") Then
                boolSubmit = False
                strMessage = strMessage & "Please ensure the ScramblePad Pin Number is of the required length." & "\nYou can set the Pin Number on the 'Authentication Options' tab."
            End If
        End If

        ' Forms-based mode throws away every pin error and always allows the save; in that mode
        ' PopulateFields hides the Authentication Options tab where the pin is set.
        If System.Web.HttpContext.Current.Session("FormsBasedAuthentication") = True Then
            'Enable Forms-Based Authentication.....
            strMessage = ""
            boolSubmit = True
        End If

        If strMessage <> "" Then
            ' The alert goes out only when there is a message; returning False keeps
            ' SaveUserDetails from saving and redirecting.
            RadAjaxManager1.Alert(strMessage)
        End If

        Return boolSubmit

    End Function

End Class
