<%@ Page Language="VB" %>
<!DOCTYPE html>
<html>
<head><title>File Permissions</title></head>
<body>
    <h1>File Permissions</h1>
    <p>The web site cannot write to its web.config file. Give the web server's account write access to the site's folder, then start setup again.</p>
</body>
</html>
