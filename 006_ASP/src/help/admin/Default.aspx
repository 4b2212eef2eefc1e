<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="default.aspx.vb" Inherits="help_admin_default" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
<title>Passwordstate</title>
</head>
<body class="helpBody">
    <form id="form1" runat="server">
        <div class="helpTitle">Administration Help</div>
    </form>
</body>
</html>
