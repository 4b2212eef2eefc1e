<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="tip4.aspx.vb" Inherits="help_tips_tip4" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <link rel="stylesheet" type="text/css" href="~/App_Themes/stylesheetv6.css" />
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

    function pageLoad(sender, args) {
        var oWindow = GetRadWindow();
        oWindow.setSize(615, 600);
        oWindow.center();
    }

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

    function NavNextTip() {
        document.location.href = 'tip5.aspx';
    }

    function NavPreviousTip() {
        document.location.href = 'tip3.aspx';
    }

</script>
</telerik:RadCodeBlock>
</head>
<body class="helpBody">
    <form id="form1" runat="server">
     <telerik:RadScriptManager ID="RadScriptManager1" runat="server"></telerik:RadScriptManager>
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server"></telerik:RadAjaxManager>
     <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" CssClass="mainPanel" style="overflow: auto;">
            <div id="innerPageContainer" class="innerPageContainer" style="overflow: no-content;">
                <div id="paddingContainer" class="paddingContainer">
         <div class="title"><asp:Image ID="Image1" runat="server" ImageUrl="~/images/black-guided-tour-16.png" ImageAlign="Baseline" />&nbsp;Passwordstate - Hints & Tips 4 of 14</div> 
    <div class="line" style="width: 330px;"></div>  
        <!-- Beginning of Content Area -->
         
        <br />

        <div class="helpHeader">Password List Administrator Actions</div>
        <img src="/images/tips-listadminactions.png" alt="" style="height: 368px; float: left; vertical-align: middle; margin-right: 7px; margin-bottom: 20px;"/>
        <div style="line-height: 18px;">
        At the bottom of each of the Passwords grids, you may see a 'List Administrator Actions' drop-down list as per the image to the left. From this drop-down you are able to administer permissions and edit details for the Password List, as well as various types of reporting.
        
        <br /><br />
        Note: This drop-down list will not be available to you if you only have Read or Modify access to the Password List.
        <br /><br /><br />
        </div>

        <!-- End of Content Area -->
        <br /><br />
        <div style="float: left; text-align: center; width: 100%;">
            <telerik:RadButton ID="PreviousButton" runat="server" Text="Previous" Skin="Metro" OnClientClicked="NavPreviousTip" >
                <Icon PrimaryIconUrl="~/images/button_previous.png" PrimaryIconTop="6px" PrimaryIconLeft="10px" />
             </telerik:RadButton>
            <telerik:RadButton ID="NextButton" runat="server" Text="Next" Skin="Metro" OnClientClicked="NavNextTip" >
                <Icon SecondaryIconUrl="~/images/button_next.png" SecondaryIconTop="6px" SecondaryIconRight="5px" />
            </telerik:RadButton>
            <telerik:RadButton ID="CloseButton" runat="server" Text="Close" Skin="Metro" OnClientClicked="Close_Window" />
        </div>
        </div>
                </div>
        </telerik:RadAjaxPanel>
        </div>
    </form>
</body>
</html>
