<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="fieldlengtherror.aspx.vb" Inherits="error_fieldlengtherror" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title>Passwordstate</title>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel runat="server" ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">
         <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/error.gif" ImageAlign="AbsBottom" />&nbsp;Field Length Error</div> 
    <div class="line" style="width: 200px; margin-top: 2px;"></div>  
        <br />
        <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">
        Please note that the field <strong><%= HttpUtility.HtmlEncode(Request.QueryString("fieldname")) %></strong> is to large and can only be a maximum size of <strong>'<%= HttpUtility.HtmlEncode(Request.QueryString("length")) %>'</strong> characters. Please click on the 'Back' link below and reduce the size of the field.
        </telerik:RadCodeBlock>
        <br /><br />
        <asp:Button ID="Button1" runat="server" Text="Back" OnClientClick="javascript:window.history.go(-1); return false;" />
        </div>
        </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
