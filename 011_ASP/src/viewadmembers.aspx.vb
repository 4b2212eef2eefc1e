Imports Telerik.Web.UI

' Members of an Active Directory security group: read only, as AD manages the membership.
Partial Public Class admin_securitygroups_viewadmembers
    Inherits System.Web.UI.Page

    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadToolTipManager1 As Global.Telerik.Web.UI.RadToolTipManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents SecurityGroupLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid
    Protected WithEvents ReturnButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents GridActionsComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GridActions As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents popupmessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            QuerySessionStatus(Page.Request.Url.AbsolutePath)
            ' Page size and paging are restored from settings saved under ViewMembers for the
            ' session's screen resolution.
            LoadGridSettings("ViewMembers", Session("ScreenResolution"), RadGrid1)
            SecurityGroupLabel.Text = Request.QueryString("SecurityGroupName")
            ' On a passive node the grid actions list is disabled, so the layout cannot be changed
            ' from here.
            If Session("PassiveNode") = True Then GridActionsComboBox.Enabled = False
        End If
    End Sub

    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        ' Members are queried afresh on every rebind, using the SecurityGroupID from the query
        ' string.
        RadGrid1.DataSource = QuerySecurityGroupMembership(Request.QueryString("SecurityGroupID"))
    End Sub

    Protected Sub GridActionsComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox.SelectedIndexChanged
        ' Holds the chosen value as a string despite its name: 0, Save or a row count.
        Dim intNumberOfRows As String = GridActionsComboBox.SelectedValue
        ' 0 means all rows: paging is turned off.
        If intNumberOfRows = "0" Then
            RadGrid1.AllowPaging = False
        ElseIf intNumberOfRows = "Save" Then
            ' Save leaves the grid unchanged and records the current page size as the row count.
            intNumberOfRows = RadGrid1.PageSize
        Else
            RadGrid1.AllowPaging = True
            ' A count such as 25 turns paging on with 25 rows a page.
            RadGrid1.PageSize = CInt(intNumberOfRows)
        End If
        ' Saved after the grid is adjusted, so the stored settings match what is now shown.
        SaveGridSettings("ViewMembers", Session("ScreenResolution"), RadGrid1, intNumberOfRows)
        ' Back to the first page, since the old page index may lie past the end under the new
        ' size.
        RadGrid1.CurrentPageIndex = 0
        RadGrid1.Rebind()
        ' Reset to the prompt item so choosing the same action again still raises
        ' SelectedIndexChanged.
        GridActionsComboBox.SelectedValue = "Grid Layout Actions..."
    End Sub

    Protected Sub ReturnButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReturnButton.Click
        Response.Redirect("default.aspx")
    End Sub

End Class
