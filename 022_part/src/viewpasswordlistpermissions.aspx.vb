''' <summary>
''' Where addpermissions.aspx returns after saving: the permissions of the Password List.
''' </summary>
Partial Public Class passwords_shared_viewpasswordlistpermissions
    Inherits System.Web.UI.Page

    Protected WithEvents PermissionsGrid As Global.System.Web.UI.WebControls.GridView

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            If cs_lib.QueryPasswordListAccess(New String() {Request.QueryString("PasswordListID")}).Rows.Count = 0 And Session("NavigatedFromAdministration") <> "True" Then
                Response.Redirect("/error/recordnotfound.aspx")
            End If
            Session("PasswordList") = cs_lib.ReturnPasswordListName(Request.QueryString("PasswordListID"))
            PermissionsGrid.DataSource = cs_lib.QueryPasswordListsACL(Request.QueryString("PasswordListID"))
            PermissionsGrid.DataBind()
        End If
    End Sub

End Class
