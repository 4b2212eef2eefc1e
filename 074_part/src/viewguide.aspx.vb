Partial Class passwords_shared_viewguide
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Labels are filled only on the first request, so postbacks keep what the controls already
        ' hold.
        If Not Page.IsPostBack Then
            PopulateFields()
        End If

    End Sub
    Public Sub PopulateFields()
        Dim dt As New Data.DataTable()
        Dim dr As Data.DataRow
        Dim params(0) As String
        ' A missing PasswordListID leaves params(0) as Nothing, which is passed on unchanged.
        params(0) = Request.QueryString("PasswordListID")
        dt = cs_lib.QueryPasswordLists(params)

        ' With no matching rows the user is redirected and no label is set.
        If dt.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            ' Each row overwrites both labels, so with several rows the last one wins.
            For Each dr In dt.Rows
                TitleLabel.Text = Server.HtmlEncode(dr("PasswordList").ToString()) & " Guide"
                ' An empty Guide value falls back to a fixed message.
                If dr("Guide").ToString() <> "" Then
                    GuideLabel.Text = dr("Guide").ToString()
                Else
                    GuideLabel.Text = "No Guide has been specified for this Password List."
                End If
            Next
        End If
        dt.Dispose()
    End Sub
End Class
