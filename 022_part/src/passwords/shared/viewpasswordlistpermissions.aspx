<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="viewpasswordlistpermissions.aspx.vb" Inherits="passwords_shared_viewpasswordlistpermissions" %>

<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
</head>
<body>
    <form id="form1" runat="server">
    <div class="title">Permissions - <%= HttpUtility.HtmlEncode(Session("PasswordList")) %></div>
    <asp:GridView ID="PermissionsGrid" runat="server" AutoGenerateColumns="false">
        <Columns>
            <asp:BoundField DataField="UserID" HeaderText="User" />
            <asp:BoundField DataField="SecurityGroupID" HeaderText="Security Group" />
            <asp:BoundField DataField="Permissions" HeaderText="Permissions" />
            <asp:BoundField DataField="AccessExpiresAt" HeaderText="Access Expires" />
            <asp:BoundField DataField="AccessNotes" HeaderText="Access Notes" />
        </Columns>
    </asp:GridView>
    </form>
</body>
</html>
