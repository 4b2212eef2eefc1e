<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="addadsg.aspx.vb" Inherits="admin_securitygroups_addadsg" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head ID="Head1" runat="server">
    <link Href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" runat="server" />
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server" />
</head>
<body>
<form ID="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadToolTipManager ID="RadToolTipManager1" Skin="Windows7" AutoTooltipify="True" OffsetY="15" Position="BottomRight" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
        <AjaxSettings>
            <telerik:AjaxSetting AjaxControlID="SearchButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="MainPanel" LoadingPanelID="RadAjaxLoadingPanel1" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="ViewDetailsButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="ViewDetailsButton" UpdatePanelRenderMode="Inline" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="SaveButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="SaveButton" LoadingPanelID="RadAjaxLoadingPanel2" UpdatePanelRenderMode="Inline" />
                </UpdatedControls>
            </telerik:AjaxSetting>
        </AjaxSettings>
    </telerik:RadAjaxManager>
    <telerik:RadAjaxPanel ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel" runat="server">
        <div class="title">Add Active Directory Security Group</div>
        <asp:Image ID="Image2" ImageUrl="~/images/securitygroups.png" ImageAlign="TextTop" runat="server" />
        <telerik:RadTabStrip ID="RadTabStrip1" Orientation="HorizontalTop" Width="809px" SelectedIndex="0" MultiPageID="RadMultiPage1" Skin="Windows7" CausesValidation="False" runat="server">
            <Tabs>
                <telerik:RadTab Text="Security Group Details" />
                <telerik:RadTab Text="Authentication Options" />
                <telerik:RadTab Text="User Acceptance Policy" />
            </Tabs>
        </telerik:RadTabStrip>
        <telerik:RadMultiPage ID="RadMultiPage1" SelectedIndex="0" Width="805px" CssClass="multiPage" BorderStyle="Solid" BorderWidth="2px" runat="server">
            <telerik:RadPageView ID="SecurityGroupDetailsPage" runat="server">
                <asp:Label ID="SecurityGroupLabel" Text="Security Group Name" runat="server" />
                <asp:TextBox ID="SecurityGroupName" Width="240px" MaxLength="255" onkeydown="if (event.keyCode == 13) { document.getElementById('SearchButton').click(); return false; }" runat="server" />
                <asp:ImageButton ID="SearchButton" ImageUrl="/images/search.gif" ImageAlign="AbsMiddle" OnClientClick="return searchButtonClicked();" CausesValidation="False" runat="server" />
                <telerik:RadComboBox ID="ADDomainComboBox" Skin="Windows7" Width="268px" runat="server" />
                <asp:Label ID="Label1" Text="Description" runat="server" />
                <asp:TextBox ID="Description" Width="262px" MaxLength="255" runat="server" />
                <telerik:RadAjaxLoadingPanel ID="RadAjaxLoadingPanel1" IsSticky="True" runat="server">
                    <asp:Image ID="loadingImage1" ImageUrl="~/images/loading.gif" runat="server" />
                </telerik:RadAjaxLoadingPanel>
                <asp:ImageButton ID="ViewDetailsButton" ImageUrl="~/images/viewmembership.png" ImageAlign="TextTop" AlternateText="Click to view membership of the selected Security Group" Width="16px" Height="16px" OnClientClick="return viewSecurityGroupMembership();" CausesValidation="False" runat="server" />
                <telerik:RadAjaxPanel ID="RadAjaxPanel1" Width="610px" runat="server">
                    <telerik:RadListBox ID="SecurityGroupListBox" Height="300px" Width="610px" Skin="Windows7" SelectionMode="Single" Sort="Ascending" AutoPostBack="True" OnClientSelectedIndexChanged="doSomething" runat="server" />
                </telerik:RadAjaxPanel>
                <asp:Label ID="StatusLabel" Text="Status: " runat="server" />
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
                    <asp:ListItem Value="False" Selected="True" Text="No" />
                </asp:RadioButtonList>
                <asp:TextBox ID="UAPDescription" Width="300px" MaxLength="100" Text="Insert description here" runat="server" />
                <telerik:RadEditor ID="RadEditor1" Skin="Windows7" Width="100%" Height="330px" ToolsFile="~/App_Data/RadEditorToolbarBasic.xml" ToolbarMode="Floating" StripFormattingOptions="MSWordRemoveAll" runat="server" />
            </telerik:RadPageView>
        </telerik:RadMultiPage>
        <asp:LinkButton ID="CancelButton" CssClass="stLink" CausesValidation="False" runat="server">Cancel</asp:LinkButton>
        <asp:LinkButton ID="SaveAddButton" CssClass="stLink" runat="server">Save &amp; Add Another</asp:LinkButton>
        <asp:LinkButton ID="SaveButton" CssClass="stLink" runat="server">Save</asp:LinkButton>
        <telerik:RadAjaxLoadingPanel ID="RadAjaxLoadingPanel2" runat="server">
            <asp:Image ID="loadingImage2" ImageUrl="~/images/loading.gif" CssClass="loadingImage" style="margin-top: 2px;" runat="server" />
        </telerik:RadAjaxLoadingPanel>
    </telerik:RadAjaxPanel>
    <asp:RequiredFieldValidator ID="RequiredFieldValidator1" ControlToValidate="SecurityGroupName" Display="None" ErrorMessage="Security Group Name is a required field" runat="server" />
    <asp:RequiredFieldValidator ID="RequiredFieldValidator2" ControlToValidate="UAPDescription" Display="None" ErrorMessage="Policy Description is a required field" runat="server" />
    <asp:ValidationSummary ID="ValidationSummary1" Height="67px" ShowMessageBox="True" ShowSummary="False" runat="server" />
</form>

</body>
</html>
