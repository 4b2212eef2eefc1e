<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="importcsv.aspx.vb" Inherits="admin_users_importcsv" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
</head>
<body>
<form id="form1" runat="server" enctype="multipart/form-data">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <div class="title">Import User Accounts from a CSV File</div>
    Add the Active Directory user accounts (UserID as domain\username) of a CSV file whose first line is the header <strong>UserID,FirstName,Surname,EmailAddress</strong>:<br /><br />
    <telerik:RadUpload ID="RadUpload1" runat="server" AllowedFileExtensions=".csv" MaxFileInputsCount="1" />
    <telerik:RadButton ID="ImportButton" runat="server" Skin="Windows7" Text="Import User Accounts" CausesValidation="False" />
    <br /><asp:Label ID="StatusLabel" runat="server" Text="" />
    <asp:BulletedList ID="FailuresList" runat="server" />
    <div style="margin-top: 8px;">
        <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink" CausesValidation="False">Cancel</asp:LinkButton>
    </div>
</form>
</body>
</html>
