<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="importcsv.aspx.vb" Inherits="passwords_shared_importcsv" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server" />
</head>
<body>
    <form id="form1" runat="server" enctype="multipart/form-data">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" />
    <div id="outerPageContainer" class="outerPageContainer">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/iconUpload.png" ImageAlign="AbsMiddle" />&nbsp;Import Passwords</div>
        <telerik:RadTabStrip ID="RadTabStrip1" runat="server" SelectedIndex="0" MultiPageID="RadMultiPage1" CausesValidation="false">
            <Tabs>
                <telerik:RadTab Text="Step 1 - Download Template" />
                <telerik:RadTab Text="Step 2 - Fields and Account Types" />
                <telerik:RadTab Text="Step 3 - Import" />
            </Tabs>
        </telerik:RadTabStrip>
        <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0" CssClass="multiPage">
            <telerik:RadPageView ID="Step1PageView" runat="server">
                Download a CSV file holding the header row of this Password List's fields:
                <telerik:RadButton ID="GenerateButton" runat="server" Text="Download CSV Template" CausesValidation="false" />
            </telerik:RadPageView>
            <telerik:RadPageView ID="Step2PageView" runat="server">
                <telerik:RadGrid ID="RadGrid1" runat="server" AutoGenerateColumns="false">
                    <MasterTableView>
                        <Columns>
                            <telerik:GridBoundColumn DataField="ColumnName" HeaderText="Field" UniqueName="ColumnName" />
                            <telerik:GridBoundColumn DataField="Size" HeaderText="Size" UniqueName="Size" />
                            <telerik:GridBoundColumn DataField="Required" HeaderText="Required" UniqueName="Required" />
                        </Columns>
                    </MasterTableView>
                </telerik:RadGrid>
                <div id="AccountTypeDiv" runat="server" visible="false">
                    Account Types:
                    <telerik:RadComboBox ID="ImageComboBox" runat="server" Width="250px">
                        <Items>
                            <telerik:RadComboBoxItem Text="- Account Types -" Value="" />
                        </Items>
                    </telerik:RadComboBox>
                </div>
            </telerik:RadPageView>
            <telerik:RadPageView ID="Step3PageView" runat="server">
                Notify users with access to this Password List:
                <asp:RadioButtonList ID="NotifyUsers" runat="server" RepeatDirection="Horizontal">
                    <asp:ListItem Text="No" Value="No" Selected="True" />
                    <asp:ListItem Text="Yes" Value="Yes" />
                </asp:RadioButtonList>
                <telerik:RadUpload ID="RadUpload1" runat="server" TargetFolder="~/Upload" AllowedFileExtensions=".csv" MaxFileInputsCount="1" OverwriteExistingFiles="false" />
                <telerik:RadButton ID="TestImportButton" runat="server" Text="Test Import" CausesValidation="false" />
                <telerik:RadButton ID="ImportPasswordsButton" runat="server" Text="Import Passwords" CausesValidation="false" />
                <asp:Repeater ID="repeaterResults" runat="server">
                    <ItemTemplate><%# CType(Container.DataItem, Telerik.Web.UI.UploadedFile).GetName() %><br /></ItemTemplate>
                </asp:Repeater>
                <asp:Label ID="labelNoInvalidResults1" runat="server" Text="" />
                <asp:Repeater ID="repeaterInvalidResults1" runat="server" Visible="false">
                    <HeaderTemplate>Files that were not uploaded:<br /></HeaderTemplate>
                    <ItemTemplate><%# CType(Container.DataItem, Telerik.Web.UI.UploadedFile).GetName() %><br /></ItemTemplate>
                </asp:Repeater>
            </telerik:RadPageView>
        </telerik:RadMultiPage>
        <div id="ButtonsDiv" runat="server" style="text-align: right;">
            <asp:LinkButton ID="HelpButton" runat="server" CssClass="stLink" CausesValidation="false" OnClientClick="return false;">Help</asp:LinkButton>&nbsp;|&nbsp;
            <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink" CausesValidation="false">Cancel</asp:LinkButton>
        </div>
        <div style="display: none;">
            <asp:CheckBox ID="UserName_Visible" runat="server" />
            <asp:CheckBox ID="Description_Visible" runat="server" />
            <asp:CheckBox ID="GenericField1_Visible" runat="server" />
            <asp:CheckBox ID="GenericField2_Visible" runat="server" />
            <asp:CheckBox ID="GenericField3_Visible" runat="server" />
            <asp:CheckBox ID="AccountType_Visible" runat="server" />
            <asp:CheckBox ID="URL_Visible" runat="server" />
            <asp:CheckBox ID="Password_Visible" runat="server" />
            <asp:CheckBox ID="ExpiryDate_Visible" runat="server" />
            <asp:CheckBox ID="Notes_Visible" runat="server" />
            <asp:TextBox ID="GenericField1_Label" runat="server" Text="GenericField1" />
            <asp:TextBox ID="GenericField2_Label" runat="server" Text="GenericField2" />
            <asp:TextBox ID="GenericField3_Label" runat="server" Text="GenericField3" />
        </div>
    </div>
    </form>
</body>
</html>
