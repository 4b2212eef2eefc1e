' Clone Folder (opened from Edit Password Folder): copies the folder, under the name the user gives,
' with the folders and lists beneath it.
Partial Public Class passwords_shared_clonefolder
    Inherits System.Web.UI.Page

    Protected WithEvents SourceFolder As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Folder As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents CloneButton As Global.System.Web.UI.WebControls.LinkButton

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            Dim dt As DataTable = cs_lib.QueryPasswordLists(Request.QueryString("PasswordListID"))
            ' Response.Redirect ends the response, so Rows(0) is read only when a row exists whose
            ' Folder column is True.
            If dt.Rows.Count = 0 OrElse dt.Rows(0)("Folder") = False Then Response.Redirect("/error/recordnotfound.aspx?FunctionCall=Page_Load")
            SourceFolder.Text = dt.Rows(0)("PasswordList").ToString

            ' When PassiveNode is True, the clone is blocked three ways: on the server with
            ' Enabled, on the client with a script that returns false, and in appearance with the
            ' disabled style.
            If Session("PassiveNode") = True Then
                CloneButton.Enabled = False
                CloneButton.Attributes("OnClick") = "return false;"
                CloneButton.CssClass = "LinkButton_Disabled"
            End If
        End If
    End Sub

    Protected Sub CloneButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloneButton.Click
        ' When a validator fails, nothing is cloned and the page stays as it is.
        If Not Page.IsValid Then Exit Sub
        ' CloneFolder returns the new folder's ID, so the user lands on the clone's edit page, not
        ' on the source folder's.
        Dim PasswordListID As Integer = cs_lib.CloneFolder(Request.QueryString("PasswordListID"), Folder.Text)
        Response.Redirect("editfolder.aspx?PasswordListID=" & PasswordListID)
    End Sub

    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CancelButton.Click
        ' Cancel returns to the source folder's edit page.
        Response.Redirect("editfolder.aspx?PasswordListID=" & Request.QueryString("PasswordListID"))
    End Sub

End Class
