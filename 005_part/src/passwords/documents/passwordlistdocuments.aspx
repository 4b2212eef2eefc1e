<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="passwordlistdocuments.aspx.vb" Inherits="passwords_documents_passwordlistdocuments" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script type="text/javascript">
        function OpenDocument(properties) {
            document.getElementById('<%= hiddenDocumentProperties.ClientID %>').value = properties;
            __doPostBack('<%= OpenDocumentButton.UniqueID %>', '');
        }
        function AddDocument() {
            window.open('/passwords/documents/adddocument.aspx?PasswordListDocument=True&PasswordListID=<%= HttpUtility.UrlEncode(Request.QueryString("PasswordListID")) %>', '_blank', 'width=600,height=400');
        }
    </script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <telerik:RadCodeBlock ID="RadCodeBlock2" runat="server" />
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/action_document.png" ImageAlign="AbsMiddle" />&nbsp;Password List Documents</div>
        <div id="PopUpMessage" runat="server"></div>
        <div id="ActionsToolbar" runat="server">
            <div id="ModifyActions" runat="server">
                <asp:LinkButton ID="ReturnPasswordsButton" runat="server" CssClass="stLink" CausesValidation="false">Return to Passwords</asp:LinkButton>&nbsp;|&nbsp;
                <asp:LinkButton ID="AddButton" runat="server" CssClass="stLink" CausesValidation="false" OnClientClick="AddDocument(); return false;">Add Document</asp:LinkButton>
            </div>
            <div id="GridActions" runat="server">
                <telerik:RadComboBox ID="GridActionsComboBox" runat="server" AutoPostBack="true" CausesValidation="false" Width="200px">
                    <Items>
                        <telerik:RadComboBoxItem Text="Grid Layout Actions..." Value="Grid Layout Actions..." Selected="true" />
                        <telerik:RadComboBoxItem Text="Show 10 rows" Value="10" />
                        <telerik:RadComboBoxItem Text="Show 25 rows" Value="25" />
                        <telerik:RadComboBoxItem Text="Show 50 rows" Value="50" />
                        <telerik:RadComboBoxItem Text="Show all rows" Value="0" />
                        <telerik:RadComboBoxItem Text="Save Grid Layout" Value="Save" />
                    </Items>
                </telerik:RadComboBox>
            </div>
        </div>
        <telerik:RadFilter ID="RadFilter1" runat="server" FilterContainerID="RadGrid1" Visible="false" />
        <telerik:RadGrid ID="RadGrid1" runat="server" AllowPaging="true" AllowSorting="true" AllowFilteringByColumn="true" AutoGenerateColumns="false" PageSize="10">
            <MasterTableView DataKeyNames="DocumentID">
                <Columns>
                    <telerik:GridTemplateColumn UniqueName="Actions" AllowFiltering="false">
                        <ItemTemplate>
                            <telerik:RadMenu ID="RadMenu1" runat="server" OnItemClick="RadMenu1_ItemClick">
                                <Items>
                                    <telerik:RadMenuItem Text="Delete" />
                                </Items>
                            </telerik:RadMenu>
                        </ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridTemplateColumn UniqueName="DocumentName" DataField="DocumentName" SortExpression="DocumentName" HeaderText="Document Name">
                        <ItemTemplate><a href="#" onclick="OpenDocument('<%# Eval("DocumentID") %>¿<%# HttpUtility.JavaScriptStringEncode(CStr(Eval("DocumentName"))) %>'); return false;"><%# HttpUtility.HtmlEncode(CStr(Eval("DocumentName"))) %></a></ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridBoundColumn UniqueName="DocumentDescription" DataField="DocumentDescription" HeaderText="Description" />
                    <telerik:GridBoundColumn UniqueName="Modified" DataField="Modified" HeaderText="Modified" DataType="System.DateTime" />
                </Columns>
            </MasterTableView>
        </telerik:RadGrid>
        </telerik:RadAjaxPanel>
    </div>
    <input type="hidden" id="hiddenDocumentProperties" runat="server" />
    <a id="OpenDocumentButton" runat="server" style="display: none;"></a>
    </form>
</body>
</html>
