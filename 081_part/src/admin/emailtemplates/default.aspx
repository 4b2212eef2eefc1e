<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="default.aspx.vb" Inherits="admin_emailtemplates_default" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <link href="~/App_Themes/Menu.Action.css" rel="stylesheet" type="text/css" />
    <title></title>
</head>
<body>
<form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/email.png" ImageAlign="TextTop" /> Email Templates</div>
        <telerik:RadGrid ID="RadGrid1" runat="server" Skin="Windows7" AutoGenerateColumns="False" AllowPaging="True" AllowSorting="True" PageSize="20">
            <MasterTableView DataKeyNames="EmailTemplateID">
                <Columns>
                    <telerik:GridTemplateColumn UniqueName="ActionsColumn" HeaderText="Actions">
                        <ItemTemplate>
                            <telerik:RadMenu ID="RadMenu1" runat="server" EnableEmbeddedSkins="False" Skin="Action" ClickToOpen="True" OnItemClick="RadMenu1_ItemClick">
                                <Items>
                                    <telerik:RadMenuItem ImageUrl="~/images/action2.png" PostBack="False">
                                        <Items>
                                            <telerik:RadMenuItem Text="Toggle status - Enabled or Disabled" ImageUrl="~/images/enabled.gif" />
                                        </Items>
                                    </telerik:RadMenuItem>
                                </Items>
                            </telerik:RadMenu>
                        </ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridTemplateColumn UniqueName="Category" DataField="Category" SortExpression="Category" HeaderText="Category">
                        <ItemTemplate><asp:LinkButton ID="EditButton" runat="server" CommandName="EditRecord" CommandArgument='<%# Eval("EmailTemplateID") %>'><%# HttpUtility.HtmlEncode(Eval("Category")) %></asp:LinkButton></ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridBoundColumn UniqueName="EmailSubject" DataField="EmailSubject" SortExpression="EmailSubject" HeaderText="Subject" />
                    <telerik:GridTemplateColumn UniqueName="Enabled" DataField="Enabled" SortExpression="Enabled" HeaderText="Enabled">
                        <ItemTemplate><asp:Image ID="EnabledImage" runat="server" ImageUrl='<%# IIf(Eval("Enabled"), "~/images/enabled.gif", "~/images/disabled.gif") %>' AlternateText='<%# Eval("Enabled") %>' /></ItemTemplate>
                    </telerik:GridTemplateColumn>
                </Columns>
            </MasterTableView>
        </telerik:RadGrid>
    </telerik:RadAjaxPanel>
</form>
</body>
</html>
