<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="notifications.aspx.vb" Inherits="admin_users_notifications" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
</head>
<body>
<form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <div class="title">Email Notifications - <asp:Label ID="UserLabel" runat="server" Text="" /></div>
    <strong>Send this user email notifications for the following events:</strong>
    <asp:CheckBoxList ID="EmailNotifications" runat="server" />
    <div style="margin-top: 8px;">
        <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink" CausesValidation="False">Cancel</asp:LinkButton> |
        <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink">Save</asp:LinkButton>
    </div>
</form>
</body>
</html>
