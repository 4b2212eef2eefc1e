' Stand-in glue: web.config's <tagMapping> puts this class in place of asp:SqlDataSource, and the code's
' "New SqlDataSource()" binds to it (a class of App's own namespace comes before an imported one), so the
' given SQL (ProviderName System.Data.SqlClient) reaches MariaDB through MySqlConnector.
' T-SQL joins strings with "+"; next to a string literal it becomes MariaDB's "||" (sql_mode MSSQL).
Public Class SqlDataSource
    Inherits System.Web.UI.WebControls.SqlDataSource

    Protected Overrides Sub OnInit(ByVal e As EventArgs)
        MyBase.OnInit(e)
        AddHandler Selecting, Sub(sender, args) args.Command.CommandText = Regex.Replace(args.Command.CommandText, "\+(?=\s*')|(?<='\s*)\+", "||")
    End Sub

    Protected Overrides Function GetDbProviderFactory() As System.Data.Common.DbProviderFactory
        Return MySqlConnector.MySqlConnectorFactory.Instance
    End Function
End Class
