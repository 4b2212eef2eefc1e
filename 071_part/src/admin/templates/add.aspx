<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Add Password List Template</title></head>
<body>
    <h1>Add Password List Template</h1>
    <p>Adding a password list template is not available on this site. <a href="default.aspx">Return to the templates</a>.</p>
</body>
</html>
