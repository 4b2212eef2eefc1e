<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Import Users from Active Directory</title></head>
<body>
    <h1>Import Users from Active Directory</h1>
    <p>Importing users from Active Directory is not available on this site.</p>
</body>
</html>
