<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="sessionstatus.aspx.vb" Inherits="sessionstatus" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">
<script type="text/javascript" src="/App_JScript/cs_library.min.js"></script>
    <link href="~/App_Themes/stylesheetv6.css" rel="stylesheet" type="text/css" />
    <title>Passwordstate</title>
    <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">
<script type="text/javascript">

    function SessionEnded(InactivityTimeout) {
        var DialogLogoFileName = document.getElementById('DialogLogoFileName').value;

        if (DialogLogoFileName != '')
            top.document.location.href = '/loggedout.aspx?DialogLogoFileName=' + DialogLogoFileName;
        else
            top.document.location.href = '/loggedout.aspx';
        
        return false;
    }	

</script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
    <asp:LinkButton ID="CopyButton" runat="server" OnClientClick="buttonClicked();" />
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <asp:Timer ID="Timer1" runat="server" Interval="60000" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
        <AjaxSettings>
            <telerik:AjaxSetting AjaxControlID="Timer1">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="DummyLinkControl" />
                </UpdatedControls>
            </telerik:AjaxSetting>
        </AjaxSettings>
    </telerik:RadAjaxManager>

    <!-- We're using the DummyLinkControl below so we can send the Ajax refresh (timer tick) to the control so that the page refresh animation doesn't show at the bottom of the browser -->
    <a id="DummyLinkControl" runat="server" href="#"></a>
    <asp:TextBox ID="DialogLogoFileName" runat="server" style="display: none;" />
    </form>
</body>
</html>
