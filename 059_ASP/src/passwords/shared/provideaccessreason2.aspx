<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="provideaccessreason2.aspx.vb" Inherits="passwords_shared_provideaccessreason2" %>

<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <div id="outerPageContainer" class="outerPageContainer">
    <div class="title">Provide Access Reason</div>
    <div style="padding: 10px;">
        The Password List <strong>'<asp:Label ID="PasswordList" runat="server" />'</strong> requires a reason why you need to access its passwords. Please specify one and click on the 'Continue' button.
        <br /><br />
        <asp:TextBox ID="Reason" runat="server" Rows="5" Width="400px" TextMode="MultiLine" />
        <asp:RequiredFieldValidator ID="ReasonValidator" runat="server" ControlToValidate="Reason" Display="None" ErrorMessage="Please specify a reason for accessing the password." />
    </div>
    <div style="text-align: center;">
        <telerik:RadButton ID="ContinueButton" runat="server" Text="Continue" />
    </div>
    <asp:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="true" ShowSummary="false" />
    </div>
    </form>
</body>
</html>
