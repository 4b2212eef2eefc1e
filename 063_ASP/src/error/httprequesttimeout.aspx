<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="httprequesttimeout.aspx.vb" Inherits="error_httprequesttimeout" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title>Passwordstate</title>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel runat="server" ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">
         <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/error.gif" ImageAlign="AbsBottom" />&nbsp;Update Check Failed</div> 
    <div class="line" style="width: 200px; margin-top: 2px;"></div>  
        <br />
        <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">
        The check for a new build timed out: <%= HttpUtility.HtmlEncode(Request.QueryString("ErrorCode")) %>
        </telerik:RadCodeBlock>
        <table>
            <tr><td>Check for new builds:</td><td>
                <telerik:RadComboBox ID="CheckForNewUpdates" runat="server">
                    <Items>
                        <telerik:RadComboBoxItem Text="Do not check for new builds" Value="0" />
                        <telerik:RadComboBoxItem Text="Every 7 Days" Value="7" />
                        <telerik:RadComboBoxItem Text="Every 14 Days" Value="14" />
                        <telerik:RadComboBoxItem Text="Every 30 Days" Value="30" />
                    </Items>
                </telerik:RadComboBox></td></tr>
            <tr><td>Proxy Server:</td><td><asp:TextBox ID="ProxyServer" runat="server" /></td></tr>
            <tr><td>Proxy UserName:</td><td><asp:TextBox ID="ProxyUserName" runat="server" /></td></tr>
            <tr><td>Proxy Password:</td><td><asp:TextBox ID="ProxyPassword" runat="server" TextMode="Password" /></td></tr>
        </table>
        <telerik:RadButton ID="SaveButton" runat="server" Text="Save" />
        </div>
        </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
