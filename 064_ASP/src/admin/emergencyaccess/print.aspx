<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="print.aspx.vb" Inherits="admin_emergencyaccess_print" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head ID="Head1" runat="server">
    <link Href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" runat="server" />
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script type="text/javascript">
        function Print_Window() { window.print(); }
        function Close_Window() { window.close(); }
    </script>
    </telerik:RadCodeBlock>
</head>
<body>
<form ID="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadToolTipManager ID="RadToolTipManager1" Skin="Windows7" AutoTooltipify="True" OffsetY="15" AutoCloseDelay="20000" Position="BottomRight" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <telerik:RadAjaxPanel ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel" runat="server">
        <div class="title">Emergency Access Login Details</div>
        <asp:Image ID="Image1" ImageUrl="~/images/tab_accesspermissions.png" ImageAlign="AbsBottom" runat="server" />
        <br />Emergency Access URL: <asp:Label ID="URLLabel" runat="server" />
        <br />Emergency Access Password: <asp:Label ID="PasswordLabel" runat="server" /><br />
        <telerik:RadButton ID="PrintButton" Skin="Windows7" Text="Print" OnClientClicked="Print_Window" runat="server" />
        <telerik:RadButton ID="CloseButton" Skin="Windows7" Text="Close" OnClientClicked="Close_Window" runat="server" />
    </telerik:RadAjaxPanel>
</form>

</body>
</html>
