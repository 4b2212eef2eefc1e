' Shows a popup where the signed-in user asks for access to a password list or to a single
' password, and records that request. On first load, values from the query string and the session
' fill the display labels. On submit, the same query string values are read again, and the list
' name is looked up from the list ID. RequestPasswordListAccess is then called, and the user is
' sent to the confirmation page.
Imports Telerik.Web.UI

Partial Public Class passwords_shared_requestaccesspopup
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load


        If Not Page.IsPostBack Then

            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ' Stored in session as well; SubmitButton_Click looks the list name up again from the
            ' list ID in the query string.
            Session("PasswordList") = ReturnPasswordListName(Request.QueryString("PasswordListID"))
            PasswordList.Text = Server.HtmlEncode(CStr(Session("PasswordList")))

            ' A PasswordID of "0" marks a request for the whole list, so the description goes in
            ' the first label and the title reads Not applicable.
            If Request.QueryString("PasswordID") <> "0" Then

                Description1.Text = ""
                If Request.QueryString("Description").ToString <> "" Then Description2.Text = "(" & Server.HtmlEncode(Request.QueryString("Description")) & ")"
                Title.Text = Server.HtmlEncode(Request.QueryString("Title"))

            Else
                If Request.QueryString("Description").ToString <> "" Then Description1.Text = "(" & Server.HtmlEncode(Request.QueryString("Description")) & ")"
                Description2.Text = ""
                Title.Text = "Not applicable"

            End If

            Username.Text = Server.HtmlEncode(Session("FirstName") & " " & Session("Surname"))

            ' Codes other than V, M or A match no case, so the label keeps whatever it held.
            Select Case Request.QueryString("Permissions")
                Case "V"
                    Permissions.Text = "View Access"
                Case "M"
                    Permissions.Text = "Modify Access"
                Case "A"
                    Permissions.Text = "Admin Access"
            End Select

        End If

    End Sub

    Protected Sub SubmitButton_Click(sender As Object, e As EventArgs) Handles SubmitButton.Click

        Dim PasswordListID As String
        Dim PasswordID As String
        Dim PasswordTitle As String
        Dim PasswordList As String
        Dim Permissions As String
        Dim Description As String

        PasswordListID = Request.QueryString("PasswordListID")
        PasswordList = ReturnPasswordListName(PasswordListID)
        Description = Request.QueryString("Description")
        PasswordID = Request.QueryString("PasswordID")
        PasswordTitle = Request.QueryString("Title")
        Permissions = Request.QueryString("Permissions")

        ' If the user ID, list ID, permission code or looked-up list name is empty, no request is
        ' made, yet the redirect below still runs.
        If Session("UserID") = "" Or PasswordListID = "" Or Permissions = "" Or PasswordList = "" Then
        ElseIf PasswordID = "" Then
            RequestPasswordListAccess(PasswordListID, PasswordList, Description, 0, "", Reason.Text, Permissions)
        Else
            RequestPasswordListAccess(PasswordListID, PasswordList, Description, PasswordID, PasswordTitle, Reason.Text, Permissions)
        End If


        Response.Redirect("accessrequestsent.aspx")

    End Sub

End Class
