''' <summary>
''' The signed-in user's own e-mail notification choices (Preferences, "Choose Email Notifications"): the
''' e-mail templates of the events sent to subscribers, one check box each.
''' </summary>
Partial Public Class preferences_notifications
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Builds one check box per e-mail template for UserID, ticked from each row's Chosen value,
    ''' and on Save writes back the IDs of the templates still ticked before going to ReturnUrl.
    ''' Both properties are Overridable, so a derived page can change whose choices load and save
    ''' and where both buttons lead. The list is filled only on the first request; on postback the
    ''' CheckBoxList keeps its items and ticks in view state, which is what Save reads.
    ''' </summary>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents EmailNotifications As Global.System.Web.UI.WebControls.CheckBoxList
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton

    ' Whose choices these are, and where Save and Cancel return (Administration's page sets another user's).
    Protected Overridable ReadOnly Property UserID As String
        Get
            Return Session("UserID")
        End Get
    End Property

    Protected Overridable ReadOnly Property ReturnUrl As String
        Get
            Return "default.aspx?SelectedTab=Email Notifications"
        End Get
    End Property

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            For Each dr As DataRow In QueryUserEmailNotifications(UserID).Rows
                ' Text is the Category shown to the user; Value is the EmailTemplateID that Save
                ' sends back.
                Dim item As New ListItem(dr("Category").ToString, dr("EmailTemplateID").ToString)
                item.Selected = CBool(dr("Chosen"))
                EmailNotifications.Items.Add(item)
            Next

            ' On a passive node Save is disabled on the server and its click is cancelled in the
            ' browser, while Cancel still returns to ReturnUrl.
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.Attributes("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"
            End If
        End If
    End Sub

    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        ' Only the values of the ticked items go to UpdateUserEmailNotifications: ticks on
        ' templates 2 and 5 send the list {"2", "5"}, and no ticks send an empty list.
        UpdateUserEmailNotifications(UserID, EmailNotifications.Items.Cast(Of ListItem).Where(Function(i) i.Selected).Select(Function(i) i.Value).ToList)
        Response.Redirect(ReturnUrl)
    End Sub

    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Response.Redirect(ReturnUrl)
    End Sub

End Class
