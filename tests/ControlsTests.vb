Imports System.Diagnostics
Imports System.Net
Imports System.Text.RegularExpressions

' The control families the jobs rest on, through the program's pages. Covered elsewhere: grid binding
' (AdminTests.AuditLog_FindsTheAdministratorsEvents, ListsTests.Password_IsDeletedAndRestoredFromTheRecycleBin),
' combo SelectedIndexChanged (ListsTests.PasswordList_IsCreatedFromATemplate), button click
' (AdminTests.EmergencyAccess_DetailsArePrinted).
Public Class ControlsTests

    <Fact>
    Public Sub UsersGrid_PagerShowsTheSecondPage()
        Installed.Ensure()
        ' Twelve users sorted before all others (the grid sorts by first name).
        Sql("DELETE FROM UserAccounts WHERE UserID LIKE 'pager%'; INSERT INTO UserAccounts (UserID, FirstName, Surname) VALUES " &
            String.Join(", ", Enumerable.Range(1, 12).Select(Function(i) "('pager" & i.ToString("00") & "', 'Aaa', 'P" & i.ToString("00") & "')")))
        Dim s = SignIn.Administrator()
        s.Url = New Uri(New Uri(Site.BaseUrl), "/defaultshell.aspx")
        s.Get("/admin/users/default.aspx")
        ' Ten rows a page, through the page's layout combo (another test may have saved "All Records").
        s.PostBack("GridActionsComboBox", "", New Dictionary(Of String, String) From {{"GridActionsComboBox", "3"}})
        Assert.Contains(">pager10<", s.Html)
        Assert.DoesNotContain(">pager11<", s.Html)

        Dim page2 = Regex.Match(WebUtility.HtmlDecode(s.Html), "__doPostBack\('([^']+)','([^']+)'\)"">2</a>")
        s.PostBack(page2.Groups(1).Value, page2.Groups(2).Value)
        Assert.Contains(">pager11<", s.Html)
        Assert.Contains(">pager12<", s.Html)
        For i = 1 To 10
            Assert.DoesNotContain(">pager" & i.ToString("00") & "<", s.Html)
        Next
        Sql("DELETE FROM UserAccounts WHERE UserID LIKE 'pager%'")
    End Sub

    ' A choice posts the page back and shows as selected, so the Save postback sends it again.
    <Fact>
    Public Sub Combo_ChoiceIsKeptAcrossItsPostbackAndSaved()
        Dim s = SignIn.Administrator()
        Dim name = "Encoded " & Guid.NewGuid().ToString("N").Substring(0, 6)
        s.Get("/passwords/shared/addpasswordlist.aspx?private=False&NavFrom=")
        Dim list = Regex.Match(s.Html, "<select[^>]*name=""CodePage"".*?</select>", RegexOptions.Singleline).Value
        Dim choice = Regex.Match(list, "<option value=""(\d+)"">\s*Unicode \(UTF-8\)\s*<").Groups(1).Value
        s.PostBack("CodePage", "", New Dictionary(Of String, String) From {{"CodePage", choice}})
        Assert.Matches("<option value=""" & choice & """ selected=""selected"">\s*Unicode \(UTF-8\)", s.Html)
        s.PostBack("SaveButton", "", New Dictionary(Of String, String) From {{"PasswordList", name}, {"Description", "UTF-8 list"}, {"HiddenSelectedTreeNode", "0"}})
        Assert.Equal("utf-8", Sql("SELECT CodePage FROM PasswordLists WHERE PasswordList = '" & name & "'"))
    End Sub

End Class
