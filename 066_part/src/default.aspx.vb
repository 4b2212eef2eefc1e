' Admin start page that runs a session check on every request, including postbacks. On the first
' request only, it fills labels with the version and build number held in session and with counts
' from a statistics query, then checks the referring page against the shell page.
Imports Telerik.Web.UI
Imports Microsoft.VisualBasic
Imports System
Imports System.Security.Permissions
Imports System.Data
Imports System.Web
Imports System.Web.HttpResponse
Imports System.Web.HttpRequest
Imports System.Web.HttpCookie
Imports System.Web.HttpServerUtility
Imports System.Web.HttpSessionState
Imports System.Data.SqlClient

Partial Class admin_default
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load


        'Quick security check to check user is logged in, postbacks from MainPanel included
        QuerySessionStatus(Me.Page.Request.Url.AbsolutePath)
        If Not Me.Page.IsPostBack Then
            ' The referrer check runs only on the first request: a postback comes from this page.
            PopulateFields()

            ValidateReferringPage("/defaultshell.aspx")

        End If


    End Sub
    Sub PopulateFields()
        Dim rstStatistics As DataRow
        Dim strError As String = ""
        Dim tblTemp As New DataTable


        ' Session values are assigned as they are stored, so a missing key leaves the label empty.
        VersionLabel.Text = Session("Version")
        BuildNoLabel.Text = Session("BuildNo")

        tblTemp = QueryStatistics()

        ' Each row overwrites every label, so the last row's counts are the ones shown, and an
        ' empty table leaves the labels as they were.
        For Each rstStatistics In tblTemp.Rows

            UsersLabel.Text = rstStatistics("Users").ToString
            SharedPasswordsLabel.Text = rstStatistics("SharedPasswords").ToString
            ExpiredSharedPasswordsLabel.Text = rstStatistics("ExpiredSharedPasswords").ToString
            SharedPasswordListsLabel.Text = rstStatistics("SharedPasswordLists").ToString
            SecurityAdministratorsLabel.Text = rstStatistics("SecurityAdministrators")
            AuditEventsLabel.Text = rstStatistics("AuditEvents").ToString

        Next
        tblTemp.Dispose()

    End Sub
End Class
