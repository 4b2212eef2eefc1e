<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Download Error</title></head>
<body>
    <h2>Download Error</h2>
    <p>The file could not be downloaded.</p>
</body>
</html>
