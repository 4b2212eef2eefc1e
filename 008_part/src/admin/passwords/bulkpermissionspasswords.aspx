<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="bulkpermissionspasswords.aspx.vb" Inherits="admin_passwords_bulkpermissionspasswords" %>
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
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/bulkpermissions.png" ImageAlign="AbsMiddle" />&nbsp;Bulk Permissions for Individual Passwords - <asp:Label ID="TitleLabel" runat="server" /></div>
        <telerik:RadTabStrip ID="RadTabStrip1" runat="server" SelectedIndex="0" MultiPageID="RadMultiPage1" CausesValidation="false">
            <Tabs><telerik:RadTab Text="Apply Permissions" /></Tabs>
        </telerik:RadTabStrip>
        <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0" CssClass="multiPage">
            <telerik:RadPageView ID="AccessPermissionsPage" runat="server">
                <table>
                <tr><td valign="top">
                    Search For:
                    <asp:RadioButtonList ID="SearchForRadioButton" runat="server" RepeatDirection="Horizontal" AutoPostBack="true" CausesValidation="false">
                        <asp:ListItem Text="Users" Value="User" Selected="True" />
                        <asp:ListItem Text="Security Groups" Value="SecurityGroup" />
                    </asp:RadioButtonList>
                    <asp:TextBox ID="SearchTextBox" runat="server" Width="160px" />
                    <asp:ImageButton ID="SearchButton" runat="server" ImageUrl="~/images/search.png" ImageAlign="AbsMiddle" CausesValidation="false" /><br />
                    <telerik:RadListBox ID="SearchResultsListBox" runat="server" AutoPostBack="true" CausesValidation="false" Width="250px" Height="150px" /><br />
                    Passwords:<br />
                    <telerik:RadListBox ID="AvailablePasswords" runat="server" SelectionMode="Multiple" Width="250px" Height="250px" />
                </td><td valign="top">
                    <telerik:RadButton ID="GrantViewButton" runat="server" Text="&gt;" CausesValidation="false" />
                    <telerik:RadButton ID="RevokeViewButton" runat="server" Text="&lt;" CausesValidation="false" />
                    View: <telerik:RadListBox ID="ViewPasswordsAccessListBox" runat="server" SelectionMode="Multiple" Width="250px" Height="120px" /><br />
                    <telerik:RadButton ID="GrantModifyButton" runat="server" Text="&gt;" CausesValidation="false" />
                    <telerik:RadButton ID="RevokeModifyButton" runat="server" Text="&lt;" CausesValidation="false" />
                    Modify: <telerik:RadListBox ID="ModifyPasswordsAccessListBox" runat="server" SelectionMode="Multiple" Width="250px" Height="120px" />
                </td></tr>
                </table>
                <asp:Image ID="Image5" runat="server" ImageUrl="~/images/comment.png" /> Access Notes:<br />
                <asp:TextBox ID="AccessNotes" runat="server" TextMode="MultiLine" Width="500px" Height="50px" />
            </telerik:RadPageView>
        </telerik:RadMultiPage>
        <asp:Label ID="StatusLabel" runat="server" />
        <div style="text-align: right;">
            <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink" CausesValidation="False">Cancel</asp:LinkButton> |
            <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink">Save</asp:LinkButton>
        </div>
        <div style="display: none;">
            <telerik:RadListBox ID="Hidden_ViewPasswordsAccessListBox" runat="server" />
            <telerik:RadListBox ID="Hidden_ModifyPasswordsAccessListBox" runat="server" />
        </div>
    </telerik:RadAjaxPanel>
</form>
</body>
</html>
