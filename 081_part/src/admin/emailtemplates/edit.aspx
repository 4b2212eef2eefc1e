<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="edit.aspx.vb" Inherits="admin_emailtemplates_edit" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
    
</head>
<body>
<form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/email.png" ImageAlign="TextTop" /> Edit Email Template</div>
        <asp:Label ID="Label1" runat="server" Text="Category" /> <asp:Label ID="CategoryLabel" runat="server" /><br />
        <asp:Label ID="Label3" runat="server" Text="Subject" /> <asp:TextBox ID="EmailSubject" runat="server" Width="500px" MaxLength="255" />
        <telerik:RadEditor ID="RadEditor1" runat="server" Skin="Windows7" Width="100%" Height="400px" />
        <asp:LinkButton ID="HelpButton" runat="server" CssClass="stLink" CausesValidation="False" OnClientClick="top.openMyRadWindow('/help/admin/emailtemplates/edit.aspx', '850', '510'); return false;">Help</asp:LinkButton> |
        <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink" CausesValidation="False">Cancel</asp:LinkButton> |
        <asp:LinkButton ID="TestButton" runat="server" CssClass="stLink">Test</asp:LinkButton> |
        <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink">Save</asp:LinkButton>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator2" runat="server" ControlToValidate="EmailSubject" Display="None" ErrorMessage="Subject is a required field" />
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="True" ShowSummary="False" />
    </telerik:RadAjaxPanel>
    <div id="PopUpMessage" runat="server" class="popupmessage"></div>
</form>
</body>
</html>
