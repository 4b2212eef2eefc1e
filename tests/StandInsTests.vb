Imports System.Net
Imports System.Text.RegularExpressions

' Faults of the stand-ins and the web root found by use, each through the page that showed it.
Public Class StandInsTests

    ' The administrator on a page opened from the program's shell, as the pages check.
    Private Shared Function Admin(ByVal path As String) As Site
        Dim s = SignIn.Administrator()
        s.Url = New Uri(New Uri(Site.BaseUrl), "/defaultshell.aspx")
        s.Get(path)
        Return s
    End Function

    ' A tab shows its view in the browser (no postback, which emptied the password boxes), and the
    ' tab selected there is kept across the next postback.
    <Fact>
    Public Sub Tabs_SwitchInTheBrowserAndTheSelectedTabIsPosted()
        Dim s = Admin("/admin/systemsettings/Default.aspx")
        Assert.DoesNotContain("__doPostBack(&#39;RadTabStrip1", s.Html)
        s.PostBack("", "", Form("RadTabStrip1", "3"))
        Assert.Matches("id=""MiscellaneousPage"" style=""display:none;", s.Html)
        Assert.Matches("id=""EmailOptionsPage""(?! style=""display:none)", s.Html)
    End Sub

    ' The button's text tells the finished upgrade from one not begun: its click now opens the program.
    <Fact>
    Public Sub BuildUpdate_ButtonAfterTheUpgradeOpensTheProgram()
        Installed.Ensure()
        Dim s As New Site()
        s.Get("/setup/buildupdate.aspx")
        s.PostBack("BeginUpgradeButton")
        s.PostBack("Timer1")
        Assert.Contains("Start Passwordstate", s.Html)
        s.PostBack("BeginUpgradeButton")
        Assert.NotEqual("/setup/buildupdate.aspx", s.Url.AbsolutePath.ToLower())
    End Sub

    ' A second search on the passwords home page shows its own results, not the first search's.
    <Fact>
    Public Sub PasswordsHome_SecondSearchShowsItsOwnResults()
        Dim id = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim listID = NewList("Search " & id)
        Dim s = Admin("/passwords/shared/viewpasswords.aspx?PasswordListID=" & listID)
        PasswordsTests.AddPassword(s, listID, "Alpha" & id, "Tr0ub4dor&3xyz")
        PasswordsTests.AddPassword(s, listID, "Beta" & id, "C0rrect-Horse-9")
        s = Admin("/passwords/shared/default.aspx?screenwidth=1200")
        s.PostBack("RadComboBox1", "", Form("RadComboBox1", "Alpha" & id))
        Assert.Contains(">Alpha" & id & "</a>", s.Html)
        s.PostBack("RadComboBox1", "", Form("RadComboBox1", "Beta" & id))
        Assert.Contains(">Beta" & id & "</a>", s.Html)
        Assert.DoesNotContain(">Alpha" & id & "</a>", s.Html)
    End Sub

    ' The upgrade page's licence check reads the licences through a SqlDataSource made in code: with no
    ' client access licences recorded it ends on record-not-found (it threw SQL Server's connection error).
    ' With them, it asks sp_helpuser for the login's role and shows the upgrade page.
    <Fact>
    Public Sub UpgradePage_ReadsTheLicencesThroughASqlDataSourceMadeInCode()
        Dim s = SignIn.Administrator()
        s.Get("/upgrades/step2.aspx")
        Assert.Equal("/upgrades/step2.aspx", s.Url.AbsolutePath)
        Sql("UPDATE Licenses SET LicenseType = 'Client Access Licenses (test)' WHERE LicenseType = 'Client Access Licenses'")
        Try
            s.Get("/upgrades/step2.aspx")
        Finally
            Sql("UPDATE Licenses SET LicenseType = 'Client Access Licenses' WHERE LicenseType = 'Client Access Licenses (test)'")
        End Try
        Assert.Equal("/error/recordnotfound.aspx?FunctionCall=CheckValidAnnualSupportLicense_Client_Access_Licenses", s.Url.PathAndQuery)
    End Sub

    ' Mono's stack traces are long and hold "<...>": the error page still opens with one in its query string.
    <Fact>
    Public Sub ErrorPage_OpensWithAStackTraceInItsQueryString()
        Dim s As New Site()
        Dim trace = String.Concat(Enumerable.Repeat("  at Page.<Load>b__0 () [0x0001b] in <09aa8fdc740547d4a0b40680f9f761c6>:0" & vbLf, 30))
        s.Get("/error/customerror.aspx?ErrorCode=Boom&stacktrace=" & WebUtility.UrlEncode(trace))
        Assert.Contains("An error occurred: Boom", s.Html)
    End Sub

    ' A logo chosen on the Custom Logo tab is saved in images/logos on the next postback (here the tab's
    ' own button, which has no server handler) and served from there.
    <Fact>
    Public Sub CustomLogo_IsSavedInTheLogosFolder()
        Dim name = "logo-" & Guid.NewGuid().ToString("N").Substring(0, 6) & ".png"
        Dim s = Admin("/admin/systemsettings/Default.aspx")
        ListsTests.PostFile(s, "AsyncUpload1", name, "not really a png", "RestoreLogoButton")
        Assert.Equal("not really a png", s.Get("/images/logos/" & name))
    End Sub

End Class
