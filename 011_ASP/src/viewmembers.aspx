<%@ Page Language="VB" AutoEventWireup="false" Inherits="admin_securitygroups_viewmembers" CodeBehind="viewmembers.aspx.vb" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <link href="~/App_Themes/Menu.Action.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/cs_library.min.js"></script>
<script type="text/javascript" src="/App_JScript/jquery-1.4.4.min.js"></script>
<title></title>
<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
<style type="text/css">
    .popupmessage
    {
        visibility:hidden;
        position:absolute;
        bottom:30px;
        left:0px; 
        right:0px;
        z-index:8009;
        background-color:#FFFFE0;
        border:1px solid #888888;
        text-align:center;
        padding: 10px;
        font-size:12px;
    }
</style>

<script type="text/javascript">
//<![CDATA[

function GridActionsIndexChanging() {
    $find("<%=RadGrid1.ClientID %>").set_masterTableViewHeaderBackColor($find("<%=RadGrid1.ClientID %>")._selectedHeaderBackColor);
    $find("<%=RadGrid1.ClientID %>").set_masterTableViewHeaderForeColor($find("<%=RadGrid1.ClientID %>")._selectedHeaderForeColor);
    $find("<%=RadGrid1.ClientID %>").set_masterTableViewHeaderBorderColor($find("<%=RadGrid1.ClientID %>")._selectedHeaderBorderColor);
}

//]]>
function onGridMenuClicked(sender, args) {
    var item = args.get_item();
    switch (item.get_text()) {
        case "Delete":
            // confirm the user wants to remove this member from the security group
            if (confirm("Are you sure you want to remove this user from the local security group?") == true) {
                //the click posts back and RadMenu1_ItemClick removes the member
                return;
            }
            break;
    }
    args.set_cancel(true);
}
</script>
</telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server"></telerik:RadScriptManager>
     <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" Skin="Windows7" AutoTooltipify="true" OffsetY="15" Position="BottomRight"></telerik:RadToolTipManager>
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
    <AjaxSettings>
        <telerik:AjaxSetting AjaxControlID="RadGrid1">
            <UpdatedControls> 
                <telerik:AjaxUpdatedControl ControlID="RadGrid1" />        
            </UpdatedControls>
        </telerik:AjaxSetting> 
    </AjaxSettings>
</telerik:RadAjaxManager>

<div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">

         <div class="title"><asp:Image ID="Image2" ImageUrl="~/images/group.png" ImageAlign="TextTop" runat="server" />&nbsp;View Local Security Group Members</div> 
    <div class="line" style="width: 280px; margin-top: 2px;"></div> 
    <telerik:RadCodeBlock ID="RadCodeBlock2" runat="server">
        Listed below are all the users who have been assigned to the Local Security Group <strong>'<%=HttpUtility.HtmlEncode(Request.QueryString("SecurityGroupName"))%>'</strong>.
    </telerik:RadCodeBlock>
    
    <br /><br /><br />
    
    <table cellpadding="0" cellspacing="0" width="900px;">
    <tr>
    <td><h3 class="passwordList" style="padding-bottom: 2px;"><asp:Label ID="SecurityGroupLabel" Text="" runat="server" /></h3></td>
    <td style="text-align:right; padding-top: 9px;">
        <asp:Image ID="Image1" ImageUrl="~/images/useraccount.png" ImageAlign="TextTop" Height="12px" Width="12px" runat="server" /> User Account
    </td>
    </tr>
    </table>
    
     <telerik:RadGrid ID="RadGrid1" AllowPaging="true" AllowSorting="true" Skin="Windows7" AutoGenerateColumns="false" AllowColumnResize="True" ShowStatusBar="true" EnableLinqExpressions="false" PageSize="10" PagerStyle-Mode="NextPrevAndNumeric" runat="server" Width="900px">
        <MasterTableView DataKeyNames="UserID,FirstName,Surname" ClientDataKeyNames="UserID,FirstName,Surname">

            <Columns>
                <telerik:GridTemplateColumn UniqueName="ActionsColumn" HeaderText="Actions" AllowFiltering="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Left" ItemStyle-Width="60px">
                     <ItemTemplate>
        <telerik:RadMenu ID="RadMenu1" runat="server" EnableEmbeddedSkins="false" Skin="Action" style="padding-left: 15px;" OnClientItemClicking="onGridMenuClicked" BorderColor="Transparent" BackColor="Transparent" ForeColor="Transparent" ClickToOpen="true" ExpandAnimation-Duration="1" CollapseAnimation-Duration="1" OnItemClick="RadMenu1_ItemClick">
                            <Items>
                                <telerik:RadMenuItem GroupSettings-OffsetY="2" GroupSettings-OffsetX="1" PostBack="false" style="height:18px; margin-top: -2px; cursor: pointer;" ImageUrl="~/images/action2.png" HoveredImageUrl="~/images/action2_hover.png" ExpandedImageUrl="~/images/action2_expanded.png" >
                                    <Items>
                                         <telerik:RadMenuItem Text="Delete" style="cursor: pointer;" ImageUrl="~/images/delete.gif"></telerik:RadMenuItem>
                                    </Items>
                                </telerik:RadMenuItem> 
                            </Items>
                        </telerik:RadMenu>
                    </ItemTemplate>
               </telerik:GridTemplateColumn>
               
               <telerik:GridTemplateColumn UniqueName="UsersName" DataField="UserID" SortExpression="UsersName" HeaderText="User's Name" HeaderStyle-HorizontalAlign="Left" ItemStyle-HorizontalAlign="Left">
                     <ItemTemplate>
            <asp:Image ID="SecurityGroupImage" runat="server" BorderWidth="0" ImageUrl="~/images/useraccount.png" Style="vertical-align: middle; width: 12px; height: 12px;" />
            <%#System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "FirstName").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("FirstName").ToString())), System.Globalization.CultureInfo.CurrentCulture)%>
            <%#System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "Surname").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("Surname").ToString())), System.Globalization.CultureInfo.CurrentCulture)%>
            </ItemTemplate>
               </telerik:GridTemplateColumn>
               
               <telerik:GridTemplateColumn DataField="UserID" UniqueName="UserID" SortExpression="UserID" HeaderText="UserID" DataType="system.string">
                     <ItemTemplate>
             <%#System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "UserID").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("UserID").ToString())), System.Globalization.CultureInfo.CurrentCulture)%>
             </ItemTemplate>
                     <ItemStyle />
               </telerik:GridTemplateColumn>
               
               <telerik:GridTemplateColumn DataField="EmailAddress" UniqueName="EmailAddress" SortExpression="EmailAddress" HeaderText="Email Address" DataType="system.string">
                     <ItemTemplate>
             <%#System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "EmailAddress").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("EmailAddress").ToString())), System.Globalization.CultureInfo.CurrentCulture)%>
             </ItemTemplate>
                     <ItemStyle />
               </telerik:GridTemplateColumn>
     
            </Columns>

      </MasterTableView>
      <GroupingSettings CaseSensitive="false" />
      <ClientSettings AllowColumnsReorder="true" ReorderColumnsOnClient="false" ColumnsReorderMethod="Reorder" EnableRowHoverStyle="true">
            <Selecting AllowRowSelect="false" />
            <Resizing AllowResizeToFit="True" AllowColumnResize="True" AllowRowResize="false" ResizeGridOnColumnResize="false" ClipCellContentOnResize="false" EnableRealTimeResize="false" />
        </ClientSettings>
        <FilterMenu Skin="Windows7" EnableTheming="true">
            <CollapseAnimation Type="OutQuint" Duration="200" />
        </FilterMenu>
    </telerik:RadGrid>

    <div style="margin-top: 8px;">
    <asp:LinkButton ID="ReturnButton" runat="server" CssClass="stLink" CausesValidation="false" ToolTip="Return to the list of Security Groups">Return to Security Groups</asp:LinkButton>&nbsp;|&nbsp;
    <asp:LinkButton ID="AddMemberButton" runat="server" CssClass="stLink" CausesValidation="false" ToolTip="Add new members to the Local Security Group">Add Members</asp:LinkButton>&nbsp;|&nbsp;
    <div id="GridActions" runat="server" style="display:inline;">
        <telerik:RadComboBox ID="GridActionsComboBox" Skin="Windows7" Width="150px" AutoPostBack="true" OnClientSelectedIndexChanging="GridActionsIndexChanging" runat="server">
            <Items>
                <telerik:RadComboBoxItem Text="Grid Layout Actions..." Font-Italic="true" runat="server" />
                <telerik:RadComboBoxItem Text="" IsSeparator="true" runat="server" />
                <telerik:RadComboBoxItem Text="Save Grid Layout" Value="Save" ImageUrl="/images/savegridlayout.png" runat="server" />
                <telerik:RadComboBoxItem Text="Reset to 10 Records" Value="10" ImageUrl="/images/records_10.png" runat="server" />
                <telerik:RadComboBoxItem Text="Reset to 15 Records" Value="15" ImageUrl="/images/records_15.png" runat="server" />
                <telerik:RadComboBoxItem Text="Reset to 20 Records" Value="20" ImageUrl="/images/records_20.png" runat="server" />
                <telerik:RadComboBoxItem Text="Reset to All Records" Value="0" ImageUrl="/images/records_25.png" runat="server" />
            </Items>
        </telerik:RadComboBox>
    </div>
 
    </div>
</div>
        </telerik:RadAjaxPanel>
        <!-- popupmessage is used to display a message from the bottom of the screen informing the user of certain progress to their actions -->
        <div id="popupmessage" runat="server" class="popupmessage"></div>
    </div>
    </form>
</body>
</html>
