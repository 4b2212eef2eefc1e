' On first load, checks session status for this page; if the session flags a passive node, it
' disables the view-request button and restyles it.
Partial Class passwords_handshake_handshakealert

    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then

            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            If Session("PassiveNode") = True Then

                ViewRequestButton.Enabled = False

                ' Returning false from the client click handler cancels any browser action on a
                ' click.
                ViewRequestButton.Attributes("OnClick") = "return false;"
                ViewRequestButton.CssClass = "LinkButton_Disabled"

            End If

        End If

    End Sub

End Class
