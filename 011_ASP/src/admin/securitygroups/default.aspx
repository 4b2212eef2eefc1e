<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="default.aspx.vb" Inherits="admin_securitygroups_default" %>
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
    <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" Skin="Windows7" AutoTooltipify="true" OffsetY="15" Position="BottomRight" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/securitygroups.png" ImageAlign="TextTop" /> Security Groups</div>
        <telerik:RadCodeBlock ID="RadCodeBlock2" runat="server"></telerik:RadCodeBlock>
        <asp:Image ID="Image3" runat="server" ImageUrl="~/images/securitygroupslocal.png" ImageAlign="TextTop" Height="12px" Width="12px" /> Local Security Group
        <div id="AD_UI1" runat="server" style="display:inline;"><asp:Image ID="Image4" runat="server" ImageUrl="~/images/securitygroups.png" ImageAlign="TextTop" Height="12px" Width="12px" /> Active Directory Security Group</div>
        <telerik:RadGrid ID="RadGrid1" runat="server" Skin="Windows7" AutoGenerateColumns="False" AllowPaging="True" AllowSorting="True" AllowFilteringByColumn="True" ShowStatusBar="True" EnableLinqExpressions="False" PageSize="10">
            <GroupingSettings CaseSensitive="False" />
            <MasterTableView DataKeyNames="SecurityGroupID,SecurityGroupName,ADSecurityGroup,ADDomainNetBIOS,ADSyncTime,ObjectSID" HierarchyLoadMode="ServerBind">
                <NestedViewTemplate>
                    <asp:Label ID="Label1" runat="server" Text='<%# Eval("SecurityGroupID") %>' Visible="False" />
                    <asp:Repeater ID="Repeater1" runat="server" DataSourceID="SqlDataSource2">
                        <ItemTemplate>
                            <div style="padding-left: 83px;"><asp:Image ID="SecurityGroupImage2" runat="server" ImageUrl="~/images/useraccount.png" />
                            <%# HttpUtility.HtmlEncode(Eval("FirstName")) %> <%# HttpUtility.HtmlEncode(Eval("Surname")) %> (<%# HttpUtility.HtmlEncode(Eval("UserID")) %>)</div>
                        </ItemTemplate>
                    </asp:Repeater>
                </NestedViewTemplate>
                <NestedViewSettings DataSourceID="SqlDataSource2">
                    <ParentTableRelation>
                        <telerik:GridRelationFields DetailKeyField="SecurityGroupID" MasterKeyField="SecurityGroupID" />
                    </ParentTableRelation>
                </NestedViewSettings>
                <Columns>
                    <telerik:GridTemplateColumn UniqueName="ActionsColumn" HeaderText="Actions" AllowFiltering="False">
                        <ItemTemplate>
                            <telerik:RadMenu ID="RadMenu1" runat="server" EnableEmbeddedSkins="False" Skin="Action" ClickToOpen="True" OnItemClick="RadMenu1_ItemClick">
                                <Items>
                                    <telerik:RadMenuItem ImageUrl="~/images/action2.png" PostBack="False">
                                        <Items>
                                            <telerik:RadMenuItem Text="Manage Members" ImageUrl="~/images/group.png" />
                                            <telerik:RadMenuItem Text="Reset Any Accepted UAPs For Members" ImageUrl="~/images/reset.png" />
                                            <telerik:RadMenuItem Text="Manual Synchronization" ImageUrl="~/images/compare.gif" />
                                            <telerik:RadMenuItem Text="Delete" ImageUrl="~/images/delete.gif" />
                                        </Items>
                                    </telerik:RadMenuItem>
                                </Items>
                            </telerik:RadMenu>
                        </ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridTemplateColumn UniqueName="SecurityGroupName" DataField="SecurityGroupName" SortExpression="SecurityGroupName" HeaderText="Security Group" AutoPostBackOnFilter="True">
                        <ItemTemplate>
                            <asp:Image ID="SecurityGroupImage" runat="server" ImageUrl='<%# IIf(Eval("ADSecurityGroup") = "1", "~/images/securitygroups.png", "~/images/securitygroupslocal.png") %>' />
                            <asp:LinkButton ID="LinkButton1" runat="server" CommandName="EditSecurityGroup" CommandArgument='<%# String.Format("{0}¿{1}", Eval("ADSecurityGroup"), Eval("SecurityGroupID")) %>'><%# HttpUtility.HtmlEncode(Eval("SecurityGroupName")) %></asp:LinkButton>
                            (<%# HttpUtility.HtmlEncode(Eval("Members")) %>)
                        </ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridTemplateColumn UniqueName="Description" DataField="Description" SortExpression="Description" HeaderText="Description" AutoPostBackOnFilter="True">
                        <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("Description")) %></ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridTemplateColumn UniqueName="SecondaryAuthentication" DataField="SecondaryAuthentication" HeaderText="Authentication Options" AllowFiltering="False">
                        <ItemTemplate><asp:Image ID="SecondaryAuthenticationImage" runat="server" ImageUrl='<%# IIf(Eval("SecondaryAuthentication").ToString() <> "-1", "~/images/enabled.gif", "~/images/spacer.gif") %>' /></ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridTemplateColumn UniqueName="UAPEnabled" DataField="UAPEnabled" HeaderText="UAP" AllowFiltering="False">
                        <ItemTemplate><asp:Image ID="UAPEnabledImage" runat="server" ImageUrl='<%# IIf(Eval("UAPEnabled").ToString() = "True", "~/images/enabled.gif", "~/images/spacer.gif") %>' /></ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridDateTimeColumn DataField="ADSyncTime" HeaderText="Last AD Sync" SortExpression="ADSyncTime" UniqueName="ADSyncTime" AllowFiltering="False" />
                </Columns>
            </MasterTableView>
        </telerik:RadGrid>
        <asp:SqlDataSource ID="SqlDataSource2" runat="server" ProviderName="System.Data.SqlClient" ConnectionString="<%$ ConnectionStrings:PasswordstateConnectionString %>"
            SelectCommand="SELECT SecurityGroupsMembership.SecurityGroupID, UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname FROM [UserAccounts] INNER JOIN [SecurityGroupsMembership] on SecurityGroupsMembership.UserID = UserAccounts.UserID WHERE SecurityGroupID=@SecurityGroupID ORDER BY Firstname, Surname">
            <SelectParameters><asp:Parameter Name="SecurityGroupID" /></SelectParameters>
        </asp:SqlDataSource>
        <div style="margin-top: 8px;">
            <asp:LinkButton ID="AddLocalSGButton" runat="server" CssClass="stLink" CausesValidation="False">Add Local Security Group</asp:LinkButton> |
            <div id="AD_UI2" runat="server" style="display:inline;"><asp:LinkButton ID="AddADSGButton" runat="server" CssClass="stLink" CausesValidation="False">Add AD Security Group</asp:LinkButton> |</div>
            <asp:LinkButton ID="HelpButton" runat="server" CssClass="stLink" CausesValidation="False" OnClientClick="top.openMyRadWindow('/help/admin/securitygroups/default.aspx', '850', '510'); return false;">Help</asp:LinkButton> |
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
    <div id="popupmessage" runat="server" class="popupmessage"></div>
</form>
</body>
</html>
