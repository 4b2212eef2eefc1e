Imports System.Web.UI

Partial Class error_httprequesttimeout
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Fields are filled from session only on first load, so a postback keeps the user's edits
        ' for SaveButton_Click to read.
        If Not Page.IsPostBack Then
            CheckForNewUpdates.SelectedValue = CStr(Session("CheckForNewUpdates"))
            ' Each of these session keys must hold a value, since calling ToString on Nothing
            ' fails.
            ProxyServer.Text = Session("ProxyServer").ToString
            ProxyUserName.Text = Session("ProxyUserName").ToString
            ' The stored password is written straight into the rendered value attribute rather
            ' than through Text.
            ProxyPassword.Attributes.Add("value", Session("ProxyPassword").ToString)
        End If
    End Sub

    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveButton.Click
        ' CInt requires the selected value to be numeric.
        cs_lib.UpdateProxyBuildCheckingDetails(CInt(CheckForNewUpdates.SelectedValue), ProxyServer.Text, ProxyUserName.Text, ProxyPassword.Text)
        ' After saving, the browser is sent to the site root.
        Response.Redirect("/")
    End Sub
End Class
