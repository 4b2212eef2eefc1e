<%@ Page Language="VB" %>
<!DOCTYPE html>
<html>
<head><title>Domain Error</title></head>
<body>
    <h1>Domain Error</h1>
    <p>This web server is not joined to an Active Directory domain.</p>
</body>
</html>
