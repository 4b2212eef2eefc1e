' Page scripts that the markup calls and a job needs: each test checks that the page carries the script, then
' goes through the job as the browser does once the script has run (the page it opens, the fields it fills).
Public Class ClientHooksTests

    ' The shell's top frame, as the emergency access account: the one account the licence check lets in.
    Private Shared Function Shell() As Site
        Installed.Ensure()
        Dim site As New Site()
        ' The site root is requested first, as a browser would, before the emergency login page.
        site.Get("/")
        site.Get("/logins/eaccess.aspx")
        ' Posts the emergency password with LogonButton as the pressed button; the page this
        ' returns is what the tests read.
        site.Post(Form("Password", "Emergency-Pass1"), "LogonButton")
        Return site
    End Function

    ' The administrator on system settings, opened from the shell as the page checks.
    Private Shared Function SystemSettings() As Site
        Dim s = SignIn.Administrator()
        ' Named as the current page but not fetched, so the shell's own redirect is not followed.
        s.Url = New Uri(New Uri(Site.BaseUrl), "/defaultshell.aspx")
        s.Get("/admin/systemsettings/Default.aspx")
        Return s
    End Function

    <Fact>
    Public Sub Shell_LogOutOpensTheLoggedOutPage_WhichEndsTheSession()
        Dim site = Shell()
        ' The markup must hold the script line; the test then opens the pages it leads to, after
        ' which the root must go to the sign-in form.
        Assert.Contains("top.location.href = '/loggedout.aspx'", site.Html)
        site.Get("/loggedout.aspx")
        site.Get("/loggedoutpopup.aspx")
        site.Get("/")
        ' Compared case-sensitively, unlike the admin tests that lower-case the path.
        Assert.Equal("/passwords/auth/forms_auth.aspx", site.Url.AbsolutePath)
    End Sub

    <Fact>
    Public Sub Shell_ResetPasswordOpensThePageThatSavesTheNewLoginPassword()
        Assert.Contains(".src = '/preferences/resetpassword.aspx'", Shell().Html)
        SignIn.CreateFormsUser("resetter", "Old-Pass1")
        ' The fixed account may survive from a run that reset its password, so the known old
        ' password is written again.
        Sql("UPDATE UserAccounts SET Password = 'Old-Pass1' WHERE UserID = 'resetter'")
        Dim s = SignIn.AsUser("resetter", "Old-Pass1")
        s.Get("/preferences/resetpassword.aspx")
        s.PostBack("SaveButton", "", Form("Password", "New-Pass1", "ConfirmPassword", "New-Pass1"))
        Assert.Equal("New-Pass1", Sql("SELECT Password FROM UserAccounts WHERE UserID = 'resetter'"))
    End Sub

    <Fact>
    Public Sub SystemSettings_PasswordsHideByTheLengthsOfTheOptionChosen()
        Dim s = SystemSettings()
        Assert.Contains("function showHidePasswordsOptions()", s.Html)
        Try
            ' Option L with three length and hide-time pairs; the assertion expects them saved
            ' colon-joined in field order.
            s.PostBack("SaveButton", "", Form("HidePasswordsRadioButton", "L", "LengthValue1", "8", "HideIn1", "10", "LengthValue2", "12", "HideIn2", "20", "LengthValue3", "16", "HideIn3", "30"))
            Assert.Equal("8:10:12:20:16:30", Sql("SELECT AutoHidePasswordsLength FROM SystemSettings"))
        Finally
            ' Restored in Finally so other tests see an empty setting even after a failure.
            Sql("UPDATE SystemSettings SET AutoHidePasswordsLength = ''")
        End Try
    End Sub

    <Fact>
    Public Sub SystemSettings_MailIsSentThroughTheMailboxAccountShown()
        Dim s = SystemSettings()
        Assert.Contains("function showHideAccountSettings()", s.Html)
        Try
            s.PostBack("SaveButton", "", Form("UseMailboxtoSend", "True", "UserName", "mailer", "Password", "Mail-Pass1", "DomainName", "example"))
            Assert.Equal("1" & vbTab & "mailer", Sql("SELECT MB_SendViaMB, MB_UserName FROM SystemSettings"))
        Finally
            ' Turns mailbox sending off again whatever the assertion did.
            Sql("UPDATE SystemSettings SET MB_SendViaMB = 0")
        End Try
    End Sub

    <Fact>
    Public Sub SystemSettings_RestoreDefaultLogoClearsTheCustomLogo()
        Sql("UPDATE SystemSettings SET CustomLogoFileName = 'old.png'")
        Dim s = SystemSettings()
        Assert.Contains("function restoreButtonPressed()", s.Html)
        ' Posts what the restore button's script leaves: the logo marked as changed and an empty
        ' hidden file name.
        s.PostBack("SaveButton", "", Form("CustomLogoChanged", "True", "HiddenCustomLogoFileName", ""))
        Assert.Equal("", Sql("SELECT CustomLogoFileName FROM SystemSettings"))
    End Sub

    <Fact>
    Public Sub InsufficientPermissions_RequestsTheAccessChosenForThePassword()
        SignIn.CreateFormsUser("asker", "Asker-Pass1")
        Sql("INSERT INTO PasswordLists (PasswordList, Description, TreePath) VALUES ('Vault', 'test list', '\\Vault')")
        Dim list = Sql("SELECT MAX(PasswordListID) FROM PasswordLists")
        Sql("INSERT INTO Passwords (PasswordListID, Title, UserName, Password) VALUES (" & list & ", 'Root', 'root', 'x')")
        Dim password = Sql("SELECT MAX(PasswordID) FROM Passwords WHERE PasswordListID = " & list)
        Dim s = SignIn.AsUser("asker", "Asker-Pass1")
        ' Asking to view a password on a list the new user was given no rights to leads to the
        ' insufficient-permissions page, whose markup opens the request popup.
        s.Get("/passwords/shared/editpassword.aspx?PasswordID=" & password & "&PasswordListID=" & list & "&ViewPassword=True&Title=Root")
        Assert.Equal("/error/insufficientpermissions4.aspx", s.Url.AbsolutePath)
        Assert.Contains("window.open('/passwords/shared/requestaccesspopup.aspx?PasswordListID=", s.Html)
        ' The popup address is built as the script would, asking for the permission letter V.
        s.Get("/passwords/shared/requestaccesspopup.aspx?PasswordListID=" & list & "&PasswordID=" & password & "&Title=Root&Description=&Permissions=V")
        s.Post(Form("Reason", "On call"), "SubmitButton")
        Assert.Equal(password & vbTab & "V", Sql("SELECT PasswordID, Permissions FROM AccessRequests WHERE PasswordListID = " & list))
    End Sub

    <Fact>
    Public Sub AddPasswordList_KeepsItsSeparatePasswordAndTheDaysTheScriptsLetBeTyped()
        Dim name = "Guarded " & Now.Ticks
        Dim s = SignIn.Administrator()
        s.Get("/passwords/shared/addpasswordlist.aspx?private=False&NavFrom=")
        Assert.Contains("function showHideAuthPassword()", s.Html)
        Assert.Contains("function ResetExpiryDateClicked()", s.Html)
        ' the list controls post option positions: 2 is "Use Separate Password"
        s.PostBack("SaveButton", "", Form("PasswordList", name, "Description", "d", "AuthenticationType", "2", "Password", "List-Pass1",
                                          "ExpiryDateResetOption", "on", "ResetExpiryDate", "30", "PreventPasswordReuse", "7"))
        Assert.Equal("1" & vbTab & "List-Pass1" & vbTab & "30" & vbTab & "7", Sql("SELECT AuthenticationType, AuthenticationPassword, ResetExpiryDate, PreventPasswordReuse FROM PasswordLists WHERE PasswordList = '" & name & "'"))
    End Sub

    <Fact>
    Public Sub Preferences_TheExpiringPasswordsReportIsSentAtTheFrequencyShown()
        SignIn.CreateFormsUser("reader", "Reader-Pass1")
        Dim s = SignIn.AsUser("reader", "Reader-Pass1")
        s.Get("/preferences/")
        Assert.Contains("function showHideReportFrequency()", s.Html)
        ' RadioButtonList3 True turns notification on, and position 2 of the frequency combo is
        ' expected to be saved as M.
        s.PostBack("SaveButton", "", Form("RadioButtonList3", "True", "RadComboBox2", "2"))
        Assert.Equal("1" & vbTab & "M", Sql("SELECT NotifyExpiringPasswords, ExpiringPasswordsFrequency FROM UserAccounts WHERE UserID = 'reader'"))
    End Sub

End Class
