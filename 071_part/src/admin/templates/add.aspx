<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="add.aspx.vb" Inherits="admin_templates_add" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
</head>
<body>
<form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/templates.png" ImageAlign="TextTop" /> Add Password List Template</div>
        <table>
            <tr><td><asp:Label ID="Label1" runat="server" Text="Template Name" /></td><td><asp:TextBox ID="PasswordList" runat="server" Width="300px" MaxLength="255" /></td></tr>
            <tr><td><asp:Label ID="Label3" runat="server" Text="Description" /></td><td><asp:TextBox ID="Description" runat="server" Width="300px" MaxLength="1000" /></td></tr>
        </table>
        <div style="margin-top: 8px;">
            <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink" CausesValidation="False">Cancel</asp:LinkButton> |
            <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink">Save</asp:LinkButton>
        </div>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="PasswordList" Display="None" ErrorMessage="Template Name is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator2" runat="server" ControlToValidate="Description" Display="None" ErrorMessage="Description is a required field" />
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="True" ShowSummary="False" />
    </telerik:RadAjaxPanel>
</form>
</body>
</html>
