Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Configuration
Imports System.Data
Imports System.Data.OleDb
Imports System.Web.HttpContext
Imports System.Web.HttpRequest
Imports System.Web.HttpResponse
Imports Telerik.Web.UI
Imports System.Drawing
Imports System.Web.SessionState

Partial Class emergency_Default
    Inherits System.Web.UI.Page
    Implements IRequiresSessionState

    ''' <summary>
    ''' Runs only on the first request for the page. Postbacks from the logon button skip it, so the
    ''' session name values set here are still there for the audit messages in LogonButton_Click.
    ''' </summary>
    Protected Sub Page_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            ' System settings are queried before any session flag below is read, so ForceSSL, the
            ' logo file name and the alert switches are all checked after this call.
            cs_lib.QuerySystemSettings()

            ' When ForceSSL is True and the request came over plain HTTP, the browser is sent to
            ' the same host under https at /emergency. Response.Redirect ends the response, so the
            ' rest of this load does not run for that request.
            If Session("ForceSSL") = True And HttpContext.Current.Request.IsSecureConnection = False Then
                Response.Redirect("https://" & Httpcontext.Current.Request.ServerVariables("HTTP_HOST") & "/emergency")
            End If

            Dim dtUserAccount As DataTable
            ' A session with a missing or DBNull UserID is given the fixed emergency account
            ' identity, so the audit entry below still has a name and ID to print.
            If HttpContext.Current.Session("UserID") Is Nothing OrElse IsDBNull(Httpcontext.Current.Session("UserID")) = True Then

                Session("UserID") = "Passwordstate\EmergencyAccess"
                Session("Firstname") = "Emergency"
                Session("Surname") = "Access"

            Else

                ' Otherwise the current user's first name and surname are reloaded from
                ' UserAccounts, overwriting the session copies. If no row matches, the existing
                ' session names are kept.
                Dim strSQL As String = ""
                Dim strWhere As String = ""

                Dim conn As OleDbConnection = New Data.OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                conn.Open()

                strSQL = "SELECT Firstname, Surname "
                strSQL += "FROM [UserAccounts] "
                ' OleDb binds parameters by position, so the single parameter added next fills
                ' this ? whatever its @UserID name.
                strSQL += "WHERE UserID = ?"

                Dim command As OleDbCommand = New OleDbCommand(strSQL, conn)
                command.Parameters.AddWithValue("@UserID", Session("UserID"))
                Dim reader As OleDbDataReader = command.ExecuteReader()

                If reader.HasRows Then
                    ' If more than one row matched, the names from the last row read would be the
                    ' ones left in the session.
                    While reader.Read()

                        Session("Firstname") = reader("FirstName").ToString
                        Session("Surname") = reader("Surname").ToString

                    End While
                End If

                reader.Dispose()
                command.Dispose()
                conn.Dispose()

            End If

            dtUserAccount = New DataTable
            dtUserAccount = cs_lib.QueryEmergencyAccessPassword()
            dtUserAccount = Nothing

            ' A non-empty DialogLogoFileName points the Logo image at that file under
            ' /images/logos/. An empty value leaves the source set in the markup.
            If Session("DialogLogoFileName").ToString <> "" Then
                Logo.Attributes("src") = "/images/logos/" & Session("DialogLogoFileName").ToString
            End If

            ' The alert is sent only when the session switch of the same name is True.
            If Session("Emergency Access - Login Page Accessed") = True Then
                cs_lib.SendEmergencyAccessEmailAlerts("Emergency Access - Login Page Accessed")
            End If

            ' Each first load that is not redirected is audited with the current session name and
            ' ID, whether those came from the database or from the emergency defaults.
            cs_lib.AddAuditing("Emergency Access Event", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") opened the Emergency Access login page.", 0, 0)

        End If
    End Sub

    ''' <summary>
    ''' Compares the typed password with the stored emergency access password. On a match it builds
    ''' a full administrator session and sends the browser to the site root; otherwise it shows a
    ''' status message and audits the failure.
    ''' </summary>
    Protected Sub LogonButton_Click(sender As Object, e As EventArgs) Handles LogonButton.Click
        Dim strPassword As String = ""
        Dim dtPasswords As DataTable = New DataTable
        dtPasswords = cs_lib.QueryEmergencyAccessPassword()

        ' An empty result sends the user to the record-not-found page, with this handler named in
        ' the query string.
        If dtPasswords.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=LogonButton_Click")
        Else
            ' If several rows come back, the password from the last row is the one compared.
            For Each dr As DataRow In dtPasswords.Rows
                strPassword = Dr("EA_Password").ToString()
            Next
        End If
        dtPasswords.Dispose()

        ' An empty password box produces no status message, no audit entry and no alert.
        If Password.Text <> "" Then

            ' Under the default Option Compare Binary, this comparison is exact and
            ' case-sensitive.
            If strPassword = Password.Text Then 'Successful logon

                cs_lib.AddAuditing("Emergency Access Event","Successful Emergency Access Login attempt by " & HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ").", 0, 0)

                If Session("Emergency Access - Successful Login") = True Then
                    cs_lib.SendEmergencyAccessEmailAlerts("Emergency Access - Successful Login")
                End If

                ' The session is overwritten with the fixed emergency account identity and fixed
                ' display defaults, replacing whatever user the page load had looked up.
                Session("Authenticated") = True
                Session("LoginFailureCount") = 0
                Session("UserID") = "Passwordstate\EmergencyAccess"
                Session("FirstName") = "Emergency"
                Session("Surname") = "Access"
                Session("PaneWidth") = "240"
                Session("UserCultureInfo") = ""
                Session("Passwords_Records") = "10"
                Session("Passwords_ShowHeader") = True
                Session("ScreenResolution") = "1920x1080"
                Session("ScreenWidth") = "1920"
                Session("ScreenHeight") = "1080"
                Session("HomePage_Records") = "10"
                Session("UAPAccepted") = True
                Session("Passwords_ShowFilters") = True
                Session("RecentActivity_Records") = 10
                Session("RecentActivity_ShowHeader") = True
                Session("RecentActivity_Visible") = True
                Session("PagerStyle") = 0
                Session("AutoGeneratePasswords") = False
                Session("ScramblePadAuthenticationRequired") = False
                Session("ShowTour") = False
                Session("DefaultPasswordListTemplate") = 0
                Session("ShowActionsToolbar") = 1

                ' Every role flag is switched on, so the emergency session carries full
                ' administrator rights.
                Session("UserIsAdministrator") = True
                Session("Role_UserAccounts") = True
                Session("Role_SecurityAdministrators") = True
                Session("Role_SecurityGroups") = True
                Session("Role_PasswordLists") = True
                Session("Role_Reporting") = True
                Session("Role_ExportPasswords") = True
                Session("Role_Auditing") = True
                Session("Role_EmailTemplates") = True
                Session("Role_PasswordStrengthPolicy") = True
                Session("Role_BadPasswords") = True
                Session("Role_PasswordGenerator") = True
                Session("Role_ADDomains") = True
                Session("Role_SystemSettings") = True
                Session("Role_EmergencyAccess") = True
                Session("Role_Licensing") = True

                ' This value is stored as given and is not read anywhere on this page.
                Session("UserAccountPolicyValues") = "¿¿¿¿¿¿¿¿¿¿¿¿¿¿¿¿¿"
                ' These are the password generator defaults: 5 to 7 characters using lower, upper,
                ' numeric and the listed special characters, plus one word phrase of up to 5
                ' characters.
                Session("PG_IncludeAlphaSpecial") = True 'this is the default formulation that comes with the system
                Session("PG_IncludeWordPhrases") = True
                Session("PG_MinLength") = 5
                Session("PG_MaxLength") = 7
                Session("PG_LowerCaseChars") = True
                Session("PG_UpperCaseChars") = True
                Session("PG_NumericChars") = True
                Session("PG_HigherAlphaRatio") = True
                Session("PG_AmbiguousChars") = False
                Session("PG_SpecialChars") = True
                Session("PG_BracketChars") = False
                Session("PG_SpecialCharsText") = "!@#$%^&*+/=_-"
                Session("PG_BracketCharsText") = "[](){}<>"
                Session("PG_NumberOfWords") = 1
                Session("PG_MaximumWordLength") = 5
                Session("PG_PrefixAppendWords") = "P"
                Session("PG_SeparateWordsWith") = "D"
                Session("ClickToOpenNavMenu") = "False"
                Session("WebServerRegistered") = True

                ' The redirect ends this request, so every session value above must be set before
                ' this line.
                Response.Redirect("/")

            Else 'Incorrect Logon

                ' Authenticated is set to an empty string rather than False, and the home page
                ' record count is cleared.
                Session("Authenticated") = ""
                Session("HomePage_Records") = Nothing

                StatusLabel.Text = "Status: Incorrect Password"
                StatusLabel.ForeColor = Drawing.Color.Red

                ' The unknown-user message is used only when UserID is missing or empty at the
                ' time of the click.
                If HttpContext.Current.Session("UserID") Is Nothing OrElse HttpContext.Current.Session("UserID").ToString = "" Then
                    cs_lib.AddAuditing("Emergency Access Event", "Failed Emergency Access Login attempt by an unknown user account. Use IP Address to track user if required.", 0, 0)
                Else
                    cs_lib.AddAuditing("Emergency Access Event", "Failed Emergency Access Login attempt by " & HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ").", 0, 0)
                End If

                ' The failed-login alert is sent only when its own session switch is True.
                If Session("Emergency Access - Failed Login") = True Then
                    cs_lib.SendEmergencyAccessEmailAlerts("Emergency Access - Failed Login")
                End If


            End If
        End If

    End Sub

End Class
