<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="annualmaintenance.aspx.vb" Inherits="help_annualmaintenance" %>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
<title>Passwordstate</title>
<style type="text/css">
    html, body, form 
    {
	    height:100%;
	    margin:0;
	    padding:0;
	    overflow:auto;
    }

</style>
</head>
<body style="background-image: url('/images/bkg_header.png'); background-repeat: repeat-x; background-color: #186792;">
<form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <img id="PasswordstateLogo" runat="server" src="/images/logos/passwordstate_logo.png" alt="Passwordstate Home Page" style="float: left;" border="0" />
    <div style="clear: both;">
        <asp:Image ID="Image2" runat="server" ImageUrl="~/images/license.gif" ImageAlign="AbsBottom" />&nbsp;Annual Maintenance
    </div>
</form>            
</body>
</html>
