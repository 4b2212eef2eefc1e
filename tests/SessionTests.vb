Imports System.Text.RegularExpressions

Public Class SessionTests

    ' A session value as the session debug page lists it ("" when absent).
    Private Shared Function SessionValue(ByVal site As Site, ByVal key As String) As String
        site.Get("/error/sdebug.aspx")
        Dim m As Match = Regex.Match(site.Html, "(?<![A-Za-z_])" & key & "=([^<]*)<br")
        Return If(m.Success, Net.WebUtility.HtmlDecode(m.Groups(1).Value), "")
    End Function

    <Fact>
    Public Sub FormsSignIn_RightPasswordSignsTheAdministratorIn()
        Dim site As Site = SignIn.AsAdministrator()
        Assert.Equal(Installed.AdminUserID, SessionValue(site, "UserID"))
        Assert.Equal("True", SessionValue(site, "Authenticated"))
        Assert.Equal("True", SessionValue(site, "Role_SystemSettings"))
    End Sub

    <Fact>
    Public Sub FormsSignIn_WrongPasswordIsRefusedAndCounted()
        Installed.Ensure()
        Dim site As Site = SignIn.AsUser(Installed.AdminUserID, "not the password")
        Assert.Contains("Incorrect UserID or Password", site.Html)
        site.Post(New Dictionary(Of String, String) From {{"UserID", Installed.AdminUserID}, {"Password", "nor this"}}, "LogonButton")
        Assert.Equal("2", SessionValue(site, "LoginFailureCount"))
        Assert.Equal("", SessionValue(site, "UserID"))
        site.Get("/navshell.aspx")
        Assert.Equal("/passwords/auth/forms_auth.aspx", site.Url.AbsolutePath)
    End Sub

    <Fact>
    Public Sub EmergencyAccess_SignsInAsTheEmergencyAccountWithTheAdministrationTabOnly()
        Installed.Ensure()
        Dim site As New Site()
        site.Get("/logins/eaccess.aspx")
        site.Post(New Dictionary(Of String, String) From {{"Password", "wrong"}}, "LogonButton")
        Assert.Contains("Status: Incorrect Password", site.Html)
        site.Post(New Dictionary(Of String, String) From {{"Password", Installed.EmergencyAccessPassword}}, "LogonButton")
        site.Get("/navshell.aspx")
        Assert.Matches(">\s*Administration</a>", site.Html)
        Assert.DoesNotMatch(">\s*Passwords</a>", site.Html)
        Assert.EndsWith("\EmergencyAccess", SessionValue(site, "UserID"))
    End Sub

    <Fact>
    Public Sub SignOut_TheLoggedOutPageEndsTheSession()
        Dim site As Site = SignIn.AsAdministrator()
        site.Get("/loggedout.aspx")
        Assert.Contains("/loggedoutpopup.aspx", site.Html)
        site.Get("/loggedoutpopup.aspx")
        Assert.Contains("Log Back In", site.Html)
        site.Get("/navigation/passwords.aspx")
        Assert.Equal("/passwords/auth/forms_auth.aspx", site.Url.AbsolutePath)
    End Sub

    <Fact>
    Public Sub Shell_ShowsTheNavigationOfTheSignedInUser_BehindTheLicenceChecks()
        Dim site As Site = SignIn.AsAdministrator()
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
        Dim site As Site = SignIn.AsAdministrator()
        Assert.Equal("False", SessionValue(site, "UAPAccepted"))
        site.Get("/viewuap.aspx")
        site.Post(Nothing, "AcceptButton")
        Assert.Contains("Accept_Clicked();", site.Html)
        Assert.Equal("True", SessionValue(SignIn.AsAdministrator(), "UAPAccepted"))
    End Sub

End Class
