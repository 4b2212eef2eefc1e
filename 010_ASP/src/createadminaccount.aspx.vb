Partial Class setup_createadminaccount
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Me.Page.IsPostBack = False Then

            'Dig out the setup stage to make sure we are connecting
            Read_SetupStage()
            Read_HighAvailabilityOption()

            If Session("SetupStage") <> "Create Admin Account" Then
                ' Redirect ends the response here, so the directory lookup does not run at any
                ' other stage.
                Response.Redirect("/setup/setupstage.aspx")
            End If

            'Display logged in user
            Dim UserID As String = LCase(Request.ServerVariables("LOGON_USER"))
            UserIDLabel.Text = UserID

            'Query AD Server for Username and Email
            QueryADAccountDetails()

            'Set focus on firt field
            FirstName.Focus()

        End If
    End Sub

    Protected Sub NextButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NextButton.Click

        'Write the first Admin User details to the datatbase
        Read_SetupStage()
        If Session("SetupStage") <> "Create Admin Account" Then
            Response.Redirect("/setup/setupstage.aspx")
        End If
        Dim UserID As String = LCase(Request.ServerVariables("LOGON_USER"))
        Setup_AddFirstUser(UserID, FirstName.Text, Surname.Text, EmailAddress.Text)
        ' The stage is written only after the user is added, so an exception there leaves setup at
        ' this stage.
        Write_SetupStage("Setup Complete")

        'And we are done...go to final page
        Response.Redirect("/setup/setupcomplete.aspx")

    End Sub

    Sub QueryADAccountDetails()

        Try
            'Declare required variables
            Dim strADRootPath As String
            Dim strADLoginName As String
            Dim strAdFullNameDetails As String
            Dim strADEmailAddress As String
            Dim strADID As String
            Dim strADLoginNameWithoutDomain As String
            Dim array() As String
            Dim blnTempSessionWasCreated As Boolean

            'Reset strings
            strADID = ""
            strAdFullNameDetails = ""
            strADEmailAddress = ""
            strADLoginName = ""
            strADRootPath = ""
            strADLoginNameWithoutDomain = ""
            blnTempSessionWasCreated = False

            'Create search object
            Dim adsEntry As DirectoryServices.DirectoryEntry
            Dim QueryAdQuestSuccess As DirectoryServices.SearchResult

            'Dig out the LDAP NamingContext (Now dyncamic to avoid harcoding for the correct LDAP path)
            Using RootDSE As New DirectoryServices.DirectoryEntry("LDAP://RootDSE")
                strADRootPath = RootDSE.Properties("defaultNamingContext").Value.ToString
            End Using
            Dim ADRootPath As String = strADRootPath

            'Reset the object
            adsEntry = New System.DirectoryServices.DirectoryEntry

            'Connect to active directory server
            If ADRootPath Is System.DBNull.Value Or ADRootPath = "" Then
                adsEntry = New System.DirectoryServices.DirectoryEntry
            Else
                adsEntry = New System.DirectoryServices.DirectoryEntry("LDAP://" & ADRootPath)
            End If
            Dim QueryAdQuest As New System.DirectoryServices.DirectorySearcher(adsEntry)

            'Set query settings
            QueryAdQuest.PageSize = 1000
            QueryAdQuest.SearchScope = DirectoryServices.SearchScope.Subtree
            Dim timeLimit As System.TimeSpan = QueryAdQuest.ServerTimeLimit
            QueryAdQuest.ServerTimeLimit = timeLimit

            'Dig out the username sent and strip the domain name off
            Dim TempLoginName As String = LCase(Request.ServerVariables("LOGON_USER"))
            array = TempLoginName.Split("\")
            strADLoginNameWithoutDomain = array(1)
            strADID = LCase(strADLoginNameWithoutDomain)
            ' Escaping comes after the domain is split off and before the value goes into the
            ' filter. For example, "a*b" becomes "a\2ab", so the value adds no wildcards to the
            ' filter.
            strADID = EscapeLdapFilterValue(strADID)

            'AD Query options
            QueryAdQuest.Filter = "(&(objectCategory=person)(SAMAccountName=" + strADID + "))"
            ' The filter matches the login name exactly, so only the signed-in person is found
            ' and their details fill the form fields.
            Using QueryAdResults As DirectoryServices.SearchResultCollection = QueryAdQuest.FindAll()
                For Each QueryAdQuestSuccess In QueryAdResults
                    Using QueryAdEntry As DirectoryServices.DirectoryEntry = QueryAdQuestSuccess.GetDirectoryEntry()
                        strAdFullNameDetails = QueryAdEntry.Properties("name").Value
                        strADLoginName = QueryAdEntry.Properties("SAMAccountName").Value
                        strADEmailAddress = QueryAdEntry.Properties("mail").Value
                        ' A missing SAMAccountName comes back as Nothing, which VB treats as equal to "",
                        ' so such entries are skipped.
                        If strADLoginName <> "" Then
                            FirstName.Text = QueryAdEntry.Properties("givenname").Value
                            Surname.Text = QueryAdEntry.Properties("sn").Value
                            EmailAddress.Text = strADEmailAddress
                        End If
                    End Using
                Next
            End Using
            QueryAdQuest.Dispose()
            adsEntry.Dispose()

        Catch ex As Exception
            Response.Redirect("/error/aderror.aspx", True)
        End Try

    End Sub

    'Escape characters that have a meaning in an LDAP search filter
    Private Function EscapeLdapFilterValue(ByVal value As String) As String
        If value Is Nothing Then Return value
        Dim sb As New System.Text.StringBuilder()
        ' Backslash is escaped too, so input cannot supply its own escapes. For example, "j(x)"
        ' becomes "j\28x\29".
        For Each ch As Char In value
            Select Case ch
                Case "\"c
                    sb.Append("\5c")
                Case "*"c
                    sb.Append("\2a")
                Case "("c
                    sb.Append("\28")
                Case ")"c
                    sb.Append("\29")
                Case ChrW(0)
                    sb.Append("\00")
                Case Else
                    sb.Append(ch)
            End Select
        Next
        Return sb.ToString()
    End Function

End Class
