Imports System.Text.RegularExpressions

' Pages of the password area that the code opens: the Expiring Passwords and Auditing tabs, Clone Folder,
' Bulk Update Passwords.
Public Class PasswordJobsTests

    ' A list (or folder) the administrator administers, with its settings rows; its ID.
    Private Shared Function NewList(ByVal name As String, Optional ByVal parent As String = "0", Optional ByVal folder As Integer = 0) As String
        ' Runs before any SQL, since the grant below uses Installed.AdminUserID.
        Installed.Ensure()
        ' Parent "0" puts the list at the top level and folder 1 makes it a folder. The
        ' description is the name plus " accounts", which the clone test expects on the copied
        ' list, so changing this text breaks that assertion.
        Sql("INSERT INTO PasswordLists (PasswordList, Description, ParentListID, Folder) VALUES ('" & name & "', '" & name & " accounts', " & parent & ", " & folder & ")")
        ' MAX picks the newest row of that name, so a name left over from an earlier run still
        ' yields this run's list.
        Dim id = Sql("SELECT MAX(PasswordListID) FROM PasswordLists WHERE PasswordList = '" & name & "'")
        ' Permission 'A' for the administrator is what lets the administrator see the list; the
        ' Auditing test deletes this row from a second list to hide that list's records.
        Sql("INSERT INTO PasswordListsACL (PasswordListID, UserID, Permissions) VALUES (" & id & ", '" & Installed.AdminUserID & "', 'A')")
        ' One row per settings table, keyed only by the list ID, so later updates such as the
        ' clone test's URL_Visible have a row to change.
        For Each table In {"PasswordListColumnSettings", "PasswordListColumns", "PasswordListCustomisations"}
            Sql("INSERT INTO " & table & " (PasswordListID) VALUES (" & id & ")")
        Next
        ' Kept as a string, ready to be concatenated into later SQL and addresses.
        Return id
    End Function

    ''' <summary>
    ''' An empty expiresInDays stores NULL, meaning no expiry date; otherwise the date is CURDATE()
    ''' plus that many days, so "3" gives three days from today. Every password gets UserName
    ''' 'root', which the bulk update test checks stays unchanged after a refused save.
    ''' </summary>
    Private Shared Sub AddPassword(ByVal listID As String, ByVal title As String, ByVal expiresInDays As String)
        Sql("INSERT INTO Passwords (PasswordListID, Title, UserName, Password, ExpiryDate) VALUES (" & listID & ", '" & title & "', 'root', 'Old-Secret-1', " & If(expiresInDays = "", "NULL", "CURDATE() + INTERVAL " & expiresInDays & " DAY") & ")")
    End Sub

    ' The administrator signed in on the page a tab opens after its sign-in (as the sign-in page's updateFrameURLs does).
    Private Shared Function SignedInToTab(ByVal tab As String, ByVal page As String) As Site
        Installed.Ensure()
        Dim s As New Site()
        ' The tab name is escaped because it may hold spaces, so "Expiring Passwords" is sent as
        ' "Expiring%20Passwords".
        s.Get("/passwords/auth/forms_auth.aspx?FromTab=" & Uri.EscapeDataString(tab))
        s.Post(Form("UserID", Installed.AdminUserID, "Password", Installed.AdminPassword), "LogonButton")
        ' The sign-in answer only names the tab and its page in an updateFrameURLs call, so the
        ' test checks that call and then fetches the page itself.
        Assert.Contains("updateFrameURLs('" & tab & "','" & page & "')", s.Html)
        s.Get(page)
        Return s
    End Function

    Private Shared Function OptionValue(ByVal s As Site, ByVal selectName As String, ByVal text As String) As String
        ' Singleline lets the lazy match run across the option lines and stop at the first closing
        ' select tag. Missing selects or options give "".
        Dim list = Regex.Match(s.Html, "<select[^>]*name=""" & selectName & """[^>]*>(.*?)</select>", RegexOptions.Singleline).Groups(1).Value
        ' The text is escaped so it matches literally, and surrounding whitespace is allowed. The
        ' result is the option's value attribute.
        Return Regex.Match(list, "<option[^>]*value=""([^""]*)""[^>]*>\s*" & Regex.Escape(text) & "\s*<").Groups(1).Value
    End Function

    ' The name of the grid's field in the row of the given position.
    Private Shared Function Field(ByVal s As Site, ByVal name As String, ByVal row As Integer) As String
        ' Matches names ending in "$" plus the field name, in page order, so row 0 is the first
        ' grid row. A row past the last match throws.
        Return Regex.Matches(s.Html, "name=""([^""]*\$" & name & ")""")(row).Groups(1).Value
    End Function

    <Fact>
    Public Sub ExpiringTab_ShowsThePasswordsExpiringWithinTheReportPeriod()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim id = NewList("Expiring " & tag)
        ' Three passwords, due in 3 days, in 60 days and never (NULL). Only the first is expected
        ' on the tab.
        AddPassword(id, "Soon " & tag, "3")
        AddPassword(id, "Later " & tag, "60")
        AddPassword(id, "Never " & tag, "")
        ' Signs in through the tab's own path rather than SignIn.Administrator.
        Dim s = SignedInToTab("Expiring Passwords", "/passwords/expiring/")
        Assert.Contains("Soon " & tag, s.Html)
        Assert.DoesNotContain("Later " & tag, s.Html)
        Assert.DoesNotContain("Never " & tag, s.Html)
    End Sub

    <Fact>
    Public Sub AuditingTab_ShowsTheRecordsOfTheUsersListsByActivity()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim mine = NewList("Audited " & tag), other = NewList("Hidden " & tag)
        ' Both lists were granted to the administrator by NewList; removing the second list's
        ' grant makes its audit record one the tab must not show.
        Sql("DELETE FROM PasswordListsACL WHERE PasswordListID = " & other)
        ' Two activities in the visible list and one record in the hidden list. Each description
        ' carries the tag, so only this run's rows are matched.
        Sql("INSERT INTO Auditing (UserID, Activity, Description, PasswordListID) VALUES ('bob', 'Password Viewed', 'viewed " & tag & "', " & mine & "), " &
            "('bob', 'Password Updated', 'updated " & tag & "', " & mine & "), ('bob', 'Password Viewed', 'hidden " & tag & "', " & other & ")")
        Dim s = SignedInToTab("Auditing", "/passwords/auditing/")
        Assert.Contains("viewed " & tag, s.Html)
        Assert.Contains("updated " & tag, s.Html)
        Assert.DoesNotContain("hidden " & tag, s.Html)
        ' Filters by list and by activity using option values, so the 'Password Updated' row of
        ' the same list must drop out.
        s.Post(Form("PasswordListComboBox", OptionValue(s, "PasswordListComboBox", "Audited " & tag), "ActivityTypeComboBox", OptionValue(s, "ActivityTypeComboBox", "Password Viewed")), "SearchButton")
        Assert.Contains("viewed " & tag, s.Html)
        Assert.DoesNotContain("updated " & tag, s.Html)
    End Sub

    <Fact>
    Public Sub CloneFolder_CopiesTheFolderWithItsListsAndPermissions()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim folder = NewList("Infra " & tag, "0", 1)
        Dim list = NewList("Routers " & tag, folder)
        ' A view grant for a second user and a non-default customisation, both of which the copy
        ' must carry over.
        Sql("INSERT INTO PasswordListsACL (PasswordListID, UserID, Permissions) VALUES (" & list & ", 'bob', 'V'); UPDATE PasswordListCustomisations SET URL_Visible = 1 WHERE PasswordListID = " & list)
        Dim s = SignIn.Administrator()
        s.Get("/passwords/shared/editfolder.aspx?PasswordListID=" & folder)
        s.PostBack("CloneButton")
        Assert.EndsWith("/passwords/shared/clonefolder.aspx", s.Url.AbsolutePath)

        ' An empty name is refused with the required-field message before any copy is made.
        s.Post(Form("Folder", ""), "CloneButton")
        Assert.Contains("New Folder Name is a required field", s.Html)
        s.Post(Form("Folder", "Lab " & tag), "CloneButton")
        Dim copy = Sql("SELECT PasswordListID FROM PasswordLists WHERE PasswordList = 'Lab " & tag & "' AND Folder = 1 AND ParentListID = 0")
        Assert.Equal("/passwords/shared/editfolder.aspx?PasswordListID=" & copy, s.Url.PathAndQuery)
        Dim copied = Sql("SELECT PasswordListID FROM PasswordLists WHERE PasswordList = 'Routers " & tag & "' AND ParentListID = " & copy)
        Assert.Equal("Routers " & tag & " accounts", Sql("SELECT Description FROM PasswordLists WHERE PasswordListID = " & copied))
        Assert.Equal("1", Sql("SELECT URL_Visible FROM PasswordListCustomisations WHERE PasswordListID = " & copied))
        Assert.Equal("V", Sql("SELECT Permissions FROM PasswordListsACL WHERE UserID = 'bob' AND PasswordListID = " & copied))
        ' The Replace folds doubled backslashes into one before comparing with the expected path
        ' under the new folder.
        Assert.Equal("\Lab " & tag, Sql("SELECT TreePath FROM PasswordLists WHERE PasswordListID = " & copied).Replace("\\", "\"))
    End Sub

    <Fact>
    Public Sub BulkUpdate_UpdatesTheChangedPasswordsAndRefusesAnEmptyPassword()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim id = NewList("Bulk " & tag)
        AddPassword(id, "A " & tag, "")
        AddPassword(id, "B " & tag, "")
        Dim s = SignIn.Administrator()
        s.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" & id)
        ' Bulk Update is reached through the admin actions combo box's postback, posting that
        ' option's value.
        s.PostBack("ListAdminActionsComboBox", "", Form("ListAdminActionsComboBox", OptionValue(s, "ListAdminActionsComboBox", "Bulk Update Passwords")))
        Assert.EndsWith("/passwords/shared/bulkupdate.aspx", s.Url.AbsolutePath)

        ' Changes row 0's user name and empties row 1's password. The whole save is refused: the
        ' error names row B, and A's user name is still 'root'.
        s.Post(Form(Field(s, "UserName", 0), "admin", Field(s, "Password", 1), ""), "SaveButton")
        Assert.Contains("Password is a required field (B " & tag & ")", s.Html)
        Assert.Equal("root", Sql("SELECT UserName FROM Passwords WHERE Title = 'A " & tag & "'"))

        s.Post(Form(Field(s, "UserName", 0), "admin", Field(s, "Password", 0), "New-Secret-2"), "SaveButton")
        Assert.Contains("1 password(s) updated.", s.Html)
        Assert.Equal("admin" & vbTab & "New-Secret-2", Sql("SELECT UserName, Password FROM Passwords WHERE Title = 'A " & tag & "'"))
        ' B was left unchanged, so no history rows exist for it.
        Assert.Equal("0", Sql("SELECT COUNT(*) FROM PasswordHistory h INNER JOIN Passwords p ON p.PasswordID = h.PasswordID WHERE p.Title = 'B " & tag & "'"))
    End Sub

End Class
