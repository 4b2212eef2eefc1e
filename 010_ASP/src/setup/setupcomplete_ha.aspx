<%@ Page Language="VB" %>
<!DOCTYPE html>
<html>
<head><title>Setup Complete</title></head>
<body>
    <h1>Setup Complete</h1>
    <p>This high availability instance uses the database of the primary instance and is read only.</p>
</body>
</html>
