<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="template.aspx.vb" Inherits="help_template" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.4.4.min.js"></script>
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server" />
</head>
<body class="helpBody">
    <form id="form1" runat="server">
     <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" Skin="Windows7" AutoTooltipify="true" OffsetY="15" AutoCloseDelay="20000" Position="BottomRight" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
     <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
            <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">

         <div class="helpTitle"><asp:Image ID="Image1" runat="server" ImageUrl="~/images/helpicon.png" ImageAlign="TextTop" />&nbsp;Help</div>
         <telerik:RadButton ID="CloseButton" runat="server" Skin="Windows7" Text="Close" OnClientClicked="Close_Window" />
        </div>
        </telerik:RadAjaxPanel>
        </div>
    </form>
</body>
</html>
