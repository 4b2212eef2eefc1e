<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="defaultshell.aspx.vb" Inherits="defaultshell" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">
    <link rel="stylesheet" type="text/css" href="~/App_Themes/stylesheetv6.css" />
<script src="/App_JScript/jquery-1.8.2.min.js" type="text/javascript"></script>
    <title>Passwordstate</title>

     <style type="text/css">
     html, body, form 
        {
	        height:100%;
	        margin:0;
	        padding:0;
	        overflow:hidden;
        }
     </style>
<telerik:RadCodeBlock ID="RadCodeBlock3" runat="server">
    <script type="text/javascript">

        function expandMe(url) {
            var menuID = '<%= HttpUtility.JavaScriptStringEncode(Request.QueryString("MenuID")) %>';
        var navigationPane = $find("<%= navigationPane.ClientID %>");
        var myQueryString = '<%= HttpUtility.JavaScriptStringEncode(Request.QueryString.ToString()) %>';

        $('#<%= SaveRadSplitterBarButton.ClientID %>').click();

        var pane = $find("<%= contentPane.ClientID %>");

        var loadingPanel;
        var contentElement;

        var splitter = $find("<%= RadSplitter1.ClientID %>");
        var navigationPane = splitter.getPaneById("<%= navigationPane.ClientID %>");

        if (url == "/passwords/new/index.aspx") {
            splitter.restoreLastPaneSize();
            PageLoad();
        }
        else
        {
            if (navigationPane.get_collapsed()) {
                splitter.restoreLastPaneSize();
            }
        }

        splitter = $find("<%= RadSplitter1.ClientID %>");
        pane = splitter.getPaneById("<%= contentPane.ClientID %>");
             
        //Load the URL
        pane.set_contentUrl(url);
        contentElement = "RAD_SPLITTER_PANE_CONTENT_<%= contentPane.ClientID %>";

        //Show the loading animation
        loadingPanel = $find("<%= AjaxLoadingPanel1.ClientID %>");
        loadingPanel.show(contentElement);

        //Set the position of the ContentTitle div
        var NavigationPane = splitter.getPaneById("<%= navigationPane.ClientID %>");
        NavigationPane.set_contentUrl('/SmallNavigationPane.aspx?Area=Passwords&Nav=' + url);
    }

    function ManageTreeNodeClicked(url, passwordID) {
        expandMe(url + "?PasswordID=" + passwordID);
    }

    function SplitterResized(sender, eventArgs) {
    }

    function PaneCollapsed(sender, eventArgs) {

        if (eventArgs.get_pane().get_id() == "<%= navigationPane.ClientID %>") {
        }

    }
    function PaneExpanded(sender, eventArgs) {
        if (eventArgs.get_pane().get_id() == "<%= navigationPane.ClientID %>") {
        }
    }

    function refreshGridForMyFavouritePasswords(popupMessage) {
        var NavigationPane = $find("<%= navigationPane.ClientID %>");
        var contentPane = $find("<%= contentPane.ClientID %>");

        NavigationPane.set_contentUrl('/SmallNavigationPane.aspx?Area=Passwords&Current=1');
    }

    function refreshGridForShared(popupMessage) {
        var contentPane = $find("<%= contentPane.ClientID %>");
        contentPane.set_contentUrl('welcome.aspx?Area=Shared');
    }
    function refreshGridForAPIKeys(popupMessage) {
        var contentPane = $find("<%= contentPane.ClientID %>");

        contentPane.set_contentUrl('/welcome.aspx?Area=APIKeys');
    }
    function refreshGridForDomains(popupMessage) {
        var contentPane = $find("<%= contentPane.ClientID %>");
        contentPane.set_contentUrl('/admin/domains/welcome.aspx');
    }
    function RenderSharedPanel() {
        var contentPane = $find("<%= contentPane.ClientID %>");
        contentPane.set_contentUrl('/welcome.aspx?Area=Shared');
    }
    function ShowAPIKeysPanel() {
        var contentPane = $find("<%= contentPane.ClientID %>");
        contentPane.set_contentUrl('/welcome.aspx?Area=Shared');
    }

    //Need to leave this function here as the MasterPageAccessDenied.master calls it.
    function HideSplitterExpandCollapseButtons() {

        var contentPane = $find("<%= contentPane.ClientID %>");
        contentPane.set_contentUrl('/passwords/shared/viewpendingaccessrequests.aspx');
    }

    //This routine is called from /default.aspx 
    function refreshGrid(popupMessage) {
        var contentPane = $find("<%= contentPane.ClientID %>");
        contentPane.set_contentUrl('/welcome.aspx');

        var NavigationPane = $find("<%= navigationPane.ClientID %>");
        NavigationPane.set_contentUrl('/SmallNavigationPane.aspx?Area=Passwords&Current=1');
    }
    </script>
</telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
   <telerik:RadScriptManager ID="RadScriptManager1" runat="server"></telerik:RadScriptManager>
   <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" >
        <AjaxSettings>
            <telerik:AjaxSetting AjaxControlID="SaveRadSplitterBarButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="AjaxLoadingPanel1" />
                </UpdatedControls>
            </telerik:AjaxSetting>
        </AjaxSettings>
    </telerik:RadAjaxManager>
        <telerik:RadSplitter ID="RadSplitter1" runat="server" skin="Metro" 
            BorderSize="0" Width="100%" Height="100%" ResizeMode="EndPane" 
            BorderStyle="None" PanesBorderSize="0" VisibleDuringInit="false" >
            <telerik:RadPane ID="navigationPane" runat="server" Width="250" MinWidth="250" ContentUrl="/navshell.aspx" 
                Height="100%" BorderSize="0" BorderStyle="None" 
                OnClientResized="SplitterResized" OnClientCollapsed="PaneCollapsed" 
                OnClientExpanded="PaneExpanded" >
            </telerik:RadPane>
            <telerik:RadSplitBar  ID="RadSplitbar1" runat="server" CollapseMode="Forward"></telerik:RadSplitBar>
            <telerik:RadPane ID="contentPane" runat="server"  Width="100%" 
                Height="100%" Scrolling="Both" >
            </telerik:RadPane>
        </telerik:RadSplitter>

        <telerik:RadAjaxLoadingPanel ID="AjaxLoadingPanel1" runat="server" Height="75px" Width="75px" BackColor="White">
            <div style="padding-left: 15px; padding-top: 10px; float: left;">
                <asp:Image ID="Image1" runat="server" AlternateText="Loading..." ImageUrl="/images/loading.gif" ImageAlign="AbsMiddle"/> Loading, please wait....
            </div>
        </telerik:RadAjaxLoadingPanel>
<telerik:RadButton ID="SaveRadSplitterBarButton" runat="server" Skin="Metro" Text="Continue" CausesValidation="false" style="display: none;" />
    </form>
</body>
</html>
