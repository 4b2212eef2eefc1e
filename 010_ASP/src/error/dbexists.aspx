<%@ Page Language="VB" %>
<!DOCTYPE html>
<html>
<head><title>Database Exists</title></head>
<body>
    <h1>Database Exists</h1>
    <p>The database already exists on this database server, so setup will not create it again.</p>
</body>
</html>
