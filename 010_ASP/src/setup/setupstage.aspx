<%@ Page Language="VB" %>
<script runat="server">
    ' A setup page reached out of turn: go on with the stage the wizard has reached.
    Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs)
        cs_lib.Read_SetupStage()
        Select Case Session("SetupStage")
            Case "Introduction" : Response.Redirect("/setup/introduction.aspx")
            Case "Database Settings" : Response.Redirect("/setup/databasesettings.aspx")
            Case "Registration Details" : Response.Redirect("/setup/registrationdetails.aspx")
            Case "System Settings" : Response.Redirect("/setup/systemsettings.aspx")
            Case "Create Admin Account"
                If Request.ServerVariables("LOGON_USER") = "" Then Response.Redirect("/setup/createadminaccountforms.aspx")
                Response.Redirect("/setup/createadminaccount.aspx")
            Case "Setup Complete" : Response.Redirect("/")
        End Select
    End Sub
</script>
<!DOCTYPE html>
<html>
<head><title>Setup Stage</title></head>
<body>
    <h1>Setup Stage</h1>
    <p>The setup stage recorded in web.config is not known: <%= HttpUtility.HtmlEncode(Session("SetupStage")) %></p>
</body>
</html>
