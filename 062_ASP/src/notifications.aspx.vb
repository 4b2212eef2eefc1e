''' <summary>
''' A user's e-mail notification choices, set by an administrator (Edit User Account, "Choose Email
''' Notifications"), as the user sets them on Preferences' notifications page.
''' </summary>
Partial Public Class admin_users_notifications
    Inherits System.Web.UI.Page

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents UserLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents EmailNotifications As Global.System.Web.UI.WebControls.CheckBoxList
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            If QueryUser(Request.QueryString("UserID")).Rows.Count = 0 Then Response.Redirect("/error/recordnotfound.aspx")
            UserLabel.Text = Request.QueryString("Username")

            For Each dr As DataRow In QueryUserEmailNotifications(Request.QueryString("UserID")).Rows
                Dim item As New ListItem(dr("Category").ToString, dr("EmailTemplateID").ToString)
                item.Selected = CBool(dr("Chosen"))
                EmailNotifications.Items.Add(item)
            Next

            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.Attributes("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"
            End If
        End If
    End Sub

    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        UpdateUserEmailNotifications(Request.QueryString("UserID"), EmailNotifications.Items.Cast(Of ListItem).Where(Function(i) i.Selected).Select(Function(i) i.Value).ToList)
        Response.Redirect("edit.aspx?UserID=" & Server.UrlEncode(Request.QueryString("UserID")) & "&SelectedTab=Email Notifications")
    End Sub

    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Response.Redirect("edit.aspx?UserID=" & Server.UrlEncode(Request.QueryString("UserID")) & "&SelectedTab=Email Notifications")
    End Sub

End Class
