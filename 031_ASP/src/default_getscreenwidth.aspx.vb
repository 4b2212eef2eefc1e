' On a first load only, it checks the session status for this path. If PasswordListID is neither
' empty nor "0", it converts the ID to an integer and stores that list's name in the session.
Imports System.Web.UI.HtmlControls

Partial Class passwords_shared_default_getscreenwidth
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then

            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            If Request.QueryString("PasswordListID") <> "" And Request.QueryString("PasswordListID") <> "0" Then

                Session("PasswordList") = ReturnPasswordListName(CInt(Request.QueryString("PasswordListID")))

            End If

        End If
    End Sub
End Class
