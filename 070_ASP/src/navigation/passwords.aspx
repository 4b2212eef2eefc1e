<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="navigation_passwords.aspx.vb" Inherits="navigation_passwords" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <link href="~/App_Themes/nav_passwords.css" rel="stylesheet" type="text/css" />
    <title></title>
<script src="/App_JScript/jquery-1.4.4.min.js" type="text/javascript"></script>
    <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">
<script type="text/javascript">

// The node selected in the tree: the one the page selected, then the one clicked.
var selectedNodeValue = "<%= HttpUtility.JavaScriptStringEncode(RadTreeView1.SelectedValue) %>";

function onPasswordListNodeClicking(sender, args)
{
    var node = args.get_node();
    selectedNodeValue = node.get_value();

    // Passwords Home and folders: their page, passed the screen width on the way.
    if (selectedNodeValue == "0")
        top.expandMe("/passwords/shared/default_getscreenwidth.aspx");
    else if (node.get_attributes().getAttribute("Folder") == "True")
        top.expandMe("/passwords/shared/default_getscreenwidth.aspx?PasswordListID=" + selectedNodeValue);
    else
        top.expandMe("/passwords/auth/default.aspx?PasswordListID=" + selectedNodeValue);
}

function searchButtonClicked() {
    var combo = document.getElementById("<%= RadComboBox1.ClientID %>");
    var text = combo.value;
    FindNode(text);
}

function FindNode(text) {
        var treeView = document.getElementById("<%= RadTreeView1.ClientID %>");
        // The nodes' links as shown, each calling onPasswordListNodeClicking when clicked.
        var nodes = treeView.getElementsByTagName("a");
        text = text.toLowerCase();
        if (text == "")
            return;
        for (var i = 0; i < nodes.length; i++) {
            if (nodes[i].onclick && nodes[i].textContent.toLowerCase().indexOf(text) > -1) {
                nodes[i].click();
                return;
            }
        }
}

function onSelectedIndexChanged(sender, eventArgs) 
{
    var Item = eventArgs.get_item();
    var selectedValue = Item.get_value();

    if (selectedValue == "NewPasswordList")
        top.expandMe("/passwords/shared/addpasswordlist.aspx?private=False&PasswordListID=" + selectedNodeValue);

    if (selectedValue == "NewPrivatePasswordList")
        top.expandMe("/passwords/shared/addpasswordlist.aspx?private=True&PasswordListID=" + selectedNodeValue);

    if (selectedValue == "NewFolder")
        top.expandMe("/passwords/shared/addfolder.aspx?PasswordListID=" + selectedNodeValue);

    if (selectedValue == "Templates")
        top.expandMe("/passwords/templates/add.aspx");

    if (selectedValue == "BulkPermissions")
        top.expandMe("/passwords/shared/bulkpermissions.aspx");

    if (selectedValue == "ToggleVisibility")
        window.location = "/navigation/passwords.aspx?ToggleVisibility=True";
}

function showFirstItemImage(sender)
{
    var combo = sender;
    combo.clearSelection();
}
</script>
    </telerik:RadCodeBlock>
</head>
<body>
<form id="form1" runat="server">
<telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
<telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
    <AjaxSettings>
        <telerik:AjaxSetting AjaxControlID="RadComboBox1">
            <UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadTreeView1" /></UpdatedControls>
        </telerik:AjaxSetting>
        <telerik:AjaxSetting AjaxControlID="RadTreeView1">
            <UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadTreeView1" /></UpdatedControls>
        </telerik:AjaxSetting>
        <telerik:AjaxSetting AjaxControlID="SearchButton">
            <UpdatedControls><telerik:AjaxUpdatedControl ControlID="SearchButton" /><telerik:AjaxUpdatedControl ControlID="RadTreeView1" /></UpdatedControls>
        </telerik:AjaxSetting>
    </AjaxSettings>
</telerik:RadAjaxManager>
    <div id="outerPageContainer" runat="server" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%">
        <div id="innerPageContainer" class="innerPageContainer" style="padding: 0px 0px 0px 3px;">
<div style="height: 5px;"></div>
    <telerik:RadComboBox ID="RadComboBox1" runat="server" Width="90%" Filter="Contains" Skin="Windows7" AutoPostBack="False" ShowDropDownOnTextboxClick="False" OpenDropDownOnLoad="False" ShowToggleImage="False" ShowWhileLoading="False" TabIndex="0" EmptyMessage="Quick Navigation ..." CssClass="searchBox" />
    <asp:ImageButton ID="SearchButton" runat="server" BorderWidth="0px" ImageUrl="~/images/search.gif" OnClientClick="searchButtonClicked();" />
        <br /><br />
            <telerik:RadTreeView ID="RadTreeView1" runat="server" Skin="Windows7" OnClientNodeClicking="onPasswordListNodeClicking" EnableDragAndDrop="True" EnableDragAndDropBetweenNodes="True" OnNodeDrop="RadTreeView1_HandleDrop">
                <DataBindings><telerik:RadTreeNodeBinding /></DataBindings>
            </telerik:RadTreeView>
        <div class="line" style="width: 98%; margin-top: 17px;"></div>
        
        <telerik:RadComboBox ID="MainNavActions" runat="server" Skin="Windows7" Width="98%" AutoPostBack="True" EnableScreenBoundaryDetection="True" OnClientSelectedIndexChanged="onSelectedIndexChanged" OnClientLoad="showFirstItemImage">
            <Items>
                <telerik:RadComboBoxItem Text="      Select An Action..." ImageUrl="/images/selectaction.png" Font-Italic="True" />
                <telerik:RadComboBoxItem Text="" IsSeparator="True" />
                <telerik:RadComboBoxItem Text="Add New Shared Password List" Value="NewPasswordList" ImageUrl="/images/plus.png" />
                <telerik:RadComboBoxItem Text="Add New Private Password List" Value="NewPrivatePasswordList" ImageUrl="/images/plus.png" />
                <telerik:RadComboBoxItem Text="Add New Folder" Value="NewFolder" ImageUrl="/images/passwordfolder.png" />
                <telerik:RadComboBoxItem Text="Password List Templates" Value="Templates" ImageUrl="/images/passwordlisttemplates.png" />
                <telerik:RadComboBoxItem Text="Administer Bulk Permissions" Value="BulkPermissions" ImageUrl="/images/bulkpermissions.png" />
                <telerik:RadComboBoxItem Text="Request Access to Passwords" Value="RequestAccess" ImageUrl="/images/requestaccess.png" />
                <telerik:RadComboBoxItem Text="Toggle All Password Lists Visibility" Value="ToggleVisibility" ImageUrl="/images/requestaccess.png" />
                <telerik:RadComboBoxItem Text="Help - Navigation Tree" Value="Help" ImageUrl="/images/helpicon.png" />
            </Items>
        </telerik:RadComboBox> 
        <br /><br />
        
    </div>
        </telerik:RadAjaxPanel>
    </div>
</form>
</body>
</html>
