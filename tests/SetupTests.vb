Imports System.Diagnostics

''' <summary>
''' Checks the result of the setup wizard both in the database and in where the wizard's pages send
''' a browser.
''' </summary>
Public Class SetupTests

    ' A value from the program's database, read with the database administrator's login.
    Private Shared Function Query(ByVal sql As String) As String
        ' With -N and -B the client prints no column headers and separates columns with tabs,
        ' which is why several columns are compared as tab-joined text.
        Dim info As New ProcessStartInfo("mariadb", "-h " & Installed.DbServer & " -u sa -pSetupAdmin1 -N -B passwordstate5 -e """ & sql & """") With {.RedirectStandardOutput = True, .UseShellExecute = False}
        Using p As Process = Process.Start(info)
            ' Output is read to the end before waiting, so the process is never left blocked on a
            ' full output pipe while the test waits for it to exit.
            Dim output As String = p.StandardOutput.ReadToEnd().Trim()
            p.WaitForExit()
            Return output
        End Using
    End Function

    <Fact>
    Public Sub FreshInstallCreatesTheDatabaseTheFirstAdministratorAndCompletesSetup()
        Installed.Ensure()
        Assert.Equal("5606", Query("SELECT BuildNo FROM SystemSettings"))
        ' One row joins the first administrator's account to its security-administrator row,
        ' giving the first name, stored password and licensing role.
        Assert.Equal("First" & vbTab & Installed.AdminPassword & vbTab & "1", Query("SELECT u.FirstName, u.Password, s.Role_Licensing FROM UserAccounts u JOIN SecurityAdministrators s ON s.UserID = u.UserID WHERE u.UserID = '" & Installed.AdminUserID & "'"))
        Assert.Equal("0", Query("SELECT COUNT(*) FROM TmpSetupPermissions"))
        ' SetupStage "Setup Complete": the wizard's stage page now sends the user to the program
        Dim site As New Site()
        site.Get("/setup/setupstage.aspx")
        Assert.False(site.Url.AbsolutePath.ToLower().StartsWith("/setup/"))
    End Sub

    <Fact>
    Public Sub BeforeSetup_TheDatabasePageRejectsAnUnknownServerName()
        Dim site As New Site()
        site.Get("/setup/setupstage.aspx")
        ' Depending on the stage, the stage page opens either the introduction or the database
        ' page; only the introduction needs its Begin button clicked first.
        If site.Url.AbsolutePath.ToLower() = "/setup/introduction.aspx" Then site.PostBack("BeginButton1")
        Assert.Equal("/setup/databasesettings.aspx", site.Url.AbsolutePath.ToLower())
        ' A name under the reserved .invalid domain never resolves, so the connection test fails
        ' at the address lookup.
        site.PostBack("TestConnectionButton", "", New Dictionary(Of String, String) From {{"DatabaseServerName", "no-such-server.invalid"}, {"SQLLoginName", "sa"}, {"Password", "SetupAdmin1"}})
        Assert.Contains("Could not query the server's IP Address. Please check the server name again.", site.Html)
        ' Next stays disabled until a connection test succeeds
        Assert.DoesNotContain("__doPostBack(&#39;NextButton&#39;", site.Html)
    End Sub

    <Fact>
    Public Sub AfterSetupTheStartPageNoLongerGoesToSetup()
        Installed.Ensure()
        Dim site As New Site()
        site.Get("/")
        Assert.False(site.Url.AbsolutePath.ToLower().StartsWith("/setup/"))
    End Sub

End Class
