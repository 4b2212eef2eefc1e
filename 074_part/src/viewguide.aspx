<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="viewguide.aspx.vb" Inherits="passwords_shared_viewguide" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server"><link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.4.4.min.js"></script>
    <title></title>
<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
        <script type="text/javascript">

         function Close_Window() {
                // A window of its own (window.open) closes; inside a RadWindow the parent page closes it.
                if (self.parent == self) { window.close(); return; }
                self.parent.Close_Window("ViewGuideWindow");
            }

            function AdjustRadWindowHeight(windowApi) {

                if (navigator.appName == "Netscape") {
                    $("#IframeFix").remove(); // fix window resize issue firefox
                    if ($telerik.isFirefox3) { windowApi.setSize(windowApi.get_width(), document.getElementById("innerPageContainer").scrollHeight + 10); }
                    else { windowApi.setSize(windowApi.get_width(), document.getElementById("innerPageContainer").scrollHeight + 30); }
                }
                else {
                    windowApi.setSize(windowApi.get_width(), document.body.scrollHeight + 50);
                }

            }


        </script>
    <script>
        //<![CDATA[
        (function () {
            var resizeTo = "MainPanel"; // id of element to resize to; change if needed     

            window.onresize = function (e) {

                var e = window;
                if (arguments.length && typeof arguments[0].clientHeight !== "undefined") e = arguments[0]; // Opera    
                var bodyStyle = (e.document.body || {}).style;
                var docEl = e.document.documentElement;
                var viewportWidth = e.innerWidth === undefined ? (docEl || bodyStyle).clientWidth : e.innerWidth;
                var viewportHeight = e.innerHeight === undefined ? (docEl || bodyStyle).clientHeight : e.innerHeight;

                adjust();
            };

            function adjust() {

                var el = document.getElementById(resizeTo);
                var e = window,
                win = e,
                doc = e.document,
                docElem = doc.documentElement,
                body = doc.getElementsByTagName('body')[0],
                x = win.innerWidth || docElem.clientWidth || body.clientWidth



                var width = x;
                var height = <%= Session("BrowserHeight") %>;

                // specify screen restrictions

                if (width != null && width > window.screen.availWidth) {
                    width = window.screen.availWidth;
                    height = window.screen.availHeight;
                }


                if (height != null && height > window.screen.availHeight) {
                    height = window.screen.availHeight;
                }
                if (el.className == "mainPanel") {
                    el.style.height = ((height - 100) - 75) + "px"; //height of window minus height of escape menu
                }
                //Reset height to dynamic - no scrollbar
                var win = window.radWindow || window.frameElement.radWindow;
                if (win != null) { AdjustRadWindowHeight(win); }
            }

            window.onload = function (e) {
                adjust();
            };

        })(); //]]>
    </script>
</telerik:RadCodeBlock></head>
<body class="helpBody">
    <form id="form1" runat="server">
     <telerik:RadScriptManager ID="RadScriptManager1" runat="server"></telerik:RadScriptManager>
    <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" Skin="Windows7"
        AutoTooltipify="true" OffsetY="15" AutoCloseDelay="20000" Position="BottomRight"></telerik:RadToolTipManager>
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server"></telerik:RadAjaxManager>
     <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
            <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">

         <div class="helpTitle"><asp:Image ID="Image1" runat="server" 
        ImageUrl="~/images/helpicon.png" ImageAlign="TextTop" />&nbsp;<asp:Label ID="TitleLabel" 
                runat="server"></asp:Label></div> 
    <div class="line" style="width: 245px; margin-top: 2px;"></div>  
        <!-- Beginning of Content Area -->
        <br />
         
        <asp:Label ID="GuideLabel" runat="server"></asp:Label>
                
        <!-- End of Content Area -->
        <br /><br /><br />
        <div style="float: left; text-align: center; width: 100%;">
            <telerik:RadButton ID="CloseButton" runat="server" Skin="Windows7" Text="Close" OnClientClicked="Close_Window"></telerik:RadButton>
        </div>
        </div>
        </telerik:RadAjaxPanel>
        </div>
    </form>
</body>
</html>
