<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="scramble_auth.aspx.vb" Inherits="passwords_auth_scramble_auth" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.0 Transitional//EN" "http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd">
<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
    <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">
    <script type="text/javascript">
        function clickLogonButton() { document.getElementById('<%= LogonButton.ClientID %>').click(); }
        // after a tab sign-in: opened on its own (outside the frames), the page opens the tab's page or the home page
        function updateFrameURLs(tab, url) { if (window == top) location.href = (url == '') ? '/' : url; }
    </script>
    </telerik:RadCodeBlock>
</head>
<body style="background-color: #ffffff;">
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <asp:Timer ID="Timer1" runat="server" Interval="1000" Enabled="False" />
    <asp:Timer ID="Timer2" runat="server" Interval="1000" Enabled="False" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <div id="ScreenOptions" runat="server" style="margin-left: 20px; display: block; width: 500px;">
        <telerik:RadCodeBlock runat="server" ID="RadCodeBlock3">
            <div class="title"><asp:Image ID="TitleImage" runat="server" ImageAlign="TextTop" />&nbsp;&nbsp;<asp:Label ID="TitleLabel" runat="server" /></div>
        </telerik:RadCodeBlock>
        <p><asp:Label ID="DescriptionLabel" runat="server" /></p>
        <table>
            <tr><td>Pin:</td><td><asp:TextBox ID="PinNo" runat="server" Width="260px" TextMode="Password" AutoCompleteType="Disabled" onkeydown="if (event.keyCode == 13) { clickLogonButton(); return false; }" /></td></tr>
        </table>
        <table><tr>
            <td><asp:Label ID="Number0" runat="server" Text="0" /><br /><asp:Label ID="Letter0" runat="server" /></td>
            <td><asp:Label ID="Number1" runat="server" Text="1" /><br /><asp:Label ID="Letter1" runat="server" /></td>
            <td><asp:Label ID="Number2" runat="server" Text="2" /><br /><asp:Label ID="Letter2" runat="server" /></td>
            <td><asp:Label ID="Number3" runat="server" Text="3" /><br /><asp:Label ID="Letter3" runat="server" /></td>
            <td><asp:Label ID="Number4" runat="server" Text="4" /><br /><asp:Label ID="Letter4" runat="server" /></td>
            <td><asp:Label ID="Number5" runat="server" Text="5" /><br /><asp:Label ID="Letter5" runat="server" /></td>
            <td><asp:Label ID="Number6" runat="server" Text="6" /><br /><asp:Label ID="Letter6" runat="server" /></td>
            <td><asp:Label ID="Number7" runat="server" Text="7" /><br /><asp:Label ID="Letter7" runat="server" /></td>
            <td><asp:Label ID="Number8" runat="server" Text="8" /><br /><asp:Label ID="Letter8" runat="server" /></td>
            <td><asp:Label ID="Number9" runat="server" Text="9" /><br /><asp:Label ID="Letter9" runat="server" /></td>
        </tr></table>
        <asp:LinkButton ID="GeneratePinNoButton" runat="server">Generate a new Pin number</asp:LinkButton>
        <telerik:RadButton ID="LogonButton" runat="server" Skin="Windows7" Text="Logon" />
        <br /><asp:Label ID="StatusLabel" runat="server" Height="15px">Status: Awaiting Login</asp:Label>
    </div>
    </form>
</body>
</html>
