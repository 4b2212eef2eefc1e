<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="edit.aspx.vb" Inherits="passwords_templates_edit" %>

<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheetv6.css" rel="stylesheet" type="text/css" />
    <title></title>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <div class="title">Password List Template</div>
    <table>
        <tr><td>Template Name:</td><td><asp:TextBox ID="PasswordList" runat="server" MaxLength="255" Width="300px" /></td></tr>
        <tr><td>Authentication:</td><td>
            <telerik:RadComboBox ID="AuthenticationType" runat="server" Width="300px">
                <Items>
                    <telerik:RadComboBoxItem Text="None Required" Value="0" Selected="true" />
                    <telerik:RadComboBoxItem Text="Use Separate Password" Value="1" />
                    <telerik:RadComboBoxItem Text="Use Active Directory Authentication" Value="2" />
                    <telerik:RadComboBoxItem Text="Use ScramblePad Authentication" Value="3" />
                    <telerik:RadComboBoxItem Text="Use Forms Based Authentication" Value="4" />
                </Items>
            </telerik:RadComboBox>
            <asp:CheckBox ID="AuthenticationPerSession" runat="server" Text="Authenticate once per session" /></td></tr>
        <tr><td><asp:CheckBox ID="PreventPasswordReuseCheckBox" runat="server" Text="Prevent password reuse" /></td>
            <td><asp:TextBox ID="PreventPasswordReuse" runat="server" Text="5" Width="40px" /> previous passwords</td></tr>
        <tr><td><asp:CheckBox ID="ExpiryDateResetOption" runat="server" Text="Reset expiry date on change" /></td>
            <td><asp:TextBox ID="ResetExpiryDate" runat="server" Text="0" Width="40px" /> days</td></tr>
        <tr><td><asp:CheckBox ID="SetExpiryDateOption" runat="server" Text="Set expiry date on new passwords" /></td>
            <td><asp:TextBox ID="SetExpiryDate" runat="server" Text="0" Width="40px" /> days</td></tr>
        <tr><td>Password Strength Policy:</td><td><telerik:RadComboBox ID="PasswordStrengthComboBox" runat="server" Width="300px" /></td></tr>
        <tr><td>Password Generator:</td><td><telerik:RadComboBox ID="PasswordGeneratorComboBox" runat="server" Width="300px" /></td></tr>
    </table>
    <asp:LinkButton ID="SaveButton" runat="server" Text="Save" />
    </form>
</body>
</html>
