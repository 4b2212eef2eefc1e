' Declares a partial ASP.NET page class that requires session state and gives each page instance
' its own empty DataTable.
Imports Telerik.Web.UI

Imports System.DirectoryServices
Imports System.Web.UI.WebControls

Partial Class passwords_Shared_editpassword
	Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Dim BadPasswordsDataTable As New DataTable

    Public Sub New()
    End Sub
End Class
