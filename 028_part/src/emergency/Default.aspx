<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="Default.aspx.vb" Inherits="emergency_Default" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.0 Transitional//EN" "http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd">
<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">
    <link href="~/App_Themes/stylesheetv6.css" rel="stylesheet" type="text/css" />
    <title>Emergency Access</title>
    <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1"></telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <asp:Timer ID="Timer1" runat="server" Interval="1000" Enabled="False" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <img id="Logo" runat="server" src="/images/logos/dialog_logo.png" alt="" />
    <div class="title">Emergency Access</div>
    Password: <asp:TextBox ID="Password" runat="server" TextMode="Password" Width="260px" AutoCompleteType="Disabled" />
    <asp:RequiredFieldValidator ID="Password_RequiredFieldValidator" runat="server" ControlToValidate="Password" Display="None" ErrorMessage="Password is a required field" />
    <telerik:RadButton ID="LogonButton" runat="server" Skin="Windows7" Text="Logon" />
    <br /><asp:Label ID="StatusLabel" runat="server">Status: Awaiting Login</asp:Label>
    <asp:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="True" ShowSummary="False" />
    </form>
</body>
</html>
