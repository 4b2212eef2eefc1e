<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="sessionendprep.aspx.vb" Inherits="sessionendprep" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">
    <link href="~/App_Themes/stylesheetv6.css" rel="stylesheet" type="text/css" />
    <title>Passwordstate</title>
    <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">
    <script type="text/javascript">
        function pageLoad() {
            top.document.location.href = '/loggedout.aspx';
    }
</script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    </form>
</body>
</html>
