<%@ Page Language="VB" %>

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <title>Passwordstate</title>
</head>
<body>
    <h3>Annual Support Expired</h3>
    <p>The Annual Support licence has expired, so this upgrade cannot continue.</p>
</body>
</html>
