Imports System.Text.RegularExpressions

''' <summary>Signs in through the forms sign-in page, where the program sends every session that has not signed in.</summary>
Public Module SignIn

    ''' <summary>A browser signed in as the setup's first administrator.</summary>
    Public Function AsAdministrator() As Site
        Installed.Ensure()
        Return AsUser(Installed.AdminUserID, Installed.AdminPassword)
    End Function

    Public Function AsUser(ByVal UserID As String, ByVal Password As String) As Site
        Dim site As New Site()
        site.Get("/")
        site.Post(New Dictionary(Of String, String) From {{"UserID", UserID}, {"Password", Password}}, "LogonButton")
        Return site
    End Function

    ''' <summary>Adds a forms user through Administration's Add User page, as the administrator.</summary>
    Public Sub CreateFormsUser(ByVal UserID As String, ByVal Password As String, Optional ByVal FirstName As String = "Test", Optional ByVal Surname As String = "User")
        Dim admin As Site = AsAdministrator()
        admin.Get("/admin/users/add.aspx")
        Dim fields As New Dictionary(Of String, String) From {{"UserID", UserID}, {"FirstName", FirstName}, {"Surname", Surname}, {"EmailAddress", UserID & "@example.test"}, {"Password", Password}}
        Dim values As New Dictionary(Of String, String)
        For Each field In fields
            values(FieldName(admin, field.Key)) = field.Value
        Next
        Dim save As Match = Regex.Match(admin.Html, "__doPostBack\(&#39;([^&]*SaveButton)&#39;")
        admin.PostBack(If(save.Success, save.Groups(1).Value, "SaveButton"), "", values)
    End Sub

    ' The posted name of the control with this ID (inside naming containers it ends in "$ID").
    Private Function FieldName(ByVal site As Site, ByVal id As String) As String
        Dim m As Match = Regex.Match(site.Html, "name=""((?:[^""]*\$)?" & id & ")""")
        Return If(m.Success, m.Groups(1).Value, id)
    End Function

End Module
