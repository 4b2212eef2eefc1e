Imports Telerik.Web.UI

' The Expiring Passwords tab: the passwords the user may see that have expired or expire within the
' period of his Expiring Passwords Report (a day, a week or a month, as set in his preferences).
Partial Public Class passwords_expiring_default
    Inherits System.Web.UI.Page

    Protected WithEvents PeriodLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
        End If
    End Sub

    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        Dim ExpiresBy As Date = Today.AddDays(7)
        Select Case Session("ExpiringPasswordsFrequency")
            Case "D"
                ExpiresBy = Today.AddDays(1)
            Case "M"
                ExpiresBy = Today.AddMonths(1)
        End Select
        PeriodLabel.Text = "Passwords that have expired or expire by " & ExpiresBy.ToShortDateString() & "."
        RadGrid1.DataSource = cs_lib.QueryExpiringPasswords(ExpiresBy)
    End Sub

End Class
