' Logon page that checks a user first against Active Directory and then against a Google
' Authenticator verification code. Page_Load prepares the form from session values on the first
' request. The first logon button registers a startup script that calls clickLogonButton2(); the
' real check runs when LogonButton2 is clicked, which calls AuthenticateAD. AuthenticateAD finds
' the domain's LDAP path in the ADDomains table, binds to the directory with the typed
' credentials, and only then calls AuthenticateGoogleVerificationCode. The outcome is kept in the
' session values "Authenticated", "UserID" and "HomePage_Records": success redirects the user, and
' failure sets StatusLabel.
Imports System
Imports System.Configuration
Imports System.Web
Imports System.Web.Security
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.WebControls.WebControl
Imports System.IO
Imports System.DirectoryServices
Imports Telerik.Web.UI
Imports System.Data.SqlClient
Imports System.Data.OleDb


Partial Class logins_googlead
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Setup runs only on the first GET, so a postback does not overwrite what the user typed
        ' or move the focus.
        If Not Page.IsPostBack Then

            ' The string is converted to an integer number of minutes, so 1440 gives a 24-hour
            ' session.
            Session.Timeout = "1440"

            ' In VB a missing session value compares equal to "", so sessions without a build
            ' number are sent back to the site root.
            If Session("BuildNo") = "" Then
                Response.Redirect("/")
            End If

            If Not (cs_lib.IsIpAddressValid(System.Web.HttpContext.Current.Request.UserHostAddress)) Then
                Response.Redirect("/error/blockedipaddress.aspx")
            End If

            If Session("AutoPopManualUserID") = True Then
                UserID.Text = LCase(System.Web.HttpContext.Current.Request.ServerVariables("LOGON_USER"))
            End If

            If Not Session("DialogLogoFileName").ToString = "" Then
                Logo.Attributes("src") = "/images/logos/" & Session("DialogLogoFileName").ToString
            End If

            If Session("AutoPopManualUserID") = True Then
                UserID.Text = LCase(System.Web.HttpContext.Current.Request.ServerVariables("LOGON_USER"))
            End If

            ' Moves the caret to the first empty field: Password when the user name was filled in,
            ' otherwise UserID.
            If UserID.Text <> "" Then
                Password.Focus()
            Else
                UserID.Focus()
            End If

        End If

    End Sub

    Protected Sub LogonButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LogonButton.Click
        ' The session status is checked against this page's path unless the query string has
        ' AnonEnabled=True.
        If Request.QueryString("AnonEnabled") <> "True" Then
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
        End If

        Dim jsString As String = "clickLogonButton2();"
        ' The check does not run in this handler; the startup script triggers the second step on
        ' the client.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", jsString.ToString, True)
    End Sub

    Protected Sub LogonButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LogonButton2.Click
        AuthenticateAD()
    End Sub

    Sub AuthenticateAD()

        Dim ADLoginDescription As String = ""
        Dim SQLQueryDomain As String = ""
        Dim ADAuthenticated As Boolean = False
        Dim ADDomainProvider As String = ""
        Dim ADDomain As String = ""
        Dim ADLoginName As String = LCase(UserID.Text)
        Dim ADSplit As String() = ADLoginName.Split("\")
        If ADSplit.Length < 2 Then
            Session("Authenticated") = ""
            Session("HomePage_Records") = Nothing
            StatusLabel.Text = "Login failed - please check AD user name and password"
            Exit Sub
        End If
        Dim ADLoginOnlyNoDomain As String = ADSplit(1)
        ADDomain = ADSplit(0)

        Dim SearchString As String

        Dim GoogleAuthenticationResult As String
        Dim connection As OleDbConnection
        Dim command As OleDbCommand = Nothing
        Dim reader As OleDbDataReader = Nothing

        ' The OLE DB provider is put in front of the configured connection string so that an
        ' OleDbConnection can use it.
        connection = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        Try
            connection.Open()

            ' OLE DB binds "?" parameters by position, so the name given to AddWithValue below has
            ' no effect on matching.
            SQLQueryDomain = "SELECT * FROM [ADDomains] WHERE (ADDomainNetBIOS = ?)"
            command = New OleDbCommand(SQLQueryDomain, connection)
            command.Parameters.AddWithValue("@ADDomainNetBIOS", ADDomain)
            reader = command.ExecuteReader()

            If reader.HasRows Then
                ' If several rows share the NetBIOS name, the LDAP value of the last row read is
                ' used.
                While reader.Read
                    ADDomainProvider = reader("ADDomainLDAP")
                End While
            End If

        Finally
            If reader IsNot Nothing Then reader.Dispose()
            If command IsNot Nothing Then command.Dispose()
            connection.Dispose()
        End Try

        SearchString = "LDAP://" & ADDomainProvider

        ' An empty provider means the typed domain matched no row, and this is reported as an
        ' Active Directory query error.
        If ADDomainProvider <> "" Then

            Dim DirEntry As DirectoryEntry = New DirectoryEntry(SearchString, ADLoginName, Password.Text)
            Dim srch As DirectorySearcher = Nothing

            Try
                ' An empty password is sent straight to the failure branch through the Catch
                ' block.
                If Password.Text = "" Then Throw New ArgumentException("Password is empty.")
                ' Reading NativeObject forces the bind. Wrong credentials throw here and are
                ' handled as a failed login.
                Dim dirObject As Object = DirEntry.NativeObject
                srch = New DirectorySearcher(DirEntry)
                srch.Filter = "(SAMAccountName=" & EscapeLdapFilterValue(ADLoginOnlyNoDomain) & ")"
                srch.PropertiesToLoad.Add("cn")

                Dim results As SearchResult = srch.FindOne

                ' A successful bind with no account matching the SAMAccountName still counts as a
                ' failure.
                If results Is Nothing Then
                    Session("Authenticated") = ""
                    Session("HomePage_Records") = Nothing
                    ADAuthenticated = False
                    ADLoginDescription = "Login failed - please check AD user name and password"
                Else
                    ADAuthenticated = True
                End If

            Catch ex As Exception
                Session("Authenticated") = ""
                Session("HomePage_Records") = Nothing
                ADAuthenticated = False
                ADLoginDescription = "Login failed - please check AD user name and password"
            Finally
                If srch IsNot Nothing Then srch.Dispose()
                DirEntry.Dispose()
            End Try

            If ADAuthenticated = True Then

                ' Session("UserID") must be set before the verification step, because
                ' AuthenticateGoogleVerificationCode reads it to load the user's keys.
                System.Web.HttpContext.Current.Session("UserID") = LCase(UserID.Text)
                GoogleAuthenticationResult = AuthenticateGoogleVerificationCode()

                ' The verification result is compared as a string. Only "True" logs the user in.
                If GoogleAuthenticationResult = "True" Then

                    'Successful login, reset counters - clear pointers etc
                    Session("Authenticated") = True
                    Session("LoginFailureCount") = 0
                    cs_lib.QueryADAuthenticationDetails(System.Web.HttpContext.Current.Session("UserID"), True)
                    cs_lib.QuerySystemSettings()
                    cs_lib.AddAuditing("Login Attempt Succeeded", "Successful 'Google Authenticator' login for UserID '" & Session("UserID") & "' from the IP Address '" & Request.UserHostAddress.ToString() & "'.", 0, 0)

                    ' Any incoming query string is passed on to default.aspx, so the original
                    ' request survives the logon.
                    If Request.QueryString.ToString() = "" Then
                        Response.Redirect("/")
                    Else
                        Response.Redirect("/default.aspx?" & Request.QueryString.ToString())
                    End If

                Else
                    If GoogleAuthenticationResult = "Reused" Then
                        ADLoginDescription = "Login failed - You cannot use the same validation code more than once"
                    ElseIf GoogleAuthenticationResult = "No Secret Key" Then
                        ADLoginDescription = "Login failed - No Secret Key associated with your account."
                    Else
                        ADLoginDescription = "Login failed - Google Verification Code is incorrect"
                    End If

                    'Send a failed login attempt email Alert if set to do so
                    cs_lib.SendFailedLoginAttemptAlert(ADLoginName, "Manual AD and Google Authenticator")

                    StatusLabel.Text = ADLoginDescription
                    Session("Authenticated") = ""
                    Session("HomePage_Records") = Nothing
                End If

            Else
                'Send a failed login attempt email Alert if set to do so
                cs_lib.SendFailedLoginAttemptAlert(ADLoginName, "Manual AD and Google Authenticator")
                StatusLabel.Text = ADLoginDescription
            End If

        Else
            Session("Authenticated") = ""
            Session("HomePage_Records") = Nothing
            ADAuthenticated = False
            ADLoginDescription = "Login failed - error querying Active Directory"
            StatusLabel.Text = ADLoginDescription
        End If

    End Sub

    ''' <summary>
    ''' Escapes the special characters of an LDAP filter value. The backslash is replaced first so
    ''' that the escapes added later are not escaped again. For example, "a*b(" becomes "a\2ab\28".
    ''' </summary>
    Private Shared Function EscapeLdapFilterValue(ByVal value As String) As String
        Return value.Replace("\", "\5c").Replace("*", "\2a").Replace("(", "\28").Replace(")", "\29").Replace(ChrW(0), "\00")
    End Function

    ''' <summary>
    ''' Returns "No Secret Key" when the user has no stored key. Otherwise it returns the
    ''' validator's result as a string, which the caller checks for "True" or "Reused".
    ''' </summary>
    Function AuthenticateGoogleVerificationCode() As String
        Dim LoginResult As String = "False"
        Dim GoogleAuthenticationResult As String = ""
        Dim authenticator As New TwoFactor.GoogleTOTP

        ' Loads the user's keys into session values, including GoogleTFSecretKey, which is read
        ' below.
        cs_lib.QueryUsersPasswordsKeys(System.Web.HttpContext.Current.Session("UserID"))

        If Session("GoogleTFSecretKey") Is Nothing OrElse IsDBNull(Session("GoogleTFSecretKey")) Then
            GoogleAuthenticationResult = "No Secret Key"
        Else
            GoogleAuthenticationResult = authenticator.IsValid(GoogleVerificationCode.Text, Session("GoogleTFSecretKey"))
        End If

        ' The secret key and the other loaded values are removed from the session whatever the
        ' result, so they stay in the session only for this check.
        Session("GoogleTFSecretKey") = Nothing
        Session("SeparatePassword") = Nothing
        Session("ScramblePadPin") = Nothing
        authenticator = Nothing

        LoginResult = GoogleAuthenticationResult

        Return LoginResult

    End Function

End Class
