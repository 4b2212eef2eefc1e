Partial Class admin_securitygroups_testad
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Clicking the return button sends the browser back to this folder's default page.
    ''' </summary>
    Protected Sub ReturnButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReturnButton.Click
        Response.Redirect("default.aspx")
    End Sub

End Class
