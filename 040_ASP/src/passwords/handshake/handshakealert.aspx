<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="handshakealert.aspx.vb" Inherits="passwords_handshake_handshakealert" %>


<!DOCTYPE html>



<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1"><link runat="server" Href="~/App_Themes/stylesheetv6.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.8.2.min.js"></script>
    <title runat="server">Passwordstate</title>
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
    <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">
<script type="text/javascript">
function Close_Window(refresh) {
    if (refresh && window.opener) { window.opener.location.reload(); }
    window.close();
}
function Open_Handshake_Window() {
    window.open('/passwords/handshake/inlinestatus.aspx?HandshakeRequestID=<%= System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString("HandshakeRequestID")) %>', '_blank', 'width=490,height=570');
}
</script>
</telerik:RadCodeBlock></head>
<body>
    <form runat="server" id="form1">
    <telerik:RadScriptManager runat="server" ID="RadScriptManager1" />
    <telerik:RadAjaxManager runat="server" ID="RadAjaxManager1" />
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel runat="server" ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel" style="overflow: auto;">
            <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
                <div id="paddingContainer" class="paddingContainer">
                <div style="width: 100%; height: 100%; float: left;">

                <div class="title" style="font-size: 20px; padding-bottom: 10px; padding-top: 15px; text-align: center;">Alert -  Outstanding Handshake Approval Request</div> 
   
                    <br />
                    <br />

                    <table cellpadding="0" cellspacing = "0">
                    <tr>
                        <td valign="top">
                            <asp:Image runat="server" ID="Image2" ImageUrl="~/images/black-alert-16.png" ImageAlign="TextTop" />
                        </td>
                        <td style="width: 10px;"></td>
                        <td valign="top">
                            Please be aware you have an outstanding Handshake Approve Request which requires your attention. 
                            <br /><br />
                            If you would like to view the request now, please click on the 'View Request' button below.

                        </td>
                    </tr>
                    </table>

                    <br />
                    <br />
                    <br />
                    <br />

                    <telerik:RadAjaxPanel runat="server" ID="ButtonPanel" Width="100%" Height="100%">
                    <div style="float: left; text-align: center; width: 100%;">
                        <telerik:RadButton runat="server" ID="ViewRequestButton" Skin="Metro" Text="View Request" OnClientClicked="Open_Handshake_Window" />
                        <telerik:RadButton runat="server" ID="ReminderButton" Skin="Metro" Text="Remind Me Later" OnClientClicked="Close_Window" />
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