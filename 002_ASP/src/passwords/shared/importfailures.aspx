<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="importfailures.aspx.vb" Inherits="passwords_shared_importfailures" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" Skin="Windows7" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" EnableHistory="true">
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
         <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/import.gif" ImageAlign="AbsBottom" />&nbsp;Import Errors Encounted</div> 
    <div class="line" style="width: 250px; margin-top: 2px;"></div>  
        <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
        <table border="0" cellpadding="0" cellspacing="0">
      <tr>
        <td>Please note that '<%= HttpUtility.HtmlEncode(Request.QueryString("Failures")) %>' errors were encounted during the import, and '<%= HttpUtility.HtmlEncode(Request.QueryString("Successes")) %>' successful records were added. <br /><br />
        To review the errors, please see the table below for detail.<br /><br /><br /></td>
      </tr>
      </table>
        </telerik:RadCodeBlock>
     <telerik:RadGrid ID="RadGrid1" runat="server" AllowPaging="true" AllowSorting="true" ShowStatusBar="true" Skin="Windows7" AutoGenerateColumns="false" PageSize="10">
        <MasterTableView AllowFilteringByColumn="false">
            <PagerStyle Mode="NextPrevAndNumeric" />
            <Columns>
                <telerik:GridTemplateColumn DataField="ImportDate" UniqueName="ImportDate" SortExpression="ImportDate" HeaderText="Date" DataType="System.DateTime">
                    <ItemTemplate><%# Eval("ImportDate") %></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="ImportTable" UniqueName="ImportTable" SortExpression="ImportTable" HeaderText="Table" DataType="System.String">
                    <ItemTemplate><%# Eval("ImportTable") %></ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="Description" UniqueName="Description" SortExpression="Description" HeaderText="Description" DataType="System.String">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(CStr(Eval("Description"))) %></ItemTemplate>
                </telerik:GridTemplateColumn>
            </Columns>
        </MasterTableView>
     </telerik:RadGrid>
    <div style="margin-top: 8px;">
    <asp:LinkButton ID="ContinueButton" runat="server" CssClass="stLink" CausesValidation="false">Continue</asp:LinkButton>
    </div>
    </div>
        </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
