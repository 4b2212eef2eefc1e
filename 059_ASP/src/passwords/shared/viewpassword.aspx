<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="viewpassword.aspx.vb" Inherits="passwords_shared_viewpassword" %>


<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1"><link runat="server" Href="~/App_Themes/stylesheetv6.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/ZeroClipboard.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library.min.js"></script>
<script type="text/javascript" src="/App_JScript/jquery-1.8.2.min.js"></script>
    <title runat="server">Passwordstate</title>
     <style type="text/css">
        html,body,form 
        { 
        	/* We need to change the autoflow here compare to stylesheetv6.css as we are using a table to wrap all content so the Password Strength image will scroll with the page. 
               To ensure the image scrolls we need 'position: absolute' on the wrapping table */
	        overflow: auto; 
	        height: 100%;
            margin: 0;
            padding: 0;
        } 
        .multiple { float: left; width: 14px; height: 14px; border: 1px solid #999; cursor: pointer; }
    </style>
    <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">
<script type="text/javascript">
function Close_Window(refresh) {
    if (refresh && window.opener) { window.opener.location.reload(); }
    window.close();
}
// Copy buttons: the commandargument's first field names the value (Username, Password, GenericFieldNPassword), which
// the hidden Original... box holds. The copy is audited by AddAuditLink's postback with the commandargument.
document.addEventListener('click', function (e) {
    var div = e.target;
    if (div.className != 'multiple') return;
    navigator.clipboard.writeText(document.getElementById('Original' + div.getAttribute('commandargument').split('¿')[0]).value).then(function () {
        document.getElementById('hiddenPasswordField').value = div.getAttribute('commandargument');
        __doPostBack('AddAuditLink', '');
    });
});
</script>
</telerik:RadCodeBlock></head>
<body>
    <form runat="server" id="form1">
    <telerik:RadScriptManager runat="server" ID="RadScriptManager1" />
    <telerik:RadAjaxManager runat="server" ID="RadAjaxManager1"><AjaxSettings><telerik:AjaxSetting AjaxControlID="VisibilityButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadAjaxPanel1" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="GenericField1VisibilityButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadAjaxPanel1" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="GenericField2VisibilityButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadAjaxPanel1" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="GenericField3VisibilityButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadAjaxPanel1" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="GenericField4VisibilityButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadAjaxPanel1" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="GenericField5VisibilityButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadAjaxPanel1" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="GenericField6VisibilityButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadAjaxPanel1" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="GenericField7VisibilityButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadAjaxPanel1" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="GenericField8VisibilityButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadAjaxPanel1" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="GenericField9VisibilityButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadAjaxPanel1" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="GenericField10VisibilityButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadAjaxPanel1" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="CopyClipboard"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="AddAuditLink" /><telerik:AjaxUpdatedControl ControlID="hiddenPasswordField" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="CopyClipboard2"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="AddAuditLink" /><telerik:AjaxUpdatedControl ControlID="hiddenPasswordField" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="Password"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="ConfirmPassword" UpdatePanelRenderMode="Inline" /><telerik:AjaxUpdatedControl ControlID="BadPasswordImage" UpdatePanelRenderMode="Inline" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="SaveButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadAjaxPanel1" UpdatePanelRenderMode="Inline" /><telerik:AjaxUpdatedControl ControlID="SaveButton" UpdatePanelRenderMode="Inline" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="QueryADButton"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="CheckPasswordButton" UpdatePanelRenderMode="Inline" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="ImageComboBox"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="DomainorHostField" UpdatePanelRenderMode="Inline" /></UpdatedControls></telerik:AjaxSetting></AjaxSettings></telerik:RadAjaxManager>

   <table cellpadding="0" cellspacing="0" border="0" style="position: absolute; width: 620px;">
   <tr>
    <td valign="top">

   <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel runat="server" ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel" style="overflow: hidden;">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
            <div id="paddingContainer" class="paddingContainer">
    <div class="title"><asp:Image runat="server" ID="Image2" ImageUrl="~/images/nav-osc.png" ImageAlign="Baseline" />&nbsp;View Password</div> 
    <div class="line" style="width: 180px;"></div>  

        <telerik:RadCodeBlock runat="server" ID="RadCodeBlock2">
            This password record belongs to the <strong>'<%= Global.System.Web.HttpUtility.HtmlEncode(Session("PasswordList")) %>'</strong> Password List&nbsp;<asp:Label runat="server" ID="TreePath" Text="" />.<br /><br /><br />
        </telerik:RadCodeBlock>

        <telerik:RadAjaxPanel runat="server" ID="RadAjaxPanel1">
        <div id="wrapper" style="width: 100%; text-align: left;">

           <telerik:RadTabStrip runat="server" ID="RadTabStrip1" Orientation="HorizontalTop" Width="575px" Height="100%" SelectedIndex="0" MultiPageID="RadMultiPage1" Skin="Metro" CausesValidation="False"><Tabs><telerik:RadTab Text="Password Details" /><telerik:RadTab Text="Notes" /></Tabs></telerik:RadTabStrip>
        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->
        <telerik:RadMultiPage runat="server" ID="RadMultiPage1" SelectedIndex="0" Width="570px" CssClass="multiPage" BorderStyle="Solid" BorderWidth="2px" BorderColor="#DFE9F5">

        <!-- Beginning of Password Details Tab -->
        
        <telerik:RadPageView runat="server" ID="PasswordDetailsPage">
            <div style="padding-left: 15px; padding-right: 15px; padding-top: 15px; padding-bottom: 0px;">
                
            <div runat="server" id="TitleDiv" style="height: 30px;">
                <div style="float: left; width: 140px;"><asp:Label runat="server" ID="Label7" Text="Title: " /></div>
                <div style="float: left;"><asp:Label runat="server" ID="Title_Field" Text="" /></div>
            </div>
            <div runat="server" id="UserNameDiv" style="height: 30px;">
                <table cellpadding="0" cellspacing="0" border="0">
                    <tr>
                    <td>
                        <div style="float: left; width: 140px;"><asp:Label runat="server" ID="Label9" Text="Username: " /></div>
                    </td>
                    <td>
                        <div style="float: left; margin-right: 20px;"><asp:Label runat="server" ID="Username" Text="" /></div>
                        <div runat="server" id="d_clip_container2">
								<div runat="server" id="CopyClipboard2" class="multiple" title="Copy UserName to clipboard" commandargument="Username¿Filler_So_Split_Works_In_ZeroClipboard.js"></div>
						</div>
                    </td>
                    </tr>
                </table>
            </div>
            <div runat="server" id="DescriptionDiv" style="height: 30px;">
                <div style="float: left; width: 140px;"><asp:Label runat="server" ID="Label10" Text="Description: " /></div>
                <div style="float: left;"><asp:Label runat="server" ID="Description" Text="" /></div>
            </div>
            <div runat="server" id="AccountTypeDiv" style="height: 30px;">
                <div style="float: left; width: 140px;"><asp:Label runat="server" ID="Label14" Text="Account Type: " /></div>
                <div style="float: left; width: 350px;">
                    <asp:Image runat="server" ID="NodeImage" ImageAlign="AbsMiddle" Visible="False" />
                    <asp:Label runat="server" ID="AccountType" Text="" />
                 </div>
            </div>
            
            <div runat="server" id="GenericField1Div" style="height: 30px;">
                <div style="float: left; width: 140px;"><asp:Label runat="server" ID="GenericField1Label" Text="Generic Field 1: " />:</div>

                <!-- Standard Label -->
                <div runat="server" id="GenericField1TextDiv">
                    <div style="float: left;"><asp:Label runat="server" ID="GenericField1" Text="" /></div>
                </div>

                <!-- Password Label -->
                <div runat="server" id="GenericField1PasswordDiv">
                    <table cellpadding="0" cellspacing="0" border="0">
                        <tr>
                            <td>
                                <asp:Label runat="server" ID="GenericField1Password" Text="" style="padding-right: 10px;" />
                            </td>
                            <td>
                                <table cellpadding="0" cellspacing="0" border="0">
                                    <tr>
                                        <td valign="top">
                                            <div runat="server" id="d_clip_container3">
                                                <div runat="server" id="CopyClipboard3" class="multiple" passwordvalue="" title="Copy to clipboard" commandargument="GenericField1Password¿Filler_So_Split_Works_In_ZeroClipboard.js" style="margin-left: 4px; margin-top: 2px;"></div>
                                            </div>
                                        </td>
                                        <td valign="top">
                                            <asp:ImageButton runat="server" ID="GenericField1VisibilityButton" ImageUrl="~/images/zoomin.png" ToolTip="Click to toggle password visibility" TabIndex="101" CausesValidation="False" Style="margin-top: 2px; margin-left: 4px;" />&nbsp;</td>
                                    </tr>
                                </table>
                            </td>
                        </tr>
                    </table>
                </div>                
            </div>

            <div runat="server" id="GenericField2Div" style="height: 30px;">
                <div style="float: left; width: 140px;"><asp:Label runat="server" ID="GenericField2Label" Text="Generic Field 2: " />:</div>

                <!-- Standard Label -->
                <div runat="server" id="GenericField2TextDiv">
                    <div style="float: left;"><asp:Label runat="server" ID="GenericField2" Text="" /></div>
                </div>

                <!-- Password Label -->
                <div runat="server" id="GenericField2PasswordDiv">
                    <table cellpadding="0" cellspacing="0" border="0">
                        <tr>
                            <td>
                                <asp:Label runat="server" ID="GenericField2Password" Text="" style="padding-right: 10px;" />
                            </td>
                            <td>
                                <table cellpadding="0" cellspacing="0" border="0">
                                    <tr>
                                        <td valign="top">
                                            <div runat="server" id="d_clip_container4">
                                                <div runat="server" id="CopyClipboard4" class="multiple" passwordvalue="" title="Copy to clipboard" commandargument="GenericField2Password¿Filler_So_Split_Works_In_ZeroClipboard.js" style="margin-left: 4px; margin-top: 2px;"></div>
                                            </div>
                                        </td>
                                        <td valign="top">
                                            <asp:ImageButton runat="server" ID="GenericField2VisibilityButton" ImageUrl="~/images/zoomin.png" ToolTip="Click to toggle password visibility" TabIndex="101" CausesValidation="False" Style="margin-top: 2px; margin-left: 4px;" />&nbsp;</td>
                                    </tr>
                                </table>
                            </td>
                        </tr>
                    </table>
                </div>                
            </div>

            <div runat="server" id="GenericField3Div" style="height: 30px;">
                <div style="float: left; width: 140px;"><asp:Label runat="server" ID="GenericField3Label" Text="Generic Field 3: " />:</div>

                <!-- Standard Label -->
                <div runat="server" id="GenericField3TextDiv">
                    <div style="float: left;"><asp:Label runat="server" ID="GenericField3" Text="" /></div>
                </div>

                <!-- Password Label -->
                <div runat="server" id="GenericField3PasswordDiv">
                    <table cellpadding="0" cellspacing="0" border="0">
                        <tr>
                            <td>
                                <asp:Label runat="server" ID="GenericField3Password" Text="" style="padding-right: 10px;" />
                            </td>
                            <td>
                                <table cellpadding="0" cellspacing="0" border="0">
                                    <tr>
                                        <td valign="top">
                                            <div runat="server" id="d_clip_container5">
                                                <div runat="server" id="CopyClipboard5" class="multiple" passwordvalue="" title="Copy to clipboard" commandargument="GenericField3Password¿Filler_So_Split_Works_In_ZeroClipboard.js" style="margin-left: 4px; margin-top: 2px;"></div>
                                            </div>
                                        </td>
                                        <td valign="top">
                                            <asp:ImageButton runat="server" ID="GenericField3VisibilityButton" ImageUrl="~/images/zoomin.png" ToolTip="Click to toggle password visibility" TabIndex="101" CausesValidation="False" Style="margin-top: 2px; margin-left: 4px;" />&nbsp;</td>
                                        </tr>
                                </table>
                            </td>
                        </tr>
                    </table>
                </div>                
            </div>

            <div runat="server" id="GenericField4Div" style="height: 30px;">
                <div style="float: left; width: 140px;"><asp:Label runat="server" ID="GenericField4Label" Text="Generic Field 4: " />:</div>

                <!-- Standard Label -->
                <div runat="server" id="GenericField4TextDiv">
                    <div style="float: left;"><asp:Label runat="server" ID="GenericField4" Text="" /></div>
                </div>

                <!-- Password Label -->
                <div runat="server" id="GenericField4PasswordDiv">
                    <table cellpadding="0" cellspacing="0" border="0">
                        <tr>
                            <td>
                                <asp:Label runat="server" ID="GenericField4Password" Text="" style="padding-right: 10px;" />
                            </td>
                            <td>
                                <table cellpadding="0" cellspacing="0" border="0">
                                    <tr>
                                        <td valign="top">
                                            <div runat="server" id="d_clip_container6">
                                                <div runat="server" id="CopyClipboard6" class="multiple" passwordvalue="" title="Copy to clipboard" commandargument="GenericField4Password¿Filler_So_Split_Works_In_ZeroClipboard.js" style="margin-left: 4px; margin-top: 2px;"></div>
                                            </div>
                                        </td>
                                        <td valign="top">
                                            <asp:ImageButton runat="server" ID="GenericField4VisibilityButton" ImageUrl="~/images/zoomin.png" ToolTip="Click to toggle password visibility" TabIndex="101" CausesValidation="False" Style="margin-top: 2px; margin-left: 4px;" />&nbsp;</td>
                                    </tr>
                                </table>
                            </td>
                        </tr>
                    </table>
                </div>                
            </div>

            <div runat="server" id="GenericField5Div" style="height: 30px;">
                <div style="float: left; width: 140px;"><asp:Label runat="server" ID="GenericField5Label" Text="Generic Field 5: " />:</div>

                <!-- Standard Label -->
                <div runat="server" id="GenericField5TextDiv">
                    <div style="float: left;"><asp:Label runat="server" ID="GenericField5" Text="" /></div>
                </div>

                <!-- Password Label -->
                <div runat="server" id="GenericField5PasswordDiv">
                    <table cellpadding="0" cellspacing="0" border="0">
                        <tr>
                            <td>
                                <asp:Label runat="server" ID="GenericField5Password" Text="" style="padding-right: 10px;" />
                            </td>
                            <td>
                                <table cellpadding="0" cellspacing="0" border="0">
                                    <tr>
                                        <td valign="top">
                                            <div runat="server" id="d_clip_container7">
                                                <div runat="server" id="CopyClipboard7" class="multiple" passwordvalue="" title="Copy to clipboard" commandargument="GenericField5Password¿Filler_So_Split_Works_In_ZeroClipboard.js" style="margin-left: 4px; margin-top: 2px;"></div>
                                            </div>
                                        </td>
                                        <td valign="top">
                                            <asp:ImageButton runat="server" ID="GenericField5VisibilityButton" ImageUrl="~/images/zoomin.png" ToolTip="Click to toggle password visibility" TabIndex="101" CausesValidation="False" Style="margin-top: 2px; margin-left: 4px;" />&nbsp;</td>
                                      </tr>
                                </table>
                            </td>
                        </tr>
                    </table>
                </div>                
            </div>

            <div runat="server" id="GenericField6Div" style="height: 30px;">
                <div style="float: left; width: 140px;"><asp:Label runat="server" ID="GenericField6Label" Text="Generic Field 6: " />:</div>

                <!-- Standard Label -->
                <div runat="server" id="GenericField6TextDiv">
                    <div style="float: left;"><asp:Label runat="server" ID="GenericField6" Text="" /></div>
                </div>

                <!-- Password Label -->
                <div runat="server" id="GenericField6PasswordDiv">
                    <table cellpadding="0" cellspacing="0" border="0">
                        <tr>
                            <td>
                                <asp:Label runat="server" ID="GenericField6Password" Text="" style="padding-right: 10px;" />
                            </td>
                            <td>
                                <table cellpadding="0" cellspacing="0" border="0">
                                    <tr>
                                        <td valign="top">
                                            <div runat="server" id="d_clip_container8">
                                                <div runat="server" id="CopyClipboard8" class="multiple" passwordvalue="" title="Copy to clipboard" commandargument="GenericField6Password¿Filler_So_Split_Works_In_ZeroClipboard.js" style="margin-left: 4px; margin-top: 2px;"></div>
                                            </div>
                                        </td>
                                        <td valign="top">
                                            <asp:ImageButton runat="server" ID="GenericField6VisibilityButton" ImageUrl="~/images/zoomin.png" ToolTip="Click to toggle password visibility" TabIndex="101" CausesValidation="False" Style="margin-top: 2px; margin-left: 4px;" />&nbsp;</td>
                                       </tr>
                                </table>
                            </td>
                        </tr>
                    </table>
                </div>                
            </div>

            <div runat="server" id="GenericField7Div" style="height: 30px;">
                <div style="float: left; width: 140px;"><asp:Label runat="server" ID="GenericField7Label" Text="Generic Field 7: " />:</div>

                <!-- Standard Label -->
                <div runat="server" id="GenericField7TextDiv">
                    <div style="float: left;"><asp:Label runat="server" ID="GenericField7" Text="" /></div>
                </div>

                <!-- Password Label -->
                <div runat="server" id="GenericField7PasswordDiv">
                    <table cellpadding="0" cellspacing="0" border="0">
                        <tr>
                            <td>
                                <asp:Label runat="server" ID="GenericField7Password" Text="" style="padding-right: 10px;" />
                            </td>
                            <td>
                                <table cellpadding="0" cellspacing="0" border="0">
                                    <tr>
                                        <td valign="top">
                                            <div runat="server" id="d_clip_container9">
                                                <div runat="server" id="CopyClipboard9" class="multiple" passwordvalue="" title="Copy to clipboard" commandargument="GenericField7Password¿Filler_So_Split_Works_In_ZeroClipboard.js" style="margin-left: 4px; margin-top: 2px;"></div>
                                            </div>
                                        </td>
                                        <td valign="top">
                                            <asp:ImageButton runat="server" ID="GenericField7VisibilityButton" ImageUrl="~/images/zoomin.png" ToolTip="Click to toggle password visibility" TabIndex="101" CausesValidation="False" Style="margin-top: 2px; margin-left: 4px;" />&nbsp;</td>
                                          </tr>
                                </table>
                            </td>
                        </tr>
                    </table>
                </div>                
            </div>

            <div runat="server" id="GenericField8Div" style="height: 30px;">
                <div style="float: left; width: 140px;"><asp:Label runat="server" ID="GenericField8Label" Text="Generic Field 8: " />:</div>

                <!-- Standard Label -->
                <div runat="server" id="GenericField8TextDiv">
                    <div style="float: left;"><asp:Label runat="server" ID="GenericField8" Text="" /></div>
                </div>

                <!-- Password Label -->
                <div runat="server" id="GenericField8PasswordDiv">
                    <table cellpadding="0" cellspacing="0" border="0">
                        <tr>
                            <td>
                                <asp:Label runat="server" ID="GenericField8Password" Text="" style="padding-right: 10px;" />
                            </td>
                            <td>
                                <table cellpadding="0" cellspacing="0" border="0">
                                    <tr>
                                        <td valign="top">
                                            <div runat="server" id="d_clip_container10">
                                                <div runat="server" id="CopyClipboard10" class="multiple" passwordvalue="" title="Copy to clipboard" commandargument="GenericField8Password¿Filler_So_Split_Works_In_ZeroClipboard.js" style="margin-left: 4px; margin-top: 2px;"></div>
                                            </div>
                                        </td>
                                        <td valign="top">
                                            <asp:ImageButton runat="server" ID="GenericField8VisibilityButton" ImageUrl="~/images/zoomin.png" ToolTip="Click to toggle password visibility" TabIndex="101" CausesValidation="False" Style="margin-top: 2px; margin-left: 4px;" />&nbsp;</td>
                                    </tr>
                                </table>
                            </td>
                        </tr>
                    </table>
                </div>                
            </div>

            <div runat="server" id="GenericField9Div" style="height: 30px;">
                <div style="float: left; width: 140px;"><asp:Label runat="server" ID="GenericField9Label" Text="Generic Field 9: " />:</div>

                <!-- Standard Label -->
                <div runat="server" id="GenericField9TextDiv">
                    <div style="float: left;"><asp:Label runat="server" ID="GenericField9" Text="" /></div>
                </div>

                <!-- Password Label -->
                <div runat="server" id="GenericField9PasswordDiv">
                    <table cellpadding="0" cellspacing="0" border="0">
                        <tr>
                            <td>
                                <asp:Label runat="server" ID="GenericField9Password" Text="" style="padding-right: 10px;" />
                            </td>
                            <td>
                                <table cellpadding="0" cellspacing="0" border="0">
                                    <tr>
                                        <td valign="top">
                                            <div runat="server" id="d_clip_container11">
                                                <div runat="server" id="CopyClipboard11" class="multiple" passwordvalue="" title="Copy to clipboard" commandargument="GenericField9Password¿Filler_So_Split_Works_In_ZeroClipboard.js" style="margin-left: 4px; margin-top: 2px;"></div>
                                            </div>
                                        </td>
                                        <td valign="top">
                                            <asp:ImageButton runat="server" ID="GenericField9VisibilityButton" ImageUrl="~/images/zoomin.png" ToolTip="Click to toggle password visibility" TabIndex="101" CausesValidation="False" Style="margin-top: 2px; margin-left: 4px;" />&nbsp;</td>
                                    </tr>
                                </table>
                            </td>
                        </tr>
                    </table>
                </div>                
            </div>

            <div runat="server" id="GenericField10Div" style="height: 30px;">
                <div style="float: left; width: 140px;"><asp:Label runat="server" ID="GenericField10Label" Text="Generic Field 1: " />:</div>

                <!-- Standard Label -->
                <div runat="server" id="GenericField10TextDiv">
                    <div style="float: left;"><asp:Label runat="server" ID="GenericField10" Text="" /></div>
                </div>

                <!-- Password Label -->
                <div runat="server" id="GenericField10PasswordDiv">
                    <table cellpadding="0" cellspacing="0" border="0">
                        <tr>
                            <td>
                                <asp:Label runat="server" ID="GenericField10Password" Text="" style="padding-right: 10px;" />
                            </td>
                            <td>
                                <table cellpadding="0" cellspacing="0" border="0">
                                    <tr>
                                        <td valign="top">
                                            <div runat="server" id="d_clip_container12">
                                                <div runat="server" id="CopyClipboard12" class="multiple" passwordvalue="" title="Copy to clipboard" commandargument="GenericField10Password¿Filler_So_Split_Works_In_ZeroClipboard.js" style="margin-left: 4px; margin-top: 2px;"></div>
                                            </div>
                                        </td>
                                        <td valign="top">
                                            <asp:ImageButton runat="server" ID="GenericField10VisibilityButton" ImageUrl="~/images/zoomin.png" ToolTip="Click to toggle password visibility" TabIndex="101" CausesValidation="False" Style="margin-top: 2px; margin-left: 4px;" />&nbsp;</td>
                                    </tr>
                                </table>
                            </td>
                        </tr>
                    </table>
                </div>                
            </div>
           
            <div runat="server" id="URLDiv" style="height: 30px;">
                <div style="float: left; width: 140px;"><asp:Label runat="server" ID="Label16" Text="URL: " /></div>
                <div style="float: left;"><asp:Label runat="server" ID="URL" Text="" /></div>
            </div>

            <div runat="server" id="ExpiryDateDiv" style="height: 30px;">
                <div style="float: left; width: 140px;"><asp:Label runat="server" ID="Label18" Text="Expiry Date: " /></div>

                <div style="float: left;"><asp:Label runat="server" ID="ExpiryDate" Text="" />
                </div>
            </div>


            <div runat="server" id="line1" class="line" style="width: 442px; position: relative; margin-top: 5px; padding-bottom: 5px;"></div>

            <div runat="server" id="PasswordDiv" style="height: 30px;">
                <div style="margin-top: 3px;">
                    <div style="float: left;">
                        <asp:Label runat="server" ID="Label17" Text="Password: " />
                        <asp:Label runat="server" ID="Password" Text="" style="padding-right: 10px;" />
                    </div>
                    <div runat="server" id="d_clip_container">
                        <div runat="server" id="CopyClipboard" class="multiple" passwordvalue="" title="Copy to clipboard" commandargument="Password¿Filler_So_Split_Works_In_ZeroClipboard.js" style="margin-left: 6px;"></div>
                    </div>

                    <asp:ImageButton runat="server" ID="VisibilityButton" ImageUrl="~/images/zoomin.png" ToolTip="Click to toggle password visibility" CausesValidation="False" style="margin-left: 4px;" />&nbsp;
                </div>               
            </div>

            <div runat="server" id="BadPasswordDiv" style="height: 27px; width: 270px; display: none; float: left;">
                <div style="float: left; width: 140px; height: 27px;"><asp:Label runat="server" ID="Label2" Text="Password Strength" Height="27px" /></div>
                <asp:Image runat="server" ID="BadPasswordImage" ImageUrl="/images/spacer.gif" ImageAlign="AbsMiddle" CausesValidation="false" />
            </div>
            
            <div runat="server" id="PasswordStrengthDiv" style="height: 27px; width: 270px; z-index: 10; float: left;">
                <div style="float: left; width: 140px; height: 27px;"><asp:Label runat="server" ID="Label1" Text="Password Strength" Height="27px" /></div>
                <asp:Image runat="server" ID="MainPasswordStrengthImage" ImageUrl="~/images/pstrength0_l.png" ImageAlign="AbsMiddle" CausesValidation="false" />
            </div>            

            <div runat="server" id="PasswordComplianceStrengthDiv" style="height: 27px; float: left; padding-right: 20px;">
                <div style="float: left; width: 130px; height: 27px;"><asp:Label runat="server" ID="Label12" Text="Compliance Strength" Height="27px" /></div>
                <asp:Image runat="server" ID="PasswordComplianceStrengthImage" ImageUrl="~/images/pstrength3_l.png" ImageAlign="AbsMiddle" CausesValidation="false" style="float: left;" />                         
            </div>   
                   
            <div runat="server" id="StrengthStatusDiv" style="color: #f08500; float: left; position: relative; width: 530px;">
                <asp:Label runat="server" ID="BadPasswordLabel" />
            </div>

            <div runat="server" id="line2" class="line" style="float: left; width: 510px; position: relative; margin-top: 10px; margin-bottom: 15px;"></div>

            <div style="float: left; position: relative;">
                <div style="float: left;">
                    <div runat="server" id="AllowExportDiv" style="float: left;">
                        <asp:CheckBox runat="server" ID="AllowExport" Checked="True" Enabled="False" /> Allow Password Export 
                    </div>

                    <asp:Image runat="server" ID="ComplianceMandatoryImage" ImageUrl="~/images/enabled.png" ImageAlign="AbsMiddle" CausesValidation="false" style="padding-left: 10px;" />
                    <asp:Label runat="server" ID="Label13" Text="Compliance Mandatory" />

                    <asp:Image runat="server" ID="PreventBadPasswordUseImage" ImageUrl="~/images/enabled.png" ImageAlign="AbsMiddle" CausesValidation="false" style="padding-left: 10px;" />
                    <asp:Label runat="server" ID="Label3" Text="Prevent Bad Password Usage" />
                </div>         
            </div>

            </div>

             <div runat="server" id="bottomPositionDiv" style="height: 1px; float: left; width: 510px; position: relative; margin-top: 10px; margin-bottom: 15px;"></div>
        </telerik:RadPageView>

        <!-- End of Password Details Tab -->

        <!-- Beginning of Notes Tab (need background White and style settings so ajaxToolkit:PasswordStrength doesn't show cross tab. Also have code behind for height setting as well)-->
        <telerik:RadPageView runat="server" ID="NotesPage" style="position: absolute; background-color: White; z-index: 100;">
            <div style="padding-left: 12px; padding-right: 7px;">

                <div runat="server" id="NotesDiv" style="padding-top: 7px;">
                <telerik:RadEditor runat="server" ID="RadEditor1" Skin="Metro" ToolsFile="~/App_Data/RadEditorToolbarSmall.xml" ToolbarMode="1" MaxTextLength="8000" NewLineMode="4" StripFormattingOnPaste="8" OnClientLoad="OnClientLoad" EditModes="Preview" style="position: absolute;" />
                </div>
                                    
            </div>
        </telerik:RadPageView>

        <!-- End of Notes Tab -->  
                 
        </telerik:RadMultiPage> 

             <br />
            <div runat="server" id="ButtonsDiv" style="width: 555px; height: 35px;"> <!-- Height needed here otherwise the click surface area of Copy to Clipboard was significantly smaller without it -->
                <asp:LinkButton runat="server" ID="CloseButton" CssClass="stLink" CausesValidation="False">Close</asp:LinkButton>
            </div>
        </div>
       </telerik:RadAjaxPanel>
     </div>
            </div>
     </telerik:RadAjaxPanel>
    </div>
    </td>
    </tr>
    </table>

    <!-- Beginning Hidden Fields -->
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
    <asp:TextBox runat="server" ID="PG_SeparateWordsWith" Width="250px" Visible="False" />
    <asp:TextBox runat="server" ID="OriginalPassword" style="display: none;" />    
    <asp:TextBox runat="server" ID="OriginalGenericField1Password" style="display: none;" />    
    <asp:TextBox runat="server" ID="OriginalGenericField2Password" style="display: none;" />    
    <asp:TextBox runat="server" ID="OriginalGenericField3Password" style="display: none;" />    
    <asp:TextBox runat="server" ID="OriginalGenericField4Password" style="display: none;" />    
    <asp:TextBox runat="server" ID="OriginalGenericField5Password" style="display: none;" />    
    <asp:TextBox runat="server" ID="OriginalGenericField6Password" style="display: none;" />    
    <asp:TextBox runat="server" ID="OriginalGenericField7Password" style="display: none;" />    
    <asp:TextBox runat="server" ID="OriginalGenericField8Password" style="display: none;" />    
    <asp:TextBox runat="server" ID="OriginalGenericField9Password" style="display: none;" />    
    <asp:TextBox runat="server" ID="OriginalGenericField10Password" style="display: none;" />    
    <asp:TextBox runat="server" ID="OriginalUsername" Width="250px" style="display: none;" />     
    <asp:TextBox runat="server" ID="BadPasswords" Width="250px" style="display: none;" />  
    <asp:TextBox runat="server" ID="BadPasswordFound" Width="250px" style="display: none;" />
    <asp:TextBox runat="server" ID="PasswordVisible" Width="250px" style="display: none;" /> 
    <asp:TextBox runat="server" ID="UsernameVisible" Width="250px" style="display: none;" /> 
    <asp:TextBox runat="server" ID="PasswordStrengthVisible" Width="250px" style="display: none;" />
    <asp:CheckBox runat="server" ID="GenericField1_Visible" Visible="False" />
    <asp:CheckBox runat="server" ID="GenericField2_Visible" Visible="False" />
    <asp:CheckBox runat="server" ID="GenericField3_Visible" Visible="False" />
    <asp:CheckBox runat="server" ID="GenericField4_Visible" Visible="False" />
    <asp:CheckBox runat="server" ID="GenericField5_Visible" Visible="False" />
    <asp:CheckBox runat="server" ID="GenericField6_Visible" Visible="False" />
    <asp:CheckBox runat="server" ID="GenericField7_Visible" Visible="False" />
    <asp:CheckBox runat="server" ID="GenericField8_Visible" Visible="False" />
    <asp:CheckBox runat="server" ID="GenericField9_Visible" Visible="False" />
    <asp:CheckBox runat="server" ID="GenericField10_Visible" Visible="False" />
    <asp:TextBox runat="server" ID="GenericField1FieldType" Visible="False" Text="1" />
    <asp:TextBox runat="server" ID="GenericField2FieldType" Visible="False" Text="1" />
    <asp:TextBox runat="server" ID="GenericField3FieldType" Visible="False" Text="1" />
    <asp:TextBox runat="server" ID="GenericField4FieldType" Visible="False" Text="1" />
    <asp:TextBox runat="server" ID="GenericField5FieldType" Visible="False" Text="1" />
    <asp:TextBox runat="server" ID="GenericField6FieldType" Visible="False" Text="1" />
    <asp:TextBox runat="server" ID="GenericField7FieldType" Visible="False" Text="1" />
    <asp:TextBox runat="server" ID="GenericField8FieldType" Visible="False" Text="1" />
    <asp:TextBox runat="server" ID="GenericField9FieldType" Visible="False" Text="1" />
    <asp:TextBox runat="server" ID="GenericField10FieldType" Visible="False" Text="1" />
    <!-- End Hidden Fields -->
    
     <!-- AddAuditLink, in this instance, is only used to help display the popup message as we don't need to add an audit record to the database for copying a password to the clipboard. -->
    <input type="hidden" runat="server" id="hiddenPasswordField" />
    <input type="hidden" runat="server" id="hidingClass" />
    <input type="hidden" runat="server" id="DomainorHostField" />
    <asp:LinkButton runat="server" ID="AddAuditLink" CausesValidation="False" />

    <div runat="server" id="PopUpMessage" class="popupmessage"></div> 
    </form>
</body>
</html>