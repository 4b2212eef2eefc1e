<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="default.aspx.vb" Inherits="admin_auditing_default" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head ID="Head1" runat="server">
    <meta http-equiv="X-UA-Compatible" Content="IE=EmulateIE8" runat="server" />
    <link Href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" runat="server" />
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server" />
</head>
<body>
<form ID="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadToolTipManager ID="RadToolTipManager1" Skin="Windows7" AutoTooltipify="True" OffsetY="15" AutoCloseDelay="20000" Position="BottomRight" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" EnableHistory="True" runat="server">
        <AjaxSettings>
            <telerik:AjaxSetting AjaxControlID="RadGrid1">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="RadGrid1" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="ExportButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="RadGrid1" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="ExportAllButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="RadGrid1" />
                </UpdatedControls>
            </telerik:AjaxSetting>
        </AjaxSettings>
    </telerik:RadAjaxManager>
    <telerik:RadAjaxPanel ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel" runat="server">
        <div class="title">Auditing</div>
        <asp:Image ID="Image2" ImageUrl="~/images/auditing.png" ImageAlign="TextTop" runat="server" />
        <asp:Image ID="Image1" ImageUrl="~/images/comment.png" ToolTip="You can filter the auditing records by using the options below, or the column filters in the grid." runat="server" />
        <asp:RadioButtonList ID="QueryType" RepeatDirection="Horizontal" AutoPostBack="True" runat="server">
            <asp:ListItem Value="Password Lists" Selected="True" Text="Password Lists" />
            <asp:ListItem Value="Security Administrator Activities" Text="Security Administrator Activities" />
        </asp:RadioButtonList>
        <telerik:RadComboBox ID="PasswordListComboBox" Skin="Windows7" Width="220px" AutoPostBack="False" MaxHeight="300px" CausesValidation="False" EmptyMessage="- Select Password List -" AllowCustomText="True" DataTextField="PasswordList" DataValueField="PasswordListID" runat="server">
            <Items>
                <telerik:RadComboBoxItem Text="- Select Password List -" Font-Italic="True" Value="" />
            </Items>
        </telerik:RadComboBox>
        <telerik:RadComboBox ID="ActivityTypeComboBox" Skin="Windows7" Width="235px" AutoPostBack="False" MaxHeight="300px" CausesValidation="False" EmptyMessage="- Select Activity Type -" AllowCustomText="True" runat="server">
            <Items>
                <telerik:RadComboBoxItem Text="- Select Activity Type -" Font-Italic="True" Value="" />
                <telerik:RadComboBoxItem Text="Access Granted" Value="Access Granted" />
                <telerik:RadComboBoxItem Text="Access Removed" Value="Access Removed" />
                <telerik:RadComboBoxItem Text="Access Updated" Value="Access Updated" />
                <telerik:RadComboBoxItem Text="Document Deleted" Value="Document Deleted" />
                <telerik:RadComboBoxItem Text="Document Updated" Value="Document Updated" />
                <telerik:RadComboBoxItem Text="Document Uploaded" Value="Document Uploaded" />
                <telerik:RadComboBoxItem Text="Document Viewed" Value="Document Viewed" />
                <telerik:RadComboBoxItem Text="Handshake Approval Requested" Value="Handshake Approval Requested" />
                <telerik:RadComboBoxItem Text="Password Added" Value="Password Added" />
                <telerik:RadComboBoxItem Text="Password Copied to Clipboard" Value="Password Copied to Clipboard" />
                <telerik:RadComboBoxItem Text="Password Deleted" Value="Password Deleted" />
                <telerik:RadComboBoxItem Text="Password History Exported" Value="Password History Exported" />
                <telerik:RadComboBoxItem Text="Password List Added" Value="Password List Added" />
                <telerik:RadComboBoxItem Text="Password List Authentication" Value="Password List Authentication" />
                <telerik:RadComboBoxItem Text="Password List Deleted" Value="Password List Deleted" />
                <telerik:RadComboBoxItem Text="Password List Updated" Value="Password List Updated" />
                <telerik:RadComboBoxItem Text="Password Restored" Value="Password Restored" />
                <telerik:RadComboBoxItem Text="Password Screen Opened" Value="Password Screen Opened" />
                <telerik:RadComboBoxItem Text="Password Updated" Value="Password Updated" />
                <telerik:RadComboBoxItem Text="Password Viewed" Value="Password Viewed" />
                <telerik:RadComboBoxItem Text="Passwords Exported" Value="Passwords Exported" />
                <telerik:RadComboBoxItem Text="UserName Copied to Clipboard" Value="UserName Copied to Clipboard" />
                <telerik:RadComboBoxItem Text="Windows Account Synchronization" Value="Windows Account Synchronization" />
            </Items>
        </telerik:RadComboBox>
        <telerik:RadDatePicker ID="BeginDatePicker" Width="110px" Skin="Windows7" runat="server">
        </telerik:RadDatePicker>
        <telerik:RadDatePicker ID="EndDatePicker" Width="110px" Skin="Windows7" runat="server">
        </telerik:RadDatePicker>
        <telerik:RadButton ID="SearchButton" Skin="Windows7" Text="Search" CausesValidation="False" runat="server" />
        <telerik:RadGrid ID="RadGrid1" AllowPaging="True" AllowSorting="True" ShowStatusBar="True" Skin="Windows7" AutoGenerateColumns="False" AllowColumnResize="True" PageSize="15" EnableLinqExpressions="False" AllowFilteringByColumn="True" runat="server">
            <MasterTableView DataKeyNames="AuditDate">
                <Columns>
                <telerik:GridDateTimeColumn DataField="AuditDate" HeaderText="Date" SortExpression="AuditDate" UniqueName="AuditDate" ItemStyle-Width="175px" HeaderStyle-Width="175px" FilterControlWidth="140px" AutoPostBackOnFilter="True" />
                <telerik:GridTemplateColumn DataField="FirstName" UniqueName="FirstName" SortExpression="FirstName" HeaderText="First Name" AutoPostBackOnFilter="True">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("FirstName")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="Surname" UniqueName="Surname" SortExpression="Surname" HeaderText="Surname" AutoPostBackOnFilter="True">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("Surname")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="IPAddress" UniqueName="IPAddress" SortExpression="IPAddress" HeaderText="IP Address" AutoPostBackOnFilter="True">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("IPAddress")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="Activity" UniqueName="Activity" SortExpression="Activity" HeaderText="Activity" AutoPostBackOnFilter="True">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("Activity")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="Description" UniqueName="Description" SortExpression="Description" HeaderText="Description" AutoPostBackOnFilter="True">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("Description")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                </Columns>
            </MasterTableView>
        </telerik:RadGrid>
        <asp:LinkButton ID="ExportButton" CssClass="stLink" CausesValidation="False" ToolTip="Export displayed audit details to a csv file" runat="server">Export</asp:LinkButton>
        <asp:LinkButton ID="ExportAllButton" CssClass="stLink" CausesValidation="False" ToolTip="Export all audit details to a csv file" runat="server">Export All</asp:LinkButton>
        <asp:LinkButton ID="HelpButton" CssClass="stLink" CausesValidation="False" ToolTip="Show help information" OnClientClick="top.openMyRadWindow('/help/admin/auditing/default.aspx', '850', '600'); return false;" runat="server">Help</asp:LinkButton>
        <div ID="PurgeAuditingDiv" style="display:inline;" runat="server">
            <telerik:RadComboBox ID="PurgeAuditing" Skin="Windows7" Width="180px" AutoPostBack="True" OnClientSelectedIndexChanging="purgeClicked" runat="server">
                <Items>
                    <telerik:RadComboBoxItem Text="Purge Audit Records..." Font-Italic="True" />
                    <telerik:RadComboBoxItem Text="" IsSeparator="True" />
                    <telerik:RadComboBoxItem Text="Purge Records > 3 months" Value="1" />
                    <telerik:RadComboBoxItem Text="Purge Records > 6 months" Value="2" />
                    <telerik:RadComboBoxItem Text="Purge Records > 1 year" Value="3" />
                    <telerik:RadComboBoxItem Text="Purge Records > 2 years" Value="4" />
                    <telerik:RadComboBoxItem Text="Purge Records > 3 years" Value="5" />
                    <telerik:RadComboBoxItem Text="Purge All Records" Value="0" />
                </Items>
            </telerik:RadComboBox>
        </div>
        <div ID="GridActions" style="display:inline;" runat="server">
            <telerik:RadComboBox ID="GridActionsComboBox" Skin="Windows7" Width="150px" AutoPostBack="True" OnClientSelectedIndexChanging="GridActionsIndexChanging" runat="server">
                <Items>
                    <telerik:RadComboBoxItem Text="Grid Layout Actions..." Font-Italic="True" />
                    <telerik:RadComboBoxItem Text="" IsSeparator="True" />
                    <telerik:RadComboBoxItem Text="Save Grid Layout" Value="Save" ImageUrl="/images/savegridlayout.png" />
                    <telerik:RadComboBoxItem Text="Reset to 10 Records" Value="10" ImageUrl="/images/records_10.png" />
                    <telerik:RadComboBoxItem Text="Reset to 15 Records" Value="15" ImageUrl="/images/records_15.png" />
                    <telerik:RadComboBoxItem Text="Reset to 20 Records" Value="20" ImageUrl="/images/records_20.png" />
                    <telerik:RadComboBoxItem Text="Reset to All Records" Value="0" ImageUrl="/images/records_25.png" />
                </Items>
            </telerik:RadComboBox>
        </div>
    </telerik:RadAjaxPanel>
    <div ID="PopUpMessage" class="popupmessage" runat="server" />
</form>

</body>
</html>
