<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Upgrade In Progress</title></head>
<body>
    <h2>Upgrade In Progress</h2>
    <p>An upgrade is in progress. Please try again later.</p>
</body>
</html>
