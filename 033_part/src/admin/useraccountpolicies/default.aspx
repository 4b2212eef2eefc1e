<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>User Account Policies</title></head>
<body>
    <h1>User Account Policies</h1>
    <p>Choose a user account policy to edit from the administration menu.</p>
</body>
</html>
