Imports System.Diagnostics
Imports System.Net
Imports System.Text.RegularExpressions

' Preferences, the ScramblePad PIN, the help pages, the build upgrade and the upgrade wizard.
Public Class PreferencesTests

    ' The value of the checked radio button of a list (the last one marked, as a browser shows it).
    Private Shared Function Checked(ByVal s As Site, ByVal name As String) As String
        Return Regex.Matches(s.Html, "<input[^>]*name=""" & name & """[^>]*value=""([^""]*)""[^>]*checked").Cast(Of Match)().Last().Groups(1).Value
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

    ' Forms-based sessions (all of them here: no Windows logon) skip the PIN checks; the generator button
    ' still gives a PIN of the system's minimum length, and Save keeps it for the next sign-in.
    <Fact>
    Public Sub ScramblePadPin_IsGeneratedAtTheMinimumLength_SavedAndKept()
        SignIn.CreateFormsUser("pinuser", "Pin-Pass1")
        Dim minimum = Sql("SELECT ScramblePadMinPinLength FROM SystemSettings")
        Sql("UPDATE SystemSettings SET ScramblePadMinPinLength = 6; UPDATE UserAccounts SET ScramblePadPin = '' WHERE UserID = 'pinuser'")
        Try
            Dim s = SignIn.AsUser("pinuser", "Pin-Pass1")
            s.Get("/preferences/")
            s.Post(New Dictionary(Of String, String) From {{"GeneratePinButton.x", "1"}, {"GeneratePinButton.y", "1"}})
            Dim shown = Function(site As Site) Regex.Match(Regex.Match(site.Html, "<input[^>]*name=""ScramblePadPin""[^>]*>").Value, "value=""([^""]*)""").Groups(1).Value
            Dim pin = shown(s)
            Assert.Matches("^[0-9]{6}$", pin)
            s.PostBack("SaveButton")
            Assert.Equal(pin, Sql("SELECT ScramblePadPin FROM UserAccounts WHERE UserID = 'pinuser'"))

            Dim again = SignIn.AsUser("pinuser", "Pin-Pass1")
            again.Get("/preferences/")
            Assert.Equal(pin, shown(again))
        Finally
            Sql("UPDATE SystemSettings SET ScramblePadMinPinLength = " & minimum)
        End Try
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

    ' The program's start sends a session to the build update while the database is of an older build; the
    ' page shows whole (its write test of web.config holds Mono's reload) with the build it brings it to.
    <Fact>
    Public Sub Start_SendsAnOlderDatabaseToTheBuildUpdate()
        Installed.Ensure()
        Sql("UPDATE SystemSettings SET Version = '5.5', BuildNo = '5590'")
        Try
            Dim s As New Site()
            s.Get("/")
            Assert.Equal("/setup/buildupdate.aspx", s.Url.AbsolutePath)
            Assert.Matches("Version 5.5 \(Build 5590\)[\s\S]*Version 5.6 \(Build 5606\)", s.Html)
        Finally
            Sql("UPDATE SystemSettings SET Version = '5.6', BuildNo = '5606'")
        End Try
    End Sub

    ' The upgrade wizard's database step: Start Upgrade posts the hidden UpgradeButton, whose handler upgrades
    ' one build a post and calls NextUpgradeStep() for the next, UpgradeComplete() after the last; the
    ' progress box's "<compilation …>" line goes back with each post.
    <Fact>
    Public Sub UpgradeStep2_StartUpgradeRunsEveryBuildToTheEnd()
        Dim s = SignIn.Administrator()
        s.Get("/upgrades/step2.aspx")
        Assert.Contains("if (UpgradeValid == 'OK') { NextUpgradeStep(); return; }", s.Html)
        Assert.Contains("function NextUpgradeStep() { __doPostBack('UpgradeButton', ''); }", s.Html)
        Assert.Contains("function UpgradeComplete()", s.Html)
        Dim box = "- Setting web.config file <compilation tempDirectory=""C:\TEMP"" batch=""false"" debug=""false""> entry."
        Try
            For i = 1 To 60
                s.PostBack("UpgradeButton", "", Form("UpgradeProgress", box))
                If Not Regex.IsMatch(s.Html, "CDATA\[\s*NextUpgradeStep\(\);") Then Exit For
            Next
            Assert.Matches("CDATA\[\s*UpgradeComplete\(\);", s.Html)
            Assert.Equal("6.0" & vbTab & "6080", Sql("SELECT Version, BuildNo FROM SystemSettings"))
        Finally
            Sql("UPDATE SystemSettings SET Version = '5.6', BuildNo = '5606'")
        End Try
    End Sub

    ' The upgrade wizard's database step: its tab strip's SelectedIndex 1 names no tab or view, and goes back
    ' with each post; the progress view stays shown after the first (it was hidden).
    <Fact>
    Public Sub UpgradeStep2_ProgressStaysShownAfterAPost()
        Dim s = SignIn.Administrator()
        s.Get("/upgrades/step2.aspx")
        Try
            s.PostBack("UpgradeButton")
            Assert.Equal("5617", Sql("SELECT BuildNo FROM SystemSettings"))
            Assert.Matches("id=""UpgradePage""(?![^>]*display:\s*none)", s.Html)
        Finally
            Sql("UPDATE SystemSettings SET Version = '5.6', BuildNo = '5606'")
        End Try
    End Sub

    ' The upgrade wizard's first step: Mono's exception text ("<unknown assembly>") that a failed step writes
    ' in its boxes goes back with the next postback (it was refused by request validation).
    <Fact>
    Public Sub UpgradeStep1_PostsBackWithTheErrorTextInItsBoxes()
        Dim s = SignIn.Administrator()
        s.Get("/upgrades/step1.aspx")
        s.PostBack("StopWindowsServiceButton", "", Form("BackupUsername", "EXAMPLE\Administrator", "BackupPassword", "Admin-Pass1"))
        Dim shown = WebUtility.HtmlDecode(Regex.Match(s.Html, "value=""([^""]*)"" name=""UpgradeValid""").Groups(1).Value)
        Assert.Contains("<unknown assembly>", shown)
        ' UpgradeError() has copied it into the progress box
        s.PostBack("StopWindowsServiceButton", "", Form("UpgradeProgress", shown, "UpgradeValid", shown))
        Assert.Contains("UpgradeError();", s.Html)
    End Sub
End Class
