<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="bulkpermissions.aspx.vb" Inherits="passwords_shared_bulkpermissions" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock2" runat="server" />
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <telerik:RadAjaxLoadingPanel ID="RadAjaxLoadingPanel1" runat="server"><asp:Image ID="loadingImage1" runat="server" ImageUrl="~/images/loading.gif" /></telerik:RadAjaxLoadingPanel>
    <telerik:RadAjaxLoadingPanel ID="RadAjaxLoadingPanel2" runat="server"><asp:Image ID="loadingImage2" runat="server" ImageUrl="~/images/loading.gif" /></telerik:RadAjaxLoadingPanel>
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/bulkpermissions.png" ImageAlign="AbsMiddle" />&nbsp;Administer Bulk Permissions</div>
        <div id="PopUpMessage" runat="server"></div>
        <telerik:RadTabStrip ID="RadTabStrip1" runat="server" SelectedIndex="0" MultiPageID="RadMultiPage1" CausesValidation="false">
            <Tabs>
                <telerik:RadTab Text="Apply Permissions" />
            </Tabs>
        </telerik:RadTabStrip>
        <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0" CssClass="multiPage">
            <telerik:RadPageView ID="AccessPermissionsPage" runat="server">
                <table>
                <tr><td valign="top">
                    <asp:Label ID="Label9" runat="server" Text="Search For:" />
                    <asp:RadioButtonList ID="SearchForRadioButton" runat="server" RepeatDirection="Horizontal" AutoPostBack="true" CausesValidation="false">
                        <asp:ListItem Text="Users" Value="User" Selected="True" />
                        <asp:ListItem Text="Security Groups" Value="SecurityGroup" />
                    </asp:RadioButtonList>
                    <asp:TextBox ID="SearchTextBox" runat="server" Width="160px" />
                    <asp:ImageButton ID="SearchButton" runat="server" ImageUrl="~/images/search.png" ImageAlign="AbsMiddle" CausesValidation="false" />
                    <asp:Image ID="VertSpacingImage1" runat="server" ImageUrl="~/images/spacer.gif" />
                    <asp:ImageButton ID="ViewDetailsButton" runat="server" ImageUrl="~/images/grey-view-members-16.png" ImageAlign="AbsMiddle" CausesValidation="false" Enabled="false" />
                    <telerik:RadAjaxPanel ID="RadAjaxPanel1" runat="server">
                        <telerik:RadListBox ID="SearchResultsListBox" runat="server" AutoPostBack="true" CausesValidation="false" Width="250px" Height="150px" />
                    </telerik:RadAjaxPanel>
                    Password Lists:
                    <telerik:RadAjaxPanel ID="RadAjaxPanel5" runat="server">
                        <telerik:RadListBox ID="AvailablePasswordLists" runat="server" SelectionMode="Multiple" Width="250px" Height="250px" />
                    </telerik:RadAjaxPanel>
                </td><td valign="top">
                    <telerik:RadAjaxPanel ID="RadAjaxPanel2" runat="server">
                        <telerik:RadButton ID="GrantViewButton" runat="server" Text="&gt;" CausesValidation="false" />
                        <telerik:RadButton ID="RevokeViewButton" runat="server" Text="&lt;" CausesValidation="false" />
                        View: <telerik:RadListBox ID="ViewPasswordsAccessListBox" runat="server" SelectionMode="Multiple" Width="250px" Height="120px" />
                    </telerik:RadAjaxPanel>
                    <telerik:RadAjaxPanel ID="RadAjaxPanel3" runat="server">
                        <telerik:RadButton ID="GrantModifyButton" runat="server" Text="&gt;" CausesValidation="false" />
                        <telerik:RadButton ID="RevokeModifyButton" runat="server" Text="&lt;" CausesValidation="false" />
                        Modify: <telerik:RadListBox ID="ModifyPasswordsAccessListBox" runat="server" SelectionMode="Multiple" Width="250px" Height="120px" />
                    </telerik:RadAjaxPanel>
                    <telerik:RadAjaxPanel ID="RadAjaxPanel4" runat="server">
                        <telerik:RadButton ID="GrantListAdminButton" runat="server" Text="&gt;" CausesValidation="false" />
                        <telerik:RadButton ID="RevokeListAdminButton" runat="server" Text="&lt;" CausesValidation="false" />
                        Administrator: <telerik:RadListBox ID="ListAdminAccessListBox" runat="server" SelectionMode="Multiple" Width="250px" Height="120px" />
                    </telerik:RadAjaxPanel>
                </td></tr>
                </table>
                <asp:Image ID="Image5" runat="server" ImageUrl="~/images/comment.png" /> Access Notes:<br />
                <asp:TextBox ID="AccessNotes" runat="server" TextMode="MultiLine" Width="500px" Height="50px" />
            </telerik:RadPageView>
        </telerik:RadMultiPage>
        <asp:Label ID="StatusLabel" runat="server" />
        <div style="text-align: right;"><asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink">Save</asp:LinkButton></div>
        <div style="display: none;">
            <telerik:RadListBox ID="Hidden_ViewPasswordsAccessListBox" runat="server" />
            <telerik:RadListBox ID="Hidden_ModifyPasswordsAccessListBox" runat="server" />
            <telerik:RadListBox ID="Hidden_ListAdminAccessListBox" runat="server" />
        </div>
        </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
