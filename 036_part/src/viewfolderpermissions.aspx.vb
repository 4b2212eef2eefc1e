Imports Telerik.Web.UI

''' <summary>
''' A folder's permissions (its PasswordListsACL rows), opened from editfolder.aspx's "View
''' Permissions", as viewpasswordlistpermissions.aspx shows a list's.
''' </summary>
Partial Public Class passwords_shared_viewfolderpermissions
    Inherits System.Web.UI.Page

    Protected WithEvents ReturnButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            ' These checks run only on the first load. Any access row passes, because the
            ' Permissions value is not tested. NavigatedFromAdministration skips the check
            ' entirely.
            If cs_lib.QueryPasswordListAccess(New String() {Request.QueryString("PasswordListID")}).Rows.Count = 0 And Session("NavigatedFromAdministration") <> "True" Then
                Response.Redirect("/error/recordnotfound.aspx")
            End If
            ' The list name is kept in session for this folder.
            Session("PasswordList") = cs_lib.ReturnPasswordListName(Request.QueryString("PasswordListID"))
        End If
    End Sub

    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        ' The grid only displays these rows. This page has no delete handler, so nothing is
        ' removed here.
        RadGrid1.DataSource = cs_lib.QueryPasswordListsACL(Request.QueryString("PasswordListID"))
    End Sub

    Protected Sub ReturnButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReturnButton.Click
        ' Return always goes back to the same folder's edit page.
        Response.Redirect("editfolder.aspx?PasswordListID=" & Request.QueryString("PasswordListID"))
    End Sub

End Class
