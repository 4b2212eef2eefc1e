<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="default.aspx.vb" Inherits="preferences_default" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<meta http-equiv="X-UA-Compatible" content="IE=EmulateIE8" />
<link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/cs_library.min.js"></script>
<script src="/App_JScript/jquery-1.4.4.min.js" type="text/javascript"></script>
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script type="text/javascript">
        // The Save button calls this before it posts back.
        function checkPageValid() {
            return (typeof (Page_ClientValidate) != 'function') || Page_ClientValidate();
        }
        // The report's frequency is chosen only when the report is e-mailed.
        function showHideReportFrequency() {
            document.getElementById('<%= ReportFrequency.ClientID %>').style.display = document.getElementById('<%= RadioButtonList3.ClientID %>_0').checked ? 'block' : 'none';
        }
    </script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
         <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
         <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
            <AjaxSettings>
                <telerik:AjaxSetting AjaxControlID="RadTreeView1">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="RadTreeView1" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
                <telerik:AjaxSetting AjaxControlID="SaveButton">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="SaveButton" UpdatePanelRenderMode="Inline" />
                        <telerik:AjaxUpdatedControl ControlID="SeparatePassword" UpdatePanelRenderMode="Inline" />
                        <telerik:AjaxUpdatedControl ControlID="TabsPassword" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
            </AjaxSettings>
         </telerik:RadAjaxManager>

    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
            <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">
                <div class="title">
                    <asp:Image ID="Image1" runat="server" ImageUrl="~/images/preferences.gif" ImageAlign="TextTop" />&nbsp;Preferences</div>
                        <telerik:RadTabStrip ID="RadTabStrip1" runat="server" Orientation="HorizontalTop" Width="809px" SelectedIndex="0" MultiPageID="RadMultiPage1" Skin="Windows7" CausesValidation="false">
                            <Tabs>
                                <telerik:RadTab Text="Home Page" />
                                <telerik:RadTab Text="Miscellaneous" />
                                <telerik:RadTab Text="Email Notifications" />
                                <telerik:RadTab Text="Tab Security" />
                                <telerik:RadTab Text="Authentication Options" />
                            </Tabs>
                        </telerik:RadTabStrip>
                        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->
                        <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0" Width="805px" Height="100%" CssClass="multiPage" BorderStyle="Solid" BorderWidth="2px" BorderColor="#DFE9F5">

                        <!-- Beginning of Home Page Tab -->

                            <telerik:RadPageView ID="HomePage" runat="server">
                                <div>
                                    <div>
                                        <telerik:RadTreeView ID="RadTreeView1" runat="server" Skin="Windows7" EnableDragAndDrop="false" EnableDragAndDropBetweenNodes="false" Height="320px" Style="border: 1px solid #CBE7F5;">
                                            <DataBindings>
                                                <telerik:RadTreeNodeBinding />
                                            </DataBindings>
                                        </telerik:RadTreeView>
                                    </div>
                                    
                                </div>
                            </telerik:RadPageView>

                        <!-- End of Home Page Tab -->

                        <!-- Beginning of Miscellaneous Tab -->
                            <telerik:RadPageView ID="MiscellaneousPage" runat="server">
                            <div>
                                <asp:RadioButtonList ID="RadioButtonList1" runat="server" RepeatDirection="Horizontal">
                                    <asp:ListItem Value="True" Selected="True" Text="Visible" />
                                    <asp:ListItem Value="False" Text="Mask" />
                                </asp:RadioButtonList>

                                <br /><br />

                                <strong><asp:Label ID="Label1" runat="server" Text="Auto Generate New Password When Adding a New Record:" /></strong>
                                <asp:RadioButtonList ID="AutoGenerateRadio" runat="server" RepeatDirection="Horizontal">
                                    <asp:ListItem Value="True" Text="Yes" />
                                    <asp:ListItem Value="False" Text="No" />
                                </asp:RadioButtonList>

                                <br /><br />

                                <strong><asp:Label ID="Label5" runat="server" Text="Enable Search Criteria Stickiness Across Password Screens:" /></strong>
                                <asp:RadioButtonList ID="EnableSearchStickiness" runat="server" RepeatDirection="Horizontal">
                                    <asp:ListItem Value="True" Text="Yes" />
                                    <asp:ListItem Value="False" Text="No" />
                                </asp:RadioButtonList>

                                <br /><br />

                                <strong><asp:Label ID="Label2" runat="server" Text="Show the 'Actions' toolbar on the Passwords pages at the:" /></strong>
                                <asp:RadioButtonList ID="ShowActionsToolbar" runat="server" RepeatDirection="Horizontal">
                                    <asp:ListItem Value="1" Selected="True" Text="Bottom" />
                                    <asp:ListItem Value="2" Text="Top" />
                                    <asp:ListItem Value="3" Text="Bottom &amp; Top" />
                                </asp:RadioButtonList>
                                
                                <br /><br />
                                
                                <strong><asp:Label ID="Label3" runat="server" Text="When creating new Password Lists, base the settings and permissions on the following Template:" /></strong>
                                <telerik:RadComboBox ID="DefaultPasswordListTemplate" runat="server" Skin="Windows7" Width="200px" AutoPostBack="true" CausesValidation="false" MaxHeight="220px" style="padding-top: 5px;">
                                    <Items>
                                        <telerik:RadComboBoxItem Text="Do not use template" Font-Italic="true" Value="0" />
                                        <telerik:RadComboBoxItem Text="" IsSeparator="true" />
                                    </Items>
                                </telerik:RadComboBox>
                                <br /><br />
                                <telerik:RadComboBox ID="LocaleComboBox" runat="server" Skin="Windows7" Width="350px" MaxHeight="300px" Sort="Ascending" style="padding-top: 5px;" />
                            </div>                                                        
                            </telerik:RadPageView>

                        <!-- End of Miscellaneous Tab -->

                        <!-- Beginning of Notifications Tab -->
                            <telerik:RadPageView ID="NotificationsPage" runat="server">
                                <div>
                                    <telerik:RadButton ID="NotificationsButton" runat="server" Skin="Windows7" Text="Choose Email Notifications" style="vertical-align: baseline;" />
                                    <br />
                                    <asp:Label ID="UserHasNotificationGroups1" runat="server" ForeColor="#CC0033" Text="Please Note: Your Security Administrator(s) have set your Email Notifications for you, resulting in the feature being disabled." Height="25px" />
                                    <br /><br />
                                    <asp:Label ID="UserHasNotificationGroups2" runat="server" ForeColor="#CC0033" Text="Please Note: Your Security Administrator(s) have set your Email Notifications for you, resulting in the feature being disabled." />
                                    <asp:RadioButtonList ID="ReceiveDailyAuditReport" runat="server" RepeatDirection="Horizontal">
                                        <asp:ListItem Value="True" Selected="True" Text="Yes" />
                                        <asp:ListItem Value="False" Text="No" />
                                    </asp:RadioButtonList>
                                    <br /><br />
                                    
                                    <strong>Email Me Expiring Passwords Report:</strong><br />
                                    <asp:Label ID="UserHasNotificationGroups3" runat="server" ForeColor="#CC0033" Text="Please Note: Your Security Administrator(s) have set your Email Notifications for you, resulting in the feature being disabled." />
                                    <asp:RadioButtonList ID="RadioButtonList3" runat="server" RepeatDirection="Horizontal" onclick="showHideReportFrequency();">
                                        <asp:ListItem Value="True" Selected="True" Text="Yes" />
                                        <asp:ListItem Value="False" Text="No" />
                                    </asp:RadioButtonList>
                                                                        
                                    <div id="ReportFrequency" runat="server" style="display: block; vertical-align: top;">
                                        <br /><br />
                                        <strong>Expiring Passwords Report Frequency:</strong>
                                        <telerik:RadComboBox ID="RadComboBox2" runat="server" Skin="Windows7" Width="200px" />
                                    </div>
                                </div>

                            </telerik:RadPageView>

                        <!-- End of Notifications Tab -->

                        <!-- Beginning of Tab Security Tab -->

                            <telerik:RadPageView ID="SecureFeaturesPage" runat="server">
                                <div>
                                    <strong><asp:Label ID="Label4" runat="server" Text="Secure access to the following Navigation Tabs using the authentication options below:" /></strong>
                                    <asp:CheckBoxList ID="TabsToSecure" runat="server" RepeatDirection="Horizontal">
                                        <asp:ListItem Value="True" Text="Passwords" />
                                        <asp:ListItem Value="True" Text="Password Generator" />
                                        <asp:ListItem Value="True" Text="Expiring Passwords" />
                                        <asp:ListItem Value="True" Text="Auditing" />
                                        <asp:ListItem Value="True" Text="Preferences" />
                                        <asp:ListItem Value="True" Text="Administration" />
                                    </asp:CheckBoxList>

                                     <br /> <br />
                                   
                                    <telerik:RadAjaxPanel ID="RadAjaxPanel1" runat="server" Width="100%" Height="100%">
                                    <telerik:RadComboBox ID="TabsAuthenticationType" runat="server" Skin="Windows7" CausesValidation="false" Width="307px" MaxHeight="220px" OnClientSelectedIndexChanged="showHideTabPassword" style="padding-top: 5px;">
                                        <Items>
                                            <telerik:RadComboBoxItem Text="None Required" Value="0" Selected="true" />
                                            <telerik:RadComboBoxItem Text="" IsSeparator="true" />
                                            <telerik:RadComboBoxItem Text="Use Separate Password" Value="1" />
                                            <telerik:RadComboBoxItem Text="Use Active Directory Authentication" Value="2" />
                                            <telerik:RadComboBoxItem Text="Use ScramblePad Authentication" Value="3" />
                                            <telerik:RadComboBoxItem Text="Use Forms Based Authentication" Value="4" />
                                        </Items>
                                    </telerik:RadComboBox>
                                    <br /><br />
                                    <div id="AuthPassword1" runat="server" style="display: block;">
                                        <asp:TextBox ID="TabsPassword" runat="server" Width="300px" MaxLength="100" TextMode="Password" AutoCompleteType="Disabled" /><span class="requiredField">*</span>
                                    </div>
                                    </telerik:RadAjaxPanel>
                                </div>
                            </telerik:RadPageView>

                        <!-- End of Tab Security Tab -->

                        <!-- Beginning of Authentication Options Tab -->
                        <telerik:RadPageView ID="AuthenticationOptionsPage" runat="server">
                            <div>
                                <asp:Label ID="AuthenticationOptionMandatoryLabel" runat="server" Text="Please Note: Your Authentication options have been set by your Security Administrator(s) and cannot be changed.<br><br><br>" Visible="false" ForeColor="DarkRed" />
                                <telerik:RadComboBox ID="SecondaryAuthentication" runat="server" Skin="Windows7" CausesValidation="false" Width="300px" MaxHeight="300px" OnClientSelectedIndexChanged="showHideSeparatePassword" style="padding-top: 5px;">
                                    <Items>
                                        <telerik:RadComboBoxItem Text="Use the System Wide Authentication Settings" Value="-1" />
                                        <telerik:RadComboBoxItem IsSeparator="true" />
                                        <telerik:RadComboBoxItem Text="Only Use the default Passthrough AD Authentication" Value="0" />
                                        <telerik:RadComboBoxItem Text="Use Manual AD Authentication only after logout" Value="1" />
                                        <telerik:RadComboBoxItem Text="Use Manual AD Authentication always" Value="2" />
                                        <telerik:RadComboBoxItem Text="Use ScramblePad Authentication" Value="3" />
                                        <telerik:RadComboBoxItem Text="Use Separate Password" Value="4" />
                                    </Items>
                                </telerik:RadComboBox>
                                                <br /><br />
                                                <div id="AuthPassword2" runat="server" style="display: block;">
                                                    <asp:TextBox ID="SeparatePassword" runat="server" Width="300px" MaxLength="100" TextMode="Password" AutoCompleteType="Disabled" /><span class="requiredField">*</span>
                                                </div>
                                <br />
                                <asp:TextBox ID="ScramblePadPin" runat="server" Visible="true" Width="90px" Text="" />&nbsp;&nbsp;<asp:ImageButton ID="GeneratePinButton" runat="server" ImageUrl="~/images/generatepassword.png" ImageAlign="AbsMiddle" OnClientClick="" ToolTip="Click to generate a new ScramblePad Pin Number - this will be saved as soon as you generate the pin." TabIndex="101" CausesValidation="false" />
                                <asp:Label ID="ScramblePadMinPinLength" runat="server" Text="(Minumum length is : )" style="padding-left: 10px;" />
                            </div>
                        </telerik:RadPageView>
                        <!-- End of Authentication Options Tab -->

                        </telerik:RadMultiPage>
     
                <div style="padding-top:10px; padding-left: 722px;">
                    <asp:LinkButton ID="HelpButton" runat="server" CssClass="stLink" CausesValidation="false" ToolTip="Show help information" OnClientClick="top.openMyRadWindow('/help/passwords/preferences/default.aspx', '850', '570'); return false;">Help</asp:LinkButton>&nbsp;|&nbsp;
                    <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink" OnClientClick="return checkPageValid()">Save</asp:LinkButton>
                </div>
            </div>

        <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="TabsPassword" Display="None" Enabled="false" ErrorMessage="Password is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator2" runat="server" ControlToValidate="SeparatePassword" Display="None" Enabled="false" ErrorMessage="Password is a required field" />
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" Height="67px" ShowMessageBox="true" ShowSummary="false" />

        </telerik:RadAjaxPanel>
    </div>
    <div id="PopUpMessage" runat="server" class="popupmessage"></div>
    </form>
</body>
</html>
