<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="importad.aspx.vb" Inherits="admin_users_importad" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
</head>
<body>
<form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <div class="title">Import User Accounts from Active Directory</div>
    <asp:Label ID="Label1" runat="server" Text="User Name" />
    <asp:TextBox ID="UserName" runat="server" Width="240px" MaxLength="255" />
    <telerik:RadComboBox ID="ADDomainComboBox" runat="server" Skin="Windows7" Width="268px" />
    <telerik:RadButton ID="SearchButton" runat="server" Skin="Windows7" Text="Search" CausesValidation="False" />
    <telerik:RadListBox ID="UsersListBox" runat="server" Height="300px" Width="610px" Skin="Windows7" CheckBoxes="True" Sort="Ascending" />
    <asp:Label ID="StatusLabel" runat="server" Text="Status: " />
    <div style="margin-top: 8px;">
        <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink" CausesValidation="False">Cancel</asp:LinkButton> |
        <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink">Add Selected Users</asp:LinkButton>
    </div>
</form>
</body>
</html>
