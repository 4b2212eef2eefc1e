<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="Default.aspx.vb" Inherits="admin_sharedpasswords_default" %>
<script runat="server">
    ' Each menu item carries "ID¿Name" of its row for RadMenu1_ItemClick.
    Protected Sub RadGrid1_SetMenuValues(ByVal sender As Object, ByVal e As Telerik.Web.UI.GridItemEventArgs)
        If TypeOf e.Item Is Telerik.Web.UI.GridDataItem Then
            Dim keys = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)
            For Each item As Telerik.Web.UI.RadMenuItem In CType(e.Item.FindControl("RadMenu1"), Telerik.Web.UI.RadMenu).Items(0).Items
                item.Value = keys("PasswordListID") & "¿" & keys("PasswordList")
            Next
        End If
    End Sub
</script>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
</head>
<body>
<form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" Skin="Windows7" AutoTooltipify="true" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/sharedlistreporting.gif" ImageAlign="TextTop" /> Password Lists</div>
        <telerik:RadGrid ID="RadGrid1" runat="server" OnItemDataBound="RadGrid1_SetMenuValues" Skin="Windows7" AutoGenerateColumns="False" AllowPaging="True" AllowSorting="True" AllowFilteringByColumn="True" EnableLinqExpressions="False" PageSize="10">
            <GroupingSettings CaseSensitive="False" />
            <MasterTableView DataKeyNames="PasswordListID,PasswordList">
                <Columns>
                    <telerik:GridTemplateColumn UniqueName="ActionsColumn" HeaderText="Actions" AllowFiltering="False">
                        <ItemTemplate>
                            <telerik:RadMenu ID="RadMenu1" runat="server" EnableEmbeddedSkins="False" Skin="Action" ClickToOpen="True" OnItemClick="RadMenu1_ItemClick">
                                <Items>
                                    <telerik:RadMenuItem ImageUrl="~/images/action2.png" PostBack="False">
                                        <Items>
                                            <telerik:RadMenuItem Text="Edit Password List Details" />
                                            <telerik:RadMenuItem Text="Bulk Permissions for Individual Passwords" />
                                        </Items>
                                    </telerik:RadMenuItem>
                                </Items>
                            </telerik:RadMenu>
                        </ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridTemplateColumn UniqueName="PasswordList" DataField="PasswordList" SortExpression="PasswordList" HeaderText="Password List" AutoPostBackOnFilter="True">
                        <ItemTemplate><asp:LinkButton ID="ViewButton" runat="server" CommandName="ViewPasswords" CommandArgument='<%# Eval("PasswordListID") & "¿" & Eval("PasswordList") %>'><%# HttpUtility.HtmlEncode(Eval("PasswordList")) %></asp:LinkButton></ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridBoundColumn UniqueName="Description" DataField="Description" SortExpression="Description" HeaderText="Description" AutoPostBackOnFilter="True" />
                    <telerik:GridBoundColumn UniqueName="TreePath" DataField="TreePath" SortExpression="TreePath" HeaderText="Tree Path" AutoPostBackOnFilter="True" />
                </Columns>
            </MasterTableView>
        </telerik:RadGrid>
        <div style="margin-top: 8px;">
            <div id="Add_Div" runat="server" style="display:inline;"><asp:LinkButton ID="AddPasswordListButton" runat="server" CssClass="stLink" CausesValidation="False">Add Password List</asp:LinkButton> |</div>
            <asp:LinkButton ID="BulkPermissionsButton" runat="server" CssClass="stLink" CausesValidation="False">Bulk Permissions</asp:LinkButton> |
            <asp:LinkButton ID="HelpButton" runat="server" CssClass="stLink" CausesValidation="False" OnClientClick="top.openMyRadWindow('/help/admin/passwords/default.aspx', '850', '510'); return false;">Help</asp:LinkButton> |
            <div id="GridActions" runat="server" style="display:inline;">
                <telerik:RadComboBox ID="GridActionsComboBox" runat="server" Skin="Windows7" Width="150px" AutoPostBack="True">
                    <Items>
                        <telerik:RadComboBoxItem Text="Grid Layout Actions..." />
                        <telerik:RadComboBoxItem Text="" IsSeparator="True" />
                        <telerik:RadComboBoxItem Text="Save Grid Layout" Value="Save" />
                        <telerik:RadComboBoxItem Text="Reset to 10 Records" Value="10" />
                        <telerik:RadComboBoxItem Text="Reset to 15 Records" Value="15" />
                        <telerik:RadComboBoxItem Text="Reset to 20 Records" Value="20" />
                        <telerik:RadComboBoxItem Text="Reset to All Records" Value="0" />
                    </Items>
                </telerik:RadComboBox>
            </div>
        </div>
    </telerik:RadAjaxPanel>
    <div id="PopUpMessage" runat="server" class="popupmessage"></div>
</form>
</body>
</html>
