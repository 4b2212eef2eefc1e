Imports System.Text.RegularExpressions

' The pages the password screens and grids open: the access reason, a password's permissions and
' documents, a folder's permissions.
Public Class PasswordPagesTests

    ' A list with the administrator its list administrator and the given settings; its one password's ID.
    Private Shared Function NewPassword(ByVal name As String, ByRef listID As String, Optional ByVal settings As String = "Folder = 0") As String
        ' listID is passed ByRef, so the caller receives the new list's ID alongside the returned
        ' password ID.
        listID = NewList(name, settings)
        Sql("INSERT INTO Passwords (PasswordListID, Title, UserName, Password) VALUES (" & listID & ", 'Gateway', 'root', 'G4teway-Pass')")
        ' The list is new, so this select finds only the one password just inserted.
        Return Sql("SELECT PasswordID FROM Passwords WHERE PasswordListID = " & listID)
    End Function

    ' The postback of the first link in the page whose control ID ends so.
    Private Shared Function Target(ByVal s As Site, ByVal idEnd As String) As String()
        ' The page HTML-encodes the __doPostBack quotes as &#39;, so the pattern matches those
        ' entities, and [^&]* stops at the next one. It returns the postback target and its
        ' argument, both "" when nothing matches.
        Dim m = Regex.Match(s.Html, "__doPostBack\(&#39;([^&]*" & idEnd & ")&#39;,&#39;([^&]*)&#39;\)")
        Return {m.Groups(1).Value, m.Groups(2).Value}
    End Function

    <Fact>
    Public Sub AccessReason_IsAskedBeforeThePasswordOpens_AndAudited_AndAskedAgainOnReopening()
        Dim id = ""
        ' ProvideAccessReason = 1 makes the list ask for a reason before a password opens.
        Dim pw = NewPassword("Reasoned", id, "ProvideAccessReason = 1")
        Dim s = SignIn.Administrator()
        s.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" & id)
        s.Get("/passwords/shared/viewpassword.aspx?PasswordListID=" & id & "&PasswordID=" & pw)
        Assert.Equal("/passwords/shared/provideaccessreason2.aspx", s.Url.AbsolutePath.ToLower())
        ' An empty reason keeps the browser on the reason page.
        s.PostBack("ContinueButton", "", Form("Reason", ""))
        Assert.Equal("/passwords/shared/provideaccessreason2.aspx", s.Url.AbsolutePath.ToLower())
        s.PostBack("ContinueButton", "", Form("Reason", "Change ticket 42"))
        Assert.Equal("/passwords/shared/viewpassword.aspx", s.Url.AbsolutePath.ToLower())
        Assert.Contains("Gateway", s.Html)
        ' The audit description ends with the reason given.
        Assert.NotEqual("0", Sql("SELECT COUNT(*) FROM Auditing WHERE PasswordID = " & pw & " AND Description LIKE '%Reason: Change ticket 42.'"))
        ' The address the reason page led back to (ReasonProvided=True), opened again, asks again.
        s.Get(s.Url.PathAndQuery)
        Assert.Equal("/passwords/shared/provideaccessreason2.aspx", s.Url.AbsolutePath.ToLower())
        ' Exactly one 'Password Screen Opened' record exists, so the reopening that asked again
        ' added none.
        Assert.Equal("1", Sql("SELECT COUNT(*) FROM Auditing WHERE Activity = 'Password Screen Opened' AND PasswordID = " & pw))
    End Sub

    <Fact>
    Public Sub PasswordPermission_IsShownOnceGranted_AndRemoved()
        Dim id = ""
        Dim pw = NewPassword("Permitted", id)
        Sql("INSERT INTO UserAccounts (UserID, FirstName, Surname, EmailAddress, Password) VALUES ('pwuser" & pw & "', 'Pia', 'Grant', 'pia@example.com', 'Pia-Pass1')")
        Dim s = SignIn.Administrator()
        s.Get("/passwords/shared/viewpasswordpermissions.aspx?PasswordListID=" & id & "&PasswordID=" & pw)
        ' The grant runs through Add, a search by user ID, the first search result (index 0),
        ' Grant View and then Save.
        s.PostBack("AddButton")
        s.Post(Form("SearchTextBox", "pwuser" & pw, "SearchButton.x", "1", "SearchButton.y", "1"))
        s.Post(Form("SearchResultsListBox", "0"), "GrantViewButton")
        s.PostBack("SaveButton")
        Assert.Equal("/passwords/shared/viewpasswordpermissions.aspx", s.Url.AbsolutePath.ToLower())
        Assert.Contains("pwuser" & pw, s.Html)

        ' The first RemoveButton postback on the page is taken as the granted user's row.
        ' PasswordsACL must then be empty and the removal audited.
        s.PostBack(Target(s, "RemoveButton")(0))
        Assert.DoesNotContain("pwuser" & pw, s.Html)
        Assert.Equal("0", Sql("SELECT COUNT(*) FROM PasswordsACL WHERE PasswordID = " & pw))
        Assert.Equal("1", Sql("SELECT COUNT(*) FROM Auditing WHERE Activity = 'Access Removed' AND PasswordID = " & pw))
    End Sub

    <Fact>
    Public Sub FolderPermissions_AreShownFromEditFolder()
        Dim s = SignIn.Administrator()
        s.Get("/admin/securitygroups/addlocalsg.aspx")
        ' The security group is made through its page, and the folder and its grants are then
        ' inserted directly.
        s.PostBack("SaveButton", "", Form("SecurityGroupName", "Folder Readers", "Description", "Read the folder"))
        Sql("INSERT INTO PasswordLists (PasswordList, Description, Folder) VALUES ('Shared Infra', 'Infrastructure', 1)")
        Dim folder = Sql("SELECT MAX(PasswordListID) FROM PasswordLists WHERE PasswordList = 'Shared Infra'")
        Sql("INSERT INTO PasswordListsACL (PasswordListID, UserID, Permissions) VALUES (" & folder & ", '" & Installed.AdminUserID & "', 'A')")
        ' INSERT ... SELECT gives the newest group of that name view access to the folder.
        Sql("INSERT INTO PasswordListsACL (PasswordListID, SecurityGroupID, Permissions) SELECT " & folder & ", MAX(SecurityGroupID), 'V' FROM SecurityGroups WHERE SecurityGroupName = 'Folder Readers'")
        s.Get("/passwords/shared/editfolder.aspx?PasswordListID=" & folder)
        s.PostBack("ViewPermissionsButton")
        Assert.Equal("/passwords/shared/viewfolderpermissions.aspx", s.Url.AbsolutePath.ToLower())
        Assert.Contains("Folder Readers", s.Html)
        ' Matches the administrator's user ID as a cell's whole text.
        Assert.Contains(">" & Installed.AdminUserID & "<", s.Html)
    End Sub

    <Fact>
    Public Sub PasswordDocument_IsListedOpenedAndDeleted()
        Dim id = ""
        Dim pw = NewPassword("Documented password", id)
        Sql("INSERT INTO PasswordDocuments (PasswordID, DocumentName, DocumentDescription, DocumentContent) VALUES (" & pw & ", 'runbook.txt', 'Restart order', 'db, then web')")
        Dim doc = Sql("SELECT DocumentID FROM PasswordDocuments WHERE PasswordID = " & pw)
        Dim s = SignIn.Administrator()
        s.Get("/passwords/documents/passworddocuments.aspx?PasswordListID=" & id & "&PasswordID=" & pw & "&Permission=A")
        ' Kept because the open postback replaces s.Html with the document's bare content.
        Dim page = s.Html
        Assert.Contains("runbook.txt", page)
        s.PostBack("OpenDocumentButton", "", Form("hiddenDocumentProperties", doc))
        Assert.Equal("db, then web", s.Html)

        ' Restores the listing so Target finds the RadMenu1 delete postback, whose argument is
        ' passed along.
        s.Html = page
        Dim delete = Target(s, "RadMenu1")
        s.PostBack(delete(0), delete(1))
        Assert.DoesNotContain("runbook.txt", s.Html)
        Assert.Equal("0", Sql("SELECT COUNT(*) FROM PasswordDocuments WHERE PasswordID = " & pw))
        Assert.Equal("1", Sql("SELECT COUNT(*) FROM Auditing WHERE Activity = 'Document Deleted' AND PasswordID = " & pw))
    End Sub


End Class
