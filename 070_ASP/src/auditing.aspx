<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="auditing.aspx.vb" Inherits="navigation_auditing" %>

<%@ Register TagPrefix="telerik" Namespace="Telerik.Web.UI" Assembly="Telerik.Web.UI" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <link href="~/App_Themes/nav_passwords.css" rel="stylesheet" type="text/css" />
    <title></title>
    <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">
    <script type="text/javascript">
        function SearchAuditRecords() {

            var PasswordListComboBox = $find('<%= PasswordListComboBox.ClientID %>');
            var PasswordListID = PasswordListComboBox.get_value();
            
            var ActivityTypeComboBox = $find('<%= ActivityTypeComboBox.ClientID %>');
            var ActivityType = ActivityTypeComboBox.get_value();
            
            var BeginDatePicker = $find('<%= BeginDatePicker.ClientID %>');
            var BeginDate = BeginDatePicker.get_selectedDate();

            var EndDatePicker = $find('<%= EndDatePicker.ClientID %>');
            var EndDate = EndDatePicker.get_selectedDate();
        }
    </script>
    </telerik:RadCodeBlock>
</head>
<body>
<form id="form1" runat="server">
<telerik:RadScriptManager ID="RadScriptManager1" runat="server"></telerik:RadScriptManager>
<telerik:RadToolTipManager Skin="Windows7" AutoTooltipify="true" runat="server" ID="RadToolTipManager1" OffsetY="15" AutoCloseDelay="20000" Position="BottomRight"></telerik:RadToolTipManager> <!-- This is required so the carriage return on the RadComboBox Tooltip will work -->
<telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
    <AjaxSettings>
        <telerik:AjaxSetting AjaxControlID="SearchButton">
            <UpdatedControls>
                <telerik:AjaxUpdatedControl ControlID="SearchButton" UpdatePanelRenderMode="Inline"></telerik:AjaxUpdatedControl>
            </UpdatedControls>
        </telerik:AjaxSetting>
    </AjaxSettings>
</telerik:RadAjaxManager>
 <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel Width="100%" Height="100%" CssClass="mainPanel" runat="server" ID="MainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="padding: 15px 20px 0px 5px;">
     <fieldset style="width: 100%; height: 300px; padding-right: 2px;">
        <legend>Auditing Filters <asp:Image ID="Image1" runat="server" ImageUrl="~/images/comment.png" ToolTip="You can filter the auditing records by using the options below, or the column filters in the grid." /></legend>
        <div style="padding-top: 15px; padding-left: 5px;">
            <div style="padding-bottom: 3px; font-weight: bold;">Password List</div>
            <telerik:RadComboBox runat="server" Width="100%" CausesValidation="false" Skin="Windows7" AutoPostBack="false" ID="PasswordListComboBox" MaxHeight="220px" AllowCustomText="true" EmptyMessage="- Select Password List -" DataTextField="PasswordList" DataValueField="PasswordListID">
            <Items>
                <telerik:RadComboBoxItem Font-Italic="true" Text="- Select Password List -" Value=""></telerik:RadComboBoxItem>    
            </Items>
            </telerik:RadComboBox>
            
            <div style="padding-bottom: 3px; padding-top: 20px; font-weight: bold;">Activity Type</div>
            <telerik:RadComboBox runat="server" Width="100%" CausesValidation="false" Skin="Windows7" AutoPostBack="false" ID="ActivityTypeComboBox" MaxHeight="220px" AllowCustomText="true" EmptyMessage="- Select Activity Type -">
            <Items>
                <telerik:RadComboBoxItem Font-Italic="true" Text="- Select Activity Type -" Value=""></telerik:RadComboBoxItem>
                <telerik:RadComboBoxItem Text="Access Granted" Value="Access Granted"></telerik:RadComboBoxItem>     
                <telerik:RadComboBoxItem Text="Access Removed" Value="Access Removed"></telerik:RadComboBoxItem> 
                <telerik:RadComboBoxItem Text="Access Updated" Value="Access Updated"></telerik:RadComboBoxItem>  
                <telerik:RadComboBoxItem Text="Document Deleted" Value="Document Deleted"></telerik:RadComboBoxItem>   
                <telerik:RadComboBoxItem Text="Document Updated" Value="Document Updated"></telerik:RadComboBoxItem>    
                <telerik:RadComboBoxItem Text="Document Uploaded" Value="Document Uploaded"></telerik:RadComboBoxItem>    
                <telerik:RadComboBoxItem Text="Document Viewed" Value="Document Viewed"></telerik:RadComboBoxItem>    
                <telerik:RadComboBoxItem Text="Handshake Approval Requested" Value="Handshake Approval Requested"></telerik:RadComboBoxItem>  
                <telerik:RadComboBoxItem Text="Password Added" Value="Password Added"></telerik:RadComboBoxItem> 
                <telerik:RadComboBoxItem Text="Password Copied to Clipboard" Value="Password Copied to Clipboard"></telerik:RadComboBoxItem>  
                <telerik:RadComboBoxItem Text="Password Deleted" Value="Password Deleted"></telerik:RadComboBoxItem>    
                <telerik:RadComboBoxItem Text="Password History Exported" Value="Password History Exported"></telerik:RadComboBoxItem>  
                <telerik:RadComboBoxItem Text="Password List Added" Value="Password List Added"></telerik:RadComboBoxItem>
                <telerik:RadComboBoxItem Text="Password List Authentication" Value="Password List Authentication"></telerik:RadComboBoxItem>
                <telerik:RadComboBoxItem Text="Password List Updated" Value="Password List Updated"></telerik:RadComboBoxItem>   
                <telerik:RadComboBoxItem Text="Password Restored" Value="Password Restored"></telerik:RadComboBoxItem>   
                <telerik:RadComboBoxItem Text="Password Screen Opened" Value="Password Screen Opened"></telerik:RadComboBoxItem>  
                <telerik:RadComboBoxItem Text="Password Updated" Value="Password Updated"></telerik:RadComboBoxItem>     
                <telerik:RadComboBoxItem Text="Password Viewed" Value="Password Viewed"></telerik:RadComboBoxItem>     
                <telerik:RadComboBoxItem Text="Passwords Exported" Value="Passwords Exported"></telerik:RadComboBoxItem>   
                <telerik:RadComboBoxItem Text="UserName Copied to Clipboard" Value="UserName Copied to Clipboard"></telerik:RadComboBoxItem> 
                <telerik:RadComboBoxItem Text="Windows Account Synchronization" Value="Windows Account Synchronization"></telerik:RadComboBoxItem>     
            </Items>
            </telerik:RadComboBox>
            
            <div style="padding-bottom: 3px; padding-top: 20px; font-weight: bold;">Begin Date</div>
            <telerik:RadDatePicker runat="server" Width="195px" Skin="Windows7" ID="BeginDatePicker">
                <DateInput runat="server" ID="BeginDateInput">
                </DateInput>
            </telerik:RadDatePicker>
            
            <div style="padding-bottom: 3px; padding-top: 20px; font-weight: bold;">End Date</div>
            <telerik:RadDatePicker runat="server" Width="195px" Skin="Windows7" ID="EndDatePicker">
                <DateInput runat="server" ID="EndDateInput">
                </DateInput>
            </telerik:RadDatePicker>
                
            <div style="text-align: center; padding-top: 20px;">
                <telerik:RadButton OnClientClicked="SearchAuditRecords" Skin="Windows7" ID="SearchButton" runat="server" Text="Search" AutoPostBack="false" CausesValidation="false"></telerik:RadButton>
            </div>
        </div>
    </fieldset>
    </div>
    </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
