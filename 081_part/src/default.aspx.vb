Imports Telerik.Web.UI

' The e-mail templates with their enabled state: edit one, or turn it on or off.
Partial Public Class admin_emailtemplates_default
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Lists every e-mail template in RadGrid1 from QueryEmailTemplates_Admin, binding on demand
    ''' through NeedDataSource. During ItemDataBound the row's toggle menu item is given the row's
    ''' EmailTemplateID as its value, so the click handler knows which template to flip. An
    ''' EditRecord command opens edit.aspx with the ID in the query string.
    ''' </summary>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            QuerySessionStatus(Page.Request.Url.AbsolutePath)
        End If
    End Sub

    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        RadGrid1.DataSource = QueryEmailTemplates_Admin()
    End Sub

    Protected Sub RadGrid1_ItemDataBound(ByVal sender As Object, ByVal e As GridItemEventArgs) Handles RadGrid1.ItemDataBound
        If TypeOf e.Item Is GridDataItem Then
            ' The menu item is found by its exact text, so this text, the markup's item text and
            ' the test in RadMenu1_ItemClick must stay identical.
            Dim ToggleItem As RadMenuItem = CType(e.Item.FindControl("RadMenu1"), RadMenu).FindItemByText("Toggle status - Enabled or Disabled")
            ToggleItem.Value = CType(e.Item, GridDataItem).GetDataKeyValue("EmailTemplateID").ToString
            ' On a passive node the toggle stays visible but can't be clicked.
            If Session("PassiveNode") = True Then ToggleItem.Enabled = False
        End If
    End Sub

    Protected Sub RadGrid1_ItemCommand(ByVal source As Object, ByVal e As GridCommandEventArgs) Handles RadGrid1.ItemCommand
        If e.CommandName = "EditRecord" Then Response.Redirect("edit.aspx?EmailTemplateID=" & e.CommandArgument.ToString)
    End Sub

    Protected Sub RadMenu1_ItemClick(ByVal sender As Object, ByVal e As RadMenuEventArgs)
        If e.Item.Text = "Toggle status - Enabled or Disabled" Then
            ' Rebind asks NeedDataSource for fresh rows, so the grid shows the template's new
            ' Enabled value.
            ToggleEmailTemplateStatus(e.Item.Value)
            RadGrid1.Rebind()
        End If
    End Sub

End Class
