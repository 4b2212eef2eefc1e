<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="googlead.aspx.vb" Inherits="logins_googlead" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.0 Transitional//EN" "http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd">
<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">
    <link href="~/App_Themes/stylesheetv6.css" rel="stylesheet" type="text/css" />
    <title>Login</title>
    <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">
    <script type="text/javascript">
        function clickLogonButton2() { document.getElementById('<%= LogonButton2.ClientID %>').click(); }
    </script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <img id="Logo" runat="server" src="/images/logos/dialog_logo.png" alt="" />
    <table>
        <tr><td>UserID (domain\user):</td><td><asp:TextBox ID="UserID" runat="server" Width="260px" /></td></tr>
        <%-- Logon posts the whole page (an AJAX request in the original): the box is given back as typed for LogonButton2's post --%>
        <tr><td>Password:</td><td><% If Request.Form(LogonButton.UniqueID) IsNot Nothing Then Password.Attributes("value") = Password.Text %><asp:TextBox ID="Password" runat="server" TextMode="Password" Width="260px" AutoCompleteType="Disabled" /></td></tr>
        <tr><td>Google Authenticator Code:</td><td><asp:TextBox ID="GoogleVerificationCode" runat="server" Width="260px" AutoCompleteType="Disabled" /></td></tr>
    </table>
    <telerik:RadButton ID="LogonButton" runat="server" Skin="Windows7" Text="Logon" />
    <telerik:RadButton ID="LogonButton2" runat="server" style="display: none;" />
    <br /><asp:Label ID="StatusLabel" runat="server" />
    </form>
</body>
</html>
