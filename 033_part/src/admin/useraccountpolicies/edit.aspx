<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="edit.aspx.vb" Inherits="admin_useraccountpolicies_edit" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server"></telerik:RadCodeBlock>
</head>
<body>
<form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/useraccountpolicies.png" ImageAlign="TextTop" /> Edit User Account Policy</div>
        <table>
            <tr><td><asp:Label ID="Label1" runat="server" Text="Policy Name" /></td><td><asp:TextBox ID="PolicyName" runat="server" Width="300px" MaxLength="255" /></td></tr>
            <tr><td><asp:Label ID="Label3" runat="server" Text="Policy Description" /></td><td><asp:TextBox ID="PolicyDescription" runat="server" Width="300px" MaxLength="1000" /></td></tr>
            <tr><td>Password Visibility</td><td><telerik:RadComboBox ID="PasswordVisibility" runat="server" Skin="Windows7" Width="250px"><Items><telerik:RadComboBoxItem Text="Ignore" Value="" /><telerik:RadComboBoxItem Text="Visible" Value="True" /><telerik:RadComboBoxItem Text="Mask" Value="False" /></Items></telerik:RadComboBox></td></tr>
            <tr><td>Auto Generate Passwords</td><td><telerik:RadComboBox ID="AutoGeneratePasswords" runat="server" Skin="Windows7" Width="250px"><Items><telerik:RadComboBoxItem Text="Ignore" Value="" /><telerik:RadComboBoxItem Text="Yes" Value="True" /><telerik:RadComboBoxItem Text="No" Value="False" /></Items></telerik:RadComboBox></td></tr>
            <tr><td>Search Stickiness</td><td><telerik:RadComboBox ID="EnableSearchStickiness" runat="server" Skin="Windows7" Width="250px"><Items><telerik:RadComboBoxItem Text="Ignore" Value="" /><telerik:RadComboBoxItem Text="Yes" Value="True" /><telerik:RadComboBoxItem Text="No" Value="False" /></Items></telerik:RadComboBox></td></tr>
            <tr><td>Actions Toolbar</td><td><telerik:RadComboBox ID="ShowActionsToolbar" runat="server" Skin="Windows7" Width="250px"><Items><telerik:RadComboBoxItem Text="Ignore" Value="" /><telerik:RadComboBoxItem Text="Bottom" Value="1" /><telerik:RadComboBoxItem Text="Top" Value="2" /><telerik:RadComboBoxItem Text="Bottom &amp; Top" Value="3" /></Items></telerik:RadComboBox></td></tr>
            <tr><td>Click to Open Navigation Menu</td><td><telerik:RadComboBox ID="ClickToOpenNavMenu" runat="server" Skin="Windows7" Width="250px"><Items><telerik:RadComboBoxItem Text="Ignore" Value="" /><telerik:RadComboBoxItem Text="Yes" Value="True" /><telerik:RadComboBoxItem Text="No" Value="False" /></Items></telerik:RadComboBox></td></tr>
            <tr><td>Locale</td><td><telerik:RadComboBox ID="LocaleComboBox" runat="server" Skin="Windows7" Width="350px" MaxHeight="300px" /></td></tr>
            <tr><td>Authentication</td><td><telerik:RadComboBox ID="AuthenticationOption" runat="server" Skin="Windows7" Width="250px"><Items><telerik:RadComboBoxItem Text="Ignore" Value="" /><telerik:RadComboBoxItem Text="Use the System Wide Authentication Settings" Value="Use the System Wide Authentication Settings" /><telerik:RadComboBoxItem Text="Passthrough AD Authentication" Value="Passthrough AD Authentication" /><telerik:RadComboBoxItem Text="Google Authenticator" Value="Google Authenticator" /><telerik:RadComboBoxItem Text="RSA SecurID Authentication" Value="RSA SecurID Authentication" /><telerik:RadComboBoxItem Text="ScramblePad Authentication" Value="ScramblePad Authentication" /><telerik:RadComboBoxItem Text="Manual AD Authentication" Value="Manual AD Authentication" /><telerik:RadComboBoxItem Text="Manual AD and Google Authenticator" Value="Manual AD and Google Authenticator" /><telerik:RadComboBoxItem Text="Manual AD and RSA SecurID Authentication" Value="Manual AD and RSA SecurID Authentication" /><telerik:RadComboBoxItem Text="Manual AD and ScramblePad Authentication" Value="Manual AD and ScramblePad Authentication" /><telerik:RadComboBoxItem Text="Separate Password" Value="Separate Password" /></Items></telerik:RadComboBox></td></tr>
            <tr><td>Passwords Grid Header</td><td><telerik:RadComboBox ID="P_ShowHeader" runat="server" Skin="Windows7" Width="250px"><Items><telerik:RadComboBoxItem Text="Ignore" Value="" /><telerik:RadComboBoxItem Text="Yes" Value="True" /><telerik:RadComboBoxItem Text="No" Value="False" /></Items></telerik:RadComboBox></td></tr>
            <tr><td>Passwords Grid Filters</td><td><telerik:RadComboBox ID="P_ShowFilters" runat="server" Skin="Windows7" Width="250px"><Items><telerik:RadComboBoxItem Text="Ignore" Value="" /><telerik:RadComboBoxItem Text="Yes" Value="True" /><telerik:RadComboBoxItem Text="No" Value="False" /></Items></telerik:RadComboBox></td></tr>
            <tr><td>Recent Activity Header</td><td><telerik:RadComboBox ID="RA_ShowHeader" runat="server" Skin="Windows7" Width="250px"><Items><telerik:RadComboBoxItem Text="Ignore" Value="" /><telerik:RadComboBoxItem Text="Yes" Value="True" /><telerik:RadComboBoxItem Text="No" Value="False" /></Items></telerik:RadComboBox></td></tr>
            <tr><td>Recent Activity Visible</td><td><telerik:RadComboBox ID="RA_Visible" runat="server" Skin="Windows7" Width="250px"><Items><telerik:RadComboBoxItem Text="Ignore" Value="" /><telerik:RadComboBoxItem Text="Yes" Value="True" /><telerik:RadComboBoxItem Text="No" Value="False" /></Items></telerik:RadComboBox></td></tr>
            <tr><td>Pager Style</td><td><telerik:RadComboBox ID="PagerStyle" runat="server" Skin="Windows7" Width="250px"><Items><telerik:RadComboBoxItem Text="Ignore" Value="" /><telerik:RadComboBoxItem Text="Advanced" Value="0" /><telerik:RadComboBoxItem Text="Next Previous and Numeric" Value="1" /><telerik:RadComboBoxItem Text="Numeric" Value="2" /><telerik:RadComboBoxItem Text="Next Previous" Value="3" /></Items></telerik:RadComboBox></td></tr>
            <tr><td>Charts Visible</td><td><telerik:RadComboBox ID="Charts_Visible" runat="server" Skin="Windows7" Width="250px"><Items><telerik:RadComboBoxItem Text="Ignore" Value="" /><telerik:RadComboBoxItem Text="Yes" Value="True" /><telerik:RadComboBoxItem Text="No" Value="False" /></Items></telerik:RadComboBox></td></tr>
            <tr><td>Hide Favorite Passwords</td><td><telerik:RadComboBox ID="HideFavoritePasswords" runat="server" Skin="Windows7" Width="250px"><Items><telerik:RadComboBoxItem Text="Ignore" Value="" /><telerik:RadComboBoxItem Text="Yes" Value="True" /><telerik:RadComboBoxItem Text="No" Value="False" /></Items></telerik:RadComboBox></td></tr>
            <tr><td>Statistics Visible</td><td><telerik:RadComboBox ID="Statistics_Visible" runat="server" Skin="Windows7" Width="250px"><Items><telerik:RadComboBoxItem Text="Ignore" Value="" /><telerik:RadComboBoxItem Text="Yes" Value="True" /><telerik:RadComboBoxItem Text="No" Value="False" /></Items></telerik:RadComboBox></td></tr>
            <tr><td>Statistics Graph Type</td><td><telerik:RadComboBox ID="StatisticsGraphType" runat="server" Skin="Windows7" Width="250px"><Items><telerik:RadComboBoxItem Text="Ignore" Value="" /><telerik:RadComboBoxItem Text="Bar" Value="Bar" /><telerik:RadComboBoxItem Text="Line" Value="Line" /><telerik:RadComboBoxItem Text="Area" Value="Area" /></Items></telerik:RadComboBox></td></tr>
            <tr><td>Statistics Graph Stacked</td><td><telerik:RadComboBox ID="StatisticsGraphStacked" runat="server" Skin="Windows7" Width="250px"><Items><telerik:RadComboBoxItem Text="Ignore" Value="" /><telerik:RadComboBoxItem Text="Yes" Value="True" /><telerik:RadComboBoxItem Text="No" Value="False" /></Items></telerik:RadComboBox></td></tr>
            <tr><td>Statistics Graph Theme</td><td><telerik:RadComboBox ID="StatisticsGraphTheme" runat="server" Skin="Windows7" Width="250px"><Items><telerik:RadComboBoxItem Text="Ignore" Value="" /><telerik:RadComboBoxItem Text="Default" Value="Default" /><telerik:RadComboBoxItem Text="Metro" Value="Metro" /></Items></telerik:RadComboBox></td></tr>
        </table>
        <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink" CausesValidation="False">Cancel</asp:LinkButton> |
        <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink">Save</asp:LinkButton>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="PolicyName" Display="None" ErrorMessage="Policy Name is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator2" runat="server" ControlToValidate="PolicyDescription" Display="None" ErrorMessage="Policy Description is a required field" />
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="True" ShowSummary="False" />
    </telerik:RadAjaxPanel>
    <div id="PopUpMessage" runat="server" class="popupmessage"></div>
</form>
</body>
</html>
