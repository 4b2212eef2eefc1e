<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="dbroleupdaterequired.aspx.vb" Inherits="error_dbroleupdaterequired" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">
    <link rel="shortcut icon" href="~/images/favicon.ico" />
    <link href="~/App_Themes/stylesheetv6.css" rel="stylesheet" type="text/css" />
<script src="/App_JScript/jquery-1.8.2.min.js" type="text/javascript"></script>
    <title>Passwordstate</title>
    <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1"></telerik:RadCodeBlock>
</head>
<body style="background-color: #249fd9;">
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <div id="centered">
        <img id="Logo" runat="server" src="/images/logos/dialog_logo.png" alt="" />
        <div class="titleUnderline">&nbsp;Database Role Update Required</div>
        <div style="text-align: left; padding-top: 5px; padding-left: 10px;">
            As you are using a build of Passwordstate prior to 5100, a database Role update is required for the 'passwordstate5_user' SQL Account.
            <br /><br />
            Please ask your database administrator to execute the following SQL Script against your Passwordstate database server:
            <br /><br />
            <div style="color: Red;">
            <asp:Label ID="InitialCatalog" runat="server" /><br />
            exec sp_addrolemember N'db_owner', N'<asp:Label ID="UserID1" runat="server" />'
            <br />
            exec sp_droprolemember N'db_datareader', N'<asp:Label ID="UserID2" runat="server" />'
            <br />
            exec sp_droprolemember N'db_datawriter', N'<asp:Label ID="UserID3" runat="server" />'
            </div>
            <br />
            <telerik:RadButton ID="BeginUpgradeButton" runat="server" Text="Begin Upgrade" />
        </div>
    </div>
    <telerik:RadCodeBlock runat="server" ID="RadCodeBlock2"></telerik:RadCodeBlock>
    </form>
</body>
</html>
