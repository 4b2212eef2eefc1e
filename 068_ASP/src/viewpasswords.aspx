<%@ Page Title="" Language="VB" MasterPageFile="~/MasterPage.master" AutoEventWireup="false" Inherits="passwords_Shared_viewpasswords" CodeBehind="viewpasswords.aspx.vb" %>

<%@ MasterType VirtualPath="~/MasterPage.master" %>

<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolder1" runat="Server">
    
                

                    <telerik:RadAjaxPanel ID="ActionsToolbarPanel" runat="server" RenderMode="Inline">
                        <div id="ActionsToolbar" runat="server" style="margin-top: 8px;">
                            <div id="ModifyActions" runat="server"></div>
                            <asp:LinkButton ID="DocumentsButton" runat="server" />&nbsp;|&nbsp;
                            <asp:LinkButton ID="PermalinkButton" runat="server" />&nbsp;|&nbsp;
                            <div id="GridActions" runat="server" style="display:inline;">
                                <telerik:RadComboBox ID="GridActionsComboBox" runat="server" Skin="Windows7" AutoPostBack="true" OnClientSelectedIndexChanging="GridActionsComboBoxIndexChanging" EnableScreenBoundaryDetection="true">
                                <Items>
                                <telerik:RadComboBoxItem runat="server" Text="Grid Layout Actions..." Font-Italic="true" />
                                <telerik:RadComboBoxItem runat="server" Text="" IsSeparator="true" />
                                <telerik:RadComboBoxItem runat="server" Text="Save Grid Layout" Value="Save" ImageUrl="/images/savegridlayout.png" />                               
                                <telerik:RadComboBoxItem runat="server" Text="Reset to 10 Records"  Value="10" ImageUrl="/images/records_10.png" />                               
                                <telerik:RadComboBoxItem runat="server" Text="Reset to 15 Records"  Value="15" ImageUrl="/images/records_15.png" />                               
                                <telerik:RadComboBoxItem runat="server" Text="Reset to 20 Records"  Value="20" ImageUrl="/images/records_20.png" />                               
                                <telerik:RadComboBoxItem runat="server" Text="Reset to All Records"  Value="0" ImageUrl="/images/records_25.png" />
                                </Items>
                                </telerik:RadComboBox>
                            </div>
                            &nbsp;
                            <div id="ListAdminActions" runat="server" style="display: inline;">  
                                <telerik:RadComboBox ID="ListAdminActionsComboBox" runat="server" Skin="Windows7" Width="220px" AutoPostBack="true" OnClientSelectedIndexChanging="ListAdminActionsComboBoxIndexChanging" EnableScreenBoundaryDetection="true">
                                <Items>
                                <telerik:RadComboBoxItem runat="server" Text="List Administrator Actions..." Font-Italic="true" />
                                <telerik:RadComboBoxItem runat="server" Text="Password List Actions" IsSeparator="true" Height="5" />
                                <telerik:RadComboBoxItem runat="server" Text="View Password List Permissions"  Value="Permissions" ImageUrl="/images/action_permissions.png" />
                                <telerik:RadComboBoxItem runat="server" Text="View Recycle Bin"  Value="RecycleBin" ImageUrl="/images/action_recyclebin.png" />
                                <telerik:RadComboBoxItem runat="server" Text="Bulk Update Passwords"  Value="BulkUpdate" ImageUrl="/images/action_bulkupdate.png" />
                                <telerik:RadComboBoxItem runat="server" Text="Edit Password List Details" Value="Edit" ImageUrl="/images/action_edit.png" />                                
                                <telerik:RadComboBoxItem runat="server" Text="Save Password List as Template" Value="Template" ImageUrl="/images/passwordlisttemplates.png" />                               
                                <telerik:RadComboBoxItem runat="server" Text="Delete Password List" Value="Delete" ImageUrl="/images/action_delete.png" />      
                                <telerik:RadComboBoxItem runat="server" Text="Export Reports" IsSeparator="true" Height="5" />
                                <telerik:RadComboBoxItem runat="server" Text="Standard Permissions Report"  Value="ExportPermissions" ImageUrl="/images/action_export.png" />    
                                <telerik:RadComboBoxItem runat="server" Text="Enumerated Permissions Report"  Value="EnumeratedPermissions" ImageUrl="/images/action_export.png" />
                                <telerik:RadComboBoxItem runat="server" Text="Password Strength Report"  Value="ExportPasswordStrength" ImageUrl="/images/action_export.png" />                                
                                <telerik:RadComboBoxItem runat="server" Text="All Passwords Report"  Value="Export" ImageUrl="/images/action_export.png" />
                                <telerik:RadComboBoxItem runat="server" Text="All Password History Report"  Value="ExportHistory" ImageUrl="/images/action_export.png" />
                                <telerik:RadComboBoxItem runat="server" Text="AD Synchronization Report"  Value="SyncReport" ImageUrl="/images/action_export.png" />                                
                                </Items>                                
                                </telerik:RadComboBox>                                
                            </div>
                        </div>
                       </telerik:RadAjaxPanel>



<asp:LinkButton CausesValidation="false" CssClass="stLink" style="font-size: 11px; font-family: Verdana, Geneva, Arial, Helvetica, sans-serif;" ID="ClearFilterButton" runat="server" Visible="false">Clear Filter</asp:LinkButton>  &nbsp;

   
        
    
    <br /><br />


    
    <telerik:RadGrid ID="RadGrid2" runat="server" skin="Windows7" AllowSorting="True" AllowPaging="True" AutoGenerateColumns="False" PageSize="10" EnableLinqExpressions="false" ShowStatusBar="True" >
        <MasterTableView DataKeyNames="AuditDate" ClientDataKeyNames="AuditDate" AllowFilteringByColumn="false">
            <PagerStyle Mode="NextPrev" />
            <Columns>
            <telerik:GridDateTimeColumn DataField="AuditDate" HeaderText="Date" UniqueName="AuditDate" SortExpression="AuditDate" DataType="System.DateTime">
                <ItemStyle Width="150px" />
                <HeaderStyle Width="150px" />
            </telerik:GridDateTimeColumn>
            
            <telerik:GridTemplateColumn DataField="Description" UniqueName="Description" SortExpression="Description" HeaderText="Description" DataType="System.String">
            <ItemTemplate>
                                                <%#HttpUtility.HtmlEncode(CStr(Eval("Description")))%>
                                                <%#IIf(DataBinder.Eval(Container.DataItem, "PasswordID").ToString() Is System.DBNull.Value Or DataBinder.Eval(Container.DataItem, "PasswordID").ToString() = "", "&nbsp;", "<a href='javascript: viewPassword(" & Eval("PasswordID") & ", " & HttpUtility.HtmlAttributeEncode(HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID"), True)) & ")');>View Password</a>&nbsp;|&nbsp;<a href='javascript: viewHistory(" & Eval("PasswordID") & ", " & HttpUtility.HtmlAttributeEncode(HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID"), True)) & ")');>View History</a>")%>
                                            </ItemTemplate>
            <ItemStyle />
            </telerik:GridTemplateColumn>
            </Columns>
        </MasterTableView>
        <GroupingSettings CaseSensitive="false" />

        <ClientSettings AllowColumnsReorder="True" 
            ReorderColumnsOnClient="false" 
            ColumnsReorderMethod="Reorder"
            EnableRowHoverStyle="true">
            <selecting allowrowselect="False" />
            <Resizing AllowResizeToFit="true" AllowColumnResize="true" AllowRowResize="false" ResizeGridOnColumnResize="false" ClipCellContentOnResize="false" EnableRealTimeResize="false" />
        </ClientSettings>

    </telerik:RadGrid>
       
  
   
      
    
</asp:Content>
