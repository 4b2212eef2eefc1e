' A setup-wizard step that gathers system settings (locale, mail server and mailbox account,
' proxy, emergency access password), saves them through cs_lib and moves the setup stage on to
' creating the admin account. On first load it fills the locale list, shows the emergency access
' URL for the current host and scheme, and checks for a Windows login to choose between Active
' Directory and forms mode. Both the load and the Next click send the user to the stage page
' unless Session("SetupStage") is "System Settings". The click repeats the login check to pick the
' admin-account page that follows.
Imports System.Net.Mail
Imports cs_lib
Imports System.DirectoryServices
Imports System.Security.Principal
Imports System.Web
Imports System.Web.Security
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.WebControls.WebControl
Imports Telerik.Web.UI
Imports Telerik.Web

Public Class setup_systemsettings
    Inherits System.Web.UI.Page

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadToolTipManager1 As Global.Telerik.Web.UI.RadToolTipManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents ADDomainLabel As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip
    Protected WithEvents LocaleComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents Image3 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents ProxyServer As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents ProxyUserName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents ProxyPassword As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents MiscellaneousPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents PleaseNote As Global.System.Web.UI.WebControls.Label
    Protected WithEvents ADDomainNetBIOS As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents ADDomainLDAP As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents ActiveDirectoryPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents EmailServer As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PortNumber As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents MB_SMTPAddress As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents UseMailboxtoSend As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents UserName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Password As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents DomainName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents MailboxSettings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents EmailSettingsPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents URLLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents EmergencyAccessPassword As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents EmergencyAccessPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Global.Telerik.Web.UI.RadMultiPage
    Protected WithEvents NextButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents RequiredFieldValidator1 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator2 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator3 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator4 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator5 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator6 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator7 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RegularExpressionValidator3 As Global.System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The setup work runs only on the first request, so a postback does not reset the user's
        ' entries or the locale selection.
        If Page.IsPostBack = False Then

            ' Session("SetupStage") is tested later in this block, so this call runs first.
            cs_lib.Read_SetupStage()
            cs_lib.Read_HighAvailabilityOption()
            PopulateLocaleCombobox()

            If System.Web.HttpContext.Current.Request.IsSecureConnection Then
                URLLabel.Text = "https://" & System.Web.HttpContext.Current.Request.ServerVariables("HTTP_HOST").ToString & "/logins/eaccess.aspx"
            Else
                URLLabel.Text = "http://" & System.Web.HttpContext.Current.Request.ServerVariables("HTTP_HOST").ToString & "/logins/eaccess.aspx"
            End If

            ' CultureInfo.ToString gives the culture name, such as "en-US", which matches the item
            ' values set in PopulateLocaleCombobox.
            LocaleComboBox.SelectedValue = System.Threading.Thread.CurrentThread.CurrentCulture.ToString

            ' This runs before the stage check, so a directory failure goes to the error page even
            ' when the stage is wrong.
            QueryADDomainNetBIOS()

            ' Response.Redirect with one argument ends the response, so Focus is not reached after
            ' a redirect.
            If Session("SetupStage") <> "System Settings" Then
                Response.Redirect("/setup/setupstage.aspx")
            End If

            EmailServer.Focus()

        End If

    End Sub

    Sub PopulateLocaleCombobox()
        Dim x As Integer = 0
        ' The Or combines the two flags, so cultures of either kind are returned.
        Dim cultureInfos As System.Globalization.CultureInfo() = System.Globalization.CultureInfo.GetCultures(System.Globalization.CultureTypes.SpecificCultures Or System.Globalization.CultureTypes.InstalledWin32Cultures)
        For Each cultureInfo As System.Globalization.CultureInfo In cultureInfos
            Dim Item As New RadComboBoxItem()
            ' The text pairs the display name with the short date pattern, for example "English
            ' (United States) - M/d/yyyy". The value is the culture name.
            Item.Text = cultureInfo.DisplayName & " - " & cultureInfo.DateTimeFormat.ShortDatePattern
            Item.Value = cultureInfo.Name
            ' Inserting at a running index x appends the items in enumeration order. Sort then
            ' reorders them by text.
            LocaleComboBox.Items.Insert(x, Item)
            x = x + 1
        Next
        LocaleComboBox.Items.Sort()
    End Sub

    Public Sub QueryADDomainNetBIOS()
        Try
            Dim AuthenticatedUser As String = LCase(System.Web.HttpContext.Current.Request.ServerVariables("LOGON_USER"))
            If AuthenticatedUser <> "" Then
                Session("FormsBasedAuthentication") = False
                ' The RootDSE defaultNamingContext is the domain's distinguished name, such as
                ' DC=corp,DC=local. Using disposes the directory entry.
                Using rootDSE = New System.DirectoryServices.DirectoryEntry("LDAP://RootDSE")
                    ADDomainLDAP.Text = rootDSE.Properties("defaultNamingContext").Value.ToString
                End Using
                ' Chr(92) is the backslash. Splitting "corp\admin" leaves "corp" as the NetBIOS
                ' name in element 0.
                Dim separator As Char() = {Chr(92)}
                Dim AuthUserSplit() As String = AuthenticatedUser.Split(separator)
                ADDomainNetBIOS.Text = AuthUserSplit(0)
            Else
                ' With no Windows login, the AD tab and label are hidden and both domain boxes
                ' hold the placeholder "Forms".
                Session("FormsBasedAuthentication") = True
                ' If no tab has this text, FindTabByText returns Nothing, and the resulting
                ' exception is handled by the Catch below.
                DirectCast(RadTabStrip1.FindTabByText("Active Directory Options"), ControlItem).Visible = False
                ADDomainLabel.Visible = False
                ADDomainLDAP.Text = "Forms"
                ADDomainNetBIOS.Text = "Forms"
            End If
        Catch ex As Exception
            ' Any failure here, including the directory lookup, redirects and ends the response.
            Response.Redirect("/error/aderror.aspx", True)
        End Try
    End Sub

    Protected Sub NextButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NextButton.Click

        ' The stage is read again on the click so that a stale submit after the stage has moved on
        ' goes back to the stage page.
        cs_lib.Read_SetupStage()
        If Session("SetupStage") <> "System Settings" Then
            Response.Redirect("/setup/setupstage.aspx")
        End If
        ' The mailbox account is needed only when mail is sent through a mailbox.
        If UseMailboxtoSend.SelectedValue <> "True" Then
            ' The validators have already run on this postback, and Page.IsValid combines their
            ' IsValid flags. Marking the mailbox-account validators valid keeps an empty user name
            ' or password from blocking the save.
            RequiredFieldValidator3.IsValid = True
            RequiredFieldValidator4.IsValid = True
        End If
        If Not Page.IsValid Then
            Exit Sub
        End If

        ' Settings that are not on this page are given fixed starting values: a lockout after 10
        ' attempts for 00:15, and the password values joined as "00:30".
        Dim AccountLockoutThreshold As Integer = 10
        Dim AccountLockoutDurationHours As String = "00"
        Dim AccountLockoutDurationMinutes As String = "15"
        Dim AutomaticLogoutPeriod As String = "A"
        Dim AutomaticLogoutCustomCheck As Boolean = False
        Dim AutomaticLogoutCustomValue As Integer = 4
        Dim AllowAdminPasswordReset As Boolean = True
        Dim PasswordExpirationDays As String = "00"
        Dim PasswordExpirationEmail As String = "30"
        Dim EnforcedPasswordComplexity As String = "No Policy"

        ' CInt throws if the port text is not an integer. CBool needs the radio value to read
        ' "True" or "False".
        cs_lib.Setup_UpdateSystemSettings(LocaleComboBox.SelectedValue, _
                                         AccountLockoutThreshold, _
                                         AccountLockoutDurationHours & ":" & AccountLockoutDurationMinutes, _
                                         AutomaticLogoutPeriod, _
                                         EmailServer.Text, _
                                         CInt(PortNumber.Text), _
                                         MB_SMTPAddress.Text, _
                                         CBool(UseMailboxtoSend.SelectedValue), _
                                         UserName.Text, _
                                         Password.Text, _
                                         DomainName.Text, _
                                         AutomaticLogoutCustomCheck, _
                                         AutomaticLogoutCustomValue, _
                                         AllowAdminPasswordReset, _
                                         PasswordExpirationDays & ":" & PasswordExpirationEmail, _
                                         EnforcedPasswordComplexity, _
                                         ProxyServer.Text, _
                                         ProxyUserName.Text, _
                                         ProxyPassword.Text, _
                                         EmergencyAccessPassword.Text)

        ' LOGON_USER is read again because the click is a separate request from the load that
        ' filled the domain boxes.
        Dim AuthenticatedUser As String = LCase(System.Web.HttpContext.Current.Request.ServerVariables("LOGON_USER"))

        ' The same test as QueryADDomainNetBIOS: a Windows login means an AD domain, else forms login.
        If AuthenticatedUser <> "" Then
            ' The domain names saved here are the ones QueryADDomainNetBIOS filled in on first
            ' load.
            cs_lib.Setup_AddNewADDomain(ADDomainNetBIOS.Text, _
                                        ADDomainLDAP.Text, _
                                        True)
            ' The stage is written before the redirect, because Response.Redirect ends the
            ' response and nothing after it runs.
            cs_lib.Write_SetupStage("Create Admin Account")
            Response.Redirect("/setup/createadminaccount.aspx")
        Else
            ' Forms mode writes the same next stage but goes to the forms version of the
            ' admin-account page.
            cs_lib.Write_SetupStage("Create Admin Account")
            Response.Redirect("/setup/createadminaccountforms.aspx")
        End If

    End Sub

End Class
