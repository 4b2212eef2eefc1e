<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="aderror.aspx.vb" Inherits="error_aderror" %>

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
         <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/error.gif" ImageAlign="AbsBottom" />&nbsp;Active Directory Error</div> 
    <div class="line" style="width: 200px; margin-top: 2px;"></div>  
        <br />
        <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">
            <strong>NetBIOS Name: </strong><%= Server.HtmlEncode(Request.QueryString("NetBIOSName")) %>
            <br />
            <strong>LDAP Query String: </strong><%= Server.HtmlEncode(Request.QueryString("DomainName")) %>
        </telerik:RadCodeBlock>
        <ul>
            <li><asp:Image ID="Image1" runat="server" ImageUrl="~/images/AppPoolHelp1.png" /></li>
            <li style="padding-top: 5px;">Select ‘Custom account’ and then specify the appropriate account details such as the example provided in the following screenshot:<br />
                <asp:Image ID="Image3" runat="server" ImageUrl="~/images/AppPoolHelp2.png" /></li>
            <li><asp:Image ID="Image4" runat="server" ImageUrl="~/images/WindowsServiceHelp.png" /></li>
        </ul>
        </div>
        </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
