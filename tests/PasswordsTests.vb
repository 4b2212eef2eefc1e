Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Text.RegularExpressions

' Passwords: add, view, edit and history, strength and bad-password rules, generator, CSV export,
' e-mailed link, handshake approval.
Public Class PasswordsTests

    ' The administrator on the list's grid page, which loads the list's settings the password pages use.
    Private Shared Function OnList(ByVal listID As String) As Site
        Dim s = SignIn.Administrator()
        s.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" & listID)
        Return s
    End Function

    Friend Shared Sub AddPassword(ByVal s As Site, ByVal listID As String, ByVal title As String, ByVal password As String)
        s.Get("/passwords/shared/addpassword.aspx?PasswordListID=" & listID)
        s.PostBack("SaveButton", "", Form("Title_Field", title, "Username", "admin", "Password", password, "ConfirmPassword", password))
    End Sub

    Private Shared Function PasswordID(ByVal listID As String, ByVal title As String) As String
        Return Sql("SELECT PasswordID FROM Passwords WHERE PasswordListID = " & listID & " AND Title = '" & title & "'")
    End Function

    <Fact>
    Public Sub TwoPasswordsAdded_AreInTheListsGrid()
        Dim id = NewList("Servers A")
        Dim s = OnList(id)
        AddPassword(s, id, "Web server", "Tr0ub4dor&3xyz")
        Assert.Contains("Close_Window('True')", s.Html)
        AddPassword(s, id, "Database", "C0rrect-Horse-9")
        s.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" & id)
        Assert.Contains("Web server", s.Html)
        Assert.Contains("Database", s.Html)
    End Sub

    ' Notes are the editor's HTML, where typed text is encoded and a typed new line is a markup line break (the
    ' pages strip CR/LF from it): stored so, shown as typed on the edit page, kept as it was when that page saves,
    ' and shown as typed by the history page, which shows notes as HTML.
    <Fact>
    Public Sub Notes_KeepTheirLineBreaksAndTypedText()
        Dim id = NewList("Servers N")
        Dim s = OnList(id)
        s.Get("/passwords/shared/addpassword.aspx?PasswordListID=" & id)
        ' the editor's hidden field, as its text area's script fills it in a browser
        s.PostBack("SaveButton", "", Form("Title_Field", "Rack", "Username", "admin", "Password", "R4ck-Slot-22", "ConfirmPassword", "R4ck-Slot-22",
                                          "RadEditor1", Uri.EscapeDataString("Rack 4, slot 2" & vbLf & "Call ops & <b>now</b>")))
        Dim pw = PasswordID(id, "Rack")
        Dim stored = "Rack 4, slot 2<br />Call ops &amp; &lt;b&gt;now&lt;/b&gt;"
        Dim notes = Function() Sql("SELECT Notes FROM Passwords WHERE PasswordID = " & pw)
        Assert.Equal(stored, notes())
        s.Get("/passwords/shared/editpassword.aspx?PasswordListID=" & id & "&PasswordID=" & pw)
        Assert.Matches("<textarea[^>]*>\s*Rack 4, slot 2\r?\nCall ops &amp; &lt;b&gt;now&lt;/b&gt;</textarea>", s.Html)
        s.PostBack("SaveButton", "", Form("Username", "root"))
        Assert.Contains("Close_Window('True')", s.Html)
        Assert.Equal(stored, notes())
        s.Get("/passwords/shared/viewhistory.aspx?PasswordListID=" & id & "&PasswordID=" & pw)
        Assert.Contains(stored, s.Html)
        Assert.DoesNotContain("<b>now</b>", s.Html)
    End Sub

    <Fact>
    Public Sub ViewPassword_RevealIsAudited()
        Dim id = NewList("Servers B")
        Dim s = OnList(id)
        AddPassword(s, id, "Mail", "M4il-Secret-77")
        s.Get("/passwords/shared/viewpassword.aspx?PasswordListID=" & id & "&PasswordID=" & PasswordID(id, "Mail"))
        Dim shown = Function() WebUtility.HtmlDecode(Regex.Match(s.Html, "<span id=""Password""[^>]*>([^<]*)<").Groups(1).Value)
        Assert.StartsWith("***", shown())
        s.Post(Form("VisibilityButton.x", "1", "VisibilityButton.y", "1"))
        Assert.Equal("M4il-Secret-77", shown())
        Assert.Equal("1", Sql("SELECT COUNT(*) FROM Auditing WHERE Activity = 'Password Viewed' AND PasswordListID = " & id))
    End Sub

    <Fact>
    Public Sub EditedPassword_ShowsBothVersionsInItsHistory()
        Dim id = NewList("Servers C")
        Dim s = OnList(id)
        AddPassword(s, id, "Router", "R0uter-Pass-11")
        Dim pw = PasswordID(id, "Router")
        s.Get("/passwords/shared/editpassword.aspx?PasswordListID=" & id & "&PasswordID=" & pw)
        s.PostBack("SaveButton", "", Form("Username", "root", "Password", "N3w-R0uter-22", "ConfirmPassword", "N3w-R0uter-22"))
        Assert.Contains("Close_Window('True')", s.Html)
        s.Get("/passwords/shared/viewhistory.aspx?PasswordListID=" & id & "&PasswordID=" & pw)
        Dim html = WebUtility.HtmlDecode(s.Html)
        Assert.Contains("N3w-R0uter-22", html)
        Assert.Contains("R0uter-Pass-11", html)
        Assert.DoesNotContain("No previous record to display", html)
    End Sub

    <Fact>
    Public Sub BadPassword_IsRefusedWhereTheListPreventsIt()
        Dim id = NewList("Servers D", "PreventBadPasswordUse = 1")
        Dim s = OnList(id)
        AddPassword(s, id, "Bad", "password1")
        Assert.Contains("A \u0027Bad Password\u0027 has been detected", s.Html)
        Assert.Equal("", PasswordID(id, "Bad"))
    End Sub

    <Fact>
    Public Sub WeakPassword_IsRefusedWhereComplianceIsMandatory()
        Sql("UPDATE PasswordStrengthPolicies SET ComplianceMandatory = 1 WHERE PasswordStrengthPolicyID = 1")
        Try
            Dim id = NewList("Servers E")
            Dim s = OnList(id)
            AddPassword(s, id, "Weak", "abc")
            Assert.Contains("Mandatory Password Strength Compliance of \u0027Average\u0027 has not met", s.Html)
            Assert.Equal("", PasswordID(id, "Weak"))
        Finally
            Sql("UPDATE PasswordStrengthPolicies SET ComplianceMandatory = 0 WHERE PasswordStrengthPolicyID = 1")
        End Try
    End Sub

    <Fact>
    Public Sub ReusedPassword_IsRefusedWithinTheListsReuseSetting()
        Dim id = NewList("Servers F", "PreventPasswordReuse = 3")
        Dim s = OnList(id)
        AddPassword(s, id, "Reuse", "F1rst-Value-33")
        Dim pw = PasswordID(id, "Reuse")
        For Each value In {"S3cond-Value-44", "F1rst-Value-33"}
            s.Get("/passwords/shared/editpassword.aspx?PasswordListID=" & id & "&PasswordID=" & pw)
            s.PostBack("SaveButton", "", Form("Password", value, "ConfirmPassword", value))
        Next
        Assert.Contains("is preventing you from using this Password again until \u00271\u0027 more change", s.Html)
        Assert.Equal("S3cond-Value-44", Sql("SELECT Password FROM Passwords WHERE PasswordID = " & pw))
    End Sub

    <Fact>
    Public Sub Generator_UsesTheChosenOptions()
        Dim s = SignIn.Administrator()
        s.Get("/passwords/generate/default.aspx")
        ' Checked boxes post "on" as a browser does.
        Dim options = Form("IncludeAlphaSpecial", "on", "LowerCaseChars", "on", "UpperCaseChars", "on", "NumberChars", "on", "IncludeSpecialChars", "on",
                           "IncludeWordPhrases", "on", "NoPasswords", "4", "NumberOfWords", "2", "MaxWordLength", "6", "PrefixAppend", "P", "SeparateWords", "D", "MinLength", "10", "MaxLength", "10")
        s.PostBack("IncludeWordPhrases", "", options)
        s.PostBack("GenerateButton", "", options)
        Dim lines = Regex.Match(s.Html, "<textarea[^>]*RandomPasswords[^>]*>(.*?)</textarea>", RegexOptions.Singleline).Groups(1).Value.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) WebUtility.HtmlDecode(l.Trim())).Where(Function(l) l <> "").ToList()
        Assert.Equal(4, lines.Count)
        ' Two words, each followed by a dash, then ten characters.
        Assert.All(lines, Sub(l) Assert.Matches("^[a-z]{1,6}-[a-z]{1,6}-.{10}$", l))
    End Sub

    <Fact>
    Public Sub ListExport_IsACsvOfItsPasswords()
        Dim id = NewList("Servers G")
        Dim s = OnList(id)
        AddPassword(s, id, "Exported", "Exp0rt-Me-55")
        s.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" & id)
        s.PostBack("ExportButton")
        Dim lines = s.Html.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal("""Title"",""UserName"",""Description"",""Notes"",""Password"",""ExpiryDate""", lines(0))
        Assert.Equal("""Exported"",""admin"","""","""",""Exp0rt-Me-55"",""""", lines(1))
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM Auditing WHERE Activity = 'Passwords Exported' AND PasswordListID = " & id)))
    End Sub

    <Fact>
    Public Sub PasswordLink_IsEmailedThroughTheMailServer()
        Dim id = NewList("Servers H")
        Dim s = OnList(id)
        AddPassword(s, id, "Linked", "L1nk-Me-66")
        Dim pw = PasswordID(id, "Linked")
        Dim recipient = Sql("SELECT CONCAT(FirstName, ' ', Surname, '(', EmailAddress, ')') FROM UserAccounts WHERE EmailAddress <> '' AND Enabled = 1 LIMIT 1")
        Dim mail = MailFolder()
        Dim before = If(Directory.Exists(mail), Directory.GetFiles(mail).Length, 0)
        s.Get("/passwords/shared/emailpasswordlink.aspx?PasswordID=" & pw & "&Title=Linked&PasswordList=Servers%20H")
        s.PostBack("SendEmailButton", "", Form("UserCombobox", recipient))
        Assert.Contains("Close_Window();", s.Html)
        Dim sent = Directory.GetFiles(mail).OrderBy(Function(f) File.GetLastWriteTime(f)).Last()
        Assert.Equal(before + 1, Directory.GetFiles(mail).Length)
        Assert.Contains("/pid=" & pw, File.ReadAllText(sent))
    End Sub

    ' The link the mail gives (SiteURL/pid=N) opens the password's page; a session not signed in is sent to sign in.
    <Fact>
    Public Sub PasswordLink_OpensThePassword()
        Dim id = NewList("Servers P")
        Dim s = OnList(id)
        AddPassword(s, id, "Permalinked", "P3rma-Link-77")
        Dim pw = PasswordID(id, "Permalinked")
        s.Get("/pid=" & pw)
        Assert.Equal("/passwords/shared/viewpassword.aspx", s.Url.AbsolutePath.ToLower())
        Assert.Contains(">Permalinked<", s.Html)
        Dim visitor As New Site()
        visitor.Get("/pid=" & pw)
        Assert.Equal("/passwords/auth/forms_auth.aspx", visitor.Url.AbsolutePath.ToLower())
    End Sub

    ' One-time access ends when the password is opened: the grant is removed (and audited).
    <Fact>
    Public Sub OneTimeAccess_IsRemovedOnceThePasswordIsOpened()
        Dim id = NewList("Servers K")
        Dim s = OnList(id)
        AddPassword(s, id, "Once", "0nce-Only-88")
        Dim pw = PasswordID(id, "Once")
        Sql("INSERT INTO UserAccounts (UserID, FirstName, Surname, EmailAddress, Password) VALUES ('oneuser" & id & "', 'Olga', 'Once', 'olga@example.com', '0nce-User-1')")
        Sql("INSERT INTO PasswordsACL (PasswordID, PasswordListID, UserID, Permissions, OneTimeAccess) VALUES (" & pw & ", " & id & ", 'oneuser" & id & "', 'V', 1)")
        Sql("INSERT INTO PasswordListsACL (PasswordListID, UserID, Permissions) VALUES (" & id & ", 'oneuser" & id & "', 'V')")
        Dim olga = SignIn.AsUser("oneuser" & id, "0nce-User-1")
        olga.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" & id)
        olga.Get("/passwords/shared/viewpassword.aspx?PasswordListID=" & id & "&PasswordID=" & pw)
        Assert.Contains("Once", olga.Html)
        Assert.Equal("0", Sql("SELECT COUNT(*) FROM PasswordsACL WHERE PasswordID = " & pw))
        Assert.Equal("1", Sql("SELECT COUNT(*) FROM Auditing WHERE Activity = 'Access Removed' AND PasswordID = " & pw))
    End Sub

    ' The value of the list box's option for this user (its title ends in "(UserID)").
    Private Shared Function Choice(ByVal s As Site, ByVal listBox As String, ByVal userID As String) As String
        Dim options = Regex.Match(s.Html, "<select[^>]*name=""" & listBox & """[^>]*>(.*?)</select>", RegexOptions.Singleline).Groups(1).Value
        Return Regex.Match(options, "<option value=""([^""]*)""[^>]*title=""[^""]*\(" & Regex.Escape(userID) & "\)""").Groups(1).Value
    End Function

    ' The administrator asks for view access for a new user to a new list, approved by himself and a
    ' second new user; both approvers open the request's status page and approver 1 starts the count-down.
    Private Shared Function NewHandshake(ByVal name As String, ByRef listID As String, ByRef request As String) As Site()
        listID = NewList(name, "HandshakeApprovalRequired = 1")
        Dim suffix = listID
        Sql("INSERT INTO UserAccounts (UserID, FirstName, Surname, EmailAddress, Password) VALUES ('approver" & suffix & "', 'Hanna" & suffix & "', 'Second', 'hanna@example.com', 'Appr0ver-2'), ('requester" & suffix & "', 'Rick" & suffix & "', 'Requester', 'rick@example.com', 'Requ3ster-1')")
        Dim admin = OnList(listID)
        Dim adminID = Installed.AdminUserID
        admin.Get("/passwords/shared/addpermissions.aspx?PasswordListID=" & listID)
        admin.Post(Form("SearchForRadioButton", "User", "SearchTextBox", "Rick" & suffix, "SearchButton.x", "1", "SearchButton.y", "1"))
        admin.PostBack("GrantViewButton", "", Form("SearchResultsListBox", Choice(admin, "SearchResultsListBox", "requester" & suffix)))
        admin.Post(Form("SearchTextBox1", Sql("SELECT FirstName FROM UserAccounts WHERE UserID = '" & adminID & "'"), "SearchButton1.x", "1", "SearchButton1.y", "1"))
        Dim first = Choice(admin, "SearchResultsListBox1", adminID)
        admin.Post(Form("SearchTextBox2", "Hanna" & suffix, "SearchButton2.x", "1", "SearchButton2.y", "1"))
        admin.PostBack("SaveButton", "", Form("SearchResultsListBox1", first, "SearchResultsListBox2", Choice(admin, "SearchResultsListBox2", "approver" & suffix), "CountdownTimerRadioList", "YesCountdownTimer", "HA_Counter_Expires_In_Minutes", "5", "HA_Counter_Expires_In_Seconds", "0"))
        request = Sql("SELECT HandshakeRequestID FROM HandshakeRequests WHERE PasswordListID = " & listID)
        Assert.NotEqual("", request)
        Dim second = SignIn.AsUser("approver" & suffix, "Appr0ver-2")
        For Each s In {admin, second}
            s.Get("/passwords/handshake/inlinestatus.aspx?HandshakeRequestID=" & request)
        Next
        admin.PostBack("StartTimerButton")
        Return {admin, second}
    End Function

    <Fact>
    Public Sub HandshakeRequest_ApprovedByTwoApprovers_GrantsTheAccess()
        Dim listID = "", request = ""
        Dim approvers = NewHandshake("Servers I", listID, request)
        approvers(0).PostBack("ApproveButton")
        approvers(1).PostBack("ApproveButton")
        approvers(0).PostBack("Timer1")
        Assert.Contains("Both Approvers have approved the request.", approvers(0).Html)
        Assert.Equal("V", Sql("SELECT Permissions FROM PasswordListsACL WHERE PasswordListID = " & listID & " AND UserID = 'requester" & listID & "'"))
        Assert.Equal("", Sql("SELECT HandshakeRequestID FROM HandshakeRequests WHERE HandshakeRequestID = " & request))
    End Sub

    <Fact>
    Public Sub HandshakeRequest_DeclinedByOneApprover_GrantsNothing()
        Dim listID = "", request = ""
        Dim approvers = NewHandshake("Servers J", listID, request)
        approvers(0).PostBack("ApproveButton")
        approvers(1).PostBack("DeclineButton")
        approvers(0).PostBack("Timer1")
        Assert.Contains("Request has been declined by one Approver.", approvers(0).Html)
        Assert.Contains("HandshakeDeclined();", approvers(0).Html)
        Assert.Equal("", Sql("SELECT Permissions FROM PasswordListsACL WHERE PasswordListID = " & listID & " AND UserID = 'requester" & listID & "'"))
        Assert.Equal("", Sql("SELECT HandshakeRequestID FROM HandshakeRequests WHERE HandshakeRequestID = " & request))
    End Sub

End Class
