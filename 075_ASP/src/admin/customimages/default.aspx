<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="default.aspx.vb" Inherits="admin_customimages_default" %>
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
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/picture.png" ImageAlign="TextTop" /> Custom Images</div>
        <telerik:RadGrid ID="RadGrid1" runat="server" Skin="Windows7" AutoGenerateColumns="False" AllowPaging="True" AllowSorting="True" PageSize="10">
            <MasterTableView DataKeyNames="AccountTypeID">
                <Columns>
                    <telerik:GridTemplateColumn UniqueName="ActionsColumn" HeaderText="Actions">
                        <ItemTemplate>
                            <telerik:RadMenu ID="RadMenu1" runat="server" EnableEmbeddedSkins="False" Skin="Action" ClickToOpen="True" OnItemClick="RadMenu1_ItemClick">
                                <Items>
                                    <telerik:RadMenuItem ImageUrl="~/images/action2.png" PostBack="False">
                                        <Items>
                                            <telerik:RadMenuItem Text="Delete" ImageUrl="~/images/delete.gif" />
                                        </Items>
                                    </telerik:RadMenuItem>
                                </Items>
                            </telerik:RadMenu>
                        </ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridTemplateColumn UniqueName="ImageFileName" HeaderText="Image">
                        <ItemTemplate><asp:Image ID="AccountTypeImage" runat="server" ImageUrl='<%# "~/images/lookupimages/" & Eval("ImageFileName") %>' /></ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridTemplateColumn UniqueName="AccountType" DataField="AccountType" SortExpression="AccountType" HeaderText="Custom Image Name">
                        <ItemTemplate><asp:LinkButton ID="EditButton" runat="server" CommandName="EditRecord" CommandArgument='<%# Eval("AccountTypeID") %>'><%# HttpUtility.HtmlEncode(Eval("AccountType")) %></asp:LinkButton></ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridBoundColumn UniqueName="ImageFile" DataField="ImageFileName" SortExpression="ImageFileName" HeaderText="Image File" />
                </Columns>
            </MasterTableView>
        </telerik:RadGrid>
        <div style="margin-top: 8px;">
            <asp:LinkButton ID="AddButton" runat="server" CssClass="stLink" CausesValidation="False">Add</asp:LinkButton>
        </div>
    </telerik:RadAjaxPanel>
</form>
</body>
</html>
