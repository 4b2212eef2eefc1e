<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Add Security Administrator</title></head>
<body>
    <h1>Add Security Administrator</h1>
    <p><a href="default.aspx">Return</a>. Adding a security administrator is not available on this site.</p>
</body>
</html>
