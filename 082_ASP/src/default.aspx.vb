Imports Telerik.Web.UI

' Security administrators: users or security groups with their roles; a group row expands to its members.
Partial Public Class admin_securityadmins_default
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Lists security administrators in RadGrid1 from QuerySecurityAdmins, with a per-row menu for
    ''' deletion and an EditRecord command that opens edit.aspx. Values travel between the grid and
    ''' the handlers as strings joined with "¿": ItemDataBound puts SecurityAdminID and the display
    ''' name into the Delete item, and the EditRecord argument carries five fields from which the
    ''' edit page's query string is built. The page size chosen in GridActionsComboBox is stored per
    ''' user and screen resolution through SaveGridSettings and applied on the first load by
    ''' LoadGridSettings.
    ''' </summary>
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadToolTipManager1 As Global.Telerik.Web.UI.RadToolTipManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid
    Protected WithEvents SqlDataSource2 As Global.System.Web.UI.WebControls.SqlDataSource
    Protected WithEvents AddButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents HelpButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents GridActionsComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GridActions As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents popupmessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            QuerySessionStatus(Page.Request.Url.AbsolutePath)
            ' LoadGridSettings runs before the grid first binds, so a saved page size, or paging
            ' turned off, applies from the first page shown.
            LoadGridSettings("SecurityAdministrators", Session("ScreenResolution"), RadGrid1)
            If Session("PassiveNode") = True Then
                GridActionsComboBox.Enabled = False
                AddButton.Enabled = False
                AddButton.Attributes("OnClick") = "return false;"
                AddButton.CssClass = "LinkButton_Disabled"
            End If
        End If
    End Sub

    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        RadGrid1.DataSource = QuerySecurityAdmins("", "")
    End Sub

    Protected Sub RadGrid1_ItemDataBound(ByVal sender As Object, ByVal e As GridItemEventArgs) Handles RadGrid1.ItemDataBound
        If TypeOf e.Item Is GridDataItem Then
            Dim RadMenu1 As RadMenu = CType(e.Item.FindControl("RadMenu1"), RadMenu)
            ' The data key values are read through the owner table view at the item's index and
            ' hold SecurityAdminID, UserSecurityGroup and UserID.
            Dim keys = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)
            ' Administrator 12 named "Helpdesk" gives the value "12¿Helpdesk", which
            ' RadMenu1_ItemClick splits again.
            RadMenu1.FindItemByText("Delete").Value = keys("SecurityAdminID").ToString & "¿" & keys("UserSecurityGroup").ToString
            ' Administrators can't remove themselves
            If Session("PassiveNode") = True Or keys("UserID").ToString = Session("UserID") Then RadMenu1.FindItemByText("Delete").Enabled = False
        End If
    End Sub

    ' Argument: SecurityAdminID¿SecurityGroupID¿ADSecurityGroup¿UserID¿UserSecurityGroup
    Protected Sub RadGrid1_ItemCommand(ByVal source As Object, ByVal e As GridCommandEventArgs) Handles RadGrid1.ItemCommand
        If e.CommandName = "EditRecord" Then
            Dim args() As String = e.CommandArgument.ToString.Split("¿"c)
            ' QuerySecurityAdmins returns a NULL SecurityGroupID for user rows, so a non-empty
            ' second field means a group. "7¿3¿0¿¿Admins" gives type SecurityGroup and ID 3, while
            ' "8¿¿0¿u1¿User One (u1)" gives type User and ID u1.
            Dim strType As String = If(args(1) <> "", "SecurityGroup", "User")
            Dim strID As String = If(args(1) <> "", args(1), args(3))
            ' IDs and names are URL-encoded because names and domain UserIDs can hold spaces,
            ' backslashes or ampersands; SecurityAdminID is numeric and goes in as it is.
            Response.Redirect("edit.aspx?SecurityAdminID=" & args(0) & "&UserSGType=" & strType & "&UserSGID=" & Server.UrlEncode(strID) & "&UserOrSecurityGroupName=" & Server.UrlEncode(args(4)) & "&UserID=" & Server.UrlEncode(args(3)))
        End If
    End Sub

    Protected Sub RadMenu1_ItemClick(ByVal sender As Object, ByVal e As RadMenuEventArgs)
        ' The value is split before the text test, so every clicked item needs a string Value;
        ' only Delete acts.
        Dim args() As String = e.Item.Value.ToString.Split("¿"c)
        If e.Item.Text = "Delete" Then
            ' The connection string comes from configuration with an SQLOLEDB provider prefix.
            ' OleDb binds ? placeholders by position, so the parameter name below is only a label.
            Dim conn As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            conn.Open()
            Dim comm As New OleDb.OleDbCommand("DELETE FROM [SecurityAdministrators] WHERE (SecurityAdminID = ?)", conn)
            ' Val reads the first field as a number; a non-numeric field gives 0, which matches no
            ' row.
            comm.Parameters.AddWithValue("SecurityAdminID", Val(args(0)))
            comm.ExecuteNonQuery()
            comm.Dispose()
            conn.Dispose()
            ' The audit text names the administrator by the second field, the display name set in
            ' ItemDataBound.
            AddAuditing("Security Administrator Removed", Session("FirstName") & " " & Session("Surname") & " (" & Session("UserID") & ") removed '" & args(1) & "' as a security administrator.", 0, 0)
            ' Rebind refetches through NeedDataSource so the deleted row disappears.
            RadGrid1.Rebind()
        End If
    End Sub

    ' A user row has no members to expand.
    Protected Sub RadGrid1_PreRender(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadGrid1.PreRender
        For Each insChild As GridNestedViewItem In RadGrid1.MasterTableView.GetItems(GridItemType.NestedView)
            ' ParentItem is the row that owns the nested view. Clearing the controls of its
            ' ExpandColumn cell removes the expand button, and because PreRender follows every
            ' bind, this is repeated after each rebind.
            If CType(insChild.FindControl("Label1"), Label).Text = "" Then insChild.ParentItem("ExpandColumn").Controls.Clear()
        Next
    End Sub

    Protected Sub AddButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddButton.Click
        Response.Redirect("add.aspx")
    End Sub

    Protected Sub GridActionsComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox.SelectedIndexChanged
        Dim strRows As String = GridActionsComboBox.SelectedValue
        ' The combo's values: "0" shows all rows, "Save" stores the current page size, and a
        ' number sets that page size with paging on.
        If strRows = "0" Then
            RadGrid1.AllowPaging = False
        ElseIf strRows = "Save" Then
            ' The Integer PageSize becomes its string form, so a page size of 50 is stored from
            ' "50".
            strRows = RadGrid1.PageSize
        Else
            RadGrid1.AllowPaging = True
            RadGrid1.PageSize = CInt(strRows)
        End If
        ' SaveGridSettings stores CInt(Val(strRows)), so "0" is stored as 0 and turns paging off
        ' on the next first load.
        SaveGridSettings("SecurityAdministrators", Session("ScreenResolution"), RadGrid1, strRows)
        ' Back to the first page, since the old page index may lie beyond the page count under the
        ' new size.
        RadGrid1.CurrentPageIndex = 0
        RadGrid1.Rebind()
        ' Resetting the combo to its prompt lets the same choice raise SelectedIndexChanged again
        ' next time.
        GridActionsComboBox.SelectedValue = "Grid Layout Actions..."
    End Sub

End Class
