<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="systemsettings.aspx.vb" Inherits="setup_systemsettings" ViewStateEncryptionMode="Always" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link rel="stylesheet" type="text/css" href="~/App_Themes/stylesheet.css" />
<script src="/App_JScript/jquery-1.4.4.min.js" type="text/javascript"></script>
    <title></title>
<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script language="javascript" type="text/javascript">

        function pageLoad() {
            parent.goNav('System Settings');
        }

        function showHideAccountSettings() {

            if (document.getElementById("<%= UseMailboxtoSend.ClientID %>_0").checked) 
            {
                document.getElementById("<%= MailboxSettings.ClientID %>").style.display = 'block';
            }
            else 
            {
                document.getElementById("<%= MailboxSettings.ClientID %>").style.display = 'none';
            }
        }
        
    </script>
</telerik:RadCodeBlock>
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

         <div class="helpTitle"><asp:Image ID="Image1" runat="server" ImageUrl="~/images/setup_settings.png" ImageAlign="TextTop" /> 
         Setup</div>
         <div id="ADDomainLabel" runat="server" style="display: block; vertical-align: top;">
      
       </div>
       <br /><br />

       <telerik:RadTabStrip ID="RadTabStrip1" runat="server" Orientation="HorizontalTop" SelectedIndex="0" MultiPageID="RadMultiPage1"
            Skin="Windows7" CausesValidation="False" Width="654px">
            <Tabs>
                <telerik:RadTab Text="Miscellaneous" />
                <telerik:RadTab Text="Active Directory Options" />
                <telerik:RadTab Text="Email Settings" />
                <telerik:RadTab Text="Emergency Access Account" />
            </Tabs>
        </telerik:RadTabStrip>
        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->
        <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0" Width="650px" CssClass="multiPage"
            BorderStyle="Solid" BorderWidth="2px" BorderColor="#DFE9F5">
        
        <!-- Beginning of Miscellaneous Tab -->
        <telerik:RadPageView ID="MiscellaneousPage" runat="server">
            <div style="padding: 10px;">
            <table>
                <tr>
                    <td class="style16">Locale</td>
                    <td class="style3">
                        :</td>
                    <td>    
                        <telerik:RadComboBox ID="LocaleComboBox" runat="server" Skin="Windows7" Width="350px" MaxHeight="300px" Sort="Ascending" />
                    <asp:Image ID="Image3" runat="server" ImageUrl="~/images/viewguide.png" ImageAlign="AbsMiddle"
                        ToolTip="Locale is used to apply correct date formatting for your region. Individual <br />Locale's for different users can be specified once you start using the program.<br />" />
                    </td>
                </tr>
                <tr>
                    <td class="style16">Proxy Server</td>
                    <td class="style3">
                        :</td>
                    <td>
                        <asp:TextBox ID="ProxyServer" runat="server" MaxLength="100" Width="170px" />
                    </td>
                </tr>
                <tr>
                    <td class="style16">Proxy User Name</td>
                    <td class="style3">
                        :</td>
                    <td>
                        <asp:TextBox ID="ProxyUserName" runat="server" MaxLength="100" Width="170px" />
                    </td>
                </tr>
                <tr>
                    <td class="style16">Proxy Password</td>
                    <td class="style3">
                        :</td>
                    <td>
                        <asp:TextBox ID="ProxyPassword" runat="server" MaxLength="100" Width="170px" TextMode="Password" AutoCompleteType="Disabled" />
                </td>
            </tr>
            </table>

            <br /><br />
            </div>
        </telerik:RadPageView>
        <!-- End of Miscellaneous Tab -->

        <!-- Beginning of Active Directory Options Tab -->
        <telerik:RadPageView ID="ActiveDirectoryPage" runat="server">
            <div style="padding: 10px;">
            <br />

            <asp:Label ID="PleaseNote" runat="server" ForeColor="#CC0033" Font-Bold="True" Text="Please Note: " />

            If one of more Auditing events were to occur within the AD Domain you specify below, the application will record plain text credenetials used to call the AD API's. This is
            so Auditors can clearly see in your Event Viewer, what user has <u>actually</u> performed the action in AD. While we highly recommended to use a Domain
            Admin account when changing Active Directory objects, if you want Auditors to have transparent visibility into who has performed actions in your AD Domain, you should have .
            strict internal processes and Data Leakage governance controls to ensure that Domain Admin account passwords are kept confidential.<br /><br />

                    <table>
                <tr>
                    <td class="style16">AD Domain (NetBIOS)</td>
                    <td class="style3">
                        :</td>
                    <td>
                        <asp:TextBox ID="ADDomainNetBIOS" runat="server" MaxLength="100" Width="285px" />
                    </td>
                </tr>
                <tr>
                    <td class="style16">AD Domain (LDAP Query String)</td>
                    <td class="style3">
                        :</td>
                    <td>
                        <asp:TextBox ID="ADDomainLDAP" runat="server" MaxLength="100" Width="285px" />
                    </td>
                </tr>
                </table>
            <br /><br />
            </div>
        </telerik:RadPageView>
        <!-- End of Active Directory Options Tab -->

        <!-- Beginning of Email Settings Tab -->
        <telerik:RadPageView ID="EmailSettingsPage" runat="server">
            <div style="padding: 10px;">
            <table>
                <tr>
                    <td class="style16">Email Server</td>
                    <td class="style3">
                        :</td>
                    <td>
                        <asp:TextBox ID="EmailServer" runat="server" MaxLength="100" Width="285px" />
                    </td>
                </tr>
                <tr>
                    <td class="style16">Port Number</td>
                    <td class="style3">
                        :</td>
                    <td>
                        <asp:TextBox ID="PortNumber" runat="server" MaxLength="100" Width="285px" Text="25" />
                    </td>
                </tr>
                <tr>
                    <td class="style16">Mailbox SMTP Address</td>
                    <td class="style3">
                        :</td>
                    <td>    
                        <asp:TextBox ID="MB_SMTPAddress" runat="server" MaxLength="100" Width="285px" />

                    </td>
                </tr>
                <tr>
                    <td class="style16">Use Mailbox to send Alerts and Emails?</td>
                    <td class="style3">
                        :</td>
                    <td>
                        <asp:RadioButtonList ID="UseMailboxtoSend" runat="server" onclick="showHideAccountSettings();" RepeatDirection="Horizontal">
                            <asp:ListItem Value="True" Selected="True" Text="Yes" />
                            <asp:ListItem Value="False" Text="No" />
                        </asp:RadioButtonList>
                    </td>
                </tr>
            </table>
            <div id="MailboxSettings" runat="server" style="display: block; vertical-align: top;">
            
            <table>
                <tr>
                    <td class="style16">User Name</td>
                    <td class="style3">
                        :</td>
                    <td>
                        <asp:TextBox ID="UserName" runat="server" MaxLength="50" Width="285px" />
                    </td>
                </tr>
                <tr>
                    <td class="style16">Password</td>
                    <td class="style3">
                        :</td>
                    <td>
                        <asp:TextBox ID="Password" runat="server" MaxLength="50" TextMode="Password" AutoCompleteType="Disabled" Width="285px" />
                    </td>
                </tr>
                <tr>
                    <td class="style16">Domain Name</td>
                    <td class="style3">
                        :</td>
                    <td>
                        <asp:TextBox ID="DomainName" runat="server" MaxLength="50" Width="285px" />
                    </td>
                </tr>
            </table>
            </div>
            <br /><br />
            </div>
        </telerik:RadPageView>
        <!-- End of Email Settings-->
         
        <!-- Beginning of EmergencyAccessPage Tab -->
        <telerik:RadPageView ID="EmergencyAccessPage" runat="server">
            <div style="padding: 10px;">
            <br /><br />
            Below, you only have to configure an <b>Emergency Access Account</b> - which will then be usable to any non-Domain user that accesses this URL: '<asp:Label ID="URLLabel" runat="server" />'

            <br /><br />
            <asp:TextBox ID="EmergencyAccessPassword" runat="server" MaxLength="100" Width="170px" TextMode="Password" AutoCompleteType="Disabled" />           

            <br /><br />
            </div>
        </telerik:RadPageView>
        <!-- End of EmergencyAccessPage Tab -->

        </telerik:RadMultiPage>
        <br />
        <div style="padding-top: 5px; width: 640px; text-align:right;"><asp:LinkButton ID="NextButton" runat="server" CssClass="stLink">Next</asp:LinkButton></div>

        <!-- End of Content Area -->
        <br />

        <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="EmailServer" Display="None" ErrorMessage="Email Server is a required field"></asp:RequiredFieldValidator>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator2" runat="server" ControlToValidate="PortNumber" Display="None" ErrorMessage="Port Number is a required field"></asp:RequiredFieldValidator>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator3" runat="server" ControlToValidate="UserName" Display="None" ErrorMessage="UserName is a required field"></asp:RequiredFieldValidator>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator4" runat="server" ControlToValidate="Password" Display="None" ErrorMessage="Password is a required field"></asp:RequiredFieldValidator>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator5" runat="server" ControlToValidate="ADDomainNetBIOS" Display="None" ErrorMessage="AD Domain NetBIOS Name is a required field"></asp:RequiredFieldValidator>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator6" runat="server" ControlToValidate="ADDomainLDAP" Display="None" ErrorMessage="AD Domain LDAP Query String"></asp:RequiredFieldValidator>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator7" runat="server" ControlToValidate="EmergencyAccessPassword" Display="None" ErrorMessage="Emergency Access Password is a required field"></asp:RequiredFieldValidator>
        <asp:RegularExpressionValidator ID="RegularExpressionValidator3" runat="server" ControlToValidate="PortNumber" Display="None"
            ValidationExpression="^[+]?[1-9]\d*\.?[0]*$" ErrorMessage="Please enter a positive integer value for the Port Number field"></asp:RegularExpressionValidator>
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" Height="67px" ShowMessageBox="True" ShowSummary="False" /> 
        </div>
        </telerik:RadAjaxPanel>
        </div>
    </form>
</body>
</html>
