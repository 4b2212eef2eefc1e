''' <summary>Signs in through the forms sign-in page, where the program sends every session that has not signed in.</summary>
Public Module SignIn

    ''' <summary>A browser signed in as the setup's first administrator.</summary>
    Public Function Administrator() As Site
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
        Dim admin As Site = Administrator()
        admin.Get("/admin/users/add.aspx")
        admin.PostBack("SaveButton", "", New Dictionary(Of String, String) From {{"UserID", UserID}, {"FirstName", FirstName}, {"Surname", Surname}, {"EmailAddress", UserID & "@example.test"}, {"Password", Password}})
    End Sub

End Module
