<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="handshake_inlinestatus.aspx.vb" Inherits="passwords_handshake_inlinestatus" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<title>Passwordstate</title>
<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
<script type="text/javascript">
function enableStartTimerButton() { document.getElementById('StartTimerButton').disabled = false; }
function StartTimer() { document.getElementById('StartTimerButton').disabled = true; }
function enableApproveDeclineButtons() {
    document.getElementById('ApproveButton').disabled = false;
    document.getElementById('DeclineButton').disabled = false;
}
function HandshakeApproved() { alert('Both Approvers have approved the request.'); window.close(); }
function HandshakeDeclined() { window.location = '/passwords/handshake/declined.aspx'; }
</script>
</telerik:RadCodeBlock>
<telerik:RadCodeBlock ID="RadCodeBlock2" runat="server"></telerik:RadCodeBlock>
</head>
<body>
<form id="form1" runat="server">
<telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
<telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" />
<telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
<asp:Timer ID="Timer1" runat="server" Interval="3000" OnTick="Timer1_Tick" />
<telerik:RadAjaxPanel ID="MainPanel" runat="server">
<h3>Handshake Approval Request</h3>
<table>
<tr><td><asp:Label ID="RequestingAccessToLabel" runat="server" Text="Requesting Access To" /></td><td><asp:Label ID="RequestingAccessTo" runat="server" /></td></tr>
<tr><td><asp:Label ID="TitleLabel" runat="server" Text="Title" /></td><td><asp:Label ID="Title" runat="server" /></td></tr>
<tr><td><asp:Label ID="PasswordListLabel" runat="server" Text="Password List" /></td><td><asp:Label ID="PasswordList" runat="server" /></td></tr>
<tr><td><asp:Label ID="PermissionLabel" runat="server" Text="Permission" /></td><td><asp:Label ID="Permission" runat="server" /></td></tr>
<tr><td><asp:Label ID="UserOrSecurityGroupLabel" runat="server" Text="User" /></td><td><asp:Label ID="UserOrSecurityGroup" runat="server" /></td></tr>
<tr><td><asp:Label ID="AccessExpiresAtLabel" runat="server" Text="Access Expires" /></td><td><asp:Label ID="AccessExpiresAt" runat="server" /></td></tr>
<tr><td>Approver 1: <asp:Label ID="Approver1Name" runat="server" /></td><td><asp:Label ID="Approver1Status" runat="server" /></td></tr>
<tr><td>Approver 2: <asp:Label ID="Approver2Name" runat="server" /></td><td><asp:Label ID="Approver2Status" runat="server" /></td></tr>
</table>
<p><asp:Label ID="InstructionsLabel" runat="server" /></p>
<asp:Button ID="StartTimerButton" runat="server" Text="Start Timer" OnClick="StartTimerButton_Click" />
<asp:Button ID="ApproveButton" runat="server" Text="Approve" OnClick="ApproveButton_Click" />
<asp:Button ID="DeclineButton" runat="server" Text="Decline" OnClick="DeclineButton_Click" />
<div style="display: none;">
<asp:TextBox ID="Hidden_PasswordListID" runat="server" /><asp:TextBox ID="Hidden_PasswordList" runat="server" />
<asp:TextBox ID="Hidden_PasswordID" runat="server" /><asp:TextBox ID="Hidden_Title" runat="server" />
<asp:TextBox ID="Hidden_UserID" runat="server" /><asp:TextBox ID="Hidden_UserName" runat="server" />
<asp:TextBox ID="Hidden_SecurityGroupID" runat="server" /><asp:TextBox ID="Hidden_SecurityGroupName" runat="server" />
<asp:TextBox ID="Hidden_Permission" runat="server" /><asp:TextBox ID="Hidden_AccessExpiresAt" runat="server" />
<asp:TextBox ID="Hidden_AccessExpiresOnPasswordChange" runat="server" /><asp:TextBox ID="Hidden_AccessNotes" runat="server" />
<asp:TextBox ID="Hidden_OneTimeAccess" runat="server" /><asp:TextBox ID="Hidden_ResetPasswordOneTimeAccess" runat="server" />
</div>
</telerik:RadAjaxPanel>
</form>
</body>
</html>
