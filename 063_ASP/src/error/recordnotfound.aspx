<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Record Not Found</title></head>
<body>
    <h2>Record Not Found</h2>
    <p>The record could not be found.</p>
</body>
</html>
