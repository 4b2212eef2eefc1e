<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="auditing_default.aspx.vb" Inherits="passwords_auditing_default" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head ID="Head1" runat="server">
    <link Href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" runat="server" />
    <title></title>
</head>
<body>
<form ID="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxPanel ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel" runat="server">
        <div class="title">Auditing</div>
        <telerik:RadComboBox ID="PasswordListComboBox" Skin="Windows7" Width="220px" AutoPostBack="False" MaxHeight="300px" CausesValidation="False" runat="server">
            <Items>
                <telerik:RadComboBoxItem Text="- Select Password List -" Font-Italic="True" Value="" />
            </Items>
        </telerik:RadComboBox>
        <telerik:RadComboBox ID="ActivityTypeComboBox" Skin="Windows7" Width="235px" AutoPostBack="False" MaxHeight="300px" CausesValidation="False" runat="server">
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
        Begin Date <telerik:RadDatePicker ID="BeginDatePicker" Width="110px" Skin="Windows7" runat="server" />
        End Date <telerik:RadDatePicker ID="EndDatePicker" Width="110px" Skin="Windows7" runat="server" />
        <telerik:RadButton ID="SearchButton" Skin="Windows7" Text="Search" CausesValidation="False" runat="server" />
        <telerik:RadGrid ID="RadGrid1" AllowPaging="True" AllowSorting="True" Skin="Windows7" AutoGenerateColumns="False" PageSize="15" EnableLinqExpressions="False" runat="server">
            <MasterTableView DataKeyNames="AuditID">
                <Columns>
                <telerik:GridDateTimeColumn DataField="AuditDate" HeaderText="Date" SortExpression="AuditDate" UniqueName="AuditDate" ItemStyle-Width="175px" HeaderStyle-Width="175px" />
                <telerik:GridTemplateColumn DataField="FirstName" UniqueName="FirstName" SortExpression="FirstName" HeaderText="First Name">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("FirstName")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="Surname" UniqueName="Surname" SortExpression="Surname" HeaderText="Surname">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("Surname")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="Activity" UniqueName="Activity" SortExpression="Activity" HeaderText="Activity">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("Activity")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="Description" UniqueName="Description" SortExpression="Description" HeaderText="Description">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("Description")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                </Columns>
            </MasterTableView>
        </telerik:RadGrid>
    </telerik:RadAjaxPanel>
</form>
</body>
</html>
