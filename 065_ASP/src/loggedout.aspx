<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="loggedout.aspx.designer.vb" Inherits="loggedout" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.0 Transitional//EN" "http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title>Passwordstate</title>
    <script type="text/javascript">
        // the logged out notice (which signs the session out) in place of the popup window
        window.onload = function () { window.location.href = '/loggedoutpopup.aspx' + window.location.search; };
    </script>
</head>
<body style="background-image: url('/images/bkg_header.png'); background-repeat: repeat-x; background-color: #186792;">
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <!-- Animation Effects on the RadWindowManager caused fonts in IE to be a bit blurry, so I've had to remove - don't add back -->
    <telerik:RadWindowManager ID="PopupWindow" runat="server" Skin="Windows7" VisibleStatusbar="False" Modal="False" Behaviors="Resize, Move" VisibleTitlebar="True" ReloadOnShow="False" DestroyOnClose="True" ShowContentDuringLoad="False" KeepInScreenBounds="True" />
    <div>
    
    </div>
    </form>
</body>
</html>
