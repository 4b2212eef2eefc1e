<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="add.aspx.vb" Inherits="admin_securityadmins_add" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head ID="Head1" runat="server">
    <link Href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" runat="server" />
    <title></title>
</head>
<body>
<form ID="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxPanel ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel" runat="server">
        <div class="title"><asp:Image ID="Image2" ImageUrl="~/images/securityadministrators.png" ImageAlign="TextTop" runat="server" /> Add Security Administrator</div>
        <table>
        <tr><td valign="top">
            Search For:
            <asp:RadioButtonList ID="SearchForRadioButton" runat="server" RepeatDirection="Horizontal" AutoPostBack="true" CausesValidation="false">
                <asp:ListItem Text="Users" Value="User" Selected="True" />
                <asp:ListItem Text="Security Groups" Value="SecurityGroup" />
            </asp:RadioButtonList>
            <asp:TextBox ID="SearchTextBox" runat="server" Width="218px" MaxLength="50" />
            <asp:ImageButton ID="SearchButton" runat="server" ImageUrl="~/images/search.png" ImageAlign="AbsMiddle" CausesValidation="false" />
            <telerik:RadListBox ID="SearchResultsListBox" runat="server" Width="250px" Height="300px" Skin="Windows7" />
        </td><td valign="top">
            Roles :
            <telerik:RadListBox ID="RolesListBox" CheckBoxes="True" Width="200px" Skin="Windows7" BorderStyle="None" BorderWidth="0px" runat="server">
                <Items>
                    <telerik:RadListBoxItem Text="User Accounts" Value="Role_UserAccounts" ImageUrl="~/images/group.png" />
                    <telerik:RadListBoxItem Text="Security Administrators" Value="Role_SecurityAdministrators" ImageUrl="~/images/securityadministrators.png" />
                    <telerik:RadListBoxItem Text="Security Groups" Value="Role_SecurityGroups" ImageUrl="~/images/securitygroups.png" />
                    <telerik:RadListBoxItem Text="Password Lists" Value="Role_PasswordLists" ImageUrl="~/images/sharedlistreporting.gif" />
                    <telerik:RadListBoxItem Text="Reporting" Value="Role_Reporting" ImageUrl="~/images/report.png" />
                    <telerik:RadListBoxItem Text="Export All Passwords" Value="Role_ExportPasswords" ImageUrl="~/images/export.png" />
                    <telerik:RadListBoxItem Text="Auditing" Value="Role_Auditing" ImageUrl="~/images/tree_auditing.png" />
                    <telerik:RadListBoxItem Text="Email Templates" Value="Role_EmailTemplates" ImageUrl="~/images/email.png" />
                    <telerik:RadListBoxItem Text="Password Strength Policy" Value="Role_PasswordStrengthPolicy" ImageUrl="~/images/passwordstrength.png" />
                    <telerik:RadListBoxItem Text="Bad Passwords" Value="Role_BadPasswords" ImageUrl="~/images/badpasswords.png" />
                    <telerik:RadListBoxItem Text="Password Generator" Value="Role_PasswordGenerator" ImageUrl="~/images/passwordgenerator.png" />
                    <telerik:RadListBoxItem Text="Active Directory Domains" Value="Role_ADDomains" ImageUrl="~/images/useracceptance.gif" />
                    <telerik:RadListBoxItem Text="System Settings" Value="Role_SystemSettings" ImageUrl="~/images/systemsettings.png" />
                    <telerik:RadListBoxItem Text="Emergency Access" Value="Role_EmergencyAccess" ImageUrl="~/images/tab_accesspermissions.png" Checked="True" />
                    <telerik:RadListBoxItem Text="Licensing" Value="Role_Licensing" ImageUrl="~/images/license.gif" />
                </Items>
            </telerik:RadListBox>
        </td></tr>
        </table>
        <asp:Label ID="StatusLabel" runat="server" />
        <div style="margin-top: 8px;">
            <asp:LinkButton ID="CancelButton" CssClass="stLink" CausesValidation="False" runat="server">Cancel</asp:LinkButton> |
            <asp:LinkButton ID="SaveButton" CssClass="stLink" runat="server">Save</asp:LinkButton>
        </div>
        <asp:RequiredFieldValidator ID="SearchResultsValidator" runat="server" ControlToValidate="SearchResultsListBox" Display="None" ErrorMessage="Please select a user or security group" />
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="True" ShowSummary="False" />
    </telerik:RadAjaxPanel>
</form>
</body>
</html>
