<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="createadminaccount.aspx.vb" Inherits="setup_createadminaccount" ViewStateEncryptionMode="Always" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link rel="stylesheet" type="text/css" href="~/App_Themes/stylesheet.css" />
    <title></title>
<script type="text/javascript" language="javascript">

    function pageLoad() {
        parent.goNav('Create Admin Account');
    }

</script>
</head>
<body class="helpBody">
    <form id="form1" runat="server">
     <telerik:RadScriptManager ID="RadScriptManager1" runat="server"></telerik:RadScriptManager>
    <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" AutoTooltipify="True" 
        Skin="Windows7" OffsetY="15" AutoCloseDelay="20000" Position="BottomRight">
    </telerik:RadToolTipManager>
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
    </telerik:RadAjaxManager>
     <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" CssClass="mainPanel" Height="100%" Width="100%">
            <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">

         <div class="helpTitle"><asp:Image ID="Image1" runat="server" ImageUrl="~/images/setup_createadminaccount.png" ImageAlign="TextTop" />Create Admin Account</div>
        <table width="100%" border="0" cellpadding="0" cellspacing="0">
             <tr>
                <td>
                    <table border="0" cellpadding="0" cellspacing="1">
                         <tr>
                                <td style="height: 25px; width: 125px;"><asp:Label ID="Label5" runat="server" Text="UserID"/></td>
                                <td style="height: 25px;"><asp:Label ID="UserIDLabel" runat="server" /></td>
                            </tr>
	                        <tr>
	                            <td style="height: 25px; width: 125px;"><asp:Label ID="Label1" runat="server" Text="First Name"/><span class="requiredField">*</span></td>
	                            <td style="height: 25px;"><asp:TextBox ID="FirstName" runat="server" Width="200px" MaxLength="50"/></td>
	                        </tr>
	                        <tr>
	                            <td style="height: 25px; width: 125px;"><asp:Label ID="Label3" runat="server" Text="Surname"/><span class="requiredField">*</span></td>
	                            <td style="height: 25px;"><asp:TextBox ID="Surname" runat="server" Width="200px" MaxLength="50"/></td>
	                        </tr>
	                        <tr>
	                            <td style="height: 25px; width: 125px;"><asp:Label ID="Label4" runat="server" Text="Email Address"/><span class="requiredField">*</span></td>
	                            <td style="height: 25px;"><asp:TextBox ID="EmailAddress" runat="server" Width="200px" MaxLength="100"/></td>
	                        </tr>
	                    </table>
                </td>
             </tr>
             <tr><td><div class="line"></div></td></tr>
             <tr><td align="right"><asp:LinkButton ID="NextButton" runat="server" CssClass="stLink">Next</asp:LinkButton></td></tr>
        </table>

        <!-- End of Content Area -->
        <br /><br />
        </div>
        </telerik:RadAjaxPanel>

        <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="FirstName" Display="None" ErrorMessage="First Name is a required field"></asp:RequiredFieldValidator>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator2" runat="server" ControlToValidate="Surname" Display="None" ErrorMessage="Surname is a required field"></asp:RequiredFieldValidator>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator3" runat="server" ControlToValidate="EmailAddress" Display="None" ErrorMessage="Email Address is a required field"></asp:RequiredFieldValidator>
        <asp:RegularExpressionValidator ID="EmailValidate" runat="server" ControlToValidate="EmailAddress" Display="None" 
            ValidationExpression="^([\w-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([\w-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$" 
            ErrorMessage="Email Address format is invalid. Please try again"></asp:RegularExpressionValidator> 
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" Height="67px" ShowMessageBox="True" ShowSummary="False" />

        </div>
    </form>
</body>
</html>
