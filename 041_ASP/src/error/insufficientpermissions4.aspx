<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="insufficientpermissions4.aspx.vb" Inherits="error_insufficientpermissions4" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">
    <link href="~/App_Themes/stylesheetv6.css" rel="stylesheet" type="text/css" />
    <title>Passwordstate</title>
    <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">
    <script type="text/javascript">
        var PasswordID = '<%= HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordID")) %>';
        var PasswordListID = '<%= HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")) %>';
        var Title = '<%= HttpUtility.JavaScriptStringEncode(Request.QueryString("Title")) %>';
        // Request 'View' or 'Modify' access: the request form for this password.
        function onSelectedIndexChanged(sender, args) {
            var permissions = { ViewAccess: 'V', ModifyAccess: 'M' }[args.get_item().get_value()];
            if (permissions) window.open('/passwords/shared/requestaccesspopup.aspx?PasswordListID=' + PasswordListID + '&PasswordID=' + PasswordID + '&Title=' + encodeURIComponent(Title) + '&Description=&Permissions=' + permissions, '_blank', 'width=600,height=550');
        }
    </script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel runat="server" ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">
         <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-error-16.png" ImageAlign="AbsMiddle" />&nbsp;Insufficient Privileges</div>
        <br />
            <telerik:RadCodeBlock runat="server" ID="RadCodeBlock2">
            It appears you do not have the correct permissions to view the Password record <strong><%= HttpUtility.HtmlEncode(Request.QueryString("Title")) %> (<%= Session("PasswordList") %>)</strong>.<br /><br />
            </telerik:RadCodeBlock>
            <div runat="server" id="RequestListAccessDiv1">
                <telerik:RadComboBox ID="MainNavActions" runat="server" AutoPostBack="True" OnClientSelectedIndexChanged="onSelectedIndexChanged" OnClientLoad="showFirstItemImage" Width="220px">
                    <Items>
                        <telerik:RadComboBoxItem Text="      Select Preferred Access..." Font-Italic="True" />
                        <telerik:RadComboBoxItem Text="" IsSeparator="True" />
                        <telerik:RadComboBoxItem Text="Request 'View' Access" Value="ViewAccess" ImageUrl="/images/black-request-access-16.png" />
                        <telerik:RadComboBoxItem Text="Request 'Modify' Access" Value="ModifyAccess" ImageUrl="/images/black-request-access-16.png" />
                    </Items>
                </telerik:RadComboBox>
            </div>
            <div runat="server" id="RequestListAccessDiv2">
                If you believe you should already have access, please contact your Security Administrators.
            </div>
        </div>
        </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
