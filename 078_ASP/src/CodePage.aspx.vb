Imports System.Net.Mail
Imports System.IO
Imports Telerik.Web.UI
Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

''' <summary>
''' Code-behind for the system settings page, which loads stored settings from session values into
''' tabbed controls, writes them back in one cs_lib.UpdateSystemSettings call on save, sends a test
''' email, and manages a custom logo file. Several settings travel as colon-joined strings, such as
''' "HH:MM" schedules and "True:False:True" checkbox states, which PopulateFields splits and
''' SaveButton_Click rebuilds in the same item order.
''' </summary>
Public Class admin_systemsettings_default
    Inherits System.Web.UI.Page

    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadToolTipManager1 As Telerik.Web.UI.RadToolTipManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock
    Protected WithEvents Image2 As System.Web.UI.WebControls.Image
    Protected WithEvents RadTabStrip1 As Telerik.Web.UI.RadTabStrip
    Protected WithEvents LocaleComboBox As Telerik.Web.UI.RadComboBox
    Protected WithEvents InactivityTimeout As System.Web.UI.WebControls.TextBox
    Protected WithEvents HourRadComboBox As Telerik.Web.UI.RadComboBox
    Protected WithEvents MinuteRadComboBox As Telerik.Web.UI.RadComboBox
    Protected WithEvents ShowRecentActivityGridTo As System.Web.UI.WebControls.CheckBoxList
    Protected WithEvents UserActions1 As Telerik.Web.UI.RadComboBox
    Protected WithEvents Image1 As System.Web.UI.WebControls.Image
    Protected WithEvents UseRegExMatchingBadPasswords As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents PurgeAuditImage As System.Web.UI.WebControls.Image
    Protected WithEvents AllowAuditPurging As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents HideFieldsRequestAccess As System.Web.UI.WebControls.CheckBoxList
    Protected WithEvents AllowMultiplePermissions As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents AllowViewPasswordListPermissions As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents MiscellaneousPage As Telerik.Web.UI.RadPageView
    Protected WithEvents ExportPrivatePasswordLists As System.Web.UI.WebControls.RadioButtonList
    ''' <summary>
    ''' Declared without WithEvents, so no method in this class can attach to its events through a
    ''' Handles clause; the page only reads and writes its SelectedValue.
    ''' </summary>
    Protected CodePage As Telerik.Web.UI.RadComboBox
    Protected WithEvents ModifyPermission As System.Web.UI.WebControls.CheckBoxList
    Protected WithEvents Image5 As System.Web.UI.WebControls.Image
    Protected WithEvents GuestCanCreatePasswords As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents Image8 As System.Web.UI.WebControls.Image
    Protected WithEvents CopyMoveForViewAccess As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents CopyMoveViewAllLists As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents Image4 As System.Web.UI.WebControls.Image
    Protected WithEvents RestrictUserSearchToCommonGroups As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents Image6 As System.Web.UI.WebControls.Image
    Protected WithEvents NewPasswordListPermissions As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents AutoListAdminAccess As Telerik.Web.UI.RadComboBox
    Protected WithEvents PasswordListOptionsPage As Telerik.Web.UI.RadPageView
    Protected WithEvents Image7 As System.Web.UI.WebControls.Image
    Protected WithEvents SyncLinkedPasswordDeleteStatus As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents BadPasswordStrengthIndicator As Telerik.Web.UI.RadComboBox
    Protected WithEvents Image3 As System.Web.UI.WebControls.Image
    Protected WithEvents AutoClearClipboard As System.Web.UI.WebControls.TextBox
    Protected WithEvents PasswordMaskingLength As System.Web.UI.WebControls.TextBox
    Protected WithEvents HidePasswordsRadioButton As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents AutoHidePasswords As System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' This panel, HP_Complexity and HP_Length are the three auto-hide option panels.
    ''' PopulateFields sets exactly one of them to "block" when a stored auto-hide setting exists,
    ''' and the validator loop reads that Display style to decide which validators to enable.
    ''' </summary>
    Protected WithEvents HP_SetTime As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents VeryPoorComplexity As System.Web.UI.WebControls.TextBox
    Protected WithEvents WeakComplexity As System.Web.UI.WebControls.TextBox
    Protected WithEvents AverageComplexity As System.Web.UI.WebControls.TextBox
    Protected WithEvents StrongComplexity As System.Web.UI.WebControls.TextBox
    Protected WithEvents ExcellentComplexity As System.Web.UI.WebControls.TextBox
    Protected WithEvents HP_Complexity As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents LengthValue1 As System.Web.UI.WebControls.TextBox
    Protected WithEvents HideIn1 As System.Web.UI.WebControls.TextBox
    Protected WithEvents LengthValue2 As System.Web.UI.WebControls.TextBox
    Protected WithEvents HideIn2 As System.Web.UI.WebControls.TextBox
    Protected WithEvents LengthValue3 As System.Web.UI.WebControls.TextBox
    Protected WithEvents HideIn3 As System.Web.UI.WebControls.TextBox
    Protected WithEvents HP_Length As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents PasswordOptionsPage As Telerik.Web.UI.RadPageView
    Protected WithEvents FailedLoginAttemptsAlert As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents ExcessiveEvents As System.Web.UI.WebControls.TextBox
    Protected WithEvents ExcessiveMinutes As System.Web.UI.WebControls.TextBox
    Protected WithEvents SendAccessRequestsTo As Telerik.Web.UI.RadComboBox
    Protected WithEvents ExportPasswordsAlert As Telerik.Web.UI.RadComboBox
    Protected WithEvents SendAuditLogTamperAlertsTo As Telerik.Web.UI.RadComboBox
    Protected WithEvents EmailServer As System.Web.UI.WebControls.TextBox
    Protected WithEvents PortNumber As System.Web.UI.WebControls.TextBox
    Protected WithEvents MB_SMTPAddress As System.Web.UI.WebControls.TextBox
    Protected WithEvents UseMailboxtoSend As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents UserName As System.Web.UI.WebControls.TextBox
    Protected WithEvents Password As System.Web.UI.WebControls.TextBox
    Protected WithEvents DomainName As System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' Shown with Display "block" only while UseMailboxtoSend is "True", both on first load and
    ''' again on every postback in Page_Load.
    ''' </summary>
    Protected WithEvents MailboxSettings As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents TestButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents EmailOptionsPage As Telerik.Web.UI.RadPageView
    Protected WithEvents ProxyServer As System.Web.UI.WebControls.TextBox
    Protected WithEvents ProxyUserName As System.Web.UI.WebControls.TextBox
    Protected WithEvents ProxyPassword As System.Web.UI.WebControls.TextBox
    Protected WithEvents VisibilityButton As System.Web.UI.WebControls.ImageButton
    Protected WithEvents SyslogServer As System.Web.UI.WebControls.TextBox
    Protected WithEvents SyslogServerPort As System.Web.UI.WebControls.TextBox
    Protected WithEvents ProxyServerPage As Telerik.Web.UI.RadPageView
    Protected WithEvents ADSyncAutoAddUsers As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents SyncADEnabledStatus As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents SyncADDeleteStatus As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents WindowsSyncUserID As System.Web.UI.WebControls.TextBox
    Protected WithEvents WindowsSyncPassword As System.Web.UI.WebControls.TextBox
    Protected WithEvents AD_HourRadComboBox As Telerik.Web.UI.RadComboBox
    Protected WithEvents AD_MinuteRadComboBox As Telerik.Web.UI.RadComboBox
    Protected WithEvents SynchronizationPage As Telerik.Web.UI.RadPageView
    Protected WithEvents SecondaryAuthentication As Telerik.Web.UI.RadComboBox
    Protected WithEvents ConflictingAuthentication As Telerik.Web.UI.RadComboBox
    Protected WithEvents GlobalAuthenticationMandatory As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents AutoPopManualUserID As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents ScramblePadMinPinLength As System.Web.UI.WebControls.TextBox
    Protected WithEvents AuthenticationPage As Telerik.Web.UI.RadPageView
    Protected WithEvents UAPComboBox As Telerik.Web.UI.RadComboBox
    Protected WithEvents SGPolicyAlertOption As Telerik.Web.UI.RadComboBox
    Protected WithEvents RadEditor1 As Telerik.Web.UI.RadEditor
    Protected WithEvents UAPPage As Telerik.Web.UI.RadPageView
    Protected WithEvents CheckForNewUpdates As Telerik.Web.UI.RadComboBox
    Protected WithEvents ShowNewBuildsTo As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents CheckUpdatesPage As Telerik.Web.UI.RadPageView
    Protected WithEvents PasswordstateLogo As System.Web.UI.HtmlControls.HtmlImage
    Protected WithEvents RestoreLogoButton As Telerik.Web.UI.RadButton
    Protected WithEvents AsyncUpload1 As Telerik.Web.UI.RadAsyncUpload
    Protected WithEvents CustomLogoPage As Telerik.Web.UI.RadPageView
    Protected WithEvents HACheckForImages As System.Web.UI.WebControls.TextBox
    Protected WithEvents HighAvailabilityPage As Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Telerik.Web.UI.RadMultiPage
    Protected WithEvents HelpButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents SaveButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents RequiredFieldValidator1 As System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator2 As System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator3 As System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator6 As System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator4 As System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator5 As System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator7 As System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator8 As System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator9 As System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator10 As System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator11 As System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator12 As System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator20 As System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator13 As System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator14 As System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator15 As System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator16 As System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator17 As System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator18 As System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator19 As System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RegularExpressionValidator1 As System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator2 As System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator3 As System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator4 As System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator5 As System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator6 As System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator7 As System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator8 As System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator9 As System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator10 As System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator18 As System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator11 As System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator12 As System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator13 As System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator14 As System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator15 As System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator16 As System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator17 As System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator19 As System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator20 As System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator21 As System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents ValidationSummary1 As System.Web.UI.WebControls.ValidationSummary
    ''' <summary>
    ''' Holds the logo file name chosen on the page; empty means the default logo. Page_Load on
    ''' postback and SaveButton_Click both derive the image src from it.
    ''' </summary>
    Protected WithEvents HiddenCustomLogoFileName As System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' Compared with the string "True" on save to decide whether the stored logo must be replaced
    ''' or cleared; SaveButton_Click sets it back to "False" after acting on it.
    ''' </summary>
    Protected WithEvents CustomLogoChanged As System.Web.UI.WebControls.TextBox
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents PopUpMessage As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' Page_Load does all population only on the first request, because the controls keep their
    ''' posted values on postbacks. On a postback it reapplies only the display state and password
    ''' value that the page does not carry over by itself.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then

            ' The session check runs before any population so that the rest of the first load
            ' works with the session values it relies on.
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            ' The locale list must be filled before PopulateFields, because PopulateFields selects
            ' the stored culture by value and needs the items to exist.
            PopulateLocaleCombobox()
            PopulateFields()
            QueryWindowsSyncDetails()

            ' Used for special conditions, in regards to the application being used via the internet in Platinum Edition
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                ' The two tabs are hidden by their caption text, so renaming a tab's Text in the
                ' markup would break this lookup.
                Me.RadTabStrip1.FindTabByText("Authentication Options").Visible = False
                Me.RadTabStrip1.FindTabByText("Active Directory Options").Visible = False
            End If

            ' Make sure we only get here via a valid method
            Dim strReferringInformation(0) As String

            ' The array lists the referring pages accepted for reaching this page; here only the
            ' shell page is allowed.
            strReferringInformation(0) = "/defaultshell.aspx"

            Call cs_lib.ValidateReferringPage(strReferringInformation)

            ' This is set when we redirect from the 'Manage Password List Options' page.
            If Request.QueryString("SelectedTab") = "Password List Options" Then
                ' The tab strip and the multipage are set to the same index, because the selected
                ' tab and the visible page view must move together.
                Me.RadTabStrip1.SelectedIndex = 1
                Me.RadMultiPage1.SelectedIndex = 1
            End If

            ' Internet access hides only the Authentication tab, while forms-based authentication
            ' above also hides the Active Directory tab.
            If Session("AccessViaInternet") = True Then
                Me.RadTabStrip1.FindTabByText("Authentication Options").Visible = False
            End If

            If Session("PassiveNode") = True Then
                ' On a passive node the save link is disabled three ways: server-side Enabled, a
                ' client onclick that returns false, and a disabled CSS class. The logo restore
                ' button and the upload control are also disabled, so nothing on the page can
                ' write settings there.
                Me.SaveButton.Enabled = False
                Me.SaveButton.Attributes("OnClick") = "return false;"
                Me.SaveButton.CssClass = "LinkButton_Disabled"

                Me.RestoreLogoButton.Enabled = False
                Me.AsyncUpload1.Enabled = False
            End If
        Else
            ' CustomLogoChanged field is used to determine whether we can replace the custom logo file in the file system
            ' with a new custom logo, or restore the logo to the original Passwordstate logo.

            If Me.UseMailboxtoSend.SelectedValue = "True" Then
                ' The mailbox panel's visibility and password value are reapplied after every
                ' postback. A TextBox in Password mode does not render its Text, so the value
                ' attribute is filled from the session again to keep the stored mailbox password
                ' in the field.
                Me.MailboxSettings.Style("Display") = "block"
                Me.Password.Attributes.Add("value", Session("MB_Password"))
            End If

            ' As we're adding/deleting the image to disk, we need to make sure we change the <img tag SRC to the file name of the logo
            If Me.HiddenCustomLogoFileName.Text <> "" Then
                ' On postback the logo preview follows the hidden file name rather than the
                ' session, so the image shows the pending choice even before it is saved.
                Me.PasswordstateLogo.Attributes("src") = "/images/logos/" & Me.HiddenCustomLogoFileName.Text
            Else
                Me.PasswordstateLogo.Attributes("src") = "/images/logos/passwordstate_logo.png"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Builds the locale list from the cultures returned for the combined CultureTypes filter. Each
    ''' item's text pairs the display name with its short date pattern, for example "English (United
    ''' States) - M/d/yyyy", and its value is the culture name, for example "en-US", which is what
    ''' PopulateFields matches and what save stores.
    ''' </summary>
    Public Sub PopulateLocaleCombobox()

        Dim oCultureInfo() As System.Globalization.CultureInfo
        Dim iCounter As Integer = 0

        ' Load the locales available on the system
        oCultureInfo = System.Globalization.CultureInfo.GetCultures(System.Globalization.CultureTypes.InstalledWin32Cultures Or System.Globalization.CultureTypes.SpecificCultures)

        ' Loop thru the supported languages
        For Each CultureItem As System.Globalization.CultureInfo In oCultureInfo

            Dim item As New Telerik.Web.UI.RadComboBoxItem

            item.Text = CultureItem.DisplayName & " - " & CultureItem.DateTimeFormat.ShortDatePattern
            item.Value = CultureItem.Name

            ' Inserting at a running counter that starts at zero places each item at the end, so
            ' this is the same as appending in the order GetCultures returns.
            Me.LocaleComboBox.Items.Insert(iCounter, item)

            iCounter = iCounter + 1

        Next

        ' Sorting runs after all items are added, so the order the cultures arrive in does not
        ' matter to the final list.
        LocaleComboBox.Items.Sort()

    End Sub

    ''' <summary>
    ''' Copies every stored setting from session values into the page controls and sets the
    ''' visibility of dependent panels and validators. Several session values are colon-joined
    ''' strings whose part order must match the order SaveButton_Click uses to build them.
    ''' </summary>
    Public Sub PopulateFields()

        Dim strArray As String()

        Me.LocaleComboBox.SelectedValue = Session("CultureInfo")
        Me.InactivityTimeout.Text = Session("InactivityTimeout")

        ' The daily tasks schedule is stored as "hour:minute". For example, "02:30" selects "02"
        ' in the hour box and "30" in the minute box; the two parts must be values that exist in
        ' those combo boxes.
        strArray = Session("DailyTasksSchedule").Split(New Char() {":"c})
        Me.HourRadComboBox.SelectedValue = strArray(0)
        Me.MinuteRadComboBox.SelectedValue = strArray(1)

        ' Five colon-separated parts map in order to the five checkbox items, for example
        ' "True:True:False:True:False". Each part is a "True" or "False" string that VB converts
        ' to Boolean on assignment. An empty setting checks all five.
        If Session("ShowRecentActivityGridTo").ToString <> "" Then
            Dim arrShowGridTo() As String = Session("ShowRecentActivityGridTo").Split(New Char() {":"c})
            Me.ShowRecentActivityGridTo.Items(0).Selected = arrShowGridTo(0)    ' Logged In User
            Me.ShowRecentActivityGridTo.Items(1).Selected = arrShowGridTo(1)    ' List Admin
            Me.ShowRecentActivityGridTo.Items(2).Selected = arrShowGridTo(2)    ' Password User
            Me.ShowRecentActivityGridTo.Items(3).Selected = arrShowGridTo(3)    ' Guest
            Me.ShowRecentActivityGridTo.Items(4).Selected = arrShowGridTo(4)    ' Admin role users
        Else
            Me.ShowRecentActivityGridTo.Items(0).Selected = True    ' Logged In User
            Me.ShowRecentActivityGridTo.Items(1).Selected = True    ' List Admin
            Me.ShowRecentActivityGridTo.Items(2).Selected = True    ' Password User
            Me.ShowRecentActivityGridTo.Items(3).Selected = True    ' Guest
            Me.ShowRecentActivityGridTo.Items(4).Selected = True    ' Admin role users
        End If

        Me.UseRegExMatchingBadPasswords.SelectedValue = Session("UseRegExMatchingBadPasswords")

        Me.AllowAuditPurging.SelectedValue = Session("AllowAuditPurging")
        Me.SendAuditLogTamperAlertsTo.SelectedValue = Session("SendAuditLogTamperAlertsTo")

        ' Same pattern as the recent activity settings, with three parts for three items, and all
        ' three are checked when the setting is empty.
        If Session("HideFieldsRequestAccess").ToString <> "" Then
            Dim arrShowGridTo() As String = Session("HideFieldsRequestAccess").Split(New Char() {":"c})
            Me.HideFieldsRequestAccess.Items(0).Selected = arrShowGridTo(0)      ' Retype
            Me.HideFieldsRequestAccess.Items(1).Selected = arrShowGridTo(1)      ' Authentication
            Me.HideFieldsRequestAccess.Items(2).Selected = arrShowGridTo(2)      ' Reason
        Else
            Me.HideFieldsRequestAccess.Items(0).Selected = True      ' Retype
            Me.HideFieldsRequestAccess.Items(1).Selected = True      ' Authentication
            Me.HideFieldsRequestAccess.Items(2).Selected = True      ' Reason
        End If

        Me.AllowMultiplePermissions.SelectedValue = Session("AllowMultiplePermissions")
        Me.AllowViewPasswordListPermissions.SelectedValue = Session("AllowViewPasswordListPermissions")
        Me.NewPasswordListPermissions.SelectedValue = Session("NewPasswordListPermissions")
        Me.ExportPrivatePasswordLists.SelectedValue = Session("ExportPrivatePasswordLists")
        ' ToString on the session value gives the combo box a string to match against its item
        ' values.
        Me.CodePage.SelectedValue = Session("CodePage").ToString

        ' Determine which permissions to allow/disallow to be modified
        Dim strPermissions() As String = Session("ModifyPermissions").Split(New Char() {":"c})
        Me.ModifyPermission.Items(0).Selected = strPermissions(0)
        Me.ModifyPermission.Items(1).Selected = strPermissions(1)
        Me.ModifyPermission.Items(2).Selected = strPermissions(2)

        Me.GuestCanCreatePasswords.SelectedValue = Session("GuestCanCreatePasswords")

        Me.CopyMoveForViewAccess.SelectedValue = Session("CopyMoveForViewAccess")
        Me.CopyMoveViewAllLists.SelectedValue = Session("CopyMoveViewAllLists")

        Me.RestrictUserSearchToCommonGroups.SelectedValue = Session("RestrictUserSearchToCommonGroups")
        ' An empty setting selects item value 0 instead of passing an empty string.
        If Session("AutoListAdminAccess").ToString = "" Then
            Me.AutoListAdminAccess.SelectedValue = 0
        Else
            Me.AutoListAdminAccess.SelectedValue = Session("AutoListAdminAccess")
        End If

        Me.SyncLinkedPasswordDeleteStatus.SelectedValue = Session("SyncLinkedPasswordDeleteStatus")

        Me.BadPasswordStrengthIndicator.SelectedValue = Session("BadPasswordStrengthIndicator")

        Me.AutoClearClipboard.Text = Session("AutoClearClipboard")
        Me.PasswordMaskingLength.Text = Session("PasswordMaskingLength")

        ' The three auto-hide modes are checked in the order time, complexity, length, and the
        ' first non-empty setting wins. Its panel is shown, the radio button gets "T", "C" or "L",
        ' and the other two modes' fields are blanked. If all three settings are empty, nothing in
        ' this block runs and the panels keep their markup defaults.
        If Session("AutoHidePasswords").ToString <> "" Then
            Me.HP_SetTime.Style("Display") = "block"
            Me.HP_Complexity.Style("Display") = "none"
            Me.HP_Length.Style("Display") = "none"
            Me.HidePasswordsRadioButton.SelectedValue = "T"

            Me.AutoHidePasswords.Text = Session("AutoHidePasswords")
            Me.VeryPoorComplexity.Text = ""
            Me.WeakComplexity.Text = ""
            Me.AverageComplexity.Text = ""
            Me.StrongComplexity.Text = ""
            Me.ExcellentComplexity.Text = ""
            Me.LengthValue1.Text = ""
            Me.HideIn1.Text = ""
            Me.LengthValue2.Text = ""
            Me.HideIn2.Text = ""
            Me.LengthValue3.Text = ""
            Me.HideIn3.Text = ""
        ElseIf Session("AutoHidePasswordsComplexity").ToString <> "" Then
            Me.HP_SetTime.Style("Display") = "none"
            Me.HP_Complexity.Style("Display") = "block"
            Me.HP_Length.Style("Display") = "none"
            Me.HidePasswordsRadioButton.SelectedValue = "C"

            Me.AutoHidePasswords.Text = ""
            ' The complexity setting holds five colon-joined values in order very poor, weak,
            ' average, strong, excellent, for example "10:20:30:40:50", which are the five fields
            ' SaveButton_Click joins back.
            Dim strComplexityArray() As String = Session("AutoHidePasswordsComplexity").Split(New Char() {":"c})
            Me.VeryPoorComplexity.Text = strComplexityArray(0)
            Me.WeakComplexity.Text = strComplexityArray(1)
            Me.AverageComplexity.Text = strComplexityArray(2)
            Me.StrongComplexity.Text = strComplexityArray(3)
            Me.ExcellentComplexity.Text = strComplexityArray(4)
            Me.LengthValue1.Text = ""
            Me.HideIn1.Text = ""
            Me.LengthValue2.Text = ""
            Me.HideIn2.Text = ""
            Me.LengthValue3.Text = ""
            Me.HideIn3.Text = ""
        ElseIf Session("AutoHidePasswordsLength").ToString <> "" Then
            Me.HP_SetTime.Style("Display") = "none"
            Me.HP_Complexity.Style("Display") = "none"
            Me.HP_Length.Style("Display") = "block"
            Me.HidePasswordsRadioButton.SelectedValue = "L"

            Me.AutoHidePasswords.Text = ""
            Me.VeryPoorComplexity.Text = ""
            Me.WeakComplexity.Text = ""
            Me.AverageComplexity.Text = ""
            Me.StrongComplexity.Text = ""
            Me.ExcellentComplexity.Text = ""

            ' The length setting holds three length/hide-in pairs, for example "8:30:12:60:16:90",
            ' which becomes LengthValue1 = 8, HideIn1 = 30 and so on.
            Dim strComplexityArray() As String = Session("AutoHidePasswordsLength").Split(New Char() {":"c})
            Me.LengthValue1.Text = strComplexityArray(0)
            Me.HideIn1.Text = strComplexityArray(1)
            Me.LengthValue2.Text = strComplexityArray(2)
            Me.HideIn2.Text = strComplexityArray(3)
            Me.LengthValue3.Text = strComplexityArray(4)
            Me.HideIn3.Text = strComplexityArray(5)
        End If

        ' The validators of the Complexity and Length fields check them while their option is shown (Set Time's check is always on)
        For Each v As BaseValidator In Me.Validators
            Dim f As Object = FindControl(v.ControlToValidate).Parent
            If f Is HP_Complexity OrElse f Is HP_Length Then v.Enabled = (f.Style("Display") = "block")
        Next

        Me.FailedLoginAttemptsAlert.SelectedValue = Session("FailedLoginAttemptsAlert")
        Me.ExcessiveEvents.Text = Session("ExcessiveEvents")
        Me.ExcessiveMinutes.Text = Session("ExcessiveMinutes")

        Me.SendAccessRequestsTo.SelectedValue = Session("SendAccessRequestsTo")
        Me.ExportPasswordsAlert.SelectedValue = Session("AlertExportedPasswords").ToString

        Me.EmailServer.Text = Session("MailServer")
        Me.PortNumber.Text = Session("MailServerPort")

        Me.UseMailboxtoSend.SelectedValue = Session("MB_SendViaMB")
        Me.MB_SMTPAddress.Text = Session("MB_SMTPAddress")

        ' The mailbox setting is compared as the string "True". The two required-field validators
        ' are switched on only in that case, so the mailbox credential fields are required only
        ' when sending through a mailbox.
        If Session("MB_SendViaMB") = "True" Then
            ' The string "True" or "False" is converted to a Boolean when assigned to Enabled.
            Me.RequiredFieldValidator4.Enabled = "True"
            Me.RequiredFieldValidator5.Enabled = "True"

            Me.UserName.Text = Session("MB_UserName")
            ' A TextBox in Password mode does not render its Text, so the stored password is
            ' written into the value attribute to show it prefilled.
            Me.Password.Attributes.Add("value", Session("MB_Password"))
            Me.DomainName.Text = Session("MB_DomainName")
            Me.MailboxSettings.Style("Display") = "block"
        Else
            Me.RequiredFieldValidator4.Enabled = "False"
            Me.RequiredFieldValidator5.Enabled = "False"
            Me.MailboxSettings.Style("Display") = "none"
        End If

        Me.ProxyServer.Text = Session("ProxyServer").ToString
        Me.ProxyUserName.Text = Session("ProxyUserName").ToString
        ' Same prefill technique as the mailbox password, because the proxy password box can be in
        ' Password mode.
        Me.ProxyPassword.Attributes.Add("value", Session("ProxyPassword").ToString)

        Me.SyslogServer.Text = Session("SyslogServer").ToString
        Me.SyslogServerPort.Text = Session("SyslogServerPort").ToString

        Me.ADSyncAutoAddUsers.SelectedValue = Session("ADSyncAutoAddUsers")
        Me.SyncADEnabledStatus.SelectedValue = Session("SyncADEnabledStatus")
        Me.SyncADDeleteStatus.SelectedValue = Session("SyncADDeleteStatus")

        ' The sync schedule uses the same "hour:minute" format as the daily tasks schedule and is
        ' rebuilt the same way on save.
        strArray = Session("ADSyncSchedule").Split(New Char() {":"c})
        Me.AD_HourRadComboBox.SelectedValue = strArray(0)
        Me.AD_MinuteRadComboBox.SelectedValue = strArray(1)

        Me.SecondaryAuthentication.SelectedValue = Session("GlobalSecondaryAuthentication")
        Me.ScramblePadMinPinLength.Text = Session("ScramblePadMinPinLength")

        Me.ConflictingAuthentication.SelectedValue = Session("ConflictingAuthentication")
        Me.GlobalAuthenticationMandatory.SelectedValue = Session("GlobalAuthenticationMandatory")
        Me.AutoPopManualUserID.SelectedValue = Session("AutoPopManualUserID")

        Me.UAPComboBox.SelectedValue = Session("PolicyAlertOption")
        Me.SGPolicyAlertOption.SelectedValue = Session("SGPolicyAlertOption")

        Dim dtPolicy As New System.Data.DataTable
        dtPolicy = cs_lib.QueryUserAcceptancePolicy()

        ' A missing acceptance policy row stops population with a redirect to the record-not-found
        ' page. When there are several rows, each one overwrites the editor content, so the last
        ' row's text is what shows.
        If dtPolicy.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            For Each row As DataRow In dtPolicy.Rows
                Me.RadEditor1.Content = row("UserAcceptancePolicy").ToString
            Next
        End If
        dtPolicy.Dispose()

        Me.CheckForNewUpdates.SelectedValue = Session("CheckForNewUpdates")
        Me.ShowNewBuildsTo.SelectedValue = Session("ShowNewBuildsTo")

        ' As we're adding/deleting the image to disk, we need to make sure we change the <img tag SRC to the file name of the logo
        If Session("CustomLogoFileName").ToString <> "" Then
            Me.PasswordstateLogo.Attributes("src") = "/images/logos/" & Session("CustomLogoFileName").ToString
        Else
            Me.PasswordstateLogo.Attributes("src") = "/images/logos/passwordstate_logo.png"
        End If

        Me.HACheckForImages.Text = Session("HACheckForImages").ToString

    End Sub

    ''' <summary>
    ''' Fills the Windows sync account fields from the table cs_lib returns. With no rows the fields
    ''' stay blank, and with several rows the last one wins. The password goes into the value
    ''' attribute so the Password-mode box renders it.
    ''' </summary>
    Public Sub QueryWindowsSyncDetails()

        Dim dt As New DataTable

        dt = cs_lib.QueryWindowsSyncAccountDetails()

        For Each row As DataRow In dt.Rows
            Me.WindowsSyncUserID.Text = row("WindowsSyncUserID").ToString
            Me.WindowsSyncPassword.Attributes.Add("value", row("WindowsSyncPassword").ToString)
        Next

        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Saves all settings in one call after three early exits: an over-long acceptance policy, an
    ''' invalid ScramblePad PIN length, or a failed validation. It first turns multi-field controls
    ''' into colon-joined strings, then, if flagged, stores or clears the custom logo, and finally
    ''' passes everything to cs_lib.UpdateSystemSettings.
    ''' </summary>
    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveButton.Click

        Dim strCustomLogoPath As String = ""
        ' This local has the same name as the text box; VB names are case-insensitive, so the
        ' plain name means this Integer and the control is reached only through Me.
        Dim ScramblePadMinPinLength As Integer = 4
        Dim strImageFile As String = ""

        ' Setting the Pin Length to be 4 if it is blank
        If Me.ScramblePadMinPinLength.Text <> "" Then
            If IsNumeric(Me.ScramblePadMinPinLength.Text) Then
                ScramblePadMinPinLength = Me.ScramblePadMinPinLength.Text
                Me.ScramblePadMinPinLength.Text = CInt(Me.ScramblePadMinPinLength.Text)
            End If
        Else
            ScramblePadMinPinLength = 4
            Me.ScramblePadMinPinLength.Text = 4
        End If

        ' The acceptance policy limit is 5000 characters of editor content, which includes its
        ' HTML markup. Longer content sends the user to the field-length error page and nothing is
        ' saved.
        If Me.RadEditor1.Content.Length > 5000 Then
            Response.Redirect("/error/fieldlengtherror.aspx?fieldname=User Acceptance Policy&length=5000")
            Exit Sub
        End If

        If ValidateScrambleDetails() = False Then
            Exit Sub
        End If

        Dim strHideTime As String = ""
        Dim strHideComplexity As String = ""
        Dim strHideLength As String = ""
        Dim strPermissions As String
        Dim strRecentActivitySettings As String
        Dim strHideFieldsRequestAccess As String

        ' Only the selected auto-hide mode gets a value and the other two strings are empty.
        ' PopulateFields depends on this, because it picks the mode by the first non-empty
        ' setting. For "C" with fields 10, 20, 30, 40, 50 the complexity string is
        ' "10:20:30:40:50". If no option is selected, all three stay empty.
        Select Case Me.HidePasswordsRadioButton.SelectedValue.ToString
            Case "T"
                strHideTime = AutoHidePasswords.Text
                strHideComplexity = ""
                strHideLength = ""
            Case "C"
                strHideTime = ""
                strHideComplexity = VeryPoorComplexity.Text & ":" & WeakComplexity.Text & ":" & AverageComplexity.Text & ":" & StrongComplexity.Text & ":" & ExcellentComplexity.Text
                strHideLength = ""
            Case "L"
                strHideTime = ""
                strHideComplexity = ""
                strHideLength = LengthValue1.Text & ":" & HideIn1.Text & ":" & LengthValue2.Text & ":" & HideIn2.Text & ":" & LengthValue3.Text & ":" & HideIn3.Text
        End Select

        ' Concatenating a Boolean with a string gives "True" or "False", so three checkboxes
        ' produce, for example, "True:False:True", which PopulateFields splits back by position.
        strPermissions = Me.ModifyPermission.Items(0).Selected & ":" & Me.ModifyPermission.Items(1).Selected & ":" & Me.ModifyPermission.Items(2).Selected

        strRecentActivitySettings = ""
        ' The item order here must match the order PopulateFields reads, with five parts for the
        ' recent activity list and three for the request-access list below.
        strRecentActivitySettings = Me.ShowRecentActivityGridTo.Items(0).Selected & ":" & Me.ShowRecentActivityGridTo.Items(1).Selected & ":" & Me.ShowRecentActivityGridTo.Items(2).Selected & ":" & Me.ShowRecentActivityGridTo.Items(3).Selected & ":" & Me.ShowRecentActivityGridTo.Items(4).Selected

        strHideFieldsRequestAccess = ""
        strHideFieldsRequestAccess = Me.HideFieldsRequestAccess.Items(0).Selected & ":" & Me.HideFieldsRequestAccess.Items(1).Selected & ":" & Me.HideFieldsRequestAccess.Items(2).Selected

        ' Determine whether custom logo has been changed, and if so, take appropriate action
        If Me.CustomLogoChanged.Text = "True" Then
            If Me.HiddenCustomLogoFileName.Text = "" Then
                cs_lib.UpdateCustomLogo(Nothing, Nothing)
            Else
                Dim byteImage() As Byte
                Dim strLogoFolder As String = Path.GetFullPath(Server.MapPath("/images/logos/"))
                ' The trailing separator makes the prefix test below match only paths inside the
                ' logos folder itself. Without it, a sibling folder such as "logos2" would also
                ' start with "…\logos".
                If Not strLogoFolder.EndsWith(Path.DirectorySeparatorChar.ToString()) Then
                    strLogoFolder = strLogoFolder & Path.DirectorySeparatorChar
                End If
                strCustomLogoPath = Path.GetFullPath(Server.MapPath("/images/logos/" & Me.HiddenCustomLogoFileName.Text))

                ' GetFullPath resolves any ".." segments first, so a name that points outside the
                ' logos folder fails this prefix test. In that case, or when the file does not
                ' exist, nothing is stored.
                If strCustomLogoPath.StartsWith(strLogoFolder, StringComparison.OrdinalIgnoreCase) AndAlso File.Exists(strCustomLogoPath) Then
                    byteImage = File.ReadAllBytes(strCustomLogoPath)
                    cs_lib.UpdateCustomLogo(Me.HiddenCustomLogoFileName.Text, byteImage)
                    byteImage = Nothing
                End If
            End If

            ' As we're adding/deleting the image to disk, we need to make sure we change the <img tag SRC to the file name of the logo
            If Me.HiddenCustomLogoFileName.Text <> "" Then
                Me.PasswordstateLogo.Attributes("src") = "/images/logos/" & Me.HiddenCustomLogoFileName.Text

                ' As we're using an admin on the views and passwords page, reload the top frame and logo
                Dim sJS As String = "top.updatePasswordstateLogo('" & HttpUtility.JavaScriptStringEncode(Me.HiddenCustomLogoFileName.Text) & "');"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "UpdateLogo", sJS.ToString(), True)
            Else
                Me.PasswordstateLogo.Attributes("src") = "/images/logos/passwordstate_logo.png"

                ' As we're using an admin on the views and passwords page, reload the top frame and logo
                Dim sJS As String = "top.updatePasswordstateLogo('');"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "UpdateLogo", sJS.ToString(), True)
            End If

            ' Resetting the flag stops a later save on the same page from storing the logo again.
            Me.CustomLogoChanged.Text = "False"

        End If

        ' The arguments are positional, so their order must match UpdateSystemSettings' parameter
        ' order exactly; inserting or moving one shifts every value after it. The two schedules
        ' are rebuilt as "hour:minute" to match the split in PopulateFields.
        Call cs_lib.UpdateSystemSettings(Me.LocaleComboBox.SelectedValue, _
                                         Me.InactivityTimeout.Text, _
                                         Me.HourRadComboBox.SelectedValue & ":" & Me.MinuteRadComboBox.SelectedValue, _
                                         Me.NewPasswordListPermissions.SelectedValue, _
                                         Me.EmailServer.Text, _
                                         Me.PortNumber.Text, _
                                         Me.MB_SMTPAddress.Text, _
                                         Me.UseMailboxtoSend.SelectedValue, _
                                         Me.UserName.Text, _
                                         Me.Password.Text, _
                                         Me.DomainName.Text, _
                                         ScramblePadMinPinLength, _
                                         Me.ADSyncAutoAddUsers.SelectedValue, _
                                         Me.AD_HourRadComboBox.SelectedValue & ":" & Me.AD_MinuteRadComboBox.SelectedValue, _
                                         Me.UAPComboBox.SelectedValue, _
                                         Me.RadEditor1.Content, _
                                         Me.BadPasswordStrengthIndicator.SelectedValue, _
                                         Me.UseRegExMatchingBadPasswords.SelectedValue, _
                                         Me.RestrictUserSearchToCommonGroups.SelectedValue, _
                                         Me.CheckForNewUpdates.SelectedValue, _
                                         Me.ShowNewBuildsTo.SelectedValue, _
                                         Me.SecondaryAuthentication.SelectedValue, _
                                         Me.FailedLoginAttemptsAlert.SelectedValue, _
                                         Me.AutoClearClipboard.Text, _
                                         Me.AutoListAdminAccess.SelectedValue, _
                                         Me.ProxyServer.Text, _
                                         Me.ExportPrivatePasswordLists.SelectedValue, _
                                         strHideTime, strHideComplexity, strHideLength, _
                                         Me.ExportPasswordsAlert.SelectedValue, _
                                         strRecentActivitySettings, strPermissions, _
                                         Me.GuestCanCreatePasswords.SelectedValue, _
                                         Me.SyncADEnabledStatus.SelectedValue, _
                                         Me.SyncADDeleteStatus.SelectedValue, _
                                         Me.AllowAuditPurging.SelectedValue, _
                                         Me.SyncLinkedPasswordDeleteStatus.SelectedValue, _
                                         Me.ProxyUserName.Text, _
                                         Me.ProxyPassword.Text, _
                                         Me.HACheckForImages.Text, _
                                         Me.CodePage.SelectedValue, _
                                         Me.ConflictingAuthentication.SelectedValue, _
                                         Me.SGPolicyAlertOption.SelectedValue, _
                                         Me.SendAccessRequestsTo.SelectedValue, _
                                         Me.PasswordMaskingLength.Text, _
                                         Me.WindowsSyncUserID.Text, _
                                         Me.WindowsSyncPassword.Text, _
                                         Me.SendAuditLogTamperAlertsTo.SelectedValue, _
                                         Me.GlobalAuthenticationMandatory.SelectedValue, _
                                         strHideFieldsRequestAccess, _
                                         Me.ExcessiveEvents.Text, _
                                         Me.ExcessiveMinutes.Text, _
                                         Me.AutoPopManualUserID.SelectedValue, _
                                         Me.SyslogServer.Text, _
                                         Me.SyslogServerPort.Text, _
                                         Me.CopyMoveForViewAccess.SelectedValue, _
                                         Me.CopyMoveViewAllLists.SelectedValue, _
                                         Me.AllowMultiplePermissions.SelectedValue, _
                                         Me.AllowViewPasswordListPermissions.SelectedValue)

    End Sub

    ''' <summary>
    ''' Toggles the proxy password between masked and plain text. In both directions the current
    ''' text is written into the value attribute, because a Password-mode box does not render its
    ''' Text. The zoom-in icon is shown while the password is masked and the zoom-out icon while it
    ''' is visible.
    ''' </summary>
    Protected Sub VisibilityButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles VisibilityButton.Click

        If Me.ProxyPassword.TextMode = TextBoxMode.SingleLine Then
            ' We want to hide the password, so change textmode, change icon, re-write the password
            Me.ProxyPassword.TextMode = TextBoxMode.Password
            Me.VisibilityButton.ImageUrl = "~/images/zoomin.png"
            Me.ProxyPassword.Attributes.Add("value", Me.ProxyPassword.Text)
            Me.ProxyPassword.Focus()
        Else
            ' We want to show the password
            Me.ProxyPassword.TextMode = TextBoxMode.SingleLine
            Me.VisibilityButton.ImageUrl = "~/images/zoomout.png"
            Me.ProxyPassword.Attributes.Add("value", Me.ProxyPassword.Text)
            Me.ProxyPassword.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Sends one HTML test message synchronously through the server, port and optional mailbox
    ''' credentials currently typed on the page, not the saved ones. The sender is the mailbox SMTP
    ''' address field and the recipient is the signed-in user's session email address. Success shows
    ''' an alert; any exception redirects to an error page.
    ''' </summary>
    Protected Sub TestButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TestButton.Click

        Dim strReferringPage As String = ""
        Dim strSenderAddress As String = ""
        Dim strRecipientAddress As String = ""
        Dim SMTPClient As SmtpClient = Nothing
        Dim email As MailMessage = Nothing

        Try

            strSenderAddress = MB_SMTPAddress.Text
            strRecipientAddress = Session("EmailAddress")

            SMTPClient = New SmtpClient
            SMTPClient.Host = EmailServer.Text
            ' The port text is converted to an Integer on assignment, so a non-numeric port throws
            ' and ends up in the catch block.
            SMTPClient.Port = PortNumber.Text

            If Me.UseMailboxtoSend.SelectedValue = "True" Then
                SMTPClient.UseDefaultCredentials = False
                If DomainName.Text <> "" Then
                    SMTPClient.Credentials = New System.Net.NetworkCredential(DomainName.Text & "\" & UserName.Text, Password.Text)
                Else
                    SMTPClient.Credentials = New System.Net.NetworkCredential(UserName.Text, Password.Text)
                End If
            End If
            SMTPClient.DeliveryMethod = SmtpDeliveryMethod.Network

            email = New MailMessage
            email.To.Clear()

            email.IsBodyHtml = True
            email.Subject = "Test Email from Passwordstate"

            Dim strNotificationsDisabledMessage As String = "<span style=""font-family: 'verdana','sans-serif'; font-size: 0.8em;"">" & "Test email from Passwordstate. Please ignore.<br><br>"
            strNotificationsDisabledMessage = strNotificationsDisabledMessage & "If you are still not receiving emails from Passwordstate as expected, you can check the following things:<br><br>"
            strNotificationsDisabledMessage = strNotificationsDisabledMessage & "1. Check to see if there are any 'Email Templates' disabled<br>"
            strNotificationsDisabledMessage = strNotificationsDisabledMessage & "2. Check to see if there are any disabled emails for 'Email Notification Groups'<br>"
            strNotificationsDisabledMessage = strNotificationsDisabledMessage & "3. Check to see if the user has disabled email notifications as per their 'Preferences'<br>"
            strNotificationsDisabledMessage = strNotificationsDisabledMessage & "4. Check with Application Event Log on your web server for any errors.<br><br><br>"
            strNotificationsDisabledMessage = strNotificationsDisabledMessage & "Note: This test does add records to the QueuedEmail table as per normal operation - it sends directly from the web site. It is the Passwordstate Windows Service which checks for records in the QueuedEmail table once a minute, and sends them if any records are found."
            strNotificationsDisabledMessage = strNotificationsDisabledMessage & "</span>"

            ' MailAddress throws FormatException for an empty or malformed address, so a blank
            ' sender field or session email lands in the catch block.
            email.From = New MailAddress(strSenderAddress)
            email.To.Add(New MailAddress(strRecipientAddress))
            email.Body = strNotificationsDisabledMessage
            SMTPClient.Send(email)
            RadAjaxManager1.Alert("Test email successfully sent.")

        Catch ex As Exception
            ' An exception whose message is exactly "RedirectException" redirects to
            ' strReferringPage and ends the response. Every other exception goes to the custom
            ' error page with its message and stack trace URL-encoded as query values, without
            ' ending the response.
            If ex.Message = "RedirectException" Then
                System.Web.HttpContext.Current.Response.Redirect(strReferringPage, True)
            Else
                System.Web.HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & System.Web.HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & System.Web.HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
            End If
        Finally
            ' Both objects are disposed whether sending worked or failed; the null checks cover a
            ' failure before either was created.
            If email IsNot Nothing Then email.Dispose()
            If SMTPClient IsNot Nothing Then SMTPClient.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Returns False and shows an alert when the ScramblePad PIN length is not numeric according to
    ''' this class's IsNumeric. Messages are collected in one string so that more checks could add
    ''' lines to a single alert. VB has no escape sequences, so "\n" is stored as a backslash
    ''' followed by n.
    ''' </summary>
    Public Function ValidateScrambleDetails() As Boolean

        Dim blnSave As Boolean = True
        Dim strWarningMessage As String = ""

        If IsNumeric(Me.ScramblePadMinPinLength.Text) = False Then
            blnSave = False
            strWarningMessage = "- Please enter a valid number for the ScramblePad Pin Length." & "\n"
        End If

        If strWarningMessage <> "" Then
            RadAjaxManager1.Alert(strWarningMessage)
        End If

        Return blnSave
    End Function

    ''' <summary>
    ''' Accepts only an optional leading minus followed by one or more digits: "42" and "-3" pass,
    ''' while "", "1-2", "4.5", " 7" and "12a" fail. The first regex rejects any character other
    ''' than a digit or hyphen. That also rejects a trailing newline such as "12\n", which the
    ''' anchored second pattern alone would allow, because .NET's $ also matches just before a final
    ''' newline. Inside this class the name hides the VB runtime's IsNumeric.
    ''' </summary>
    Public Shared Function IsNumeric(strVal As String) As Boolean
        Dim wordCheck As New System.Text.RegularExpressions.Regex("[^0-9-]")
        Dim numberCheck As New System.Text.RegularExpressions.Regex("^-[0-9]+$|^[0-9]+$")
        Return Not wordCheck.IsMatch(strVal) AndAlso numberCheck.IsMatch(strVal)
    End Function

End Class
