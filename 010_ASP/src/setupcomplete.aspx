<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="setupcomplete.aspx.vb" Inherits="setup_setupcomplete" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link rel="stylesheet" type="text/css" href="~/App_Themes/stylesheet.css" />
    <title></title>
</head>
<body class="helpBody">
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server">
    </telerik:RadScriptManager>
    <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server"></telerik:RadToolTipManager>
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
    </telerik:RadAjaxManager>
    <telerik:RadAjaxPanel ID="MainPanel" runat="server">
        <div class="helpTitle"><asp:Image ID="Image1" runat="server" ImageUrl="~/images/setup_complete.png" ImageAlign="TextTop" />Setup Complete</div>
        <p>Setup is complete.</p>
        <asp:LinkButton ID="StartButton" runat="server" CssClass="stLink" CausesValidation="False" OnClientClick="top.location.href = '/'; return false;">Start</asp:LinkButton>
    </telerik:RadAjaxPanel>
    </form>
</body>
</html>
