<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Email Templates</title></head>
<body>
    <h1>Email Templates</h1>
    <p>Choose an email template to edit from the administration menu.</p>
</body>
</html>
