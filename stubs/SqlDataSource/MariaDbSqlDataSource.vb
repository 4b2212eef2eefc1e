' Stand-in glue: web.config's <tagMapping> puts this class in place of asp:SqlDataSource, so the
' markup's given SQL (ProviderName System.Data.SqlClient) reaches MariaDB through MySqlConnector.
Public Class MariaDbSqlDataSource
    Inherits System.Web.UI.WebControls.SqlDataSource

    Protected Overrides Function GetDbProviderFactory() As System.Data.Common.DbProviderFactory
        Return MySqlConnector.MySqlConnectorFactory.Instance
    End Function
End Class
