' Base page class that preferences/resetpassword.aspx inherits; no part holds it. What the program's
' pages do first: on the first load, query the session status (sign-in, session values) for this page.
Public Class MyBasePage
    Inherits System.Web.UI.Page

    Protected Sub MyBasePage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            QuerySessionStatus(Page.Request.Url.AbsolutePath)
        End If
    End Sub
End Class
