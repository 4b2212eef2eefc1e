Imports System.Data.SqlClient
Imports Telerik.Web.UI

Partial Class setup_navigation_default
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

End Class
