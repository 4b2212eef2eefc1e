<%@ Page Language="VB" %>
<!DOCTYPE html>
<%-- The setup wizard's frame: the steps (navigation/default.aspx) beside the current step's page. --%>
<html>
<head>
    <title>Setup</title>
    <link rel="stylesheet" type="text/css" href="/App_Themes/stylesheet.css" />
    <script type="text/javascript">
        function setContentPaneUrl(step, url) {
            document.getElementById('contentPane').src = url;
        }
        function goNav(step) {
            document.title = 'Setup - ' + step;
        }
    </script>
</head>
<body style="margin: 0;">
    <iframe id="navigationPane" src="/setup/navigation/default.aspx" style="width: 240px; height: 100%; border: 0; position: absolute; left: 0; top: 0;"></iframe>
    <iframe id="contentPane" src="/setup/introduction.aspx" style="position: absolute; left: 240px; right: 0; top: 0; height: 100%; width: calc(100% - 240px); border: 0;"></iframe>
</body>
</html>
