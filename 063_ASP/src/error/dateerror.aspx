<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Date Error</title></head>
<body>
    <h2>Date Error</h2>
    <p>The date entered is not valid.</p>
</body>
</html>
