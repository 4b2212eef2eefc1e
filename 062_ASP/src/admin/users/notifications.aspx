<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Email Notifications</title></head>
<body>
    <h1>Email Notifications</h1>
    <p>Choosing email notifications for a user is not available on this site.</p>
</body>
</html>
