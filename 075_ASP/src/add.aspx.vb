Imports Telerik.Web.UI

' Adds a custom image (an account type with its image in ~/images/lookupimages/).
Partial Public Class admin_customimages_add
    Inherits System.Web.UI.Page

    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadToolTipManager1 As Global.Telerik.Web.UI.RadToolTipManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Label2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents AccountType As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents RadUpload1 As Global.Telerik.Web.UI.RadUpload
    Protected WithEvents CustomValidator1 As Global.System.Web.UI.WebControls.CustomValidator
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents repeaterResults As Global.System.Web.UI.WebControls.Repeater
    Protected WithEvents labelNoInvalidResults1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents repeaterInvalidResults1 As Global.System.Web.UI.WebControls.Repeater
    Protected WithEvents AccountTypeFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary
    Protected WithEvents popupmessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Runs only on the first request; on the Save postback the TextBox keeps the account type
        ' the user typed.
        If Not Page.IsPostBack Then
            QuerySessionStatus(Page.Request.Url.AbsolutePath)
            AccountType.Focus()
        End If
    End Sub

    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Response.Redirect("default.aspx")
    End Sub

    ' RadUpload1 has saved the file in its target folder by now; the image is recorded under the typed name.
    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        ' The accepted and rejected files are both listed back before anything is saved, so the
        ' user sees the outcome even when nothing is inserted.
        repeaterResults.DataSource = RadUpload1.UploadedFiles
        repeaterResults.DataBind()
        repeaterInvalidResults1.DataSource = RadUpload1.InvalidFiles
        repeaterInvalidResults1.DataBind()
        ' The "no invalid files" label shows only when nothing was rejected; for example, one
        ' accepted and one rejected file hides it.
        labelNoInvalidResults1.Visible = RadUpload1.InvalidFiles.Count = 0

        ' With no accepted file, no row is inserted and the page re-renders with the result lists
        ' instead of redirecting.
        If RadUpload1.UploadedFiles.Count > 0 Then
            ' OleDb needs a provider keyword, so SQLOLEDB is put in front of the configured
            ' connection string.
            Dim conn As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            conn.Open()
            ' OleDb binds ? placeholders by position, not by name, so the AddWithValue calls must
            ' stay in the column order AccountType, ImageFileName.
            Dim comm As New OleDb.OleDbCommand("INSERT INTO [AccountTypes] (AccountType, ImageFileName) VALUES (?, ?)", conn)
            comm.Parameters.AddWithValue("AccountType", AccountType.Text)
            ' Only the first accepted file's name is stored; any further uploaded files are listed
            ' but get no row.
            comm.Parameters.AddWithValue("ImageFileName", RadUpload1.UploadedFiles(0).GetName())
            comm.ExecuteNonQuery()
            comm.Dispose()
            conn.Dispose()
            ' The redirect comes after disposal because Response.Redirect ends the request and
            ' code after it would not run.
            Response.Redirect("default.aspx")
        End If
    End Sub

End Class
