<%@ Page Language="VB" %>

<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
</head>
<body>
    <div class="title">Access Request Sent</div>
    <p>Your Access Request has been sent to the administrators of the Password List.</p>
</body>
</html>
