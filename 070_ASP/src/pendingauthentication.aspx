<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="pendingauthentication.aspx.vb" Debug="true" Inherits="navigation_pendingauthentication" ValidateRequest="true" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
<link href="~/App_Themes/nav_passwords.css" rel="stylesheet" type="text/css" />
<title></title>
</head>
<body>
<form id="form1" runat="server">
<div>
<telerik:RadScriptManager ID="RadScriptManager1" runat="server">
</telerik:RadScriptManager>
<telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
</telerik:RadAjaxManager>
</div>
</form>
</body>
</html>
