<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="uapnotconfirmed.aspx.vb" Inherits="uapnotconfirmed" %>

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title>Passwordstate</title>
    <style type="text/css">
    html, body, form 
    {
	    height:100%;
	    margin:0;
	    padding:0;
	    overflow:hidden;
    }
</style>
</head>
<body style="background-image: url('/images/bkg_header.png'); background-repeat: repeat-x; background-color: #186792;">
    <form id="form1" runat="server">
    <img id="PasswordstateLogo" runat="server" src="/images/logos/passwordstate_logo.png" style="float: left;" alt="" />
    <div style="clear: both; background-color: #ffffff; padding: 20px;">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/viewpasswords2.gif" />&nbsp;User Acceptance Policy</div>
        <p>The User Acceptance Policy has not been accepted.</p>
        <asp:LinkButton ID="ContinueButton" runat="server" style="text-decoration: underline;" OnClientClick="document.location.href = '/';return false;">Passwordstate Login</asp:LinkButton>
    </div>
    </form>
</body>
</html>
