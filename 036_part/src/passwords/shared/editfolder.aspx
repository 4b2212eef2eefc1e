<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="editfolder.aspx.vb" Inherits="passwords_shared_editfolder" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script type="text/javascript">
        function FolderSaved() {
            document.location.href = 'default_getscreenwidth.aspx?PasswordListID=<%= HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")) %>';
        }
    </script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/folder.png" ImageAlign="AbsMiddle" />&nbsp;Edit Password Folder</div>
        <div id="PopUpMessage" runat="server"></div>
        <telerik:RadTabStrip ID="RadTabStrip1" runat="server" SelectedIndex="0" MultiPageID="RadMultiPage1" CausesValidation="false">
            <Tabs>
                <telerik:RadTab Text="Folder Details" />
            </Tabs>
        </telerik:RadTabStrip>
        <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0" CssClass="multiPage">
            <telerik:RadPageView ID="FolderDetailsPage" runat="server">
                <table>
                    <tr><td><asp:Label ID="Label1" runat="server" Text="Folder Name" /><span class="requiredField">*</span></td>
                        <td><asp:TextBox ID="Folder" runat="server" Width="300px" MaxLength="50" /></td></tr>
                    <tr><td><asp:Label ID="Label3" runat="server" Text="Description" /><span class="requiredField">*</span></td>
                        <td><asp:TextBox ID="Description" runat="server" Width="300px" MaxLength="255" /></td></tr>
                </table>
                <asp:CheckBox ID="PreventDragDrop" runat="server" /> Prevent Non-Admin users from Dragging and Dropping this Folder<br />
                <asp:CheckBox ID="ManualFolderPermissions" runat="server" /> Set permissions on this Folder manually, instead of from the Password Lists beneath it
            </telerik:RadPageView>
        </telerik:RadMultiPage>
        <div style="margin-top: 3px; text-align: right;">
            <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink" CausesValidation="false" OnClientClick="FolderSaved(); return false;">Return to Password Folder</asp:LinkButton>&nbsp;|&nbsp;
            <asp:LinkButton ID="ViewPermissionsButton" runat="server" CssClass="stLink" CausesValidation="false">View Permissions</asp:LinkButton>&nbsp;|&nbsp;
            <span id="CloneFolderSpan" runat="server"><asp:LinkButton ID="CloneButton" runat="server" CssClass="stLink" CausesValidation="false">Clone Folder</asp:LinkButton>&nbsp;|&nbsp;</span>
            <asp:LinkButton ID="DeleteButton" runat="server" CssClass="stLink" CausesValidation="false">Delete</asp:LinkButton>&nbsp;|&nbsp;
            <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink">Save</asp:LinkButton>
        </div>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="Folder" Display="None" ErrorMessage="Folder Name is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator2" runat="server" ControlToValidate="Description" Display="None" ErrorMessage="Description is a required field" />
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="true" ShowSummary="false" />
        </div>
        </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
