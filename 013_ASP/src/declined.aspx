<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="declined.aspx.vb" Inherits="passwords_handshake_declined" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.0 Transitional//EN" "http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">
    <link href="~/App_Themes/stylesheetv6.css" rel="stylesheet" type="text/css" />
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
        function Close_Window() {
            window.close();
        }

        $(document).ready(function () {
            var browserHeight = <%=Session("BrowserHeight")%>;
            var selectBoxHeight = (browserHeight / 100 * 90);
            $('#outerPageContainer').height(browserHeight - 70);
            $('#ctl00_MainContent_Main_Panel').height(selectBoxHeight);
        });
        </script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:radscriptmanager ID="RadScriptManager1" runat="server">
    </telerik:radscriptmanager>
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
    </telerik:RadAjaxManager>
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel" runat="server" Style="overflow: auto;">
            <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
                <div id="paddingContainer" class="paddingContainer">
                <div style="width: 100%; height: 100%; float: left;">

                <div class="title" style="padding-left: 75px; font-size: 20px; padding-bottom: 10px; padding-top: 15px;">Handshake Request Declined</div> 
   
                    <br />
                    <br />

                    <table cellpadding="0" cellspacing = "0">
                    <tr>
                        <td valign="top">
                            <asp:Image ID="Image2" runat="server" ApplyStyleSheetSkin="true" ImageUrl="~/images/black-user-accounts-16.png" ImageAlign="Baseline" />
                        </td>
                        <td style="width: 10px;"></td>
                        <td valign="top">
                            Please be aware one or more Approvers have declined this Handshake Access Request, and no access has been granted.
                        </td>
                    </tr>
                    </table>

                    <br />
                    <br />
                    <br />
                    <br />

                    <telerik:RadAjaxPanel runat="server" ID="ButtonPanel" Width="100%" Height="100%" ApplyStyleSheetSkin="true">
                    <div style="float: left; text-align: center; width: 100%;">
                        <telerik:RadButton runat="server" ApplyStyleSheetSkin="true" ID="CloseButton" Skin="Metro" Text="Close" OnClientClicked="Close_Window">
                        </telerik:RadButton>
                    </div>
                    </telerik:RadAjaxPanel>
                </div>
            </div>
                </div>
        </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
