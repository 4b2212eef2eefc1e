<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="viewpasswordpermissions.aspx.vb" Inherits="passwords_shared_viewpasswordpermissions" %>

<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <div class="title">Password Permissions - <%= HttpUtility.HtmlEncode(Session("Title")) %> (<%= HttpUtility.HtmlEncode(Session("PasswordList")) %>)</div>
    <div id="PopUpMessage" runat="server"></div>
    <div>
        <asp:LinkButton ID="ReturnPasswordsButton" runat="server" CssClass="stLink" CausesValidation="false">Return to Passwords</asp:LinkButton>&nbsp;|&nbsp;
        <asp:LinkButton ID="AddButton" runat="server" CssClass="stLink" CausesValidation="false">Add Permissions</asp:LinkButton>
    </div>
    <telerik:RadGrid ID="RadGrid1" runat="server" AutoGenerateColumns="false">
        <MasterTableView DataKeyNames="PasswordsACLID,UserID,SecurityGroupID" NoMasterRecordsText="No individual permissions have been granted to this password.">
            <Columns>
                <telerik:GridTemplateColumn UniqueName="Actions">
                    <ItemTemplate><asp:LinkButton ID="RemoveButton" runat="server" CommandName="Delete" CausesValidation="false" OnClientClick="return confirm('Remove this permission from the password?');">Remove</asp:LinkButton>&nbsp;|&nbsp;<a href='updateaccessnotes.aspx?PasswordsACLID=<%# Eval("PasswordsACLID") %>' onclick="window.open(this.href, '_blank', 'width=480,height=320'); return false;">Access Notes</a>&nbsp;|&nbsp;<a href='<%# HttpUtility.HtmlAttributeEncode(TimeBasedAccessUrl(Container.DataItem)) %>' onclick="window.open(this.href, '_blank', 'width=520,height=620'); return false;">Time Based Access</a></ItemTemplate>
                </telerik:GridTemplateColumn>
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
