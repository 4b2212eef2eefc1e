<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Passwordstate</title></head>
<body>
<h3>Provide Access Reason</h3>
<p>This Password List asks for a reason before its passwords are opened.</p>
</body>
</html>
