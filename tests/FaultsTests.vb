Imports System.Text.RegularExpressions

' Faults found by use: each test opens the page as its caller does and checks the code's own rule.
Public Class FaultsTests

    ' Mono writes the validators' client script only for a browser it knows.
    Private Shared Sub AsBrowser(ByVal s As Site)
        ' Reads the Site's private m_Client field by reflection and adds a desktop browser user
        ' agent to its default headers, so every later request from this Site carries it. If the
        ' field is renamed, GetValue gets Nothing and this line throws a NullReferenceException.
        CType(GetType(Site).GetField("m_Client", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(s), Net.Http.HttpClient).DefaultRequestHeaders.UserAgent.ParseAdd("Mozilla/5.0 (X11; Linux x86_64) AppleWebKit/537.36 (KHTML, like Gecko) Chrome/120.0 Safari/537.36")
    End Sub

    ' An administrator who opened this page from the shell, as the administration tree does.
    Private Shared Function FromShell(ByVal path As String) As Site
        Dim s = SignIn.Administrator()
        ' The Get below is made with Url already set to the shell page.
        ' ListAddedFromAdministration sets Url to Nothing before the same Get to make it a direct
        ' opening, and that one is refused.
        s.Url = New Uri(New Uri(Site.BaseUrl), "/defaultshell.aspx")
        s.Get(path)
        Return s
    End Function

    <Fact>
    Public Sub EditFolder_OfAFolderTheUserCannotReach_IsNotFound()
        SignIn.CreateFormsUser("outsider", "Secret-123")
        ' Both statements go in one mariadb call, so LAST_INSERT_ID() is the folder just inserted.
        ' Only the setup administrator gets an ACL row on it, with 'A'.
        Sql("INSERT INTO PasswordLists (PasswordList, Description, Folder) VALUES ('Restricted', 'Admins only', 1); INSERT INTO PasswordListsACL (PasswordListID, UserID, Permissions) VALUES (LAST_INSERT_ID(), '" & Installed.AdminUserID & "', 'A')")
        ' MAX takes the newest 'Restricted' row, because earlier runs can leave folders with the
        ' same name.
        Dim folder = Sql("SELECT MAX(PasswordListID) FROM PasswordLists WHERE PasswordList = 'Restricted'")
        Dim u = SignIn.AsUser("outsider", "Secret-123")
        u.Get("/passwords/shared/editfolder.aspx?PasswordListID=" & folder)
        ' The outsider must end on record-not-found, not on the folder's edit form.
        Assert.Equal("/error/recordnotfound.aspx", u.Url.AbsolutePath.ToLower())
    End Sub

    ' Administration reads any list, also one the administrator has no access to.
    <Fact>
    Public Sub ListOutsideTheAdministratorsAccess_OpensForEditFromAdministration()
        ' No ACL row is written for this list, so the administrator has no access to it through
        ' the list's own permissions.
        Sql("INSERT INTO PasswordLists (PasswordList, Description) VALUES ('0 Unshared', 'No access')")
        Dim s = FromShell("/admin/passwords/default.aspx")
        ' Takes the postback target of the View button in the grid row linked as "0 Unshared". The
        ' regex matches the HTML-encoded quotes (&#39;) of the __doPostBack call, and Groups(1) is
        ' the button's control ID. With no match, an empty target is posted.
        s.PostBack(Regex.Match(s.Html, "__doPostBack\(&#39;([^&]*ViewButton)&#39;,&#39;&#39;\)"">0 Unshared<").Groups(1).Value)
        ' After the View postback, the edit page must open for this list instead of redirecting to
        ' an error page.
        s.Get("/passwords/shared/editpasswordlist.aspx?PasswordListID=" & Sql("SELECT MAX(PasswordListID) FROM PasswordLists WHERE PasswordList = '0 Unshared'"))
        Assert.Equal("/passwords/shared/editpasswordlist.aspx", s.Url.AbsolutePath.ToLower())
    End Sub

    <Fact>
    Public Sub ListAddedFromAdministration_ReturnsToTheListsGrid_WhileADirectOpeningIsRefused()
        Dim s = FromShell("/admin/passwords/default.aspx")
        s.PostBack("AddPasswordListButton")
        ' HiddenSelectedTreeNode "0" saves the list at the top level, not under a folder.
        s.PostBack("SaveButton", "", Form("PasswordList", "Admin Added", "Description", "From Administration", "HiddenSelectedTreeNode", "0"))
        Assert.Equal("/admin/passwords/default.aspx", s.Url.AbsolutePath.ToLower())
        ' NotEqual "0" rather than Equal "1", because earlier runs can leave lists of the same
        ' name.
        Assert.NotEqual("0", Sql("SELECT COUNT(*) FROM PasswordLists WHERE PasswordList = 'Admin Added'"))

        ' With no previous page, the next Get is a direct opening of the lists grid, which must
        ' end on insufficient permissions.
        s.Url = Nothing
        s.Get("/admin/passwords/default.aspx")
        Assert.Equal("/error/insufficientpermissions.aspx", s.Url.AbsolutePath.ToLower())
    End Sub

    <Fact>
    Public Sub AccessExpiringInDays_ThatAreNotANumber_IsRefused()
        SignIn.CreateFormsUser("expiring", "Secret-123")
        Dim s = SignIn.Administrator()
        ' The browser user agent is set before the first Get, so the pages are written with their
        ' validators' client script.
        AsBrowser(s)
        s.Get("/passwords/shared/addpasswordlist.aspx?private=False&NavFrom=")
        s.PostBack("SaveButton", "", Form("PasswordList", "Expiring", "Description", "Expiring", "HiddenSelectedTreeNode", "0"))
        Dim id = Sql("SELECT MAX(PasswordListID) FROM PasswordLists WHERE PasswordList = 'Expiring'")
        s.Get("/passwords/shared/addpermissions.aspx?PasswordListID=" & id)
        ' Sending the image button's click coordinates (SearchButton.x and .y) is what makes the
        ' page run the search, as a browser's click on an image input does.
        s.Post(Form("SearchTextBox", "expiring", "SearchButton.x", "1", "SearchButton.y", "1"))
        ' Selects the option with value 0, the first search result, and grants it view access on
        ' the page.
        s.Post(Form("SearchResultsListBox", "0"), "GrantViewButton")
        ' Posts back the radio list's second item (index 1) with the value Expires_In, which
        ' switches the grant to one that expires after a number of days.
        s.PostBack("TimeBasedRadioList$1", "", Form("TimeBasedRadioList", "Expires_In"))
        ' "two" is not a whole number, so the save must be refused.
        s.Post(Form("TBA_Expires_In_Days", "two"), "SaveButton")
        Assert.Equal("/passwords/shared/addpermissions.aspx", s.Url.AbsolutePath.ToLower())
        Assert.Contains("Please enter a whole number of days", s.Html)
        ' A refused save writes no ACL row for the user.
        Assert.Equal("0", Sql("SELECT COUNT(*) FROM PasswordListsACL WHERE PasswordListID = " & id & " AND UserID = 'expiring'"))
    End Sub

    ' The browser checks these before it posts: the validators and the function the Save button calls must be on the page.
    <Fact>
    Public Sub AddPassword_ChecksTheTitle_InTheBrowser()
        Dim s = SignIn.Administrator()
        AsBrowser(s)
        s.Get("/passwords/shared/addpasswordlist.aspx?private=False&NavFrom=")
        s.PostBack("SaveButton", "", Form("PasswordList", "Titles", "Description", "Titles", "HiddenSelectedTreeNode", "0"))
        ' MAX picks the newest list named Titles, the one just saved.
        s.Get("/passwords/shared/addpassword.aspx?PasswordListID=" & Sql("SELECT MAX(PasswordListID) FROM PasswordLists WHERE PasswordList = 'Titles'"))
        ' The page must write the client declaration tying the title's required-field validator to
        ' Title_Field, so an empty title is caught before the post.
        Assert.Contains("Title_RequiredFieldValidator.controltovalidate = ""Title_Field""", s.Html)
    End Sub

    <Fact>
    Public Sub SystemSettings_DefinesTheCheckItsSaveButtonCalls()
        Dim s = FromShell("/admin/systemsettings/Default.aspx")
        ' The Save button's onclick returns checkPageValid(). The page must both call it and
        ' define it, so these two asserts go together.
        Assert.Contains("return checkPageValid()", s.Html)
        Assert.Contains("function checkPageValid()", s.Html)
    End Sub

    ' The generator's section validators follow its check box through the check box's postback, as the fields do.
    <Fact>
    Public Sub Generator_ChecksASectionExactlyWhileItsBoxIsTicked_AfterThePostback()
        Dim s = SignIn.Administrator()
        AsBrowser(s)
        ' Both generator sections start unticked, so only the postback below can turn the
        ' alpha-special section's checks on.
        Sql("UPDATE UserAccounts SET PG_IncludeAlphaSpecial = 0, PG_IncludeWordPhrases = 0 WHERE UserID = 'admin'")
        Try
            s.Get("/passwords/generate/default.aspx")
            ' Ticks the alpha-special box through its own postback, the way the browser posts when
            ' the box changes.
            s.PostBack("IncludeAlphaSpecial", "", Form("IncludeAlphaSpecial", "on"))
            Assert.DoesNotContain("AS_MinLength_ExpressionsValidator.enabled = ""False""", s.Html)
            ' The word-phrase section stays unticked, so its validator must still be written as
            ' disabled.
            Assert.Contains("WP_NumberWords_RegularExpressionValidator.enabled = ""False""", s.Html)
        Finally
            ' Restores only IncludeAlphaSpecial, so other generator tests start with that section
            ' ticked.
            Sql("UPDATE UserAccounts SET PG_IncludeAlphaSpecial = 1 WHERE UserID = 'admin'")
        End Try
    End Sub

    ' The hide-passwords option shown has its fields checked: on opening (here Length) and by the script that shows an option.
    <Fact>
    Public Sub SystemSettings_ChecksTheFieldsOfTheHidePasswordsOptionShown()
        ' Ensure runs the setup first, because the UPDATE below needs the SystemSettings table to
        ' exist.
        Installed.Ensure()
        ' Only the Length option holds a value, a colon-separated list, so Length is the
        ' hide-passwords option the page shows on opening.
        Sql("UPDATE SystemSettings SET AutoHidePasswords = '', AutoHidePasswordsComplexity = '', AutoHidePasswordsLength = '8:10:12:20:16:30'")
        Try
            Dim s = SignIn.Administrator()
            AsBrowser(s)
            ' Same as FromShell, but with the browser user agent added before the first Get.
            s.Url = New Uri(New Uri(Site.BaseUrl), "/defaultshell.aspx")
            s.Get("/admin/systemsettings/Default.aspx")
            ' Validators 12 and 14 must stay enabled and validator 6 must be written as disabled,
            ' matching the one option shown.
            Assert.DoesNotContain("RegularExpressionValidator12.enabled = ""False""", s.Html)
            Assert.DoesNotContain("RequiredFieldValidator14.enabled = ""False""", s.Html)
            Assert.Contains("RegularExpressionValidator6.enabled = ""False""", s.Html)
            ' The page's script enables each validator only while its element f is displayed as
            ' block. Showing another option in the browser therefore turns that option's checks
            ' on.
            Assert.Contains("Page_Validators[i]._enabled = f.style.display == 'block'", s.Html)
        Finally
            ' Resets Length to empty; the other two columns were already emptied above.
            Sql("UPDATE SystemSettings SET AutoHidePasswordsLength = ''")
        End Try
    End Sub

    <Fact>
    Public Sub FirstAdministrator_ShowsWithHisName_AmongTheSecurityAdministrators()
        Dim s = FromShell("/admin/securityadmins/default.aspx")
        ' The whitespace allowances let the name sit on its own line between tags. "First
        ' Administrator" comes from the FirstName and Surname given in the setup's admin stage.
        Assert.Matches(">\s*First Administrator \(admin\)\s*<", s.Html)
    End Sub

End Class
