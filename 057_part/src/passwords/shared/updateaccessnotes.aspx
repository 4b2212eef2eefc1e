<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="updateaccessnotes.aspx.vb" Inherits="passwords_shared_updateaccessnotes" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script type="text/javascript">
        function Close_Window() {
            if (window.opener) { window.opener.location.href = window.opener.location.href; }
            window.close();
        }
    </script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" CssClass="mainPanel">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/comment.png" ImageAlign="AbsMiddle" />&nbsp;Access Notes</div>
        <asp:TextBox ID="AccessNotes" runat="server" TextMode="MultiLine" Rows="7" Width="400px" MaxLength="4000" />
        <div style="text-align: center; padding-top: 15px;">
            <telerik:RadButton ID="CancelButton" runat="server" Text="Cancel" OnClientClicked="Close_Window" />
            <telerik:RadButton ID="SaveButton" runat="server" Text="Save" />
        </div>
        </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
