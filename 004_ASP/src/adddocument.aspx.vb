Imports System.Data.OleDb
Imports System.Configuration
Imports Telerik.Web.UI

''' <summary>
''' Uploads a document to a password list (?PasswordListDocument=True&amp;PasswordListID=) or to a
''' password (?PasswordID=&amp;PasswordListID=&amp;Title=, and with LinkID to every linked copy), as
''' editdocument.aspx reads them back.
''' </summary>
Partial Public Class passwords_documents_adddocument
    Inherits System.Web.UI.Page

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadToolTipManager1 As Global.Telerik.Web.UI.RadToolTipManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents RadScriptBlock1 As Global.Telerik.Web.UI.RadScriptBlock
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadCodeBlock3 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Label1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents DocumentName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents FileNameDIV As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label7 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Description As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label3 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents AsyncUpload1 As Global.Telerik.Web.UI.RadAsyncUpload
    Protected WithEvents AttachmentDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents MyFieldSet As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents CancelButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents SaveButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents SaveChangesButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents HiddenDocumentName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HiddenDescription As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents LinkID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            ' Captured on the first load only; as a server TextBox it keeps the value across
            ' postbacks, so SaveButton_Click reads it there instead of the query string.
            LinkID.Text = Request.QueryString("LinkID")
        End If
    End Sub

    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click

        ' Nothing is saved until a file has been chosen.
        If AsyncUpload1.UploadedFiles.Count = 0 Then Exit Sub

        ' Only the first uploaded file is stored, even if more were chosen.
        Dim file As UploadedFile = AsyncUpload1.UploadedFiles(0)
        ' The whole file is read into memory once, and the same byte array is written by every
        ' insert below.
        Dim stream As New System.IO.MemoryStream()
        file.InputStream.CopyTo(stream)
        Dim content() As Byte = stream.ToArray()
        ' An empty name falls back to the uploaded file's name, and the textbox keeps that value
        ' for the inserts and the audit text.
        If DocumentName.Text = "" Then DocumentName.Text = file.GetName()

        ' The configured connection string is prefixed with a Provider, which OLE DB connection
        ' strings need.
        Dim conn As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        conn.Open()
        Dim cmd As OleDbCommand

        ' Exact string match: only the value True takes the list path; anything else, including a
        ' missing key, goes to the password path.
        If Request.QueryString("PasswordListDocument") = "True" Then
            cmd = New OleDbCommand("INSERT INTO [PasswordListDocuments] (PasswordListID, DocumentName, DocumentDescription, DocumentContent) VALUES (?, ?, ?, ?)", conn)
            cmd.Parameters.AddWithValue("PasswordListID", Request.QueryString("PasswordListID"))
            cmd.Parameters.AddWithValue("DocumentName", DocumentName.Text)
            cmd.Parameters.AddWithValue("DocumentDescription", Description.Text)
            cmd.Parameters.AddWithValue("DocumentContent", content)
            cmd.ExecuteNonQuery()
            ' The audit entry names the list from Session PasswordList rather than the query
            ' string, and uses 0 for the password ID.
            cs_lib.AddAuditing("Document Uploaded", "Document '" & DocumentName.Text & "' was uploaded to Password List '" & Session("PasswordList") & "'.", Request.QueryString("PasswordListID"), 0)
        Else
            ' The password itself, or with a LinkID every password sharing it.
            Dim passwords As New DataTable
            ' A non-empty LinkID selects every password carrying it, so one upload attaches to all
            ' linked copies; otherwise only the PasswordID from the query string is looked up.
            If LinkID.Text <> "" Then
                cmd = New OleDbCommand("SELECT PasswordID, Title, PasswordListID FROM [Passwords] WHERE (LinkID = ?)", conn)
                cmd.Parameters.AddWithValue("LinkID", LinkID.Text)
            Else
                cmd = New OleDbCommand("SELECT PasswordID, Title, PasswordListID FROM [Passwords] WHERE (PasswordID = ?)", conn)
                cmd.Parameters.AddWithValue("PasswordID", Request.QueryString("PasswordID"))
            End If
            ' Rows are loaded into a DataTable and the reader disposed before the inserts, so the
            ' connection has no open reader when they run on it.
            Dim dr As OleDbDataReader = cmd.ExecuteReader()
            passwords.Load(dr)
            dr.Dispose()

            ' One insert and one audit entry per selected password; if the lookup returns no rows,
            ' nothing is inserted and the flow still reaches the success script.
            For Each row As DataRow In passwords.Rows
                cmd = New OleDbCommand("INSERT INTO [PasswordDocuments] (PasswordID, DocumentName, DocumentDescription, DocumentContent) VALUES (?, ?, ?, ?)", conn)
                cmd.Parameters.AddWithValue("PasswordID", row("PasswordID"))
                cmd.Parameters.AddWithValue("DocumentName", DocumentName.Text)
                cmd.Parameters.AddWithValue("DocumentDescription", Description.Text)
                cmd.Parameters.AddWithValue("DocumentContent", content)
                cmd.ExecuteNonQuery()
                ' Each audit entry uses that row's own title and PasswordListID, which can differ
                ' between linked copies.
                cs_lib.AddAuditing("Document Uploaded", "Document '" & DocumentName.Text & "' was uploaded to Password '" & row("Title") & "'.", row("PasswordListID"), row("PasswordID"))
            Next
        End If

        cmd.Dispose()
        conn.Dispose()

        Dim strScript = "CloseAndRebind('Document successfully uploaded.');"
        ' Registered as a startup script, so CloseAndRebind runs in the browser when this response
        ' is rendered, with the message as its argument.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", strScript.ToString, True)

    End Sub

End Class
