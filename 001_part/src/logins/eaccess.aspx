<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="eaccess.aspx.vb" Inherits="logins_eaccess" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.0 Transitional//EN" "http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd">
<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title>Emergency Access</title>
    <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1"></telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <asp:Timer ID="Timer1" runat="server" Interval="1000" Enabled="False" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <telerik:RadCodeBlock runat="server" ID="RadCodeBlock2">
        <div class="title">Emergency Access</div>
    </telerik:RadCodeBlock>
    Password: <asp:TextBox ID="Password" runat="server" TextMode="Password" Width="260px" AutoCompleteType="Disabled" />
    <asp:RequiredFieldValidator ID="Password_RequiredFieldValidator" runat="server" ControlToValidate="Password" Display="None" ErrorMessage="Password is a required field" />
    <telerik:RadButton ID="LogonButton" runat="server" Skin="Windows7" Text="Logon" />
    <br /><asp:Label ID="StatusLabel" runat="server">Status: Awaiting Login</asp:Label>
    <asp:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="True" ShowSummary="False" />
    </form>
</body>
</html>
