<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Passwordstate</title></head>
<body>
<h3>Individual Password Permissions</h3>
<p>The permissions given on this password alone are not shown here.</p>
</body>
</html>
