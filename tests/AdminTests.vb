Imports System.Diagnostics
Imports System.Net
Imports System.Text.RegularExpressions

' Administration: users, security groups, templates, system settings, auditing, tamper detection, emergency access.
Public Class AdminTests

    Private Shared Function Admin() As Site
        Installed.Ensure()
        Return SignIn.Administrator()
    End Function

    ' One value from the database, through the mariadb client as the setup login.
    Private Shared Function Sql(ByVal statement As String) As String
        Dim p = Process.Start(New ProcessStartInfo("mariadb", "-h " & If(Environment.GetEnvironmentVariable("DB_SERVER"), "127.0.0.1") & " -u sa -pSetupAdmin1 -N -B passwordstate5 -e """ & statement.Replace("""", "\""") & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim result = p.StandardOutput.ReadToEnd().Trim()
        p.WaitForExit()
        Return result
    End Function

    ' Posts back the link (grid command or menu item) with this text, in the table row that holds rowText.
    Private Shared Sub Click(ByVal s As Site, ByVal rowText As String, ByVal linkText As String)
        Dim html = WebUtility.HtmlDecode(s.Html)
        Dim row = Regex.Matches(html, "<tr[^>]*>((?:(?!<tr).)*?)</tr>", RegexOptions.Singleline).Cast(Of Match)().First(Function(m) m.Value.Contains(rowText)).Value
        Dim link = Regex.Match(row, "__doPostBack\('([^']*)','([^']*)'\)[^>]*>(?:<img[^>]*>)?\s*" & Regex.Escape(linkText) & "\s*<")
        s.PostBack(link.Groups(1).Value, link.Groups(2).Value)
    End Sub

    Private Shared Function Form(ByVal ParamArray pairs() As String) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String)
        For i = 0 To pairs.Length - 1 Step 2
            d(pairs(i)) = pairs(i + 1)
        Next
        Return d
    End Function

    <Fact>
    Public Sub FormsUser_IsAddedEditedAndDisabled()
        Dim s = Admin()
        s.Get("/admin/users/add.aspx")
        s.PostBack("SaveButton", "", Form("UserID", "JDoe", "FirstName", "John", "Surname", "Doe", "EmailAddress", "jdoe@example.com", "Password", "Secret-123"))
        Assert.Equal("/admin/users/default.aspx", s.Url.AbsolutePath.ToLower())
        Assert.Equal("John" & vbTab & "Secret-123" & vbTab & "1", Sql("SELECT FirstName, Password, Enabled FROM UserAccounts WHERE UserID = 'jdoe'"))

        s.Get("/admin/users/edit.aspx?UserID=jdoe")
        s.PostBack("SaveButton", "", Form("FirstName", "Jane"))
        ' The masked password posted back keeps the stored one.
        Assert.Equal("Jane" & vbTab & "Secret-123", Sql("SELECT FirstName, Password FROM UserAccounts WHERE UserID = 'jdoe'"))

        Click(s, "jdoe", "Toggle status - Enabled or Disabled")
        Assert.Equal("0", Sql("SELECT Enabled FROM UserAccounts WHERE UserID = 'jdoe'"))
    End Sub

    <Fact>
    Public Sub LocalSecurityGroup_IsCreatedAndGetsAMember()
        Dim s = Admin()
        s.Get("/admin/securitygroups/addlocalsg.aspx")
        s.PostBack("SaveButton", "", Form("SecurityGroupName", "Auditors", "Description", "Read the logs"))
        Dim id = Sql("SELECT SecurityGroupID FROM SecurityGroups WHERE SecurityGroupName = 'Auditors'")
        Assert.Contains("Auditors", s.Html)

        s.Get("/admin/securitygroups/addmember.aspx?SecurityGroupID=" & id & "&SecurityGroupName=Auditors&ADSecurityGroup=False")
        s.Post(Form("SearchTextBox", "*", "SearchButton.x", "1", "SearchButton.y", "1"))
        Dim index = Regex.Match(s.Html, "name=""SearchResultsListBox""[^>]*>\s*<option[^>]*value=""(\d+)""").Groups(1).Value
        s.Post(Form("SearchResultsListBox", index), "AddUserButton")
        s.PostBack("SaveButton")
        Assert.Equal("/admin/securitygroups/viewmembers.aspx", s.Url.AbsolutePath.ToLower())
        Assert.Equal("1", Sql("SELECT COUNT(*) FROM SecurityGroupsMembership WHERE SecurityGroupID = " & id))
    End Sub

    <Fact>
    Public Sub Template_IsEdited()
        Sql("INSERT INTO PasswordListTemplates (PasswordList, Description) VALUES ('Servers', 'Server accounts')")
        Dim id = Sql("SELECT MAX(PasswordListTemplateID) FROM PasswordListTemplates")
        Dim s = Admin()
        s.Get("/admin/templates/edit.aspx?PasswordListTemplateID=" & id)
        s.PostBack("SaveButton", "", Form("Description", "Windows servers"))
        Assert.Equal("/admin/templates/default.aspx", s.Url.AbsolutePath.ToLower())
        Assert.Equal("Windows servers", Sql("SELECT Description FROM PasswordListTemplates WHERE PasswordListTemplateID = " & id))
        Assert.Equal("1", Sql("SELECT COUNT(*) FROM PasswordListTemplateCustomisations WHERE PasswordListTemplateID = " & id))
    End Sub

    <Fact>
    Public Sub SystemSetting_TakesEffectInTheSameSession()
        Dim s = Admin()
        s.Get("/admin/auditing/default.aspx")
        Assert.DoesNotContain("PurgeAuditing", s.Html)
        s.Get("/admin/systemsettings/Default.aspx")
        s.PostBack("SaveButton", "", Form("AllowAuditPurging", "True"))
        Assert.Equal("1", Sql("SELECT AllowAuditPurging FROM SystemSettings"))
        s.Get("/admin/auditing/default.aspx")
        Assert.Contains("PurgeAuditing", s.Html)
        s.Get("/admin/systemsettings/Default.aspx")
        s.PostBack("SaveButton", "", Form("AllowAuditPurging", "False"))
    End Sub

    <Fact>
    Public Sub AuditLog_FindsTheAdministratorsEvents()
        Dim s = Admin()
        s.Get("/admin/securitygroups/addlocalsg.aspx")
        s.PostBack("SaveButton", "", Form("SecurityGroupName", "Searched Group"))
        s.Get("/admin/auditing/default.aspx")
        s.Post(Form("QueryType", "Security Administrator Activities"))
        s.PostBack("SearchButton", "", Form("ActivityTypeComboBox", "Security Group Added"))
        Assert.Contains("added the security group 'Searched Group'", WebUtility.HtmlDecode(s.Html))
        Assert.DoesNotContain("Emergency Access Event", s.Html)
    End Sub

    <Fact>
    Public Sub TamperDetection_ShowsModifiedAndDeletedAuditRows()
        Dim s = Admin()
        s.Get("/admin/emergencyaccess/print.aspx")
        Dim id = Sql("SELECT MAX(AuditID) FROM Auditing WHERE Activity = 'Emergency Access Event'")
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
        s.PostBack("IgnoreAllDeletesButton")
        Assert.DoesNotContain("issue_deleted.png", s.Html)
    End Sub

    <Fact>
    Public Sub TamperDetection_LeavesUntouchedRowsOut()
        Dim s = Admin()
        s.Get("/admin/emergencyaccess/print.aspx")
        s.Get("/admin/auditing/tamperdetection.aspx")
        Assert.DoesNotContain("viewed the Emergency Access Password.", s.Html)
    End Sub

    <Fact>
    Public Sub CompareTamper_UnknownAuditRecordIsNotFound()
        Dim s = Admin()
        s.Get("/admin/auditing/comparetamper.aspx?AuditID=999999")
        Assert.Equal("/error/recordnotfound.aspx", s.Url.AbsolutePath.ToLower())
    End Sub

    <Fact>
    Public Sub EmergencyAccess_DetailsArePrinted()
        Dim s = Admin()
        s.Get("/admin/emergencyaccess/print.aspx")
        Assert.Contains("/logins/eaccess.aspx", s.Html)
        Assert.Contains(Sql("SELECT EA_Password FROM SystemSettings"), s.Html)
        s.PostBack("PrintButton")
        Assert.Equal("1", Sql("SELECT COUNT(*) FROM Auditing WHERE Description LIKE '%printed the Emergency Access Password details.'"))
    End Sub

End Class
