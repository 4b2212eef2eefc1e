<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Import Users from a CSV File</title></head>
<body>
    <h1>Import Users from a CSV File</h1>
    <p>Importing users from a CSV file is not available on this site.</p>
</body>
</html>
