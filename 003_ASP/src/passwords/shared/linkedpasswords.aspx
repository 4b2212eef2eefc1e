<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="linkedpasswords.aspx.vb" Inherits="passwords_shared_linkedpasswords" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.4.4.min.js"></script>
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script type="text/javascript">
        function Cancel_Clicked() { window.close(); }
    </script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
<telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" Skin="Windows7" AutoTooltipify="true" OffsetY="15" Position="BottomRight" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">
     
    <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/link.png" />&nbsp;&nbsp;Linked Passwords</div> 
    <div class="line" style="width: 220px; margin-top: 2px;"></div>  
        <div style="padding-top: 10px;">
        <telerik:RadCodeBlock ID="RadCodeBlock3" runat="server">
            The password <strong>'<%= Server.HtmlEncode(Request.QueryString("Title")) %>'</strong> is linked to other passwords in the following Password Lists:
        </telerik:RadCodeBlock>
        <div style="padding: 15px;">
            <table cellpadding="0" cellspacing="0" style="padding-top: 5px;">
                <tr>
                    <td valign="top" style="vertical-align: top;">
                        <telerik:RadListBox ID="PasswordLists" runat="server" Skin="Windows7" AutoPostBack="false" Width="400px" Height="200px" CausesValidation="false" />
                    </td>
                </tr>
            </table>
        </div>
	</div>          
    <div style="text-align: center; padding-top: 5px;">
    <telerik:RadButton ID="CloseButton" runat="server" Text="Close" Skin="Windows7" OnClientClicked="Cancel_Clicked" />
    </div>
     </div>
    </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
