<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="addmember.aspx.vb" Inherits="admin_securitygroups_addmember" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock2" runat="server"></telerik:RadCodeBlock>
</head>
<body>
<form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" Skin="Windows7" AutoTooltipify="true" OffsetY="15" Position="BottomRight" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/securitygroups.png" ImageAlign="TextTop" /> Add Members to Security Group</div>
        <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server"></telerik:RadCodeBlock>
        <table>
            <tr>
                <td>
                    <asp:Label ID="Label9" runat="server" Text="Search :" />
                    <asp:TextBox ID="SearchTextBox" runat="server" Width="218px" MaxLength="50" />
                    <asp:ImageButton ID="SearchButton" runat="server" ImageUrl="/images/search.gif" />
                    <telerik:RadAjaxPanel ID="RadAjaxPanel1" runat="server" Width="220px">
                        <telerik:RadListBox ID="SearchResultsListBox" runat="server" Height="415px" Width="220px" Skin="Windows7" SelectionMode="Multiple" Sort="Ascending" />
                    </telerik:RadAjaxPanel>
                </td>
                <td>
                    <asp:Button ID="AddUserButton" runat="server" Text=">>" ToolTip="Add the user to the Security Group" /><br />
                    <asp:Button ID="RemoveUserButton" runat="server" Text="<<" ToolTip="Remove the user from the Security Group" />
                </td>
                <td>
                    <telerik:RadAjaxPanel ID="RadAjaxPanel2" runat="server" Width="220px">
                        <telerik:RadListBox ID="NewMembersListBox" runat="server" Height="415px" Width="220px" Skin="Windows7" SelectionMode="Multiple" Sort="Ascending" />
                    </telerik:RadAjaxPanel>
                </td>
            </tr>
        </table>
        <asp:Label ID="StatusLabel" runat="server" Text="Status: " />
        <div style="margin-top: 8px;">
            <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink" CausesValidation="False">Cancel</asp:LinkButton> |
            <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink">Save</asp:LinkButton>
        </div>
        <telerik:RadAjaxLoadingPanel ID="RadAjaxLoadingPanel1" runat="server" Width="220px" Height="300px"><asp:Image ID="loadingImage1" runat="server" ImageUrl="~/images/loading.gif" CssClass="loadingImage" /></telerik:RadAjaxLoadingPanel>
        <telerik:RadAjaxLoadingPanel ID="RadAjaxLoadingPanel2" runat="server" Width="220px" Height="300px"><asp:Image ID="loadingImage2" runat="server" ImageUrl="~/images/loading.gif" CssClass="loadingImage" /></telerik:RadAjaxLoadingPanel>
    </telerik:RadAjaxPanel>
</form>
</body>
</html>
