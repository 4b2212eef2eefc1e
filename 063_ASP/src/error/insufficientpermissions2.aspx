<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Insufficient Privileges</title></head>
<body>
    <h2>Insufficient Privileges</h2>
    <p>You do not have the permissions required for this record.</p>
</body>
</html>
