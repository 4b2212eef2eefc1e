<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="preferences.aspx.vb" Inherits="navigation_preferences" EnableSessionState="True" %>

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
<telerik:radscriptmanager id="RadScriptManager1" runat="server">
</telerik:radscriptmanager>
<telerik:radajaxmanager id="RadAjaxManager1" runat="server">
</telerik:radajaxmanager>
        <div align="right" style="width:280px">
        </div>
    </div>
    </form>
</body>
</html>
