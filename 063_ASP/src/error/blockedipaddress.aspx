<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Blocked IP Address</title></head>
<body>
    <h2>Blocked IP Address</h2>
    <p>Access from your IP address is not allowed.</p>
</body>
</html>
