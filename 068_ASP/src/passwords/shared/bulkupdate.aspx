<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Passwordstate</title></head>
<body>
<h3>Bulk Update Passwords</h3>
<p>Updating several passwords at once is not available here.</p>
</body>
</html>
