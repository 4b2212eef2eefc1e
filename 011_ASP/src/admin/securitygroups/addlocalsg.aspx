<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="addlocalsg.aspx.vb" Inherits="admin_securitygroups_addlocalsg" %>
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
    <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" Skin="Windows7" />
    <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/securitygroupslocal.png" ImageAlign="TextTop" /> Add Local Security Group</div>
        <telerik:RadTabStrip ID="RadTabStrip1" runat="server" Orientation="HorizontalTop" Width="809px" SelectedIndex="0" MultiPageID="RadMultiPage1" Skin="Windows7" CausesValidation="False">
            <Tabs>
                <telerik:RadTab Text="Security Group Details" />
                <telerik:RadTab Text="Authentication Options" />
                <telerik:RadTab Text="User Acceptance Policy" />
            </Tabs>
        </telerik:RadTabStrip>
        <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0" Width="805px" CssClass="multiPage">
            <telerik:RadPageView ID="SecurityGroupDetailsPage" runat="server">
                <table>
                    <tr><td><asp:Label ID="Label5" runat="server" Text="Security Group Name" /></td><td><asp:TextBox ID="SecurityGroupName" runat="server" Width="250px" MaxLength="255" /></td></tr>
                    <tr><td><asp:Label ID="Label1" runat="server" Text="Description" /></td><td><asp:TextBox ID="Description" runat="server" Width="250px" MaxLength="255" /></td></tr>
                </table>
            </telerik:RadPageView>
            <telerik:RadPageView ID="AuthenticationPage" runat="server">
                <telerik:RadComboBox ID="SecondaryAuthentication" runat="server" Skin="Windows7" CausesValidation="False" Width="300px">
                    <Items>
                        <telerik:RadComboBoxItem Text="Use the System Wide Authentication Settings" Value="-1" />
                        <telerik:RadComboBoxItem IsSeparator="True" />
                        <telerik:RadComboBoxItem Text="Only Use the default Passthrough AD Authentication" Value="0" />
                        <telerik:RadComboBoxItem Text="Use Manual AD Authentication only after logout" Value="1" />
                        <telerik:RadComboBoxItem Text="Use Manual AD Authentication always" Value="2" />
                        <telerik:RadComboBoxItem Text="Use ScramblePad Authentication" Value="3" />
                    </Items>
                </telerik:RadComboBox>
            </telerik:RadPageView>
            <telerik:RadPageView ID="UAPPage" runat="server">
                <asp:RadioButtonList ID="UAPEnabled" runat="server" RepeatDirection="Horizontal">
                    <asp:ListItem Value="True" Text="Yes" />
                    <asp:ListItem Value="False" Text="No" Selected="True" />
                </asp:RadioButtonList>
                <asp:TextBox ID="UAPDescription" runat="server" Width="300px" MaxLength="100" Text="Insert description here" />
                <telerik:RadEditor ID="RadEditor1" runat="server" Skin="Windows7" Width="100%" Height="330px" ToolsFile="~/App_Data/RadEditorToolbarBasic.xml" />
            </telerik:RadPageView>
        </telerik:RadMultiPage>
        <div style="margin-top: 8px;">
            <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink" CausesValidation="False">Cancel</asp:LinkButton> |
            <asp:LinkButton ID="SaveAddButton" runat="server" CssClass="stLink">Save &amp; Add Another</asp:LinkButton> |
            <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink">Save</asp:LinkButton>
        </div>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="SecurityGroupName" Display="None" ErrorMessage="Security Group Name is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator2" runat="server" ControlToValidate="UAPDescription" Display="None" ErrorMessage="Policy Description is a required field" />
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="True" ShowSummary="False" />
    </telerik:RadAjaxPanel>
</form>
</body>
</html>
