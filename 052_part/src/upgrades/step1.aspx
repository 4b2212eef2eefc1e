<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="step1.aspx.vb" Inherits="upgrades_step1" ValidateRequest="false" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link href="~/App_Themes/stylesheetv6.css" rel="stylesheet" type="text/css" />
    <title>Passwordstate</title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script type="text/javascript">
        // Each step's server handler registers the call of the next step; these post the hidden buttons.
        function startUpgrade() { __doPostBack('<%= StopWindowsServiceButton.UniqueID %>', ''); }
        function startBackup() { __doPostBack('<%= BackupWebButton.UniqueID %>', ''); }
        function startDBBackup() { __doPostBack('<%= BackupDBButton.UniqueID %>', ''); }
        function RemoveOldFilesButton() { __doPostBack('<%= RemoveOldFilesButton.UniqueID %>', ''); }
        function startDownload() { __doPostBack('<%= DownloadButton.UniqueID %>', ''); }
        function startExtraction() { __doPostBack('<%= ExtractBuildButton.UniqueID %>', ''); }
        function CopyNewBuild() { __doPostBack('<%= CopyNewBuildButton.UniqueID %>', ''); }
        function UpgradeError() {
            document.getElementById('<%= UpgradeProgress.ClientID %>').value = document.getElementById('<%= UpgradeValid.ClientID %>').value;
        }
        function UpgradeComplete() { document.location.href = 'step2.aspx'; }
    </script>
    </telerik:RadCodeBlock>
</head>
<body>
<form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <telerik:RadAjaxPanel ID="MainPanel" runat="server">
        <div class="title"><asp:Image runat="server" ID="Image2" ImageUrl="~/images/black-upgrade-16.png" ImageAlign="Baseline" />&nbsp;Step 1 - Prepare the Upgrade</div>
        <asp:Image runat="server" ID="Image1" />
        <div id="HAInstanceDiv" runat="server"><asp:Image runat="server" ID="Image3" /></div>
        <telerik:RadTabStrip ID="RadTabStrip1" runat="server" MultiPageID="RadMultiPage1" SelectedIndex="0" CausesValidation="false">
            <Tabs>
                <telerik:RadTab Text="Step 1 - Prepare the Upgrade" />
            </Tabs>
        </telerik:RadTabStrip>
        <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0">
            <telerik:RadPageView ID="UpgradePage" runat="server" Selected="true">
                <asp:TextBox ID="UpgradeProgress" runat="server" Width="755px" Height="290px" TextMode="MultiLine" Rows="14" />
            </telerik:RadPageView>
        </telerik:RadMultiPage>
        <asp:Label runat="server" ID="StatusLabel" Text="Status:&nbsp;" />
        <asp:Image runat="server" ID="loadingImage1" ImageUrl="~/images/loading.gif" Style="display: none;" />
        <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink" CausesValidation="false">Cancel</asp:LinkButton> |
        <asp:LinkButton ID="StartUpgradeButton" runat="server" CssClass="stLink" OnClientClick="startUpgrade(); return false;">Start Upgrade</asp:LinkButton>
    </telerik:RadAjaxPanel>
    <div style="display: none;">
        <asp:TextBox runat="server" ID="BackupFilePath" />
        <asp:TextBox runat="server" ID="BackupsToKeep" />
        <asp:TextBox runat="server" ID="BackupUsername" />
        <asp:TextBox runat="server" ID="BackupPassword" />
        <asp:TextBox runat="server" ID="BackupFileName" />
        <asp:TextBox runat="server" ID="UpgradeValid" Text="OK" />
        <asp:LinkButton ID="DownloadButton" runat="server" />
        <asp:LinkButton ID="ExtractBuildButton" runat="server" />
        <asp:LinkButton ID="BackupWebButton" runat="server" />
        <asp:LinkButton ID="BackupDBButton" runat="server" />
        <asp:LinkButton ID="RemoveOldFilesButton" runat="server" />
        <asp:LinkButton ID="DeleteOldBuildButton" runat="server" />
        <asp:LinkButton ID="CopyNewBuildButton" runat="server" />
        <asp:LinkButton ID="StopWindowsServiceButton" runat="server" />
    </div>
    <div id="PopUpMessage" runat="server" class="popupmessage"></div>
</form>
</body>
</html>
