<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="default.aspx.vb" Inherits="admin_useraccountpolicies_default" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
</head>
<body>
<form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/useraccountpolicies.png" ImageAlign="TextTop" /> User Account Policies</div>
        <telerik:RadGrid ID="RadGrid1" runat="server" Skin="Windows7" AutoGenerateColumns="False" AllowPaging="True" AllowSorting="True" PageSize="10">
            <MasterTableView>
                <Columns>
                    <telerik:GridTemplateColumn UniqueName="PolicyName" DataField="PolicyName" SortExpression="PolicyName" HeaderText="Policy Name">
                        <ItemTemplate><asp:LinkButton ID="EditButton" runat="server" CommandName="EditRecord" CommandArgument='<%# Eval("UserAccountPolicyID") %>'><%# HttpUtility.HtmlEncode(Eval("PolicyName")) %></asp:LinkButton></ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridBoundColumn UniqueName="PolicyDescription" DataField="PolicyDescription" SortExpression="PolicyDescription" HeaderText="Policy Description" />
                </Columns>
            </MasterTableView>
        </telerik:RadGrid>
    </telerik:RadAjaxPanel>
</form>
</body>
</html>
