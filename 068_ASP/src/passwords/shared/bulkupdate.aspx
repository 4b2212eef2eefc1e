<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="bulkupdate.aspx.vb" Inherits="passwords_shared_bulkupdate" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
</head>
<body>
<form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxPanel ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel" runat="server">
        <div class="title">Bulk Update Passwords</div>
        <p>Change the fields of any of the passwords below, then Save: each password changed is updated (and its history kept).</p>
        <telerik:RadGrid ID="RadGrid1" AllowPaging="False" AllowSorting="False" Skin="Windows7" AutoGenerateColumns="False" EnableLinqExpressions="False" runat="server">
            <MasterTableView DataKeyNames="PasswordID">
                <Columns>
                <telerik:GridTemplateColumn UniqueName="Title" HeaderText="Title">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("Title")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn UniqueName="UserName" HeaderText="User Name">
                    <ItemTemplate><asp:TextBox ID="UserName" runat="server" Text='<%# Eval("UserName") %>' Width="150px" MaxLength="255" /></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn UniqueName="Description" HeaderText="Description">
                    <ItemTemplate><asp:TextBox ID="Description" runat="server" Text='<%# Eval("Description") %>' Width="200px" MaxLength="1000" /></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn UniqueName="URL" HeaderText="URL">
                    <ItemTemplate><asp:TextBox ID="URL" runat="server" Text='<%# Eval("URL") %>' Width="200px" MaxLength="1000" /></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn UniqueName="Password" HeaderText="Password">
                    <ItemTemplate><asp:TextBox ID="Password" runat="server" TextMode="Password" value='<%# Eval("Password") %>' Width="150px" MaxLength="1000" />
                        <asp:RequiredFieldValidator ID="Password_RequiredFieldValidator" runat="server" ControlToValidate="Password" Display="None" Enabled='<%# PasswordRequired %>' ErrorMessage='<%# "Password is a required field (" & HttpUtility.HtmlEncode(Eval("Title")) & ")" %>' /></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn UniqueName="ExpiryDate" HeaderText="Expiry Date">
                    <ItemTemplate><telerik:RadDatePicker ID="ExpiryDate" runat="server" Width="120px" Skin="Windows7" DbSelectedDate='<%# Eval("ExpiryDate") %>' /></ItemTemplate>
                </telerik:GridTemplateColumn>
                </Columns>
            </MasterTableView>
        </telerik:RadGrid>
        <asp:Label ID="StatusLabel" runat="server" />
        <div style="margin-top: 3px; text-align: right;">
            <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink" CausesValidation="false">Return to Passwords</asp:LinkButton>&nbsp;|&nbsp;
            <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink">Save</asp:LinkButton>
        </div>
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="true" ShowSummary="true" />
    </telerik:RadAjaxPanel>
</form>
</body>
</html>
