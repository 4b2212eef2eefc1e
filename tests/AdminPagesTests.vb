Imports System.Net
Imports System.Text.RegularExpressions

' Administration list and add pages: custom images, e-mail templates, user account policies, templates, security administrators.
Public Class AdminPagesTests

    ' Posts back the link with this text in the grid row that holds rowText (a grid command or a menu item).
    Private Shared Sub Click(ByVal s As Site, ByVal rowText As String, ByVal linkText As String)
        ' Each match is one innermost table row: the lazy body will not cross another "<tr", so a
        ' row that holds a nested table is not taken whole. Singleline lets the body span line
        ' breaks, and decoding first lets quotes written as entities match the link pattern. First
        ' throws when no row holds rowText.
        Dim row = Regex.Matches(WebUtility.HtmlDecode(s.Html), "<tr[^>]*>((?:(?!<tr).)*?)</tr>", RegexOptions.Singleline).Cast(Of Match)().First(Function(m) m.Value.Contains(rowText)).Value
        ' Captures the target and argument of the __doPostBack call in the link whose whole text,
        ' after an optional icon and whitespace, is linkText. For example
        ' __doPostBack('Grid$ctl05','Row$0')">Delete< gives target Grid$ctl05 and argument Row$0.
        Dim link = Regex.Match(row, "__doPostBack\('([^']*)','([^']*)'\)[^>]*>(?:<img[^>]*>)?\s*" & Regex.Escape(linkText) & "\s*<")
        s.PostBack(link.Groups(1).Value, link.Groups(2).Value)
    End Sub

    ''' <summary>
    ''' Appends the tick count without its first eight digits, keeping the low-order digits that
    ''' differ between runs so the name is new in the shared database.
    ''' </summary>
    Private Shared Function Unique(ByVal name As String) As String
        Return name & Now.Ticks.ToString().Substring(8)
    End Function

    <Fact>
    Public Sub CustomImage_IsListedOpenedAndDeleted()
        Dim name = Unique("Router")
        Dim s = SignIn.Administrator()
        ' The account type is written straight into the table so the list has a row whose text is
        ' the unique name, and that name's link opens the edit page.
        Sql("INSERT INTO AccountTypes (AccountType, ImageFileName) VALUES ('" & name & "', 'router.png')")
        s.Get("/admin/customimages/default.aspx")
        Click(s, name, name)
        Assert.Equal("/admin/customimages/edit.aspx", s.Url.AbsolutePath.ToLower())
        s.PostBack("CancelButton")
        ' Cancel returns to the list, where the same row's Delete link removes the record and the
        ' re-rendered list no longer shows it.
        Click(s, name, "Delete")
        Assert.Equal("0", Sql("SELECT COUNT(*) FROM AccountTypes WHERE AccountType = '" & name & "'"))
        Assert.DoesNotContain(name, s.Html)
    End Sub

    <Fact>
    Public Sub EmailTemplate_IsToggledAndOpened()
        Dim enabled = "SELECT Enabled FROM EmailTemplates WHERE Category = 'Passwords Exported'"
        Dim before = Sql(enabled)
        Dim s = SignIn.Administrator()
        s.Get("/admin/emailtemplates/default.aspx")
        ' Toggling twice must flip Enabled and then restore the value read before, leaving the
        ' shared template as it was found.
        Click(s, "Passwords Exported", "Toggle status - Enabled or Disabled")
        Assert.NotEqual(before, Sql(enabled))
        Click(s, "Passwords Exported", "Toggle status - Enabled or Disabled")
        Assert.Equal(before, Sql(enabled))
        ' The category's own link opens the editor with the template's id in the query string.
        Click(s, "Passwords Exported", "Passwords Exported")
        Assert.Contains("EmailTemplateID=" & Sql("SELECT EmailTemplateID FROM EmailTemplates WHERE Category = 'Passwords Exported'"), s.Url.Query)
    End Sub

    <Fact>
    Public Sub UserAccountPolicy_IsOpenedFromTheListAndReturnsToIt()
        Dim s = SignIn.Administrator()
        s.Get("/admin/useraccountpolicies/default.aspx")
        Click(s, "Default Policy", "Default Policy")
        Assert.Equal("/admin/useraccountpolicies/edit.aspx", s.Url.AbsolutePath.ToLower())
        s.PostBack("SaveButton")
        Assert.Equal("/admin/useraccountpolicies/default.aspx", s.Url.AbsolutePath.ToLower())
        Assert.Contains("No settings enforced", s.Html)
    End Sub

    <Fact>
    Public Sub Template_IsAddedAsASharedTemplate_NotWithoutADescription()
        Dim name = Unique("Switches")
        Dim s = SignIn.Administrator()
        s.Get("/admin/templates/default.aspx")
        s.PostBack("AddButton")
        ' Without a Description the save stays on the add page; with one it moves on to the edit
        ' page.
        s.PostBack("SaveButton", "", Form("PasswordList", name))
        Assert.Equal("/admin/templates/add.aspx", s.Url.AbsolutePath.ToLower())
        s.PostBack("SaveButton", "", Form("PasswordList", name, "Description", "Network switches"))
        Assert.Equal("/admin/templates/edit.aspx", s.Url.AbsolutePath.ToLower())
        ' UserID = '' selects 1 when the template has no owner, which the test takes as shared;
        ' Sql returns the two columns joined by a tab.
        Assert.Equal("Network switches" & vbTab & "1", Sql("SELECT Description, UserID = '' FROM PasswordListTemplates WHERE PasswordList = '" & name & "'"))
    End Sub

    <Fact>
    Public Sub SecurityAdministrator_IsAddedWithTheRolesTicked()
        Dim id = Unique("auditor")
        Dim s = SignIn.Administrator()
        Sql("INSERT INTO UserAccounts (UserID, FirstName, Surname, EmailAddress, Password) VALUES ('" & id & "', 'Ann', 'Audit', 'ann@example.test', 'Secret-123')")
        s.Get("/admin/securityadmins/default.aspx")
        s.PostBack("AddButton")
        ' SearchButton.x and .y are the click coordinates a browser posts for an image button, so
        ' this post acts as a click on the search button.
        s.Post(Form("SearchTextBox", id, "SearchButton.x", "1", "SearchButton.y", "1"))
        ' Email Templates (7) ticked, Emergency Access (ticked in the markup) left out
        s.PostBack("SaveButton", "", Form("SearchResultsListBox", "0", "RolesListBox$c", "7"))
        Assert.Equal("/admin/securityadmins/default.aspx", s.Url.AbsolutePath.ToLower())
        Assert.Equal("Ann Audit (" & id & ")" & vbTab & "1" & vbTab & "0", Sql("SELECT UserSecurityGroup, Role_EmailTemplates, Role_EmergencyAccess FROM SecurityAdministrators WHERE UserID = '" & id & "'"))
        Assert.Contains("Ann Audit (" & id & ")", s.Html)
    End Sub

    ' The administrator's own record can't be saved, whatever user the address names.
    <Fact>
    Public Sub SecurityAdministrator_OwnRecordIsLocked()
        Dim s = SignIn.Administrator()
        Dim own = Sql("SELECT SecurityAdminID FROM SecurityAdministrators WHERE UserID = '" & Installed.AdminUserID & "'")
        ' The record is picked by the SecurityAdminID of the administrator's own row, and the
        ' markup must then carry the own-record label and the disabled link style.
        s.Get("/admin/securityadmins/edit.aspx?SecurityAdminID=" & own & "&UserSGType=User&UserID=someone")
        Assert.Contains("OwnRecordLabel", s.Html)
        Assert.Contains("LinkButton_Disabled", s.Html)
    End Sub

    <Fact>
    Public Sub SecurityAdministrator_IsNotFoundToBeAddedAgain()
        Dim id = Unique("kate")
        Dim s = SignIn.Administrator()
        ' Both statements go in one Sql call, so the account is already a security administrator
        ' before the search runs.
        Sql("INSERT INTO UserAccounts (UserID, FirstName, Surname, EmailAddress, Password) VALUES ('" & id & "', 'Kate', 'Keys', 'kate@example.test', 'Secret-123'); " &
            "INSERT INTO SecurityAdministrators (UserID, UserSecurityGroup) VALUES ('" & id & "', 'Kate Keys (" & id & ")')")
        s.Get("/admin/securityadmins/add.aspx")
        s.Post(Form("SearchTextBox", id, "SearchButton.x", "1", "SearchButton.y", "1"))
        ' A user who is already a security administrator is left out of the results, and the
        ' search reports that nothing was found.
        Assert.DoesNotContain("Kate Keys (" & id & ")", s.Html)
        Assert.Contains("No user or security group found", s.Html)
    End Sub

End Class
