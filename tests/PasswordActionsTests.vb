Imports System.Net
Imports System.Text.RegularExpressions

' The password pages' client functions: the grids' show-password, row icons and row menus, the list
' administrator's reports, a list's Add Document. The functions run in the browser; these tests check
' what the page gives them and that the page or postback they start does its job.
Public Class PasswordActionsTests

    ' A list the administrator administers (with the given list settings) and one password in it; the list's ID.
    Private Shared Function NewList(ByVal name As String, ByVal title As String, Optional ByVal settings As String = "Folder = 0") As String
        Dim id = Db.NewList(name, settings)
        Sql("INSERT INTO Passwords (PasswordListID, Title, UserName, Description, Password) VALUES (" & id & ", '" & title & "', 'root', 'core', 'Sh0w-" & title & "')")
        Return id
    End Function

    ' The hiddenValues the page gives the first control whose ID ends so, in the row of this title.
    Private Shared Function HiddenValues(ByVal s As Site, ByVal idEnd As String, ByVal title As String) As String
        For Each tag As Match In Regex.Matches(s.Html, "<[^>]*id=""[^""]*" & idEnd & "_\d+""[^>]*>")
            Dim values = WebUtility.HtmlDecode(Regex.Match(tag.Value, "hiddenValues=""([^""]*)""", RegexOptions.IgnoreCase).Groups(1).Value)
            If values.Contains("¿" & title & "¿") Then Return values
        Next
        Return ""
    End Function

    ' What initiateShowHidePassword and showHidePassword post: the password read back, then the viewing audited.
    Private Shared Sub ShowAndAudit(ByVal s As Site, ByVal title As String)
        Dim values = HiddenValues(s, "MaskedPasswordButton", title)
        s.PostBack("GetValueButton", "", Form("PasswordID", values.Split("¿"c)(0), "hiddenPasswordField", values))
        Assert.Contains("showHidePassword();", s.Html)
        Assert.Contains("value=""Sh0w-" & title & """", Regex.Match(s.Html, "<input[^>]*name=""TheValue""[^>]*>").Value)
        s.PostBack("PasswordViewedLink", "", Form("hiddenPasswordField", values))
        Assert.Equal("1", Sql("SELECT COUNT(*) FROM Auditing WHERE Activity = 'Password Viewed' AND Description LIKE '%(Title = " & title & ", Username = root, Description = core).'"))
    End Sub

    <Fact>
    Public Sub ListGridPassword_IsShownAndItsViewingAudited()
        Dim id = NewList("Shown list", "gridpw" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Dim title = Sql("SELECT Title FROM Passwords WHERE PasswordListID = " & id)
        Dim s = SignIn.Administrator()
        s.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" & id)
        Assert.Contains("initiateShowHidePassword(this.id, this.innerHTML)", s.Html)
        ShowAndAudit(s, title)
    End Sub

    <Fact>
    Public Sub HomePagePassword_IsShownAndItsViewingAudited()
        Dim title = "homepw" & Guid.NewGuid().ToString("N").Substring(0, 6)
        NewList("Shown home", title)
        Dim s = SignIn.Administrator()
        s.Get("/passwords/shared/default.aspx?PasswordListID=&screenwidth=1280")
        s.Post(Form("RadComboBox1", title, "SearchButton.x", "1", "SearchButton.y", "1"))
        ShowAndAudit(s, title)
    End Sub

    ' The Documents and Individual Permissions icons open the row's pages; a list that asks a reason opens the password's own page.
    <Fact>
    Public Sub RowIcons_OpenThePasswordsDocumentsPermissionsAndReasonPages()
        Dim id = NewList("Icons list", "iconpw", "ProvideAccessReason = 1")
        Dim pw = Sql("SELECT PasswordID FROM Passwords WHERE PasswordListID = " & id)
        Sql("INSERT INTO PasswordDocuments (PasswordID, DocumentName, DocumentDescription, DocumentContent) VALUES (" & pw & ", 'iconrunbook.txt', '', 'x')")
        Dim s = SignIn.Administrator()
        s.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" & id)
        Assert.Equal(pw & "¿iconpw¿¿A", HiddenValues(s, "DocumentButton", "iconpw"))
        Assert.Contains("location.href = '/passwords/documents/passworddocuments.aspx?PasswordListID=' + PasswordListID + '&PasswordID=' + v[0] + '&Permission=' + v[3];", s.Html)
        s.Get("/passwords/documents/passworddocuments.aspx?PasswordListID=" & id & "&PasswordID=" & pw & "&Permission=A")
        Assert.Contains("iconrunbook.txt", s.Html)

        s.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" & id)
        Assert.StartsWith(pw & "¿iconpw¿", HiddenValues(s, "MaskedPasswordButton2", "iconpw"))
        Assert.Contains("viewPassword(action == 'Copy' ? v[3] : v[0], PasswordListID)", s.Html)
        s.Get("/passwords/shared/viewpassword.aspx?PasswordID=" & pw & "&PasswordListID=" & id)
        Assert.Equal("/passwords/shared/provideaccessreason2.aspx", s.Url.AbsolutePath.ToLower())
    End Sub

    ' The row menus' items without a server branch: history, linked passwords, permalink.
    <Fact>
    Public Sub RowMenus_OpenTheHistoryLinkedPasswordsAndPermalinkPages()
        Dim id = NewList("Linked one", "linkedpw")
        Dim other = NewList("Linked two", "linkedpw")
        Sql("UPDATE Passwords SET LinkID = 'lnk" & id & "' WHERE PasswordListID IN (" & id & ", " & other & ")")
        Dim s = SignIn.Administrator()
        For Each page In {"viewpasswords.aspx?PasswordListID=" & id, "default.aspx?PasswordListID=&screenwidth=1280"}
            s.Get("/passwords/shared/" & page)
            Assert.Contains("'viewhistory.aspx?PasswordID=' + ", s.Html)
            Assert.Contains("'linkedpasswords.aspx?LinkID=' + encodeURIComponent(v[5]) + '&Title=' + encodeURIComponent(v[1])", s.Html)
            Assert.Contains("'emailpasswordlink.aspx?PasswordID=' + v[0] + '&Title=' + encodeURIComponent(v[1]) + '&PasswordList=' + encodeURIComponent(v[2])", s.Html)
        Next
        s.Get("/passwords/shared/linkedpasswords.aspx?LinkID=lnk" & id & "&Title=linkedpw")
        Assert.Contains("Linked one", s.Html)
        Assert.Contains("Linked two", s.Html)
        Dim pw = Sql("SELECT PasswordID FROM Passwords WHERE PasswordListID = " & id)
        s.Get("/passwords/shared/emailpasswordlink.aspx?PasswordID=" & pw & "&Title=linkedpw&PasswordList=Linked%20one")
        Assert.Matches("navigator\.clipboard\.writeText\(""http[^""]*/pid=" & pw & """\)", s.Html)
    End Sub

    ' Each report of List Administrator Actions clicks its hidden export button, whose postback returns the CSV.
    <Fact>
    Public Sub ListReports_RunThroughTheirExportButtons()
        Dim id = NewList("Reported", "reportpw")
        Dim s = SignIn.Administrator()
        s.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" & id)
        Dim buttons = Regex.Matches(Regex.Match(s.Html, "function ListAdminActionsComboBoxIndexChanging[^}]*}").Value, ": '(\w+)'")
        Assert.Equal(6, buttons.Count)
        For Each b As Match In buttons
            Assert.Contains("id=""" & b.Groups(1).Value & """", s.Html)
        Next
        s.PostBack("EnumeratedPermissionsButton")
        Assert.StartsWith("""PasswordList"",""Title""", s.Html)
        Assert.Contains("""Reported"",""reportpw""", s.Html)
    End Sub

    <Fact>
    Public Sub ListDocuments_AddOpensTheUploadForTheList()
        Dim id = NewList("Documents add", "docpw")
        Dim s = SignIn.Administrator()
        s.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" & id)
        s.Get("/passwords/documents/passwordlistdocuments.aspx?PasswordListID=" & id)
        Assert.Matches("id=""AddButton""[^>]*onclick=""AddDocument\(\); return false;""", s.Html)
        Dim url = Regex.Match(s.Html, "window.open\('(/passwords/documents/adddocument.aspx\?[^']*)'").Groups(1).Value
        Assert.Equal("/passwords/documents/adddocument.aspx?PasswordListDocument=True&PasswordListID=" & id, url)
        s.Get(url)
        Assert.Contains("Add New Document", s.Html)
    End Sub

End Class
