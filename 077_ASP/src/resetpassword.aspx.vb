Imports System.Data.SqlClient
Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Web.UI.WebControls


Partial Class preferences_resetpassword

    Inherits MyBasePage

End Class
