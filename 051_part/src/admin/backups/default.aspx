<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="default.codebehind.aspx.vb" Inherits="admin_backups_default" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
</head>
<body>
<form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/backup.png" ImageAlign="TextTop" /> Backups</div>
        <telerik:RadGrid ID="RadGrid1" runat="server" Skin="Windows7" AutoGenerateColumns="False" AllowPaging="True" PageSize="10">
            <MasterTableView DataKeyNames="BackupStatusID">
                <Columns>
                    <telerik:GridBoundColumn UniqueName="BackupDate" DataField="BackupDate" HeaderText="Backup Date" />
                    <telerik:GridTemplateColumn UniqueName="BackupStatus" HeaderText="Status">
                        <ItemTemplate><%# IIf(Eval("BackupStatus"), "Succeeded", "Failed") %></ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridBoundColumn UniqueName="DBBackupName" DataField="DBBackupName" HeaderText="Database Backup" />
                    <telerik:GridBoundColumn UniqueName="WebBackupName" DataField="WebBackupName" HeaderText="Web Files Backup" />
                    <telerik:GridBoundColumn UniqueName="BackupDetail" DataField="BackupDetail" HeaderText="Details" />
                </Columns>
            </MasterTableView>
        </telerik:RadGrid>
        <div style="margin-top: 8px;">
            <asp:LinkButton ID="SettingsButton" runat="server" CssClass="stLink" CausesValidation="False">Backup Settings</asp:LinkButton> |
            <asp:LinkButton ID="BackupNowButton" runat="server" CssClass="stLink" CausesValidation="False">Backup Now</asp:LinkButton>
        </div>
    </telerik:RadAjaxPanel>
    <div id="PopUpMessage" runat="server" class="popupmessage"></div>
</form>
</body>
</html>
