<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="edit.aspx.vb" Inherits="admin_templates_edit" %>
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
    <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" Skin="Windows7" AutoTooltipify="true" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/templates.png" ImageAlign="TextTop" /> Edit Password List Template</div>
        <telerik:RadTabStrip ID="RadTabStrip1" runat="server" Width="809px" SelectedIndex="0" MultiPageID="RadMultiPage1" Skin="Windows7" CausesValidation="False">
            <Tabs>
                <telerik:RadTab Text="Template Details" />
                <telerik:RadTab Text="Customize Fields" />
                <telerik:RadTab Text="Guide" />
            </Tabs>
        </telerik:RadTabStrip>
        <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0" Width="805px" CssClass="multiPage">
            <telerik:RadPageView ID="PasswordListDetailsPage" runat="server">
                <table>
                    <tr><td><asp:Label ID="Label1" runat="server" Text="Template Name" /></td><td><asp:TextBox ID="PasswordList" runat="server" Width="300px" MaxLength="255" /></td></tr>
                    <tr><td><asp:Label ID="Label3" runat="server" Text="Description" /></td><td><asp:TextBox ID="Description" runat="server" Width="300px" MaxLength="1000" /></td></tr>
                    <tr><td><asp:Label ID="Label4" runat="server" Text="Image" /></td><td>
                        <telerik:RadAjaxPanel ID="NodeImagePanel" runat="server"><asp:Image ID="NodeImage" runat="server" Visible="False" />
                        <telerik:RadComboBox ID="ImageComboBox" runat="server" Skin="Windows7" Width="307px" MaxHeight="300px" AutoPostBack="True" CausesValidation="False" />
                        <asp:Image ID="HintButton" runat="server" ImageUrl="~/images/help.png" /></telerik:RadAjaxPanel></td></tr>
                    <tr><td><asp:Label ID="Label5" runat="server" Text="Password Strength Policy" /></td><td>
                        <telerik:RadAjaxPanel ID="StrengthPolicyPanel" runat="server"><telerik:RadComboBox ID="PasswordStrengthComboBox" runat="server" Skin="Windows7" Width="307px" />
                        <asp:Image ID="Image1" runat="server" ImageUrl="~/images/help.png" /> <asp:ImageButton ID="PasswordStrengthImage" runat="server" ImageUrl="~/images/passwordstrength.png" CausesValidation="False" /></telerik:RadAjaxPanel></td></tr>
                    <tr><td><asp:Label ID="Label6" runat="server" Text="Password Generator" /></td><td>
                        <telerik:RadAjaxPanel ID="PasswordGeneratorPanel" runat="server"><telerik:RadComboBox ID="PasswordGeneratorComboBox" runat="server" Skin="Windows7" Width="307px" />
                        <asp:Image ID="Image6" runat="server" ImageUrl="~/images/help.png" /> <asp:ImageButton ID="GeneratePasswordButton" runat="server" ImageUrl="~/images/generatepassword.png" CausesValidation="False" /></telerik:RadAjaxPanel></td></tr>
                    <tr><td><asp:Label ID="Label7" runat="server" Text="Code Page" /></td><td>
                        <telerik:RadAjaxPanel ID="CodePagePanel" runat="server"><telerik:RadComboBox ID="CodePage" runat="server" Skin="Windows7" Width="307px">
                            <Items>
                                <telerik:RadComboBoxItem Text="Use Passwordstate Default Code Page" Value="" Selected="True" />
                                <telerik:RadComboBoxItem Text="Use Web Server Default Code Page" Value="0" />
                            </Items>
                        </telerik:RadComboBox> <asp:Image ID="Image8" runat="server" ImageUrl="~/images/help.png" /></telerik:RadAjaxPanel></td></tr>
                    <tr><td><asp:Label ID="Label8" runat="server" Text="Authentication" /></td><td>
                        <telerik:RadAjaxPanel ID="RadAjaxPanel1" runat="server"><telerik:RadComboBox ID="AuthenticationType" runat="server" Skin="Windows7" Width="307px">
                            <Items>
                                <telerik:RadComboBoxItem Text="None Required" Value="0" />
                                <telerik:RadComboBoxItem Text="" IsSeparator="True" />
                                <telerik:RadComboBoxItem Text="Use Separate Password" Value="1" />
                                <telerik:RadComboBoxItem Text="Use Active Directory Authentication" Value="2" />
                                <telerik:RadComboBoxItem Text="Use ScramblePad Authentication" Value="3" />
                                <telerik:RadComboBoxItem Text="Use Forms Based Authentication" Value="4" />
                            </Items>
                        </telerik:RadComboBox> <asp:Image ID="Image7" runat="server" ImageUrl="~/images/help.png" />
                        <div id="AuthPassword" runat="server"><asp:TextBox ID="Password" runat="server" Width="300px" MaxLength="255" TextMode="Password" /></div></telerik:RadAjaxPanel></td></tr>
                </table>
                <asp:Label ID="Label2" runat="server" Text="Options" /><br />
                <asp:CheckBox ID="AllowExport" runat="server" Text="Allow Export" /> <asp:Image ID="AllowExportImage" runat="server" ImageUrl="~/images/help.png" /><br />
                <div id="MarkAsPrivateDiv" runat="server"><asp:CheckBox ID="PrivatePasswordList" runat="server" Text="Private Password List" AutoPostBack="True" /> <asp:Image ID="Image5" runat="server" ImageUrl="~/images/help.png" /></div>
                <asp:CheckBox ID="TimeBasedAccessRequired" runat="server" Text="Time Based Access Required" /> <asp:Image ID="Image3" runat="server" ImageUrl="~/images/help.png" /><br />
                <asp:CheckBox ID="HandshakeApprovalRequired" runat="server" Text="Handshake Approval Required" /> <asp:Image ID="Image4" runat="server" ImageUrl="~/images/help.png" /><br />
                <asp:CheckBox ID="PreventPasswordReuseCheckBox" runat="server" Text="Prevent Password Reuse for the last" /> <asp:TextBox ID="PreventPasswordReuse" runat="server" Width="30px" MaxLength="2" /> passwords<br />
                <asp:CheckBox ID="PreventDragDrop" runat="server" Text="Prevent Drag and Drop" /> <asp:Image ID="Image12" runat="server" ImageUrl="~/images/help.png" /><br />
                <asp:CheckBox ID="PreventBadPasswordUse" runat="server" Text="Prevent Bad Password Use" /> <asp:Image ID="Image11" runat="server" ImageUrl="~/images/help.png" /><br />
                <asp:CheckBox ID="ProvideAccessReason" runat="server" Text="Provide Access Reason" /><br />
                <asp:CheckBox ID="PreventExpiryDateModification" runat="server" Text="Prevent Expiry Date Modification" /><br />
                <asp:CheckBox ID="ExpiryDateResetOption" runat="server" Text="Reset Expiry Date after" /> <asp:TextBox ID="ResetExpiryDate" runat="server" Width="30px" MaxLength="4" /> days<br />
                <asp:CheckBox ID="AuthenticationPerSession" runat="server" Text="Authenticate once per session" /> <asp:Image ID="Image9" runat="server" ImageUrl="~/images/help.png" />
            </telerik:RadPageView>
            <telerik:RadPageView ID="CustomizeFieldsPage" runat="server">
                <table><tr>
                    <td>Visible<telerik:RadListBox ID="RadListBox1" runat="server" CheckBoxes="True" Skin="Windows7" Width="200px">
                        <Items>
                            <telerik:RadListBoxItem Text="Title" Value="Title" Enabled="False" />
                            <telerik:RadListBoxItem Text="User Name" Value="UserName" />
                            <telerik:RadListBoxItem Text="Description" Value="Description" />
                            <telerik:RadListBoxItem Text="Generic Field 1" Value="GenericField1" />
                            <telerik:RadListBoxItem Text="Generic Field 2" Value="GenericField2" />
                            <telerik:RadListBoxItem Text="Generic Field 3" Value="GenericField3" />
                            <telerik:RadListBoxItem Text="Account Type" Value="AccountType" />
                            <telerik:RadListBoxItem Text="URL" Value="URL" />
                            <telerik:RadListBoxItem Text="Password" Value="Password" />
                            <telerik:RadListBoxItem Text="Password Strength" Value="PasswordStrength" />
                            <telerik:RadListBoxItem Text="Expiry Date" Value="ExpiryDate" />
                            <telerik:RadListBoxItem Text="Notes" Value="Notes" />
                        </Items>
                    </telerik:RadListBox></td>
                    <td>Required<telerik:RadListBox ID="RadListBox2" runat="server" CheckBoxes="True" Skin="Windows7" Width="200px">
                        <Items>
                            <telerik:RadListBoxItem Text="Title" Value="Title" Enabled="False" />
                            <telerik:RadListBoxItem Text="User Name" Value="UserName" />
                            <telerik:RadListBoxItem Text="Description" Value="Description" />
                            <telerik:RadListBoxItem Text="Generic Field 1" Value="GenericField1" />
                            <telerik:RadListBoxItem Text="Generic Field 2" Value="GenericField2" />
                            <telerik:RadListBoxItem Text="Generic Field 3" Value="GenericField3" />
                            <telerik:RadListBoxItem Text="Account Type" Value="AccountType" />
                            <telerik:RadListBoxItem Text="URL" Value="URL" />
                            <telerik:RadListBoxItem Text="Password" Value="Password" />
                            <telerik:RadListBoxItem Text="Expiry Date" Value="ExpiryDate" />
                            <telerik:RadListBoxItem Text="Notes" Value="Notes" />
                        </Items>
                    </telerik:RadListBox></td>
                    <td>Generic Field 1 <asp:TextBox ID="GenericField1" runat="server" MaxLength="100" /><br />
                        Generic Field 2 <asp:TextBox ID="GenericField2" runat="server" MaxLength="100" /><br />
                        Generic Field 3 <asp:TextBox ID="GenericField3" runat="server" MaxLength="100" /></td>
                </tr></table>
            </telerik:RadPageView>
            <telerik:RadPageView ID="GuidePage" runat="server">
                <telerik:RadEditor ID="RadEditor1" runat="server" Skin="Windows7" Width="100%" Height="330px" />
            </telerik:RadPageView>
        </telerik:RadMultiPage>
        <div style="margin-top: 8px;">
            <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink" CausesValidation="False">Cancel</asp:LinkButton> |
            <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink">Save</asp:LinkButton>
        </div>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="PasswordList" Display="None" ErrorMessage="Template Name is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator2" runat="server" ControlToValidate="Description" Display="None" ErrorMessage="Description is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator3" runat="server" ControlToValidate="PreventPasswordReuse" Display="None" ErrorMessage="Prevent Password Reuse is a required field" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator1" runat="server" ControlToValidate="PreventPasswordReuse" Display="None" ValidationExpression="^\d+$" ErrorMessage="Prevent Password Reuse must be a number" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator2" runat="server" ControlToValidate="ResetExpiryDate" Display="None" ValidationExpression="^\d+$" ErrorMessage="Reset Expiry Date must be a number" />
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="True" ShowSummary="False" />
    </telerik:RadAjaxPanel>
</form>
</body>
</html>
