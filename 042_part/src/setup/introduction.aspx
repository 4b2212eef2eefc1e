<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="introduction.aspx.vb" Inherits="setup_introduction" ViewStateEncryptionMode="Always" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link rel="stylesheet" type="text/css" href="~/App_Themes/stylesheet.css" />
    <title></title>
<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
<script type="text/javascript">
    function pageLoad() {
        parent.goNav('Introduction');
    }
    // The chosen kind of instance shows its own Begin link
    function showInstance() {
        var ha = document.getElementById('<%= PasswordstateInstance.ClientID %>_1').checked;
        document.getElementById('<%= PrimaryInstance.ClientID %>').style.display = ha ? 'none' : 'block';
        document.getElementById('<%= HighAvailabilityInstance.ClientID %>').style.display = ha ? 'block' : 'none';
    }
</script>
</telerik:RadCodeBlock>
</head>
<body class="helpBody">
    <form id="form1" runat="server">
     <telerik:RadScriptManager ID="RadScriptManager1" runat="server"></telerik:RadScriptManager>
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
    </telerik:RadAjaxManager>
     <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" CssClass="mainPanel" Height="100%" Width="100%">
            <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">

         <div class="helpTitle"><asp:Image ID="Image1" runat="server" ImageUrl="~/images/setup_introduction.png" ImageAlign="TextTop" />Introduction</div>
         <div id="ADDomainLabel1" runat="server"></div>
         <br />
         <asp:Label ID="Label1" runat="server" Text="Instance" />
         <asp:RadioButtonList ID="PasswordstateInstance" runat="server" RepeatDirection="Horizontal" onclick="showInstance();">
             <asp:ListItem Value="Primary" Text="Primary" Selected="True" />
             <asp:ListItem Value="HighAvailability" Text="High Availability" />
         </asp:RadioButtonList>
         <div class="line"></div>
         <div id="PrimaryInstance" runat="server" style="text-align: right;">
             <asp:LinkButton ID="BeginButton1" runat="server" CssClass="stLink">Begin</asp:LinkButton>
         </div>
         <div id="HighAvailabilityInstance" runat="server" style="text-align: right; display: none;">
             <asp:LinkButton ID="BeginButton2" runat="server" CssClass="stLink">Begin</asp:LinkButton>
         </div>

        <!-- End of Content Area -->
        <br /><br />
        </div>
        </telerik:RadAjaxPanel>
        </div>
    </form>
</body>
</html>
