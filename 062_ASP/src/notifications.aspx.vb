''' <summary>
''' A user's e-mail notification choices, set by an administrator (Edit User Account, "Choose Email
''' Notifications"), as the user sets them on Preferences' notifications page.
''' </summary>
Partial Public Class admin_users_notifications
    Inherits preferences_notifications

    Protected WithEvents UserLabel As Global.System.Web.UI.WebControls.Label

    Protected Overrides ReadOnly Property UserID As String
        Get
            Return Request.QueryString("UserID")
        End Get
    End Property

    Protected Overrides ReadOnly Property ReturnUrl As String
        Get
            Return "edit.aspx?UserID=" & Server.UrlEncode(UserID) & "&SelectedTab=Email Notifications"
        End Get
    End Property

    ' After the choices are read (the page of Preferences): an unknown user ends on record-not-found.
    Protected Sub ShowUser(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            If QueryUser(UserID).Rows.Count = 0 Then Response.Redirect("/error/recordnotfound.aspx")
            UserLabel.Text = Request.QueryString("Username")
        End If
    End Sub

End Class
