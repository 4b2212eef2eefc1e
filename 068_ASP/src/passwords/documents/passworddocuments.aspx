<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Passwordstate</title></head>
<body>
<h3>Password Documents</h3>
<p>The documents of a single password are not shown here.</p>
</body>
</html>
