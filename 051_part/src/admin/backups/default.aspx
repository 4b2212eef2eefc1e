<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Backups</title></head>
<body>
    <h1>Backups</h1>
    <p>The backup schedule and account settings are saved.</p>
</body>
</html>
