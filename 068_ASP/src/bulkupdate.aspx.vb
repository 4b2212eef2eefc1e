Imports Telerik.Web.UI

' Bulk Update Passwords (List Administrator Actions of a password list): the list's passwords in one grid
' whose fields can be changed together; Save updates each password changed.
Partial Public Class passwords_shared_bulkupdate
    Inherits System.Web.UI.Page

    Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid
    Protected WithEvents StatusLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton

    ''' <summary>
    ''' Defaults to True. Page_Load overwrites it from every customisation row, so with several rows
    ''' the last row wins, and with none it stays True. It is Protected so the page markup can read
    ''' it.
    ''' </summary>
    Protected PasswordRequired As Boolean = True

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ' For the list's administrators only
            Dim dt As DataTable
            ' The session flag is compared as text. Coming from Administration selects the admin
            ' access query instead of the user's own access query.
            If Session("NavigatedFromAdministration") = "True" Then
                dt = cs_lib.QueryPasswordListAccess_Admin(Request.QueryString("PasswordListID"))
            Else
                dt = cs_lib.QueryPasswordListAccess(Request.QueryString("PasswordListID"))
            End If
            ' With no access row the list is unknown or out of reach. A permission other than "A"
            ' is sent to the insufficient-permissions page. Both checks run only on the first
            ' request.
            If dt.Rows.Count = 0 Then Response.Redirect("/error/recordnotfound.aspx?FunctionCall=Page_Load")
            If dt.Rows(0)("Permissions") <> "A" Then Response.Redirect("/error/insufficientpermissions.aspx")
        End If

        ' The columns and the password's required check follow the list's field customisations
        For Each dr As DataRow In cs_lib.QueryPasswordListCustomisations(Request.QueryString("PasswordListID")).Rows
            ' This runs on every request, postbacks included. Each field's column visibility comes
            ' from the matching "<field>_Visible" column; for example, URL reads URL_Visible.
            For Each field As String In New String() {"UserName", "Description", "URL", "Password", "ExpiryDate"}
                RadGrid1.MasterTableView.GetColumn(field).Visible = dr(field & "_Visible")
            Next
            PasswordRequired = dr("Password_Required")
        Next
    End Sub

    ''' <summary>
    ''' Uses the same Administration flag as Page_Load, so the grid shows the rows that match the
    ''' access query that was checked.
    ''' </summary>
    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        If Session("NavigatedFromAdministration") = "True" Then
            RadGrid1.DataSource = cs_lib.QueryPasswords_Admin(Request.QueryString("PasswordListID"))
        Else
            RadGrid1.DataSource = cs_lib.QueryPasswords(Request.QueryString("PasswordListID"))
        End If
    End Sub

    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveButton.Click
        ' Stops when any validator on the page failed, such as a required-password check. In that
        ' case nothing is written.
        If Not Page.IsValid Then Exit Sub
        Dim Updated As Integer = 0
        ' Each grid row is compared against a fresh read of its stored record. Only rows whose
        ' edited values differ are written back.
        For Each item As GridDataItem In RadGrid1.MasterTableView.Items
            Dim UserName As String = CType(item.FindControl("UserName"), TextBox).Text
            Dim Description As String = CType(item.FindControl("Description"), TextBox).Text
            Dim URL As String = CType(item.FindControl("URL"), TextBox).Text
            Dim Password As String = CType(item.FindControl("Password"), TextBox).Text
            Dim ExpiryDate As Object = CType(item.FindControl("ExpiryDate"), RadDatePicker).DbSelectedDate
            For Each dr As DataRow In cs_lib.QueryPassword(Request.QueryString("PasswordListID"), item.GetDataKeyValue("PasswordID").ToString).Rows
                ' Dates are compared in short-date form "{0:d}", so a change in the time part
                ' alone never counts. An empty picker and an empty stored date both format as "",
                ' so they compare equal.
                If UserName <> dr("UserName").ToString Or Description <> dr("Description").ToString Or URL <> dr("URL").ToString Or Password <> dr("Password").ToString Or String.Format("{0:d}", ExpiryDate) <> String.Format("{0:d}", dr("ExpiryDate")) Then
                    ' Fields the grid does not edit (title, generic fields, account type, notes,
                    ' export flag, list) are passed back from the stored row unchanged, so only
                    ' the five edited fields can change.
                    cs_lib.UpdatePassword(dr("PasswordID"), dr("Title"), UserName, Description, dr("GenericField1"), dr("GenericField2"), dr("GenericField3"), dr("GenericField4"), dr("GenericField5"), dr("GenericField6"), dr("GenericField7"), dr("GenericField8"), dr("GenericField9"), dr("GenericField10"), dr("AccountTypeID"), dr("Notes"), URL, Password, ExpiryDate, dr("AllowExport"), dr("PasswordList"), dr("PasswordListID"), False)
                    Updated = Updated + 1
                End If
            Next
        Next
        ' For example, two changed rows show "2 password(s) updated."; when nothing changed it
        ' shows "0 password(s) updated.".
        StatusLabel.Text = Updated & " password(s) updated."
        ' Rebinding reloads the saved values, so the next Save compares against them.
        RadGrid1.Rebind()
    End Sub

    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CancelButton.Click
        Response.Redirect("viewpasswords.aspx?PasswordListID=" & Request.QueryString("PasswordListID"))
    End Sub

End Class
