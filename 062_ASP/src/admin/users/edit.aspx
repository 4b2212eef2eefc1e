<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="edit.aspx.vb" Inherits="admin_users_edit" %>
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
    <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" Skin="Windows7" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" EnableHistory="True" />
    <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/group.png" ImageAlign="TextTop" /> Edit User Account - <asp:Label ID="UserLabel" runat="server" Text="" /></div>
        <telerik:RadCodeBlock ID="RadCodeBlock2" runat="server"></telerik:RadCodeBlock>
        <telerik:RadTabStrip ID="RadTabStrip1" runat="server" Orientation="HorizontalTop" Width="809px" SelectedIndex="0" MultiPageID="RadMultiPage1" Skin="Windows7" CausesValidation="False">
            <Tabs>
                <telerik:RadTab Text="Account Details" />
                <telerik:RadTab Text="Miscellaneous" />
                <telerik:RadTab Text="Email Notifications" />
                <telerik:RadTab Text="Tab Security" />
                <telerik:RadTab Text="Authentication Options" />
            </Tabs>
        </telerik:RadTabStrip>
        <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0" Width="805px" CssClass="multiPage">
            <telerik:RadPageView ID="AccountDetailsPage" runat="server">
                <table>
                    <tr><td><asp:Label ID="Label5" runat="server" Text="UserID" /></td><td><asp:Label ID="UserID" runat="server" Text="" /></td></tr>
                    <tr><td><asp:Label ID="Label1" runat="server" Text="First Name" /></td><td><asp:TextBox ID="FirstName" runat="server" Width="283px" MaxLength="50" /></td></tr>
                    <tr><td><asp:Label ID="Label3" runat="server" Text="Surname" /></td><td><asp:TextBox ID="Surname" runat="server" Width="283px" MaxLength="50" /></td></tr>
                    <tr><td><asp:Label ID="Label4" runat="server" Text="Email Address" /></td><td><asp:TextBox ID="EmailAddress" runat="server" Width="283px" MaxLength="100" /></td></tr>
                    <tr><td><asp:Label ID="Label2" runat="server" Text="Created" /></td><td><asp:Label ID="CreatedLabel" runat="server" Text="" /></td></tr>
                    <tr><td><asp:Label ID="Label6" runat="server" Text="Role" /></td><td><asp:Image ID="RoleImage" runat="server" BorderWidth="0px" /> <asp:Label ID="RoleLabel" runat="server" /></td></tr>
                    <tr><td><asp:Label ID="Label8" runat="server" Text="Status" /></td><td><asp:Image ID="StatusImage" runat="server" BorderWidth="0px" /> <asp:Label ID="StatusLabel" runat="server" /></td></tr>
                </table>
                <div id="AD_UI1" runat="server"><asp:Label ID="Label7" runat="server" Text="Password" /> <asp:TextBox ID="Password" runat="server" Width="283px" MaxLength="100" TextMode="Password" AutoCompleteType="Disabled" /></div>
            </telerik:RadPageView>
            <telerik:RadPageView ID="MiscellaneousPage" runat="server">
                Password Visibility:
                <asp:RadioButtonList ID="PasswordVisibilityRadio" runat="server" RepeatDirection="Horizontal">
                    <asp:ListItem Value="True" Selected="True" Text="Visible" />
                    <asp:ListItem Value="False" Text="Mask" />
                </asp:RadioButtonList>
                <asp:Label ID="Label11" runat="server" Text="Auto Generate New Password When Adding a New Record:" />
                <asp:RadioButtonList ID="AutoGeneratePasswordsRadio" runat="server" RepeatDirection="Horizontal">
                    <asp:ListItem Value="True" Text="Yes" />
                    <asp:ListItem Value="False" Text="No" />
                </asp:RadioButtonList>
                <asp:Label ID="Label14" runat="server" Text="Enable Search Criteria Stickiness Across Password Screens:" />
                <asp:RadioButtonList ID="EnableSearchStickiness" runat="server" RepeatDirection="Horizontal">
                    <asp:ListItem Value="True" Text="Yes" />
                    <asp:ListItem Value="False" Text="No" />
                </asp:RadioButtonList>
                <asp:Label ID="Label12" runat="server" Text="Show the 'Actions' toolbar on the Passwords pages at the:" />
                <asp:RadioButtonList ID="ShowActionsToolbar" runat="server" RepeatDirection="Horizontal">
                    <asp:ListItem Value="1" Selected="True" Text="Bottom" />
                    <asp:ListItem Value="2" Text="Top" />
                    <asp:ListItem Value="3" Text="Bottom &amp; Top" />
                </asp:RadioButtonList>
                <asp:Label ID="Label10" runat="server" Text="When creating new Password Lists, base the settings and permissions on the following Template:" />
                <telerik:RadComboBox ID="DefaultPasswordListTemplate" runat="server" Skin="Windows7" Width="200px" AutoPostBack="True" CausesValidation="False" MaxHeight="220px">
                    <Items>
                        <telerik:RadComboBoxItem Text="Do not use template" Value="0" />
                        <telerik:RadComboBoxItem Text="" IsSeparator="True" />
                    </Items>
                </telerik:RadComboBox>
                <br />Locale:
                <telerik:RadComboBox ID="LocaleComboBox" runat="server" Skin="Windows7" Width="350px" MaxHeight="300px" Sort="Ascending" />
            </telerik:RadPageView>
            <telerik:RadPageView ID="NotificationsPage" runat="server">
                <telerik:RadButton ID="NotificationsButton" runat="server" Skin="Windows7" Text="Choose Email Notifications" />
                <asp:Label ID="UserHasNotificationGroups1" runat="server" ForeColor="#CC0033" Text="Please Note: Notifications have been set in the section 'Email Notification Groups'." />
                <br />Receive Daily Audit Report:
                <asp:Label ID="UserHasNotificationGroups2" runat="server" ForeColor="#CC0033" Text="Please Note: Notifications have been set in the section 'Email Notification Groups'." />
                <asp:RadioButtonList ID="ReceiveDailyAuditReport" runat="server" RepeatDirection="Horizontal">
                    <asp:ListItem Value="True" Selected="True" Text="Yes" />
                    <asp:ListItem Value="False" Text="No" />
                </asp:RadioButtonList>
                Notify of Expiring Passwords:
                <asp:Label ID="UserHasNotificationGroups3" runat="server" ForeColor="#CC0033" Text="Please Note: Notifications have been set in the section 'Email Notification Groups'." />
                <asp:RadioButtonList ID="NotifyExpiringPasswordsRadio" runat="server" RepeatDirection="Horizontal">
                    <asp:ListItem Value="True" Selected="True" Text="Yes" />
                    <asp:ListItem Value="False" Text="No" />
                </asp:RadioButtonList>
                <div id="ReportFrequency" runat="server" style="display: block;">
                    <telerik:RadComboBox ID="ExpiringPasswordsFrequencyCombo" runat="server" Skin="Windows7" Width="200px" />
                </div>
            </telerik:RadPageView>
            <telerik:RadPageView ID="SecureFeaturesPage" runat="server">
                <asp:Label ID="Label13" runat="server" Text="Secure access to the following Navigation Tabs using the authentication options below:" />
                <asp:CheckBoxList ID="TabsToSecure" runat="server" RepeatDirection="Horizontal">
                    <asp:ListItem Value="True" Text="Passwords" />
                    <asp:ListItem Value="True" Text="Password Generator" />
                    <asp:ListItem Value="True" Text="Expiring Passwords" />
                    <asp:ListItem Value="True" Text="Auditing" />
                    <asp:ListItem Value="True" Text="Preferences" />
                    <asp:ListItem Value="True" Text="Administration" />
                </asp:CheckBoxList>
                <telerik:RadAjaxPanel ID="RadAjaxPanel1" runat="server" Width="100%" Height="100%">
                    <telerik:RadComboBox ID="TabsAuthenticationType" runat="server" Skin="Windows7" CausesValidation="False" Width="307px" MaxHeight="220px">
                        <Items>
                            <telerik:RadComboBoxItem Text="None Required" Value="0" Selected="True" />
                            <telerik:RadComboBoxItem Text="" IsSeparator="True" />
                            <telerik:RadComboBoxItem Text="Use Separate Password" Value="1" />
                            <telerik:RadComboBoxItem Text="Use Active Directory Authentication" Value="2" />
                            <telerik:RadComboBoxItem Text="Use ScramblePad Authentication" Value="3" />
                            <telerik:RadComboBoxItem Text="Use Forms Based Authentication" Value="4" />
                        </Items>
                    </telerik:RadComboBox>
                    <div id="AuthPassword1" runat="server" style="display: block;">
                        <asp:TextBox ID="TabsPassword" runat="server" Width="300px" MaxLength="100" TextMode="Password" AutoCompleteType="Disabled" Enabled="False" />
                        <asp:ImageButton ID="GenerateTabsPasswordButton" runat="server" ImageUrl="~/images/generatepassword.png" ImageAlign="AbsMiddle" ToolTip="Click to generate a separate Password for the user to use." CausesValidation="False" />
                        <asp:ImageButton ID="EmailTabsPasswordButton" runat="server" ImageUrl="~/images/email.png" ImageAlign="AbsMiddle" ToolTip="Email the user their Tabs Password" CausesValidation="False" />
                    </div>
                </telerik:RadAjaxPanel>
            </telerik:RadPageView>
            <telerik:RadPageView ID="AuthenticationOptionsPage" runat="server">
                <telerik:RadComboBox ID="SecondaryAuthentication" runat="server" Skin="Windows7" CausesValidation="False" Width="300px" MaxHeight="300px">
                    <Items>
                        <telerik:RadComboBoxItem Text="Use the System Wide Authentication Settings" Value="-1" />
                        <telerik:RadComboBoxItem IsSeparator="True" />
                        <telerik:RadComboBoxItem Text="Use the default Passthrough AD Authentication" Value="0" />
                        <telerik:RadComboBoxItem Text="Use Manual AD Authentication only after logout" Value="1" />
                        <telerik:RadComboBoxItem Text="Use Manual AD Authentication always" Value="2" />
                        <telerik:RadComboBoxItem Text="Use ScramblePad Authentication" Value="3" />
                        <telerik:RadComboBoxItem Text="Use Separate Password" Value="4" />
                    </Items>
                </telerik:RadComboBox>
                <div id="AuthPassword2" runat="server" style="display: block;">
                    <asp:TextBox ID="SeparatePassword" runat="server" Width="300px" MaxLength="100" TextMode="Password" AutoCompleteType="Disabled" Enabled="False" />
                    <asp:ImageButton ID="GenerateSeparatePasswordButton" runat="server" ImageUrl="~/images/generatepassword.png" ImageAlign="AbsMiddle" ToolTip="Click to generate a separate Password for the user to use." CausesValidation="False" />
                    <asp:ImageButton ID="EmailSeparatePasswordButton" runat="server" ImageUrl="~/images/email.png" ImageAlign="AbsMiddle" ToolTip="Email the user their Authentication Password" CausesValidation="False" />
                </div>
                <asp:Label ID="Label9" runat="server" Text="Authentication Option Mandatory:" />
                <asp:RadioButtonList ID="AuthenticationOptionMandatory" runat="server" RepeatDirection="Horizontal">
                    <asp:ListItem Value="True" Text="Yes" />
                    <asp:ListItem Value="False" Text="No" />
                </asp:RadioButtonList>
                ScramblePad Pin:
                <asp:TextBox ID="ScramblePadPin" runat="server" Width="130px" TextMode="Password" Enabled="False" />
                <asp:ImageButton ID="GeneratePinButton" runat="server" ImageUrl="~/images/generatepassword.png" ImageAlign="AbsMiddle" ToolTip="Click to generate a new ScramblePad Pin Number - this will be saved as soon as you generate it." CausesValidation="False" />
                <asp:ImageButton ID="EmailScramblePadPinButton" runat="server" ImageUrl="~/images/email.png" ImageAlign="AbsMiddle" ToolTip="Email the user their Pin Number" CausesValidation="False" />
                <asp:Label ID="ScramblePadMinPinLength" runat="server" Text="(Minumum length is : )" />
            </telerik:RadPageView>
        </telerik:RadMultiPage>
        <div style="margin-top: 8px;">
            <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink" CausesValidation="False">Cancel</asp:LinkButton> |
            <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink">Save</asp:LinkButton>
        </div>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="FirstName" Display="None" ErrorMessage="First Name is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator2" runat="server" ControlToValidate="Surname" Display="None" ErrorMessage="Surname is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator3" runat="server" ControlToValidate="TabsPassword" Display="None" Enabled="False" ErrorMessage="Password is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator4" runat="server" ControlToValidate="SeparatePassword" Display="None" Enabled="False" ErrorMessage="Password is a required field" />
        <asp:RequiredFieldValidator ID="Password_RequiredFieldValidator" runat="server" ControlToValidate="Password" Display="None" ErrorMessage="Password is a required field" />
        <asp:RegularExpressionValidator ID="EmailValidate" runat="server" ControlToValidate="EmailAddress" Display="None" ValidationExpression="^([\w-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([\w-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$" ErrorMessage="Please specify a valid email address" />
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="True" ShowSummary="False" />
    </telerik:RadAjaxPanel>
    <div id="PopUpMessage" runat="server" class="popupmessage"></div>
</form>
</body>
</html>
