<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="viewpasswordlistpermissions.aspx.vb" Inherits="passwords_shared_viewpasswordlistpermissions" %>

<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <div class="title">Password List Permissions - <%= HttpUtility.HtmlEncode(Session("PasswordList")) %></div>
    <div id="PopUpMessage" runat="server"></div>
    <div>
        <asp:LinkButton ID="ReturnPasswordsButton" runat="server" CssClass="stLink" CausesValidation="false">Return to Passwords</asp:LinkButton>&nbsp;|&nbsp;
        <asp:LinkButton ID="AddButton" runat="server" CssClass="stLink" CausesValidation="false">Add Permissions</asp:LinkButton>
    </div>
    <telerik:RadGrid ID="RadGrid1" runat="server" AutoGenerateColumns="false">
        <MasterTableView DataKeyNames="PasswordListACLID,MemberType,UserID,SecurityGroupID,SecurityGroupName,Permissions" NoMasterRecordsText="No permissions have been granted to this Password List.">
            <Columns>
                <telerik:GridTemplateColumn UniqueName="Actions">
                    <ItemTemplate><asp:LinkButton ID="RemoveButton" runat="server" CommandName="Delete" CausesValidation="false" OnClientClick="return confirm('Remove this permission from the Password List?');">Remove</asp:LinkButton>&nbsp;|&nbsp;<a href='updateaccessnotes.aspx?PasswordListACLID=<%# Eval("PasswordListACLID") %>' onclick="window.open(this.href, '_blank', 'width=480,height=320'); return false;">Access Notes</a></ItemTemplate>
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
