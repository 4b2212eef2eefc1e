<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="buildupdate.aspx.vb" Inherits="setup_buildupdate" %>
<%@ Register Assembly="Telerik.Web.UI" Namespace="Telerik.Web.UI" TagPrefix="telerik" %>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link rel="shortcut icon" href="~/images/favicon.ico" type="image/x-icon" />
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
<script src="/App_JScript/jquery-1.4.4.min.js" type="text/javascript"></script>
    <title>Passwordstate</title>
<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
<script type="text/javascript">
    function closeWin() {
        window.close();
    }
</script>
</telerik:RadCodeBlock>
</head>
<body style="background-image: url('/images/bkg_header.png'); background-repeat: repeat-x; background-color: #186792;">
<form id="form1" runat="server">
<telerik:RadScriptManager ID="RadScriptManager1" runat="server">
</telerik:RadScriptManager>
<asp:Timer ID="Timer1" runat="server" Interval="3000" Enabled="false">
</asp:Timer>
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
        <AjaxSettings>
            <telerik:AjaxSetting AjaxControlID="BeginUpgradeButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="StatusLabel"  />
                    <telerik:AjaxUpdatedControl ControlID="ProgressImage"  />
                    <telerik:AjaxUpdatedControl ControlID="BeginUpgradeButton" />
                </UpdatedControls>
            </telerik:AjaxSetting>           
            <telerik:AjaxSetting AjaxControlID="Timer1">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="StatusLabel"  />
                    <telerik:AjaxUpdatedControl ControlID="ProgressImage"  />
                    <telerik:AjaxUpdatedControl ControlID="BeginUpgradeButton" />
                </UpdatedControls>
            </telerik:AjaxSetting>              
        </AjaxSettings>
    </telerik:RadAjaxManager>
<telerik:RadCodeBlock ID="RadCodeBlock2" runat="server">
    <div>
        <table>
            <tr>
                <td>
                    <table>
                        <tr>
                            <td>
                                    <strong>Current Version:</strong> <asp:Label ID="CurrentBuildLabel" runat="server" Visible="true" text=""></asp:Label>
                                    <br />
                                    <strong>New Version:</strong> <asp:Label ID="ProposedBuildLabel" runat="server" Visible="true" text=""></asp:Label> 
    <br />
    <asp:Label ID="StatusLabel" runat="server" Visible="true" text="Status: &nbsp;Pending Upgrade" style="font-size:12px; height: 18px; float: left;"></asp:Label>
                                        <asp:Image ID="ProgressImage" runat="server" AlternateText="Loading..." ImageAlign="AbsBottom" ImageUrl="/images/loading.gif" Visible="False" style="margin-left: 290px; margin-top: -18px; height: 16px; width: 16px;" />
    <telerik:RadButton ID="BeginUpgradeButton" runat="server" Text="Begin Upgrade" Skin="Windows7" style="margin-top: -7px;">
    </telerik:RadButton>
                            </td>
                        </tr>
                    </table>
                </td>
            </tr>
        </table>
    </div>
</telerik:RadCodeBlock>
</form>            
</body>
</html>
