<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="edittbapassword.aspx.vb" Inherits="passwords_Shared_edittbapassword" EnableViewState="true" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
	<link rel="stylesheet" type="text/css" href="~/App_Themes/stylesheet.css" />
<script type="text/javascript" src="/App_JScript/jquery-1.4.4.min.js"></script>
	<title></title>
<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
	<script type="text/javascript">
	            var BrowserHeight = <%= Session("BrowserHeight") %>;

	            function TBA_ExpiresNever_Clicked(sender, args) {
	                var TBA_Expires_In_Days_Enabled = $find("<%=TBA_Expires_In_Days.ClientID %>");
	                var TBA_Expires_In_Hours_Enabled = $find("<%=TBA_Expires_In_Hours.ClientID %>");
	                var TBA_Expires_In_Minutes_Enabled = $find("<%=TBA_Expires_In_Minutes.ClientID %>");
	                TBA_Expires_In_Days_Enabled.set_enabled(false);
	                TBA_Expires_In_Hours_Enabled.set_enabled(false);
	                TBA_Expires_In_Minutes_Enabled.set_enabled(false);
	                var TBA_Expires_At_Time_Enabled = $find("<%=TBA_Expires_At_Time.ClientID %>");
	                var TBA_Expires_At_Date_Enabled = $find("<%=TBA_Expires_At_Date.ClientID %>");
	                TBA_Expires_At_Time_Enabled.set_enabled(false);
	                TBA_Expires_At_Date_Enabled.set_enabled(false);
	            }

	            function TBA_ExpiresIn_Clicked(sender, args) {
	                var TBA_Expires_In_Days_Enabled = $find("<%=TBA_Expires_In_Days.ClientID %>");
	                var TBA_Expires_In_Hours_Enabled = $find("<%=TBA_Expires_In_Hours.ClientID %>");
	                var TBA_Expires_In_Minutes_Enabled = $find("<%=TBA_Expires_In_Minutes.ClientID %>");
	                TBA_Expires_In_Days_Enabled.set_enabled(true);
	                TBA_Expires_In_Hours_Enabled.set_enabled(true);
	                TBA_Expires_In_Minutes_Enabled.set_enabled(true);
	                var TBA_Expires_At_Time_Enabled = $find("<%=TBA_Expires_At_Time.ClientID %>");
	                var TBA_Expires_At_Date_Enabled = $find("<%=TBA_Expires_At_Date.ClientID %>");
	                TBA_Expires_At_Time_Enabled.set_enabled(false);
	                TBA_Expires_At_Date_Enabled.set_enabled(false);
	                TBA_Expires_In_Days_Enabled.focus();
	            }

	            function TBA_ExpiresAt_Clicked(sender, args) {
	                var TBA_Expires_In_Days_Enabled = $find("<%=TBA_Expires_In_Days.ClientID %>");
	                var TBA_Expires_In_Hours_Enabled = $find("<%=TBA_Expires_In_Hours.ClientID %>");
	                var TBA_Expires_In_Minutes_Enabled = $find("<%=TBA_Expires_In_Minutes.ClientID %>");
	                TBA_Expires_In_Days_Enabled.set_enabled(false);
	                TBA_Expires_In_Hours_Enabled.set_enabled(false);
	                TBA_Expires_In_Minutes_Enabled.set_enabled(false);
	                var TBA_Expires_At_Time_Enabled = $find("<%=TBA_Expires_At_Time.ClientID %>");
	                var TBA_Expires_At_Date_Enabled = $find("<%=TBA_Expires_At_Date.ClientID %>");
	                TBA_Expires_At_Time_Enabled.set_enabled(true);
	                TBA_Expires_At_Date_Enabled.set_enabled(true);
	                TBA_Expires_At_Time_Enabled.focus();
	            }
        </script>
	<script type="text/javascript">
	            function Cancel_Clicked() { window.close(); }
	            // After saving: the page that opened this window shows the change.
	            function CloseAndRebind() {
	                if (window.opener) { window.opener.location.href = window.opener.location.href; }
	                window.close();
	            }
	</script>
	</telerik:RadCodeBlock>
</head>
<body>
	<form id="form1" runat="server">
<telerik:RadScriptManager ID="RadScriptManager1" runat="server">
</telerik:RadScriptManager>
	<telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" Skin="Windows7" AutoTooltipify="true" Position="BottomRight" OffsetY="15">
	</telerik:RadToolTipManager>
	<telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
	<AjaxSettings>
		<telerik:AjaxSetting AjaxControlID="SaveButton">
			<UpdatedControls>
				<telerik:AjaxUpdatedControl ControlID="SaveButton" UpdatePanelRenderMode="Inline"></telerik:AjaxUpdatedControl>
			</UpdatedControls>
		</telerik:AjaxSetting>
	</AjaxSettings>
	</telerik:RadAjaxManager>
	<div id="outerPageContainer" class="outerPageContainer">
		<telerik:RadAjaxPanel ID="MainPanel" runat="server" CssClass="mainPanel">
		<div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">
	 
	<div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/viewmembership.png" ImageAlign="TextTop" />&nbsp;&nbsp;Modify Expiry Time</div> 
	<div class="line" style="width: 220px; margin-top: 2px;"></div>  
		<div style="padding: 10px; padding-top: 25px;">
						<telerik:RadCodeBlock ID="RadCodeBlock3" runat="server">
							To modify the time based access, please use the appropriate options below.<br /><br /><br />
						</telerik:RadCodeBlock>
						 <fieldset style="width: 400px; height: 140px;">
							<legend>Access Expires : <asp:Image ID="Image1" runat="server" ImageUrl="~/images/comment.png" ToolTip="You can specify time based access for the<br />selected Users, or Security Groups, by chosing <br />one of the options below." /></legend>

							<table cellpadding="0" cellspacing="0">
							<tr>
								<td>
									<asp:RadioButtonList ID="TimeBasedRadioList" runat="server" RepeatDirection="Vertical" AutoPostBack="true" CellSpacing="10">
										<asp:ListItem Value="Expires_Never">Never</asp:ListItem>
										<asp:ListItem Value="Expires_In">In:</asp:ListItem>
										<asp:ListItem Value="Expires_At" Selected="true">At:</asp:ListItem>
									</asp:RadioButtonList>
								</td>
								<td style="padding-top: 35px;">
									<table cellpadding="0" cellspacing="0">
									<tr>
										<td>Days:</td>
										<td style="padding-left: 5px; padding-right: 5px;"><asp:TextBox ID="TBA_Expires_In_Days" runat="server" Width="20px" MaxLength="50" text="0" Enabled="false" /></td>
										<td>Hours:</td>
										<td style="padding-left: 5px; padding-right: 5px;"><asp:TextBox ID="TBA_Expires_In_Hours" runat="server" Width="20px" MaxLength="50" text="0" Enabled="false" /></td>
										<td>Minutes:</td>
										<td style="padding-left: 5px; padding-right: 5px;"><asp:TextBox ID="TBA_Expires_In_Minutes" runat="server" Width="20px" MaxLength="50" text="0" Enabled="false" /></td>
									</tr>
									</table>
								   <div style="padding-top: 10px;"></div>
									<asp:Label ID="Label8" runat="server" Text="Date:" />&nbsp;<telerik:RadDatePicker ID="TBA_Expires_At_Date" runat="server" Width="100px" Skin="Windows7" Style="vertical-align: middle;">
										<DateInput ID="DateEndPeriod" runat="server" />
									</telerik:RadDatePicker>
									<asp:Label ID="Label10" runat="server" Text="Time:" />&nbsp;<telerik:RadTimePicker ID="TBA_Expires_At_Time" runat="server" Width="100px" Skin="Windows7" Style="vertical-align: middle;">
										<DateInput ID="TimeEndPeriod" runat="server" />
								    </telerik:RadTimePicker>
								</td>
							</tr>
							</table>
						</fieldset>  
						 <br /><br /><br />
						<fieldset id="OnPasswordChangeFieldSet" runat="server" style="width: 400px; height: 120px;">
							<legend>Access Expires when Password Changes : <asp:Image ID="Image3" runat="server" ImageUrl="~/images/comment.png" ToolTip="You can choose to have the access<br />automatically removed as soon as a <br />user changes the password." /></legend>
							<div style="padding: 10px">
								If you would like to have the access removed on next Password change, please select this checkbox.
								<br /><br />
								<asp:CheckBox ID="TBA_AccessExpiresOnPasswordChange" runat="server" Text="Remove Access on Next Password Change" /><br /><br />
								<br /><br />
							</div>
						</fieldset>                             
					</div>          
	<div style="text-align: center; padding-top: 15px;">
	<telerik:RadButton ID="CancelButton" runat="server" Text="Cancel" Skin="Windows7" CausesValidation="false" OnClientClicked="Cancel_Clicked" />
	<telerik:RadButton ID="SaveButton" runat="server" Text="Save" Skin="Windows7" />	
	</div>
	 </div>
	</telerik:RadAjaxPanel>
	</div>
	</form>
</body>
</html>
