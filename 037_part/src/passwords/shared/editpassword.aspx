<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="editpassword.aspx.vb" Inherits="passwords_Shared_editpassword" ValidateRequest="false" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<title>Passwordstate</title>
<style type="text/css">
    div[id^=d_clip_container] { display: inline; }
    .multiple { display: inline-block; width: 14px; height: 14px; border: 1px solid #999; cursor: pointer; }
</style>
<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
<script type="text/javascript">
function Close_Window(refresh) {
    if (refresh && window.opener) { window.opener.location.reload(); }
    window.close();
}
function BeginPasswordCheckCompliance() { }
// Copy buttons: the commandargument names the box whose value is copied (Username, Password, GenericFieldNPassword).
// The copy is audited by AddAuditLink's postback into a hidden frame, as the page's ajax request did, so the form stays as typed.
document.addEventListener('click', function (e) {
    var div = e.target;
    if (div.className != 'multiple') return;
    navigator.clipboard.writeText(document.getElementById(div.getAttribute('commandargument')).value).then(function () {
        var frame = document.createElement('iframe');
        frame.name = 'CopyAudit'; frame.style.display = 'none'; document.body.appendChild(frame);
        document.getElementById('hiddenPasswordField').value = div.getAttribute('commandargument');
        theForm.target = frame.name; __doPostBack('AddAuditLink', ''); theForm.target = ''; theForm.__EVENTTARGET.value = '';
    });
});
</script>
</telerik:RadCodeBlock>
</head>
<body>
<form id="form1" runat="server">
<telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
<telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
<telerik:RadAjaxPanel ID="MainPanel" runat="server">
<asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-key-16.png" /> <asp:Label ID="TreePath" runat="server" /><br />
<telerik:RadTabStrip ID="RadTabStrip1" runat="server" MultiPageID="RadMultiPage1" SelectedIndex="0" CausesValidation="False"><Tabs><telerik:RadTab Text="Password Details" /><telerik:RadTab Text="Notes" /><telerik:RadTab Text="Automatic Password Rotation" Visible="False" /></Tabs></telerik:RadTabStrip>
<telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0">
<telerik:RadPageView ID="PasswordDetailsPage" runat="server">
<div id="PasswordPanel" runat="server"><div id="TitleDiv" runat="server">Title: <asp:TextBox ID="Title_Field" runat="server" Width="300px" /> *<asp:RequiredFieldValidator ID="Title_RequiredFieldValidator" runat="server" ControlToValidate="Title_Field" Display="None" ErrorMessage="Title is a required field" /></div>
<div id="UserNameDiv" runat="server">User Name: <asp:TextBox ID="Username" runat="server" Width="300px" /><div id="d_clip_container2" runat="server"><div id="CopyClipboard2" runat="server" class="multiple" commandargument="Username"></div></div><div id="UserName_Required" runat="server" style="display: inline; color: red;">*</div>
<asp:RequiredFieldValidator ID="UserName_RequiredFieldValidator" runat="server" ControlToValidate="Username" Display="None" ErrorMessage="User Name is a required field" /></div>
<div id="DescriptionDiv" runat="server">Description: <asp:TextBox ID="Description" runat="server" Width="300px" /><div id="Description_Required" runat="server" style="display: inline; color: red;">*</div>
<asp:RequiredFieldValidator ID="Description_RequiredFieldValidator" runat="server" ControlToValidate="Description" Display="None" ErrorMessage="Description is a required field" /></div>
<div id="GenericField1Div" runat="server"><asp:Label ID="GenericField1Label" runat="server" Text="Generic Field 1" />: <div id="GenericField1_Required" runat="server" style="display: inline; color: red;">*</div>
<div id="GenericField1TextDiv" runat="server"><asp:TextBox ID="GenericField1" runat="server" Width="300px" /></div>
<div id="GenericField1FreeTextDiv" runat="server"><asp:TextBox ID="GenericField1FreeText" runat="server" TextMode="MultiLine" Width="300px" /></div>
<div id="GenericField1PasswordDiv" runat="server"><asp:TextBox ID="GenericField1Password" runat="server" TextMode="Password" Width="250px" /><asp:ImageButton ID="GenericField1VisibilityButton" runat="server" ImageUrl="~/images/zoomin.png" CausesValidation="False" /><asp:ImageButton ID="GenericField1GeneratePasswordButton" runat="server" ImageUrl="~/images/generatepassword.png" CausesValidation="False" /><div id="d_clip_container3" runat="server"><div id="CopyClipboard3" runat="server" class="multiple" commandargument="GenericField1Password"></div>
</div>
</div>
<div id="GenericField1SelectDiv" runat="server"><telerik:RadComboBox ID="GenericField1Select" runat="server" Width="300px" /></div>
<div id="GenericField1RadioDiv" runat="server"><asp:RadioButtonList ID="GenericField1Radio" runat="server" RepeatDirection="Horizontal" /></div>
<div id="GenericField1DateDiv" runat="server"><telerik:RadDatePicker ID="GenericField1Date" runat="server" /></div>
<asp:RequiredFieldValidator ID="GenericField1_RequiredFieldValidator" runat="server" ControlToValidate="GenericField1" Display="None" ErrorMessage="Generic Field 1 is a required field" /></div>
<div id="GenericField2Div" runat="server"><asp:Label ID="GenericField2Label" runat="server" Text="Generic Field 2" />: <div id="GenericField2_Required" runat="server" style="display: inline; color: red;">*</div>
<div id="GenericField2TextDiv" runat="server"><asp:TextBox ID="GenericField2" runat="server" Width="300px" /></div>
<div id="GenericField2FreeTextDiv" runat="server"><asp:TextBox ID="GenericField2FreeText" runat="server" TextMode="MultiLine" Width="300px" /></div>
<div id="GenericField2PasswordDiv" runat="server"><asp:TextBox ID="GenericField2Password" runat="server" TextMode="Password" Width="250px" /><asp:ImageButton ID="GenericField2VisibilityButton" runat="server" ImageUrl="~/images/zoomin.png" CausesValidation="False" /><asp:ImageButton ID="GenericField2GeneratePasswordButton" runat="server" ImageUrl="~/images/generatepassword.png" CausesValidation="False" /><div id="d_clip_container4" runat="server"><div id="CopyClipboard4" runat="server" class="multiple" commandargument="GenericField2Password"></div>
</div>
</div>
<div id="GenericField2SelectDiv" runat="server"><telerik:RadComboBox ID="GenericField2Select" runat="server" Width="300px" /></div>
<div id="GenericField2RadioDiv" runat="server"><asp:RadioButtonList ID="GenericField2Radio" runat="server" RepeatDirection="Horizontal" /></div>
<div id="GenericField2DateDiv" runat="server"><telerik:RadDatePicker ID="GenericField2Date" runat="server" /></div>
<asp:RequiredFieldValidator ID="GenericField2_RequiredFieldValidator" runat="server" ControlToValidate="GenericField2" Display="None" ErrorMessage="Generic Field 2 is a required field" /></div>
<div id="GenericField3Div" runat="server"><asp:Label ID="GenericField3Label" runat="server" Text="Generic Field 3" />: <div id="GenericField3_Required" runat="server" style="display: inline; color: red;">*</div>
<div id="GenericField3TextDiv" runat="server"><asp:TextBox ID="GenericField3" runat="server" Width="300px" /></div>
<div id="GenericField3FreeTextDiv" runat="server"><asp:TextBox ID="GenericField3FreeText" runat="server" TextMode="MultiLine" Width="300px" /></div>
<div id="GenericField3PasswordDiv" runat="server"><asp:TextBox ID="GenericField3Password" runat="server" TextMode="Password" Width="250px" /><asp:ImageButton ID="GenericField3VisibilityButton" runat="server" ImageUrl="~/images/zoomin.png" CausesValidation="False" /><asp:ImageButton ID="GenericField3GeneratePasswordButton" runat="server" ImageUrl="~/images/generatepassword.png" CausesValidation="False" /><div id="d_clip_container5" runat="server"><div id="CopyClipboard5" runat="server" class="multiple" commandargument="GenericField3Password"></div>
</div>
</div>
<div id="GenericField3SelectDiv" runat="server"><telerik:RadComboBox ID="GenericField3Select" runat="server" Width="300px" /></div>
<div id="GenericField3RadioDiv" runat="server"><asp:RadioButtonList ID="GenericField3Radio" runat="server" RepeatDirection="Horizontal" /></div>
<div id="GenericField3DateDiv" runat="server"><telerik:RadDatePicker ID="GenericField3Date" runat="server" /></div>
<asp:RequiredFieldValidator ID="GenericField3_RequiredFieldValidator" runat="server" ControlToValidate="GenericField3" Display="None" ErrorMessage="Generic Field 3 is a required field" /></div>
<div id="GenericField4Div" runat="server"><asp:Label ID="GenericField4Label" runat="server" Text="Generic Field 4" />: <div id="GenericField4_Required" runat="server" style="display: inline; color: red;">*</div>
<div id="GenericField4TextDiv" runat="server"><asp:TextBox ID="GenericField4" runat="server" Width="300px" /></div>
<div id="GenericField4FreeTextDiv" runat="server"><asp:TextBox ID="GenericField4FreeText" runat="server" TextMode="MultiLine" Width="300px" /></div>
<div id="GenericField4PasswordDiv" runat="server"><asp:TextBox ID="GenericField4Password" runat="server" TextMode="Password" Width="250px" /><asp:ImageButton ID="GenericField4VisibilityButton" runat="server" ImageUrl="~/images/zoomin.png" CausesValidation="False" /><asp:ImageButton ID="GenericField4GeneratePasswordButton" runat="server" ImageUrl="~/images/generatepassword.png" CausesValidation="False" /><div id="d_clip_container6" runat="server"><div id="CopyClipboard6" runat="server" class="multiple" commandargument="GenericField4Password"></div>
</div>
</div>
<div id="GenericField4SelectDiv" runat="server"><telerik:RadComboBox ID="GenericField4Select" runat="server" Width="300px" /></div>
<div id="GenericField4RadioDiv" runat="server"><asp:RadioButtonList ID="GenericField4Radio" runat="server" RepeatDirection="Horizontal" /></div>
<div id="GenericField4DateDiv" runat="server"><telerik:RadDatePicker ID="GenericField4Date" runat="server" /></div>
<asp:RequiredFieldValidator ID="GenericField4_RequiredFieldValidator" runat="server" ControlToValidate="GenericField4" Display="None" ErrorMessage="Generic Field 4 is a required field" /></div>
<div id="GenericField5Div" runat="server"><asp:Label ID="GenericField5Label" runat="server" Text="Generic Field 5" />: <div id="GenericField5_Required" runat="server" style="display: inline; color: red;">*</div>
<div id="GenericField5TextDiv" runat="server"><asp:TextBox ID="GenericField5" runat="server" Width="300px" /></div>
<div id="GenericField5FreeTextDiv" runat="server"><asp:TextBox ID="GenericField5FreeText" runat="server" TextMode="MultiLine" Width="300px" /></div>
<div id="GenericField5PasswordDiv" runat="server"><asp:TextBox ID="GenericField5Password" runat="server" TextMode="Password" Width="250px" /><asp:ImageButton ID="GenericField5VisibilityButton" runat="server" ImageUrl="~/images/zoomin.png" CausesValidation="False" /><asp:ImageButton ID="GenericField5GeneratePasswordButton" runat="server" ImageUrl="~/images/generatepassword.png" CausesValidation="False" /><div id="d_clip_container7" runat="server"><div id="CopyClipboard7" runat="server" class="multiple" commandargument="GenericField5Password"></div>
</div>
</div>
<div id="GenericField5SelectDiv" runat="server"><telerik:RadComboBox ID="GenericField5Select" runat="server" Width="300px" /></div>
<div id="GenericField5RadioDiv" runat="server"><asp:RadioButtonList ID="GenericField5Radio" runat="server" RepeatDirection="Horizontal" /></div>
<div id="GenericField5DateDiv" runat="server"><telerik:RadDatePicker ID="GenericField5Date" runat="server" /></div>
<asp:RequiredFieldValidator ID="GenericField5_RequiredFieldValidator" runat="server" ControlToValidate="GenericField5" Display="None" ErrorMessage="Generic Field 5 is a required field" /></div>
<div id="GenericField6Div" runat="server"><asp:Label ID="GenericField6Label" runat="server" Text="Generic Field 6" />: <div id="GenericField6_Required" runat="server" style="display: inline; color: red;">*</div>
<div id="GenericField6TextDiv" runat="server"><asp:TextBox ID="GenericField6" runat="server" Width="300px" /></div>
<div id="GenericField6FreeTextDiv" runat="server"><asp:TextBox ID="GenericField6FreeText" runat="server" TextMode="MultiLine" Width="300px" /></div>
<div id="GenericField6PasswordDiv" runat="server"><asp:TextBox ID="GenericField6Password" runat="server" TextMode="Password" Width="250px" /><asp:ImageButton ID="GenericField6VisibilityButton" runat="server" ImageUrl="~/images/zoomin.png" CausesValidation="False" /><asp:ImageButton ID="GenericField6GeneratePasswordButton" runat="server" ImageUrl="~/images/generatepassword.png" CausesValidation="False" /><div id="d_clip_container8" runat="server"><div id="CopyClipboard8" runat="server" class="multiple" commandargument="GenericField6Password"></div>
</div>
</div>
<div id="GenericField6SelectDiv" runat="server"><telerik:RadComboBox ID="GenericField6Select" runat="server" Width="300px" /></div>
<div id="GenericField6RadioDiv" runat="server"><asp:RadioButtonList ID="GenericField6Radio" runat="server" RepeatDirection="Horizontal" /></div>
<div id="GenericField6DateDiv" runat="server"><telerik:RadDatePicker ID="GenericField6Date" runat="server" /></div>
<asp:RequiredFieldValidator ID="GenericField6_RequiredFieldValidator" runat="server" ControlToValidate="GenericField6" Display="None" ErrorMessage="Generic Field 6 is a required field" /></div>
<div id="GenericField7Div" runat="server"><asp:Label ID="GenericField7Label" runat="server" Text="Generic Field 7" />: <div id="GenericField7_Required" runat="server" style="display: inline; color: red;">*</div>
<div id="GenericField7TextDiv" runat="server"><asp:TextBox ID="GenericField7" runat="server" Width="300px" /></div>
<div id="GenericField7FreeTextDiv" runat="server"><asp:TextBox ID="GenericField7FreeText" runat="server" TextMode="MultiLine" Width="300px" /></div>
<div id="GenericField7PasswordDiv" runat="server"><asp:TextBox ID="GenericField7Password" runat="server" TextMode="Password" Width="250px" /><asp:ImageButton ID="GenericField7VisibilityButton" runat="server" ImageUrl="~/images/zoomin.png" CausesValidation="False" /><asp:ImageButton ID="GenericField7GeneratePasswordButton" runat="server" ImageUrl="~/images/generatepassword.png" CausesValidation="False" /><div id="d_clip_container9" runat="server"><div id="CopyClipboard9" runat="server" class="multiple" commandargument="GenericField7Password"></div>
</div>
</div>
<div id="GenericField7SelectDiv" runat="server"><telerik:RadComboBox ID="GenericField7Select" runat="server" Width="300px" /></div>
<div id="GenericField7RadioDiv" runat="server"><asp:RadioButtonList ID="GenericField7Radio" runat="server" RepeatDirection="Horizontal" /></div>
<div id="GenericField7DateDiv" runat="server"><telerik:RadDatePicker ID="GenericField7Date" runat="server" /></div>
<asp:RequiredFieldValidator ID="GenericField7_RequiredFieldValidator" runat="server" ControlToValidate="GenericField7" Display="None" ErrorMessage="Generic Field 7 is a required field" /></div>
<div id="GenericField8Div" runat="server"><asp:Label ID="GenericField8Label" runat="server" Text="Generic Field 8" />: <div id="GenericField8_Required" runat="server" style="display: inline; color: red;">*</div>
<div id="GenericField8TextDiv" runat="server"><asp:TextBox ID="GenericField8" runat="server" Width="300px" /></div>
<div id="GenericField8FreeTextDiv" runat="server"><asp:TextBox ID="GenericField8FreeText" runat="server" TextMode="MultiLine" Width="300px" /></div>
<div id="GenericField8PasswordDiv" runat="server"><asp:TextBox ID="GenericField8Password" runat="server" TextMode="Password" Width="250px" /><asp:ImageButton ID="GenericField8VisibilityButton" runat="server" ImageUrl="~/images/zoomin.png" CausesValidation="False" /><asp:ImageButton ID="GenericField8GeneratePasswordButton" runat="server" ImageUrl="~/images/generatepassword.png" CausesValidation="False" /><div id="d_clip_container10" runat="server"><div id="CopyClipboard10" runat="server" class="multiple" commandargument="GenericField8Password"></div>
</div>
</div>
<div id="GenericField8SelectDiv" runat="server"><telerik:RadComboBox ID="GenericField8Select" runat="server" Width="300px" /></div>
<div id="GenericField8RadioDiv" runat="server"><asp:RadioButtonList ID="GenericField8Radio" runat="server" RepeatDirection="Horizontal" /></div>
<div id="GenericField8DateDiv" runat="server"><telerik:RadDatePicker ID="GenericField8Date" runat="server" /></div>
<asp:RequiredFieldValidator ID="GenericField8_RequiredFieldValidator" runat="server" ControlToValidate="GenericField8" Display="None" ErrorMessage="Generic Field 8 is a required field" /></div>
<div id="GenericField9Div" runat="server"><asp:Label ID="GenericField9Label" runat="server" Text="Generic Field 9" />: <div id="GenericField9_Required" runat="server" style="display: inline; color: red;">*</div>
<div id="GenericField9TextDiv" runat="server"><asp:TextBox ID="GenericField9" runat="server" Width="300px" /></div>
<div id="GenericField9FreeTextDiv" runat="server"><asp:TextBox ID="GenericField9FreeText" runat="server" TextMode="MultiLine" Width="300px" /></div>
<div id="GenericField9PasswordDiv" runat="server"><asp:TextBox ID="GenericField9Password" runat="server" TextMode="Password" Width="250px" /><asp:ImageButton ID="GenericField9VisibilityButton" runat="server" ImageUrl="~/images/zoomin.png" CausesValidation="False" /><asp:ImageButton ID="GenericField9GeneratePasswordButton" runat="server" ImageUrl="~/images/generatepassword.png" CausesValidation="False" /><div id="d_clip_container11" runat="server"><div id="CopyClipboard11" runat="server" class="multiple" commandargument="GenericField9Password"></div>
</div>
</div>
<div id="GenericField9SelectDiv" runat="server"><telerik:RadComboBox ID="GenericField9Select" runat="server" Width="300px" /></div>
<div id="GenericField9RadioDiv" runat="server"><asp:RadioButtonList ID="GenericField9Radio" runat="server" RepeatDirection="Horizontal" /></div>
<div id="GenericField9DateDiv" runat="server"><telerik:RadDatePicker ID="GenericField9Date" runat="server" /></div>
<asp:RequiredFieldValidator ID="GenericField9_RequiredFieldValidator" runat="server" ControlToValidate="GenericField9" Display="None" ErrorMessage="Generic Field 9 is a required field" /></div>
<div id="GenericField10Div" runat="server"><asp:Label ID="GenericField10Label" runat="server" Text="Generic Field 10" />: <div id="GenericField10_Required" runat="server" style="display: inline; color: red;">*</div>
<div id="GenericField10TextDiv" runat="server"><asp:TextBox ID="GenericField10" runat="server" Width="300px" /></div>
<div id="GenericField10FreeTextDiv" runat="server"><asp:TextBox ID="GenericField10FreeText" runat="server" TextMode="MultiLine" Width="300px" /></div>
<div id="GenericField10PasswordDiv" runat="server"><asp:TextBox ID="GenericField10Password" runat="server" TextMode="Password" Width="250px" /><asp:ImageButton ID="GenericField10VisibilityButton" runat="server" ImageUrl="~/images/zoomin.png" CausesValidation="False" /><asp:ImageButton ID="GenericField10GeneratePasswordButton" runat="server" ImageUrl="~/images/generatepassword.png" CausesValidation="False" /><div id="d_clip_container12" runat="server"><div id="CopyClipboard12" runat="server" class="multiple" commandargument="GenericField10Password"></div>
</div>
</div>
<div id="GenericField10SelectDiv" runat="server"><telerik:RadComboBox ID="GenericField10Select" runat="server" Width="300px" /></div>
<div id="GenericField10RadioDiv" runat="server"><asp:RadioButtonList ID="GenericField10Radio" runat="server" RepeatDirection="Horizontal" /></div>
<div id="GenericField10DateDiv" runat="server"><telerik:RadDatePicker ID="GenericField10Date" runat="server" /></div>
<asp:RequiredFieldValidator ID="GenericField10_RequiredFieldValidator" runat="server" ControlToValidate="GenericField10" Display="None" ErrorMessage="Generic Field 10 is a required field" /></div>
<div id="AccountTypeDiv" runat="server">Account Type: <asp:Image ID="NodeImage" runat="server" Visible="False" /><telerik:RadComboBox ID="ImageComboBox" runat="server" Width="307px" AutoPostBack="True"><Items><telerik:RadComboBoxItem Text="-" Value="-" /></Items></telerik:RadComboBox><div id="AccountType_Required" runat="server" style="display: inline; color: red;">*</div>
<asp:CustomValidator ID="AccountType_RequiredFieldValidator" runat="server" Display="None" ErrorMessage="Account Type is a required field" /><asp:ImageButton ID="CheckPasswordButton" runat="server" ImageUrl="~/images/checkpassword.png" CausesValidation="False" /><div id="SyncEnabledDiv1" runat="server"><asp:Image ID="SyncEnabledImage1" runat="server" /></div>
<div id="SyncEnabledDiv2" runat="server"><asp:Image ID="SyncEnabledImage2" runat="server" /></div>
</div>
<div id="URLDiv" runat="server">URL: <asp:TextBox ID="URL" runat="server" Width="300px" /><div id="URL_Required" runat="server" style="display: inline; color: red;">*</div>
<asp:RequiredFieldValidator ID="URL_RequiredFieldValidator" runat="server" ControlToValidate="URL" Display="None" ErrorMessage="URL is a required field" /></div>
<div id="PasswordDiv" runat="server">Password: <asp:TextBox ID="Password" runat="server" TextMode="Password" Width="250px" /><div id="Password_Required" runat="server" style="display: inline; color: red;">*</div>
<asp:ImageButton ID="VisibilityButton" runat="server" ImageUrl="~/images/zoomin.png" CausesValidation="False" /><asp:ImageButton ID="GeneratePasswordButton" runat="server" ImageUrl="~/images/generatepassword.png" CausesValidation="False" /><div id="d_clip_container" runat="server"><div id="CopyClipboard" runat="server" class="multiple" commandargument="Password"></div>
</div>
<asp:RequiredFieldValidator ID="Password_RequiredFieldValidator" runat="server" ControlToValidate="Password" Display="None" ErrorMessage="Password is a required field" /><asp:PasswordStrength ID="PasswordStrength" runat="server" TargetControlID="Password" /></div>
<div id="ConfirmPasswordDiv" runat="server">Confirm Password: <asp:TextBox ID="ConfirmPassword" runat="server" TextMode="Password" Width="250px" /><div id="ConfirmPassword_Required" runat="server" style="display: inline; color: red;">*</div>
<asp:RequiredFieldValidator ID="ConfirmPassword_RequiredFieldValidator" runat="server" ControlToValidate="ConfirmPassword" Display="None" ErrorMessage="Confirm Password is a required field" /><asp:CompareValidator ID="CompareValidator1" runat="server" ControlToValidate="ConfirmPassword" ControlToCompare="Password" Display="None" ErrorMessage="The Password and Confirm Password values do not match" /></div>
<div id="PasswordStrengthDiv" runat="server">Password Strength: <asp:Image ID="MainPasswordStrengthImage" runat="server" ImageUrl="~/images/pstrength0_l.png" /><asp:Label ID="StrengthHelpLabel" runat="server" /></div>
<div id="PasswordComplianceStrengthDiv" runat="server">Compliance: <asp:Image ID="PasswordComplianceStrengthImage" runat="server" /> Mandatory: <asp:Image ID="ComplianceMandatoryImage" runat="server" /> Prevent Bad Passwords: <asp:Image ID="PreventBadPasswordUseImage" runat="server" /></div>
<div id="StrengthStatusDiv" runat="server"><asp:Label ID="StrengthStatus" runat="server" /><asp:Image ID="HintButton" runat="server" /></div>
<div id="BadPasswordDiv" runat="server" style="display: none;"><asp:Image ID="BadPasswordImage" runat="server" /><asp:Label ID="BadPasswordLabel" runat="server" /></div>
<div id="line1" runat="server"></div>
<div id="line2" runat="server"></div>
<div id="ExpiryDateDiv" runat="server">Expiry Date: <telerik:RadDatePicker ID="Raddatepicker1" runat="server" /><asp:Image ID="DisabledExpiryDateImage" runat="server" Visible="False" /><div id="ExpiryDate_Required" runat="server" style="display: inline; color: red;">*</div>
<div id="ExpiryDateUpdateLabel" runat="server"></div>
<asp:RequiredFieldValidator ID="ExpiryDate_RequiredFieldValidator" runat="server" ControlToValidate="Raddatepicker1" Display="None" ErrorMessage="Expiry Date is a required field" /></div>
<div id="AllowExportDiv" runat="server"><asp:CheckBox ID="AllowExport" runat="server" Text="Allow Export" Checked="True" /></div>
</div>
</telerik:RadPageView>
<telerik:RadPageView ID="NotesPage" runat="server">
<div id="NotesDiv" runat="server">Notes: <div id="Notes_Required" runat="server" style="display: inline; color: red;">*</div>
<telerik:RadEditor ID="RadEditor1" runat="server" Width="600px" Height="300px" /><asp:RequiredFieldValidator ID="Notes_RequiredFieldValidator" runat="server" ControlToValidate="RadEditor1" Display="None" ErrorMessage="Notes is a required field" /></div>
</telerik:RadPageView>
<telerik:RadPageView ID="ExpiryOptionsTab" runat="server">
<div id="ADAutoGenerateOptions" runat="server"><asp:CheckBox ID="AutoGenerateExpiredPassword" runat="server" Text="Reset the password when it expires" /> at <telerik:RadComboBox ID="AG_HourRadComboBox" runat="server" Width="60px"><Items><telerik:RadComboBoxItem Text="00" Value="00" /><telerik:RadComboBoxItem Text="01" Value="01" /><telerik:RadComboBoxItem Text="02" Value="02" /><telerik:RadComboBoxItem Text="03" Value="03" /><telerik:RadComboBoxItem Text="04" Value="04" /><telerik:RadComboBoxItem Text="05" Value="05" /><telerik:RadComboBoxItem Text="06" Value="06" /><telerik:RadComboBoxItem Text="07" Value="07" /><telerik:RadComboBoxItem Text="08" Value="08" /><telerik:RadComboBoxItem Text="09" Value="09" /><telerik:RadComboBoxItem Text="10" Value="10" /><telerik:RadComboBoxItem Text="11" Value="11" /><telerik:RadComboBoxItem Text="12" Value="12" /><telerik:RadComboBoxItem Text="13" Value="13" /><telerik:RadComboBoxItem Text="14" Value="14" /><telerik:RadComboBoxItem Text="15" Value="15" /><telerik:RadComboBoxItem Text="16" Value="16" /><telerik:RadComboBoxItem Text="17" Value="17" /><telerik:RadComboBoxItem Text="18" Value="18" /><telerik:RadComboBoxItem Text="19" Value="19" /><telerik:RadComboBoxItem Text="20" Value="20" /><telerik:RadComboBoxItem Text="21" Value="21" /><telerik:RadComboBoxItem Text="22" Value="22" /><telerik:RadComboBoxItem Text="23" Value="23" /></Items></telerik:RadComboBox>:<telerik:RadComboBox ID="AG_MinuteRadComboBox" runat="server" Width="60px"><Items><telerik:RadComboBoxItem Text="00" Value="00" /><telerik:RadComboBoxItem Text="05" Value="05" /><telerik:RadComboBoxItem Text="10" Value="10" /><telerik:RadComboBoxItem Text="15" Value="15" /><telerik:RadComboBoxItem Text="20" Value="20" /><telerik:RadComboBoxItem Text="25" Value="25" /><telerik:RadComboBoxItem Text="30" Value="30" /><telerik:RadComboBoxItem Text="35" Value="35" /><telerik:RadComboBoxItem Text="40" Value="40" /><telerik:RadComboBoxItem Text="45" Value="45" /><telerik:RadComboBoxItem Text="50" Value="50" /><telerik:RadComboBoxItem Text="55" Value="55" /></Items></telerik:RadComboBox> and set the expiry date <asp:TextBox ID="AutoGenerateAddDays" runat="server" Width="40px" Text="0" /> days ahead <asp:RegularExpressionValidator ValidationExpression="\d*" ID="RegularExpressionValidator1" runat="server" ControlToValidate="AutoGenerateAddDays" Display="None" ErrorMessage="Please enter a number of days" /><asp:CheckBox ID="AutoGenerateUnlockAD" runat="server" Text="Unlock the account in Active Directory" /><asp:CheckBoxList ID="AutoGenerateEmailAlerts" runat="server"><asp:ListItem Text="Notify Password Owner" /><asp:ListItem Text="Notify Secondary Address" /></asp:CheckBoxList><asp:Label ID="APR_Settings_Label" runat="server" /><asp:CheckBox ID="UnlockAccountCheckbox" runat="server" Text="Unlock Account" /><asp:CheckBox ID="ChangePasswordFirstLoginCheckbox" runat="server" Text="Change Password at First Login" /><asp:CheckBox ID="DisableAccountCheckbox" runat="server" Text="Disable Account" /><asp:CheckBox ID="EnableAccountCheckbox" runat="server" Text="Enable Account" /></div>
</telerik:RadPageView>
</telerik:RadMultiPage>
<div id="ButtonsDiv" runat="server"><asp:LinkButton ID="CancelButton" runat="server" CausesValidation="False" Text="Cancel" /> | <asp:LinkButton ID="SaveButton" runat="server" Text="Save" /><span id="SaveAndSyncDivider" runat="server" visible="false"> | </span><asp:LinkButton ID="SaveAndSyncButton" runat="server" Text="Save &amp; Sync" Visible="False" /><asp:Image ID="SaveAndSyncImage" runat="server" /><asp:LinkButton ID="StartSaveAndSync" runat="server" style="display: none;" /></div>
<asp:Label ID="Label16" runat="server" />
<asp:Label ID="Label18" runat="server" />
<asp:Label ID="Label17" runat="server" />
<asp:Label ID="Label20" runat="server" />
<asp:Label ID="Label2" runat="server" />
<asp:Label ID="Label1" runat="server" />
<asp:Label ID="Label12" runat="server" />
<asp:Label ID="Label13" runat="server" />
<asp:Label ID="Label3" runat="server" />
<div id="Div2" runat="server"></div>
<div id="bottomPositionDiv" runat="server"></div>
<asp:Image ID="Image3" runat="server" />
<div id="Div1" runat="server"></div>
<div id="wrapper" runat="server"></div>
<telerik:RadAjaxPanel ID="RadAjaxPanel1" runat="server"></telerik:RadAjaxPanel>
<telerik:RadCodeBlock ID="RadCodeBlock2" runat="server"></telerik:RadCodeBlock>
<asp:Label ID="Label7" runat="server" />
<asp:Label ID="Label9" runat="server" />
<asp:Label ID="Label10" runat="server" />
<asp:Label ID="Label14" runat="server" />
<asp:CheckBox ID="PG_IncludeAlphaSpecial" runat="server" style="display: none;" />
<asp:CheckBox ID="PG_IncludeWordPhrases" runat="server" style="display: none;" />
<asp:TextBox ID="MinLength" runat="server" style="display: none;" />
<asp:TextBox ID="MaxLength" runat="server" style="display: none;" />
<asp:CheckBox ID="LowerCaseChars" runat="server" style="display: none;" />
<asp:CheckBox ID="UpperCaseChars" runat="server" style="display: none;" />
<asp:CheckBox ID="NumberChars" runat="server" style="display: none;" />
<asp:CheckBox ID="IncludeHigherAlphaRatio" runat="server" style="display: none;" />
<asp:CheckBox ID="IncludeAmbiguousChars" runat="server" style="display: none;" />
<asp:CheckBox ID="IncludeSpecialChars" runat="server" style="display: none;" />
<asp:TextBox ID="SpecialChars" runat="server" style="display: none;" />
<asp:CheckBox ID="IncludeBrackets" runat="server" style="display: none;" />
<asp:TextBox ID="BracketChars" runat="server" style="display: none;" />
<asp:TextBox ID="PG_NumberOfWords" runat="server" style="display: none;" />
<asp:TextBox ID="PG_MaximumWordLength" runat="server" style="display: none;" />
<asp:TextBox ID="PG_PrefixAppendWords" runat="server" style="display: none;" />
<asp:TextBox ID="PG_SeparateWordsWith" runat="server" style="display: none;" />
<asp:TextBox ID="OriginalTitle" runat="server" style="display: none;" />
<asp:TextBox ID="OriginalUsername" runat="server" style="display: none;" />
<asp:TextBox ID="OriginalDescription" runat="server" style="display: none;" />
<asp:TextBox ID="OriginalAccountTypeID" runat="server" style="display: none;" />
<asp:TextBox ID="OriginalNotes" runat="server" style="display: none;" />
<asp:TextBox ID="OriginalURL" runat="server" style="display: none;" />
<asp:TextBox ID="OriginalPassword" runat="server" style="display: none;" />
<asp:TextBox ID="OriginalExpiryDate" runat="server" style="display: none;" />
<asp:TextBox ID="OriginalGenericField1" runat="server" style="display: none;" />
<asp:TextBox ID="OriginalGenericField2" runat="server" style="display: none;" />
<asp:TextBox ID="OriginalGenericField3" runat="server" style="display: none;" />
<asp:TextBox ID="OriginalGenericField4" runat="server" style="display: none;" />
<asp:TextBox ID="OriginalGenericField5" runat="server" style="display: none;" />
<asp:TextBox ID="OriginalGenericField6" runat="server" style="display: none;" />
<asp:TextBox ID="OriginalGenericField7" runat="server" style="display: none;" />
<asp:TextBox ID="OriginalGenericField8" runat="server" style="display: none;" />
<asp:TextBox ID="OriginalGenericField9" runat="server" style="display: none;" />
<asp:TextBox ID="OriginalGenericField10" runat="server" style="display: none;" />
<asp:TextBox ID="BadPasswords" runat="server" style="display: none;" />
<asp:TextBox ID="BadPasswordFound" runat="server" style="display: none;" />
<asp:TextBox ID="LinkID" runat="server" style="display: none;" />
<asp:TextBox ID="PasswordVisible" runat="server" style="display: none;" />
<asp:TextBox ID="UsernameVisible" runat="server" style="display: none;" />
<asp:TextBox ID="PasswordStrengthVisible" runat="server" style="display: none;" />
<asp:CheckBox ID="GenericField1_Visible" runat="server" style="display: none;" />
<asp:CheckBox ID="GenericField2_Visible" runat="server" style="display: none;" />
<asp:CheckBox ID="GenericField3_Visible" runat="server" style="display: none;" />
<asp:CheckBox ID="GenericField4_Visible" runat="server" style="display: none;" />
<asp:CheckBox ID="GenericField5_Visible" runat="server" style="display: none;" />
<asp:CheckBox ID="GenericField6_Visible" runat="server" style="display: none;" />
<asp:CheckBox ID="GenericField7_Visible" runat="server" style="display: none;" />
<asp:CheckBox ID="GenericField8_Visible" runat="server" style="display: none;" />
<asp:CheckBox ID="GenericField9_Visible" runat="server" style="display: none;" />
<asp:CheckBox ID="GenericField10_Visible" runat="server" style="display: none;" />
<asp:TextBox ID="GenericField1FieldType" runat="server" style="display: none;" />
<asp:TextBox ID="GenericField2FieldType" runat="server" style="display: none;" />
<asp:TextBox ID="GenericField3FieldType" runat="server" style="display: none;" />
<asp:TextBox ID="GenericField4FieldType" runat="server" style="display: none;" />
<asp:TextBox ID="GenericField5FieldType" runat="server" style="display: none;" />
<asp:TextBox ID="GenericField6FieldType" runat="server" style="display: none;" />
<asp:TextBox ID="GenericField7FieldType" runat="server" style="display: none;" />
<asp:TextBox ID="GenericField8FieldType" runat="server" style="display: none;" />
<asp:TextBox ID="GenericField9FieldType" runat="server" style="display: none;" />
<asp:TextBox ID="GenericField10FieldType" runat="server" style="display: none;" />
<asp:TextBox ID="GenericField1PasswordGeneratorID" runat="server" style="display: none;" />
<asp:TextBox ID="GenericField2PasswordGeneratorID" runat="server" style="display: none;" />
<asp:TextBox ID="GenericField3PasswordGeneratorID" runat="server" style="display: none;" />
<asp:TextBox ID="GenericField4PasswordGeneratorID" runat="server" style="display: none;" />
<asp:TextBox ID="GenericField5PasswordGeneratorID" runat="server" style="display: none;" />
<asp:TextBox ID="GenericField6PasswordGeneratorID" runat="server" style="display: none;" />
<asp:TextBox ID="GenericField7PasswordGeneratorID" runat="server" style="display: none;" />
<asp:TextBox ID="GenericField8PasswordGeneratorID" runat="server" style="display: none;" />
<asp:TextBox ID="GenericField9PasswordGeneratorID" runat="server" style="display: none;" />
<asp:TextBox ID="GenericField10PasswordGeneratorID" runat="server" style="display: none;" />
<input type="hidden" id="hiddenPasswordField" runat="server" />
<input type="hidden" id="hidingClass" runat="server" />
<input type="hidden" id="DomainorHostField" runat="server" />
<asp:LinkButton ID="AddAuditLink" runat="server" style="display: none;" CausesValidation="False" />
<asp:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="True" ShowSummary="False" />
</telerik:RadAjaxPanel>
<div id="PopUpMessage" runat="server" class="popupmessage"></div>
</form>
</body>
</html>
