<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="navshell.aspx.vb" Inherits="navshell" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.0 Transitional//EN" "http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
<script src="/App_JScript/jquery-1.4.4.min.js" type="text/javascript"></script>
    <title></title>
    <script type="text/javascript">
        // shows the navigation page of the tab clicked in the top pane
        function goNav(tab, url) {
            var pages = { 'Passwords': 'passwords', 'Password Generator': 'passwordgenerator', 'Auditing': 'auditing', 'Preferences': 'preferences', 'Administration': 'administration' };
            if (pages[tab]) window.frames['topLeftPane'].location.href = '/navigation/' + pages[tab] + '.aspx';
        }
    </script>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" EnableHistory="True" />
    <telerik:RadSplitter ID="RadSplitter1" runat="server" BorderStyle="None" PanesBorderSize="0" BorderSize="0" Height="100%" Width="100%" Orientation="Horizontal" Skin="Windows7" VisibleDuringInit="False">
		<telerik:RadPane ID="topLeftPane" runat="server" Width="100%" Height="100%" Scrolling="X" ContentUrl="/navigation/passwords.aspx">
			<!-- Navigation Content -->
		</telerik:RadPane>
		<telerik:RadSplitBar ID="RadSplitBar1" runat="server" Skin="Windows7" Width="100%" />
        <!-- RadPane Height=138 for 4 items, and 172 for 5, and 206 for 6. This is changed in code-behind -->
		<telerik:RadPane ID="bottomLeftPane" runat="server" Height="206px" Width="100%" Skin="Windows7">
			<telerik:RadPanelBar ID="RadPanelBar1" runat="server" Skin="Windows7" Width="100%" ExpandMode="FullExpandedItem">
                <Items>
                    <telerik:RadPanelItem Text="Passwords" ImageUrl="~/Images/panelbar_passwords.png" ToolTip="Passwords Tab" NavigateUrl="#" onclick="goNav('Passwords', '');" Selected="True" />
                    <telerik:RadPanelItem Text="Password Generator" ImageUrl="~/Images/panelbar_generatepasswords.png" ToolTip="Password Generator Tab" NavigateUrl="#" onclick="goNav('Password Generator', '');" Selected="False" />
                    <telerik:RadPanelItem Text="Expiring Passwords" ImageUrl="~/Images/panelbar_expiringpasswords.png" ToolTip="Expiring Passwords Tab" NavigateUrl="#" onclick="goNav('Expiring Passwords', '');" Selected="False" />
                    <telerik:RadPanelItem Text="Auditing" ImageUrl="~/Images/panelbar_auditing.png" ToolTip="Auditing Tab" NavigateUrl="#" onclick="goNav('Auditing', '');" />
                    <telerik:RadPanelItem Text="Preferences" ImageUrl="~/Images/panelbar_preferences.png" ToolTip="Preferences Tab" NavigateUrl="#" onclick="goNav('Preferences', '');" />
                    <telerik:RadPanelItem Text="Administration" ImageUrl="~/Images/panelbar_administration.png" ToolTip="Administration Tab" NavigateUrl="#" onclick="goNav('Administration', '');" Visible="True" />
                </Items>
            </telerik:RadPanelBar>
		</telerik:RadPane>
	</telerik:RadSplitter>

    <!-- Beginning Hidden Fields -->
        <asp:TextBox ID="PasswordsAuthentication" runat="server" style="display: none;" />
        <asp:TextBox ID="PasswordGeneratorAuthentication" runat="server" style="display: none;" />
        <asp:TextBox ID="ExpiringPasswordsAuthentication" runat="server" style="display: none;" />
        <asp:TextBox ID="AuditingAuthentication" runat="server" style="display: none;" />
        <asp:TextBox ID="PreferencesAuthentication" runat="server" style="display: none;" />
        <asp:TextBox ID="AdministrationAuthentication" runat="server" style="display: none;" />
    </form>
</body>
</html>
