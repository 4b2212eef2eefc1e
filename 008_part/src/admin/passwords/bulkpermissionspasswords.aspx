<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Bulk Permissions for Individual Passwords</title></head>
<body>
    <h1>Bulk Permissions for Individual Passwords</h1>
    <p>Setting permissions on many passwords of a list at once is not available on this site. <a href="default.aspx">Return to the password lists</a>.</p>
</body>
</html>
