<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="emailerror.aspx.vb" Inherits="error_emailerror" %>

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
         <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/error.gif" ImageAlign="AbsBottom" />&nbsp;Error Sending Email</div> 
    <div class="line" style="width: 200px; margin-top: 2px;"></div>  
        <br />
        <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">
    <table border="0" cellpadding="0" cellspacing="0">
      <tr>
        <td><strong>Error: </strong><%= HttpUtility.HtmlEncode(Request.QueryString("ErrorCode")) %></td>
      </tr>
      <tr>
        <td><strong>Stack Trace: </strong><%= HttpUtility.HtmlEncode(Request.QueryString("stacktrace")) %></td>
      </tr>
    </table>
        </telerik:RadCodeBlock>
        </div>
        </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
