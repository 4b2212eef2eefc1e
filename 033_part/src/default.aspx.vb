Imports Telerik.Web.UI

' The user account policies; a policy's name opens it in edit.aspx.
Partial Public Class admin_useraccountpolicies_default
    Inherits System.Web.UI.Page

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' The session status is checked only on the first load, not on grid postbacks.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            QuerySessionStatus(Page.Request.Url.AbsolutePath)
        End If
    End Sub

    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        ' The grid is filled from this query each time NeedDataSource fires, including after
        ' paging or sorting.
        RadGrid1.DataSource = QueryUserAccountPolicies_Admin("")
    End Sub

    Protected Sub RadGrid1_ItemCommand(ByVal source As Object, ByVal e As GridCommandEventArgs) Handles RadGrid1.ItemCommand
        ' Only the "EditRecord" command is handled here. Its CommandArgument becomes edit.aspx's
        ' UserAccountPolicyID, and other commands do nothing in this handler.
        If e.CommandName = "EditRecord" Then Response.Redirect("edit.aspx?UserAccountPolicyID=" & e.CommandArgument.ToString)
    End Sub

End Class
