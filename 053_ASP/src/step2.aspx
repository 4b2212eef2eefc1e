<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="step2.aspx.vb" Inherits="upgrades_step2" ValidateRequest="false" %>
<%@ Register Assembly="Telerik.Web.UI" Namespace="Telerik.Web.UI" TagPrefix="telerik" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link rel="shortcut icon" type="image/x-icon" href="~/images/favicon.ico" />
<link href="~/App_Themes/stylesheetv6.css" rel="stylesheet" type="text/css" />
     <script type="text/javascript" src="/App_JScript/cs_library.min.js"></script>
    <script type="text/javascript" src="/App_JScript/jquery-1.8.2.min.js"></script>
    <title>Passwordstate</title>
<style type="text/css">
html, body, form 
    {
    height:100%;
    margin:0;
    padding:0;
    overflow:hidden;
    }

    #wrapper {
    width: 100%;
    height: 100%;
    margin: auto;
    position: relative;
    }

    #header {
    height: 72px;
    color: #fff;
    }

    #content {
    position:absolute;
    bottom:55px;
    top: 72px;
    width:100%;
    overflow:none;
    background-color: #fff;
    }

    #footer {
    height: 55px;
    width:100%;
    position:absolute;
    bottom:0;
    background-color: #249fd9;
    color: #fff;
    }        
</style>
     <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script type="text/javascript">

        function StartUpgrade() {           
            var buildno = $get('<%=UpgradeBuildNo.ClientID%>').value;

            var UpgradeProgress = "";

            UpgradeProgress = UpgradeProgress + "Upgrading from build " + buildno + "...";
            UpgradeProgress = UpgradeProgress + "\n- Setting web.config file <compilation tempDirectory=\"C:\\TEMP\" batch=\"false\" debug=\"false\"> entry.";
            UpgradeProgress = UpgradeProgress + "\n- Modifying Registry - Software\\QuataLor\\PasswordState - InstallPath=\"X:\\inetpub\\Passwordstate\\\".";

            UpgradeProgress = UpgradeProgress + "\n- Checking SQL Version.";
            UpgradeProgress = UpgradeProgress + "\n- Creating/Updating SQL Database Roles and Permissions.";

            document.getElementById('<%=UpgradeProgress.ClientID%>').innerHTML = UpgradeProgress;

            UpgradeProgress = UpgradeProgress + "\n- Starting upgrade process...";
            document.getElementById('<%=UpgradeProgress.ClientID%>').innerHTML = UpgradeProgress;

            var UpgradeValid = document.getElementById('<%=UpgradeValid.ClientID%>').value;
            if (UpgradeValid == 'OK') { NextUpgradeStep(); return; }
            UpgradeProgress = UpgradeProgress + '\n- Upgrade error detected - ' + UpgradeValid;
            document.getElementById('UpgradeProgress').innerHTML = UpgradeProgress;
        }

        // UpgradeButton's handler upgrades one build a post, then calls the next step or, after the last, UpgradeComplete.
        function NextUpgradeStep() { __doPostBack('<%= UpgradeButton.UniqueID %>', ''); }
        function UpgradeComplete() { document.getElementById('<%=UpgradeProgress.ClientID%>').value += '\n- Upgrade completed successfully.'; }
    </script>
    </telerik:RadCodeBlock>
</head>
<body style="background-color: #249fd9;">
<form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server"></telerik:RadScriptManager>
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
        <AjaxSettings>
            <telerik:AjaxSetting AjaxControlID="BeginUpgradeButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                    <telerik:AjaxUpdatedControl ControlID="UpgradeValid" />
                    <telerik:AjaxUpdatedControl ControlID="UpgradeBuildNo" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="UpgradeButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                    <telerik:AjaxUpdatedControl ControlID="UpgradeValid" />
                    <telerik:AjaxUpdatedControl ControlID="UpgradeBuildNo" />
                </UpdatedControls>
            </telerik:AjaxSetting>                         
        </AjaxSettings>
        <ClientEvents/>
    </telerik:RadAjaxManager>
    <div style="padding-left: 10px; padding-right: 10px; height: 100%;">
        <div id="wrapper">
            <!-- Header -->
            <div id="header">
                <table style="width: 100%; border-style: none;">
                    <tr>
                        <td style="padding-top: 3px; vertical-align: top;">
                            <a href="/" title="Passwordstate Home Page">
                                <img id="PasswordstateLogo" runat="server" src="/images/logos/passwordstate_logo.png" style="float: left; border-style: none; margin-left: -3px; padding-right: 10px;" alt="Passwordstate Home Page" />
                            </a>
                        </td>
                    </tr>
                </table>
                <div style="height: 35px; background-color: #f0f1f4; padding-top: 7px;">
                    <div id="NavTitle" class="panelTitle" style="float: left; width: 270px; margin-left: 7px;">Passwordstate Upgrade</div>
                </div>
            </div>

            <!-- Content -->
            <div id="content">
                <div id="pageContainer" class="pageContainer" style="height: 100%">
                    <div class="title"><asp:Image runat="server" ID="Image2" ImageUrl="~/images/black-upgrade-16.png" ImageAlign="Baseline" />&nbsp;Step 2 - Upgrade the Database</div> 
                    <div class="line" style="width: 280px;"></div>
                     To upgrade to the latest version of Passwordstate, please click on the button below.
                    <br /><br />

                    Current Build:&nbsp;<asp:Label runat="server" ID="CurrentBuildLabel" Text="" Font-Bold="true" />
                        &nbsp;&nbsp;&nbsp;
                        New Build:&nbsp;<asp:Label runat="server" ID="ProposedBuildLabel" Text="" Font-Bold="true" />
                    <br /><br />
                    <telerik:RadTabStrip ID="RadTabStrip1" runat="server" Orientation="HorizontalTop" SelectedIndex="1" MultiPageID="RadMultiPage1" Skin="Metro" CausesValidation="false" Width="824px">
                        <Tabs>
                            <telerik:RadTab Text="Step 2 - Upgrade the Database" />
                        </Tabs>
                    </telerik:RadTabStrip>
                     <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->
                    <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0" Width="820px" Height="380px" CssClass="multiPage" BorderStyle="Solid" BorderWidth="2px" BorderColor="#dfe9f5">
               
                        <!-- Beginning of Perform Upgrade Tab -->
                        <telerik:RadPageView ID="UpgradePage" runat="server" Selected="true" BackColor="White" style="position: absolute; z-index: 100;">
                            <div style="padding: 10px; padding-right: 0px;">

                                Progress of the upgrade will be logged below, as well as in the file /upgrades/upgradelog.txt.<br /><br />

                                <strong>Upgrade Progress</strong><br />
                                <asp:TextBox ID="UpgradeProgress" runat="server" Width="755px" Height="290px" TextMode="MultiLine" 
                                    Rows="14" ValidateRequestMode="Disabled" style="line-height: 20px;" />
                        </div>
                        </telerik:RadPageView>
                        <!-- End of Perform Upgrade Tab -->

                    </telerik:RadMultiPage>
                    <table cellpadding="0" cellspacing="0" border="0" style="width: 825px; padding-top: 5px;">
                        <tr>
                             <td>
                                <asp:Label runat="server" ID="StatusLabel" Text="Status:&nbsp;" Style="float: left;" />
                                <asp:Image runat="server" ID="loadingImage1" ImageUrl="~/images/loading.gif" CssClass="" Style="display: none; padding-left: 10px; padding-top: 4px;"  />
                            </td>
                            <td align="right">
                                <asp:LinkButton ID="BeginUpgradeButton" runat="server" OnClientClick="StartUpgrade(); return false;" CssClass="stLink">Start Upgrade</asp:LinkButton>
                            </td>
                        </tr>
                    </table>
                </div>
            </div>

            <!-- Footer -->
            <div id="footer">
                <div style="height: 40px; background-color: #f0f1f4;"></div>
            </div>
        </div>
    </div>
    <asp:LinkButton ID="UpgradeButton" runat="server" Style="display: none;"></asp:LinkButton>
    <asp:TextBox runat="server" ID="UpgradeValid" Text="OK" style="display: none;" />
    <asp:TextBox runat="server" ID="UpgradeBuildNo" Text="" style="display: none;" />
    <div id="PopUpMessage" runat="server" class="popupmessage"></div>
</form>            
</body>
</html>
