<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="registrationdetails.aspx.vb" Inherits="setup_registrationdetails" ViewStateEncryptionMode="Always" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link rel="stylesheet" type="text/css" href="~/App_Themes/stylesheet.css" />
<script src="/App_JScript/jquery-1.4.4.min.js" type="text/javascript"></script>
    <title></title>

<style type="text/css">

    .style1
    {
        width: 176px;
    }

    </style>
<script type="text/javascript" language="javascript">

    function pageLoad() {
        parent.goNav('Registration Details');
    }    
</script>
</head>
<body class="helpBody">
    <form id="form1" runat="server">
     <telerik:RadScriptManager ID="RadScriptManager1" runat="server"></telerik:RadScriptManager>
    <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" AutoTooltipify="True" 
        Skin="Windows7" OffsetY="15" AutoCloseDelay="20000" Position="BottomRight">
    </telerik:RadToolTipManager>
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
    </telerik:RadAjaxManager>
     <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" CssClass="mainPanel" Height="100%" Width="100%">
            <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">

         <div class="helpTitle"><asp:Image ID="Image1" runat="server" ImageUrl="~/images/setup_registration.png" ImageAlign="TextTop" />Registration Details</div>
        <table width="100%" border="0" cellpadding="0" cellspacing="0">
            <tr>
                <td>
                <table border="0" cellpadding="0" cellspacing="1">
                    <tr>
                        <td style="height: 28px; width: 125px;"><asp:Label ID="Label2" runat="server" Text="License Type" />
                        </td>
                        <td style="height: 28px;">Client Access Licenses
                        </td>
                    </tr>
                    <tr>
                        <td style="height: 28px; width: 125px;"><asp:Label ID="Label5" runat="server" Text="Registration Name" /><span class="requiredField">*</span>
                        </td>
                        <td style="height: 28px;"><asp:TextBox ID="RegistrationName" runat="server" Width="350px" MaxLength="100" Text="" />
                        </td>
                    </tr>
                    <tr>
                        <td style="height: 28px; width: 125px;"><asp:Label ID="Label1" runat="server" Text="License Count" /><span class="requiredField">*</span>
                        </td>
                        <td style="height: 28px;">
                            <asp:TextBox ID="NoLicenses" runat="server" Width="350px" MaxLength="100" Text="" />
                        </td>
                    </tr>
                    <tr>
                        <td style="height: 28px; width: 125px; vertical-align: top;"><asp:Label ID="Label3" runat="server" Text="Registration Key" /><span class="requiredField">*</span>
                        </td>
                        <td><asp:TextBox ID="RegistrationKey" runat="server" Width="350px" Rows="10" TextMode="MultiLine" Text="" />
                        </td>
                    </tr>
                </table>
                </td>
                </tr>
                <tr><td><div class="line"></div></td></tr>
                <tr><td align="right">
                <asp:LinkButton ID="NextButton" runat="server" CssClass="stLink">Next</asp:LinkButton></td></tr>
        </table> 

    <br /><br />
    <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="RegistrationName" Display="None"
        ErrorMessage="Registration Name is a required field"></asp:RequiredFieldValidator>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator2" runat="server" ControlToValidate="RegistrationKey" Display="None"
        ErrorMessage="Registration Key is a required field"></asp:RequiredFieldValidator>
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" Height="67px" ShowMessageBox="True" ShowSummary="False" />
        
        <!-- End of Content Area -->
        <br /><br />
        </div>
        </telerik:RadAjaxPanel>
        </div>
    </form>
</body>
</html>
