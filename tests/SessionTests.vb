Imports System.Diagnostics
Imports System.Security.Cryptography
Imports System.Text.RegularExpressions

''' <summary>
''' Signs in through the forms, emergency, Google Authenticator and Active Directory pages, then
''' checks the outcome through the session debug page, the redirected URL or the database.
''' </summary>
Public Class SessionTests

    ' A session value as the session debug page lists it ("" when absent).
    Private Shared Function SessionValue(ByVal site As Site, ByVal key As String) As String
        ' Each call navigates the site to the debug page, so its Url and Html are replaced; a
        ' caller that wants to post a form afterwards must open that page again first.
        site.Get("/error/sdebug.aspx")
        ' The lookbehind stops a key such as UserID from matching inside a longer name that ends
        ' with it; the value runs up to the next "<br" and is HTML-decoded.
        Dim m As Match = Regex.Match(site.Html, "(?<![A-Za-z_])" & key & "=([^<]*)<br")
        Return If(m.Success, Net.WebUtility.HtmlDecode(m.Groups(1).Value), "")
    End Function

    <Fact>
    Public Sub FormsSignIn_RightPasswordSignsTheAdministratorIn()
        Dim site As Site = SignIn.Administrator()
        Assert.Equal(Installed.AdminUserID, SessionValue(site, "UserID"))
        Assert.Equal("True", SessionValue(site, "Authenticated"))
        Assert.Equal("True", SessionValue(site, "Role_SystemSettings"))
    End Sub

    <Fact>
    Public Sub FormsSignIn_WrongPasswordIsRefusedAndCounted()
        Installed.Ensure()
        Dim site As Site = SignIn.AsUser(Installed.AdminUserID, "not the password")
        Assert.Contains("Incorrect UserID or Password", site.Html)
        ' The first failed attempt inside AsUser left the sign-in page as the current page, so
        ' this second wrong password is posted from it and the counter reaches 2.
        site.Post(New Dictionary(Of String, String) From {{"UserID", Installed.AdminUserID}, {"Password", "nor this"}}, "LogonButton")
        Assert.Equal("2", SessionValue(site, "LoginFailureCount"))
        Assert.Equal("", SessionValue(site, "UserID"))
        site.Get("/navshell.aspx")
        ' A session with no UserID is sent back to the forms sign-in page.
        Assert.Equal("/passwords/auth/forms_auth.aspx", site.Url.AbsolutePath)
    End Sub

    <Fact>
    Public Sub EmergencyAccess_SignsInAsTheEmergencyAccountWithTheAdministrationTabOnly()
        Installed.Ensure()
        Dim site As New Site()
        site.Get("/logins/eaccess.aspx")
        site.Post(New Dictionary(Of String, String) From {{"Password", "wrong"}}, "LogonButton")
        Assert.Contains("Status: Incorrect Password", site.Html)
        site.Post(New Dictionary(Of String, String) From {{"Password", "Emergency-Pass1"}}, "LogonButton")
        site.Get("/navshell.aspx")
        Assert.Matches(">\s*Administration</a>", site.Html)
        Assert.DoesNotMatch(">\s*Passwords</a>", site.Html)
        ' The emergency session's UserID ends in "\EmergencyAccess" rather than being an
        ' administrator's name.
        Assert.EndsWith("\EmergencyAccess", SessionValue(site, "UserID"))
    End Sub

    <Fact>
    Public Sub HomePage_ShowsTheNewerBuildThatTheUpdateCheckFetchesThroughTheProxySetting()
        Installed.Ensure()
        ' Clearing LastUpdateCheck and NewBuildNo makes the next home page run the update check
        ' afresh; the proxy is the database server's host on PROXY_PORT, or 3128 when that
        ' variable is unset.
        Sql("UPDATE SystemSettings SET CheckForNewUpdates = 7, LastUpdateCheck = NULL, NewBuildNo = '', ProxyServer = '" & Installed.DbServer & ":" & If(Environment.GetEnvironmentVariable("PROXY_PORT"), "3128") & "'")
        Dim site As New Site()
        site.Get("/logins/eaccess.aspx")
        site.Post(New Dictionary(Of String, String) From {{"Password", "Emergency-Pass1"}}, "LogonButton")
        site.Get("/")
        ' The build shown here can only have come back through that proxy, since nothing else in
        ' the test sets it.
        Assert.Contains("New Version Available (V5.7 Build 5700)", site.Html)
    End Sub

    ' The Google Authenticator code of now for the secret JBSWY3DPEHPK3PXP, or the one of these bytes (RFC 6238).
    Private Shared Function TotpCode(Optional ByVal secret As Byte() = Nothing) As String
        ' The counter is whole 30-second steps since the Unix epoch, so 95 seconds gives 3;
        ' BitConverter yields host byte order, and the reverse turns it into the big-endian 8
        ' bytes that HMAC is taken over on a little-endian machine.
        Dim counter As Byte() = BitConverter.GetBytes(CLng(Math.Floor((DateTime.UtcNow - New DateTime(1970, 1, 1)).TotalSeconds / 30)))
        Array.Reverse(counter)
        Dim hash As Byte() = New HMACSHA1(If(secret, New Byte() {72, 101, 108, 108, 111, 33, 222, 173, 190, 239})).ComputeHash(counter)
        ' The offset is the low four bits of the last of the 20 hash bytes, so it lies in 0 to 15
        ' and the four bytes read from it end by byte 18 at most.
        Dim o As Integer = hash(19) And 15
        ' The top bit is masked off to keep a positive 31-bit number, whose last six decimal
        ' digits are kept with leading zeros, so 1234 comes out as "001234".
        Return ((((hash(o) And &H7F) << 24) Or (CInt(hash(o + 1)) << 16) Or (CInt(hash(o + 2)) << 8) Or hash(o + 3)) Mod 1000000).ToString("D6")
    End Function

    <Fact>
    Public Sub GoogleAuthenticatorSignIn_TakesTheDomainPasswordAndACodeOnlyOnce()
        Installed.Ensure()
        Sql("INSERT INTO ADDomains (ADDomainNetBIOS, ADDomainLDAP, DefaultDomain) VALUES ('example', 'DC=example,DC=test', 1); INSERT INTO UserAccounts (UserID, FirstName, Surname, GoogleTFSecretKey) VALUES ('example\\\\bob', 'Bob', 'Jones', 'JBSWY3DPEHPK3PXP')")
        Dim code As String = TotpCode()
        ' The wrong code is 123456 unless the real code happens to be 123456, in which case it is
        ' 654321, so it never equals the real one.
        Dim values As New Dictionary(Of String, String) From {{"UserID", "example\bob"}, {"Password", "Bob-Pass1"}, {"GoogleVerificationCode", If(code = "123456", "654321", "123456")}}
        Dim site As New Site()
        site.Get("/")
        site.Get("/logins/googlead.aspx")
        site.Post(values, "LogonButton2")
        Assert.Contains("Google Verification Code is incorrect", site.Html)
        values("GoogleVerificationCode") = code
        site.Post(values, "LogonButton2")
        Assert.Equal("example\bob", SessionValue(site, "UserID"))
        ' A fresh session, with no cookies from the first one, posts the same code again to check
        ' that a used code is refused.
        Dim again As New Site()
        again.Get("/")
        again.Get("/logins/googlead.aspx")
        again.Post(values, "LogonButton2")
        Assert.Contains("cannot use the same validation code more than once", again.Html)
    End Sub

    ' Logon only checks the session and has the browser click LogonButton2, which posts the boxes as the page left them.
    <Fact>
    Public Sub GoogleAuthenticatorSignIn_LogonPostsTheTypedPasswordOnToTheSignIn()
        Installed.Ensure()
        ' The domain row is added only when absent, so this test runs whether or not another test
        ' has already inserted it.
        Sql("INSERT INTO ADDomains (ADDomainNetBIOS, ADDomainLDAP, DefaultDomain) SELECT 'example', 'DC=example,DC=test', 1 FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM ADDomains WHERE ADDomainNetBIOS = 'example'); INSERT INTO UserAccounts (UserID, FirstName, Surname, GoogleTFSecretKey) VALUES ('example\\\\alice', 'Alice', 'Smith', 'IFWGSY3FEEAQEAYE')")
        Dim code As String = TotpCode(New Byte() {65, 108, 105, 99, 101, 33, 1, 2, 3, 4})
        ' Each call opens a new session; the second post sends no values of its own, so only the
        ' fields written in the returned page's HTML, plus LogonButton2, reach the sign-in.
        Dim logon = Function(password As String, typedCode As String) As Site
                        Dim site As New Site()
                        site.Get("/")
                        site.Get("/logins/googlead.aspx")
                        site.Post(Form("UserID", "example\alice", "Password", password, "GoogleVerificationCode", typedCode), "LogonButton")
                        Assert.Contains("clickLogonButton2();", site.Html)
                        site.Post(Nothing, "LogonButton2")
                        Return site
                    End Function
        Assert.Contains("please check AD user name and password", logon("Wrong-Pass1", code).Html)
        Assert.Contains("Google Verification Code is incorrect", logon("Alice-Pass1", If(code = "123456", "654321", "123456")).Html)
        ' Only the right password together with the current code leaves the session holding the
        ' domain-qualified UserID.
        Assert.Equal("example\alice", SessionValue(logon("Alice-Pass1", code), "UserID"))
    End Sub

    <Fact>
    Public Sub ADListAuthentication_RefusesANameWithoutItsDomainAndAnEmptyPassword()
        Installed.Ensure()
        Sql("INSERT INTO ADDomains (ADDomainNetBIOS, ADDomainLDAP, DefaultDomain) SELECT 'example', 'DC=example,DC=test', 1 FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM ADDomains WHERE ADDomainNetBIOS = 'example')")
        ' The tick count keeps the list name unique, so the lookup by name on the next lines finds
        ' exactly this list.
        Dim name = "AD Guarded " & Now.Ticks
        Dim site As Site = SignIn.Administrator()
        site.Get("/passwords/shared/addpasswordlist.aspx?private=False&NavFrom=")
        ' the list controls post option positions: 3 is "Use Active Directory Authentication"
        site.PostBack("SaveButton", "", Form("PasswordList", name, "Description", "d", "AuthenticationType", "3"))
        ' The list's authentication page sends an Active Directory list on to ad_auth.aspx.
        site.Get("/passwords/auth/default.aspx?PasswordListID=" & Sql("SELECT PasswordListID FROM PasswordLists WHERE PasswordList = '" & name & "'"))
        Assert.Equal("/passwords/auth/ad_auth.aspx", site.Url.AbsolutePath)
        ' A name without its domain, an empty password and a full name with its password give
        ' three different outcomes; only the last reaches the list's passwords.
        site.Post(Form("UserID", "alice", "Password", "Alice-Pass1"), "LogonButton")
        Assert.Contains("Login failed - error querying Active Directory", site.Html)
        site.Post(Form("UserID", "example\alice", "Password", ""), "LogonButton")
        Assert.Contains("Status: Incorrect Username or Password", site.Html)
        site.Post(Form("UserID", "example\alice", "Password", "Alice-Pass1"), "LogonButton")
        Assert.Equal("/passwords/shared/viewpasswords.aspx", site.Url.AbsolutePath)
    End Sub

    <Fact>
    Public Sub SignOut_TheLoggedOutPageEndsTheSession()
        Dim site As Site = SignIn.Administrator()
        site.Get("/loggedout.aspx")
        Assert.Contains("/loggedoutpopup.aspx", site.Html)
        site.Get("/loggedoutpopup.aspx")
        Assert.Contains("Log Back In", site.Html)
        ' After the popup page, a page that needs a session sends the browser back to sign-in,
        ' showing that the session has ended.
        site.Get("/navigation/passwords.aspx")
        Assert.Equal("/passwords/auth/forms_auth.aspx", site.Url.AbsolutePath)
    End Sub

    <Fact>
    Public Sub Shell_ShowsTheNavigationOfTheSignedInUser_BehindTheLicenceChecks()
        Dim site As Site = SignIn.Administrator()
        site.Get("/navshell.aspx")
        For Each tabText As String In {"Passwords", "Password Generator", "Expiring Passwords", "Auditing", "Preferences", "Administration"}
            Assert.Matches(">\s*" & tabText & "</a>", site.Html)
        Next
        Assert.Contains("src=""/navigation/passwords.aspx""", site.Html)
        site.Get("/navigation/passwords.aspx")
        Assert.Contains("Passwords Home", site.Html)
        ' no licence key validates: the home page and the splitter shell send the user to the licence error pages
        site.Get("/")
        Assert.Equal("/error/webservernotregistered.aspx", site.Url.AbsolutePath)
        site.Get("/defaultshell.aspx")
        Assert.Equal("/error/maxusers.aspx", site.Url.AbsolutePath)
    End Sub

    <Fact>
    Public Sub UserAcceptancePolicy_AcceptanceIsKeptForTheNextSignIn()
        Dim site As Site = SignIn.Administrator()
        ' A newly signed-in administrator starts out not having accepted the policy.
        Assert.Equal("False", SessionValue(site, "UAPAccepted"))
        site.Get("/viewuap.aspx")
        site.Post(Nothing, "AcceptButton")
        Assert.Contains("Accept_Clicked();", site.Html)
        ' A second, separate sign-in reads the acceptance back, so it must have been stored
        ' outside the first session.
        Assert.Equal("True", SessionValue(SignIn.Administrator(), "UAPAccepted"))
    End Sub


    <Fact>
    Public Sub GoogleAuthenticatorSignIn_AUserNameWithoutItsDomainIsRefused()
        Installed.Ensure()
        Dim site As New Site()
        site.Get("/")
        site.Get("/logins/googlead.aspx")
        ' The post goes straight to LogonButton2 with a name that has no domain part.
        site.Post(Form("UserID", "bob", "Password", "Bob-Pass1", "GoogleVerificationCode", "123456"), "LogonButton2")
        Assert.Contains("Login failed - please check AD user name and password", site.Html)
        Assert.Equal("", SessionValue(site, "UserID"))
    End Sub

    <Fact>
    Public Sub EmergencyAccess_WrongPasswordAfterTheSessionEnded_IsAuditedAsAnUnknownUser()
        Installed.Ensure()
        Dim unknown = "SELECT COUNT(*) FROM Auditing WHERE Description LIKE 'Failed Emergency Access Login attempt by an unknown user account.%'"
        For Each page In {"/logins/eaccess.aspx", "/emergency/Default.aspx"}
            Dim opened As New Site()
            opened.Get(page)
            ' the same page posted back by a browser whose session has ended: no session cookie
            Dim ended As New Site() With {.Url = opened.Url, .Html = opened.Html}
            Dim before = CInt(Sql(unknown))
            ended.Post(New Dictionary(Of String, String) From {{"Password", "wrong"}}, "LogonButton")
            Assert.Contains("Status: Incorrect Password", ended.Html)
            ' Each of the two pages must add exactly one unknown-user audit row.
            Assert.Equal(before + 1, CInt(Sql(unknown)))
        Next
    End Sub

End Class
