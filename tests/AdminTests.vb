Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Text.RegularExpressions

' Administration: users, security groups, templates, system settings, auditing, tamper detection, emergency access.
Public Class AdminTests

    ''' <summary>
    ''' Makes sure the installation is in place before signing in, so each test can run on its own.
    ''' </summary>
    Private Shared Function Admin() As Site
        Installed.Ensure()
        Return SignIn.Administrator()
    End Function

    ' Opens a page as the shell's content pane does: the pages that check where they were opened from accept
    ' /defaultshell.aspx (which itself sends this unlicensed site to /error/maxusers.aspx, see SessionTests).
    Private Shared Sub Open(ByVal s As Site, ByVal path As String)
        ' The shell becomes the current page without being requested, so the next Get comes from
        ' it while the shell's own redirect is never followed.
        s.Url = New Uri(New Uri(Site.BaseUrl), "/defaultshell.aspx")
        s.Get(path)
    End Sub

    ' Posts back the link (grid command or menu item) with this text, in the table row that holds rowText.
    Private Shared Sub Click(ByVal s As Site, ByVal rowText As String, ByVal linkText As String)
        Dim html = WebUtility.HtmlDecode(s.Html)
        ' Only innermost rows match, because the lazy body stops before any nested "<tr"; the
        ' decoded markup lets quotes written as entities match the link pattern.
        Dim row = Regex.Matches(html, "<tr[^>]*>((?:(?!<tr).)*?)</tr>", RegexOptions.Singleline).Cast(Of Match)().First(Function(m) m.Value.Contains(rowText)).Value
        ' Target and argument come from the __doPostBack call of the link whose full text is
        ' linkText, after an optional icon; with no such link both groups are empty.
        Dim link = Regex.Match(row, "__doPostBack\('([^']*)','([^']*)'\)[^>]*>(?:<img[^>]*>)?\s*" & Regex.Escape(linkText) & "\s*<")
        s.PostBack(link.Groups(1).Value, link.Groups(2).Value)
    End Sub

    ' A name no earlier run has used (the tests share one database).
    Private Shared Function Unique(ByVal name As String) As String
        Return name & Now.Ticks.ToString().Substring(8)
    End Function

    <Fact>
    Public Sub FormsUser_AddIsRefusedWithoutLicences_AUserIsEditedAndDisabled()
        Dim s = Admin()
        Open(s, "/admin/users/default.aspx")
        ' No licence key validates: the Add button keeps the administrator on the users page.
        s.PostBack("AddButton")
        Assert.Equal("/admin/users/default.aspx", s.Url.AbsolutePath.ToLower())

        Dim id = Unique("jdoe")
        ' The account is written directly with a known password, so the check after the edit can
        ' tell that the password was kept.
        Sql("INSERT INTO UserAccounts (UserID, FirstName, Surname, EmailAddress, Password) VALUES ('" & id & "', 'John', 'Doe', 'jdoe@example.com', 'Secret-123')")
        s.Get("/admin/users/edit.aspx?UserID=" & id)
        s.PostBack("SaveButton", "", Form("FirstName", "Jane"))
        ' The masked password posted back keeps the stored one.
        Assert.Equal("Jane" & vbTab & "Secret-123", Sql("SELECT FirstName, Password FROM UserAccounts WHERE UserID = '" & id & "'"))

        s.PostBack("GridActionsComboBox", "", Form("GridActionsComboBox", "6")) ' Reset to All Records
        ' Resetting the layout first renders the new account's row whatever page size an earlier
        ' test saved; the row is found by the unique id and one toggle must leave Enabled at 0.
        Click(s, id, "Toggle status - Enabled or Disabled")
        Assert.Equal("0", Sql("SELECT Enabled FROM UserAccounts WHERE UserID = '" & id & "'"))
    End Sub

    <Fact>
    Public Sub LocalSecurityGroup_IsCreatedAndGetsAMember()
        Dim name = Unique("Auditors")
        Dim s = Admin()
        s.Get("/admin/securitygroups/addlocalsg.aspx")
        ' Saving lists the new group, and its id is then read back by name to build the add-member
        ' address.
        s.PostBack("SaveButton", "", Form("SecurityGroupName", name, "Description", "Read the logs"))
        Dim id = Sql("SELECT SecurityGroupID FROM SecurityGroups WHERE SecurityGroupName = '" & name & "'")
        Assert.Contains(name, s.Html)

        s.Get("/admin/securitygroups/addmember.aspx?SecurityGroupID=" & id & "&SecurityGroupName=" & name & "&ADSecurityGroup=False")
        ' An image-button search for Administrator, after which the first result is posted as
        ' selected with AddUserButton as the pressed button.
        s.Post(Form("SearchTextBox", "Administrator", "SearchButton.x", "1", "SearchButton.y", "1"))
        s.Post(Form("SearchResultsListBox", "0"), "AddUserButton")
        ' Save leads to the member list, and the membership row must hold the administrator's id.
        s.PostBack("SaveButton")
        Assert.Equal("/admin/securitygroups/viewmembers.aspx", s.Url.AbsolutePath.ToLower())
        Assert.Contains(Installed.AdminUserID, s.Html)
        Assert.Equal(Installed.AdminUserID, Sql("SELECT UserID FROM SecurityGroupsMembership WHERE SecurityGroupID = " & id))
    End Sub

    ' The domain of README's "Outside hosts", once.
    Private Shared Sub Domain()
        ' Inserts the domain only when no row with its NetBIOS name exists, so calling this from
        ' every test leaves one row; DUAL supplies the single row the SELECT needs.
        Sql("INSERT INTO ADDomains (ADDomainNetBIOS, ADDomainLDAP, DefaultDomain) SELECT 'example', 'DC=example,DC=test', 1 FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM ADDomains WHERE ADDomainNetBIOS = 'example')")
    End Sub

    <Fact>
    Public Sub ADSecurityGroup_IsFoundButRefusedWithoutLicences_ItsMembersAreListedFromTheDomain()
        Domain()
        Dim s = Admin()
        s.Get("/admin/securitygroups/addadsg.aspx")
        s.Post(Form("SecurityGroupName", "Accounts", "SearchButton.x", "1", "SearchButton.y", "1"))
        ' The directory search must list Accounts as option 0, which the save below posts as the
        ' chosen group.
        Assert.Matches("<option value=""0"">\s*Accounts\s*</option>", s.Html)
        s.PostBack("SaveButton", "", Form("SecurityGroupListBox", "0"))
        ' The licence check refuses the group, and no row for it is written.
        Assert.Contains("do not have sufficient Client Access Licenses", s.Html)
        Assert.Equal("0", Sql("SELECT COUNT(*) FROM SecurityGroups WHERE SecurityGroupName = 'Accounts'"))

        ' Sales holds carol and, nested, the group Accounts (alice, bob).
        s.Get("/admin/securitygroups/testad.aspx")
        s.Post(Form("SecurityGroupName", "Sales", "SearchButton.x", "1", "SearchButton.y", "1"))
        s.PostBack("EnumerateButton", "", Form("SecurityGroupListBox", "0"))
        ' Only carol's line is checked with surname and address; for the nested members the first
        ' name is enough.
        For Each member In {"carol, Firstname=Carol, Surname=White, EmailAddress=carol@example.test", "alice, Firstname=Alice", "bob, Firstname=Bob"}
            ' Each member line starts with the NetBIOS name that Domain inserts.
            Assert.Contains("Username=example\" & member, s.Html)
        Next
    End Sub

    <Fact>
    Public Sub Template_IsEdited()
        Dim name = Unique("Servers")
        ' The template row is inserted directly, and its id is read back by its unique name.
        Sql("INSERT INTO PasswordListTemplates (PasswordList, Description) VALUES ('" & name & "', 'Server accounts')")
        Dim id = Sql("SELECT PasswordListTemplateID FROM PasswordListTemplates WHERE PasswordList = '" & name & "'")
        Dim s = Admin()
        s.Get("/admin/templates/edit.aspx?PasswordListTemplateID=" & id)
        s.PostBack("SaveButton", "", Form("Description", "Windows servers"))
        Assert.Equal("/admin/templates/default.aspx", s.Url.AbsolutePath.ToLower())
        Assert.Equal("Windows servers", Sql("SELECT Description FROM PasswordListTemplates WHERE PasswordListTemplateID = " & id))
        ' Saving must also leave exactly one customisation row for the template's id.
        Assert.Equal("1", Sql("SELECT COUNT(*) FROM PasswordListTemplateCustomisations WHERE PasswordListTemplateID = " & id))
    End Sub

    <Fact>
    Public Sub SystemSetting_TakesEffectInTheSameSession()
        ' Starting from 0 makes the first check hold whatever an earlier run left, and the setting
        ' is set back to 0 at the end.
        Sql("UPDATE SystemSettings SET AllowAuditPurging = 0")
        Dim s = Admin()
        Open(s, "/admin/auditing/default.aspx")
        Assert.DoesNotContain("PurgeAuditing", s.Html)
        Open(s, "/admin/systemsettings/Default.aspx")
        ' The checkbox is posted as True, and the auditing page opened afterwards in the same
        ' session must already offer purging.
        s.PostBack("SaveButton", "", Form("AllowAuditPurging", "True"))
        Assert.Equal("1", Sql("SELECT AllowAuditPurging FROM SystemSettings"))
        Open(s, "/admin/auditing/default.aspx")
        Assert.Contains("PurgeAuditing", s.Html)
        Sql("UPDATE SystemSettings SET AllowAuditPurging = 0")
    End Sub

    <Fact>
    Public Sub SystemSettings_TestEmailArrivesAtTheMailServer()
        ' The files present before are kept, so Except leaves only the messages this test caused
        ' and Single requires exactly one of them to be the test mail.
        Dim mail = MailFolder()
        Dim before = Directory.GetFiles(mail)
        Dim s = Admin()
        Open(s, "/admin/systemsettings/Default.aspx")
        s.PostBack("TestButton")
        Assert.Contains("Test email successfully sent.", s.Html)
        Dim sent = Directory.GetFiles(mail).Except(before).Select(Function(f) File.ReadAllText(f)).Single(Function(m) m.Contains("Subject: Test Email from"))
        Assert.Contains("X-Rcpt-To: admin@example.com", sent)
    End Sub

    <Fact>
    Public Sub EmailTemplate_TestMailLinksTheSiteAtTheAddressTheBrowserUsed()
        Dim mail = MailFolder()
        Dim before = Directory.GetFiles(mail)
        Dim s = Admin()
        ' The template is opened by the id of its category, and its test button sends a sample
        ' mail.
        s.Get("/admin/emailtemplates/edit.aspx?EmailTemplateID=" & Sql("SELECT EmailTemplateID FROM EmailTemplates WHERE Category = 'Emergency Access - Login Page Accessed'"))
        s.PostBack("TestButton")
        Dim sent = Directory.GetFiles(mail).Except(before).Select(Function(f) File.ReadAllText(f)).Single(Function(m) m.Contains("Emergency Access login page opened"))
        ' the Host header as the browser sent it, port included
        Assert.Contains("href='" & Site.BaseUrl & "'", sent)
    End Sub

    ' An edited body keeps the template's markup; a typed line is the editor's encoded HTML.
    <Fact>
    Public Sub EmailTemplate_EditedBodyKeepsItsMarkup()
        Dim template = " WHERE Category = 'Emergency Access - Failed Login'"
        ' A function, so each call reads the current body; the shared WHERE keeps both queries on
        ' the same template.
        Dim body = Function() Sql("SELECT EmailBody FROM EmailTemplates" & template)
        Dim original = body()
        Dim s = Admin()
        s.Get("/admin/emailtemplates/edit.aspx?EmailTemplateID=" & Sql("SELECT EmailTemplateID FROM EmailTemplates" & template))
        Try
            ' The editor's field is posted URL-encoded; the line feed is expected back as <br />
            ' and the ampersand as &amp;.
            s.PostBack("SaveButton", "", Form("RadEditor1", Uri.EscapeDataString(original & vbLf & "Call the duty officer & log it.")))
            Assert.Equal(original & "<br />Call the duty officer &amp; log it.", body())
        Finally
            ' Removing only the appended text restores the body even when the assertion fails.
            Sql("UPDATE EmailTemplates SET EmailBody = REPLACE(EmailBody, '<br />Call the duty officer &amp; log it.', '')" & template)
        End Try
    End Sub

    <Fact>
    Public Sub AuditLog_FindsTheAdministratorsEvents()
        Dim name = Unique("Searched Group")
        Dim s = Admin()
        s.Get("/admin/securitygroups/addlocalsg.aspx")
        ' Creating a group writes a Security Group Added event, and opening the print page writes
        ' an Emergency Access event that the filter must leave out.
        s.PostBack("SaveButton", "", Form("SecurityGroupName", name))
        s.Get("/admin/emergencyaccess/print.aspx")
        Open(s, "/admin/auditing/default.aspx")
        ' The query type is posted first, then the search with the activity filter.
        s.Post(Form("QueryType", "Security Administrator Activities"))
        s.PostBack("SearchButton", "", Form("ActivityTypeComboBox", "Security Group Added"))
        ' Decoded so the quotes around the name match however the markup writes them.
        Assert.Contains("added the security group '" & name & "'", WebUtility.HtmlDecode(s.Html))
        Assert.DoesNotContain("viewed the Emergency Access Password", s.Html)
    End Sub

    <Fact>
    Public Sub TamperDetection_ShowsModifiedAndDeletedAuditRows()
        Dim s = Admin()
        s.Get("/admin/emergencyaccess/print.aspx")
        ' Printing writes an Emergency Access Event row, and MAX takes the newest one, the row
        ' just written.
        Dim id = Sql("SELECT MAX(AuditID) FROM Auditing WHERE Activity = 'Emergency Access Event'")
        ' The description is changed in the database behind the program, so the tamper page must
        ' list the new text with the modified icon, and the compare page must show the original
        ' wording beside it.
        Sql("UPDATE Auditing SET Description = 'nothing happened' WHERE AuditID = " & id)
        s.Get("/admin/auditing/tamperdetection.aspx")
        Assert.Contains("nothing happened", s.Html)
        Assert.Contains("issue_modified.png", s.Html)
        s.Get("/admin/auditing/comparetamper.aspx?AuditID=" & id)
        Assert.Contains("viewed the Emergency Access Password.", s.Html)
        Assert.Contains("nothing happened", s.Html)

        ' A deleted row is listed as deleted until it is marked as investigated.
        Sql("DELETE FROM Auditing WHERE AuditID = " & id)
        s.Get("/admin/auditing/tamperdetection.aspx")
        Assert.Contains("issue_deleted.png", s.Html)
        ' The same button posted by a signed-in user who is no administrator clears nothing.
        Dim id2 = Unique("tamper")
        Sql("INSERT INTO UserAccounts (UserID, FirstName, Surname, EmailAddress, Password) VALUES ('" & id2 & "', 'Tom', 'Tamper', 'tom@example.test', 'Secret-123')")
        ' The user is given the administrator's tamper page as Url and Html, so his postback sends
        ' that page's form under his own session.
        Dim user = SignIn.AsUser(id2, "Secret-123")
        user.Url = s.Url
        user.Html = s.Html
        user.PostBack("IgnoreAllDeletesButton")
        Assert.Equal("/error/nonsecurityadmin.aspx", user.Url.AbsolutePath.ToLower())
        s.Get("/admin/auditing/tamperdetection.aspx")
        Assert.Contains("issue_deleted.png", s.Html)
        ' Only the administrator's postback marks the deletions as investigated.
        s.PostBack("IgnoreAllDeletesButton")
        Assert.DoesNotContain("issue_deleted.png", s.Html)
    End Sub

    <Fact>
    Public Sub TamperDetection_LeavesUntouchedRowsOut()
        Dim s = Admin()
        s.Get("/admin/emergencyaccess/print.aspx")
        ' A freshly written row, left unchanged, must not appear among the tamper findings.
        s.Get("/admin/auditing/tamperdetection.aspx")
        Assert.DoesNotContain("viewed the Emergency Access Password.", s.Html)
    End Sub

    <Fact>
    Public Sub AdministrationHome_ShowsTheStatistics_AndAnEndedSessionsPostbackAsksForASignIn()
        Dim s = Admin()
        Open(s, "/admin/default.aspx")
        ' The user count read from the database must appear on the home page.
        Assert.Contains(Sql("SELECT COUNT(*) FROM UserAccounts"), s.Html)
        ' A new Site given only the page's address and markup posts the same form without the
        ' administrator's sign-in, and is sent to the sign-in page.
        Dim ended As New Site() With {.Url = s.Url, .Html = s.Html}
        ended.PostBack("MainPanel")
        Assert.Equal("/passwords/auth/forms_auth.aspx", ended.Url.AbsolutePath.ToLower())
    End Sub

    <Fact>
    Public Sub Reports_ExportTheUserAccounts_NotForAnEndedSession()
        Dim s = Admin()
        Open(s, "/admin/reporting/default.aspx")
        ' The report page is kept before the report runs, so the ended session posts the same form
        ' as the first run.
        Dim page = s.Html
        s.PostBack("RunReportButton", "", Form("RadioButtonList1", "User Accounts"))
        Assert.Contains(Installed.AdminUserID, s.Html)
        Dim ended As New Site() With {.Url = s.Url, .Html = page}
        ended.PostBack("RunReportButton", "", Form("RadioButtonList1", "User Accounts"))
        Assert.Equal("/passwords/auth/forms_auth.aspx", ended.Url.AbsolutePath.ToLower())
    End Sub

    <Fact>
    Public Sub CompareTamper_UnknownAuditRecordIsNotFound()
        Dim s = Admin()
        s.Get("/admin/auditing/comparetamper.aspx?AuditID=999999")
        Assert.Equal("/error/recordnotfound.aspx", s.Url.AbsolutePath.ToLower())
    End Sub

    <Fact>
    Public Sub EmergencyAccess_DetailsArePrinted()
        Dim printed = "SELECT COUNT(*) FROM Auditing WHERE Description LIKE '%printed the Emergency Access Password details.'"
        ' Counted beforehand, so the check is that the print button adds exactly one audit row
        ' whose description ends with the phrase.
        Dim before = CInt(Sql(printed))
        Dim s = Admin()
        s.Get("/admin/emergencyaccess/print.aspx")
        Assert.Contains("/logins/eaccess.aspx", s.Html)
        ' The print page must carry the emergency login address and the password stored in the
        ' settings.
        Assert.Contains(Sql("SELECT EA_Password FROM SystemSettings"), s.Html)
        s.PostBack("PrintButton")
        Assert.Equal(before + 1, CInt(Sql(printed)))
    End Sub

    <Fact>
    Public Sub FormsUser_EditedByTheAdministrator_KeepsHisTabsPassword()
        Dim s = Admin()
        Dim id = Unique("tabs")
        ' The account has TabsAuthenticationType 1 and a TabsPassword; the edit posts only the
        ' first name, and the stored Tabs password must survive.
        Sql("INSERT INTO UserAccounts (UserID, FirstName, Surname, EmailAddress, Password, TabsAuthenticationType, TabsPassword) VALUES ('" & id & "', 'Tina', 'Tabs', 'tina@example.com', 'Secret-123', 1, 'Tabs-Secret-9')")
        s.Get("/admin/users/edit.aspx?UserID=" & id)
        s.PostBack("SaveButton", "", Form("FirstName", "Tanya"))
        Assert.Equal("Tanya" & vbTab & "Tabs-Secret-9", Sql("SELECT FirstName, TabsPassword FROM UserAccounts WHERE UserID = '" & id & "'"))
    End Sub

    <Fact>
    Public Sub SystemSettings_PinLengthThatIsNotANumber_IsRefusedWithAWarning()
        Dim s = Admin()
        Open(s, "/admin/systemsettings/Default.aspx")
        s.PostBack("SaveButton", "", Form("ScramblePadMinPinLength", "four"))
        Assert.Equal("/admin/systemsettings/default.aspx", s.Url.AbsolutePath.ToLower())
        Assert.Contains("Please enter a valid number for the ScramblePad Pin Length", s.Html)
        ' The refused value leaves the stored length at 4, the value the test expects to be there.
        Assert.Equal("4", Sql("SELECT ScramblePadMinPinLength FROM SystemSettings"))
    End Sub

    <Fact>
    Public Sub CompareTamper_MarksTheAuditDateOnlyWhenItWasChanged()
        Dim s = Admin()
        s.Get("/admin/emergencyaccess/print.aspx")
        Dim id = Sql("SELECT MAX(AuditID) FROM Auditing WHERE Activity = 'Emergency Access Event'")
        ' A function, so each call tests the latest page's markup: the AuditDate image must use
        ' the compare_different picture.
        Dim dateMarked = Function() Regex.IsMatch(s.Html, "id=""AuditDateImage""[^>]*compare_different\.png")
        Sql("UPDATE Auditing SET Description = 'nothing happened' WHERE AuditID = " & id)
        s.Get("/admin/auditing/comparetamper.aspx?AuditID=" & id)
        ' A changed description alone must not mark the date.
        Assert.False(dateMarked())
        ' Moving AuditDate back one day changes the date itself, which the compare page must now
        ' mark.
        Sql("UPDATE Auditing SET AuditDate = AuditDate - INTERVAL 1 DAY WHERE AuditID = " & id)
        s.Get("/admin/auditing/comparetamper.aspx?AuditID=" & id)
        Assert.True(dateMarked())
    End Sub

End Class
