<%@ Page Language="VB" ValidateRequest="false" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Error</title></head>
<body>
    <h2>Error</h2>
    <p>An error occurred: <%= Server.HtmlEncode(Request.QueryString("ErrorCode")) %></p>
</body>
</html>
