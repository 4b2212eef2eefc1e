<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Licenses Exceeded</title></head>
<body>
    <h2>Licenses Exceeded</h2>
    <p>The number of user accounts exceeds the number of Client Access Licenses held.</p>
</body>
</html>
