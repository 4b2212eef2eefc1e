<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Annual Support Expired</title></head>
<body>
    <h2>Annual Support Expired</h2>
    <p>Your Annual Support has expired, so this build cannot be installed.</p>
</body>
</html>
