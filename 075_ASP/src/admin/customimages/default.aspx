<%@ Page Language="VB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head><title>Custom Images</title></head>
<body>
    <h1>Custom Images</h1>
    <p>Custom images are added and changed from this section of the administration menu.</p>
</body>
</html>
