Imports System.Text.RegularExpressions

''' <summary>The site after setup: if "/" still sends the user to /setup/, runs the setup wizard over HTTP once.</summary>
Public Class Installed
    ' The first administrator: forms-based, as there is no Windows logon here.
    Public Const AdminUserID As String = "admin"
    Public Const AdminPassword As String = "Admin-Pass1"
    ''' <summary>
    ''' The same host is given to setup as the mail server, and Db.Sql uses it for the mariadb
    ''' client.
    ''' </summary>
    Public Shared ReadOnly DbServer As String = If(Environment.GetEnvironmentVariable("DB_SERVER"), "127.0.0.1")
    ''' <summary>
    ''' Shared by every caller, so parallel test classes run the wizard only once.
    ''' </summary>
    Private Shared ReadOnly m_Lock As New Object

    Public Shared Sub Ensure()
        SyncLock m_Lock
            Dim site As New Site()
            site.Get("/")
            ' Once "/" no longer redirects into /setup/, Ensure returns at once, but each call
            ' still costs one request.
            If Not site.Url.AbsolutePath.ToLower().StartsWith("/setup/") Then Return
            ' Each step posts its page; the wizard then redirects to the page of the next stage.
            site.Get("/setup/setupstage.aspx")
            Do
                Dim page As String = site.Url.AbsolutePath.ToLower()
                Select Case page
                    Case "/setup/introduction.aspx"
                        site.PostBack("BeginButton1")
                    Case "/setup/databasesettings.aspx"
                        Dim database As New Dictionary(Of String, String) From {{"DatabaseServerName", DbServer}, {"SQLLoginName", "sa"}, {"Password", "SetupAdmin1"}}
                        ' The connection is tested with the same values before Next is posted.
                        site.PostBack("TestConnectionButton", "", database)
                        site.PostBack("NextButton", "", database)
                    Case "/setup/registrationdetails.aspx"
                        site.PostBack("NextButton", "", New Dictionary(Of String, String) From {{"RegistrationName", "Tests"}, {"NoLicenses", "10"}, {"RegistrationKey", "none"}})
                    Case "/setup/systemsettings.aspx"
                        ' Takes the option value of the English (United States) locale; if no
                        ' option matches, an empty value is posted.
                        Dim locale As String = Regex.Match(site.Html, "<option value=""(\d+)""[^>]*>\s*English \(United States\)").Groups(1).Value
                        site.PostBack("NextButton", "", New Dictionary(Of String, String) From {
                            {"LocaleComboBox", locale}, {"EmailServer", DbServer}, {"PortNumber", If(Environment.GetEnvironmentVariable("SMTP_PORT"), "2525")},
                            {"MB_SMTPAddress", "passwords@example.com"}, {"UseMailboxtoSend", "False"}, {"EmergencyAccessPassword", "Emergency-Pass1"}})
                    Case "/setup/createadminaccountforms.aspx"
                        site.PostBack("NextButton", "", New Dictionary(Of String, String) From {
                            {"UserID", AdminUserID}, {"FirstName", "First"}, {"Surname", "Administrator"}, {"EmailAddress", "admin@example.com"},
                            {"Password", AdminPassword}, {"ConfirmPassword", AdminPassword}})
                    Case Else
                        ' Any page not listed here, including the one reached after the last
                        ' stage, ends the wizard loop.
                        Exit Do
                End Select
                ' When a post leaves the URL on the same stage, that stage refused its values. The
                ' exception carries the page text with its tags removed, so the refusal message
                ' can be read.
                If site.Url.AbsolutePath.ToLower() = page Then Throw New InvalidOperationException("Setup stopped at " & page & ": " & Regex.Replace(site.Html, "<[^>]+>", " "))
            Loop
        End SyncLock
    End Sub
End Class
