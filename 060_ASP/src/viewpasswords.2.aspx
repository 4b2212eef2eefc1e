<%@ Page Language="VB" masterPageFile="~/MainMaster.master" AutoEventWireup="false" CodeBehind="viewpasswords.aspx.vb" Inherits="passwords_Shared_viewpasswords" %>

<asp:Content ID="Content1" ContentPlaceHolderID="MainContent" runat="Server">
    <telerik:RadAjaxManager runat="server" ID="RadAjaxManager1">
        <AjaxSettings>
            <telerik:AjaxSetting AjaxControlID="ListAdminActionsComboBox2">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="GridHeaderInformation" />
                    <telerik:AjaxUpdatedControl ControlID="APIInformation" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="GridActionsComboBox">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="RadGrid1" />
                    <telerik:AjaxUpdatedControl ControlID="PasswordsRecords" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="GridActionsComboBox2">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="RadGrid1" />
                    <telerik:AjaxUpdatedControl ControlID="PasswordsRecords" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="GridActionsComboBox3">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="RecentActivityPanel" />
                    <telerik:AjaxUpdatedControl ControlID="RecentActivityRecords" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="multiple">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="MainPanel" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="SearchButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="SearchButton" UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="EraseButton" UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="RadGrid1" UpdatePanelRenderMode="Inline" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="RadComboBox1">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="RadComboBox1" UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="EraseButton" UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="RadGrid1" UpdatePanelRenderMode="Inline" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="EraseButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="RadComboBox1" UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="EraseButton" UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="RadGrid1" UpdatePanelRenderMode="Inline" />
                </UpdatedControls>
            </telerik:AjaxSetting>
        </AjaxSettings>
    </telerik:RadAjaxManager>


        <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
        <div id="paddingContainer" class="paddingContainer">
            <table border="0">
                <tr>
                    <td style="width: 99%; vertical-align: top;">
                        <telerik:RadComboBox ID="RadComboBox1" runat="server" Width="360px" Skin="Metro" Font-Size="33" Filter="Contains" AutoPostBack="true" ShowDropDownOnTextboxClick="False" OpenDropDownOnLoad="False" ShowToggleImage="False" ShowWhileLoading="False" TabIndex="0">
                        </telerik:RadComboBox>
                        <asp:ImageButton ID="SearchButton" runat="server" BorderStyle="None" BorderWidth="0px" Style="position: absolute; top: 23px; left: 362px;" ImageUrl="~/images/search.gif" ToolTip="Click to search for one or more Passwords" /> 
                        <asp:ImageButton ID="GeneratePasswordButton" runat="server" BorderStyle="None" BorderWidth="0px" ImageUrl="~/images/generatepassword_embedded.png" Style="margin-top: 3px; position: absolute; margin-left: -40px !important;" ToolTip="Click to generate a Random Password" /> 
                        <asp:ImageButton ID="EraseButton" runat="server" BorderStyle="None" BorderWidth="0px" ToolTip="Click to clear the search textbox" ImageUrl="~/images/black-scissors-16.png" Style="margin-top: 4px; position: absolute; margin-left: -60px !important;" /> 
                        <div style="position: absolute; left: 385px; padding-left: 5px; top: 20px !important;">
                          <asp:ImageButton ID="ScreenOptionsButton" runat="server" ImageUrl="~/images/screenoptions.png" OnClientClick="showHideScreenOptions(); return false;" onmouseover="screenOptionsMouseOver(); return true;" onmouseout="screenOptionsMouseOut(); return true;" />
                            </div>
                            <telerik:RadButton ID="ReturnButton" runat="server" CausesValidation="False" Text="Return to Password Lists" OnClientClicked="returnAdminPasswordsPage" Skin="Metro" Style="margin-left: 10px; margin-top: 14px;">
                            </telerik:RadButton>


</asp:Content>
