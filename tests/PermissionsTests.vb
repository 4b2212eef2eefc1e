Imports System.Net
Imports System.Text.RegularExpressions

' The permission pages of a list and of a password, and the row actions they open (access notes, time-based access).
Public Class PermissionsTests

    ' The address of the row link that opens the page.
    Private Shared Function Link(ByVal s As Site, ByVal page As String) As String
        ' Takes the first single-quoted href starting with the page name. HtmlDecode turns &amp;
        ' back into &, and callers prefix the relative address with /passwords/shared/. Returns ""
        ' when none is found.
        Return WebUtility.HtmlDecode(Regex.Match(s.Html, "href='(" & page & "[^']*)'").Groups(1).Value)
    End Function

    ' The administrator on the permissions page of a new list's one password, which the given user may view; its ID in pw.
    Private Shared Function OnPasswordPermissions(ByVal list As String, ByVal userID As String, ByRef pw As String) As Site
        Dim id = NewList(list)
        Sql("INSERT INTO Passwords (PasswordListID, Title, UserName, Password) VALUES (" & id & ", 'Core', 'root', 'C0re-Pass')")
        pw = Sql("SELECT PasswordID FROM Passwords WHERE PasswordListID = " & id)
        ' The user's view grant also carries the list ID; pw is returned ByRef while the Site is
        ' the function's result.
        Sql("INSERT INTO PasswordsACL (PasswordID, PasswordListID, UserID, Permissions) VALUES (" & pw & ", " & id & ", '" & userID & "', 'V')")
        Dim s = SignIn.Administrator()
        s.Get("/passwords/shared/viewpasswordpermissions.aspx?PasswordListID=" & id & "&PasswordID=" & pw)
        Return s
    End Function

    <Fact>
    Public Sub ListPermission_IsAddedFromTheListPermissions_ShownByName_AndRemoved()
        Dim id = NewList("Routers")
        Dim s = SignIn.Administrator()
        s.Get("/admin/securitygroups/addlocalsg.aspx")
        s.PostBack("SaveButton", "", Form("SecurityGroupName", "Router Team", "Description", "Network"))
        s.Get("/passwords/shared/viewpasswordlistpermissions.aspx?PasswordListID=" & id)
        s.PostBack("AddButton")
        ' Searches security groups rather than users, then grants Modify to the first result.
        s.Post(Form("SearchForRadioButton", "SecurityGroup", "SearchTextBox", "Router", "SearchButton.x", "1", "SearchButton.y", "1"))
        s.Post(Form("SearchResultsListBox", "0"), "GrantModifyButton")
        s.PostBack("SaveButton")
        Assert.Equal("/passwords/shared/viewpasswordlistpermissions.aspx", s.Url.AbsolutePath.ToLower())
        Assert.Contains(">Router Team<", s.Html)

        ' The tempered pattern (?:(?!<tr).)* finds the RemoveButton postback that is followed by
        ' ">Router Team<" without crossing a new row.
        s.PostBack(Regex.Match(s.Html, "__doPostBack\(&#39;([^&]*RemoveButton)&#39;(?:(?!<tr).)*>Router Team<").Groups(1).Value)
        Assert.DoesNotContain("Router Team", s.Html)
        ' After the group is removed, only one grant remains on the list.
        Assert.Equal("1", Sql("SELECT COUNT(*) FROM PasswordListsACL WHERE PasswordListID = " & id))
        Assert.Equal("1", Sql("SELECT COUNT(*) FROM Auditing WHERE Activity = 'Access Removed' AND PasswordListID = " & id))
    End Sub

    <Fact>
    Public Sub AccessNote_IsEditedFromTheListPermissionsRow()
        Dim id = NewList("Firewalls")
        Dim s = SignIn.Administrator()
        s.Get("/passwords/shared/viewpasswordlistpermissions.aspx?PasswordListID=" & id)
        s.Get("/passwords/shared/" & Link(s, "updateaccessnotes.aspx"))
        s.PostBack("SaveButton", "", Form("AccessNotes", "Owner of the list"))
        Assert.Contains("Close_Window();", s.Html)
        Assert.Equal("Owner of the list", Sql("SELECT AccessNotes FROM PasswordListsACL WHERE PasswordListID = " & id))
    End Sub

    <Fact>
    Public Sub PasswordPermission_AccessNotesSavedTwiceUnchanged_StayAsTyped()
        Dim pw As String = Nothing
        Dim s = OnPasswordPermissions("Printers", "notesuser", pw)
        Dim notes = "/passwords/shared/" & Link(s, "updateaccessnotes.aspx")
        s.Get(notes)
        s.PostBack("SaveButton", "", Form("AccessNotes", "Night shift only"))
        ' Two saves without posting AccessNotes must leave the stored text exactly as first typed.
        For i = 1 To 2
            s.Get(notes)
            s.PostBack("SaveButton")
        Next
        Assert.Equal("Night shift only", Sql("SELECT AccessNotes FROM PasswordsACL WHERE PasswordID = " & pw))
    End Sub

    <Fact>
    Public Sub PasswordPermission_TimeBasedAccess_IsChangedFromItsRow()
        Dim pw As String = Nothing
        Dim s = OnPasswordPermissions("Switches", "tbauser", pw)
        s.Get("/passwords/shared/" & Link(s, "edittbapassword.aspx"))
        ' The radio list's own postback comes first, then the save posts the number of days.
        s.PostBack("TimeBasedRadioList$1", "", Form("TimeBasedRadioList", "Expires_In"))
        s.PostBack("SaveButton", "", Form("TBA_Expires_In_Days", "2"))
        Assert.Contains("CloseAndRebind();", s.Html)
        ' TIMESTAMPDIFF counts whole hours, divided by 24 and rounded, so 47 hours gives 1.96 and
        ' rounds to 2.
        Assert.Equal("2", Sql("SELECT ROUND(TIMESTAMPDIFF(HOUR, NOW(), AccessExpiresAt) / 24) FROM PasswordsACL WHERE PasswordID = " & pw))
    End Sub

    <Fact>
    Public Sub PasswordPermission_TimeBasedAccessAtADateWithoutATime_IsSaved()
        Dim pw As String = Nothing
        Dim s = OnPasswordPermissions("Hubs", "tbadayuser", pw)
        s.Get("/passwords/shared/" & Link(s, "edittbapassword.aspx"))
        ' With the time field empty, the expiry is expected to be saved at midnight of the given
        ' date.
        s.PostBack("SaveButton", "", Form("TimeBasedRadioList", "Expires_At", "TBA_Expires_At_Date", "2031-03-15", "TBA_Expires_At_Time", ""))
        Assert.Contains("CloseAndRebind();", s.Html)
        Assert.Equal("2031-03-15 00:00", Sql("SELECT DATE_FORMAT(AccessExpiresAt, '%Y-%m-%d %H:%i') FROM PasswordsACL WHERE PasswordID = " & pw))
    End Sub

End Class
