<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="passworddocuments.aspx.vb" Inherits="passwords_documents_passworddocuments" %>

<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
    <script type="text/javascript">
        function OpenDocument(properties) {
            document.getElementById('<%= hiddenDocumentProperties.ClientID %>').value = properties;
            __doPostBack('<%= OpenDocumentButton.UniqueID %>', '');
        }
    </script>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/action_document.png" ImageAlign="AbsMiddle" />&nbsp;Password Documents - <%= HttpUtility.HtmlEncode(Session("Title")) %> (<%= HttpUtility.HtmlEncode(Session("PasswordList")) %>)</div>
    <div>
        <asp:LinkButton ID="ReturnPasswordsButton" runat="server" CssClass="stLink" CausesValidation="false">Return to Passwords</asp:LinkButton>&nbsp;|&nbsp;
        <asp:LinkButton ID="AddButton" runat="server" CssClass="stLink" CausesValidation="false">Add Document</asp:LinkButton>
    </div>
    <telerik:RadGrid ID="RadGrid1" runat="server" AutoGenerateColumns="false">
        <MasterTableView DataKeyNames="DocumentID">
            <Columns>
                <telerik:GridTemplateColumn UniqueName="Actions">
                    <ItemTemplate>
                        <telerik:RadMenu ID="RadMenu1" runat="server" OnItemClick="RadMenu1_ItemClick">
                            <Items>
                                <telerik:RadMenuItem Text="Delete" />
                            </Items>
                        </telerik:RadMenu>
                    </ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn UniqueName="DocumentName" HeaderText="Document Name">
                    <ItemTemplate><a href="#" onclick="OpenDocument('<%# Eval("DocumentID") %>'); return false;"><%# HttpUtility.HtmlEncode(CStr(Eval("DocumentName"))) %></a></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridBoundColumn UniqueName="DocumentDescription" DataField="DocumentDescription" HeaderText="Description" />
                <telerik:GridBoundColumn UniqueName="Modified" DataField="Modified" HeaderText="Modified" />
            </Columns>
        </MasterTableView>
    </telerik:RadGrid>
    <input type="hidden" id="hiddenDocumentProperties" runat="server" />
    <a id="OpenDocumentButton" runat="server" style="display: none;"></a>
    </form>
</body>
</html>
