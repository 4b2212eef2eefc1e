<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="default.aspx.vb" Inherits="admin_backups_settings" %>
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
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/backup.png" ImageAlign="TextTop" /> Backup Settings</div>
        <telerik:RadTabStrip ID="RadTabStrip1" runat="server" SelectedIndex="0" MultiPageID="RadMultiPage1" Skin="Windows7"><Tabs><telerik:RadTab Text="Backup Settings" /></Tabs></telerik:RadTabStrip>
        <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0">
            <telerik:RadPageView ID="PolicySettings" runat="server">
                <asp:Image ID="Image1" runat="server" ImageUrl="~/images/comment.png" />
                <table>
                    <tr><td>Backup Path</td><td><asp:TextBox ID="BackupFilePath" runat="server" Width="300px" /></td></tr>
                    <tr><td>Backup Account (DOMAIN\user)</td><td><asp:TextBox ID="BackupUsername" runat="server" Width="300px" /></td></tr>
                    <tr><td>Password</td><td><asp:TextBox ID="BackupPassword" runat="server" Width="300px" TextMode="Password" /></td></tr>
                    <tr><td>Backups to keep</td><td><telerik:RadComboBox ID="BackupsToKeep" runat="server" Skin="Windows7" Width="250px"><Items><telerik:RadComboBoxItem Text="1" Value="1" /><telerik:RadComboBoxItem Text="2" Value="2" /><telerik:RadComboBoxItem Text="3" Value="3" /><telerik:RadComboBoxItem Text="4" Value="4" /><telerik:RadComboBoxItem Text="5" Value="5" /><telerik:RadComboBoxItem Text="6" Value="6" /><telerik:RadComboBoxItem Text="7" Value="7" /><telerik:RadComboBoxItem Text="8" Value="8" /><telerik:RadComboBoxItem Text="9" Value="9" /><telerik:RadComboBoxItem Text="10" Value="10" /><telerik:RadComboBoxItem Text="11" Value="11" /><telerik:RadComboBoxItem Text="12" Value="12" /><telerik:RadComboBoxItem Text="13" Value="13" /><telerik:RadComboBoxItem Text="14" Value="14" /><telerik:RadComboBoxItem Text="15" Value="15" /><telerik:RadComboBoxItem Text="16" Value="16" /><telerik:RadComboBoxItem Text="17" Value="17" /><telerik:RadComboBoxItem Text="18" Value="18" /><telerik:RadComboBoxItem Text="19" Value="19" /><telerik:RadComboBoxItem Text="20" Value="20" /><telerik:RadComboBoxItem Text="21" Value="21" /><telerik:RadComboBoxItem Text="22" Value="22" /><telerik:RadComboBoxItem Text="23" Value="23" /><telerik:RadComboBoxItem Text="24" Value="24" /><telerik:RadComboBoxItem Text="25" Value="25" /><telerik:RadComboBoxItem Text="26" Value="26" /><telerik:RadComboBoxItem Text="27" Value="27" /><telerik:RadComboBoxItem Text="28" Value="28" /><telerik:RadComboBoxItem Text="29" Value="29" /><telerik:RadComboBoxItem Text="30" Value="30" /></Items></telerik:RadComboBox></td></tr>
                    <tr><td>Enable schedule</td><td><asp:CheckBox ID="EnableSchedule" runat="server" /></td></tr>
                    <tr><td>Start time</td><td><telerik:RadComboBox ID="StartTimeHour" runat="server" Width="60px"><Items><telerik:RadComboBoxItem Text="00" Value="00" /><telerik:RadComboBoxItem Text="01" Value="01" /><telerik:RadComboBoxItem Text="02" Value="02" /><telerik:RadComboBoxItem Text="03" Value="03" /><telerik:RadComboBoxItem Text="04" Value="04" /><telerik:RadComboBoxItem Text="05" Value="05" /><telerik:RadComboBoxItem Text="06" Value="06" /><telerik:RadComboBoxItem Text="07" Value="07" /><telerik:RadComboBoxItem Text="08" Value="08" /><telerik:RadComboBoxItem Text="09" Value="09" /><telerik:RadComboBoxItem Text="10" Value="10" /><telerik:RadComboBoxItem Text="11" Value="11" /><telerik:RadComboBoxItem Text="12" Value="12" /><telerik:RadComboBoxItem Text="13" Value="13" /><telerik:RadComboBoxItem Text="14" Value="14" /><telerik:RadComboBoxItem Text="15" Value="15" /><telerik:RadComboBoxItem Text="16" Value="16" /><telerik:RadComboBoxItem Text="17" Value="17" /><telerik:RadComboBoxItem Text="18" Value="18" /><telerik:RadComboBoxItem Text="19" Value="19" /><telerik:RadComboBoxItem Text="20" Value="20" /><telerik:RadComboBoxItem Text="21" Value="21" /><telerik:RadComboBoxItem Text="22" Value="22" /><telerik:RadComboBoxItem Text="23" Value="23" /></Items></telerik:RadComboBox> : <telerik:RadComboBox ID="StartTimeMinute" runat="server" Width="60px"><Items><telerik:RadComboBoxItem Text="00" Value="00" /><telerik:RadComboBoxItem Text="05" Value="05" /><telerik:RadComboBoxItem Text="10" Value="10" /><telerik:RadComboBoxItem Text="15" Value="15" /><telerik:RadComboBoxItem Text="20" Value="20" /><telerik:RadComboBoxItem Text="25" Value="25" /><telerik:RadComboBoxItem Text="30" Value="30" /><telerik:RadComboBoxItem Text="35" Value="35" /><telerik:RadComboBoxItem Text="40" Value="40" /><telerik:RadComboBoxItem Text="45" Value="45" /><telerik:RadComboBoxItem Text="50" Value="50" /><telerik:RadComboBoxItem Text="55" Value="55" /></Items></telerik:RadComboBox></td></tr>
                    <tr><td>Every (days)</td><td><telerik:RadComboBox ID="BackupInterval" runat="server" Skin="Windows7" Width="250px"><Items><telerik:RadComboBoxItem Text="1" Value="1" /><telerik:RadComboBoxItem Text="2" Value="2" /><telerik:RadComboBoxItem Text="3" Value="3" /><telerik:RadComboBoxItem Text="4" Value="4" /><telerik:RadComboBoxItem Text="5" Value="5" /><telerik:RadComboBoxItem Text="6" Value="6" /><telerik:RadComboBoxItem Text="7" Value="7" /><telerik:RadComboBoxItem Text="8" Value="8" /><telerik:RadComboBoxItem Text="9" Value="9" /><telerik:RadComboBoxItem Text="10" Value="10" /><telerik:RadComboBoxItem Text="11" Value="11" /><telerik:RadComboBoxItem Text="12" Value="12" /><telerik:RadComboBoxItem Text="13" Value="13" /><telerik:RadComboBoxItem Text="14" Value="14" /><telerik:RadComboBoxItem Text="15" Value="15" /><telerik:RadComboBoxItem Text="16" Value="16" /><telerik:RadComboBoxItem Text="17" Value="17" /><telerik:RadComboBoxItem Text="18" Value="18" /><telerik:RadComboBoxItem Text="19" Value="19" /><telerik:RadComboBoxItem Text="20" Value="20" /><telerik:RadComboBoxItem Text="21" Value="21" /><telerik:RadComboBoxItem Text="22" Value="22" /><telerik:RadComboBoxItem Text="23" Value="23" /><telerik:RadComboBoxItem Text="24" Value="24" /><telerik:RadComboBoxItem Text="25" Value="25" /><telerik:RadComboBoxItem Text="26" Value="26" /><telerik:RadComboBoxItem Text="27" Value="27" /><telerik:RadComboBoxItem Text="28" Value="28" /><telerik:RadComboBoxItem Text="29" Value="29" /><telerik:RadComboBoxItem Text="30" Value="30" /></Items></telerik:RadComboBox></td></tr>
                </table>
                <asp:TextBox ID="PermissionsStatus" runat="server" TextMode="MultiLine" Width="600px" Rows="6" ReadOnly="True" />
            </telerik:RadPageView>
        </telerik:RadMultiPage>
        <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink" CausesValidation="False">Cancel</asp:LinkButton> |
        <asp:LinkButton ID="TestPermissionsButton" runat="server" CssClass="stLink">Test Permissions</asp:LinkButton> |
        <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink">Save</asp:LinkButton>
    </telerik:RadAjaxPanel>
    <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="BackupFilePath" Display="None" ErrorMessage="Backup Path is a required field" />
    <asp:RequiredFieldValidator ID="RequiredFieldValidator2" runat="server" ControlToValidate="BackupUsername" Display="None" ErrorMessage="Backup Account is a required field" />
    <asp:RequiredFieldValidator ID="RequiredFieldValidator3" runat="server" ControlToValidate="BackupPassword" Display="None" ErrorMessage="Password is a required field" />
    <asp:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="True" ShowSummary="False" />
    <div id="PopUpMessage" runat="server" class="popupmessage"></div>
</form>
</body>
</html>
