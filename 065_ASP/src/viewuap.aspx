<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="viewuap.aspx.vb" Inherits="viewuap" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
    <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1"></telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" />
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">
         <div class="title">User Acceptance Policy</div> 
    <div class="line" style="width: 225px"></div>  

    <div id="MultipleUAPsDIV" runat="server">
        <div class="helpHeader">Please view and accept the following User Acceptance Policies:</div>    
        <telerik:RadComboBox ID="MultipleUAPs" runat="server" Width="310px" AutoPostBack="True" style="padding-top: 5px;" />
        <br />
    </div>
    
        <asp:Label ID="UserAcceptancePolicy" runat="server" Text="" />
        <br /><br />
        <div style="text-align: center;">
    <telerik:RadButton ID="AcceptButton" runat="server" Text="Accept" />
    <telerik:RadButton ID="CancelButton" runat="server" Text="Cancel" />
    <telerik:RadButton ID="ContinueButton" runat="server" Text="Continue" />
    </div>
        </div>    
        </telerik:RadAjaxPanel>
        </div>
    </form>
</body>
</html>
