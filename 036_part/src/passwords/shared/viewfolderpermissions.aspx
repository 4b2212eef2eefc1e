<%@ Page Language="VB" %>

<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
</head>
<body>
    <div class="title">Folder Permissions</div>
    <p>The permissions of a Folder are those of the Password Lists beneath it, unless they are set manually.</p>
</body>
</html>
