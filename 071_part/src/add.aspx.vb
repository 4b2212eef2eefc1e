' Adds a shared password list template by its name and description, then opens it in edit.aspx for the rest.
Partial Public Class admin_templates_add
    Inherits System.Web.UI.Page

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Label1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PasswordList As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label3 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Description As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' These validators feed Page.IsValid, which SaveButton_Click checks on the server, so a post
    ''' that skips browser-side validation still saves nothing.
    ''' </summary>
    Protected WithEvents RequiredFieldValidator1 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator2 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Runs only on the first request; postbacks from Save or Cancel skip the session check and
        ' the focus call.
        If Not Page.IsPostBack Then
            ' AbsolutePath passes this page's path without any query string.
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            PasswordList.Focus()
            ' This is a late-bound comparison, so an unset session key is not True and the save
            ' button stays usable.
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                ' Disabling is not the only guard here, because the client handler also cancels
                ' the click in the browser.
                SaveButton.Attributes("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"
            End If
        End If
    End Sub

    Protected Sub CancelButton_Click(sender As Object, e As System.EventArgs) Handles CancelButton.Click
        Response.Redirect("default.aspx")
    End Sub

    Protected Sub SaveButton_Click(sender As Object, e As System.EventArgs) Handles SaveButton.Click
        If Not Page.IsValid Then Exit Sub
        ' The value returned by AddPasswordListTemplate becomes the PasswordListTemplateID in the
        ' edit page's URL, and Response.Redirect ends this request.
        Response.Redirect("edit.aspx?PasswordListTemplateID=" & cs_lib.AddPasswordListTemplate(PasswordList.Text, Description.Text))
    End Sub

End Class
