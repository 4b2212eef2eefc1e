<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="default.aspx.vb" Inherits="admin_reporting_default" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server"></telerik:RadCodeBlock>
</head>
<body>
<form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/report.png" ImageAlign="TextTop" /> Reporting</div>
    <asp:RadioButtonList ID="RadioButtonList1" runat="server">
        <asp:ListItem Value="Audit Records - General" Text="Audit Records - General" />
        <asp:ListItem Value="Audit Records - Passwords" Text="Audit Records - Passwords" />
        <asp:ListItem Value="Password List Permissions" Text="Password List Permissions" />
        <asp:ListItem Value="Enumerated Password Permissions" Text="Enumerated Password Permissions" />
        <asp:ListItem Value="Password Strength Compliance Report" Text="Password Strength Compliance Report" />
        <asp:ListItem Value="Security Group Membership" Text="Security Group Membership" />
        <asp:ListItem Value="User Accounts" Text="User Accounts" />
    </asp:RadioButtonList>
    <asp:LinkButton ID="RunReportButton" runat="server" CssClass="stLink">Run Report</asp:LinkButton>
</form>
</body>
</html>
