''' <summary>
''' Where viewpassword, editpassword and viewhistory send the user when the list asks a reason for
''' access (ProvideAccessReason): the reason is kept in Session("AccessReason"), which those pages add
''' to their audit entries, and the user goes back to the page NavBackTo names with its query string
''' and ReasonProvided=True.
''' </summary>
Partial Public Class passwords_shared_provideaccessreason2
    Inherits System.Web.UI.Page

    Protected WithEvents PasswordList As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Reason As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents ContinueButton As Global.Telerik.Web.UI.RadButton

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            PasswordList.Text = HttpUtility.HtmlEncode(cs_lib.ReturnPasswordListName(Request.QueryString("PasswordListID")))
        End If
    End Sub

    Protected Sub ContinueButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContinueButton.Click
        ' An empty reason is refused by the validator.
        If Not Page.IsValid Then Exit Sub

        Session("AccessReason") = Reason.Text.Trim()

        Dim query As NameValueCollection = HttpUtility.ParseQueryString(Request.QueryString.ToString)
        query.Remove("NavBackTo")
        query("ReasonProvided") = "True"

        Select Case Request.QueryString("NavBackTo")
            Case "EditPassword"
                Response.Redirect("editpassword.aspx?" & query.ToString)
            Case "ViewHistory"
                Response.Redirect("viewhistory.aspx?" & query.ToString)
            Case Else
                Response.Redirect("viewpassword.aspx?" & query.ToString)
        End Select
    End Sub

End Class
