<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="default.aspx.vb" Inherits="admin_securityadmins_default" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">
    <link rel="stylesheet" href="~/App_Themes/stylesheet.css" type="text/css" />
    <link rel="stylesheet" href="~/App_Themes/Menu.Action.css" type="text/css" />
<script type="text/javascript" src="/App_JScript/cs_library.min.js"></script>
<script type="text/javascript" src="/App_JScript/jquery-1.4.4.min.js"></script>
    <title></title>  

<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
<script type="text/javascript">

    function pageLoad() {
        var strNav = '<%= HttpUtility.JavaScriptStringEncode(Request.QueryString("Nav")) %>';

        if (strNav == 'Approvals') {
            // Expand the master record
            $find("<%=RadGrid1.ClientID%>").get_masterTableView().get_items()[0].set_expanded(true); 
        }
    }

</script>
</telerik:RadCodeBlock>

</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
     <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" Skin="Windows7" AutoTooltipify="true" OffsetY="15" Position="BottomRight" /> 
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
        <AjaxSettings> 
            <telerik:AjaxSetting AjaxControlID="RadGrid1">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="RadGrid1" />
                </UpdatedControls>
            </telerik:AjaxSetting>    
        </AjaxSettings>
    </telerik:RadAjaxManager>

<div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">

         <div class="title"><asp:Image ID="Image2" ImageUrl="~/images/securityadministrators.png" ImageAlign="TextTop" runat="server"/> &nbsp;Security Administrators</div>
          
         <telerik:RadGrid ID="RadGrid1" runat="server" Skin="Windows7" AutoGenerateColumns="false" AllowPaging="True" AllowSorting="True" AllowColumnResize="True" ShowStatusBar="True" EnableLinqExpressions="false" PageSize="10"  >
              <PagerStyle Mode="Advanced" />
              <MasterTableView DataKeyNames="SecurityAdminID,SecurityGroupID,ADSecurityGroup,UserID,UserSecurityGroup" ClientDataKeyNames="SecurityAdminID,SecurityGroupID,ADSecurityGroup,UserID,UserSecurityGroup"    HierarchyLoadMode="ServerBind">
                <NestedViewTemplate>
        <!-- Don't need to see the following label - it's just there so we can test in the RadGrid1_PreRender method if we need to hide the expansion arrow image if there are no records -->
        <asp:Label ID="Label1" runat="server" Text='<%# Bind("SecurityGroupID") %>' Visible="false" />
        
        <asp:Repeater ID="Repeater1" runat="server" DataSourceID="SqlDataSource2">
                        <ItemTemplate>
             
                 <div style="padding-left: 83px; padding-bottom: 3px;">
                     <asp:Image ID="SecurityGroupImage2" BorderWidth="0px" ImageUrl="~/images/useraccount.png" Style="vertical-align: middle; width: 12px; height: 12px;" runat="server" />
                     <%# HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "FirstName")) %> 
                     <%# HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "Surname")) %> 
                     (<%# HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "UserID")) %>) 
                     <br />
                </div>

          </ItemTemplate>
                    </asp:Repeater>
    </NestedViewTemplate>
                <Columns>
                    <telerik:GridTemplateColumn UniqueName="ActionsColumn" HeaderText="Actions" AllowFiltering="false">
                        <ItemTemplate >
        <telerik:RadMenu ID="RadMenu1" runat="server" EnableEmbeddedSkins="false" Skin="Action" style="padding-left: 15px;" OnClientItemClicking="onGridMenuClicked" BorderColor="Transparent" BackColor="Transparent" ForeColor="Transparent" ClickToOpen="True" OnItemClick="RadMenu1_ItemClick">
                                 <ExpandAnimation Duration="1" />
                                 <CollapseAnimation Duration="1" />
                                 <Items>
                                <telerik:RadMenuItem style="height:18px; margin-top: -2px; cursor: pointer;" ImageUrl="~/images/action2.png" HoveredImageUrl="~/images/action2_hover.png" ExpandedImageUrl="~/images/action2_expanded.png" GroupSettings-OffsetY="2" GroupSettings-OffsetX="1" PostBack="false" >                   
                                     <Items>
                                        <telerik:RadMenuItem Text="Delete" ImageUrl="~/images/delete.gif" style="cursor: pointer;"></telerik:RadMenuItem>                            
                                     </Items>                                      
                                </telerik:RadMenuItem>
                              </Items>
                          </telerik:RadMenu>
                    </ItemTemplate>
                        <HeaderStyle HorizontalAlign="Center" />
                        <ItemStyle HorizontalAlign="Left" Width="60px" />
                    </telerik:GridTemplateColumn>
                    
                    <telerik:GridTemplateColumn UniqueName="UserSecurityGroup" DataField="UserSecurityGroup" SortExpression="UserSecurityGroup" HeaderText="User or Security Group"  >
                        <ItemTemplate>
            <asp:Image ID="SecurityGroupImage" BorderWidth="0px" Style="vertical-align: middle; width: 12px; height: 12px;" runat="server" 
                ImageUrl='<%# Iif(DataBinder.Eval(Container.DataItem, "SecurityGroupID").ToString() <> "", Iif(DataBinder.Eval(Container.DataItem, "ADSecurityGroup") = "1", "~/images/securitygroups.png", "~/images/securitygroupslocal.png"), "~/images/useraccount.png") %>' />
                <asp:LinkButton ID="LinkButton1" runat="server" CommandName="EditRecord" CommandArgument='<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}", Eval("SecurityAdminID"), Eval("SecurityGroupID"), Eval("ADSecurityGroup"), Eval("UserID"), Eval("UserSecurityGroup")) %>'><%# HttpUtility.HtmlEncode(Eval("UserSecurityGroup")) %></asp:LinkButton>
            </ItemTemplate>
                        <HeaderStyle HorizontalAlign="Left" />
                        <ItemStyle HorizontalAlign="Left" />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn UniqueName="Role_UserAccounts" DataField="Role_UserAccounts" SortExpression="Role_UserAccounts" HeaderImageUrl="~/images/group.png" HeaderTooltip="User Accounts" DataType="System.String" Reorderable="false">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_UserAccounts" BorderWidth="0px" Style="vertical-align: middle;" 
                                ImageUrl='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_UserAccounts") = "1", "~/images/enabled.gif", "~/images/spacer.gif")%>'
                                title='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_UserAccounts") = "1", "User Accounts", "")%>'  runat="server">
                                </asp:Image> 
            </ItemTemplate>
                            <HeaderStyle HorizontalAlign="Center" />
                            <ItemStyle HorizontalAlign="Center" />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn UniqueName="Role_SecurityAdministrators" HeaderText="" HeaderImageUrl="~/images/securityadministrators.png" HeaderTooltip="Security Administrators" DataField="Role_SecurityAdministrators" SortExpression="Role_SecurityAdministrators" DataType="System.String" Reorderable="false">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_SecurityAdministrators" BorderWidth="0px" Style="vertical-align: middle;" 
                                ImageUrl='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_SecurityAdministrators") = "1", "~/images/enabled.gif", "~/images/spacer.gif")%>'
                                title='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_SecurityAdministrators") = "1", "Security Administrators", "")%>'  runat="server">
                                </asp:Image> 
            </ItemTemplate>
                            <HeaderStyle HorizontalAlign="Center" />
                            <ItemStyle HorizontalAlign="Center" />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn UniqueName="Role_SecurityGroups" HeaderText="" HeaderImageUrl="~/images/securitygroups.png" HeaderTooltip="Security Groups" DataField="Role_SecurityGroups" SortExpression="Role_SecurityGroups" DataType="System.String" Reorderable="false">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_SecurityGroups" BorderWidth="0px" Style="vertical-align: middle;" 
                                ImageUrl='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_SecurityGroups") = "1", "~/images/enabled.gif", "~/images/spacer.gif")%>'
                                title='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_SecurityGroups") = "1", "Security Groups", "")%>'  runat="server">
                                </asp:Image> 
            </ItemTemplate>
                            <HeaderStyle HorizontalAlign="Center" />
                            <ItemStyle HorizontalAlign="Center" />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn UniqueName="Role_PasswordLists" HeaderText="" HeaderImageUrl="~/images/sharedlistreporting.gif" HeaderTooltip="Password Lists & Account Type Images" DataField="Role_PasswordLists" SortExpression="Role_PasswordLists" DataType="System.String" Reorderable="false">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_PasswordLists" BorderWidth="0px" Style="vertical-align: middle;" 
                                ImageUrl='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_PasswordLists") = "1", "~/images/enabled.gif", "~/images/spacer.gif")%>'
                                title='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_PasswordLists") = "1", "Password Lists & Account Type Images", "")%>'  runat="server">
                                </asp:Image> 
            </ItemTemplate>
                            <HeaderStyle HorizontalAlign="Center" />
                            <ItemStyle HorizontalAlign="Center" />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn UniqueName="Role_Reporting" HeaderText="" HeaderImageUrl="~/images/report.png" HeaderTooltip="Reporting" DataField="Role_Reporting" SortExpression="Role_Reporting" DataType="System.String" Reorderable="false">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_Reporting" BorderWidth="0px" Style="vertical-align: middle;" 
                                ImageUrl='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_Reporting") = "1", "~/images/enabled.gif", "~/images/spacer.gif")%>'
                                title='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_Reporting") = "1", "Reporting", "")%>'  runat="server">
                                </asp:Image> 
            </ItemTemplate>
                            <HeaderStyle HorizontalAlign="Center" />
                            <ItemStyle HorizontalAlign="Center" />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn UniqueName="Role_ExportPasswords" HeaderText="" HeaderImageUrl="~/images/export.png" HeaderTooltip="Export All Passwords" DataField="Role_ExportPasswords" SortExpression="Role_ExportPasswords" DataType="System.String" Reorderable="false">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_ExportPasswords" BorderWidth="0px" Style="vertical-align: middle;" 
                                ImageUrl='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_ExportPasswords") = "1", "~/images/enabled.gif", "~/images/spacer.gif")%>'
                                title='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_ExportPasswords") = "1", "Export All Passwords", "")%>'  runat="server">
                                </asp:Image> 
            </ItemTemplate>
                            <HeaderStyle HorizontalAlign="Center" />
                            <ItemStyle HorizontalAlign="Center" />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn UniqueName="Role_Auditing" HeaderText="" HeaderImageUrl="~/images/tree_auditing.png" HeaderTooltip="Auditing" DataField="Role_Auditing" SortExpression="Role_Auditing" DataType="System.String" Reorderable="false">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_Auditing" BorderWidth="0px" Style="vertical-align: middle;" 
                                ImageUrl='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_Auditing") = "1", "~/images/enabled.gif", "~/images/spacer.gif")%>'
                                title='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_Auditing") = "1", "Auditing", "")%>'  runat="server">
                                </asp:Image> 
            </ItemTemplate>
                            <HeaderStyle HorizontalAlign="Center" />
                            <ItemStyle HorizontalAlign="Center" />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn UniqueName="Role_EmailTemplates" HeaderText="" HeaderImageUrl="~/images/email.png" HeaderTooltip="Email Templates" DataField="Role_EmailTemplates" SortExpression="Role_EmailTemplates" DataType="System.String" Reorderable="false">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_EmailTemplates" BorderWidth="0px" Style="vertical-align: middle;" 
                                ImageUrl='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_EmailTemplates") = "1", "~/images/enabled.gif", "~/images/spacer.gif")%>'
                                title='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_EmailTemplates") = "1", "Email Templates", "")%>'  runat="server">
                                </asp:Image> 
            </ItemTemplate>
                            <HeaderStyle HorizontalAlign="Center" />
                            <ItemStyle HorizontalAlign="Center" />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn UniqueName="Role_PasswordStrengthPolicy" HeaderText="" HeaderImageUrl="~/images/passwordstrength.png" HeaderTooltip="Password Strength Policy" DataField="Role_PasswordStrengthPolicy" SortExpression="Role_PasswordStrengthPolicy" DataType="System.String" Reorderable="false">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_PasswordStrengthPolicy" BorderWidth="0px" Style="vertical-align: middle;" 
                                ImageUrl='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_PasswordStrengthPolicy") = "1", "~/images/enabled.gif", "~/images/spacer.gif")%>'
                                title='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_PasswordStrengthPolicy") = "1", "Password Strength Policy", "")%>'  runat="server">
                                </asp:Image> 
            </ItemTemplate>
                            <HeaderStyle HorizontalAlign="Center" />
                            <ItemStyle HorizontalAlign="Center" />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn UniqueName="Role_BadPasswords" HeaderText="" HeaderImageUrl="~/images/badpasswords.png" HeaderTooltip="Bad Passwords" DataField="Role_BadPasswords" SortExpression="Role_BadPasswords" DataType="System.String" Reorderable="false">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_BadPasswords" BorderWidth="0px" Style="vertical-align: middle;" 
                                ImageUrl='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_BadPasswords") = "1", "~/images/enabled.gif", "~/images/spacer.gif")%>'
                                title='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_BadPasswords") = "1", "Bad Passwords", "")%>'  runat="server">
                                </asp:Image> 
            </ItemTemplate>
                            <HeaderStyle HorizontalAlign="Center" />
                            <ItemStyle HorizontalAlign="Center" />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn UniqueName="Role_PasswordGenerator" HeaderText="" HeaderImageUrl="~/images/generatepassword.png" HeaderTooltip="Password Generator" DataField="Role_PasswordGenerator" SortExpression="Role_PasswordGenerator" DataType="System.String" Reorderable="false">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_PasswordGenerator" BorderWidth="0px" Style="vertical-align: middle;" 
                                ImageUrl='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_PasswordGenerator") = "1", "~/images/enabled.gif", "~/images/spacer.gif")%>'
                                title='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_PasswordGenerator") = "1", "Password Generator", "")%>'  runat="server">
                                </asp:Image> 
            </ItemTemplate>
                            <HeaderStyle HorizontalAlign="Center" />
                            <ItemStyle HorizontalAlign="Center" />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn UniqueName="Role_ADDomains" HeaderText="" HeaderImageUrl="~/images/activedirectory.png" HeaderTooltip="Active Directory Domains" DataField="Role_ADDomains" SortExpression="Role_ADDomains" DataType="System.String" Reorderable="false">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_ADDomains" BorderWidth="0px" Style="vertical-align: middle;" 
                                ImageUrl='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_ADDomains") = "1", "~/images/enabled.gif", "~/images/spacer.gif")%>'
                                title='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_ADDomains") = "1", "Active Directory Domains", "")%>'  runat="server">
                                </asp:Image> 
            </ItemTemplate>
                            <HeaderStyle HorizontalAlign="Center" />
                            <ItemStyle HorizontalAlign="Center" />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn UniqueName="Role_SystemSettings" HeaderText="" HeaderImageUrl="~/images/systemsettings.png" HeaderTooltip="System Settings" DataField="Role_SystemSettings" SortExpression="Role_SystemSettings" DataType="System.String" Reorderable="false">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_SystemSettings" BorderWidth="0px" Style="vertical-align: middle;" 
                                ImageUrl='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_SystemSettings") = "1", "~/images/enabled.gif", "~/images/spacer.gif")%>'
                                title='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_SystemSettings") = "1", "System Settings", "")%>'  runat="server">
                                </asp:Image> 
            </ItemTemplate>
                            <HeaderStyle HorizontalAlign="Center" />
                            <ItemStyle HorizontalAlign="Center" />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn UniqueName="Role_EmergencyAccess" HeaderText="" HeaderImageUrl="~/images/tab_accesspermissions.png" HeaderTooltip="Emergency Access" DataField="Role_EmergencyAccess" SortExpression="Role_EmergencyAccess" DataType="System.String" Reorderable="false">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_EmergencyAccess" BorderWidth="0px" Style="vertical-align: middle;" 
                                ImageUrl='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_EmergencyAccess") = "1", "~/images/enabled.gif", "~/images/spacer.gif")%>'
                                title='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_EmergencyAccess") = "1", "Emergency Access", "")%>'  runat="server">
                                </asp:Image> 
            </ItemTemplate>
                            <HeaderStyle HorizontalAlign="Center" />
                            <ItemStyle HorizontalAlign="Center" />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn UniqueName="Role_Licensing" HeaderText="" HeaderImageUrl="~/images/license.gif" HeaderTooltip="Licensing" DataField="Role_Licensing" SortExpression="Role_Licensing" DataType="System.String" Reorderable="false">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_Licensing" BorderWidth="0px" Style="vertical-align: middle;" 
                                ImageUrl='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_Licensing") = "1", "~/images/enabled.gif", "~/images/spacer.gif")%>'
                                title='<%#Iif(DataBinder.Eval(Container.DataItem, "Role_Licensing") = "1", "Licensing", "")%>'  runat="server">
                                </asp:Image> 
            </ItemTemplate>
                            <HeaderStyle HorizontalAlign="Center" />
                            <ItemStyle HorizontalAlign="Center" />
                    </telerik:GridTemplateColumn>

                </Columns>
                <NestedViewSettings DataSourceID="SqlDataSource2">
                    <ParentTableRelation>
                        <telerik:GridRelationFields DetailKeyField="SecurityGroupID" MasterKeyField="SecurityGroupID" />
                    </ParentTableRelation>
                </NestedViewSettings>
            </MasterTableView>
            <GroupingSettings  CaseSensitive="false" />
            <ClientSettings AllowColumnsReorder="True" ReorderColumnsOnClient="False" ColumnsReorderMethod="Reorder" EnableRowHoverStyle="true">
                <Selecting AllowRowSelect="False" />       
                <Resizing AllowResizeToFit="True" AllowColumnResize="True" AllowRowResize="False" ResizeGridOnColumnResize="False" ClipCellContentOnResize="False" EnableRealTimeResize="False" />
            </ClientSettings>
            <FilterMenu EnableTheming="True" Skin="Windows7">
                <CollapseAnimation Duration="200" Type="OutQuint" />
            </FilterMenu>
        </telerik:RadGrid>
 <asp:SqlDataSource ID="SqlDataSource2" runat="server" SelectCommand="SELECT SecurityGroupsMembership.SecurityGroupID, UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname FROM [UserAccounts] INNER JOIN [SecurityGroupsMembership] on SecurityGroupsMembership.UserID = UserAccounts.UserID WHERE SecurityGroupID=@SecurityGroupID ORDER BY Firstname, Surname"
                ProviderName="System.Data.SqlClient" 
                ConnectionString='<%$ ConnectionStrings:PasswordstateConnectionString %>'>
                <SelectParameters>
                    <asp:Parameter Name="SecurityGroupID"></asp:Parameter>
                </SelectParameters>
            </asp:SqlDataSource>
    <div style="margin-top: 8px;">
    <asp:LinkButton ID="AddButton" runat="server" CssClass="stLink" CausesValidation="false" ToolTip="Add a user, specifying all details manually">Add</asp:LinkButton>&nbsp;|&nbsp;
    <asp:LinkButton ID="HelpButton" CssClass="stLink" CausesValidation="false" OnClientClick="top.openMyRadWindow('/help/admin/securityadmins/default.aspx', '850', '590'); return false;" ToolTip="Show help information" runat="server">Help</asp:LinkButton>&nbsp;|&nbsp;
    <div id="GridActions" runat="server" style="display:inline;">
        <telerik:RadComboBox ID="GridActionsComboBox" runat="server" Skin="Windows7" Width="150px" AutoPostBack="true" OnClientSelectedIndexChanging="GridActionsIndexChanging">
                              <Items>
                                 <telerik:RadComboBoxItem Text="Grid Layout Actions..." Font-Italic="true"></telerik:RadComboBoxItem> 
                                 <telerik:RadComboBoxItem Text="" IsSeparator="true"></telerik:RadComboBoxItem>
                                 <telerik:RadComboBoxItem Text="Save Grid Layout" Value="Save" ImageUrl="/images/savegridlayout.png"></telerik:RadComboBoxItem>  
                                 <telerik:RadComboBoxItem Text="Reset to 10 Records" Value="10" ImageUrl="/images/records_10.png"></telerik:RadComboBoxItem>  
                                 <telerik:RadComboBoxItem Text="Reset to 15 Records" Value="15" ImageUrl="/images/records_15.png"></telerik:RadComboBoxItem>  
                                 <telerik:RadComboBoxItem Text="Reset to 20 Records" Value="20" ImageUrl="/images/records_20.png"></telerik:RadComboBoxItem>  
                                 <telerik:RadComboBoxItem Text="Reset to All Records" Value="0" ImageUrl="/images/records_25.png"></telerik:RadComboBoxItem>  
                              </Items>     
        </telerik:RadComboBox>
    </div>
    </div>
</div>
        </telerik:RadAjaxPanel>

        <!-- popupmessage is used to display a message from the bottom of the screen informing the user of certain progress to their actions -->
        <div id="popupmessage" class="popupmessage"></div>
    </div>
    </form>
</body>
</html>
