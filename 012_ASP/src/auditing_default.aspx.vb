Imports Telerik.Web.UI

' The Auditing tab: the audit records of the lists and passwords the user may see, filtered by password
' list, activity type and dates, as the tab's navigation pane (/navigation/auditing.aspx) offers them.
Partial Public Class passwords_auditing_default
    Inherits System.Web.UI.Page

    Protected WithEvents PasswordListComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents ActivityTypeComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents BeginDatePicker As Global.Telerik.Web.UI.RadDatePicker
    Protected WithEvents EndDatePicker As Global.Telerik.Web.UI.RadDatePicker
    Protected WithEvents SearchButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ' The lists (not folders) the user may see
            For Each dr As DataRow In cs_lib.QueryPasswordListAccess("").Rows
                If dr("Folder") = False Then PasswordListComboBox.Items.Add(New RadComboBoxItem(dr("PasswordList").ToString, dr("PasswordListID").ToString))
            Next
            EndDatePicker.SelectedDate = Now
        End If
    End Sub

    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        RadGrid1.DataSource = cs_lib.QueryAuditing(Val(PasswordListComboBox.SelectedValue), "", ActivityTypeComboBox.SelectedValue, String.Format("{0:yyyy-MM-dd}", BeginDatePicker.SelectedDate), String.Format("{0:yyyy-MM-dd}", EndDatePicker.SelectedDate), "Auditing")
    End Sub

    Protected Sub SearchButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SearchButton.Click
        RadGrid1.CurrentPageIndex = 0
        RadGrid1.Rebind()
    End Sub

End Class
