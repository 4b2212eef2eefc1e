<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="default.aspx.vb" Inherits="admin_users_default" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server"></telerik:RadCodeBlock>
</head>
<body>
<form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" Skin="Windows7" AutoTooltipify="true" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/group.png" ImageAlign="TextTop" /> User Accounts</div>
        <telerik:RadGrid ID="RadGrid1" runat="server" Skin="Windows7" AutoGenerateColumns="False" AllowPaging="True" AllowSorting="True" AllowFilteringByColumn="True" ShowStatusBar="True" EnableLinqExpressions="False" PageSize="10">
            <GroupingSettings CaseSensitive="False" />
            <MasterTableView DataKeyNames="UserID,FirstName,Surname,ExpiryDate,ExpiryType">
                <Columns>
                    <telerik:GridTemplateColumn UniqueName="ActionsColumn" HeaderText="Actions" AllowFiltering="False">
                        <ItemTemplate>
                            <telerik:RadMenu ID="RadMenu1" runat="server" EnableEmbeddedSkins="False" Skin="Action" ClickToOpen="True" OnItemClick="RadMenu1_ItemClick">
                                <Items>
                                    <telerik:RadMenuItem ImageUrl="~/images/action2.png" PostBack="False">
                                        <Items>
                                            <telerik:RadMenuItem Text="Toggle status - Enabled or Disabled" ImageUrl="~/images/enabled.gif" />
                                            <telerik:RadMenuItem Text="Set Expiry Date" ImageUrl="~/images/expirydate.png" PostBack="False" />
                                            <telerik:RadMenuItem Text="Reset Any Accepted UAPs For User" ImageUrl="~/images/reset.png" />
                                            <telerik:RadMenuItem Text="Report Historical Password Activity" ImageUrl="~/images/report.png" />
                                            <telerik:RadMenuItem Text="Report Password List and Folder Permissions" ImageUrl="~/images/report.png" />
                                            <telerik:RadMenuItem Text="Delete" ImageUrl="~/images/delete.gif" />
                                        </Items>
                                    </telerik:RadMenuItem>
                                </Items>
                            </telerik:RadMenu>
                        </ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridTemplateColumn UniqueName="UserID" DataField="UserID" SortExpression="UserID" HeaderText="UserID" AutoPostBackOnFilter="True">
                        <ItemTemplate><asp:LinkButton ID="EditButton" runat="server" CommandName="EditUser" CommandArgument='<%# Eval("UserID") %>'><%# HttpUtility.HtmlEncode(Eval("UserID")) %></asp:LinkButton></ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridBoundColumn UniqueName="FirstName" DataField="FirstName" SortExpression="FirstName" HeaderText="First Name" AutoPostBackOnFilter="True" />
                    <telerik:GridBoundColumn UniqueName="Surname" DataField="Surname" SortExpression="Surname" HeaderText="Surname" AutoPostBackOnFilter="True" />
                    <telerik:GridBoundColumn UniqueName="EmailAddress" DataField="EmailAddress" SortExpression="EmailAddress" HeaderText="Email Address" AutoPostBackOnFilter="True" />
                    <telerik:GridTemplateColumn UniqueName="Enabled" DataField="Enabled" HeaderText="Enabled" AllowFiltering="False">
                        <ItemTemplate><asp:Image ID="EnabledImage" runat="server" ImageUrl='<%# IIf(Eval("Enabled"), "~/images/enabled.gif", "~/images/disabled.gif") %>' AlternateText='<%# Eval("Enabled") %>' /></ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridTemplateColumn UniqueName="ExpiryType" DataField="ExpiryType" HeaderText="Expires" AllowFiltering="False">
                        <ItemTemplate><asp:Image ID="ExpiresAtImage" runat="server" ImageUrl="~/images/spacer.gif" /></ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridBoundColumn UniqueName="DateCreated" DataField="DateCreated" SortExpression="DateCreated" HeaderText="Date Created" AllowFiltering="False" />
                </Columns>
            </MasterTableView>
        </telerik:RadGrid>
        <input type="hidden" id="UserID" runat="server" />
        <div style="margin-top: 8px;">
            <asp:LinkButton ID="AddButton" runat="server" CssClass="stLink" CausesValidation="False">Add</asp:LinkButton> |
            <div id="AD_UI1" runat="server" style="display:inline;"><asp:LinkButton ID="ImportADButton" runat="server" CssClass="stLink" CausesValidation="False">Import from AD</asp:LinkButton> |</div>
            <asp:LinkButton ID="ImportCSVButton" runat="server" CssClass="stLink" CausesValidation="False">Import CSV</asp:LinkButton> |
            <asp:LinkButton ID="ExportButton" runat="server" CssClass="stLink" CausesValidation="False">Export</asp:LinkButton> |
            <asp:LinkButton ID="HelpButton" runat="server" CssClass="stLink" CausesValidation="False" OnClientClick="top.openMyRadWindow('/help/admin/users/default.aspx', '850', '510'); return false;">Help</asp:LinkButton> |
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
            <asp:LinkButton ID="ExportPasswordActivityButton" runat="server" CausesValidation="False" style="display:none;" />
            <asp:LinkButton ID="ExportPasswordListPermissionsButton" runat="server" CausesValidation="False" style="display:none;" />
        </div>
    </telerik:RadAjaxPanel>
    <div id="popupmessage" runat="server" class="popupmessage"></div>
</form>
</body>
</html>
