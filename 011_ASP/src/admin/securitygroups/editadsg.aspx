<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="editadsg.aspx.vb" Inherits="admin_securitygroups_editadsg" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head ID="Head1" runat="server">
    <link Href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" runat="server" />
    <title></title>
</head>
<body>
<form ID="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadToolTipManager ID="RadToolTipManager1" Skin="Windows7" runat="server" />
    <telerik:RadAjaxPanel ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel" runat="server">
        <div class="title">Edit Active Directory Security Group</div>
        <asp:Image ID="Image2" ImageUrl="~/images/securitygroupslocal.png" ImageAlign="TextTop" runat="server" />
        <telerik:RadTabStrip ID="RadTabStrip1" Orientation="HorizontalTop" Width="809px" SelectedIndex="0" MultiPageID="RadMultiPage1" Skin="Windows7" CausesValidation="False" runat="server">
            <Tabs>
                <telerik:RadTab Text="Security Group Details" />
                <telerik:RadTab Text="Authentication Options" />
                <telerik:RadTab Text="User Acceptance Policy" />
            </Tabs>
        </telerik:RadTabStrip>
        <telerik:RadMultiPage ID="RadMultiPage1" SelectedIndex="0" Width="805px" CssClass="multiPage" BorderStyle="Solid" BorderWidth="2px" runat="server">
            <telerik:RadPageView ID="SecurityGroupDetailsPage" runat="server">
                <asp:Label ID="Label5" Text="Security Group Name" runat="server" />
                <asp:Label ID="SecurityGroupName" Text="" runat="server" />
                <asp:Label ID="Label2" Text="Security Group Domain" runat="server" />
                <asp:Label ID="ADDomain" Text="" runat="server" />
                <asp:Label ID="Label1" Text="Description" runat="server" />
                <asp:TextBox ID="Description" Width="250px" MaxLength="255" runat="server" />
            </telerik:RadPageView>
            <telerik:RadPageView ID="AuthenticationPage" runat="server">
                <telerik:RadComboBox ID="SecondaryAuthentication" Skin="Windows7" CausesValidation="False" Width="300px" MaxHeight="300px" style="padding-top: 5px;" runat="server">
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
                <asp:RadioButtonList ID="UAPEnabled" RepeatDirection="Horizontal" runat="server">
                    <asp:ListItem Value="True" Text="Yes" />
                    <asp:ListItem Value="False" Text="No" />
                </asp:RadioButtonList>
                <asp:TextBox ID="UAPDescription" Width="300px" MaxLength="100" runat="server" />
                <telerik:RadEditor ID="RadEditor1" Skin="Windows7" Width="100%" Height="330px" ToolsFile="~/App_Data/RadEditorToolbarBasic.xml" ToolbarMode="Floating" StripFormattingOptions="MSWordRemoveAll" runat="server" />
            </telerik:RadPageView>
        </telerik:RadMultiPage>
        <asp:LinkButton ID="CancelButton" CssClass="stLink" CausesValidation="False" runat="server">Cancel</asp:LinkButton>
        <asp:LinkButton ID="SaveButton" CssClass="stLink" runat="server">Save</asp:LinkButton>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator1" ControlToValidate="UAPDescription" Display="None" ErrorMessage="Policy Description is a required field" runat="server" />
        <asp:ValidationSummary ID="ValidationSummary1" Height="67px" ShowMessageBox="True" ShowSummary="False" runat="server" />
    </telerik:RadAjaxPanel>
</form>

</body>
</html>
