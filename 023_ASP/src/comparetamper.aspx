<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="comparetamper.aspx.vb"
    Inherits="admin_auditing_comparetamper" validateRequest="true"%>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheetv6.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/cs_library.min.js"></script>
<script type="text/javascript" src="/App_JScript/jquery-1.8.2.min.js"></script>
    <title>Passwordstate</title>
    
<style type="text/css">
.fieldColumn 
{
    float: left; 
    width: 110px; 
    height: 30px;
    text-align: right;
    padding-right: 10px;
}

.recordColumn 
{
    float: left; 
    width: 275px; 
    height: 30px;
    padding-left: 3px;
    padding-right: 3px;
    background-color: #e7f1fb;
    border-left: 1px solid #abc8e7;
    border-right: 1px solid #abc8e7;
}
.spacerColumn 
{
    float: left; 
    width: 20px;
    padding-left: 5px;
}
</style>
<script type="text/javascript">
    //This code is used to provide a reference to the radwindow "wrapper"
    function GetRadWindow() {
        var oWindow = null;
        if (window.radWindow) oWindow = window.radWindow;
        else if (window.frameElement.radWindow) oWindow = window.frameElement.radWindow;
        return oWindow;
    }

    function Close_Window() {
        var oWindow = GetRadWindow();
        oWindow.close("Confirmed");
    }

    function pageLoad() {
        //We need to resize the window as there are a variable number of fields which can be displayed
        var innerPageHeight = document.getElementById('innerPageContainer').offsetHeight
        var oWindow = GetRadWindow();
        oWindow.setSize(800, innerPageHeight + 60);
        oWindow.center();
    }
	
</script>
</head>
<body>
    <form id="form1" runat="server">
<telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
    </telerik:RadAjaxManager>
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" CssClass="mainPanel" Width="100%"
            Height="100%" Style="overflow: auto;">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
     <div id="paddingContainer" class="paddingContainer">
    <div class="title"><asp:Image runat="server" ID="Image2" ImageUrl="~/images/black-auditing-16.png" ImageAlign="baseline" />&nbsp;&nbsp;Compare Audit Log Record</div> 
    <div class="line" style="width: 240px;"></div>  
        <br />
        <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
        <div style="display: inline;">
            Any differences in audit data will be highlighted in <div style="display: inline; font-weight: bold; color: White; background-color: #4f81bd;">Dark Blue</div>.
        </div>
        </telerik:RadCodeBlock>
        <br /><br /><br />

        <telerik:RadAjaxPanel runat="server" ID="RadAjaxPanel1">
        <div id="wrapper" style="width: 100%; height: 100%; text-align: left; overflow: hidden;">

            <div id="HeaderDiv" runat="server" style="height: 20px;">
                <div style="float: left; width: 125px; height: 20px;"></div>
                <div style="float: left; width: 275px; height: 20px;"><asp:Label runat="server" ID="Record1Label" Text="" style="color: #494949; font-weight: bold;">Original Record</asp:Label></div>
                <div class="spacerColumn"></div>
                <div style="float: left; width: 275px; height: 20px; padding-left: 28px;"><asp:Label runat="server" ID="Record2Label" Text="" style="color: #494949; font-weight: bold;">Modified Record</asp:Label></div>
            </div>

            <div id="TopHorizLine" runat="server" style="height: 5px; padding-left: 10px;">
                <div style="float: left; width: 110px; height: 5px;"></div>
                <div style="float: left; width: 273px; height: 5px; border-top: 1px solid #abc8e7; border-left: 1px solid #abc8e7; border-right: 1px solid #abc8e7; background-color: #e7f1fb; padding-left: 5px; padding-right: 3px;"></div>
                <div style="float: left; width: 20px; padding-left: 5px;"><asp:Image runat="server" ID="Image3" ImageUrl="~/images/spacer.gif" Width="1px" Height="1px" ImageAlign="TextTop" style="float: left;"></asp:Image></div>
                <div style="float: left; width: 273px; height: 5px; border-top: 1px solid #abc8e7; border-left: 1px solid #abc8e7; border-right: 1px solid #abc8e7; background-color: #e7f1fb; padding-left: 5px; padding-right: 3px;"></div>
            </div>

            <div id="AudtIDDiv" runat="server" style="height: 30px;">
                <div class="fieldColumn"><asp:Label runat="server" ID="AuditIDLabel" Text="AuditID" style="font-weight: 700;"></asp:Label></div>
                <div class="recordColumn"><asp:Label runat="server" ID="AuditID1" style="display:inline;"></asp:Label></div>
                <div class="spacerColumn"><asp:Image runat="server" ID="AuditIDImage" ImageUrl="~/images/compare_same.png" ImageAlign="TextTop" /></div>
                <div class="recordColumn"><asp:Label runat="server" ID="AuditID2" style="display:inline"></asp:Label></div>
            </div>

            <div id="AuditDateDiv" runat="server" style="height: 30px;">
                <div class="fieldColumn"><asp:Label runat="server" ID="AuditDateLabel" Text="Audit Date" style="font-weight: 700;"></asp:Label></div>
                <div class="recordColumn"><asp:Label runat="server" ID="AuditDate1" style="display:inline"></asp:Label></div>
                <div class="spacerColumn"><asp:Image runat="server" ID="AuditDateImage" ImageUrl="~/images/compare_same.png" ImageAlign="TextTop" /></div>
                <div class="recordColumn"><asp:Label runat="server" ID="AuditDate2" style="display:inline"></asp:Label></div>
            </div>
            <div id="UserIDDiv" runat="server" style="height: 30px;">
                <div class="fieldColumn"><asp:Label runat="server" ID="UserIDLabel" Text="UserID" style="font-weight: 700;"></asp:Label></div>
                <div class="recordColumn"><asp:Label runat="server" ID="UserID1" style="display:inline"></asp:Label></div>
                <div class="spacerColumn"><asp:Image runat="server" ID="UserIDImage" ImageUrl="~/images/compare_same.png" ImageAlign="TextTop" /></div>
                <div class="recordColumn"><asp:Label runat="server" ID="UserID2" style="display:inline"></asp:Label></div>
            </div>
            <div id="FirstNameDiv" runat="server" style="height: 30px;">
                <div class="fieldColumn"><asp:Label runat="server" ID="FirstNameLabel" Text="FirstName" style="font-weight: 700;"></asp:Label></div>
                <div class="recordColumn"><asp:Label runat="server" ID="FirstName1" style="display:inline"></asp:Label></div>
                <div class="spacerColumn"><asp:Image runat="server" ID="FirstNameImage" ImageUrl="~/images/compare_same.png" ImageAlign="TextTop" /></div>
                <div class="recordColumn"><asp:Label runat="server" ID="FirstName2" style="display:inline"></asp:Label></div>
            </div>
            <div id="SurnameDiv" runat="server" style="height: 30px;">
                <div class="fieldColumn"><asp:Label runat="server" ID="SurnameLabel" Text="Surname" style="font-weight: 700;"></asp:Label></div>
                <div class="recordColumn"><asp:Label runat="server" ID="Surname1" style="display:inline"></asp:Label></div>
                <div class="spacerColumn"><asp:Image runat="server" ID="SurnameImage" ImageUrl="~/images/compare_same.png" ImageAlign="TextTop" /></div>
                <div class="recordColumn"><asp:Label runat="server" ID="Surname2" style="display:inline"></asp:Label></div>
            </div>
            <div id="ActivityDiv" runat="server" style="height: 30px;">
                <div class="fieldColumn"><asp:Label runat="server" ID="ActivityLabel" Text="Activity" style="font-weight: 700;"></asp:Label></div>
                <div class="recordColumn"><asp:Label runat="server" ID="Activity1" style="display:inline"></asp:Label></div>
                <div class="spacerColumn"><asp:Image runat="server" ID="ActivityImage" ImageUrl="~/images/compare_same.png" ImageAlign="TextTop" /></div>
                <div class="recordColumn"><asp:Label runat="server" ID="Activity2" style="display:inline"></asp:Label></div>
            </div>
            <div id="DescriptionDiv" runat="server" style="height: 30px;">
                <div class="fieldColumn"><asp:Label runat="server" ID="DescriptionLabel" Text="Description" style="font-weight: 700;"></asp:Label></div>
                <div class="recordColumn" style="height: 105px;"><asp:Label runat="server" ID="Description1" style="display:inline"></asp:Label></div>
                <div class="spacerColumn"><asp:Image runat="server" ID="DescriptionImage" ImageUrl="~/images/compare_same.png" ImageAlign="TextTop" /></div>
                <div class="recordColumn" style="height: 105px;"><asp:Label runat="server" ID="Description2" style="display:inline"></asp:Label></div>
            </div>
             <div id="IPAddressDiv" runat="server" style="height: 105px;">
                <div class="fieldColumn" ><asp:Label runat="server" ID="IPAddressLabel" Text="IP Address" style="font-weight: 700;"></asp:Label></div>
                <div class="recordColumn"><asp:Label runat="server" ID="IPAddress1" style="display:inline"></asp:Label></div>
                <div class="spacerColumn"><asp:Image runat="server" ID="IPAddressImage" ImageUrl="~/images/compare_same.png" ImageAlign="TextTop" /></div>
                <div class="recordColumn"><asp:Label runat="server" ID="IPAddress2" style="display:inline"></asp:Label></div>
            </div>
            <div id="PasswordListIDDiv" runat="server" style="height: 30px;">
                <div class="fieldColumn"><asp:Label runat="server" ID="PasswordListIDLabel" Text="PasswordListID" style="font-weight: 700;"></asp:Label></div>
                <div class="recordColumn"><asp:Label runat="server" ID="PasswordListID1" style="display:inline"></asp:Label></div>
                <div class="spacerColumn"><asp:Image runat="server" ID="PasswordListIDImage" ImageUrl="~/images/compare_same.png" ImageAlign="TextTop" /></div>
                <div class="recordColumn"><asp:Label runat="server" ID="PasswordListID2" style="display:inline"></asp:Label></div>
            </div>
            <div id="PasswordIDDIV" runat="server" style="height: 30px;">
                <div class="fieldColumn"><asp:Label runat="server" ID="PasswordIDLabel" Text="PasswordID" style="font-weight: 700;"></asp:Label></div>
                <div class="recordColumn"><asp:Label runat="server" ID="PasswordID1" style="display:inline"></asp:Label></div>
                <div class="spacerColumn"><asp:Image runat="server" ID="PasswordIDImage" ImageUrl="~/images/compare_same.png" ImageAlign="TextTop" /></div>
                <div class="recordColumn"><asp:Label runat="server" ID="PasswordID2" style="display:inline"></asp:Label></div>
            </div>
                              
            <div id="BottomHorizLine" runat="server" style="height: 1px; padding-left: 10px;">
                <div style="float: left; width: 110px; height: 1px;"></div>
                <div style="float: left; width: 275px; height: 1px; border-top: 1px solid #abc8e7; padding-left: 5px; padding-right: 3px;"></div>
                <div style="float: left; width: 20px; padding-left: 5px;"><asp:Image runat="server" ID="Image1" ImageUrl="~/images/spacer.gif" Width="1px" Height="1px" ImageAlign="TextTop" style="float: left;"></asp:Image></div>
                <div style="float: left; width: 275px; height: 1px; border-top: 1px solid #abc8e7; padding-left: 5px; padding-right: 3px;"></div>
            </div>

             <div style="text-align: center; padding-top: 20px; padding-left: 80px;">
                <telerik:RadButton ID="CloseButton" runat="server" Skin="Metro" Text="Close" OnClientClicked="Close_Window"></telerik:RadButton>
            </div>
        </div>
       </telerik:RadAjaxPanel>
         </div>
     </div>
    </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
