<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="notifypendingaccessrequests.aspx.vb" Inherits="passwords_shared_notifypendingaccessrequests" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.4.4.min.js"></script>
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script type="text/javascript">
        // Postpone's click still posts back (PostponeButton_Click), which calls Cancel_Clicked() again to close the window.
        function Cancel_Clicked(sender) { if (!sender) window.close(); }
        // The first pending request (cs_lib.CheckPendingAccessRequest) opens in the window that opened this one.
        function ViewRequests_Clicked() {
            window.opener.location.href = '/passwords/shared/accessrequestprep.aspx?AccessRequestID=<%= HttpUtility.UrlEncode(CStr(Session("AccessRequestID"))) %>';
            window.close();
        }
    </script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
<telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" Skin="Windows7" AutoTooltipify="true" OffsetY="15" Position="BottomRight" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">
     
    <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/requestaccess.png" />&nbsp;&nbsp;Pending Access Requests</div>
    <div style="text-align: center; padding-top: 15px;">
    <telerik:RadButton ID="PostponeButton" runat="server" Text="Postpone" Skin="Windows7" OnClientClicked="Cancel_Clicked" />
    <telerik:RadButton ID="YesButton" runat="server" Text="Yes Please" Skin="Windows7" OnClientClicked="ViewRequests_Clicked" />	
    </div>
     </div>
    </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
