Imports Telerik.Web.UI

' The custom images (account types with their image in ~/images/lookupimages/): add, edit, delete.
Partial Public Class admin_customimages_default
    Inherits System.Web.UI.Page

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid
    Protected WithEvents AddButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            QuerySessionStatus(Page.Request.Url.AbsolutePath)
            ' This is a late-bound check: when PassiveNode is True the add button is disabled and
            ' its click is cancelled in the browser, while an unset key leaves it enabled.
            If Session("PassiveNode") = True Then
                AddButton.Enabled = False
                AddButton.Attributes("OnClick") = "return false;"
                AddButton.CssClass = "LinkButton_Disabled"
            End If
        End If
    End Sub

    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        ' The grid asks for data whenever it binds, including after the Rebind in
        ' RadMenu1_ItemClick, so QueryAccountTypes is called again each time.
        RadGrid1.DataSource = QueryAccountTypes("")
    End Sub

    Protected Sub RadGrid1_ItemDataBound(ByVal sender As Object, ByVal e As GridItemEventArgs) Handles RadGrid1.ItemDataBound
        ' Only data rows are handled here; other item types such as the header are skipped.
        If TypeOf e.Item Is GridDataItem Then
            ' FindItemByText returns Nothing when the menu has no item with the exact text
            ' "Delete", and the next line would then throw.
            Dim DeleteItem As RadMenuItem = CType(e.Item.FindControl("RadMenu1"), RadMenu).FindItemByText("Delete")
            ' The row's key is copied into the menu item so that RadMenu1_ItemClick knows which
            ' row to delete; AccountTypeID must be one of the grid's data key names.
            DeleteItem.Value = CType(e.Item, GridDataItem).GetDataKeyValue("AccountTypeID").ToString
            If Session("PassiveNode") = True Then DeleteItem.Enabled = False
        End If
    End Sub

    Protected Sub RadGrid1_ItemCommand(ByVal source As Object, ByVal e As GridCommandEventArgs) Handles RadGrid1.ItemCommand
        ' Any other command name is ignored here, and the edit command's argument is passed on as
        ' AccountTypeID.
        If e.CommandName = "EditRecord" Then Response.Redirect("edit.aspx?AccountTypeID=" & e.CommandArgument.ToString)
    End Sub

    ' Value: AccountTypeID. The image file stays in its folder: another image may use it.
    Protected Sub RadMenu1_ItemClick(ByVal sender As Object, ByVal e As RadMenuEventArgs)
        If e.Item.Text = "Delete" Then
            Dim conn As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            conn.Open()
            Dim comm As New OleDb.OleDbCommand("DELETE FROM [AccountTypes] WHERE (AccountTypeID = ?)", conn)
            ' Val reads the leading number of the stored value; for example, "42" gives 42, and
            ' text with no leading digits gives 0.
            comm.Parameters.AddWithValue("AccountTypeID", Val(e.Item.Value))
            comm.ExecuteNonQuery()
            comm.Dispose()
            conn.Dispose()
            ' Rebind raises NeedDataSource again, so the deleted row disappears from the grid.
            RadGrid1.Rebind()
        End If
    End Sub

    Protected Sub AddButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddButton.Click
        Response.Redirect("add.aspx")
    End Sub

End Class
