<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="add.aspx.vb" Inherits="admin_customimages_add" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head ID="Head1" runat="server">
    <meta http-equiv="X-UA-Compatible" Content="IE=EmulateIE8" runat="server" />
    <link Href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" runat="server" />
    <link Href="~/App_Themes/Menu.Action.css" rel="stylesheet" type="text/css" runat="server" />
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server" />
</head>
<body>
<form ID="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadToolTipManager ID="RadToolTipManager1" Skin="Windows7" AutoTooltipify="True" OffsetY="15" Position="BottomRight" runat="server" />
    <asp:Image ID="Image2" ImageUrl="~/images/picture.png" ImageAlign="TextTop" runat="server" />
    <asp:Label ID="Label2" Text="Custom Image Name" runat="server" />
    <asp:TextBox ID="AccountType" MaxLength="50" runat="server" />
    <asp:Label ID="Label1" Text="Upload Image" runat="server" />
    <telerik:RadUpload ID="RadUpload1" ControlObjectsVisibility="None" OverwriteExistingFiles="True" Skin="Windows7" TargetFolder="~/images/lookupimages/" MaxFileInputsCount="1" runat="server" />
    <asp:CustomValidator ID="CustomValidator1" ClientValidationFunction="validateRadUpload" Display="None" ErrorMessage="Please select an image file first." runat="server" />
    <asp:LinkButton ID="CancelButton" CssClass="stLink" CausesValidation="False" runat="server">Cancel</asp:LinkButton>
    <asp:LinkButton ID="SaveButton" CssClass="stLink" CausesValidation="True" ToolTip="Save the new Account Type Image" runat="server">Save</asp:LinkButton>
    <asp:Repeater ID="repeaterResults" runat="server"><ItemTemplate><%# HttpUtility.HtmlEncode(Eval("FileName")) %> (<%# Eval("ContentLength") %> bytes)<br /></ItemTemplate></asp:Repeater>
    <asp:Label ID="labelNoInvalidResults1" Visible="False" Style="color: green;" runat="server" />
    <asp:Repeater ID="repeaterInvalidResults1" runat="server"><ItemTemplate><%# HttpUtility.HtmlEncode(Eval("FileName")) %> (<%# Eval("ContentLength") %> bytes, <%# HttpUtility.HtmlEncode(Eval("ContentType")) %>)<br /></ItemTemplate></asp:Repeater>
    <asp:RequiredFieldValidator ID="AccountTypeFieldValidator" ControlToValidate="AccountType" Display="None" ErrorMessage="Account Type is a required field" runat="server" />
    <asp:ValidationSummary ID="ValidationSummary1" ShowMessageBox="True" ShowSummary="False" runat="server" />
    <div ID="popupmessage" class="popupmessage" runat="server" />
</form>

</body>
</html>
