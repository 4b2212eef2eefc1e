<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="default.aspx.vb" Inherits="_default" ViewStateEncryptionMode="Always" %>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link rel="shortcut icon" type="image/x-icon" href="~/images/favicon.ico" />
<link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/ZeroClipboard.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library.min.js"></script>
<script type="text/javascript" src="/App_JScript/jquery-1.4.4.min.js"></script>
    <title></title>
<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
<script type="text/javascript">
    // Called by the page itself (administrators): the queued e-mails and active users counts.
    function updateEmailUserAccount(emails, users) {
        document.getElementById('<%= NoEmails.ClientID %>').innerHTML = emails;
        if (emails != '0') document.getElementById('<%= QueuedEmailsDiv.ClientID %>').style.display = 'block';
        document.getElementById('<%= ActiveUsersLabel.ClientID %>').innerHTML = '(' + users + ')';
    }
    // The logged out page signs the session out.
    function Logout_Clicked() {
        top.location.href = '/loggedout.aspx';
        return false;
    }
    // The reset login password page opens in the shell's pane (its Save and Cancel return to '/').
    function ResetPassword_Clicked() {
        document.getElementById('shellPane').src = '/preferences/resetpassword.aspx';
        return false;
    }
</script>
</telerik:RadCodeBlock>
</head>
<body style="background-image: url('/images/bkg_header.png'); background-repeat: repeat-x; background-color: #186792; margin: 0;">
<form id="form1" runat="server">
<telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
<telerik:RadWindowManager ID="PopupWindow" runat="server" Skin="Windows7" Width="400px" Height="200px" VisibleStatusbar="False"
    Modal="True" VisibleTitlebar="True" ShowContentDuringLoad="False" ReloadOnShow="False" VisibleOnPageLoad="False"
    DestroyOnClose="True" KeepInScreenBounds="True" OnClientClose="OnClientCloseHandler" OnClientDragStart="WindowDragStart" />
<telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
    <AjaxSettings>
        <telerik:AjaxSetting AjaxControlID="PopUpMessage">
            <UpdatedControls><telerik:AjaxUpdatedControl ControlID="PopUpMessage" /></UpdatedControls>
        </telerik:AjaxSetting>
        <telerik:AjaxSetting AjaxControlID="ClearClipboardButton">
            <UpdatedControls><telerik:AjaxUpdatedControl ControlID="d_clip_container" /></UpdatedControls>
        </telerik:AjaxSetting>
    </AjaxSettings>
</telerik:RadAjaxManager>
<div id="innerPageContainer" style="overflow: auto; height: 100%;">
<telerik:RadCodeBlock ID="RadCodeBlock2" runat="server">
<table width="100%" border="0" cellpadding="0" cellspacing="0" style="height: 100%;">
  <tr style="height: 40px;">
    <td>
      <a href="/"><img id="PasswordstateLogo" runat="server" src="/images/logos/passwordstate_logo.png" alt="Home Page" style="float: left;" border="0" /></a>
              <div id="d_clip_container" style="position:relative;">
              <telerik:RadButton ID="ClearClipboardButton" runat="server" Skin="Office2007" Text="Clear Password from Clipboard" CausesValidation="False"
                  CssClass="hiddenClipboardButton" style="float: right; text-decoration: none;" />
              </div>
              <div id="PassiveNodeMessage" runat="server" visible="false" style="float: left; font-size: 13px; color: White; padding-top: 6px; margin-left: 7px; margin-right: 15px;">(High Availability Passive Node - Read Only)&nbsp;</div>
              <div id="BuildDiv" runat="server" visible="true" style="float: left; font-size: 11px; color: White; padding-top: 9px;">&nbsp;<asp:Label ID="BuildLabel" runat="server" Text="" />&nbsp;&nbsp;</div>
              <div id="NewBuildDiv" runat="server" visible="false" style="float: left; font-size: 11px; color: White; padding-top: 9px;"><asp:Label ID="NewBuildLabel" runat="server" Text="" />&nbsp;&nbsp;</div>
              <div id="QueuedEmailsDiv" runat="server" style="float: left; font-size: 11px; color: White; padding-top: 9px; display: none;">Queued Emails <a href="/help/queuedemails.aspx" style="color: White; text-decoration: underline;"><asp:Label ID="NoEmails" runat="server" Text="" /></a>&nbsp;&nbsp;</div>
              <div id="AnnualMaintenanceDiv" runat="server" visible="false" style="float: left; font-size: 11px; color: White; padding-top: 9px;">(<a href="/help/annualmaintenance.aspx" target="_blank" style="color: White; text-decoration: underline;"><asp:Label ID="AnnualMaintenanceLabel" runat="server" Text="" /></a>)&nbsp;&nbsp;</div>
              <div id="PendingAccessRequestsDiv" runat="server" style="float: left; font-size: 11px; color: White; padding-top: 9px; display: none;">Pending Access Requests <a href="#" onclick="viewPendingAccessRequests(); return false;" style="color: White; text-decoration: underline;"><asp:Label ID="PendingAccessRequestsLabel" runat="server" Text="" /></a>&nbsp;&nbsp;</div>
    </td>
    <td style="width: 120px; float: right; font-size: 11px; color: White; padding-top: 12px;">
               <div id="ActiveUsersDiv" runat="server" visible="false">
                    Active Users <a href="#" onclick="viewActiveUsers(); return false;" style="color: White; text-decoration: underline;"><asp:Label ID="ActiveUsersLabel" runat="server" Text="(1)" /></a>
               </div>
    </td>
    <td style="font-size: 11px; color: White; padding-top: 12px; text-align: right; white-space: nowrap;">
            <%= HttpUtility.HtmlEncode(Session("Firstname") & " " & Session("Surname") & " (" & Session("UserID") & ")") %>
            <span id="AD_UI1" runat="server">&nbsp;&nbsp;<asp:ImageButton ID="ResetPasswordButton" runat="server" ToolTip="Reset your login Password" ImageUrl="~/images/resetpassword.png"
                CausesValidation="False" ImageAlign="AbsMiddle" OnClientClick="return ResetPassword_Clicked();" /></span>
            <asp:ImageButton ID="TipsButton" runat="server" ToolTip="Guided Tour" ImageUrl="~/images/helpicon.png" CausesValidation="False" ImageAlign="AbsMiddle"
                OnClientClick="openMyRadWindow('/help/tips/tip1.aspx', '650', '350'); return false;" />
            <asp:ImageButton ID="LogoutButton" runat="server" ToolTip="Log out" ImageUrl="~/images/logout.png" CausesValidation="False" ImageAlign="AbsMiddle"
                OnClientClick="return Logout_Clicked();" />
    </td>
  </tr>
  <tr>
    <td colspan="3"><iframe id="shellPane" src="/defaultshell.aspx" width="100%" height="100%" frameborder="0" style="min-height: 600px;"></iframe></td>
  </tr>
</table>
</telerik:RadCodeBlock>
</div>
<div id="PopUpMessage" runat="server" class="popupmessage"></div>
</form>
</body>
</html>
