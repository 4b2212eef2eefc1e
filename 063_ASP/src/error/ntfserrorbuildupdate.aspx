<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>NTFS Permissions Error</title></head>
<body>
    <h2>NTFS Permissions Error</h2>
    <p>The web site's folder could not be written to during the build update.</p>
</body>
</html>
