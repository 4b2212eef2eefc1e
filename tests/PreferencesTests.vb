Imports System.Diagnostics
Imports System.Security.Cryptography
Imports System.Text.RegularExpressions

' Preferences, the ScramblePad PIN, the help pages and the build upgrade.
Public Class PreferencesTests

    ' One value from the database, through the mariadb client as the setup login.
    Private Shared Function Sql(ByVal statement As String) As String
        Dim p = Process.Start(New ProcessStartInfo("mariadb", "-h " & Installed.DbServer & " -u sa -pSetupAdmin1 -N -B passwordstate5 -e """ & statement.Replace("""", "\""") & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim result = p.StandardOutput.ReadToEnd().Trim()
        p.WaitForExit()
        Return result
    End Function

    ' The value of the checked radio button of a list (the last one marked, as a browser shows it).
    Private Shared Function Checked(ByVal s As Site, ByVal name As String) As String
        Return Regex.Matches(s.Html, "<input[^>]*name=""" & name & """[^>]*value=""([^""]*)""[^>]*checked").Cast(Of Match)().Last().Groups(1).Value
    End Function

    ' The value a combo box posts for the item with this text.
    Private Shared Function Item(ByVal s As Site, ByVal name As String, ByVal text As String) As String
        Dim list = Regex.Match(s.Html, "<select[^>]*name=""" & name & """.*?</select>", RegexOptions.Singleline).Value
        Return Regex.Match(list, "<option[^>]*value=""([^""]*)""[^>]*>\s*" & Regex.Escape(text) & "\s*<").Groups(1).Value
    End Function

    <Fact>
    Public Sub TwoPreferences_AreKeptAfterSigningInAgain()
        SignIn.CreateFormsUser("prefsuser", "Prefs-Pass1")
        Dim s = SignIn.AsUser("prefsuser", "Prefs-Pass1")
        s.Get("/preferences/")
        Assert.Equal("False", Checked(s, "RadioButtonList1"))
        s.PostBack("SaveButton", "", New Dictionary(Of String, String) From {{"RadioButtonList1", "True"}, {"ShowActionsToolbar", "2"}})

        Dim again = SignIn.AsUser("prefsuser", "Prefs-Pass1")
        again.Get("/preferences/")
        Assert.Equal("True", Checked(again, "RadioButtonList1"))
        Assert.Equal("2", Checked(again, "ShowActionsToolbar"))
    End Sub

    ' The Google Authenticator code of now for the secret GEZDGNBVGY3TQOJQ (RFC 6238).
    Private Shared Function TotpCode() As String
        Dim counter As Byte() = BitConverter.GetBytes(CLng(Math.Floor((DateTime.UtcNow - New DateTime(1970, 1, 1)).TotalSeconds / 30)))
        Array.Reverse(counter)
        Dim hash As Byte() = New HMACSHA1(Text.Encoding.ASCII.GetBytes("1234567890")).ComputeHash(counter)
        Dim o As Integer = hash(19) And 15
        Return ((((hash(o) And &H7F) << 24) Or (CInt(hash(o + 1)) << 16) Or (CInt(hash(o + 2)) << 8) Or hash(o + 3)) Mod 1000000).ToString("D6")
    End Function

    ' The PIN is checked for a domain user only (forms-based sessions skip the check and hide the tab).
    <Fact(Skip:="needs a domain sign-in whose session is not forms-based (QueryADAuthenticationDetails leaves FormsBasedAuthentication True) and an LDAP bind that does not stop the server")>
    Public Sub ScramblePadPin_TooShortIsRefused_ThenAValidOneIsSaved()
        Installed.Ensure()
        Sql("INSERT INTO ADDomains (ADDomainNetBIOS, ADDomainLDAP, DefaultDomain) SELECT 'example', 'DC=example,DC=test', 1 FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM ADDomains WHERE ADDomainNetBIOS = 'example'); INSERT IGNORE INTO UserAccounts (UserID, FirstName, Surname, GoogleTFSecretKey) VALUES ('example\\\\alice', 'Alice', 'Smith', 'GEZDGNBVGY3TQOJQ')")
        Dim s As New Site()
        s.Get("/")
        s.Get("/logins/googlead.aspx")
        s.Post(New Dictionary(Of String, String) From {{"UserID", "example\alice"}, {"Password", "Alice-Pass1"}, {"GoogleVerificationCode", TotpCode()}}, "LogonButton2")
        s.Get("/preferences/")
        Dim minimum = CInt(Sql("SELECT ScramblePadMinPinLength FROM SystemSettings"))
        Dim scramblePad = Item(s, "SecondaryAuthentication", "Use ScramblePad Authentication")

        s.PostBack("SaveButton", "", New Dictionary(Of String, String) From {{"SecondaryAuthentication", scramblePad}, {"ScramblePadPin", New String("7"c, minimum - 1)}})
        Assert.Contains("Please ensure the ScramblePad Pin Number is of the required length.", s.Html)
        Assert.Equal("0:", Sql("SELECT CONCAT(SecondaryAuthentication, ':', ScramblePadPin) FROM UserAccounts WHERE UserID = 'example\\\\alice'"))

        s.PostBack("SaveButton", "", New Dictionary(Of String, String) From {{"SecondaryAuthentication", scramblePad}, {"ScramblePadPin", New String("7"c, minimum)}})
        Assert.Equal("3:" & New String("7"c, minimum), Sql("SELECT CONCAT(SecondaryAuthentication, ':', ScramblePadPin) FROM UserAccounts WHERE UserID = 'example\\\\alice'"))
    End Sub

    <Fact>
    Public Sub HelpPages_Open()
        Installed.Ensure()
        Dim s As New Site()
        Assert.Contains("Administration Help", s.Get("/help/admin/Default.aspx"))
        Assert.Contains("Hints & Tips 4 of 14", s.Get("/help/tips/tip4.aspx"))
        Assert.Contains("Annual Maintenance", s.Get("/help/annualmaintenance.aspx"))
        Assert.Contains("helpTitle", s.Get("/help/template.aspx"))
    End Sub

    ' A database of an older build is brought to the build of the code, one recorded build at a time.
    ' The page's first load rewrites web.config (its write test), and Mono restarts the application
    ' before that response is sent, so the run starts from the button's postback.
    <Fact>
    Public Sub BuildUpdate_BringsAnOlderDatabaseToBuild5606()
        Installed.Ensure()
        Sql("UPDATE SystemSettings SET Version = '5.5', BuildNo = '5590'")
        Dim s As New Site()
        s.Get("/setup/buildupdate.aspx")
        s.PostBack("BeginUpgradeButton")
        Assert.Contains("Upgrade in progress", s.Html)
        s.PostBack("Timer1")
        Assert.Contains("Upgrade Completed Successfully", s.Html)
        Assert.Equal("5.6" & vbTab & "5606", Sql("SELECT Version, BuildNo FROM SystemSettings"))
    End Sub
End Class
