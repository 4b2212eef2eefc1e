<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="addpermissions.aspx.vb" Inherits="passwords_Shared_addpermissions" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock2" runat="server" />
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <telerik:RadAjaxLoadingPanel ID="RadAjaxLoadingPanel1" runat="server"><asp:Image ID="loadingImage1" runat="server" ImageUrl="~/images/loading.gif" /></telerik:RadAjaxLoadingPanel>
    <telerik:RadAjaxLoadingPanel ID="RadAjaxLoadingPanel2" runat="server"><asp:Image ID="loadingImage2" runat="server" ImageUrl="~/images/loading.gif" /></telerik:RadAjaxLoadingPanel>
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/permissions.png" ImageAlign="AbsMiddle" />&nbsp;Grant New Permissions</div>
        <asp:Label ID="DescriptionLabel" runat="server" />
        <telerik:RadTabStrip ID="RadTabStrip1" runat="server" SelectedIndex="0" MultiPageID="RadMultiPage1" CausesValidation="false">
            <Tabs>
                <telerik:RadTab Text="Apply Permissions" />
                <telerik:RadTab Text="Time Based Access" />
                <telerik:RadTab Text="Handshake Approval" />
            </Tabs>
        </telerik:RadTabStrip>
        <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0" CssClass="multiPage">
            <telerik:RadPageView ID="AccessPermissionsPage" runat="server">
                <table>
                <tr><td valign="top">
                    <asp:Label ID="Label9" runat="server" Text="Search For:" />
                    <asp:RadioButtonList ID="SearchForRadioButton" runat="server" RepeatDirection="Horizontal" AutoPostBack="true" CausesValidation="false">
                        <asp:ListItem Text="Users" Value="User" Selected="True" />
                        <asp:ListItem Text="Security Groups" Value="SecurityGroup" />
                    </asp:RadioButtonList>
                    <asp:TextBox ID="SearchTextBox" runat="server" Width="160px" />
                    <asp:ImageButton ID="SearchButton" runat="server" ImageUrl="~/images/search.png" ImageAlign="AbsMiddle" CausesValidation="false" />
                    <asp:Image ID="VertSpacingImage1" runat="server" ImageUrl="~/images/spacer.gif" />
                    <asp:ImageButton ID="ViewDetailsButton" runat="server" ImageUrl="~/images/grey-view-members-16.png" ImageAlign="AbsMiddle" CausesValidation="false" Enabled="false" />
                    <telerik:RadAjaxPanel ID="RadAjaxPanel1" runat="server">
                        <telerik:RadListBox ID="SearchResultsListBox" runat="server" SelectionMode="Multiple" Width="250px" Height="300px" />
                    </telerik:RadAjaxPanel>
                </td><td valign="top">
                    <telerik:RadAjaxPanel ID="RadAjaxPanel2" runat="server">
                        <telerik:RadButton ID="GrantViewButton" runat="server" Text="&gt;" CausesValidation="false" />
                        <telerik:RadButton ID="RevokeViewButton" runat="server" Text="&lt;" CausesValidation="false" />
                        View: <telerik:RadListBox ID="ViewPasswordsAccessListBox" runat="server" SelectionMode="Multiple" Width="250px" Height="90px" />
                    </telerik:RadAjaxPanel>
                    <telerik:RadAjaxPanel ID="RadAjaxPanel3" runat="server">
                        <telerik:RadButton ID="GrantModifyButton" runat="server" Text="&gt;" CausesValidation="false" />
                        <telerik:RadButton ID="RevokeModifyButton" runat="server" Text="&lt;" CausesValidation="false" />
                        Modify: <telerik:RadListBox ID="ModifyPasswordsAccessListBox" runat="server" SelectionMode="Multiple" Width="250px" Height="90px" />
                    </telerik:RadAjaxPanel>
                    <telerik:RadAjaxPanel ID="RadAjaxPanel4" runat="server">
                        <telerik:RadButton ID="GrantListAdminButton" runat="server" Text="&gt;" CausesValidation="false" />
                        <telerik:RadButton ID="RevokeListAdminButton" runat="server" Text="&lt;" CausesValidation="false" />
                        Administrator: <telerik:RadListBox ID="ListAdminAccessListBox" runat="server" SelectionMode="Multiple" Width="250px" Height="90px" />
                    </telerik:RadAjaxPanel>
                </td></tr>
                </table>
                <asp:Image ID="Image5" runat="server" ImageUrl="~/images/comment.png" /> Access Notes:<br />
                <asp:TextBox ID="AccessNotes" runat="server" TextMode="MultiLine" Width="500px" Height="50px" />
            </telerik:RadPageView>
            <telerik:RadPageView ID="TimeBasedAccessPage" runat="server">
                <telerik:RadCodeBlock ID="RadCodeBlock3" runat="server" />
                <asp:Image ID="Image1" runat="server" ImageUrl="~/images/comment.png" /> Access expires:
                <asp:RadioButtonList ID="TimeBasedRadioList" runat="server" AutoPostBack="true" CausesValidation="false">
                    <asp:ListItem Text="Never" Value="Expires_Never" Selected="True" />
                    <asp:ListItem Text="In" Value="Expires_In" />
                    <asp:ListItem Text="At" Value="Expires_At" />
                </asp:RadioButtonList>
                <asp:TextBox ID="TBA_Expires_In_Days" runat="server" Width="30px" Text="0" Enabled="false" /> days
                <asp:TextBox ID="TBA_Expires_In_Hours" runat="server" Width="30px" Text="0" Enabled="false" /> hours
                <asp:TextBox ID="TBA_Expires_In_Minutes" runat="server" Width="30px" Text="0" Enabled="false" /> minutes<br />
                <asp:Label ID="Label8" runat="server" Text="Date:" /> <telerik:RadDatePicker ID="TBA_Expires_At_Date" runat="server" Enabled="false" />
                <asp:Label ID="Label10" runat="server" Text="Time:" /> <telerik:RadTimePicker ID="TBA_Expires_At_Time" runat="server" Enabled="false" />
                <fieldset id="OnPasswordChangeFieldSet" runat="server">
                    <legend><asp:Image ID="Image3" runat="server" ImageUrl="~/images/comment.png" /> On Password Change</legend>
                    <asp:CheckBox ID="TBA_AccessExpiresOnPasswordChange" runat="server" /> Access expires when the password is changed
                </fieldset>
                <fieldset id="OneTimeAccessFieldset" runat="server">
                    <legend><asp:Image ID="Image6" runat="server" ImageUrl="~/images/comment.png" /> One-Time Access</legend>
                    <asp:CheckBox ID="OneTimeAccess" runat="server" AutoPostBack="true" CausesValidation="false" /> Access ends once the password has been viewed<br />
                    <asp:CheckBox ID="ResetPasswordOneTimeAccess" runat="server" Enabled="false" /> Reset the password after it has been viewed
                </fieldset>
            </telerik:RadPageView>
            <telerik:RadPageView ID="HandshakeApprovalPage" runat="server">
                <asp:Image ID="Image4" runat="server" ImageUrl="~/images/comment.png" /> Approvers:
                <table><tr><td valign="top">
                    <asp:TextBox ID="SearchTextBox1" runat="server" Width="160px" />
                    <asp:ImageButton ID="SearchButton1" runat="server" ImageUrl="~/images/search.png" ImageAlign="AbsMiddle" CausesValidation="false" />
                    <telerik:RadAjaxPanel ID="RadAjaxPanel6" runat="server">
                        <telerik:RadListBox ID="SearchResultsListBox1" runat="server" Width="250px" Height="150px" />
                    </telerik:RadAjaxPanel>
                </td><td><asp:Image ID="VertSpacingImage2" runat="server" ImageUrl="~/images/spacer.gif" /></td><td valign="top">
                    <asp:TextBox ID="SearchTextBox2" runat="server" Width="160px" />
                    <asp:ImageButton ID="SearchButton2" runat="server" ImageUrl="~/images/search.png" ImageAlign="AbsMiddle" CausesValidation="false" />
                    <telerik:RadAjaxPanel ID="RadAjaxPanel5" runat="server">
                        <telerik:RadListBox ID="SearchResultsListBox2" runat="server" Width="250px" Height="150px" />
                    </telerik:RadAjaxPanel>
                </td></tr></table>
                <asp:Image ID="CountdownHelp" runat="server" ImageUrl="~/images/viewguide.png" />
                <asp:RadioButtonList ID="CountdownTimerRadioList" runat="server" AutoPostBack="true" CausesValidation="false">
                    <asp:ListItem Text="No Handshake Approval" Value="NoHandshake" Selected="True" />
                    <asp:ListItem Text="Handshake Approval without a countdown" Value="NoCountdownTimer" />
                    <asp:ListItem Text="Handshake Approval with a countdown" Value="YesCountdownTimer" />
                </asp:RadioButtonList>
                <asp:TextBox ID="HA_Counter_Expires_In_Minutes" runat="server" Width="30px" Text="0" Enabled="false" /> minutes
                <asp:TextBox ID="HA_Counter_Expires_In_Seconds" runat="server" Width="30px" Text="0" Enabled="false" /> seconds
            </telerik:RadPageView>
        </telerik:RadMultiPage>
        <asp:Label ID="StatusLabel" runat="server" />
        <div id="NormalProcessing" runat="server" style="text-align: right;">
            <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink" CausesValidation="false">Cancel</asp:LinkButton>&nbsp;|&nbsp;
            <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink">Save</asp:LinkButton>
        </div>
        <div id="AccessRequestProcessing" runat="server" style="text-align: right;">
            <asp:LinkButton ID="CloseButton" runat="server" CssClass="stLink" CausesValidation="false" OnClientClick="window.close(); return false;">Close</asp:LinkButton>&nbsp;|&nbsp;
            <asp:LinkButton ID="DenyRequestButton" runat="server" CssClass="stLink" CausesValidation="false">Deny Request</asp:LinkButton>&nbsp;|&nbsp;
            <asp:LinkButton ID="SaveButton2" runat="server" CssClass="stLink">Approve Request</asp:LinkButton>
        </div>
        <asp:RequiredFieldValidator ID="Validator_HA_SearchResultsListBox1" runat="server" ControlToValidate="SearchResultsListBox1" Display="None" Enabled="false" ErrorMessage="Please select the first approver" />
        <asp:RequiredFieldValidator ID="Validator_HA_SearchResultsListBox2" runat="server" ControlToValidate="SearchResultsListBox2" Display="None" Enabled="false" ErrorMessage="Please select the second approver" />
        <asp:RequiredFieldValidator ID="Validator_TBA_Expires_At_Date" runat="server" ControlToValidate="TBA_Expires_At_Date" Display="None" Enabled="false" ErrorMessage="Please select the date access expires" />
        <asp:RequiredFieldValidator ID="Validator_TBA_Expires_At_Time" runat="server" ControlToValidate="TBA_Expires_At_Time" Display="None" Enabled="false" ErrorMessage="Please select the time access expires" />
        <asp:RegularExpressionValidator ID="Validator_TBA_Expires_In_Days" runat="server" ControlToValidate="TBA_Expires_In_Days" Display="None" ValidationExpression="^\d+$" ErrorMessage="Please enter a whole number of days" />
        <asp:RegularExpressionValidator ID="Validator_TBA_Expires_In_Hours" runat="server" ControlToValidate="TBA_Expires_In_Hours" Display="None" ValidationExpression="^\d+$" ErrorMessage="Please enter a whole number of hours" />
        <asp:RegularExpressionValidator ID="Validator_TBA_Expires_In_Minutes" runat="server" ControlToValidate="TBA_Expires_In_Minutes" Display="None" ValidationExpression="^\d+$" ErrorMessage="Please enter a whole number of minutes" />
        <asp:RegularExpressionValidator ID="Validator_HA_Counter_Expires_In_Minutes" runat="server" ControlToValidate="HA_Counter_Expires_In_Minutes" Display="None" Enabled="false" ValidationExpression="^\d+$" ErrorMessage="Please enter a whole number of minutes" />
        <asp:RegularExpressionValidator ID="Validator_HA_Counter_Expires_In_Seconds" runat="server" ControlToValidate="HA_Counter_Expires_In_Seconds" Display="None" Enabled="false" ValidationExpression="^\d+$" ErrorMessage="Please enter a whole number of seconds" />
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="true" ShowSummary="false" />
        </div>
        </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
