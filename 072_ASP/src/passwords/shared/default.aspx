<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="default.aspx.vb" Inherits="passwords_shared_default" %>
<%@ Register TagPrefix="telerikc" Namespace="Telerik.Charting" Assembly="Telerik.Web.UI" %>


<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1"><link runat="server" Href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" /><link runat="server" Href="~/App_Themes/Menu.Action.css" rel="stylesheet" type="text/css" /><title runat="server"></title>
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
function OpenAddEditPasswordWindow(url) { window.open(url, '_blank', 'width=800,height=650'); }
function hiddenValues(id) { return document.getElementById(id).getAttribute('hiddenValues').split('¿'); }
// Row menu items that RadMenu1_ItemClick/RadMenu2_ItemClick have no branch for open their page; the others post back.
// Item value: PasswordID¿Title¿PasswordList¿PasswordListID¿Favorite¿LinkID¿Permissions¿Username¿Description
function onGridMenuClicked(sender, args) {
    var text = args.get_item().get_text(), v = args.get_item().get_value().split('¿');
    if (text.indexOf('View & Compare History of Changes') == 0) OpenAddEditPasswordWindow('viewhistory.aspx?PasswordID=' + v[0] + '&PasswordListID=' + v[3]);
    else if (text == 'View Linked Passwords') OpenAddEditPasswordWindow('linkedpasswords.aspx?LinkID=' + encodeURIComponent(v[5]) + '&Title=' + encodeURIComponent(v[1]));
    else if (text == 'Copy or Email Password Permalink') OpenAddEditPasswordWindow('emailpasswordlink.aspx?PasswordID=' + v[0] + '&Title=' + encodeURIComponent(v[1]) + '&PasswordList=' + encodeURIComponent(v[2]));
    else return;
    args.set_cancel(true);
}
function onGrid2MenuClicked(sender, args) { onGridMenuClicked(sender, args); }
function viewIndividualPermissions(id) { var v = hiddenValues(id); location.href = 'viewpasswordpermissions.aspx?PasswordListID=' + v[3] + '&PasswordID=' + v[1] + '&NavFrom=PasswordsHome'; }
function viewPasswordDocuments(id) { var v = hiddenValues(id); location.href = '/passwords/documents/passworddocuments.aspx?PasswordListID=' + v[2] + '&PasswordID=' + v[0] + '&Permission=' + v[5]; }
// Lists that ask a reason: the password opens on its own page, which asks for the reason first.
function ProvideAccessReason(id, action) {
    var v = hiddenValues(id);
    OpenAddEditPasswordWindow(action == 'Copy' ? 'viewpassword.aspx?PasswordID=' + v[3] + '&PasswordListID=' + v[5] : 'viewpassword.aspx?PasswordID=' + v[0] + '&PasswordListID=' + v[7]);
}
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
function MM_openBrWindow(url) { window.open(url); }
function showHideScreenOptions() { var o = document.getElementById('ScreenOptions').style; o.display = o.display == 'none' ? '' : 'none'; }
</script>
</telerik:RadCodeBlock></head>
<body>
    <form runat="server" id="form1">
    <asp:Timer runat="server" ID="Timer1" Interval="100000" Enabled="False" />
    <telerik:RadScriptManager runat="server" ID="RadScriptManager1" />
    <telerik:RadToolTipManager runat="server" ID="RadToolTipManager1" Skin="Windows7" AutoTooltipify="True" OffsetY="15" AutoCloseDelay="20000" Position="BottomRight" />
        <telerik:RadFilter runat="server" ID="RadFilter1" FilterContainerID="RadGrid1" Visible="False" />
        <telerik:RadAjaxManager runat="server" ID="RadAjaxManager1"><AjaxSettings><telerik:AjaxSetting AjaxControlID="SaveOptionsButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="MainPanel" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="HideFavoritePasswords"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="HideFavoritePasswords" /><telerik:AjaxUpdatedControl ControlID="FavoritePasswordsColumns" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="RadAjaxManager1"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid1" /><telerik:AjaxUpdatedControl ControlID="RadGrid2" /><telerik:AjaxUpdatedControl ControlID="RadChart1" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="GeneratePasswordButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadComboBox1" /><telerik:AjaxUpdatedControl ControlID="EraseButton" UpdatePanelRenderMode="Inline" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="PasswordViewedLink"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="PasswordViewedLink" /><telerik:AjaxUpdatedControl ControlID="ChartPanel" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="PasswordsPanel"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="PasswordsPanel" /><telerik:AjaxUpdatedControl ControlID="FavoritesPanel" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="FavoritesPanel"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="PasswordsPanel" /><telerik:AjaxUpdatedControl ControlID="FavoritesPanel" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="OneTimeAccessButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid1" /><telerik:AjaxUpdatedControl ControlID="RadGrid2" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="RadGrid1"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid1" /><telerik:AjaxUpdatedControl ControlID="RadGrid2" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="RadGrid2"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid1" /><telerik:AjaxUpdatedControl ControlID="RadGrid2" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="AddAuditLink"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid1" /><telerik:AjaxUpdatedControl ControlID="RadGrid2" /><telerik:AjaxUpdatedControl ControlID="RadChart1" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="SearchButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid1" UpdatePanelRenderMode="Inline" /><telerik:AjaxUpdatedControl ControlID="EraseButton" UpdatePanelRenderMode="Inline" /><telerik:AjaxUpdatedControl ControlID="SearchButton" UpdatePanelRenderMode="Inline" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="multiple"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="PasswordsPanel" /><telerik:AjaxUpdatedControl ControlID="FavoritesPanel" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="GetValueButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="TheValue" /><telerik:AjaxUpdatedControl ControlID="hiddenPasswordField" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="RadComboBox1"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid1" UpdatePanelRenderMode="Inline" /><telerik:AjaxUpdatedControl ControlID="EraseButton" UpdatePanelRenderMode="Inline" /><telerik:AjaxUpdatedControl ControlID="RadComboBox1" UpdatePanelRenderMode="Inline" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="EraseButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadComboBox1" UpdatePanelRenderMode="Inline" /><telerik:AjaxUpdatedControl ControlID="EraseButton" UpdatePanelRenderMode="Inline" /><telerik:AjaxUpdatedControl ControlID="RadGrid1" UpdatePanelRenderMode="Inline" /></UpdatedControls></telerik:AjaxSetting></AjaxSettings></telerik:RadAjaxManager>
    <div runat="server" id="outerPageContainer" class="outerPageContainer" style="width: 100%; height: 100%;">
        <telerik:RadAjaxPanel runat="server" ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel" style="overflow: hidden auto;">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: hidden auto;">
            <div style="padding-left: 3px; padding-top: 3px;">
                <telerik:RadComboBox runat="server" ID="RadComboBox1" Width="360px" Filter="Contains" Skin="Windows7" AutoPostBack="True" ShowDropDownOnTextboxClick="False" OpenDropDownOnLoad="False" ShowToggleImage="False" ShowWhileLoading="False" TabIndex="0" />
                <asp:ImageButton runat="server" ID="SearchButton" BorderStyle="None" BorderWidth="0px" ImageUrl="~/images/search.gif" ToolTip="Click to search for one or more Passwords" CssClass="searchButton" /> 
                <asp:ImageButton runat="server" ID="GeneratePasswordButton" BorderStyle="None" BorderWidth="0px" ImageUrl="~/images/generatepassword_embedded.png" ToolTip="Click to generate a Random Password" style="margin-top: 2px; position: absolute; margin-left: -40px !important;" /> 
                <asp:ImageButton runat="server" ID="EraseButton" BorderStyle="None" BorderWidth="0px" ImageUrl="~/images/clear.png" ToolTip="Click to clear the search textbox" style="margin-top: 3px; position: absolute; margin-left: -60px !important;" /> 
            </div>  
            <div style="position: absolute; left: 385px; padding-left: 5px; top: 20px !important;">
                <asp:ImageButton runat="server" ID="ScreenOptionsButton" ImageUrl="~/images/screenoptions.png" ToolTip="Click to show screen options" OnClientClick="showHideScreenOptions(); return false;" onmouseover="screenOptionsMouseOver(); return true;" onmouseout="screenOptionsMouseOut(); return true;" />
                <asp:ImageButton runat="server" ID="FolderOptionsButton" ImageUrl="~/images/folderoptions.png" ToolTip="Click to edit details for the Password Folder" style="padding-left: 3px;" />
                <asp:ImageButton runat="server" ID="ImageButton1" ImageUrl="~/images/helpbutton.png" ToolTip="Click to show help for this screen" OnClientClick="top.openMyRadWindow('/help/passwords/shared/default.aspx', '850', '550'); return false;" style="padding-left: 3px;" /><div id="ScreenOptions" style="display: none;"><telerik:RadTabStrip runat="server" ID="RadTabStrip1" Orientation="HorizontalTop" SelectedIndex="0" MultiPageID="RadMultiPage1" Skin="Windows7" Width="680px"><Tabs><telerik:RadTab Text="Search Results" /><telerik:RadTab Text="Favorite Passwords" /><telerik:RadTab Text="Number Of Records" /><telerik:RadTab Text="Pager Style" /><telerik:RadTab Text="Statistics" /></Tabs></telerik:RadTabStrip>
                        
                        <telerik:RadMultiPage runat="server" ID="RadMultiPage1" SelectedIndex="0" Width="676px" Height="250px" CssClass="multiPage" BorderStyle="Solid" BorderWidth="2px" BorderColor="#DFE9F5">

                                <!-- Beginning of Search Results Tab -->

                                    <telerik:RadPageView runat="server" ID="RadPageView1"><telerik:RadListBox runat="server" ID="SearchResultsColumns" CheckBoxes="True" Width="250px" Height="200px" Skin="Windows7" BorderStyle="None" BorderWidth="0px"><Items><telerik:RadListBoxItem Text="Title" Value="Title" Enabled="False" Checked="True" /><telerik:RadListBoxItem Text="User Name" Value="UserName" /><telerik:RadListBoxItem Text="Description" Value="Description" Checked="True" /><telerik:RadListBoxItem Text="Generic Field 1" Value="GenericField1" /><telerik:RadListBoxItem Text="Generic Field 2" Value="GenericField2" /><telerik:RadListBoxItem Text="Generic Field 3" Value="GenericField3" /><telerik:RadListBoxItem Text="Account Type" Value="AccountType" /><telerik:RadListBoxItem Text="URL" Value="URL" /><telerik:RadListBoxItem Text="Password" Value="Password" Checked="True" /><telerik:RadListBoxItem Text="Password Strength" Value="PasswordStrength" /><telerik:RadListBoxItem Text="Expiry Date" Value="ExpiryDate" /></Items></telerik:RadListBox></telerik:RadPageView>

                                <!-- End of Search Results Tab -->


                                <!-- Beginning of Favorite Passwords Tab -->

                                    <telerik:RadPageView runat="server" ID="RadPageView2"><telerik:RadListBox runat="server" ID="FavoritePasswordsColumns" CheckBoxes="True" Width="250px" Height="190px" Skin="Windows7" BorderStyle="None" BorderWidth="0px"><Items><telerik:RadListBoxItem Text="Title" Value="Title" Enabled="False" Checked="True" /><telerik:RadListBoxItem Text="User Name" Value="UserName" /><telerik:RadListBoxItem Text="Description" Value="Description" Checked="True" /><telerik:RadListBoxItem Text="Generic Field 1" Value="GenericField1" /><telerik:RadListBoxItem Text="Generic Field 2" Value="GenericField2" /><telerik:RadListBoxItem Text="Generic Field 3" Value="GenericField3" /><telerik:RadListBoxItem Text="Account Type" Value="AccountType" /><telerik:RadListBoxItem Text="URL" Value="URL" /><telerik:RadListBoxItem Text="Password" Value="Password" Checked="True" /><telerik:RadListBoxItem Text="Password Strength" Value="PasswordStrength" /><telerik:RadListBoxItem Text="Expiry Date" Value="ExpiryDate" /></Items></telerik:RadListBox><asp:CheckBox runat="server" ID="HideFavoritePasswords" Text="Hide Favorite Passwords on this screen." CausesValidation="False" AutoPostBack="True" /></telerik:RadPageView>

                                <!-- End of Favorite Passwords Tab -->

                                <!-- Beginning of Number of Records Tab -->

                                    <telerik:RadPageView runat="server" ID="NumberRecordsPage"><asp:TextBox runat="server" ID="NumberOfRecords" Width="165px" MaxLength="100" /></telerik:RadPageView>

                                <!-- End of Number of Records Tab -->
                        
                                <!-- Beginning of Pager Style Tab -->
                                <telerik:RadPageView runat="server" ID="PagerStylePage"><asp:RadioButtonList runat="server" ID="PagerStyleRadioButton"><asp:ListItem Value="NextPrev" Text="" /><asp:ListItem Value="Slider" Text="" /></asp:RadioButtonList>
                                                        
                                            <div style="position: relative; margin-left: 30px; margin-top: -45px;">
                                            <asp:Image runat="server" ID="Image4" ImageUrl="~/images/nav_nextprev.png" ImageAlign="Middle" />
                                            <br />
                                            <asp:Image runat="server" ID="Image5" ImageUrl="~/images/nav_slider.png" ImageAlign="Bottom" style="padding-top: 3px;" />
                                            </div>
                                </telerik:RadPageView>

                            <!-- End of Pager Style Tab -->

                                <!-- Beginning of Statistics Tab -->
                                    <telerik:RadPageView runat="server" ID="StatisticsPage"><asp:CheckBox runat="server" ID="CB_ShowStatisticsChart" Text="Show the Statistics Chart" /><br /><br />
				                            Top Users Color :  
                                            <telerik:RadComboBox runat="server" ID="TopUsersComboBox" Skin="Windows7" AutoPostBack="False" CausesValidation="False" AllowCustomText="True" Width="150px" BackColor="#A2D5E2" OnClientSelectedIndexChanged="TopUsersComboBoxIndexChanged"><Items><telerik:RadComboBoxItem Text="Blue" Value="162,213,226" BackColor="#A2D5E2" Height="20px" style="padding-top: 5px;" /><telerik:RadComboBoxItem Text="Red" Value="208,108,108" BackColor="#D06C6C" Height="20px" style="padding-top: 5px;" /><telerik:RadComboBoxItem Text="Orange" Value="235,158,116" BackColor="#EB9E74" Height="20px" style="padding-top: 5px;" /><telerik:RadComboBoxItem Text="Green" Value="159,208,160" BackColor="#9FD0A0" Height="20px" style="padding-top: 5px;" /><telerik:RadComboBoxItem Text="Pink" Value="241,156,168" BackColor="#F19CA8" Height="20px" style="padding-top: 5px;" /><telerik:RadComboBoxItem Text="Yellow" Value="249,214,123" BackColor="#F9D67B" Height="20px" style="padding-top: 5px;" /></Items></telerik:RadComboBox>
				                            <br /><br />
                                            Top Passwords Color :  
                                            <telerik:RadComboBox runat="server" ID="TopPasswordsComboBox" Skin="Windows7" AutoPostBack="False" CausesValidation="False" AllowCustomText="True" Width="150px" BackColor="#EB9E74" OnClientSelectedIndexChanged="TopPasswordsComboBoxIndexChanged"><Items><telerik:RadComboBoxItem Text="Blue" Value="162,213,226" BackColor="#A2D5E2" Height="20px" style="padding-top: 5px;" /><telerik:RadComboBoxItem Text="Red" Value="208,108,108" BackColor="#D06C6C" Height="20px" style="padding-top: 5px;" /><telerik:RadComboBoxItem Text="Orange" Value="235,158,116" BackColor="#EB9E74" Height="20px" style="padding-top: 5px;" /><telerik:RadComboBoxItem Text="Green" Value="159,208,160" BackColor="#9FD0A0" Height="20px" style="padding-top: 5px;" /><telerik:RadComboBoxItem Text="Pink" Value="241,156,168" BackColor="#F19CA8" Height="20px" style="padding-top: 5px;" /><telerik:RadComboBoxItem Text="Yellow" Value="249,214,123" BackColor="#F9D67B" Height="20px" style="padding-top: 5px;" /></Items></telerik:RadComboBox>
                                    </telerik:RadPageView>

                                <!-- End of Statistics Tab -->
                        
                        </telerik:RadMultiPage>                                        
			                            
                <div style="text-align: right; margin-right: 23px; padding-top: 3px;">
		            <asp:LinkButton runat="server" ID="CancelSaveOptionsButton" CssClass="stLink" CausesValidation="True" OnClientClick="showHideScreenOptions(); return true;">Cancel</asp:LinkButton>&nbsp;|&nbsp;
		            <asp:LinkButton runat="server" ID="SaveOptionsButton" CssClass="stLink" CausesValidation="True" OnClientClick="showHideScreenOptions(); return true;">Save</asp:LinkButton>
                </div></div></div>
            </div>    
            <br />

            <div runat="server" id="TopHalf_Div" style="float: left; width: 100%;">
            <div runat="server" id="SearchResults_Div" style="float: left; width: 49%;">
                <div class="homePageTitle"><asp:Image runat="server" ID="Image6" ImageUrl="~/images/search.png" ImageAlign="TextTop" />
                <telerik:RadCodeBlock runat="server" ID="RadCodeBlock2">
                    
                    &nbsp;&nbsp;Search Results - All Password Lists
                    
                    &nbsp;&nbsp;Search Results - <%= System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(Session("PasswordList"))) %>
                    </telerik:RadCodeBlock>
                 </div>

                <telerik:RadAjaxPanel runat="server" ID="PasswordsPanel">
                <telerik:RadGrid runat="server" ID="RadGrid1" AllowPaging="True" AllowSorting="True" Skin="Windows7" AutoGenerateColumns="False" AllowColumnResize="True" EnableLinqExpressions="False" PageSize="10" ShowStatusBar="True" PagerStyle-Mode="Advanced" Width="99%" GroupingSettings-CaseSensitive="False" ClientSettings-AllowColumnsReorder="False" ClientSettings-EnableRowHoverStyle="True" ClientSettings-Selecting-AllowRowSelect="False" ClientSettings-Resizing-AllowResizeToFit="True" ClientSettings-Resizing-AllowColumnResize="True" ClientSettings-Resizing-AllowRowResize="False" ClientSettings-Resizing-ResizeGridOnColumnResize="False" ClientSettings-Resizing-ClipCellContentOnResize="False" ClientSettings-Resizing-EnableRealTimeResize="False" ClientSettings-ClientEvents-OnMasterTableViewCreated="init" FilterMenu-Skin="Windows7" FilterMenu-EnableTheming="True" FilterMenu-CollapseAnimation-Type="OutQuint" FilterMenu-CollapseAnimation-Duration="300"><MasterTableView DataKeyNames="PasswordID,PasswordListID,PasswordList,Title,Description,Permissions,FavoritePassword,History,IndividualPermissions,DocumentCount,LinkID,PrivatePasswordList,Username,ProvideAccessReason" ClientDataKeyNames="PasswordID,PasswordListID,PasswordList,Title,Description,Permissions,FavoritePassword,History,IndividualPermissions,DocumentCount,LinkID,PrivatePasswordList,Username,ProvideAccessReason"><Columns><telerik:GridTemplateColumn UniqueName="ActionsColumn" HeaderText="Actions" AllowFiltering="False" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Left" HeaderStyle-Width="50px" ItemStyle-Width="50px"><ItemTemplate>
                                    <telerik:RadMenu runat="server" ID="RadMenu1" EnableEmbeddedSkins="False" Skin="Action" style="padding-left: 10px;" OnClientItemClicking="onGridMenuClicked" BorderColor="Transparent" BackColor="Transparent" ForeColor="Transparent" ClickToOpen="True" ExpandAnimation-Duration="1" CollapseAnimation-Duration="1" OnItemClick="RadMenu1_ItemClick"><Items><telerik:RadMenuItem GroupSettings-OffsetY="2" GroupSettings-OffsetX="1" PostBack="False" Style="height: 18px; margin-top: -2px; cursor: pointer;" ImageUrl="~/images/action2.png" HoveredImageUrl="~/images/action2_hover.png" ExpandedImageUrl="~/images/action2_expanded.png" Value="RootMenu"><Items><telerik:RadMenuItem Text="View & Compare History of Changes" ImageUrl="~/images/clock.png" style="cursor: pointer;" /><telerik:RadMenuItem Text="Toggle Favorite Status" ImageUrl="~/images/star2.png" style="cursor: pointer;" /><telerik:RadMenuItem Text="View Individual Password Permissions" ImageUrl="~/images/user.png" style="cursor: pointer;" /><telerik:RadMenuItem Text="Copy or Move to Different Password List" ImageUrl="~/images/action_copymove.png" style="cursor: pointer;" /><telerik:RadMenuItem Text="View Linked Passwords" ImageUrl="~/images/link2.png" Visible="False" style="cursor: pointer;" /><telerik:RadMenuItem Text="Unlink Password" ImageUrl="~/images/unlink.png" Visible="False" style="cursor: pointer;" /><telerik:RadMenuItem Text="Copy or Email Password Permalink" ImageUrl="~/images/web_link.png" style="cursor: pointer;" /><telerik:RadMenuItem Text="Expire Password Now" ImageUrl="~/images/expire.png" style="cursor: pointer;" /><telerik:RadMenuItem Text="View Documents" ImageUrl="~/images/action_document.png" style="cursor: pointer;" /><telerik:RadMenuItem Text="Delete" ImageUrl="~/images/delete.gif" style="cursor: pointer;" /></Items></telerik:RadMenuItem></Items></telerik:RadMenu>
                                </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn UniqueName="Title" DataField="Title" SortExpression="Title" HeaderText="Title" DataType="System.String" AutoPostBackOnFilter="True" HeaderStyle-HorizontalAlign="Left" ItemStyle-HorizontalAlign="Left"><ItemTemplate>
                                <asp:Image runat="server" ID="PasswordListImage" BorderWidth="0px" Style="vertical-align: middle; padding-right: 8px; padding-left: 3px;" ImageUrl='<%# IIf(DataBinder.Eval(Container.DataItem, "PL_ImageFileName").ToString = "", "~/images/bullet_key.png", "~/images/lookupimages/" & Eval("PL_ImageFileName").ToString) %>' ToolTip='<%# Eval("PasswordList") & "<br>(Tree Path = " & Eval("TreePath") & ")" %>' />
                                        
                                <asp:LinkButton runat="server" ID="LinkButton1" CommandName="EditPassword" CommandArgument='<%# String.Format("{0}¿{1}¿{2}¿{3}", Eval("PasswordID"), Eval("PasswordListID"), Eval("PasswordList"), Eval("Permissions")) %>'><%# System.Web.HttpUtility.HtmlEncode(CStr(Eval("Title"))) %></asp:LinkButton>
                                
                                <asp:Image runat="server" ID="NotesImage" BorderWidth="0px" Style="vertical-align: middle;" ImageUrl='<%# IIf((DataBinder.Eval(Container.DataItem, "Notes").ToString() Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "Notes").ToString() = ""), "~/images/spacer.gif", "~/images/comment.png") %>' Visible='<%# IIf((((DataBinder.Eval(Container.DataItem, "Notes").ToString() Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "Notes").ToString() = "") Or (Session("Notes_Visible") = "False"))), "false", "true") %>' />
                                <telerik:RadToolTip runat="server" ID="RadToolTip1" CssClass="NotesRadToolTip" TargetControlID="NotesImage" RelativeTo="Element" Position="BottomCenter" Skin="Windows7" ManualClose="True" Sticky="True"><%# Web.HttpUtility.HtmlEncode(Eval("Notes").ToString) %></telerik:RadToolTip>
                                            
                                <asp:Image runat="server" ID="Favorite" BorderWidth="0px" Style="vertical-align: middle;" title="Favorite Password" ImageUrl='<%# IIf(DataBinder.Eval(Container.DataItem, "FavoritePassword").ToString() = "0", "~/images/spacer.gif", "~/images/favorite.png") %>' Visible='<%# IIf(DataBinder.Eval(Container.DataItem, "FavoritePassword").ToString() = "0", "false", "true") %>' />
                                            
                                <asp:ImageButton runat="server" ID="DocumentButton" BorderWidth="0px" OnClientClick="viewPasswordDocuments(this.id); return false;" hiddenValues='<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("Title"), Eval("PasswordListID"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")) %>' Style="vertical-align: middle;" ImageUrl='<%# IIf(DataBinder.Eval(Container.DataItem, "DocumentCount").ToString() = "0", "~/images/spacer.gif", "~/images/document_13x13.png") %>' Visible='<%# IIf(DataBinder.Eval(Container.DataItem, "DocumentCount").ToString() = "0", "false", "true") %>' />
                                <telerik:RadToolTip runat="server" ID="RadToolTip2" TargetControlID="DocumentButton" RelativeTo="Element" Position="BottomCenter" Skin="Windows7" AutoCloseDelay="60000">Click to view documents</telerik:RadToolTip>
                                            
                                <asp:Image runat="server" ID="LinkedPasswordButton" BorderWidth="0px" AlternateText="This password record is linked to another Password List" Style="vertical-align: middle;" ImageUrl='<%# IIf(DataBinder.Eval(Container.DataItem, "LinkID").ToString() = "", "~/images/spacer.gif", "~/images/link.png") %>' Visible='<%# IIf((DataBinder.Eval(Container.DataItem, "LinkID").ToString() Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "LinkID").ToString() = ""), "false", "true") %>' />                                            
                                        
                                <asp:ImageButton runat="server" ID="IndividualPermissionsButton" BorderWidth="0px" AlternateText="Click to view Individual Permissions for the Password" OnClientClick="viewIndividualPermissions(this.id); return false;" hiddenValues='<%# String.Format("{0}¿{1}¿{2}¿{3}", Eval("PasswordList"), Eval("PasswordID"), Eval("Title"), Eval("PasswordListID")) %>' Style="vertical-align: middle;" ImageUrl='<%# IIf(DataBinder.Eval(Container.DataItem, "IndividualPermissions").ToString() = "0", "~/images/spacer.gif", "~/images/useraccount_12x12.png") %>' Visible='<%# IIf(DataBinder.Eval(Container.DataItem, "IndividualPermissions").ToString() = "0", "false", "true") %>' />                                            
                                        
                            </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn UniqueName="UserName" DataField="UserName" SortExpression="UserName" HeaderText="User Name" HeaderStyle-HorizontalAlign="Left" ItemStyle-HorizontalAlign="Left" AutoPostBackOnFilter="True" Visible="False"><ItemTemplate>
                                <div runat="server" id="UsernameWrapper1" style="width: 100%;">
                                <div style="margin-right: 16px; float: left;">
                                    <%# IIf(DataBinder.Eval(Container.DataItem, "UserName").ToString() = "", "&nbsp;", Web.HttpUtility.HtmlEncode(Eval("UserName").ToString())) %>
                                </div>

                                <div runat="server" id="d_clip_container" Visible='<%# IIf(DataBinder.Eval(Container.DataItem, "UserName").ToString() = "", "false", "true") %>'>
                                        <div class="multiple" style="margin-top: 2px;" id="<%# cs_lib.XOREncryption("9119", Eval("UserName").ToString()) %>" commandargument="<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", "UserName", Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), Web.HttpUtility.HtmlEncode(CStr(Eval("PasswordList"))), Eval("PasswordListID"), Web.HttpUtility.HtmlEncode(Eval("Username").ToString())) %>" title="Copy UserName to clipboard"></div>
                                </div>
                                </div>
                            </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn DataField="Description" UniqueName="Description" SortExpression="Description" HeaderText="Description" DataType="System.String" AutoPostBackOnFilter="True"><ItemTemplate>
                                <%# IIf((DataBinder.Eval(Container.DataItem, "Description").ToString() Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "Description").ToString() = ""), "&nbsp;", Web.HttpUtility.HtmlEncode(Eval("Description").ToString())) %>
                                </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn DataField="GenericField1" UniqueName="GenericField1" SortExpression="GenericField1" HeaderText="Generic Field 1" DataType="System.String" AutoPostBackOnFilter="True" Visible="False"><ItemTemplate>
                                <%# IIf((Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField1").ToString = ""), "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Eval("GenericField1").ToString)) %>
                            </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn DataField="GenericField2" UniqueName="GenericField2" SortExpression="GenericField2" HeaderText="Generic Field 2" DataType="System.String" AutoPostBackOnFilter="True" Visible="False"><ItemTemplate>
                                <%# IIf((Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField2").ToString = ""), "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Eval("GenericField2").ToString)) %>
                            </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn DataField="GenericField3" UniqueName="GenericField3" SortExpression="GenericField3" HeaderText="Generic Field 3" DataType="System.String" AutoPostBackOnFilter="True" Visible="False"><ItemTemplate>
                                <%# IIf((Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField3").ToString = ""), "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Eval("GenericField3").ToString)) %>
                            </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn DataField="AccountType" UniqueName="AccountType" SortExpression="AccountType" HeaderText="Account Type" DataType="System.String" AutoPostBackOnFilter="True" AllowFiltering="False" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" Visible="False"><ItemTemplate>
                                <asp:Image runat="server" ID="AccountTypeImage" BorderWidth="0px" Style="vertical-align: text-top;" ImageUrl='<%# IIf((Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString = ""), "~/images/spacer.gif", "~/images/LookupImages/" + Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString) %>' />
                            </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn DataField="Notes" UniqueName="Notes" SortExpression="Notes" HeaderText="Notes" DataType="System.String" AutoPostBackOnFilter="True" Visible="False"><ItemTemplate>
                                    <%# IIf((Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString = ""), "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Eval("Notes").ToString)) %>
                                </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn UniqueName="URLColumn" DataField="URL" SortExpression="URL" HeaderText="URL" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" AutoPostBackOnFilter="True"><ItemTemplate>
                                <a href="javascript: MM_openBrWindow('<%# Global.System.Web.HttpUtility.HtmlAttributeEncode(Global.System.Web.HttpUtility.JavaScriptStringEncode(Global.System.Convert.ToString(Eval("URL"),Global.System.Globalization.CultureInfo.CurrentCulture)).Replace("%", "%25")) %>');" onmouseover="status=''; return true;" style="display: <%# IIf((Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString = ""), "none", "block") %>;">
                                    <asp:Image runat="server" ID="LaunchURLImage" BorderWidth="0px" ImageUrl="/images/browser.png" Style="vertical-align: text-top;" />
                                </a>
                                <asp:Image runat="server" ID="URLFiller" BorderWidth="0px" ImageUrl="~/images/spacer.gif" title="" Visible='<%# IIf((Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString = ""), "True", "False") %>' />
                            </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn HeaderText="Password" UniqueName="Password" DataField="Password" AutoPostBackOnFilter="True"><ItemTemplate>
                                <div style="width: 100%;">
                                    <div runat="server" id="ProvideAccessReasonFalseDiv" style="width: 100%;" Visible='<%# IIf((Eval("ProvideAccessReason") = "True"), "False", "True") %>'>
                                        <asp:LinkButton runat="server" ID="MaskedPasswordButton" CssClass="wordwrap" ToolTip="Click to Show or Hide Password" OnClientClick="initiateShowHidePassword(this.id, this.innerHTML); return false;" hiddenValues='<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}", Eval("PasswordID"), Eval("Title").ToString(), "", MaskPassword(Eval("Password").ToString()), Eval("PasswordList").ToString(), Eval("PasswordListID"), HttpUtility.HtmlEncode(Eval("Username").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())) %>' Style="margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"><%# MaskPassword(CStr(Eval("Password"))) %></asp:LinkButton>
                                        <div id="d_clip_container">
                                            <div class="multiple" id="<%# Global.cs_lib.XOREncryption("9119", CStr(Eval("Password"))) %>" commandargument="<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", "Password", Global.System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString), Global.System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString), Eval("PasswordID"), Global.System.Web.HttpUtility.HtmlEncode(Eval("PasswordList").ToString), Eval("PasswordListID"), Global.System.Web.HttpUtility.HtmlEncode(Eval("Username").ToString)) %>" title="Copy password to clipboard"></div>
                                        </div>
                                    </div>
                                    <div runat="server" id="ProvideAccessReasonTrueDiv" style="width: 100%;" Visible='<%# IIf((Eval("ProvideAccessReason") = "True"), "True", "False") %>'>
                                        <asp:LinkButton runat="server" ID="MaskedPasswordButton2" CssClass="wordwrap" ToolTip="Click to Show or Hide Password" OnClientClick="ProvideAccessReason(this.id, 'View'); return false;" hiddenValues='<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}", Eval("PasswordID"), Eval("Title").ToString(), "", MaskPassword(Eval("Password").ToString()), GetPasswordStrengthText2(Eval("Password").ToString()), HttpUtility.HtmlEncode(Eval("Username").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), HttpUtility.HtmlEncode(Eval("PasswordListID").ToString())) %>' Style="margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"><%# MaskPassword(CType((Eval("Password")), String)) %></asp:LinkButton>
                                        <div id="d_clip_container2">
                                            <div class="multiple2" id="<%# System.Web.HttpUtility.HtmlEncode(CType((Eval("PasswordID")), String)) %>" hiddenValues="<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", "Password", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Username").ToString), System.Web.HttpUtility.HtmlEncode(Eval("PasswordListID").ToString)) %>" title="Copy password to clipboard" onclick="ProvideAccessReason(this.id, 'Copy'); return false;"></div>
                                        </div>
                                    </div>
                                </div>
                            </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn HeaderText="Password Strength" UniqueName="PasswordStrength" AllowFiltering="False" Visible="False"><ItemTemplate>
                                <asp:Image runat="server" ID="PasswordStrengthImage" BorderWidth="0px" Style="vertical-align: middle;" ImageUrl='<%# GetPasswordStrengthImage(Eval("Password").ToString, CStr(Eval("MinimumLowerCaseCharacters")), CStr(Eval("MinimumNumericCharacters")), CStr(Eval("MinimumSymbolCharacters")), CStr(Eval("MinimumUpperCaseCharacters")), CStr(Eval("PreferredPasswordLength")), CStr(Eval("RequiresUpperAndLowerCase")), CStr(Eval("CalculationWeightings"))) %>' AlternateText='<%# GetPasswordStrengthText(Eval("Password").ToString, CStr(Eval("MinimumLowerCaseCharacters")), CStr(Eval("MinimumNumericCharacters")), CStr(Eval("MinimumSymbolCharacters")), CStr(Eval("MinimumUpperCaseCharacters")), CStr(Eval("PreferredPasswordLength")), CStr(Eval("RequiresUpperAndLowerCase")), CStr(Eval("CalculationWeightings"))) %>' />
                            </ItemTemplate></telerik:GridTemplateColumn><telerik:GridDateTimeColumn DataField="ExpiryDate" HeaderText="Expiry Date" SortExpression="ExpiryDate" UniqueName="ExpiryDate" DataType="System.DateTime" ItemStyle-Width="130px" HeaderStyle-Width="130px" FilterControlWidth="100px" AllowFiltering="True" Visible="False" /></Columns><NoRecordsTemplate>
                        <div>No records found or you must enter some search criteria.</div>
                    </NoRecordsTemplate></MasterTableView></telerik:RadGrid>
                </telerik:RadAjaxPanel>
            </div>
            
            <div runat="server" id="Favorites_Div" style="width: 50%; float: right;">
                <div class="homePageTitle"><asp:Image runat="server" ID="Image7" ImageUrl="~/images/star.png" ImageAlign="TextTop" />
                <telerik:RadCodeBlock runat="server" ID="RadCodeBlock3">
                    
                    &nbsp;&nbsp;Favorite Passwords - All Password Lists
                    
                    &nbsp;&nbsp;Favorite Passwords - <%= System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(Session("PasswordList"))) %>
                    </telerik:RadCodeBlock>
                </div>

                <telerik:RadAjaxPanel runat="server" ID="FavoritesPanel">
                <telerik:RadGrid runat="server" ID="RadGrid2" AllowPaging="True" AllowSorting="True" Skin="Windows7" AutoGenerateColumns="False" AllowColumnResize="True" ShowStatusBar="True" EnableLinqExpressions="False" PageSize="10" PagerStyle-Mode="Advanced" Width="99%" GroupingSettings-CaseSensitive="False" ClientSettings-AllowColumnsReorder="False" ClientSettings-EnableRowHoverStyle="True" ClientSettings-Selecting-AllowRowSelect="False" ClientSettings-Resizing-AllowResizeToFit="True" ClientSettings-Resizing-AllowColumnResize="True" ClientSettings-Resizing-AllowRowResize="False" ClientSettings-Resizing-ResizeGridOnColumnResize="False" ClientSettings-Resizing-ClipCellContentOnResize="False" ClientSettings-Resizing-EnableRealTimeResize="False" ClientSettings-ClientEvents-OnMasterTableViewCreated="init" FilterMenu-Skin="Windows7" FilterMenu-EnableTheming="True" FilterMenu-CollapseAnimation-Type="OutQuint" FilterMenu-CollapseAnimation-Duration="200"><MasterTableView DataKeyNames="PasswordID,PasswordListID,PasswordList,Title,Description,Permissions,FavoritePassword,History,IndividualPermissions,DocumentCount,LinkID,PrivatePasswordList,Username,ProvideAccessReason" ClientDataKeyNames="PasswordID,PasswordListID,PasswordList,Title,Description,Permissions,FavoritePassword,History,IndividualPermissions,DocumentCount,LinkID,PrivatePasswordList,Username,ProvideAccessReason"><Columns><telerik:GridTemplateColumn UniqueName="ActionsColumn" HeaderText="Actions" AllowFiltering="False" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Left" HeaderStyle-Width="50px" ItemStyle-Width="50px"><ItemTemplate>
                                    <telerik:RadMenu runat="server" ID="RadMenu2" EnableEmbeddedSkins="False" Skin="Action" style="padding-left: 10px;" OnClientItemClicking="onGrid2MenuClicked" BorderColor="Transparent" BackColor="Transparent" ForeColor="Transparent" ClickToOpen="True" ExpandAnimation-Duration="1" CollapseAnimation-Duration="1" OnItemClick="RadMenu2_ItemClick"><Items><telerik:RadMenuItem GroupSettings-OffsetY="2" GroupSettings-OffsetX="1" PostBack="False" Style="height: 18px; margin-top: -2px; cursor: pointer;" ImageUrl="~/images/action2.png" HoveredImageUrl="~/images/action2_hover.png" ExpandedImageUrl="~/images/action2_expanded.png" Value="RootMenu2"><Items><telerik:RadMenuItem Text="View & Compare History of Changes" ImageUrl="~/images/clock.png" style="cursor: pointer;" /><telerik:RadMenuItem Text="Toggle Favorite Status" ImageUrl="~/images/star2.png" style="cursor: pointer;" /><telerik:RadMenuItem Text="View Individual Password Permissions" ImageUrl="~/images/user.png" style="cursor: pointer;" /><telerik:RadMenuItem Text="Copy or Move to Different Password List" ImageUrl="~/images/action_copymove.png" style="cursor: pointer;" /><telerik:RadMenuItem Text="View Linked Passwords" ImageUrl="~/images/link2.png" Visible="False" style="cursor: pointer;" /><telerik:RadMenuItem Text="Unlink Password" ImageUrl="~/images/unlink.png" Visible="False" style="cursor: pointer;" /><telerik:RadMenuItem Text="Copy or Email Password Permalink" ImageUrl="~/images/web_link.png" style="cursor: pointer;" /><telerik:RadMenuItem Text="Expire Password Now" ImageUrl="~/images/expire.png" style="cursor: pointer;" /><telerik:RadMenuItem Text="View Documents" ImageUrl="~/images/action_document.png" style="cursor: pointer;" /><telerik:RadMenuItem Text="Delete" ImageUrl="~/images/delete.gif" style="cursor: pointer;" /></Items></telerik:RadMenuItem></Items></telerik:RadMenu>
                                </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn UniqueName="Title" DataField="Title" SortExpression="Title" HeaderText="Title" DataType="System.String" AutoPostBackOnFilter="True" HeaderStyle-HorizontalAlign="Left" ItemStyle-HorizontalAlign="Left"><ItemTemplate>
                                <asp:Image runat="server" ID="PasswordListImage" BorderWidth="0px" Style="vertical-align: middle; padding-right: 8px; padding-left: 3px;" ImageUrl='<%# Microsoft.VisualBasic.IIf(Not System.Web.UI.DataBinder.Eval(Container.DataItem, "PL_ImageFileName").ToString = "", "~/images/lookupimages/" & Eval("PL_ImageFileName").ToString, "~/images/bullet_key.png") %>' ToolTip='<%# System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(Eval("PasswordList"), System.Globalization.CultureInfo.CurrentCulture)) & "<br>(Tree Path = " & System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(Eval("TreePath"), System.Globalization.CultureInfo.CurrentCulture)) & ")" %>' />
                                        
                                <asp:LinkButton runat="server" ID="LinkButton1" CommandName="EditPassword" CommandArgument='<%# String.Format("{0}¿{1}¿{2}¿{3}", Eval("PasswordID"), Eval("PasswordListID"), Eval("PasswordList"), Eval("Permissions")) %>'><%# System.Web.HttpUtility.HtmlEncode(CStr(Eval("Title"))) %></asp:LinkButton>
                                
                                <asp:Image runat="server" ID="NotesImage" BorderWidth="0px" Style="vertical-align: middle;" ImageUrl='<%# Microsoft.VisualBasic.IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString Is DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString = "", "~/images/spacer.gif", "~/images/comment.png") %>' Visible='<%# Microsoft.VisualBasic.IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString Is DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString = "" Or Session.Item("Notes_Visible") = "False", "false", "true") %>' />
                                <telerik:RadToolTip runat="server" ID="RadToolTip1" TargetControlID="NotesImage" CssClass="NotesRadToolTip" RelativeTo="Element" Position="BottomCenter" Skin="Windows7" ManualClose="True" Sticky="True"><%# System.Web.HttpUtility.HtmlEncode(Eval("Notes").ToString) %></telerik:RadToolTip>
                                            
                                <asp:Image runat="server" ID="Favorite" BorderWidth="0px" Style="vertical-align: middle;" title="Favorite Password" ImageUrl='<%# Microsoft.VisualBasic.IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "FavoritePassword").ToString = "0", "~/images/spacer.gif", "~/images/favorite.png") %>' Visible='<%# Microsoft.VisualBasic.IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "FavoritePassword").ToString = "0", "false", "true") %>' />
                                            
                                <asp:ImageButton runat="server" ID="DocumentButton" BorderWidth="0px" OnClientClick="viewPasswordDocuments(this.id); return false;" hiddenValues='<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("Title"), Eval("PasswordListID"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")) %>' Style="vertical-align: middle;" ImageUrl='<%# Microsoft.VisualBasic.IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "DocumentCount").ToString = "0", "~/images/spacer.gif", "~/images/document_13x13.png") %>' Visible='<%# Microsoft.VisualBasic.IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "DocumentCount").ToString = "0", "false", "true") %>' />
                                <telerik:RadToolTip runat="server" ID="RadToolTip2" TargetControlID="DocumentButton" RelativeTo="Element" Position="BottomCenter" Skin="Windows7" AutoCloseDelay="60000">Click to view documents</telerik:RadToolTip>
                                            
                                <asp:Image runat="server" ID="LinkedPasswordButton" BorderWidth="0px" AlternateText="This password record is linked to another Password List" Style="vertical-align: middle;" ImageUrl='<%# Microsoft.VisualBasic.IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "LinkID").ToString = "", "~/images/spacer.gif", "~/images/link.png") %>' Visible='<%# Microsoft.VisualBasic.IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "LinkID").ToString Is DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "LinkID").ToString = "", "false", "true") %>' />                                            
                                
                                <asp:ImageButton runat="server" ID="IndividualPermissionsButton" BorderWidth="0px" AlternateText="Click to view Individual Permissions for the Password" OnClientClick="viewIndividualPermissions(this.id); return false;" hiddenValues='<%# String.Format("{0}¿{1}¿{2}¿{3}", Eval("PasswordList"), Eval("PasswordID"), Eval("Title"), Eval("PasswordListID")) %>' Style="vertical-align: middle;" ImageUrl='<%# IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "IndividualPermissions").ToString = "0", "~/images/spacer.gif", "~/images/useraccount_12x12.png") %>' Visible='<%# IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "IndividualPermissions").ToString = "0", "false", "true") %>' />                                            
                                              
                            </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn UniqueName="UserName" DataField="UserName" SortExpression="UserName" HeaderText="User Name" HeaderStyle-HorizontalAlign="Left" ItemStyle-HorizontalAlign="Left" AutoPostBackOnFilter="True" Visible="False"><ItemTemplate>
                                <div runat="server" id="UsernameWrapper1" style="width: 100%;">
                                <div style="margin-right: 16px; float: left;">
                                    <%# IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "UserName").ToString = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString)) %>
                                </div>

                                <div runat="server" id="d_clip_container" Visible='<%# IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "UserName").ToString = "", "false", "true") %>'>
                                    <div class="multiple" style="margin-top: 2px;" id="<%# cs_lib.XOREncryption("9119", Eval("UserName").ToString) %>" commandargument="<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", "UserName", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(CStr(Eval("PasswordList"))), Eval("PasswordListID"), System.Web.HttpUtility.HtmlEncode(Eval("Username").ToString)) %>" title="Copy UserName to clipboard"></div>
                                </div>
                                </div>
                            </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn DataField="Description" UniqueName="Description" SortExpression="Description" HeaderText="Description" DataType="System.String" AutoPostBackOnFilter="True"><ItemTemplate>
                                <%# IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "Description").ToString Is Global.System.DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "Description").ToString = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString)) %>
                                </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn DataField="GenericField1" UniqueName="GenericField1" SortExpression="GenericField1" HeaderText="Generic Field 1" DataType="System.String" AutoPostBackOnFilter="True" Visible="False"><ItemTemplate>
                                <%# IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField1").ToString = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("GenericField1").ToString)) %>
                            </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn DataField="GenericField2" UniqueName="GenericField2" SortExpression="GenericField2" HeaderText="Generic Field 2" DataType="System.String" AutoPostBackOnFilter="True" Visible="False"><ItemTemplate>
                                <%# IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField2").ToString = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("GenericField2").ToString)) %>
                            </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn DataField="GenericField3" UniqueName="GenericField3" SortExpression="GenericField3" HeaderText="Generic Field 3" DataType="System.String" AutoPostBackOnFilter="True" Visible="False"><ItemTemplate>
                                <%# IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField3").ToString = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("GenericField3").ToString)) %>
                            </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn DataField="AccountType" UniqueName="AccountType" SortExpression="AccountType" HeaderText="Account Type" DataType="System.String" AutoPostBackOnFilter="True" AllowFiltering="False" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" Visible="False"><ItemTemplate>
                                <asp:Image runat="server" ID="AccountTypeImage" BorderWidth="0px" Style="vertical-align: text-top;" ImageUrl='<%# IIf((System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString = ""), "~/images/spacer.gif", ("~/images/LookupImages/" & System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString)) %>' />
                            </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn UniqueName="URLColumn" DataField="URL" SortExpression="URL" HeaderText="URL" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" AutoPostBackOnFilter="True"><ItemTemplate>
                                <a href="javascript: MM_openBrWindow('<%# Global.System.Web.HttpUtility.HtmlAttributeEncode(Global.System.Web.HttpUtility.JavaScriptStringEncode(Global.System.Convert.ToString(Eval("URL"),Global.System.Globalization.CultureInfo.CurrentCulture)).Replace("%", "%25")) %>');" onmouseover="status=''; return true;" style="display: <%# IIf(DataBinder.Eval(Container.DataItem,"URL").ToString = "", "none", "block") %>;">
                                    <asp:Image runat="server" ID="LaunchURLImage" BorderWidth="0px" ImageUrl="/images/browser.png" Style="vertical-align: text-top;" />
                                </a>
                                <asp:Image runat="server" ID="URLFiller" BorderWidth="0px" ImageUrl="~/images/spacer.gif" title="" Visible='<%# IIf(DataBinder.Eval(Container.DataItem,"URL").ToString = "", "True", "False") %>' />
                            </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn HeaderText="Password" UniqueName="Password2" DataField="Password" AutoPostBackOnFilter="True"><ItemTemplate>
                            <div style="width: 100%;">
                                <div runat="server" id="ProvideAccessReasonFalseDiv" style="width: 100%;" Visible='<%# IIf(Eval("ProvideAccessReason") = "True", "False", "True") %>'>
                                    <asp:LinkButton runat="server" ID="MaskedPasswordButton" CssClass="wordwrap" ToolTip="Click to Show or Hide Password" OnClientClick="initiateShowHidePassword(this.id, this.innerHTML); return false;" hiddenValues='<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}¿{8}", Eval("PasswordID"), Eval("Title"), "", MaskPassword(Eval("Password").ToString()), Eval("PasswordList").ToString(), Eval("PasswordListID"), GetPasswordStrengthText2(Eval("Password").ToString()), HttpUtility.HtmlEncode(Eval("Username").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())) %>' Style="margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"><%# MaskPassword(CType(Eval("Password"),String)) %></asp:LinkButton>
                                    <div id="d_clip_container">
                                        <div class="multiple" id="<%# Global.cs_lib.XOREncryption("9119", CType(Eval("Password"),String)) %>" commandargument="<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", "Password", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("PasswordList").ToString()), Eval("PasswordListID"), System.Web.HttpUtility.HtmlEncode(Eval("Username").ToString())) %>" title="Copy password to clipboard"></div>
                                    </div>
                                </div>
                                <div runat="server" id="ProvideAccessReasonTrueDiv" style="width: 100%;" Visible='<%# IIf(Eval("ProvideAccessReason") = "True", "True", "False") %>'>
                                    <asp:LinkButton runat="server" ID="MaskedPasswordButton2" CssClass="wordwrap" ToolTip="Click to Show or Hide Password" OnClientClick="ProvideAccessReason(this.id, 'View'); return false;" hiddenValues='<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}", Eval("PasswordID"), Eval("Title").ToString(), "", MaskPassword(Eval("Password").ToString()), GetPasswordStrengthText2(Eval("Password").ToString()), HttpUtility.HtmlEncode(Eval("Username").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), HttpUtility.HtmlEncode(Eval("PasswordListID").ToString())) %>' Style="margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"><%# MaskPassword(CType(Eval("Password"),String)) %></asp:LinkButton>
                                    <div id="d_clip_container2">
                                        <div class="multiple2" id="<%# System.Web.HttpUtility.HtmlEncode(CType(Eval("PasswordID"),String)) %>" hiddenValues="<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", "Password", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Username").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("PasswordListID").ToString())) %>" title="Copy password to clipboard" onclick="ProvideAccessReason(this.id, 'Copy'); return false;"></div>
                                    </div>
                                </div>
                            </div>
                        </ItemTemplate></telerik:GridTemplateColumn><telerik:GridTemplateColumn HeaderText="Password Strength" UniqueName="PasswordStrength" AllowFiltering="False" Visible="False"><ItemTemplate>
                                <asp:Image runat="server" ID="PasswordStrengthImage" BorderWidth="0px" Style="vertical-align: middle;" ImageUrl='<%# GetPasswordStrengthImage(Eval("Password").ToString, CType(Eval("MinimumLowerCaseCharacters"),String), CType(Eval("MinimumNumericCharacters"),String), CType(Eval("MinimumSymbolCharacters"),String), CType(Eval("MinimumUpperCaseCharacters"),String), CType(Eval("PreferredPasswordLength"),String), CType(Eval("RequiresUpperAndLowerCase"),String), CType(Eval("CalculationWeightings"),String)) %>' AlternateText='<%# GetPasswordStrengthText(Eval("Password").ToString, CType(Eval("MinimumLowerCaseCharacters"),String), CType(Eval("MinimumNumericCharacters"),String), CType(Eval("MinimumSymbolCharacters"),String), CType(Eval("MinimumUpperCaseCharacters"),String), CType(Eval("PreferredPasswordLength"),String), CType(Eval("RequiresUpperAndLowerCase"),String), CType(Eval("CalculationWeightings"),String)) %>' />
                            </ItemTemplate></telerik:GridTemplateColumn><telerik:GridDateTimeColumn DataField="ExpiryDate" HeaderText="Expiry Date" SortExpression="ExpiryDate" UniqueName="ExpiryDate" DataType="System.DateTime" ItemStyle-Width="130px" HeaderStyle-Width="130px" FilterControlWidth="100px" AllowFiltering="True" Visible="False" /></Columns><NoRecordsTemplate>
                        <div>You have no Passwords tagged as favorites.</div>
                    </NoRecordsTemplate></MasterTableView></telerik:RadGrid>
                </telerik:RadAjaxPanel>
            </div>
            </div>
             <div runat="server" id="Statistics_Div" style="width: 99%; margin-top: 25px; float: left;">
             <telerik:RadAjaxPanel runat="server" ID="ChartPanel" Width="100%" Scrolling="None">
                <div class="homePageTitle"><asp:Image runat="server" ID="Image3" ImageUrl="~/images/statistics.png" ImageAlign="TextTop" />&nbsp;&nbsp;Statistics</div>

                <telerik:RadChart runat="server" ID="RadChart1" Skin="Vista" Height="320px" PlotArea-EmptySeriesMessage-TextBlock-Text="No data to display" AutoLayout="True" IntelligentLabelsEnabled="True" ChartTitle-Appearance-Visible="True" EnableViewState="False" PlotArea-EmptySeriesMessage-TextBlock-Appearance-TextProperties-Color="#F08500" Legend-Visible="True" PlotArea-Appearance-Border-Visible="False" PlotArea-YAxis-Appearance-MinorGridLines-Visible="False" Appearance-Border-Width="0.8" Appearance-Border-Color="#A5B3C5" Appearance-BarWidthPercent="65" Appearance-FillStyle-FillSettings-GradientMode="5" ChartTitle-TextBlock-Text="Most Active Users and Passwords" PlotArea-XAxis-LayoutMode="1" PlotArea-XAxis-AutoScale="False" PlotArea-XAxis-LabelStep="7" PlotArea-XAxis-Appearance-ValueFormat="6" PlotArea-XAxis-Appearance-CustomFormat="MMM dd" PlotArea-XAxis-Appearance-LabelAppearance-Position-AlignedPosition="2"><Series><telerikc:ChartSeries Name="Top Users" Type="2" Appearance-ShowLabels="False" /><telerikc:ChartSeries Name="Top Passwords" Type="2" Appearance-ShowLabels="False" /></Series></telerik:RadChart>
            
            </telerik:RadAjaxPanel>
            </div>
        </div>       

        </telerik:RadAjaxPanel>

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
        <asp:TextBox runat="server" ID="PG_SeparateWordsWith" Width="250px" Visible="False" /><asp:TextBox runat="server" ID="TheValue" style="display: none;" />
        <asp:TextBox runat="server" ID="ObjectID" style="display: none;" />
        <asp:TextBox runat="server" ID="ObjectValue" style="display: none;" />
        <asp:TextBox runat="server" ID="PasswordID" style="display: none;" />
        <asp:LinkButton runat="server" ID="GetValueButton" CssClass="stLink" CausesValidation="False" style="display: none;" /> 
        <asp:LinkButton runat="server" ID="OneTimeAccessButton" CssClass="stLink" CausesValidation="False" style="display: none;" />        
        <input type="hidden" runat="server" id="hiddenPasswordField" />
        <a runat="server" id="PasswordViewedLink" HRef="#" OnServerClick="AddPasswordViewedEvent"></a>
        <a runat="server" id="AddAuditLink" HRef="#" OnServerClick="AddAuditEvent"></a>
        <div runat="server" id="PopUpMessage" class="popupmessage"></div>
    </div>
    </form>
</body>
</html>