Imports System.Web
Imports System.Web.UI
Imports Telerik.Web.UI

Partial Class passwords_auth_ad_auth
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Runs only on the first request, not on postbacks. With no FromTab in the query string the
    ''' page is in password-list mode and takes its title and icon from the list's record. Otherwise
    ''' it is in tab mode and takes them from the tab name.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Me.Page.IsPostBack = False Then

            ' An unset session value does not compare equal to True, so the user ID is prefilled
            ' only when that flag was explicitly set.
            If Session("AutoPopManualUserID") = True Then
                ' LOGON_USER is the Windows identity the server reports for the request. It is
                ' lowercased here, the same way AuthenticateAD lowercases whatever is typed.
                UserID.Text = LCase(System.Web.HttpContext.Current.Request.ServerVariables("LOGON_USER"))
            End If

            ' Check that we have come here from a TreeView Tab Option
            If Request.QueryString("FromTab") Is Nothing Then
                DescriptionLabel.Text = "Please authenticate to gain access to the Password List."
                QueryPasswordListOptions()
            Else
                ' FromTab is HTML-encoded only for display. The raw value is what the Select below
                ' compares, so a name matching no Case leaves the image as it was.
                Dim FromTab As String = Request.QueryString("FromTab").ToString
                TitleLabel.Text = HttpUtility.HtmlEncode(FromTab) & " - Authentication"
                DescriptionLabel.Text = "Please authenticate to gain access to the Navigation Tab."
                TitleImage.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsMiddle

                ' Select the correct Tabs icon to display in page title
                Select Case FromTab
                    Case "Passwords"
                        TitleImage.ImageUrl = "~/images/panelbar_passwords.png"
                    Case "Password Generator"
                        TitleImage.ImageUrl = "~/images/panelbar_generatepasswords.png"
                    Case "Expiring Passwords"
                        TitleImage.ImageUrl = "~/images/panelbar_expiringpasswords.png"
                    Case "Auditing"
                        TitleImage.ImageUrl = "~/images/panelbar_auditing.png"
                    Case "Preferences"
                        TitleImage.ImageUrl = "~/images/panelbar_preferences.png"
                    Case "Administration"
                        TitleImage.ImageUrl = "~/images/PanelBar_administration.png"
                End Select
            End If

            ' Set cursor to Password field for faster typing :)
            If UserID.Text <> "" Then
                Password.Focus()
            Else
                UserID.Focus()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Both paths rely on AuthenticateAD having written the session flags during the call just
    ''' before the check.
    ''' </summary>
    Protected Sub LogonButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LogonButton.Click

        ' Check if we are authenticating a Password List
        If Request.QueryString("FromTab") Is Nothing Then
            AuthenticatePasswordList()

            ' The flag key includes the PasswordListID, so logging on for one list does not unlock
            ' another. For example, list 7 sets "PasswordListAuthenticated_7".
            If Session("PasswordListAuthenticated_" & Request.QueryString("PasswordListID")) = True Then
                If Request.QueryString("ViewPassword") Is Nothing Then
                    ' The whole incoming query string is passed on unchanged, so the target page
                    ' receives the same PasswordListID and other values.
                    Response.Redirect("/passwords/shared/viewpasswords.aspx?" & Request.QueryString.ToString)
                Else
                    Response.Redirect("/passwords/shared/editpassword.aspx?" & Request.QueryString.ToString)
                End If
            End If
        Else
            ' We are authenticating a Tab (Admin, Preferences, Auditing, etc)

            AuthenticateTab()

            If Session("TabAuthenticated") = True Then
                ' The tab flag is consumed as soon as it is read. Each tab unlock therefore needs
                ' its own successful logon, because AuthenticateAD sets the flag again only on
                ' success.
                Session("TabAuthenticated") = False

                ' Turn the previous string into a href variable and add to javascript function below
                Dim FromTab As String = Request.QueryString("FromTab").ToString
                Dim QueryStringValues As String = ""
                Dim UpdateURLs As String
                Dim url As String = ""

                QueryStringValues = Request.QueryString.ToString

                Select Case FromTab
                    ' "Passwords" has no statement of its own, and VB cases never fall through.
                    ' Its url therefore stays "".
                    Case "Passwords"
                    Case "Password Generator"
                        url = "/passwords/generate/"
                    Case "Expiring Passwords"
                        url = "/passwords/expiring/"
                    Case "Auditing"
                        url = "/passwords/auditing/"
                    Case "Preferences"
                        url = "/preferences/"
                    Case "Administration"
                        url = "/admin/"
                End Select

                ' Only FromTab comes from the request, so only it is JavaScript-encoded; url is
                ' always one of the literals above. For example, "Auditing" yields
                ' updateFrameURLs('Auditing','/passwords/auditing/');.
                UpdateURLs = "updateFrameURLs('" & HttpUtility.JavaScriptStringEncode(FromTab) & "','" & url & "');"
                ' A startup script runs in the browser once the response has loaded. The fixed key
                ' "AnyTitle" ties it to this page type.
                Call ScriptManager.RegisterStartupScript(Me, Me.GetType(), "AnyTitle", UpdateURLs.ToString, True)

            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills the title and icon from the list record named by PasswordListID. An empty result
    ''' leaves the page's default title and image. If several rows come back, the last one wins.
    ''' </summary>
    Public Sub QueryPasswordListOptions()
        Dim dtPasswordLists As New DataTable
        Dim DataRow As DataRow
        dtPasswordLists = cs_lib.QueryPasswordListAccess(New String() {Request.QueryString("PasswordListID")})

        If dtPasswordLists.Rows.Count = 0 Then
            ' User does not have access to the Password List and we have a problem
        Else
            For Each DataRow In dtPasswordLists.Rows
                TitleLabel.Text = HttpUtility.HtmlEncode(DataRow("PasswordList").ToString) & " - Authentication"

                ' Lists with no stored image fall back to the generic key bullet.
                If DataRow("ImageFileName").ToString <> "" Then
                    TitleImage.ImageUrl = "~/images/lookupimages/" & DataRow("ImageFileName").ToString
                Else
                    TitleImage.ImageUrl = "~/images/bullet_key.png"
                End If
            Next
        End If

        dtPasswordLists.Dispose()
    End Sub

    Public Sub AuthenticateAD()
        Dim strLDAP As String = ""
        Dim AuthenticationStatus As Boolean = False
        Dim OleDbCommand As System.Data.OleDb.OleDbCommand = Nothing
        Dim OleDbConnection As System.Data.OleDb.OleDbConnection
        Dim OleDbReader As System.Data.OleDb.OleDbDataReader = Nothing
        Dim ad_Username As String = LCase(UserID.Text)
        ' For example, "Corp\JSmith" is lowercased to "corp\jsmith", which gives domain "corp" and
        ' search name "jsmith". Input without a backslash makes the whole text the domain and the
        ' search name "".
        Dim ad_ArrayUserName As String() = ad_Username.Split("\")
        Dim ad_SearchUsername As String = If(ad_ArrayUserName.Length > 1, ad_ArrayUserName(1), "")
        Dim ad_DomainName As String = ad_ArrayUserName(0)
        Dim SQL As String = ""
        Dim ldapConnection As System.DirectoryServices.DirectoryEntry
        Dim NativeObject As Object
        Dim ADsearch As System.DirectoryServices.SearchResult
        Dim DirectorySearcher As System.DirectoryServices.DirectorySearcher = Nothing
        Dim Exception As Exception
        Dim ADDomainLDAP As String = ""

        ' An OLE DB provider prefix is added to the configured connection string, because the
        ' commands below use OleDb classes.
        OleDbConnection = New System.Data.OleDb.OleDbConnection("Provider=SQLOLEDB;" & _
            System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString"). _
                    ConnectionString)

        Try
            ' Connect to the database
            OleDbConnection.Open()

            ' OLE DB binds "?" placeholders by position, so the name given to the parameter does
            ' not affect matching.
            SQL = "SELECT * FROM [ADDomains] WHERE (ADDomainNetBIOS = ?)"
            OleDbCommand = New Data.OleDb.OleDbCommand(SQL, OleDbConnection)
            OleDbCommand.Parameters.AddWithValue("@ADDomainNetBIOS", ad_DomainName)


            OleDbReader = OleDbCommand.ExecuteReader()
            If OleDbReader.HasRows Then
                ' When several rows share the NetBIOS name, the LDAP path from the last row read
                ' is the one kept.
                While OleDbReader.Read()
                    ADDomainLDAP = OleDbReader.Item("ADDomainLDAP")
                End While
            End If
        Finally
            ' There is no Catch here. A database error is raised out of AuthenticateAD after the
            ' reader, command and connection are disposed.
            If OleDbReader IsNot Nothing Then OleDbReader.Dispose()

            If OleDbCommand IsNot Nothing Then OleDbCommand.Dispose()
            OleDbConnection.Dispose()
        End Try

        strLDAP = "LDAP://" & ADDomainLDAP

        ' No LDAP path means no bind is attempted. This branch also does not write either session
        ' flag.
        If ADDomainLDAP <> "" Then
            ldapConnection = New System.DirectoryServices.DirectoryEntry(strLDAP, ad_Username, Password.Text)

            Try
                ' An empty password is sent to the Catch below before any bind. It produces the
                ' same message as wrong credentials.
                If Password.Text = "" Then Throw New ArgumentException("Password is empty.")
                ' Reading NativeObject forces DirectoryEntry to actually bind. Bad credentials
                ' therefore throw here and are handled by the Catch.
                NativeObject = ldapConnection.NativeObject

                DirectorySearcher = New System.DirectoryServices.DirectorySearcher(ldapConnection)
                ' The backslash is escaped first so that the escapes added afterwards are not
                ' escaped again. For example, "a*b" becomes the filter "(SAMAccountName=a\2ab)".
                DirectorySearcher.Filter = "(SAMAccountName=" + ad_SearchUsername.Replace("\", "\5c").Replace("*", "\2a").Replace("(", "\28").Replace(")", "\29").Replace(vbNullChar, "\00") + ")"
                DirectorySearcher.PropertiesToLoad.Add("cn")

                ' FindOne returns Nothing when no entry matches, for example when the search name
                ' is "".
                ADsearch = DirectorySearcher.FindOne

                If ADsearch Is Nothing Then
                    AuthenticationStatus = False
                    StatusLabel.Text = "Login failed - please check user name or password"
                Else
                    AuthenticationStatus = True
                    cs_lib.AddAuditing("Login Attempt Succeeded", "Successful 'Active Directory' login for UserID '" & ad_SearchUsername & "' from the IP Address '" & System.Web.HttpContext.Current.Request.UserHostAddress.ToString & "'.", 0, 0)
                End If
            Catch Exception
                AuthenticationStatus = False
                StatusLabel.Text = "Login failed - please check user name or password"
            Finally
                If DirectorySearcher IsNot Nothing Then DirectorySearcher.Dispose()
                ldapConnection.Dispose()
            End Try

            ' Save session values for AD Authentication
            If AuthenticationStatus = True Then
                Session("PasswordListAuthenticated_" & Request.QueryString("PasswordListID")) = True
                Session("TabAuthenticated") = True
            Else
                Session("PasswordListAuthenticated_" & Request.QueryString("PasswordListID")) = False
                Session("TabAuthenticated") = False

                StatusLabel.Text = "Status: Incorrect Username or Password"
                StatusLabel.ForeColor = System.Drawing.Color.Red
                ' Starts the countdown that Timer1_Tick uses to restore the status text.
                Timer1.Enabled = True

                cs_lib.SendFailedLoginAttemptAlert(ad_Username, "Active Directory")
            End If

        Else
            AuthenticationStatus = False
            StatusLabel.Text = "Login failed - error querying Active Directory"
        End If

    End Sub

    ''' <summary>
    ''' Runs AuthenticateAD and then records an audit entry either way. The user's name comes from
    ''' the session, and the list name and ID come from the query string.
    ''' </summary>
    Public Sub AuthenticatePasswordList()
        AuthenticateAD()
        If Session("PasswordListAuthenticated_" & Request.QueryString("PasswordListID")) = True Then
            cs_lib.AddAuditing("Password List Authentication", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") successfully authenticated (Active Directory Authentication) to the Password List called '" & Request.QueryString("PasswordList") & "'.", Request.QueryString("PasswordListID"), 0)
        Else
            cs_lib.AddAuditing("Password List Authentication", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") failed to authenticate (Active Directory Authentication) to the Password List called '" & Request.QueryString("PasswordList") & "'.", Request.QueryString("PasswordListID"), 0)
        End If

    End Sub

    ''' <summary>
    ''' This is only reached when FromTab is present, which LogonButton_Click checks, so ToString
    ''' has a value to read. The tab name is captured before authentication so that both audit
    ''' messages can use it.
    ''' </summary>
    Public Sub AuthenticateTab()
        Dim FromTab As String = Request.QueryString("FromTab").ToString

        AuthenticateAD()
        If Session("TabAuthenticated") = True Then
            cs_lib.AddAuditing("Tab Authentication", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") successfully authenticated (Active Directory Authentication) their access to the navigation Tab '" & FromTab & "'.", 0, 0)
        Else
            cs_lib.AddAuditing("Tab Authentication", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") failed to authenticate (Active Directory Authentication) their access to the navigation Tab '" & FromTab & "'.", 0, 0)
        End If

    End Sub

    ''' <summary>
    ''' The tick count lives in ViewState so it survives the postbacks the timer causes. Ticks 1 and
    ''' 2 only count. Tick 3 restores the waiting status, stops the timer and refocuses Password.
    ''' </summary>
    Protected Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        Dim TickCount As Integer = 0
        If ViewState("TimerCounter") IsNot Nothing Then TickCount = CInt(ViewState("TimerCounter"))
        TickCount = TickCount + 1
        ViewState("TimerCounter") = TickCount
        If TickCount = 3 Then
            StatusLabel.Text = "Status: Awaiting Login"
            StatusLabel.ForeColor = System.Drawing.Color.FromArgb(119, 119, 119)
            Timer1.Enabled = False
            ' The counter is reset so the next failed logon gets the full three ticks again.
            ViewState("TimerCounter") = 0
            Password.Focus()
        End If
    End Sub

End Class
