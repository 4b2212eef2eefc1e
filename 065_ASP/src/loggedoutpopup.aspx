<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="loggedoutpopup.aspx.vb" Inherits="loggedoutpopup" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.4.4.min.js"></script>
    <title></title>
    <script type="text/javascript">
        function LogBackIn() { top.location.href = '/'; }
        function CloseBrowserTab() { top.close(); }
    </script>
</head>
<body class="helpBody">
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
            <div class="title">Logged Out</div>
            <p>You have been logged out.</p>
            <div>
                <div>
                    <telerik:RadButton ID="LoginButton" runat="server" Skin="Windows7" Text="Log Back In" OnClientClicked="LogBackIn" AutoPostBack="False" />
                    <span id="CloseButtonContainer">
                    <telerik:RadButton ID="CloseButton" runat="server" Skin="Windows7" Text="Close Browser Tab" OnClientClicked="CloseBrowserTab" AutoPostBack="False" />
                    </span>
                </div>
            </div>
        </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
