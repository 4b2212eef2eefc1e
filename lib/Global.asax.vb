' The application class (ASP.global_asax) that the generated page classes reference; Global.asax in the web root inherits it.
Namespace ASP
    Public Class global_asax
        Inherits System.Web.HttpApplication

        Sub Application_Start(ByVal sender As Object, ByVal e As EventArgs)
            Application("ActiveUsers") = New List(Of String)
            Application("LastActiveSessionTime") = New List(Of String)
            Application("UpgradeInProgress") = False
        End Sub
    End Class
End Namespace
