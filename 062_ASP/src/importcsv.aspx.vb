Imports Telerik.Web.UI

''' <summary>
''' Adds the Active Directory user accounts of an uploaded CSV file, if the Client Access Licenses allow
''' that many more; the rows that can't be added are listed.
''' </summary>
Partial Public Class admin_users_importcsv
    Inherits System.Web.UI.Page

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents RadUpload1 As Global.Telerik.Web.UI.RadUpload
    Protected WithEvents ImportButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents StatusLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents FailuresList As Global.System.Web.UI.WebControls.BulletedList
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton

    ' Forms-based accounts, with a Password column (importcsvforms.aspx).
    Protected Overridable ReadOnly Property FormsAccounts As Boolean
        Get
            ' False makes this page read and add Active Directory accounts; a page that overrides
            ' it to True reads and adds forms accounts instead.
            Return False
        End Get
    End Property

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            ' The session check uses this page's path and runs only on the first request.
            QuerySessionStatus(Page.Request.Url.AbsolutePath)
        End If
    End Sub

    Protected Sub ImportButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportButton.Click
        If RadUpload1.UploadedFiles.Count = 0 Then
            StatusLabel.Text = "Please choose a .csv file to import."
            Exit Sub
        End If

        Dim Failures As New List(Of String)
        ' Only the first uploaded file is read. Failures is filled by ReadUsersCSV and is bound
        ' even when no rows come back, so rejected rows show in either case.
        Dim Users As DataTable = ReadUsersCSV(RadUpload1.UploadedFiles(0).InputStream, FormsAccounts, Failures)
        FailuresList.DataSource = Failures
        FailuresList.DataBind()
        StatusLabel.Text = If(Failures.Count = 0, "", "These rows could not be added:")

        ' With no usable rows the license check is skipped and only the failures message remains.
        If Users.Rows.Count = 0 Then Exit Sub
        ' The whole batch must fit the licenses; otherwise no row is added.
        If CheckLicenseCountForCSVImport(Users.Rows.Count) Then
            For Each dr As DataRow In Users.Rows
                If FormsAccounts Then
                    ' The Password column is read only on the forms path.
                    AddNewFormsUser(dr("UserID"), dr("FirstName"), dr("Surname"), dr("EmailAddress"), dr("Password"), "")
                Else
                    AddNewADUser(dr("UserID"), dr("FirstName"), dr("Surname"), dr("EmailAddress"), "")
                End If
            Next
            ' Three rows added alongside some failures reads "3 user accounts were added. These
            ' rows could not be added:" above the list.
            StatusLabel.Text = Users.Rows.Count & " user accounts were added. " & StatusLabel.Text
        Else
            RadAjaxManager1.Alert("You do not have sufficient Client Access Licenses to add the required number of user accounts. \n \nAdditional licenses can be purchased if you wish to add more user accounts.")
        End If
    End Sub

    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Response.Redirect("default.aspx")
    End Sub

End Class
