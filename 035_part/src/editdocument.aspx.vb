Imports System.Data.OleDb
Imports System.Configuration
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls


Partial Class passwords_documents_editdocument
    Inherits System.Web.UI.Page


    ''' <summary>
    ''' All setup runs only on the first request, because the text boxes must keep the user's edits
    ''' when Save posts back rather than be reloaded from the database.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then

            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            PopulateFields()

            ' LinkID is kept in a control so its value survives the postback and
            ' SavePasswordDocumentProperties can read it; ToString on an absent query-string value
            ' would throw.
            LinkID.Text = Request.QueryString("LinkID").ToString

        End If

    End Sub


    ''' <summary>
    ''' Fills the name and description boxes from whichever document table the query string selects.
    ''' </summary>
    Sub PopulateFields()

        Dim conn As OleDbConnection
        Dim cmd As OleDbCommand
        Dim dr As OleDbDataReader = Nothing
        Dim sql As String = ""
        Dim intPasswordListID As Integer = 0
        Dim strPasswordList As String = ""

        conn = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        cmd = New OleDbCommand(strPasswordList, conn)

        Try
            conn.Open()

            sql = "SELECT DocumentName, DocumentDescription "

            ' The query-string text is converted implicitly to Boolean, so "True" reads
            ' PasswordListDocuments and "False" reads PasswordDocuments; only fixed table names
            ' ever enter the SQL text.
            If Request.QueryString("PasswordListDocument") Then
                sql = sql + "FROM [PasswordListDocuments] "
            Else
                sql = sql + "FROM [PasswordDocuments] "
            End If

            sql = sql + "WHERE (DocumentID = ?)"

            cmd = New OleDbCommand(sql, conn)
            ' OleDb binds the ? placeholder by position, so the parameter name here is only a
            ' label.
            cmd.Parameters.AddWithValue("DocumentID", Request.QueryString("DocumentID"))

            dr = cmd.ExecuteReader()


            If dr.HasRows Then
                ' If several rows match the ID, each overwrites the boxes and the last row read
                ' wins.
                While dr.Read

                    DocumentName.Text = dr("DocumentName").ToString
                    Description.Text = dr("DocumentDescription").ToString

                End While

            End If


        Finally
            ' dr stays Nothing when Open or ExecuteReader fails, so it is checked before disposal.
            If dr IsNot Nothing Then dr.Dispose()
            cmd.Dispose()
            conn.Dispose()
        End Try

    End Sub


    Protected Sub SaveButton_Click(sender As Object, e As System.EventArgs) Handles SaveButton.Click

        ' Uses the same flag as PopulateFields, so the save goes to the same kind of document that
        ' was loaded.
        If Request.QueryString("PasswordListDocument") Then
            SavePasswordListDocumentProperties()
        Else
            SavePasswordDocumentProperties()
        End If

    End Sub


    Sub SavePasswordDocumentProperties()

        Dim sql As String = ""
        Dim intPasswordListID As Integer = 0
        Dim strPasswordList As String = ""

        ' A non-empty LinkID means the save is applied once per password sharing that LinkID, each
        ' with its own IDs, title and list name from the join; an empty LinkID saves only the
        ' single password named in the query string.
        If LinkID.Text.ToString <> "" Then
            Dim conn As OleDbConnection
            Dim cmd As OleDbCommand
            Dim dr2 As OleDbDataReader = Nothing

            conn = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            cmd = New OleDbCommand(strPasswordList, conn)

            Try
                conn.Open()

                sql = "SELECT Passwords.PasswordID, Passwords.Title, PasswordLists.PasswordList, Passwords.PasswordListID "
                sql = sql + "FROM [Passwords] "
                sql = sql + "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                sql = sql + "WHERE (Passwords.LinkID = ?)"

                cmd = New OleDbCommand(sql, conn)
                cmd.Parameters.AddWithValue("LinkID", LinkID.Text.ToString)

                dr2 = cmd.ExecuteReader()

                If dr2.HasRows Then

                    While dr2.Read

                        cs_lib.SavePasswordDocumentProperties(dr2("PasswordID"), dr2("PasswordListID"), dr2("Title"), dr2("PasswordList"), Description.Text, DocumentName.Text, Request.QueryString("DocumentName"))

                    End While

                End If

            Finally
                If dr2 IsNot Nothing Then dr2.Dispose()
                cmd.Dispose()
                conn.Dispose()
            End Try

        Else

            ' Here the list name comes from Session instead of the database.
            cs_lib.SavePasswordDocumentProperties(Request.QueryString("PasswordID"), Request.QueryString("PasswordListID"), Request.QueryString("Title"), Session("PasswordList"), Description.Text, DocumentName.Text, Request.QueryString("DocumentName"))

        End If


        Dim strScript = "CloseAndRebind('Document successfully updated.');"

        ' After the save, the startup script runs in the browser, keyed "CloseWindow" so it is
        ' registered once per response.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", strScript.ToString, True)


    End Sub


    Sub SavePasswordListDocumentProperties()

        ' List documents are saved once by DocumentID, with no per-password LinkID handling.
        cs_lib.SavePasswordListDocumentProperties(Request.QueryString("DocumentID"), Request.QueryString("PasswordListID"), Session("PasswordList"), Description.Text, DocumentName.Text)

        Dim strScript = "CloseAndRebind('Document successfully updated.');"

        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", strScript.ToString, True)

    End Sub


End Class
