<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="web.Master.vb" Inherits="admin_users_add" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
</head>
<body>
<form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/useraccount.png" ImageAlign="TextTop" /> Add User Account</div>
        <table>
            <tr><td><asp:Label ID="Label5" runat="server" Text="UserID" /></td><td><asp:TextBox ID="UserID" runat="server" Width="250px" MaxLength="255" /></td></tr>
            <tr><td><asp:Label ID="Label1" runat="server" Text="First Name" /></td><td><asp:TextBox ID="FirstName" runat="server" Width="250px" MaxLength="100" /></td></tr>
            <tr><td><asp:Label ID="Label3" runat="server" Text="Surname" /></td><td><asp:TextBox ID="Surname" runat="server" Width="250px" MaxLength="100" /></td></tr>
            <tr><td><asp:Label ID="Label4" runat="server" Text="Email Address" /></td><td><asp:TextBox ID="EmailAddress" runat="server" Width="250px" MaxLength="255" /></td></tr>
            <tr><td><asp:Label ID="Label7" runat="server" Text="Locale" /></td><td><telerik:RadComboBox ID="LocaleComboBox" runat="server" Skin="Windows7" Width="350px" MaxHeight="300px" /></td></tr>
        </table>
        <div id="AD_UI1" runat="server"><asp:Label ID="Label2" runat="server" Text="Domain" /> <telerik:RadComboBox ID="ADDomainComboBox" runat="server" Skin="Windows7" Width="250px" /></div>
        <div id="AD_UI2" runat="server"><asp:Label ID="Label6" runat="server" Text="Password" /> <asp:TextBox ID="Password" runat="server" Width="250px" MaxLength="255" TextMode="Password" /></div>
        <div style="margin-top: 8px;">
            <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink" CausesValidation="False">Cancel</asp:LinkButton> |
            <asp:LinkButton ID="SaveAddButton" runat="server" CssClass="stLink">Save &amp; Add Another</asp:LinkButton> |
            <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink">Save</asp:LinkButton>
        </div>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator5" runat="server" ControlToValidate="UserID" Display="None" ErrorMessage="UserID is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="FirstName" Display="None" ErrorMessage="First Name is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator2" runat="server" ControlToValidate="Surname" Display="None" ErrorMessage="Surname is a required field" />
        <asp:RequiredFieldValidator ID="Password_RequiredFieldValidator" runat="server" ControlToValidate="Password" Display="None" ErrorMessage="Password is a required field" />
        <asp:RegularExpressionValidator ID="EmailValidate" runat="server" ControlToValidate="EmailAddress" Display="None" ErrorMessage="Please specify a valid email address" ValidationExpression="\w+([-+.']\w+)*@\w+([-.]\w+)*\.\w+([-.]\w+)*" />
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="True" ShowSummary="False" />
    </telerik:RadAjaxPanel>
</form>
</body>
</html>
