Imports Telerik.Web.UI

''' <summary>
''' Emergency login page: the first request prepares a session identity and records the visit, and
''' each button click compares the typed text with the stored emergency password. A match fills the
''' session with a full administrator profile and sends the user to the site root. A mismatch shows
''' a red status message and records the failure. Email alerts at each stage are sent only when the
''' matching session flag is True.
''' </summary>
Public Class logins_eaccess
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Control fields bound to the page markup; WithEvents lets handlers such as LogonButton_Click
    ''' attach through Handles clauses.
    ''' </summary>
    Protected WithEvents RadCodeBlock1 As RadCodeBlock
    Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents Timer1 As System.Web.UI.Timer
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    Protected WithEvents Password As System.Web.UI.WebControls.TextBox
    Protected WithEvents LogonButton As RadButton
    Protected WithEvents StatusLabel As System.Web.UI.WebControls.Label
    Protected WithEvents RadCodeBlock2 As RadCodeBlock
    Protected WithEvents Password_RequiredFieldValidator As System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents ValidationSummary1 As System.Web.UI.WebControls.ValidationSummary
    Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' All work is skipped on postbacks, so the visit audit and the page-opened alert are written
    ''' once per page open, not on every login attempt.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Page.IsPostBack = False Then
            ' Query System Settings
            cs_lib.QuerySystemSettings()

            ' Check if there is no UserID value - if no value than make it UNKNOWN so we can lookup Emergency Access Password
            Dim UserID As Object = System.Web.HttpContext.Current.Session("UserID")
            ' A missing value (Nothing) and a DBNull value are both replaced with a placeholder
            ' identity, so the audit text below always has three parts to join.
            If UserID Is Nothing OrElse IsDBNull(UserID) = True Then
                System.Web.HttpContext.Current.Session("UserID") = "UNKNOWN"
                System.Web.HttpContext.Current.Session("Firstname") = "Unknown"
                System.Web.HttpContext.Current.Session("Surname") = "User Account"
            End If

            ' Read Emergency Access Password table so we can make sure the whole record is cached for Session("UserID") = "UNKNOWN"
            Dim dt As New DataTable
            ' The returned table is not read; only the call itself matters here, and the reference
            ' is released at once.
            dt = cs_lib.QueryEmergencyAccessPassword()
            dt = Nothing

            ' Send email alert if required
            If Session("Emergency Access - Login Page Accessed") = True Then
                cs_lib.SendEmergencyAccessEmailAlerts("Emergency Access - Login Page Accessed")
            End If

            ' Session keys ignore case, so "FirstName" finds the "Firstname" value set above. A
            ' visitor with no identity is logged as "Unknown User Account (UNKNOWN) opened…".
            cs_lib.AddAuditing("Emergency Access Event", System.Web.HttpContext.Current.Session("FirstName") & " " & System.Web.HttpContext.Current.Session("Surname") & " (" & System.Web.HttpContext.Current.Session("UserID") & ") opened the Emergency Access login page.", 0, 0)
        End If
    End Sub

    ''' <summary>
    ''' Reads the stored password again on every click instead of keeping it from page load.
    ''' </summary>
    Protected Sub LogonButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LogonButton.Click
        ' This local variable hides the TextBox field of the same name, so the typed text is
        ' reached through Me.Password.
        Dim Password As String = ""


        Dim dt As New DataTable
        dt = cs_lib.QueryEmergencyAccessPassword()
        ' No row means no emergency password is configured. Response.Redirect ends the request, so
        ' the comparison below never runs.
        If dt.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            ' If there are several rows, the loop keeps the last row's EA_Password.
            For Each dr As DataRow In dt.Rows
                Password = dr("EA_Password")
            Next
        End If
        dt.Dispose()


        ' Empty input ends the handler with no status message, audit entry or alert.
        If Me.Password.Text <> "" Then
            If Password = Me.Password.Text Then

                ' Written before the session is overwritten, so the entry names the caller's
                ' earlier identity, such as the UNKNOWN placeholder.
                cs_lib.AddAuditing("Emergency Access Event", "Successful Emergency Access Login attempt by " & System.Web.HttpContext.Current.Session("FirstName") & " " & System.Web.HttpContext.Current.Session("Surname") & " (" & System.Web.HttpContext.Current.Session("UserID") & ").", 0, 0)

                ' Send email alert if required
                If Session("Emergency Access - Successful Login") = True Then
                    cs_lib.SendEmergencyAccessEmailAlerts("Emergency Access - Successful Login")
                End If

                ' Populate critical Session values with default values
                Session("Authenticated") = True
                ' From here on the session carries this fixed account name, and later audit
                ' entries will show it.
                Session("UserID") = "Passwordstate\EmergencyAccess"
                Session("FirstName") = "Emergency"
                Session("Surname") = "Access"
                ' These are fixed display and paging values, since no per-user preferences are
                ' loaded for this account.
                Session("PaneWidth") = "239"
                Session("UserCultureInfo") = ""
                Session("Passwords_Records") = "10"
                Session("Passwords_ShowHeader") = True
                Session("Passwords_ShowHeader") = True
                Session("ScreenResolution") = "1920x1080"
                Session("ScreenWidth") = "1920"
                Session("ScreenHeight") = "1080"
                Session("UAPAccepted") = True
                Session("Passwords_ShowFilters") = True
                Session("RecentActivity_Records") = 10
                Session("RecentActivity_ShowHeader") = True
                Session("RecentActivity_ShowFooter") = True
                Session("RecentActivity_Visible") = True
                Session("PagerStyle") = 0
                Session("AutoGeneratePasswords") = False
                Session("ScramblePadAuthenticationRequired") = False
                Session("ShowTour") = False
                Session("AuthenticationOptionMandatory") = False
                Session("DefaultPasswordListTemplate") = 0
                ' Six colon-separated flags, all off, so no tab needs extra authentication.
                Session("TabsToSecure") = "False:False:False:False:False:False"
                Session("TabsAuthenticationType") = 0
                Session("ShowActionsToolbar") = 1
                ' Marks the session as administrator and sets every role flag that follows to
                ' True.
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
                Session("PG_IncludeAlphaSpecial") = True
                Session("PG_IncludeWordPhrases") = True
                ' With the maximum below, the generator default length range is 5 to 7 characters.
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

                ' This line needs to be last, because if it is set to false, Website will be become readonly
                Session("WebServerRegistered") = True

                ' The redirect ends the request, so nothing after it on the success path runs.
                Response.Redirect("/")
            Else
                ' The session is left unchanged on failure, so the user can try again on the same
                ' page.
                StatusLabel.Text = "Status: Incorrect Password"
                StatusLabel.ForeColor = System.Drawing.Color.Red

                ' Convert.ToString turns Nothing into an empty string, so a missing UserID takes
                ' the anonymous branch. After Page_Load's placeholder, the value is usually
                ' "UNKNOWN", which takes the named branch.
                If Convert.ToString(System.Web.HttpContext.Current.Session("UserID")) = "" Then
                    cs_lib.AddAuditing("Emergency Access Event", "Failed Emergency Access Login attempt by an unknown user account. Use IP Address to track user if required.", 0, 0)
                Else
                    cs_lib.AddAuditing("Emergency Access Event", "Failed Emergency Access Login attempt by " & System.Web.HttpContext.Current.Session("FirstName") & " " & System.Web.HttpContext.Current.Session("Surname") & " (" & System.Web.HttpContext.Current.Session("UserID") & ").", 0, 0)
                End If

                ' Send email alert if required
                If Session("Emergency Access - Failed Login") = True Then
                    ' The failure alert follows the same session flag rule as the other alerts.
                    cs_lib.SendEmergencyAccessEmailAlerts("Emergency Access - Failed Login")
                End If
            End If
        End If
    End Sub

End Class
