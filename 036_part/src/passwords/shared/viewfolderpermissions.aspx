<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="viewfolderpermissions.aspx.vb" Inherits="passwords_shared_viewfolderpermissions" %>

<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <div class="title">Folder Permissions - <%= HttpUtility.HtmlEncode(Session("PasswordList")) %></div>
    <div><asp:LinkButton ID="ReturnButton" runat="server" CssClass="stLink" CausesValidation="false">Return to Password Folder</asp:LinkButton></div>
    <telerik:RadGrid ID="RadGrid1" runat="server" AutoGenerateColumns="false">
        <MasterTableView>
            <Columns>
                <telerik:GridBoundColumn UniqueName="UserID" DataField="UserID" HeaderText="User" />
                <telerik:GridBoundColumn UniqueName="SecurityGroupName" DataField="SecurityGroupName" HeaderText="Security Group" />
                <telerik:GridBoundColumn UniqueName="Permissions" DataField="Permissions" HeaderText="Permissions" />
                <telerik:GridBoundColumn UniqueName="AccessExpiresAt" DataField="AccessExpiresAt" HeaderText="Access Expires" />
                <telerik:GridBoundColumn UniqueName="AccessNotes" DataField="AccessNotes" HeaderText="Access Notes" />
            </Columns>
        </MasterTableView>
    </telerik:RadGrid>
    </form>
</body>
</html>
