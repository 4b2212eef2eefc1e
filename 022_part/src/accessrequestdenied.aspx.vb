''' <summary>
''' Where addpermissions.aspx sends a denied Access Request: the request is removed as declined.
''' </summary>
Partial Public Class passwords_shared_accessrequestdenied
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            cs_lib.DeleteAccessRequest(Request.QueryString("AccessRequestID"), True, "")
        End If
    End Sub

End Class
