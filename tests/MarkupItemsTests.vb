Imports System.Text.RegularExpressions

' List controls whose static items the generated page classes give: the markup carries them, so the page posts a value.
Public Class MarkupItemsTests

    Private Shared Function Chosen(ByVal s As Site, ByVal selectName As String) As String
        Dim list = Regex.Match(s.Html, "<select[^>]*name=""" & selectName & """[^>]*>(.*?)</select>", RegexOptions.Singleline).Groups(1).Value
        Return Regex.Match(list, "<option[^>]*selected[^>]*>\s*([^<]*?)\s*<").Groups(1).Value
    End Function

    <Fact>
    Public Sub SystemSettings_ListAdminAccessLinkedDeletesAndBadPasswordRatingAreSavedAndShownAgain()
        Dim s = SignIn.Administrator()
        s.Url = New Uri(New Uri(Site.BaseUrl), "/defaultshell.aspx")
        s.Get("/admin/systemsettings/Default.aspx")
        ' a combo box posts its item's index (the separator counts): Security Administrators, Strong
        s.PostBack("SaveButton", "", Form("AutoListAdminAccess", "4", "SyncLinkedPasswordDeleteStatus", "True", "BadPasswordStrengthIndicator", "4"))
        Assert.Equal("SA" & vbTab & "1" & vbTab & "3", Sql("SELECT AutoListAdminAccess, SyncLinkedPasswordDeleteStatus, BadPasswordStrengthIndicator FROM SystemSettings"))
        s.Get("/admin/systemsettings/Default.aspx")
        Assert.Equal("Security Administrators", Chosen(s, "AutoListAdminAccess"))
        Assert.Equal("Strong", Chosen(s, "BadPasswordStrengthIndicator"))
        Sql("UPDATE SystemSettings SET AutoListAdminAccess = '0', SyncLinkedPasswordDeleteStatus = 0, BadPasswordStrengthIndicator = 0")
    End Sub

End Class
