<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="clonefolder.aspx.vb" Inherits="passwords_shared_clonefolder" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/folder.png" ImageAlign="AbsMiddle" />&nbsp;Clone Password Folder</div>
        <p>A copy of the folder <strong><asp:Label ID="SourceFolder" runat="server" /></strong> and of the folders and Password Lists beneath it, with their settings and permissions (not their passwords), is added beside it.</p>
        <table>
            <tr><td><asp:Label ID="Label1" runat="server" Text="New Folder Name" /><span class="requiredField">*</span></td>
                <td><asp:TextBox ID="Folder" runat="server" Width="300px" MaxLength="50" /></td></tr>
        </table>
        <div style="margin-top: 3px; text-align: right;">
            <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink" CausesValidation="false">Return to Password Folder</asp:LinkButton>&nbsp;|&nbsp;
            <asp:LinkButton ID="CloneButton" runat="server" CssClass="stLink">Clone</asp:LinkButton>
        </div>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="Folder" Display="None" ErrorMessage="New Folder Name is a required field" />
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="true" ShowSummary="true" />
        </div>
        </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
