<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="tamperdetection.aspx.vb" Inherits="admin_auditing_tamperdetection" %>
<script runat="server">
    ' The anchor's ServerClick carries (sender, e); the page's handler takes none.
    Protected Sub IgnoreAuditButton_ServerClick(ByVal sender As Object, ByVal e As EventArgs)
        IgnoreAuditTampering()
    End Sub
</script>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head ID="Head1" runat="server">
    <link rel="shortcut icon" type="image/x-icon" Href="~/images/favicon.ico" runat="server" />
    <link Href="~/App_Themes/stylesheetv6.css" rel="stylesheet" type="text/css" runat="server" />
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
<script type="text/javascript">
function initiateIgnoreAudit(objectID) {
    
        $(document).ready(function () {
            var myObject;
            myObject = $get(objectID);

            var alertMessage = "Are you sure you want to mark the record as investigated, and ignore in the future?";
            var proceed = confirm(alertMessage);
            if (!proceed) {
                eventArgs.set_cancel(true);
            }
            else {
                document.getElementById('hiddenValues').value = myObject.getAttribute('hiddenValues');
                window.location.href = document.getElementById('IgnoreAuditButton').href;  
            }   
            
        });
    }

    function initiateDeleteAllRecords() {
        var alertMessage = "Are you sure you wish to mark all records as investigated, and ignore in the future?";
        var proceed = confirm(alertMessage);
        if (!proceed) 
            return false;
        else
            return true;
    }

function initiateCompare(objectID) {

    $(document).ready(function () {
        var myObject;
        myObject = $get(objectID);

        var commandArgs = myObject.getAttribute('hiddenValues').split("¿"); //Needed the split within this if statement - wasn't working outside of it 
        var strURL = 'comparetamper.aspx?AuditID=' + commandArgs[0]
        openMyRadWindow(strURL, 800, 700);
    });
}

function openMyRadWindow(strURL, strWidth, strHeight) {
    // Open the RadWindow with the specified parameters
    var wnd = radopen(strURL, "HelpWindow");
    wnd.setSize(strWidth, strHeight);
    wnd.set_modal(true);
    wnd.center();
}

//This function is needed to prevent the iframes behind the popup window
//being hidden (go blank) when we click on the title, or resize, etc.
function WindowDragStart(oWin, args) {
    var resizeExtender = oWin._resizeExtender;
    //DISABLE iframe hiding
    resizeExtender.set_hideIframes(false);
}

</script>
</telerik:RadCodeBlock>
</head>
<body>
<form ID="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadWindowManager ID="PopupWindow" Skin="Metro" VisibleStatusbar="False" Modal="True" VisibleTitlebar="True" ReloadOnShow="True" DestroyOnClose="True" ShowContentDuringLoad="False" KeepInScreenBounds="True" OnClientDragStart="WindowDragStart" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
        <AjaxSettings>
            <telerik:AjaxSetting AjaxControlID="RadGrid1">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="RadGrid1" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="ExportButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="RadGrid1" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="ExportAllButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="RadGrid1" />
                </UpdatedControls>
            </telerik:AjaxSetting>
        </AjaxSettings>
    </telerik:RadAjaxManager>
    <telerik:RadCodeBlock ID="RadCodeBlock2" runat="server">
        <div class="title">Audit Log Tamper Detection</div>
        <img ID="PasswordstateLogo" Src="/images/logos/passwordstate_logo.png" Alt="Passwordstate Home Page" style="float: left; border-style: none; margin-left: -3px; padding-right: 10px;" runat="server" />
        <asp:Image ID="Image2" ImageUrl="~/images/black-email-templates-16.png" ImageAlign="Baseline" runat="server" />
        <asp:Image ID="IgnoreImageHelp" BorderWidth="0px" ImageUrl="~/images/issue_compare.png" Style="vertical-align: middle;" Width="16px" Height="16px" runat="server" />
        <asp:Image ID="CompareImageHelp" BorderWidth="0px" ImageUrl="~/images/issue_ignore.png" Style="vertical-align: middle;" Width="16px" Height="16px" runat="server" />
        <telerik:RadGrid ID="RadGrid1" AllowPaging="True" AllowSorting="True" ShowStatusBar="True" Skin="Metro" AutoGenerateColumns="False" AllowColumnResize="True" PageSize="10" EnableLinqExpressions="False" AllowFilteringByColumn="True" Width="100%" runat="server">
            <MasterTableView DataKeyNames="AuditDate">
                <Columns>
                <telerik:GridTemplateColumn DataField="AuditID" UniqueName="AuditID" SortExpression="AuditID" HeaderText="AuditID" AutoPostBackOnFilter="True" ItemStyle-Width="110px" HeaderStyle-Width="110px">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("AuditID")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridDateTimeColumn DataField="AuditDate" HeaderText="Date" SortExpression="AuditDate" UniqueName="AuditDate" ItemStyle-Width="190px" HeaderStyle-Width="190px" FilterControlWidth="140px" AutoPostBackOnFilter="True" />
                <telerik:GridTemplateColumn DataField="FirstName" UniqueName="FirstName" SortExpression="FirstName" HeaderText="First Name" AutoPostBackOnFilter="True">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("FirstName")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="Surname" UniqueName="Surname" SortExpression="Surname" HeaderText="Surname" AutoPostBackOnFilter="True">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("Surname")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="IPAddress" UniqueName="IPAddress" SortExpression="IPAddress" HeaderText="IP Address" AutoPostBackOnFilter="True">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("IPAddress")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="Activity" UniqueName="Activity" SortExpression="Activity" HeaderText="Activity" AutoPostBackOnFilter="True">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("Activity")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="Description" UniqueName="Description" SortExpression="Description" HeaderText="Description" AutoPostBackOnFilter="True">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("Description")) %></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="IssueType" UniqueName="IssueType" SortExpression="IssueType" AllowFiltering="False" HeaderText="Issue Type" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" AutoPostBackOnFilter="True">
                    <ItemTemplate><asp:Image ID="IssueTypeImage" runat="server" BorderWidth="0px" Style="vertical-align: middle;" ImageUrl='<%# IIf(Eval("IssueType").ToString() = "0", "~/images/issue_modified.png", "~/images/issue_deleted.png") %>' /></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn UniqueName="ActionsColumn" HeaderText="Action" AllowFiltering="False" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" HeaderStyle-Width="60px" ItemStyle-Width="60px">
                    <ItemTemplate>
                        <asp:ImageButton ID="CompareImage" runat="server" BorderWidth="0px" ImageUrl="~/images/issue_compare.png" Style="vertical-align: middle;" OnClientClick="initiateCompare(this.id); return false;" Visible='<%# Eval("IssueType").ToString() = "0" %>' hiddenValues='<%# String.Format("{0}¿{1}", Eval("AuditID"), Eval("IssueType")) %>' />
                        <asp:ImageButton ID="IgnoreImage" runat="server" BorderWidth="0px" ImageUrl="~/images/issue_ignore.png" Style="vertical-align: middle;" OnClientClick="initiateIgnoreAudit(this.id); return false;" hiddenValues='<%# String.Format("{0}¿{1}", Eval("AuditID"), Eval("IssueType")) %>' />
                    </ItemTemplate>
                </telerik:GridTemplateColumn>
                </Columns>
            </MasterTableView>
        </telerik:RadGrid>
        <asp:LinkButton ID="IgnoreAllDeletesButton" CssClass="stLink" CausesValidation="False" OnClientClick="return initiateDeleteAllRecords(this.id);" runat="server">Ignore All Deleted Records</asp:LinkButton>
        <asp:LinkButton ID="IgnoreAllModifiedButton" CssClass="stLink" CausesValidation="False" OnClientClick="return initiateDeleteAllRecords(this.id);" runat="server">Ignore All Modified Records</asp:LinkButton>
        <asp:LinkButton ID="ReturnButton" CssClass="stLink" CausesValidation="False" OnClientClick="document.location.href='/'; return false;" runat="server">Return</asp:LinkButton>
    </telerik:RadCodeBlock>
    <input type="hidden" ID="hiddenValues" runat="server" />
    <a ID="IgnoreAuditButton" HRef="#" OnServerClick="IgnoreAuditButton_ServerClick" runat="server"></a>
</form>

</body>
</html>
