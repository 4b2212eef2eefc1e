<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="expiring_default.aspx.vb" Inherits="passwords_expiring_default" %>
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
        <div class="title">Expiring Passwords</div>
        <asp:Label ID="PeriodLabel" runat="server" />
        <telerik:RadGrid ID="RadGrid1" AllowPaging="True" AllowSorting="True" Skin="Windows7" AutoGenerateColumns="False" PageSize="15" EnableLinqExpressions="False" runat="server">
            <MasterTableView DataKeyNames="PasswordID" NoMasterRecordsText="No passwords expire in this period.">
                <Columns>
                <telerik:GridTemplateColumn DataField="Title" UniqueName="Title" SortExpression="Title" HeaderText="Title">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("Title")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="UserName" UniqueName="UserName" SortExpression="UserName" HeaderText="User Name">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("UserName")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="Description" UniqueName="Description" SortExpression="Description" HeaderText="Description">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("Description")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="PasswordList" UniqueName="PasswordList" SortExpression="PasswordList" HeaderText="Password List">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("PasswordList")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridDateTimeColumn DataField="ExpiryDate" HeaderText="Expiry Date" SortExpression="ExpiryDate" UniqueName="ExpiryDate" DataFormatString="{0:d}" />
                </Columns>
            </MasterTableView>
        </telerik:RadGrid>
    </telerik:RadAjaxPanel>
</form>
</body>
</html>
