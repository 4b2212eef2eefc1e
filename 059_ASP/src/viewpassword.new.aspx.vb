' Page class that keeps one empty DataTable per page instance.
Imports cs_lib
Partial Class passwords_shared_viewpassword
    Inherits System.Web.UI.Page

    Public Sub New()
    End Sub

#Region "Variables"
    ''' <summary>
    ''' Starts with no columns or rows.
    ''' </summary>
    Dim BadPasswordsDataTable As New DataTable
#End Region

End Class
