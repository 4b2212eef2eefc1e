Imports System.Text.RegularExpressions

' Administration pages that the code opens: backups, bulk permissions on a list's passwords and on lists.
Public Class AdminJobsTests

    ' As the shell's content pane opens a page (008's page checks it was opened from /defaultshell.aspx).
    Private Shared Function Open(ByVal path As String) As Site
        Dim s = SignIn.Administrator()
        s.Url = New Uri(New Uri(Site.BaseUrl), "/defaultshell.aspx")
        s.Get(path)
        Return s
    End Function

    Private Shared Function OptionValue(ByVal s As Site, ByVal selectName As String, ByVal text As String) As String
        ' Takes the inner HTML of the first select with that name; Singleline lets the lazy group
        ' span the option lines and stop at the first closing tag. selectName goes into the
        ' pattern unescaped, so it must hold no regex metacharacters.
        Dim list = Regex.Match(s.Html, "<select[^>]*name=""" & selectName & """[^>]*>(.*?)</select>", RegexOptions.Singleline).Groups(1).Value
        ' Returns the value of the option whose text, ignoring surrounding whitespace, equals
        ' text: for an option with value 17 and text Router it gives "17". With no match,
        ' Groups(1).Value is an empty string, not an exception.
        Return Regex.Match(list, "<option[^>]*value=""([^""]*)""[^>]*>\s*" & Regex.Escape(text) & "\s*<").Groups(1).Value
    End Function

    <Fact>
    Public Sub Backups_SettingsAreSaved_AManualBackupStopsAtItsErrorHandlingAndIsListed()
        Dim s = Open("/admin/backups/default.aspx")
        s.PostBack("SettingsButton")
        s.PostBack("SaveButton", "", Form("BackupFilePath", "\\backup\share\", "BackupUsername", "EXAMPLE\Administrator", "BackupPassword", "Admin-Pass1"))
        Assert.Equal("/admin/backups/default.aspx", s.Url.AbsolutePath.ToLower())
        ' The path was typed with a trailing backslash and is expected stored without it; REPLACE
        ' turns each backslash (CHAR 92) into a slash, so the expected text needs no escaping.
        Assert.Equal("//backup/share", Sql("SELECT REPLACE(BackupFilePath, CHAR(92), '/') FROM SystemSettings"))

        ' The backup account's Windows logon (advapi32) does not exist here: the run is recorded as failed.
        s.PostBack("BackupNowButton")
        ' ORDER BY the id descending with LIMIT 1 reads the newest run; its two columns come back
        ' joined by a tab, as the ACL checks below also expect.
        Assert.StartsWith("0" & vbTab & "Failed manual backup performed by", Sql("SELECT BackupStatus, BackupDetail FROM BackupStatus ORDER BY BackupStatusID DESC LIMIT 1"))
        Assert.Contains("Backup failed with the following error", s.Html)
        Assert.Contains("Failed manual backup performed by", s.Html)
        ' The saved password is not written back into the settings page.
        s.PostBack("SettingsButton")
        Assert.Contains("BackupUsername", s.Html)
        Assert.DoesNotContain("Admin-Pass1", s.Html)
    End Sub

    <Fact>
    Public Sub PasswordsOfAList_AreGrantedAndRevokedInBulk()
        ' The digits after the first eight of the tick count make the user and list names differ
        ' between runs, so rows left by earlier runs do not collide.
        Dim tag = Now.Ticks.ToString().Substring(8)
        Sql("INSERT INTO UserAccounts (UserID, FirstName, Surname, EmailAddress, Password) VALUES ('pwbulk" & tag & "', 'Bulk', 'User', 'b@example.test', 'x')")
        Sql("INSERT INTO PasswordLists (PasswordList, Description) VALUES ('PwBulk" & tag & "', 'Bulk')")
        ' MAX takes the newest list should the same name already exist.
        Dim list = Sql("SELECT MAX(PasswordListID) FROM PasswordLists WHERE PasswordList = 'PwBulk" & tag & "'")
        Sql("INSERT INTO Passwords (PasswordListID, Title) VALUES (" & list & ", 'Router'), (" & list & ", 'Switch')")
        Dim acl = "SELECT p.Title, a.Permissions FROM PasswordsACL a INNER JOIN Passwords p ON p.PasswordID = a.PasswordID WHERE a.UserID = 'pwbulk" & tag & "' ORDER BY p.Title"

        Dim s = Open("/admin/passwords/bulkpermissionspasswords.aspx?PasswordListID=" & list & "&PasswordList=PwBulk" & tag)
        ' SearchButton is an image button, whose click is posted as the x and y coordinates of the
        ' click.
        s.Post(Form("SearchTextBox", "pwbulk" & tag, "SearchButton.x", "1", "SearchButton.y", "1"))
        s.PostBack("SearchResultsListBox", "", Form("SearchResultsListBox", "0"))
        ' Option values are looked up by title in the page just returned, since password ids
        ' differ from run to run.
        s.Post(Form("AvailablePasswords", OptionValue(s, "AvailablePasswords", "Router")), "GrantViewButton")
        s.Post(Form("AvailablePasswords", OptionValue(s, "AvailablePasswords", "Switch")), "GrantModifyButton")
        ' Nothing reaches PasswordsACL until Save; each password then has one row, V from the view
        ' grant and M from the modify grant, read back sorted by title.
        s.PostBack("SaveButton")
        Assert.Equal("Router" & vbTab & "V" & vbLf & "Switch" & vbTab & "M", Sql(acl))

        ' Revoking modify on Switch is expected to remove its row entirely, not lower it to view.
        s.Post(Form("ModifyPasswordsAccessListBox", OptionValue(s, "ModifyPasswordsAccessListBox", "Switch")), "RevokeModifyButton")
        s.PostBack("SaveButton")
        Assert.Equal("Router" & vbTab & "V", Sql(acl))
    End Sub

    <Fact>
    Public Sub BulkPermissions_OpensFromAdministrationsPasswordLists()
        Dim s = Open("/admin/passwords/default.aspx")
        s.PostBack("BulkPermissionsButton")
        Assert.Equal("/admin/passwords/bulkpermissions.aspx", s.Url.AbsolutePath.ToLower())
        Assert.Contains("Administer Bulk Permissions", s.Html)
    End Sub

    ' A backup account typed without its domain: the permission test reports a failed test instead of failing the page.
    <Fact>
    Public Sub Backups_TestPermissionsWithAnAccountWithoutItsDomain_ReportsTheTestFailed()
        Dim s = Open("/admin/backups/default.aspx")
        s.PostBack("SettingsButton")
        s.PostBack("TestPermissionsButton", "", Form("BackupFilePath", "\\backup\share", "BackupUsername", "backupuser", "BackupPassword", "Admin-Pass1"))
        ' A permission test leaves the browser on the settings page, whereas a save returns to
        ' default.aspx.
        Assert.Equal("/admin/backups/settings.aspx", s.Url.AbsolutePath.ToLower())
        Assert.Contains("Test Failed - please check if the Backup Path, Username and Password are correct", s.Html)
    End Sub

End Class
