<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="testad.aspx.vb" Inherits="admin_securitygroups_testad" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link rel="stylesheet" href="~/App_Themes/stylesheetv6.css" type="text/css" />
<script type="text/javascript" src="/App_JScript/cs_library.min.js"></script>
<script type="text/javascript" src="/App_JScript/jquery-1.8.2.min.js"></script>
    <title>Passwordstate</title>
    <style type="text/css">
    html,body,form 
    { 
    /* We need to change the autoflow here compare to stylesheetv6.css as we are using a table to wrap all content so the Password Strength image will scroll with the page. 
        To ensure the image scrolls we need 'position: absolute' on the wrapping table */
    overflow: auto; 
    padding: 0;
    margin: 0;
    height: 100%; 
} 
</style>

<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">

    <script type="text/javascript">

        function searchButtonClicked() {
            var securityGroupName = document.getElementById("SecurityGroupName");

            if (!securityGroupName.value) {
                alert('Please enter part of a security group before clicking the Search Button.');
                return false;
            }

            return true;
        }

        function enumerateButtonClicked() {
            var securityGroupName = document.getElementById("SecurityGroupName");
            var listBox = $find("SecurityGroupListBox");

            if (!listBox.get_selectedItem()) {
                alert('Please search for a security group before clicking the Enumerate Members Button.');
                return false;
            }

            if (!securityGroupName.value) {
                alert('Please enter part of a security group before clicking the Enumerate Members Button.');
                return false;
            }
            else {
            var list = $find("<%= SecurityGroupListBox.ClientID %>");
            var items = list.get_items();
            items.clear();
            return true;
        }
    }
    
    function doSomething() {
        listBox1 = $find("<%= SecurityGroupListBox.ClientID %>");
    }
</script>

</telerik:RadCodeBlock>
</head>
<body style="background-color: White;">
<form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server">
    </telerik:RadScriptManager>
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
        <AjaxSettings>
            <telerik:AjaxSetting AjaxControlID="SearchButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="MainPanel" LoadingPanelID="RadAjaxLoadingPanel1" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="EnumerateButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="RadAjaxPanel1" LoadingPanelID="RadAjaxLoadingPanel1" />
                    <telerik:AjaxUpdatedControl ControlID="RadAjaxPanel2" />
                    <telerik:AjaxUpdatedControl ControlID="Password" UpdatePanelRenderMode="Inline" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="ClearButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="MainPanel" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="SecurityGroupListBox">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="DebugLabel" />
                </UpdatedControls>
            </telerik:AjaxSetting>
        </AjaxSettings>
    </telerik:RadAjaxManager>
<div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel" style="overflow: auto;">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: none;">
            <div id="paddingContainer" class="paddingContainer">
            <!-- Beginning of page content -->

            <div id="pageContainer" class="pageContainer" >
			    <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-active-directory-16.png" ImageAlign="Baseline" />&nbsp;Active Directory Security Groups Debug Screen</div> 
                <div class="line" style="width: 400px;"></div>
                This page will allow you test querying the membership of An Active Directory Security Group, and provide additional debug information during the process.
                <br /><br />
                To use this feature you will need to first search for the appropriate Security Group, and then click on the Enumerate Members button at the bottom.<br /><br />
                Specifying values for the AD Username and Password fields in optional, and if not specified, the account credentials which will be used to query Active Directory are the ones <br />specified as the 'Identity' for the Passwordstate Application Pool in IIS.
                <br /><br />

        <telerik:RadTabStrip ID="RadTabStrip1" runat="server" Orientation="HorizontalTop" SelectedIndex="0" MultiPageID="RadMultiPage1" Skin="Metro" Width="1044px" CausesValidation="False">
                <Tabs>
                    <telerik:RadTab runat="server" Text="Security Group Details" />
                </Tabs>
            </telerik:RadTabStrip>
        <!-- no spaces between the tab strip and multipage, in order to remove unnecessary whitespace -->
        <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0" CssClass="multiPage" Width="1040px" BorderStyle="Solid" BorderWidth="2px" BorderColor="#DFE9F5">

            <!-- Beginning of Security Group Tab -->
            <telerik:RadPageView ID="SecurityGroupDetailsPage" runat="server">
            <div style="padding: 15px;">
            
                Please use the search feature below to search for an Active Directory Security Group.
                <br /><br />
                     <table cellpadding="0" cellspacing="0" style="position: relative;">
                    <tr><td>
                    <table cellpadding="0" cellspacing="0" style="position: relative;">
                            <tr>
                                <td style="height: 25px; width: 150px;"><asp:Label ID="SecurityGroupLabel" runat="server" Text="Security Group Name"></asp:Label><span class="requiredField">*</span></td>
                                <td style="height: 25px; width: 274px;">
                                <asp:TextBox ID="SecurityGroupName" runat="server" Width="240px" MaxLength="255" onkeydown="if (event.keyCode == 13) { document.getElementById('SearchButton').click(); return false; }"></asp:TextBox>
                                <asp:ImageButton ID="SearchButton" runat="server" ImageUrl="/images/search.gif" ImageAlign="AbsMiddle" OnClientClick="return searchButtonClicked();" CausesValidation="False" />
                                </td>
                            </tr>
                            <tr>
                                <td>AD Domain <span class="requiredField">*</span></td>
                                <td><telerik:RadComboBox ID="ADDomainComboBox" runat="server" Skin="Metro" Width="268px"></telerik:RadComboBox></td>
                            </tr>
                            <tr>
                                <td style="height: 25px; width: 150px;"><asp:Label ID="Label1" runat="server" Text="AD Username"></asp:Label></td>
                                <td style="height: 25px;"><asp:TextBox ID="ADUsername" runat="server" Width="262px" MaxLength="255"></asp:TextBox></td>
                            </tr>
                            <tr>
                                <td style="height: 25px; width: 150px;"><asp:Label ID="Label2" runat="server" Text="Password"></asp:Label></td>
                                <td style="height: 25px;"><asp:TextBox ID="Password" runat="server" TextMode="Password" Width="262px" MaxLength="255"></asp:TextBox></td>
                            </tr>
                            <tr>
                                <td>&nbsp;</td>
                                <td>&nbsp;</td>
                            </tr>
                        </table>
                    </td>
                    </tr>
                    <tr><td>
                    <div style="float: left; padding-bottom: 5px;">Security Groups Search Results</div>
                    <div style="float: left; width: 16px; margin-left: 8px;"><telerik:RadAjaxLoadingPanel ID="RadAjaxLoadingPanel1" runat="server" IsSticky="True"><asp:Image ID="loadingImage1" runat="server" ImageUrl="~/images/loading.gif" /></telerik:RadAjaxLoadingPanel></div>
                    <div style="padding-left: 410px; padding-bottom: 5px;">Debug Information</div>
                    </td></tr>
                    <tr><td>
                        <table cellpadding="0" cellspacing="0" style="position: relative; width: 100%; height: 100%;">
                            <tr>
                                <td valign="top">
                                    <telerik:RadAjaxPanel ID="RadAjaxPanel1" runat="server">
                                        <telerik:RadListBox ID="SecurityGroupListBox" runat="server" Height="300px" Width="400px" Skin="Metro" SelectionMode="Single" Sort="Ascending" AutoPostBack="True" OnClientSelectedIndexChanged="doSomething">
                                             </telerik:RadListBox> 
                                    </telerik:RadAjaxPanel>
                                </td>
                                <td><img src="/images/spacer.gif" alt="" style="width: 10px; height: 10px;" /></td>
                                <td valign="top" style="width: 100%;">
                                    <telerik:RadAjaxPanel ID="RadAjaxPanel2" runat="server" Width="600px" Height="298px" BorderStyle="Solid" BorderWidth="1px" BorderColor="#C1DBFC">
                                        <asp:Label ID="DebugLabel" runat="server" Width="100%" Height="298px" style="max-height: 298px; overflow: auto;"></asp:Label>
                                    </telerik:RadAjaxPanel>
                                </td>
                            </tr>
                        </table>
                        
                    </td></tr>
                    <tr><td>
                    <table style="width: 100%; padding-top: 5px;">
                       <tr><td><div style="text-align: left"><asp:Label ID="StatusLabel" runat="server" Text="Status: "></asp:Label></div></td>
                       <td><div style="text-align: right">
                        </div>
                           </td>
                       </tr>
                    </table>                
                    </td></tr>
                </table>         
            </div>
            </telerik:RadPageView>
            <!-- End of Security Group Tab -->

        </telerik:RadMultiPage>
            <br />
            <div style="float: left; width: 100%;">
                <telerik:RadButton ID="EnumerateButton" runat="server" Skin="Metro" Text="Enumerate Members"></telerik:RadButton> 
                <telerik:RadButton ID="ClearButton" runat="server" Skin="Metro" Text="Clear Results"></telerik:RadButton>
                <telerik:RadButton ID="ReturnButton" runat="server" Skin="Metro" Text="Return to Security Groups"></telerik:RadButton>
             </div>
            </div>
            
            <!-- End of page content -->

                
            </div>
            </div>
            </telerik:RadAjaxPanel>
     </div>
</form>            
</body>
</html>
