<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="default_getscreenwidth.aspx.vb" Inherits="passwords_shared_default_getscreenwidth" %>


<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.0 Transitional//EN" "http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <title></title>
    <script type="text/javascript">
        function GetScreenWidth() {
            x = screen.width;
            PasswordListID = '<%= HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")) %>';
            location.href = "default.aspx?PasswordListID=" + PasswordListID + "&screenwidth=" + x;
        }


    </script>
</head>
<body onload="GetScreenWidth()">
    <form id="form1" runat="server">
    <div>
    
    </div>
    </form>
</body>
</html>
