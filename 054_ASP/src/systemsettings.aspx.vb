' Setup page for the "System Settings" stage. On first load it fills a locale list, shows the
' emergency URL, and uses the login type to prefill the AD domain fields or switch to forms login.
' On Next it checks the stage again, validates, saves fixed defaults plus the entered mail, proxy
' and emergency settings through cs_lib, registers the AD domain when a Windows login is present,
' and then advances the stage and redirects. The session value SetupStage, checked after
' cs_lib.Read_SetupStage, gates both entry points.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System
Imports System.Threading
Imports System.Globalization
Imports System.Net.Mail
Imports System.DirectoryServices
Imports System.Security.Principal


Public Class setup_systemsettings
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Controls are filled only on the first request, so postbacks keep what the user typed.
        If Not Page.IsPostBack Then

            'Warstwa danych
            cs_lib.Read_SetupStage()

            'Pobór wartości wysokiej dostępności
            cs_lib.Read_HighAvailabilityOption()

            ' This must run before the locale is chosen below, because selecting by value needs
            ' the items to exist already.
            PopulateLocaleCombobox()

            'Ustalanie URL
            If System.Web.HttpContext.Current.Request.IsSecureConnection = True Then
                URLLabel.Text = "https://" & System.Web.HttpContext.Current.Request.ServerVariables("HTTP_HOST").ToString() & "/emergency"
            Else
                URLLabel.Text = "http://" & System.Web.HttpContext.Current.Request.ServerVariables("HTTP_HOST").ToString() & "/emergency"
            End If

            'Ustawianie domyślnych wartości dla domeny AD
            LocaleComboBox.SelectedValue = Thread.CurrentThread.CurrentCulture.ToString() 'Configures the Locale combobox with the server's current setting
            ' Any exception in the lookup redirects to the AD error page before the stage check
            ' below runs.
            QueryADDomainNetBIOS() 'Reads the current server's domain in LDAP and NetBIOS format


            'Security Check
            If Not Session("SetupStage") = "System Settings" Then
                ' Redirect ends the response by default, so a visitor at the wrong stage never
                ' reaches the focus call.
                Response.Redirect("/setup/setupstage.aspx")
            End If

            'Focus
            EmailServer.Focus()

        End If

    End Sub

    Public Sub PopulateLocaleCombobox()

        'Adds the Locale types and subtypes to the raddropdown

        Dim index As Integer = 0
        ' Each culture becomes one item, for example text "English (United States) - M/d/yyyy"
        ' with value "en-US".
        Dim cultures() As CultureInfo = CultureInfo.GetCultures(CultureTypes.SpecificCultures _
                                                                Or CultureTypes.InstalledWin32Cultures)
        Dim rddlItem As RadComboBoxItem
        For Each culture As CultureInfo In cultures
            rddlItem = New RadComboBoxItem()
            rddlItem.Text = culture.DisplayName & " - " & culture.DateTimeFormat.ShortDatePattern
            rddlItem.Value = culture.Name
            ' Inserting at the running index is the same as appending, and Sort below sets the
            ' final order.
            Me.LocaleComboBox.Items.Insert(index, rddlItem)
            index += 1
        Next

        'Sorts the locale
        Me.LocaleComboBox.Items.Sort()

    End Sub

    Public Sub QueryADDomainNetBIOS()

        Try
            Dim windowsid As String = LCase(HttpContext.Current.Request.ServerVariables("LOGON_USER"))
            If Not windowsid = "" Then
                Session("FormsBasedAuthentication") = False
                Using rootDSE As New DirectoryEntry("LDAP://RootDSE")
                    ' The default naming context is a distinguished name such as
                    ' DC=corp,DC=example,DC=com.
                    ADDomainLDAP.Text = rootDSE.Properties("defaultNamingContext").Value.ToString
                End Using

                Dim DomainNetBIOS As String = ""
                Dim array() As String = windowsid.Split("\")
                ' "corp\jsmith" gives "corp". A name with no backslash becomes the whole domain
                ' value.
                DomainNetBIOS = array(0)
                ADDomainNetBIOS.Text = DomainNetBIOS
            Else
                Session("FormsBasedAuthentication") = True
                ADFields.Visible = False
                ADDomainLabel.Visible = False
                ' "Forms" fills both fields so that later code always receives text.
                ADDomainLDAP.Text = "Forms"
                ADDomainNetBIOS.Text = "Forms"
            End If
        Catch ex As Exception
            ' The True argument ends the response here, so nothing after the failed lookup runs.
            Response.Redirect("/error/aderror.aspx", True)
        End Try

    End Sub

    Protected Sub NextButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NextButton.Click

        'Security Check
        cs_lib.Read_SetupStage()
        ' A postback skips Page_Load's first-load check, so the click handler repeats the check
        ' itself.
        If Not Session("SetupStage") = "System Settings" Then
            Response.Redirect("/setup/setupstage.aspx")
        End If

        ' The mailbox account is needed only when mail is sent through a mailbox.
        If UseMailboxtoSend.SelectedValue <> "True" Then
            ' Marking these validators valid before Page.IsValid is read keeps the unused mailbox
            ' credentials from blocking the save.
            RequiredFieldValidator3.IsValid = True
            RequiredFieldValidator4.IsValid = True
        End If
        If Not Page.IsValid Then
            Exit Sub
        End If

        ' These are fixed defaults rather than form input. The paired strings are joined into
        ' "00:15" and "00:30" in the save call.
        Dim MessageTracingLife As Integer = 10
        Dim MessageCopyFTime As String = "00"
        Dim MessageCopyLTime As String = "15"
        Dim PolicyViolation As String = "A"
        Dim Listener As Integer = 4 'Set to 4 by Default
        Dim Enable As Boolean = 1
        Dim MessageDeleteFTime As String = "00"
        Dim MessageDeleteLTime As String = "30"
        Dim DefaultPolicy As String = "No Policy"

        'URL
        Dim URL As String = ""
        If System.Web.HttpContext.Current.Request.IsSecureConnection = True Then
            URL = "https://" & System.Web.HttpContext.Current.Request.ServerVariables("HTTP_HOST")
        Else
            URL = "http://" & System.Web.HttpContext.Current.Request.ServerVariables("HTTP_HOST")
        End If

        'Saves the system settings
        cs_lib.Setup_UpdateSystemSettings(LocaleComboBox.SelectedValue, MessageTracingLife, MessageCopyFTime & ":" & MessageCopyLTime, PolicyViolation, EmailServer.Text, PortNumber.Text, MB_SMTPAddress.Text, UseMailboxtoSend.SelectedValue, UserName.Text, Password.Text, DomainName.Text, Listener, Enable, MessageDeleteFTime & ":" & MessageDeleteLTime, DefaultPolicy, ProxyServer.Text, ProxyUserName.Text, ProxyPassword.Text, EmergencyAccessPassword.Text, MailTLS.SelectedValue, URL)

        'Configures the system to the domain
        Dim windowsid As String = LCase(HttpContext.Current.Request.ServerVariables("LOGON_USER"))
        ' The same test as QueryADDomainNetBIOS: a Windows login means an AD domain, else forms login.
        If Not windowsid = "" Then
            ' The domain values come from the fields QueryADDomainNetBIOS filled on first load.
            cs_lib.Setup_AddNewADDomain(ADDomainNetBIOS.Text, ADDomainLDAP.Text, True)
            ' The stage is written before the redirect, because Redirect ends the response.
            cs_lib.Write_SetupStage("Create Admin Account")
            Response.Redirect("/setup/createadminaccount.aspx")
        Else
            cs_lib.Write_SetupStage("Create Admin Account")
            Response.Redirect("/setup/createadminaccountforms.aspx")
        End If


    End Sub

End Class
