<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="accessrequestdenied.aspx.vb" Inherits="passwords_shared_accessrequestdenied" %>

<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
</head>
<body>
    <div class="title">Access Request Denied</div>
    <p>The Access Request for '<%= HttpUtility.HtmlEncode(Session("PasswordList")) %>' has been denied.</p>
</body>
</html>
