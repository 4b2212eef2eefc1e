Imports System.IO
Imports System.Net
Imports System.Text.RegularExpressions

' Copying a password from the grids: the page's click handler puts the button's commandargument in hiddenPasswordField
' and posts back to AddAuditLink (AddAuditEvent).
Public Class ClipboardTests

    ' A list of the administrator's with one password; returns the list's id.
    Private Shared Function NewList(ByVal title As String) As String
        Dim id = Db.NewList(title)
        ' One password under the title, with user name copier, so both the grid and the audit text
        ' can be found by it.
        Sql("INSERT INTO Passwords (PasswordListID, Title, UserName, Password) VALUES (" & id & ", '" & title & "', 'copier', 'C0py-Pass')")
        Return id
    End Function

    ' What the click on the copy button of the password titled so posts.
    Private Shared Sub ClickCopy(ByVal s As Site, ByVal title As String)
        ' The copy button's commandargument starts with Password¿ and the title; the whole
        ' attribute value is taken and HTML-decoded before it is posted.
        Dim arg = Regex.Match(s.Html, "commandargument=""(Password¿" & title & "¿[^""]*)""").Groups(1).Value
        s.PostBack("AddAuditLink", "", Form("hiddenPasswordField", WebUtility.HtmlDecode(arg)))
    End Sub

    <Fact>
    Public Sub PasswordCopiedFromTheList_IsAuditedAndMailedToSubscribers()
        Dim title = "Copied" & Now.Ticks
        Dim id = NewList(title)
        ' Subscribes admin to the clipboard template only when no such subscription exists, so
        ' repeated runs add at most one row.
        Sql("INSERT INTO UserEmailNotifications (UserID, EmailTemplateID) SELECT 'admin', EmailTemplateID FROM EmailTemplates WHERE Category = 'Password Copied To Clipboard' " &
            "AND NOT EXISTS (SELECT 1 FROM UserEmailNotifications n JOIN EmailTemplates e ON e.EmailTemplateID = n.EmailTemplateID WHERE n.UserID = 'admin' AND e.Category = 'Password Copied To Clipboard')")
        Dim s = SignIn.Administrator()
        s.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" & id)
        ClickCopy(s, title)
        Assert.Contains("copied the password for '" & title & "'", Sql("SELECT Description FROM Auditing WHERE Activity = 'Password Copied to Clipboard' AND PasswordListID = " & id))
        Dim mail = MailFolder()
        ' Every file in the mail folder is searched; the tick-count title ties a match to this
        ' run.
        Assert.Contains(Directory.GetFiles(mail).Select(Function(f) File.ReadAllText(f)), Function(m) m.Contains(title) AndAlso m.Contains("X-Rcpt-To: admin@example.com"))
    End Sub

    <Fact>
    Public Sub PasswordCopiedFromTheHomePage_AuditsItsUserName()
        Dim title = "Home" & Now.Ticks
        Dim id = NewList(title)
        Dim s = SignIn.Administrator()
        s.Get("/passwords/shared/default.aspx?PasswordListID=&screenwidth=1280")
        ' The home page search posts the title in the combo with image-button click coordinates,
        ' so the grid shows the password to copy.
        s.Post(Form("RadComboBox1", title, "SearchButton.x", "1", "SearchButton.y", "1"))
        ClickCopy(s, title)
        ' The audit text written from the home page must include the password's user name.
        Assert.Contains("(Title = " & title & ", Username = copier).", Sql("SELECT Description FROM Auditing WHERE Activity = 'Password Copied to Clipboard' AND PasswordListID = " & id))
    End Sub

End Class
