<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="viewpasswords.aspx.vb" Inherits="passwords_Shared_viewpasswords" %>
<head runat="server" id="Head1">
    <!-- Setting Compatibility Mode for IE 9 to ensure the Search Button position doesn't move if Compatibility View is selected -->
    <!-- <meta runat="server" http-equiv="X-UA-Compatible" Content="IE=EmulateIE8" /> -->

    <link runat="server" Href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" /><link runat="server" Href="~/App_Themes/Menu.Action.css" rel="stylesheet" type="text/css" /><title runat="server"></title>
<style type="text/css">
    
   #searchSubmit1{  
       margin-top: 2px;
       position: absolute;
	   margin-left: -21px !important;
	   
   } 
   .multiple, .multiple2 { float: left; width: 14px; height: 14px; border: 1px solid #999; cursor: pointer; }

</style>
<telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">
<script type="text/javascript">
function Close_Window(refresh) {
    if (refresh && window.opener) { window.opener.location.reload(); }
    window.close();
}
function OpenAddEditPasswordWindow(url) { window.open(url, '_blank', 'width=800,height=650'); }
var PasswordListID = <%= HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID"), True) %>;
function hiddenValues(id) { return document.getElementById(id).getAttribute('hiddenValues').split('¿'); }
function viewPassword(passwordID, listID) { OpenAddEditPasswordWindow('viewpassword.aspx?PasswordID=' + passwordID + '&PasswordListID=' + listID); }
function viewHistory(passwordID, listID) { OpenAddEditPasswordWindow('viewhistory.aspx?PasswordID=' + passwordID + '&PasswordListID=' + listID); }
// Row menu items that RadMenu1_ItemClick has no branch for open their page; the others post back.
// Item value: PasswordID¿Title¿PasswordList¿PasswordListID¿Favorite¿LinkID¿Permissions¿Username¿Description
function onGridMenuClicked(sender, args) {
    var text = args.get_item().get_text(), v = args.get_item().get_value().split('¿');
    if (text.indexOf('View & Compare History of Changes') == 0) viewHistory(v[0], v[3]);
    else if (text == 'View Linked Passwords') OpenAddEditPasswordWindow('linkedpasswords.aspx?LinkID=' + encodeURIComponent(v[5]) + '&Title=' + encodeURIComponent(v[1]));
    else if (text == 'Copy or Email Password Permalink') OpenAddEditPasswordWindow('emailpasswordlink.aspx?PasswordID=' + v[0] + '&Title=' + encodeURIComponent(v[1]) + '&PasswordList=' + encodeURIComponent(v[2]));
    else return;
    args.set_cancel(true);
}
// Reports: the chosen report's hidden export button posts back.
function ListAdminActionsComboBoxIndexChanging(sender, args) {
    var button = { Export: 'ExportButton', ExportHistory: 'ExportHistoryButton', ExportPermissions: 'ExportPermissionsButton', EnumeratedPermissions: 'EnumeratedPermissionsButton', ExportPasswordStrength: 'ExportPasswordStrengthButton', SyncReport: 'ExportSyncReportButton' }[args.get_item().get_value()];
    if (button) { args.set_cancel(true); document.getElementById(button).click(); }
}
function viewIndividualPermissions(id) { location.href = 'viewpasswordpermissions.aspx?PasswordListID=' + PasswordListID + '&PasswordID=' + hiddenValues(id)[0]; }
function viewPasswordDocuments(id) {
    var v = hiddenValues(id);
    location.href = '/passwords/documents/passworddocuments.aspx?PasswordListID=' + PasswordListID + '&PasswordID=' + v[0] + '&Permission=' + v[3];
}
// Lists that ask a reason: the password opens on its own page, which asks for the reason first.
function ProvideAccessReason(id, action) { var v = hiddenValues(id); viewPassword(action == 'Copy' ? v[3] : v[0], PasswordListID); }
// A masked password is read by GetValueButton's postback, which then calls showHidePassword; a shown one is masked again.
function initiateShowHidePassword(id, text) {
    var v = hiddenValues(id);
    if (text != v[3]) { document.getElementById(id).innerHTML = v[3]; return; }
    document.getElementById('ObjectID').value = id;
    document.getElementById('PasswordID').value = v[0];
    document.getElementById('hiddenPasswordField').value = v.join('¿');
    __doPostBack('GetValueButton', '');
}
// The viewing is audited by AddPasswordViewedEvent: a postback into a hidden frame, as the page's ajax request did.
function showHidePassword() {
    document.getElementById(document.getElementById('ObjectID').value).textContent = document.getElementById('TheValue').value;
    var frame = document.createElement('iframe');
    frame.name = 'PasswordViewed'; frame.style.display = 'none'; document.body.appendChild(frame);
    theForm.target = frame.name; __doPostBack('PasswordViewedLink', ''); theForm.target = ''; theForm.__EVENTTARGET.value = '';
}
function selectAllItems() {
    var boxes = document.getElementById('PasswordListsListBox').getElementsByTagName('input');
    for (var i = 0; i < boxes.length; i++) boxes[i].checked = true;
}
// Copy buttons: the id is the value as cs_lib.XOREncryption("9119", value) writes it (four hex digits a character, each XOR
// the key's character). The copy is audited by AddAuditEvent (AddAuditLink's postback) with the button's commandargument.
document.addEventListener('click', function (e) {
    var div = e.target, value = '';
    if (div.className != 'multiple') return;
    for (var i = 0; i < div.id.length; i += 4) value += String.fromCharCode(parseInt(div.id.substr(i, 4), 16) ^ '9119'.charCodeAt(i / 4 % 4));
    navigator.clipboard.writeText(value).then(function () {
        document.getElementById('hiddenPasswordField').value = div.getAttribute('commandargument');
        __doPostBack('AddAuditLink', '');
    });
});
function OpenGuideWindow() { window.open('viewguide.aspx?PasswordListID=' + PasswordListID, '_blank', 'width=715,height=500'); }
function MM_openBrWindow(url) { window.open(url); }
function showHideScreenOptions() { var o = document.getElementById('ScreenOptions').style; o.display = o.display == 'none' ? '' : 'none'; }
</script>
</telerik:RadCodeBlock></head><form runat="server" id="form1" Name="form1">    
    <asp:Timer runat="server" ID="Timer1" Interval="10000" Enabled="False" OnTick="Timer1_Tick" />
    <telerik:RadScriptManager runat="server" ID="RadScriptManager1" />
    <telerik:RadToolTipManager runat="server" ID="RadToolTipManager1" Skin="Windows7" AutoTooltipify="True" OffsetY="15" AutoCloseDelay="20000" Position="BottomRight" />
    <telerik:RadFilter runat="server" ID="RadFilter1" FilterContainerID="RadGrid1" Visible="False" />
    <!-- onRequestStart Client Event is required to cancel the ajax request when the Export option is selected -->
    <telerik:RadAjaxManager runat="server" ID="RadAjaxManager1" ClientEvents-OnRequestStart="onRequestStart"><AjaxSettings><telerik:AjaxSetting AjaxControlID="RadAjaxManager1"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid1" UpdatePanelRenderMode="Inline" /><telerik:AjaxUpdatedControl ControlID="RecentActivityPanel" UpdatePanelRenderMode="Inline" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="RadGrid1"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid1" /><telerik:AjaxUpdatedControl ControlID="RadGrid2" UpdatePanelRenderMode="Inline" /><telerik:AjaxUpdatedControl ControlID="ClearFilterButton" UpdatePanelRenderMode="Inline" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="PasswordColumnsListBox"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="PasswordColumnsListBox" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="RadGrid2"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid2" UpdatePanelRenderMode="Inline" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="RecentActivityPanel"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid2" UpdatePanelRenderMode="Inline" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="ClearFilterButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="ClearFilterButton" UpdatePanelRenderMode="Inline" /><telerik:AjaxUpdatedControl ControlID="RadGrid2" UpdatePanelRenderMode="Inline" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="PasswordsPanel"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid1" UpdatePanelRenderMode="Inline" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="GeneratePasswordButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadComboBox1" /><telerik:AjaxUpdatedControl ControlID="EraseButton" UpdatePanelRenderMode="Inline" /><telerik:AjaxUpdatedControl ControlID="GeneratePasswordButton" UpdatePanelRenderMode="Inline" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="Timer1"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid2" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="AddAuditLink"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid1" /><telerik:AjaxUpdatedControl ControlID="RadGrid2" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="MaskedPasswordButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid2" /><telerik:AjaxUpdatedControl ControlID="RecentActivityPanel" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="GetValueButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="TheValue" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="PasswordViewedLink"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid2" /><telerik:AjaxUpdatedControl ControlID="PasswordViewedLink" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="ExportButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid1" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="ExportHistoryButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid1" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="OneTimeAccessButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid1" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="ExportPermissionsButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid1" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="ExportPasswordStrengthButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid1" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="ListAdminActionsComboBox"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="ListAdminActionsComboBox" UpdatePanelRenderMode="Inline" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="ListAdminActionsComboBox2"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="ListAdminActionsComboBox2" UpdatePanelRenderMode="Inline" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="GridActionsComboBox"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid1" /><telerik:AjaxUpdatedControl ControlID="PasswordsRecords" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="GridActionsComboBox2"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid1" /><telerik:AjaxUpdatedControl ControlID="PasswordsRecords" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="GridActionsComboBox3"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RecentActivityPanel" /><telerik:AjaxUpdatedControl ControlID="RecentActivityRecords" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="multiple"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="MainPanel" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="SearchButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="SearchButton" UpdatePanelRenderMode="Inline" /><telerik:AjaxUpdatedControl ControlID="EraseButton" UpdatePanelRenderMode="Inline" /><telerik:AjaxUpdatedControl ControlID="RadGrid1" UpdatePanelRenderMode="Inline" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="RadComboBox1"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadComboBox1" UpdatePanelRenderMode="Inline" /><telerik:AjaxUpdatedControl ControlID="EraseButton" UpdatePanelRenderMode="Inline" /><telerik:AjaxUpdatedControl ControlID="RadGrid1" UpdatePanelRenderMode="Inline" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="EraseButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadComboBox1" UpdatePanelRenderMode="Inline" /><telerik:AjaxUpdatedControl ControlID="EraseButton" UpdatePanelRenderMode="Inline" /><telerik:AjaxUpdatedControl ControlID="RadGrid1" UpdatePanelRenderMode="Inline" /></UpdatedControls></telerik:AjaxSetting></AjaxSettings></telerik:RadAjaxManager>
        <div runat="server" id="outerPageContainer" class="outerPageContainer" style="width: 100%; height: 100%;">
        <telerik:RadAjaxPanel runat="server" ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel" style="overflow: hidden auto;"><telerik:RadComboBox runat="server" ID="RadComboBox1" Width="360px" Filter="Contains" Skin="Windows7" AutoPostBack="True" ShowDropDownOnTextboxClick="False" OpenDropDownOnLoad="False" ShowToggleImage="False" ShowWhileLoading="False" TabIndex="0" />
                        <asp:ImageButton runat="server" ID="SearchButton" BorderStyle="None" BorderWidth="0px" ImageUrl="~/images/search.gif" ToolTip="Click to search for one or more Passwords" CssClass="searchButton" /> 
                        <asp:ImageButton runat="server" ID="GeneratePasswordButton" BorderStyle="None" BorderWidth="0px" ImageUrl="~/images/generatepassword_embedded.png" ToolTip="Click to generate a Random Password" style="margin-top: 2px; position: absolute; margin-left: -40px !important;" /> 
                        <asp:ImageButton runat="server" ID="EraseButton" BorderStyle="None" BorderWidth="0px" ImageUrl="~/images/clear.png" ToolTip="Click to clear the search textbox" style="margin-top: 3px; position: absolute; margin-left: -60px !important;" /> 
                        <div style="position: absolute; left: 385px; padding-left: 5px; top: 20px !important;">
                          <asp:ImageButton runat="server" ID="ScreenOptionsButton" ImageUrl="~/images/screenoptions.png" ToolTip="Click to show screen options" OnClientClick="showHideScreenOptions(); return false;" onmouseover="screenOptionsMouseOver(); return true;" onmouseout="screenOptionsMouseOut(); return true;" />
                          <asp:ImageButton runat="server" ID="ImageButton1" ImageUrl="~/images/helpbutton.png" ToolTip="Click to show help for this screen" OnClientClick="top.openMyRadWindow('/help/passwords/shared/viewpasswords.aspx', '850', '550'); return false;" style="padding-left: 3px;" />
                            <telerik:RadCodeBlock runat="server" ID="RadCodeBlock4"></telerik:RadCodeBlock><div id="ScreenOptions" style="display: none;"><telerik:RadTabStrip runat="server" ID="RadTabStrip1" Orientation="HorizontalTop" SelectedIndex="0" MultiPageID="RadMultiPage1" Skin="Windows7" Width="680px"><Tabs><telerik:RadTab Text="Password Columns" /><telerik:RadTab Text="Passwords Grid" /><telerik:RadTab Text="Recent Activity Grid" /><telerik:RadTab Text="Pager Style" /><telerik:RadTab Text="Chart Settings" /></Tabs></telerik:RadTabStrip>
                        
                                    <telerik:RadMultiPage runat="server" ID="RadMultiPage1" SelectedIndex="0" Width="676px" Height="250px" CssClass="multiPage" BorderStyle="Solid" BorderWidth="2px" BorderColor="#DFE9F5">

                                            <!-- Beginning of Password Columns Tab -->

                                                <telerik:RadPageView runat="server" ID="PasswordsColumnPage"><asp:LinkButton runat="server" ID="LinkButton1" CssClass="stLink" CausesValidation="False" OnClientClick="selectAllItems(); return false;">Select All</asp:LinkButton><telerik:RadListBox runat="server" ID="PasswordColumnsListBox" CheckBoxes="True" Width="250px" Height="210px" Skin="Windows7" BorderStyle="None" BorderWidth="0px"><Items><telerik:RadListBoxItem Text="Title" Value="Title" Enabled="False" Checked="True" /><telerik:RadListBoxItem Text="User Name" Value="UserName" /><telerik:RadListBoxItem Text="Description" Value="Description" /><telerik:RadListBoxItem Text="Generic Field 1" Value="GenericField1" /><telerik:RadListBoxItem Text="Generic Field 2" Value="GenericField2" /><telerik:RadListBoxItem Text="Generic Field 3" Value="GenericField3" /><telerik:RadListBoxItem Text="Account Type" Value="AccountType" /><telerik:RadListBoxItem Text="URL" Value="URL" /><telerik:RadListBoxItem Text="Password" Value="Password" /><telerik:RadListBoxItem Text="Password Strength" Value="PasswordStrength" /><telerik:RadListBoxItem Text="Expiry Date" Value="ExpiryDate" /></Items></telerik:RadListBox><telerik:RadListBox runat="server" ID="PasswordListsListBox" CheckBoxes="True" Width="290px" Height="210px" Skin="Windows7" BorderStyle="None" BorderWidth="0px" CausesValidation="False" AutoPostBack="False" /></telerik:RadPageView>

                                            <!-- End of Password Columns Tab -->
                        
                                            <!-- Beginning of Passwords Grid Tab -->
                                                <telerik:RadPageView runat="server" ID="PasswordSettingsPage"><asp:CheckBox runat="server" ID="CB1_ShowFilters" Text="Filters" /><asp:CheckBox runat="server" ID="CB1_Header" Text="Header" /> <asp:CheckBox runat="server" ID="CB1_Footer" Text="Footer" /><br /><br />
				                                        Number of records per page:<br />
				                                        <asp:TextBox runat="server" ID="PasswordsRecords" Width="165px" MaxLength="100" /></telerik:RadPageView>

                                            <!-- End of Passwords GridTab -->
                        
                                            <!-- Beginning of Recent Activity Grid Tab -->
                                                <telerik:RadPageView runat="server" ID="RecentActivityPage"><asp:CheckBox runat="server" ID="CB2_ShowGrid" Text="Visible" /> <asp:CheckBox runat="server" ID="CB2_Header" Text="Header" /> <asp:CheckBox runat="server" ID="CB2_Footer" Text="Footer" /><br /><br />
				                                        Number of records per page:<br />
				                                        <asp:TextBox runat="server" ID="RecentActivityRecords" Width="165px" MaxLength="100" /></telerik:RadPageView>

                                            <!-- End of Recent Activity Grid Tab -->
                        
                                            <!-- Beginning of Pager Style Tab -->
                                            <telerik:RadPageView runat="server" ID="PagerStylePage"><asp:RadioButtonList runat="server" ID="PagerStyleRadioButton"><asp:ListItem Value="NextPrev" Text="" /><asp:ListItem Value="Slider" Text="" /></asp:RadioButtonList>
                                                        
                                                        <div style="position: relative; margin-left: 30px; margin-top: -45px;">
                                                        <asp:Image runat="server" ID="Image1" ImageUrl="~/images/nav_nextprev.png" ImageAlign="Middle" />
                                                        <br />
                                                        <asp:Image runat="server" ID="Image2" ImageUrl="~/images/nav_slider.png" ImageAlign="Bottom" style="padding-top: 3px;" />
                                                        </div>
                                            </telerik:RadPageView>

                                        <!-- End of Pager Style Tab -->

                                            <!-- Beginning of Chart Settings Tab -->
                                                <telerik:RadPageView runat="server" ID="ChartSettingsPage"><asp:CheckBox runat="server" ID="CB3_ShowCharts" Text="Visible" /><br /><br />
				                                        Chart size:&nbsp;&nbsp;Width <asp:TextBox runat="server" ID="ChartWidth" Width="40px" MaxLength="100" Text="300" /> Height <asp:TextBox runat="server" ID="ChartHeight" Width="40px" MaxLength="100" Text="400" />
				                            
                                                </telerik:RadPageView>

                                            <!-- End of Chart Settings Tab -->
                        
                                    </telerik:RadMultiPage><asp:LinkButton runat="server" ID="CancelSaveOptionsButton" CssClass="stLink" CausesValidation="True" OnClientClick="showHideScreenOptions(); return true;">Cancel</asp:LinkButton>&nbsp;|&nbsp;
		                        <asp:LinkButton runat="server" ID="SaveOptionsButton" CssClass="stLink" CausesValidation="True" OnClientClick="showHideScreenOptions(); return true;">Save</asp:LinkButton>
                            </div>
                        </div>
                        <br />
                        <br />
                        
                        <telerik:RadCodeBlock runat="server" ID="RadCodeBlock3"></telerik:RadCodeBlock>

                        <!-- Beginning of Passwords Grid -->

                        <telerik:RadCodeBlock runat="server" ID="RadCodeBlock2">
                         <table cellpadding="0" cellspacing="0" style="width: 100%;">
                         <tr>
                            <td>
                                <h3 class="passwordList" style="padding-bottom: 2px;"><asp:Image runat="server" ID="PasswordListImage" ImageAlign="TextTop" style="margin-bottom: 2px;" />&nbsp;&nbsp;<%= HttpUtility.HtmlEncode(CStr(Session("PasswordList"))) %>&nbsp;</h3>
                            </td>
                            <td style="padding-top: 9px; text-align: right;">
                                <asp:Image runat="server" ID="PermissionsImage" ImageUrl="~/images/useraccount_12x12.png" ImageAlign="AbsMiddle" CausesValidation="false" style="margin-top: -2px; padding-right: 1px;" />
                                <asp:Label runat="server" ID="PermissionsLabel" style="padding-right: 10px; color: #ff3333;">Admin Access</asp:Label>
                                <asp:Image runat="server" ID="SyncReadyImage" ImageUrl="~/images/enabled.png" ImageAlign="AbsMiddle" CausesValidation="false" style="margin-top: -4px; padding-right: 1px;" />
                                <asp:Label runat="server" ID="SyncReadyLabel" style="padding-right: 10px;">Account Synchronization Ready</asp:Label>
                                <asp:Image runat="server" ID="ViewGuideImage" ImageUrl="~/images/viewguide.png" ImageAlign="AbsMiddle" onclick="OpenGuideWindow();" style="cursor: pointer;" />
                                <asp:LinkButton runat="server" ID="ViewGuideButton" CssClass="stLink" CausesValidation="False" OnClientClick="OpenGuideWindow(); return false;">View Guide</asp:LinkButton>&nbsp;&nbsp;
                                <asp:ImageButton runat="server" ID="PasswordStrengthImage" ImageUrl="~/images/passwordstrength.png" ImageAlign="AbsMiddle" CausesValidation="False" OnClientClick="top.openMyRadWindow('/help/passwordstrength.aspx?PasswordStrengthPolicyID=', 700, 610); return false;" />
                                <asp:LinkButton runat="server" ID="PasswordStrengthButton" CssClass="stLink" CausesValidation="False" OnClientClick="top.openMyRadWindow('/help/passwordstrength.aspx?PasswordStrengthPolicyID=', 700, 610); return false;">Password Strength Policy</asp:LinkButton>
                            </td>
                         </tr>
                         </table>
                        
                        
                        </telerik:RadCodeBlock>

                        <telerik:RadAjaxPanel runat="server" ID="ActionsToolbarPanel2" RenderMode="Inline">
                        <div runat="server" id="ActionsToolbar2" style="margin-bottom: 4px;">
                            <div runat="server" id="ModifyActions2" style="display:inline;">
                                <asp:LinkButton runat="server" ID="AddButton2" CssClass="stLink" CausesValidation="False">Add</asp:LinkButton>&nbsp;|&nbsp;
                                <asp:LinkButton runat="server" ID="ImportButton2" CssClass="stLink" CausesValidation="False">Import</asp:LinkButton>&nbsp;|&nbsp;
                            </div>
                            <asp:LinkButton runat="server" ID="DocumentsButton2" CssClass="stLink" CausesValidation="False">Documents</asp:LinkButton>&nbsp;|&nbsp;
                            <asp:LinkButton runat="server" ID="PermalinkButton2" CssClass="stLink" CausesValidation="False" OnClientClick="openPasswordListPermalink(); return false;">Permalink</asp:LinkButton>&nbsp;|&nbsp;
                            <div runat="server" id="GridActions2" style="display:inline;">
                                <telerik:RadComboBox runat="server" ID="GridActionsComboBox2" Skin="Windows7" Width="150px" OnClientSelectedIndexChanging="GridActionsIndexChanging" AutoPostBack="True"><Items><telerik:RadComboBoxItem Text="Grid Layout Actions..." Font-Italic="True" /><telerik:RadComboBoxItem Text="" IsSeparator="True" /><telerik:RadComboBoxItem Text="Save Grid Layout" Value="Save" ImageUrl="/images/savegridlayout.png" /><telerik:RadComboBoxItem Text="Reset to 10 Records" Value="10" ImageUrl="/images/records_10.png" /><telerik:RadComboBoxItem Text="Reset to 15 Records" Value="15" ImageUrl="/images/records_15.png" /><telerik:RadComboBoxItem Text="Reset to 20 Records" Value="20" ImageUrl="/images/records_20.png" /><telerik:RadComboBoxItem Text="Reset to All Records" Value="0" ImageUrl="/images/records_25.png" /></Items></telerik:RadComboBox>
                            </div>
                            &nbsp;
                            <div runat="server" id="ListAdminActions2" style="display:inline;">                                
                                <telerik:RadComboBox runat="server" ID="ListAdminActionsComboBox2" Skin="Windows7" Width="220px" AutoPostBack="True" OnClientSelectedIndexChanging="ListAdminActionsComboBoxIndexChanging"><Items><telerik:RadComboBoxItem Text="List Administrator Actions..." Font-Italic="True" /><telerik:RadComboBoxItem Text="Password List Actions" IsSeparator="True" Height="5px" /><telerik:RadComboBoxItem Text="View Password List Permissions" Value="Permissions" ImageUrl="/images/action_permissions.png" /><telerik:RadComboBoxItem Text="View Recycle Bin" Value="RecycleBin" ImageUrl="/images/action_recyclebin.png" /><telerik:RadComboBoxItem Text="Bulk Update Passwords" Value="BulkUpdate" ImageUrl="/images/action_bulkupdate.png" /><telerik:RadComboBoxItem Text="Edit Password List Details" Value="Edit" ImageUrl="/images/action_edit.png" /><telerik:RadComboBoxItem Text="Save Password List as Template" Value="Template" ImageUrl="/images/passwordlisttemplates.png" /><telerik:RadComboBoxItem Text="Delete Password List" Value="Delete" ImageUrl="/images/action_delete.png" /><telerik:RadComboBoxItem Text="Export Reports" IsSeparator="True" Height="5px" /><telerik:RadComboBoxItem Text="Standard Permissions Report" Value="ExportPermissions" ImageUrl="/images/action_export.png" /><telerik:RadComboBoxItem Text="Enumerated Permissions Report" Value="EnumeratedPermissions" ImageUrl="/images/action_export.png" /><telerik:RadComboBoxItem Text="Password Strength Report" Value="ExportPasswordStrength" ImageUrl="/images/action_export.png" /><telerik:RadComboBoxItem Text="All Passwords Report" Value="Export" ImageUrl="/images/action_export.png" /><telerik:RadComboBoxItem Text="All Password History Report" Value="ExportHistory" ImageUrl="/images/action_export.png" /><telerik:RadComboBoxItem Text="AD Synchronization Report" Value="SyncReport" ImageUrl="/images/action_export.png" /></Items></telerik:RadComboBox>                                
                            </div>
                        </div>
                        </telerik:RadAjaxPanel>
                        <telerik:RadAjaxPanel runat="server" ID="PasswordsPanel">
                        <telerik:RadGrid runat="server" ID="RadGrid1" AllowPaging="True" AllowSorting="True" Skin="Windows7" AutoGenerateColumns="False" AllowColumnResize="True" ShowStatusBar="True" EnableLinqExpressions="False" GroupingSettings-CaseSensitive="False" ClientSettings-AllowColumnsReorder="True" ClientSettings-ReorderColumnsOnClient="False" ClientSettings-ColumnsReorderMethod="Reorder" ClientSettings-EnableRowHoverStyle="True" ClientSettings-Selecting-AllowRowSelect="False" ClientSettings-Resizing-AllowResizeToFit="True" ClientSettings-Resizing-AllowColumnResize="True" ClientSettings-Resizing-AllowRowResize="False" ClientSettings-Resizing-ResizeGridOnColumnResize="False" ClientSettings-Resizing-ClipCellContentOnResize="False" ClientSettings-Resizing-EnableRealTimeResize="False" ClientSettings-ClientEvents-OnMasterTableViewCreated="init" FilterMenu-Skin="Windows7" FilterMenu-EnableTheming="True"><MasterTableView DataKeyNames="PasswordID,Title,Permissions,History,IndividualPermissions,DocumentCount,FavoritePassword,LinkID,Description,Username" ClientDataKeyNames="PasswordID,Title,Permissions,History,IndividualPermissions,DocumentCount,FavoritePassword,LinkID,Description,Username" PagerStyle-Mode="NextPrev"><Columns><telerik:GridTemplateColumn DataField="PasswordID" UniqueName="PasswordID" SortExpression="PasswordID" HeaderText="PasswordID" DataType="System.Int32" Visible="False"><ItemTemplate>
                                            <%# Eval("PasswordID") %></ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn UniqueName="ActionsColumn" HeaderText="Actions" AllowFiltering="False" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Left" HeaderStyle-Width="60px" ItemStyle-Width="60px"><ItemTemplate>
                                                         
                                            <telerik:RadMenu runat="server" ID="RadMenu1" EnableEmbeddedSkins="False" Skin="Action" OnClientItemClicking="onGridMenuClicked" BorderColor="Transparent" BackColor="Transparent" ForeColor="Transparent" ClickToOpen="True" ExpandAnimation-Duration="1" CollapseAnimation-Duration="1" style="padding-left: 15px;" OnItemClick="RadMenu1_ItemClick"><Items><telerik:RadMenuItem GroupSettings-OffsetY="2" GroupSettings-OffsetX="1" PostBack="False" Style="height: 18px; margin-top: -2px; cursor: pointer;" ImageUrl="~/images/action2.png" HoveredImageUrl="~/images/action2_hover.png" ExpandedImageUrl="~/images/action2_expanded.png" Value="RootMenu"><Items><telerik:RadMenuItem Text="View & Compare History of Changes" ImageUrl="~/images/clock.png" style="cursor: pointer;" /><telerik:RadMenuItem Text="Toggle Favorite Status" ImageUrl="~/images/star2.png" style="cursor: pointer;" /><telerik:RadMenuItem Text="View Individual Password Permissions" ImageUrl="~/images/user.png" style="cursor: pointer;" /><telerik:RadMenuItem Text="Copy or Move to Different Password List" ImageUrl="~/images/action_copymove.png" style="cursor: pointer;" /><telerik:RadMenuItem Text="View Linked Passwords" ImageUrl="~/images/link2.png" Visible="False" style="cursor: pointer;" /><telerik:RadMenuItem Text="Unlink Password" ImageUrl="~/images/unlink.png" Visible="False" style="cursor: pointer;" /><telerik:RadMenuItem Text="Copy or Email Password Permalink" ImageUrl="~/images/web_link.png" style="cursor: pointer;" /><telerik:RadMenuItem Text="Filter Recent Activity on this Record" ImageUrl="~/images/filter.png" style="cursor: pointer;" /><telerik:RadMenuItem Text="Expire Password Now" ImageUrl="~/images/expire.png" style="cursor: pointer;" /><telerik:RadMenuItem Text="View Documents" ImageUrl="~/images/action_document.png" style="cursor: pointer;" /><telerik:RadMenuItem Text="Delete" ImageUrl="~/images/delete.gif" style="cursor: pointer;" /></Items></telerik:RadMenuItem></Items></telerik:RadMenu>

                                        </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn DataField="Title" UniqueName="Title" SortExpression="Title" HeaderText="Title" DataType="System.String" AutoPostBackOnFilter="True"><ItemTemplate>
                                        <asp:LinkButton runat="server" ID="LinkButton1" CommandName="EditPassword" CommandArgument='<%# Convert.ToString(String.Format("{0}¿{1}", Eval("PasswordID"), Eval("Permissions")),System.Globalization.CultureInfo.CurrentCulture) %>'><%# Global.System.Web.HttpUtility.HtmlEncode(CStr(Eval("Title"))) %></asp:LinkButton>
                                        
                                        <asp:Image runat="server" ID="NotesImage" BorderWidth="0px" Style="vertical-align: middle;" ImageUrl='<%# Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "Notes").ToString Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "Notes").ToString = "", "~/images/spacer.gif", "~/images/comment.png"),System.Globalization.CultureInfo.CurrentCulture) %>' Visible='<%# IIf(CType((DataBinder.Eval(Container.DataItem, "Notes").ToString Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "Notes").ToString = "") Or Session("Notes_Visible") = "False",Boolean),"false","true") %>' />
                                        <telerik:RadToolTip runat="server" ID="RadToolTip1" CssClass="NotesRadToolTip" TargetControlID="NotesImage" RelativeTo="Element" ManualClose="True" Position="BottomCenter" Skin="Windows7" Sticky="True"><%# Convert.ToString(System.Web.HttpUtility.HtmlEncode(Eval("Notes").ToString),System.Globalization.CultureInfo.CurrentCulture) %></telerik:RadToolTip>
                                            
                                        <asp:Image runat="server" ID="Favorite" BorderWidth="0px" Style="vertical-align: middle;" title="Favorite Password" ImageUrl='<%# Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "FavoritePassword").ToString = "0", "~/images/spacer.gif", "~/images/favorite.png"),System.Globalization.CultureInfo.CurrentCulture) %>' Visible='<%# IIf(DataBinder.Eval(Container.DataItem, "FavoritePassword").ToString = "0", "false", "true") %>' />
                                        
                                        <asp:ImageButton runat="server" ID="DocumentButton" BorderWidth="0px" OnClientClick="viewPasswordDocuments(this.id); return false;" hiddenValues='<%# String.Format("{0}¿{1}¿{2}¿{3}", Eval("PasswordID"), Eval("Title"), Eval("LinkID"), Eval("Permissions")) %>' Style="vertical-align: middle;" ImageUrl='<%# Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "DocumentCount").ToString = "0", "~/images/spacer.gif", "~/images/document_13x13.png"),System.Globalization.CultureInfo.CurrentCulture) %>' Visible='<%# IIf(DataBinder.Eval(Container.DataItem, "DocumentCount").ToString = "0", "false", "true") %>' />
                                        <telerik:RadToolTip runat="server" ID="RadToolTip2" TargetControlID="DocumentButton" RelativeTo="Element" Position="BottomCenter" Skin="Windows7" AutoCloseDelay="60000">Click to view documents</telerik:RadToolTip>
                                        
                                        <asp:Image runat="server" ID="LinkedPasswordButton" BorderWidth="0px" AlternateText="This password record is linked to another Password List" Style="vertical-align: middle;" ImageUrl='<%# Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "LinkID").ToString = "", "~/images/spacer.gif", "~/images/link.png"),System.Globalization.CultureInfo.CurrentCulture) %>' Visible='<%# IIf(DataBinder.Eval(Container.DataItem, "LinkID").ToString Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "LinkID").ToString = "", "false", "true") %>' />                                            
                                        
                                        <asp:ImageButton runat="server" ID="IndividualPermissionsButton" BorderWidth="0px" AlternateText="Click to view Individual Permissions for the Password" OnClientClick="viewIndividualPermissions(this.id); return false;" hiddenValues='<%# String.Format("{0}¿{1}", Eval("PasswordID"), Eval("Title")) %>' Style="vertical-align: middle;" ImageUrl='<%# Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "IndividualPermissions").ToString = "0", "~/images/spacer.gif", "~/images/useraccount_12x12.png"),System.Globalization.CultureInfo.CurrentCulture) %>' Visible='<%# IIf(DataBinder.Eval(Container.DataItem, "IndividualPermissions").ToString = "0", "false", "true") %>' />                                            
                                                                               
                                        </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn UniqueName="UserName" DataField="UserName" SortExpression="UserName" HeaderText="User Name" HeaderStyle-HorizontalAlign="Left" ItemStyle-HorizontalAlign="Left" AutoPostBackOnFilter="True"><ItemTemplate>
                                            <div runat="server" id="UsernameWrapper" style="width: 100%;">
                                            <div style="margin-right: 16px; float: left;">
                                                <%# Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "UserName").ToString = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString)),System.Globalization.CultureInfo.CurrentCulture) %>
                                            </div>

                                            <div runat="server" id="d_clip_container" Visible='<%# IIf(DataBinder.Eval(Container.DataItem, "UserName").ToString = "", "false", "true") %>'>
                                                    <div class="multiple" style="margin-top: 2px;" id="<%# Convert.ToString(cs_lib.XOREncryption("9119", Eval("UserName").ToString),System.Globalization.CultureInfo.CurrentCulture) %>" commandargument="<%# Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "UserName", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Username").ToString)),System.Globalization.CultureInfo.CurrentCulture) %>" title="Copy UserName to clipboard"></div>
                                            </div>
                                            </div>
                                        </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn DataField="Description" UniqueName="Description" SortExpression="Description" HeaderText="Description" DataType="System.String" AutoPostBackOnFilter="True"><ItemTemplate>
                                            <%# Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "Description").ToString Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "Description").ToString = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("Description"))),System.Globalization.CultureInfo.CurrentCulture) %>                                            
                                        </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn DataField="GenericField1" UniqueName="GenericField1" SortExpression="GenericField1" HeaderText="Field 1" DataType="System.String" AutoPostBackOnFilter="True"><ItemTemplate>
                                            <%# IIf(DataBinder.Eval(Container.DataItem, "GenericField1").ToString = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField1").ToString)) %>
                                        </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn DataField="GenericField2" UniqueName="GenericField2" SortExpression="GenericField2" HeaderText="Field 2" DataType="System.String" AutoPostBackOnFilter="True"><ItemTemplate>
                                            <%# IIf(DataBinder.Eval(Container.DataItem, "GenericField2").ToString = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField2").ToString)) %>
                                        </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn DataField="GenericField3" UniqueName="GenericField3" SortExpression="GenericField3" HeaderText="Field 3" DataType="System.String" AutoPostBackOnFilter="True"><ItemTemplate>
                                            <%# IIf(DataBinder.Eval(Container.DataItem, "GenericField3").ToString = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField3").ToString)) %>
                                        </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn DataField="AccountType" UniqueName="AccountType" SortExpression="AccountType" HeaderText="Account Type" DataType="System.String" AutoPostBackOnFilter="True" AllowFiltering="False" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center"><ItemTemplate>
                                            <asp:Image runat="server" ID="AccountTypeImage" BorderWidth="0px" Style="vertical-align: text-top;" ImageUrl='<%# IIf(DataBinder.Eval(Container.DataItem, "ImageFileName").ToString = "", "~/images/spacer.gif", "~/images/LookupImages/" & DataBinder.Eval(Container.DataItem, "ImageFileName").ToString) %>' />
                                        </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn DataField="Notes" UniqueName="Notes" SortExpression="Notes" HeaderText="Notes" DataType="System.String" AutoPostBackOnFilter="True" Visible="False"><ItemTemplate>
                                            <!-- This Column still needs to be here so that the ApplySearchFilter() method in .vb file can filter on the Notes field -->
                                            <%# IIf(DataBinder.Eval(Container.DataItem, "Notes").ToString = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("Notes").ToString)) %>
                                        </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn UniqueName="URLColumn" DataField="URL" SortExpression="URL" HeaderText="URL" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" AutoPostBackOnFilter="True"><ItemTemplate>
                                         <a href="javascript: MM_openBrWindow('<%# HttpUtility.HtmlAttributeEncode(HttpUtility.JavaScriptStringEncode(System.Convert.ToString(Eval("URL"), System.Globalization.CultureInfo.CurrentCulture)).Replace("%", "%25")) %>');" onmouseover="status=''; return true;" style="display: <%# IIf(DataBinder.Eval(Container.DataItem, "URL").ToString = "", "none", "block") %>;">
                                                <asp:Image runat="server" ID="LaunchURLImage" BorderWidth="0px" ImageUrl="/images/browser.png" Style="vertical-align: text-top;" />
                                         </a>
                                        <asp:Image runat="server" ID="URLFiller" BorderWidth="0px" ImageUrl="~/images/spacer.gif" title="" Visible='<%# IIf(DataBinder.Eval(Container.DataItem, "URL").ToString = "", "True", "False") %>' />
                                        </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn HeaderText="Password" UniqueName="Password" DataField="Password" AllowFiltering="False" AutoPostBackOnFilter="True"><ItemTemplate>
                                            <div runat="server" id="ProvideAccessReasonFalseDiv" style="width: 100%;" Visible='<%# IIf(Session("ProvideAccessReason") = "True", "False", "True") %>'>
                                                <asp:LinkButton runat="server" ID="MaskedPasswordButton" CssClass="wordwrap" ToolTip="Click to Show or Hide Password" OnClientClick="initiateShowHidePassword(this.id, this.innerHTML); return false;" hiddenValues='<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), Eval("Title").ToString(), "", MaskPassword(CStr(Eval("Password"))), GetPasswordStrengthText2(Eval("Password").ToString()), HttpUtility.HtmlEncode(Eval("Username").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())) %>' Style="margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"><%# MaskPassword(CStr(Eval("Password"))) %></asp:LinkButton>
                                                <div id="d_clip_container">
                                                    <div class="multiple" id="<%# Global.cs_lib.XOREncryption("9119", CStr(Eval("Password"))) %>" commandargument="<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "Password", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Username").ToString())) %>" title="Copy password to clipboard"></div>
                                                </div>
                                            </div>
                                            <div runat="server" id="ProvideAccessReasonTrueDiv" style="width: 100%;" Visible='<%# IIf(Session("ProvideAccessReason") = "True", "True", "False") %>'>
                                                <asp:LinkButton runat="server" ID="MaskedPasswordButton2" CssClass="wordwrap" ToolTip="Click to Show or Hide Password" OnClientClick="ProvideAccessReason(this.id, 'View'); return false;" hiddenValues='<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(CStr(Eval("Password"))), GetPasswordStrengthText2(Eval("Password").ToString()), HttpUtility.HtmlEncode(Eval("Username").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())) %>' Style="margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"><%# MaskPassword(CStr(Eval("Password"))) %></asp:LinkButton>
                                                <div id="d_clip_container">
                                                    <div class="multiple2" id="<%# System.Web.HttpUtility.HtmlEncode(CStr(Eval("PasswordID"))) %>" hiddenValues="<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "Password", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Username").ToString())) %>" title="Copy password to clipboard" onclick="ProvideAccessReason(this.id, 'Copy'); return false;"></div>
                                                </div>
                                            </div>
                                        </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn HeaderText="Password Strength" UniqueName="PasswordStrength" AllowFiltering="False"><ItemTemplate>
                                            <asp:Image runat="server" ID="PasswordStrengthImage" BorderWidth="0px" Style="vertical-align: middle;" ImageUrl='<%# GetPasswordStrengthImage(System.Web.UI.DataBinder.Eval(Container.DataItem, "Password").ToString) %>' AlternateText='<%# GetPasswordStrengthText(System.Web.UI.DataBinder.Eval(Container.DataItem, "Password").ToString) %>' />
                                        </ItemTemplate></telerik:GridTemplateColumn><telerik:GridDateTimeColumn DataField="ExpiryDate" HeaderText="Expiry Date" SortExpression="ExpiryDate" UniqueName="ExpiryDate" DataType="System.DateTime" ItemStyle-Width="140px" HeaderStyle-Width="140px" FilterControlWidth="110px" Reorderable="False" AutoPostBackOnFilter="True" /></Columns></MasterTableView></telerik:RadGrid>
                        </telerik:RadAjaxPanel>
                        <telerik:RadAjaxPanel runat="server" ID="ActionsToolbarPanel" RenderMode="Inline">
                        <div runat="server" id="ActionsToolbar" style="margin-top: 8px;">
                            <div runat="server" id="ModifyActions" style="display:inline;">
                                <asp:LinkButton runat="server" ID="AddButton" CssClass="stLink" CausesValidation="False">Add</asp:LinkButton>&nbsp;|&nbsp;
                                <asp:LinkButton runat="server" ID="ImportButton" CssClass="stLink" CausesValidation="False">Import</asp:LinkButton>&nbsp;|&nbsp;
                            </div>
                            <asp:LinkButton runat="server" ID="DocumentsButton" CssClass="stLink" CausesValidation="False">Documents</asp:LinkButton>&nbsp;|&nbsp;
                            <asp:LinkButton runat="server" ID="PermalinkButton" CssClass="stLink" CausesValidation="False" OnClientClick="openPasswordListPermalink(); return false;">Permalink</asp:LinkButton>&nbsp;|&nbsp;
                            <div runat="server" id="GridActions" style="display:inline;">
                                <telerik:RadComboBox runat="server" ID="GridActionsComboBox" Skin="Windows7" Width="150px" OnClientSelectedIndexChanging="GridActionsIndexChanging" AutoPostBack="True"><Items><telerik:RadComboBoxItem Text="Grid Layout Actions..." Font-Italic="True" /><telerik:RadComboBoxItem Text="" IsSeparator="True" /><telerik:RadComboBoxItem Text="Save Grid Layout" Value="Save" ImageUrl="/images/savegridlayout.png" /><telerik:RadComboBoxItem Text="Reset to 10 Records" Value="10" ImageUrl="/images/records_10.png" /><telerik:RadComboBoxItem Text="Reset to 15 Records" Value="15" ImageUrl="/images/records_15.png" /><telerik:RadComboBoxItem Text="Reset to 20 Records" Value="20" ImageUrl="/images/records_20.png" /><telerik:RadComboBoxItem Text="Reset to All Records" Value="0" ImageUrl="/images/records_25.png" /></Items></telerik:RadComboBox>
                            </div>
                            &nbsp;
                            <div runat="server" id="ListAdminActions" style="display:inline;">                                
                                <telerik:RadComboBox runat="server" ID="ListAdminActionsComboBox" Skin="Windows7" Width="220px" AutoPostBack="True" OnClientSelectedIndexChanging="ListAdminActionsComboBoxIndexChanging"><Items><telerik:RadComboBoxItem Text="List Administrator Actions..." Font-Italic="True" /><telerik:RadComboBoxItem Text="Password List Actions" IsSeparator="True" Height="5px" /><telerik:RadComboBoxItem Text="View Password List Permissions" Value="Permissions" ImageUrl="/images/action_permissions.png" /><telerik:RadComboBoxItem Text="View Recycle Bin" Value="RecycleBin" ImageUrl="/images/action_recyclebin.png" /><telerik:RadComboBoxItem Text="Bulk Update Passwords" Value="BulkUpdate" ImageUrl="/images/action_bulkupdate.png" /><telerik:RadComboBoxItem Text="Edit Password List Details" Value="Edit" ImageUrl="/images/action_edit.png" /><telerik:RadComboBoxItem Text="Save Password List as Template" Value="Template" ImageUrl="/images/passwordlisttemplates.png" /><telerik:RadComboBoxItem Text="Delete Password List" Value="Delete" ImageUrl="/images/action_delete.png" /><telerik:RadComboBoxItem Text="Export Reports" IsSeparator="True" Height="5px" /><telerik:RadComboBoxItem Text="Standard Permissions Report" Value="ExportPermissions" ImageUrl="/images/action_export.png" /><telerik:RadComboBoxItem Text="Enumerated Permissions Report" Value="EnumeratedPermissions" ImageUrl="/images/action_export.png" /><telerik:RadComboBoxItem Text="Password Strength Report" Value="ExportPasswordStrength" ImageUrl="/images/action_export.png" /><telerik:RadComboBoxItem Text="All Passwords Report" Value="Export" ImageUrl="/images/action_export.png" /><telerik:RadComboBoxItem Text="All Password History Report" Value="ExportHistory" ImageUrl="/images/action_export.png" /><telerik:RadComboBoxItem Text="AD Synchronization Report" Value="SyncReport" ImageUrl="/images/action_export.png" /></Items></telerik:RadComboBox>                                
                            </div>
                        </div>
                        </telerik:RadAjaxPanel>
                        <!-- End of Passwords Grid -->

                        <!-- Beginning of Recent Activity Grid -->
                        <telerik:RadAjaxPanel runat="server" ID="RecentActivityPanel">
                        <h3 class="home" style="padding-top: 25px;">Recent Activity&nbsp;<asp:LinkButton CausesValidation="false" CssClass="stLink" style="font-size: 11px; font-family: Verdana, Geneva, Arial, Helvetica, sans-serif;" ID="ClearFilterButton" runat="server" Visible="false">Clear Filter</asp:LinkButton></h3>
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
                        <div style="margin-top: 8px;">
                           <div runat="server" id="GridActions3" style="display:inline;">
                                <telerik:RadComboBox runat="server" ID="GridActionsComboBox3" Skin="Windows7" Width="150px" OnClientSelectedIndexChanging="GridActionsIndexChanging" AutoPostBack="True"><Items><telerik:RadComboBoxItem Text="Grid Layout Actions..." Font-Italic="True" /><telerik:RadComboBoxItem Text="" IsSeparator="True" /><telerik:RadComboBoxItem Text="Save Grid Layout" Value="Save" ImageUrl="/images/savegridlayout.png" /><telerik:RadComboBoxItem Text="Reset to 10 Records" Value="10" ImageUrl="/images/records_10.png" /><telerik:RadComboBoxItem Text="Reset to 15 Records" Value="15" ImageUrl="/images/records_15.png" /><telerik:RadComboBoxItem Text="Reset to 20 Records" Value="20" ImageUrl="/images/records_20.png" /><telerik:RadComboBoxItem Text="Reset to All Records" Value="0" ImageUrl="/images/records_25.png" /></Items></telerik:RadComboBox>
                            </div>
                        </div>
                        </telerik:RadAjaxPanel><telerik:RadAjaxPanel runat="server" ID="ChartPanel" Width="310px" Height="100%" Scrolling="None" EnableViewState="False">
                        <h3 class="home" style="padding-top: 45px;">Password Strength Summary</h3>
                        <telerik:RadChart runat="server" ID="RadChart1" Skin="DeepBlue" Height="220px" Width="310px" PlotArea-EmptySeriesMessage-TextBlock-Text="No data to display" AutoLayout="True" IntelligentLabelsEnabled="False" EnableViewState="False" ChartTitle-Appearance-Visible="False" PlotArea-EmptySeriesMessage-TextBlock-Appearance-TextProperties-Color="#F08500" PlotArea-Appearance-Border-Visible="False" Legend-Appearance-Border-Visible="False" Appearance-Border-Width="0.1" Appearance-FillStyle-MainColor="#9FD5FD" Appearance-FillStyle-SecondColor="#186792" Appearance-FillStyle-FillType="Gradient" Appearance-FillStyle-FillSettings-GradientMode="5" />
                        <h3 class="home" style="padding-top: 20px;">Most Active Users (past 30 days)</h3>
                        <telerik:RadChart runat="server" ID="RadChart2" Skin="DeepBlue" Height="220px" Width="310px" PlotArea-EmptySeriesMessage-TextBlock-Text="No data to display" AutoLayout="True" IntelligentLabelsEnabled="True" EnableViewState="False" ChartTitle-Appearance-Visible="False" PlotArea-EmptySeriesMessage-TextBlock-Appearance-TextProperties-Color="#F08500" PlotArea-Appearance-Border-Visible="False" Legend-Appearance-Border-Visible="False" Appearance-Border-Width="0.8" Appearance-FillStyle-MainColor="#9FD5FD" Appearance-FillStyle-SecondColor="#186792" Appearance-FillStyle-FillType="Gradient" Appearance-FillStyle-FillSettings-GradientMode="5" />
                        </telerik:RadAjaxPanel>
                    </td>
                    <!-- End of Chart Column -->
                </tr>
            </table>
        </div>
        
        </telerik:RadAjaxPanel>
         <!-- Beginning Hidden Fields -->

        <asp:CheckBox runat="server" ID="UserName_Visible" Visible="False" />
        <asp:CheckBox runat="server" ID="Description_Visible" Visible="False" />
        <asp:CheckBox runat="server" ID="GenericField1_Visible" Visible="False" />
        <asp:CheckBox runat="server" ID="GenericField2_Visible" Visible="False" />
        <asp:CheckBox runat="server" ID="GenericField3_Visible" Visible="False" />
        <asp:CheckBox runat="server" ID="AccountType_Visible" Visible="False" />
        <asp:CheckBox runat="server" ID="URL_Visible" Visible="False" />
        <asp:CheckBox runat="server" ID="Password_Visible" Visible="False" />
        <asp:CheckBox runat="server" ID="PasswordStrength_Visible" Visible="False" />
        <asp:CheckBox runat="server" ID="ExpiryDate_Visible" Visible="False" />
        <asp:CheckBox runat="server" ID="Notes_Visible" Visible="False" />
        <asp:TextBox runat="server" ID="GenericField1_Label" Visible="False" Text="GenericField1" />
        <asp:TextBox runat="server" ID="GenericField2_Label" Visible="False" Text="GenericField2" />
        <asp:TextBox runat="server" ID="GenericField3_Label" Visible="False" Text="GenericField3" />
        <asp:TextBox runat="server" ID="PasswordAuditingFilter" Visible="False" Text="" />
        <asp:TextBox runat="server" ID="TheValue" style="display: none;" />
        <asp:TextBox runat="server" ID="ObjectID" style="display: none;" />
        <asp:TextBox runat="server" ID="ObjectValue" style="display: none;" />
        <asp:TextBox runat="server" ID="PasswordID" style="display: none;" />

        <!-- End Hidden Fields -->

         <!-- Beginning of Hidden Password Generator Fields -->
        <asp:CheckBox runat="server" ID="PG_IncludeAlphaSpecial" Text="" Visible="False" />
        <asp:CheckBox runat="server" ID="PG_IncludeWordPhrases" Text="" Visible="False" />
        <asp:TextBox runat="server" ID="MinLength" Width="50px" Visible="False" />
        <asp:TextBox runat="server" ID="MaxLength" Width="50px" Visible="False" />
        <asp:CheckBox runat="server" ID="LowerCaseChars" Text="Lower-case" Visible="False" />
        <asp:CheckBox runat="server" ID="UpperCaseChars" Text="Upper-case" Visible="False" />
        <asp:CheckBox runat="server" ID="NumberChars" Text="Numbers" Visible="False" />
        <asp:CheckBox runat="server" ID="IncludeHigherAlphaRatio" Visible="False" />
        <asp:CheckBox runat="server" ID="IncludeAmbiguousChars" Visible="False" />
        <asp:CheckBox runat="server" ID="IncludeSpecialChars" Visible="False" />
        <asp:TextBox runat="server" ID="SpecialChars" Width="250px" Visible="False" />
        <asp:CheckBox runat="server" ID="IncludeBrackets" Visible="False" />
        <asp:TextBox runat="server" ID="BracketChars" Width="250px" Visible="False" />
        <asp:TextBox runat="server" ID="PG_NumberOfWords" Width="250px" Visible="False" />
        <asp:TextBox runat="server" ID="PG_MaximumWordLength" Width="250px" Visible="False" />
        <asp:TextBox runat="server" ID="PG_PrefixAppendWords" Width="250px" Visible="False" />
        <asp:TextBox runat="server" ID="PG_SeparateWordsWith" Width="250px" Visible="False" /><asp:LinkButton runat="server" ID="ExportButton" CssClass="stLink" CausesValidation="False" OnClientClick="return ShowReportLoading();" style="display: none;">Export</asp:LinkButton>
        <asp:LinkButton runat="server" ID="ExportPasswordStrengthButton" CssClass="stLink" CausesValidation="False" OnClientClick="return ShowReportLoading();" style="display: none;">Export</asp:LinkButton>
        <asp:LinkButton runat="server" ID="ExportHistoryButton" CssClass="stLink" CausesValidation="False" OnClientClick="return ShowReportLoading();" style="display: none;">Export</asp:LinkButton>
        <asp:LinkButton runat="server" ID="ExportPermissionsButton" CssClass="stLink" CausesValidation="False" OnClientClick="return ShowReportLoading();" style="display: none;">Export</asp:LinkButton>
        <asp:LinkButton runat="server" ID="ExportSyncReportButton" CssClass="stLink" CausesValidation="False" OnClientClick="return ShowReportLoading();" style="display: none;">Export</asp:LinkButton>        
        <asp:LinkButton runat="server" ID="EnumeratedPermissionsButton" CssClass="stLink" CausesValidation="False" OnClientClick="return ShowReportLoading();" style="display: none;">Export</asp:LinkButton>        
        <asp:LinkButton runat="server" ID="OneTimeAccessButton" CssClass="stLink" CausesValidation="False" style="display: none;" />        
        <asp:LinkButton runat="server" ID="GetValueButton" CssClass="stLink" CausesValidation="False" style="display: none;" />        
        <input type="hidden" runat="server" id="hiddenPasswordField" />
        <a runat="server" id="PasswordViewedLink" HRef="#" OnServerClick="AddPasswordViewedEvent"></a>
        <a runat="server" id="AddAuditLink" HRef="#" OnServerClick="AddAuditEvent"></a>
        <div runat="server" id="PopUpMessage" class="popupmessage"></div>
    </div>
    </form>