' The application class: Global.asax in the web root inherits GlobalApplication. ASP.NET names the class it
' builds from Global.asax "ASP.global_asax", the type the generated page classes reference; that name is
' declared here too, so App compiles (Mono won't let Global.asax inherit a class of its own name).
Public Class GlobalApplication
    Inherits System.Web.HttpApplication

    Sub Application_Start(ByVal sender As Object, ByVal e As EventArgs)
        Application("ActiveUsers") = New List(Of String)
        Application("LastActiveSessionTime") = New List(Of String)
        Application("UpgradeInProgress") = False
    End Sub

    ' Mono's Request.Browser drops the adapters that App_Browsers names, so each request is given the TextBox's here.
    Sub Application_BeginRequest(ByVal sender As Object, ByVal e As EventArgs)
        Request.Browser.Adapters(GetType(TextBox)) = GetType(TextBoxAdapter)
        ' A password's permalink (SiteURL/pid=N, emailpasswordlink.aspx) opens the password's page, which checks the session and access itself.
        Dim Permalink As Match = Regex.Match(Request.Path, "^/pid=(\d+)$")
        If Permalink.Success Then
            Dim List As DataTable = cs_lib.QueryCoreSql("SELECT PasswordListID FROM [Passwords] WHERE PasswordID = ?", Permalink.Groups(1).Value)
            Response.Redirect("/passwords/shared/viewpassword.aspx?PasswordListID=" & If(List.Rows.Count > 0, List.Rows(0)(0), 0) & "&PasswordID=" & Permalink.Groups(1).Value)
        End If
    End Sub
End Class

Namespace ASP
    Public Class global_asax
        Inherits GlobalApplication
    End Class
End Namespace
