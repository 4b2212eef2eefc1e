Imports System.IO
Imports System.Net
Imports System.Net.Http
Imports System.Reflection
Imports System.Text
Imports System.Text.RegularExpressions

' User pages: e-mail notification choices (one's own and a chosen user's), users from the domain and from CSV files.
Public Class UsersPagesTests

    ' The check box of the notification with this text, checked.
    Private Shared Function Choose(ByVal s As Site, ByVal text As String) As Dictionary(Of String, String)
        ' The notification text goes into the pattern unescaped, so it must hold no regex
        ' metacharacters; group 1 is the check box's name and group 2 its value, and posting that
        ' pair checks it.
        Dim box = Regex.Match(s.Html, "name=""(EmailNotifications\$\d+)"" value=""(\d+)"" /><label[^>]*>" & text & "<")
        Return Form(box.Groups(1).Value, box.Groups(2).Value)
    End Function

    ' The domain of README's "Outside hosts", once.
    Private Shared Sub Domain()
        ' The NOT EXISTS guard keeps this idempotent: a second call, from another test, adds no
        ' second 'example' domain.
        Sql("INSERT INTO ADDomains (ADDomainNetBIOS, ADDomainLDAP, DefaultDomain) SELECT 'example', 'DC=example,DC=test', 1 FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM ADDomains WHERE ADDomainNetBIOS = 'example')")
    End Sub

    <Fact>
    Public Sub OwnNotificationChoice_MailsTheUserWhenAPasswordOfHisListIsViewed()
        SignIn.CreateFormsUser("notified", "Notify-Pass1")
        Dim u = SignIn.AsUser("notified", "Notify-Pass1")
        u.Get("/preferences/")
        u.PostBack("NotificationsButton")
        ' Choose reads the page left by the NotificationsButton postback, where the check boxes
        ' first appear.
        u.PostBack("SaveButton", "", Choose(u, "Password Viewed"))
        Assert.Equal("/preferences/default.aspx", u.Url.AbsolutePath.ToLower())

        ' Ticks makes the title unique, so the lookups by title below each find exactly one row.
        Dim title = "Router" & Now.Ticks
        Sql("INSERT INTO PasswordLists (PasswordList, TreePath) VALUES ('" & title & "', '\\" & title & "')")
        Dim id = Sql("SELECT PasswordListID FROM PasswordLists WHERE PasswordList = '" & title & "'")
        ' Both users get access to the new list in one batch, and the password whose viewing
        ' should send the mail is added alongside.
        Sql("INSERT INTO PasswordListsACL (PasswordListID, UserID, Permissions) VALUES (" & id & ", 'admin', 'A'), (" & id & ", 'notified', 'V'); " &
            "INSERT INTO Passwords (PasswordListID, Title, Password) VALUES (" & id & ", '" & title & "', 'R0uter-Pass')")
        Dim s = SignIn.Administrator()
        s.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" & id)
        s.Get("/passwords/shared/viewpassword.aspx?PasswordListID=" & id & "&PasswordID=" & Sql("SELECT PasswordID FROM Passwords WHERE Title = '" & title & "'"))
        ' An image button's click is posted as its .x and .y coordinates; this is the view that
        ' should trigger the notification.
        s.Post(Form("VisibilityButton.x", "1", "VisibilityButton.y", "1"))
        Dim mail = MailFolder()
        ' Passes if any stored message names this password and is addressed to the notified user.
        Assert.Contains(Directory.GetFiles(mail).Select(Function(f) File.ReadAllText(f)), Function(m) m.Contains(title) AndAlso m.Contains("X-Rcpt-To: notified@example.test"))
    End Sub

    <Fact>
    Public Sub UsersNotificationChoice_IsSetByTheAdministrator()
        SignIn.CreateFormsUser("chosen", "Chosen-Pass1", "Chris", "Chosen")
        Dim s = SignIn.Administrator()
        s.Get("/admin/users/edit.aspx?UserID=chosen")
        s.PostBack("NotificationsButton")
        ' The chosen user's full name confirms the notification panel belongs to that user, not
        ' the administrator.
        Assert.Contains(">Chris Chosen<", s.Html)
        s.PostBack("SaveButton", "", Choose(s, "Password Copied To Clipboard"))
        Assert.Equal("/admin/users/edit.aspx", s.Url.AbsolutePath.ToLower())
        ' The saved choice is checked in the database by joining it to its template's category.
        Assert.Equal("Password Copied To Clipboard", Sql("SELECT e.Category FROM UserEmailNotifications n JOIN EmailTemplates e ON e.EmailTemplateID = n.EmailTemplateID WHERE n.UserID = 'chosen'"))
    End Sub

    <Fact>
    Public Sub ADImport_FindsTheUserButAddsNoneWithoutLicences()
        Dim s = SignIn.Administrator()
        Domain()
        s.Get("/admin/users/importad.aspx")
        s.Post(Form("UserName", "carol"), "SearchButton")
        Assert.Contains("Carol White (carol)", s.Html)
        ' Selects the first user found by the search before saving.
        s.PostBack("SaveButton", "", Form("UsersListBox$c", "0"))
        Assert.Contains("do not have sufficient Client Access Licenses", s.Html)
        ' The user was found in the domain but no account row was created.
        Assert.Equal("0", Sql("SELECT COUNT(*) FROM UserAccounts WHERE UserID = 'example\\\\carol'"))
    End Sub

    <Fact>
    Public Sub CsvImports_ReportTheMalformedRowAndAddNoneWithoutLicences()
        Dim s = SignIn.Administrator()
        Domain()
        ' Each entry is a page name and a CSV data row separated by '|': the domain page takes a
        ' domain-qualified ID, and the forms page also takes a password.
        For Each row In {"importcsv|example\dave,Dave,Green,dave@example.test", "importcsvforms|dave,Dave,Green,dave@example.test,Dave-Pass1"}
            Dim page = row.Split("|"c)
            s.Get("/admin/users/" & page(0) & ".aspx")
            Dim header = "UserID,FirstName,Surname,EmailAddress" & If(page(0) = "importcsvforms", ",Password", "")
            Dim body As New MultipartFormDataContent()
            ' Copies the page's hidden fields so the server accepts the multipart post as a
            ' postback of that page.
            For Each m As Match In Regex.Matches(s.Html, "<input type=""hidden"" name=""([^""]+)""[^>]*value=""([^""]*)""")
                body.Add(New StringContent(WebUtility.HtmlDecode(m.Groups(2).Value)), m.Groups(1).Value)
            Next
            body.Add(New StringContent("x"), "ImportButton")
            body.Add(New ByteArrayContent(Encoding.UTF8.GetBytes(header & vbCrLf & page(1) & vbCrLf & "erin,Erin" & vbCrLf)), "RadUpload1", "users.csv")
            ' The site's own HttpClient is read by reflection so the multipart post carries the
            ' signed-in session.
            Dim client = CType(GetType(Site).GetField("m_Client", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(s), HttpClient)
            Dim html = client.PostAsync(s.Url, body).Result.Content.ReadAsStringAsync().Result
            Assert.Contains("Line 3 has 2 values where the header has", html)
            Assert.Contains("do not have sufficient Client Access Licenses", html)
        Next
        ' Neither page added Dave.
        Assert.Equal("0", Sql("SELECT COUNT(*) FROM UserAccounts WHERE FirstName = 'Dave'"))
    End Sub

End Class
