<%@ Page language="vb" autoeventwireup="false" enablesessionstate="true" Async="true" inherits="passwords_Shared_viewpasswords" CodeBehind="viewpasswords.aspx.vb" MasterPageFile="~/masterpages/Secret.master" EnableEventValidation="false" EnableViewState="true" ResponseEncoding="iso-8859-1" %>

<%@ MasterType virtualpath="~/masterpages/Secret.master" %>
<asp:content id="Content1" contentplaceholderid="SecretPageNavigation" runat="Server">

	    <asp:LinkButton id="DocumentsButton" cssclass="stLink" runat="server" causesvalidation="False"><img src="/images/16x16_document.png" border="0" />Documents</asp:LinkButton>&nbsp;|&nbsp;
                            <asp:LinkButton id="PermalinkButton" cssclass="stLink" runat="server" causesvalidation="False" OnClientClick="openPasswordListPermalink(); return false;">Permalink</asp:LinkButton>&nbsp;|&nbsp;
                            <div id="GridActions" runat="server" style="display:inline;">
                                <telerik:RadComboBox ID="GridActionsComboBox" runat="server" Skin="Metro" Width="160px" OnClientSelectedIndexChanging="GridActionsIndexChanging" AutoPostBack="true">
		<Items>
                                <telerik:RadComboBoxItem runat="server" Text="Grid Layout Actions..." Font-Italic="true" />
                                <telerik:RadComboBoxItem runat="server" Text="Save Grid Layout" Value="Save" ImageUrl="/images/black-save-16.png" />
                                <telerik:RadComboBoxItem runat="server" Text="Reset to 10 Records" Value="10" ImageUrl="/images/black-1bar-16.png" />
                                <telerik:RadComboBoxItem runat="server" Text="Reset to 15 Records" Value="15" ImageUrl="/images/black-2bars-16.png" />
                                <telerik:RadComboBoxItem runat="server" Text="Reset to 20 Records" Value="20" ImageUrl="/images/black-3bars-16.png" />
                                <telerik:RadComboBoxItem runat="server" Text="Reset to All Records" Value="0" ImageUrl="/images/black-4bars-16.png" />
		</Items>
                                </telerik:RadComboBox>
                            </div>
                            &nbsp;
                            <telerik:RadComboBox runat="server" ID="ListAdminActionsComboBox" Skin="Metro" Width="245px" AutoPostBack="true" EnableScreenBoundaryDetection="true" OnClientSelectedIndexChanging="ListAdminActionsComboBoxIndexChanging">
	<Items>
                                <telerik:RadComboBoxItem runat="server" Text="List Administrator Actions..." Font-Italic="true" />
                                <telerik:RadComboBoxItem runat="server" Text="Password List Actions" IsSeparator="true" />
                                <telerik:RadComboBoxItem runat="server" Text="View Password List Permissions" Value="Permissions" ImageUrl="/images/black-user-accounts-16.png" />
                                <telerik:RadComboBoxItem runat="server" Text="View Recycle Bin" Value="RecycleBin" ImageUrl="/images/black-recycle-bin-16.png" />
                                <telerik:RadComboBoxItem runat="server" Text="Bulk Update Passwords" Value="BulkUpdate" ImageUrl="/images/black-bulk-update-16.png" />
                                <telerik:RadComboBoxItem runat="server" Text="Edit Password List Details" Value="Edit" ImageUrl="/images/black-password-lists-16.png" />
                                <telerik:RadComboBoxItem runat="server" Text="Save Password List as Template" Value="Template" ImageUrl="/images/black-password-list-templates-16.png" />
                                <telerik:RadComboBoxItem runat="server" Text="Toggle Visibility of Web API IDs" Value="WebAPI" ImageUrl="/images/black-web-api-16.png" />
                                <telerik:RadComboBoxItem runat="server" Text="Delete Password List" Value="Delete" ImageUrl="/images/black-delete-16.png" />
                                <telerik:RadComboBoxItem runat="server" Text="Reports" IsSeparator="true" />
                                <telerik:RadComboBoxItem runat="server" Text="Standard Permissions Report" Value="ExportPermissions" ImageUrl="/images/black-report-16.png" />
                                <telerik:RadComboBoxItem runat="server" Text="Enumerated Permissions Report" Value="EnumeratedPermissions" ImageUrl="/images/black-report-16.png" />
                                <telerik:RadComboBoxItem runat="server" Text="Password Strength Report" Value="ExportPasswordStrength" ImageUrl="/images/black-report-16.png" />
                                <telerik:RadComboBoxItem runat="server" Text="All Passwords Report" Value="Export" ImageUrl="/images/black-report-16.png" />
                                <telerik:RadComboBoxItem runat="server" Text="All Password History Report" Value="ExportHistory" ImageUrl="/images/black-report-16.png" />
                                <telerik:RadComboBoxItem runat="server" Text="AD Synchronization Report" Value="SyncReport" ImageUrl="/images/black-report-16.png" />
	</Items>
</telerik:RadComboBox>
                            
</asp:content>
