' Add New Folder (the passwords navigation tree's action): a folder beneath the selected tree node.
Partial Public Class passwords_shared_addfolder
    Inherits System.Web.UI.Page

    Protected WithEvents Folder As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Description As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PreventDragDrop As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents ManualFolderPermissions As Global.System.Web.UI.WebControls.CheckBox
    ''' <summary>
    ''' On the first load this holds the query string's PasswordListID. As a TextBox it posts back,
    ''' so SaveButton_Click still has the selected node.
    ''' </summary>
    Protected WithEvents HiddenSelectedTreeNode As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            HiddenSelectedTreeNode.Text = Request.QueryString("PasswordListID")
        End If
    End Sub

    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveButton.Click

        ' AddFolder returns the new folder's ID. The three calls below all take that ID, so they
        ' must run after it.
        Dim PasswordListID As Integer = cs_lib.AddFolder(Folder.Text, Description.Text, PreventDragDrop.Checked, ManualFolderPermissions.Checked)

        ' The new folder is recorded in the tree state beneath the node kept in
        ' HiddenSelectedTreeNode.
        cs_lib.UpdateTreeViewState(PasswordListID, HiddenSelectedTreeNode.Text, True)
        cs_lib.SynchronizeFolderAccess(PasswordListID)
        cs_lib.UpdateTreePath(PasswordListID, Folder.Text)

        ' The redirect passes the new ID, not the parent node.
        Response.Redirect("default_getscreenwidth.aspx?PasswordListID=" & PasswordListID)

    End Sub

End Class
