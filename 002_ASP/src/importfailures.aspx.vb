Imports System.Data.OleDb
Imports Telerik.Web.UI

''' <summary>
''' Lists the rows the last CSV import of the signed-in user could not add (written by
''' cs_lib.AddPasswordViaCSV); the counts come in the query string.
''' </summary>
Partial Public Class passwords_shared_importfailures
    Inherits System.Web.UI.Page

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadToolTipManager1 As Global.Telerik.Web.UI.RadToolTipManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid
    Protected WithEvents ContinueButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            ' Checked on the first load only; postbacks from the grid skip the session check.
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
        End If
    End Sub

    ''' <summary>
    ''' Runs whenever the grid needs rows: it returns the failures stored for the session's UserID,
    ''' lowest ImportFailureID first.
    ''' </summary>
    Protected Sub RadGrid1_NeedDataSource(ByVal sender As Object, ByVal e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        Dim dt As New DataTable
        Dim objConnection As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        objConnection.Open()
        Dim objCommand As New OleDbCommand("SELECT ImportDate, ImportTable, Description FROM [ImportFailures] WHERE UserID = ? ORDER BY ImportFailureID", objConnection)
        ' OLE DB binds ? placeholders by position, so the parameter name is only a label and this
        ' single value fills the one placeholder.
        objCommand.Parameters.AddWithValue("@UserID", Session("UserID"))
        Dim objReader As OleDbDataReader = objCommand.ExecuteReader()
        ' Loading into a DataTable reads every row up front, so the reader, command and connection
        ' can be disposed before the grid binds.
        dt.Load(objReader)
        objReader.Dispose()
        objCommand.Dispose()
        objConnection.Dispose()
        RadGrid1.DataSource = dt
    End Sub

    Protected Sub ContinueButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContinueButton.Click
        ' The PasswordListID received in the query string is passed straight back, returning the
        ' user to the same list's passwords.
        Response.Redirect("viewpasswords.aspx?passwordlistid=" & Request.QueryString("PasswordListID"))
    End Sub

End Class
