Imports Telerik.Web.UI

' Edits a custom image (?AccountTypeID=): its name, and its image when a new file is uploaded.
Partial Public Class admin_customimages_edit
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
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents repeaterResults As Global.System.Web.UI.WebControls.Repeater
    Protected WithEvents labelNoInvalidResults1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents repeaterInvalidResults1 As Global.System.Web.UI.WebControls.Repeater
    Protected WithEvents AccountTypeFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary
    Protected WithEvents OriginalImageFileName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents popupmessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' Returns a connection that is already open; the caller owns it and must dispose it, as
    ''' Page_Load and SaveButton_Click both do.
    ''' </summary>
    Private Function OpenConnection() As OleDb.OleDbConnection
        Dim conn As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        conn.Open()
        Return conn
    End Function

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The fields are filled only on the first request, so a Save postback keeps the user's
        ' edits instead of reloading the stored values.
        If Not Page.IsPostBack Then
            QuerySessionStatus(Page.Request.Url.AbsolutePath)
            Dim conn As OleDb.OleDbConnection = OpenConnection()
            Dim comm As New OleDb.OleDbCommand("SELECT AccountType, ImageFileName FROM [AccountTypes] WHERE (AccountTypeID = ?)", conn)
            ' Val turns the query string into a number; for example, "7" gives 7, and text without
            ' leading digits gives 0.
            comm.Parameters.AddWithValue("AccountTypeID", Val(Request.QueryString("AccountTypeID")))
            Dim dr As OleDb.OleDbDataReader = comm.ExecuteReader()
            ' An unknown ID redirects away, and Response.Redirect ends the request, so the field
            ' assignments below run only when a row was read.
            If Not dr.Read() Then
                dr.Dispose()
                conn.Dispose()
                Response.Redirect("/error/recordnotfound.aspx?FunctionCall=PopulateFields")
            End If
            AccountType.Text = dr("AccountType").ToString
            ' The current image name is kept in this text box across the postback, so
            ' SaveButton_Click can keep it when no new file is uploaded.
            OriginalImageFileName.Text = dr("ImageFileName").ToString
            dr.Dispose()
            comm.Dispose()
            conn.Dispose()
        End If
    End Sub

    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Response.Redirect("default.aspx")
    End Sub

    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        repeaterResults.DataSource = RadUpload1.UploadedFiles
        repeaterResults.DataBind()
        repeaterInvalidResults1.DataSource = RadUpload1.InvalidFiles
        repeaterInvalidResults1.DataBind()
        labelNoInvalidResults1.Visible = RadUpload1.InvalidFiles.Count = 0
        ' Any rejected file cancels the whole save; with one accepted and one rejected file,
        ' nothing is updated and the result lists stay on screen.
        If RadUpload1.InvalidFiles.Count > 0 Then Exit Sub

        Dim strImageFileName As String = OriginalImageFileName.Text
        ' Only the first accepted file replaces the name; for example, with no upload the stored
        ' name from OriginalImageFileName is written back unchanged.
        If RadUpload1.UploadedFiles.Count > 0 Then strImageFileName = RadUpload1.UploadedFiles(0).GetName()

        Dim conn As OleDb.OleDbConnection = OpenConnection()
        ' OleDb binds the ? placeholders by position, so the three AddWithValue calls must keep
        ' the order name, image, ID.
        Dim comm As New OleDb.OleDbCommand("UPDATE [AccountTypes] SET AccountType = ?, ImageFileName = ? WHERE (AccountTypeID = ?)", conn)
        comm.Parameters.AddWithValue("AccountType", AccountType.Text)
        comm.Parameters.AddWithValue("ImageFileName", strImageFileName)
        ' The ID is read again from the query string on the postback, because the form posts back
        ' to the same URL with its query string.
        comm.Parameters.AddWithValue("AccountTypeID", Val(Request.QueryString("AccountTypeID")))
        comm.ExecuteNonQuery()
        comm.Dispose()
        conn.Dispose()
        ' The redirect comes after disposal because Response.Redirect stops the rest of the
        ' handler.
        Response.Redirect("default.aspx")
    End Sub

End Class
