<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Web Server Not Registered</title></head>
<body>
    <h2>Web Server Not Registered</h2>
    <p>This web server (<%= Server.HtmlEncode(Request.QueryString("HostName")) %>) is not registered.</p>
</body>
</html>
