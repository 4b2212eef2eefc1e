Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Data.SqlClient

Partial Public Class passwords_shared_importsuccess
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Goes back to the password list view, carrying over the PasswordListID taken from the
    ''' incoming query string.
    ''' </summary>
    Protected Sub ContinueButton_Click(sender As Object, e As EventArgs) Handles ContinueButton.Click
        Response.Redirect("viewpasswords.aspx?passwordlistid=" & Request.QueryString("PasswordListID"))
    End Sub
End Class
