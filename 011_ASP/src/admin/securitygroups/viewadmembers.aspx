<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="viewadmembers.aspx.vb" Inherits="admin_securitygroups_viewadmembers" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head ID="Head1" runat="server">
    <link Href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" runat="server" />
    <link Href="~/App_Themes/Menu.Action.css" rel="stylesheet" type="text/css" runat="server" />
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server" />
</head>
<body>
<form ID="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadToolTipManager ID="RadToolTipManager1" Skin="Windows7" AutoTooltipify="True" OffsetY="15" Position="BottomRight" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
        <AjaxSettings>
            <telerik:AjaxSetting AjaxControlID="RadGrid1">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="RadGrid1" />
                </UpdatedControls>
            </telerik:AjaxSetting>
        </AjaxSettings>
    </telerik:RadAjaxManager>
    <telerik:RadAjaxPanel ID="MainPanel" CssClass="mainPanel" runat="server">
        <div class="title">Active Directory Security Group Members</div>
        <asp:Image ID="Image2" ImageUrl="~/images/group.png" ImageAlign="TextTop" runat="server" />
        <telerik:RadCodeBlock ID="RadCodeBlock2" runat="server" />
        <asp:Label ID="SecurityGroupLabel" Text="" runat="server" />
        <asp:Image ID="Image1" ImageUrl="~/images/useraccount.png" ImageAlign="TextTop" runat="server" />
        <telerik:RadGrid ID="RadGrid1" AllowPaging="True" AllowSorting="True" Skin="Windows7" AutoGenerateColumns="False" AllowColumnResize="True" ShowStatusBar="True" EnableLinqExpressions="False" PageSize="10" PagerStyle-Mode="Advanced" runat="server">
            <MasterTableView DataKeyNames="UserID,FirstName,Surname">
                <Columns>
                <telerik:GridTemplateColumn UniqueName="UsersName" DataField="UserID" SortExpression="UsersName" HeaderText="User's Name">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("FirstName")) %> <%# HttpUtility.HtmlEncode(Eval("Surname")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="UserID" UniqueName="UserID" SortExpression="UserID" HeaderText="UserID">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("UserID")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="EmailAddress" UniqueName="EmailAddress" SortExpression="EmailAddress" HeaderText="Email Address">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("EmailAddress")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                </Columns>
            </MasterTableView>
        </telerik:RadGrid>
        <asp:LinkButton ID="ReturnButton" CssClass="stLink" CausesValidation="False" ToolTip="Return to the list of Security Groups" runat="server">Return</asp:LinkButton>
        <div ID="GridActions" style="display:inline;" runat="server">
            <telerik:RadComboBox ID="GridActionsComboBox" Skin="Windows7" AutoPostBack="True" OnClientSelectedIndexChanging="GridActionsIndexChanging" runat="server">
                <Items>
                    <telerik:RadComboBoxItem Text="Grid Layout Actions..." Font-Italic="True" />
                    <telerik:RadComboBoxItem Text="" IsSeparator="True" />
                    <telerik:RadComboBoxItem Text="Save Grid Layout" Value="Save" ImageUrl="/images/savegridlayout.png" />
                    <telerik:RadComboBoxItem Text="Reset to 10 Records" Value="10" ImageUrl="/images/records_10.png" />
                    <telerik:RadComboBoxItem Text="Reset to 15 Records" Value="15" ImageUrl="/images/records_15.png" />
                    <telerik:RadComboBoxItem Text="Reset to 20 Records" Value="20" ImageUrl="/images/records_20.png" />
                    <telerik:RadComboBoxItem Text="Reset to All Records" Value="0" ImageUrl="/images/records_25.png" />
                </Items>
            </telerik:RadComboBox>
        </div>
    </telerik:RadAjaxPanel>
    <div ID="popupmessage" class="popupmessage" runat="server" />
</form>

</body>
</html>
