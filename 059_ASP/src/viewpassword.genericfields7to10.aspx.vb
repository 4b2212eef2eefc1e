' Lets a viewer toggle each of four extra password fields (7 to 10) between masked and plain
' display, and writes an audit entry whenever one is revealed. The four click handlers are
' identical apart from the controls they touch. Each one reads the title, username and description
' boxes, works out the current state by comparing the shown text with the stored original, and
' flips it. Revealing builds a sentence from session values and passes it to cs_lib.AddAuditing
' with the list and password ids from the query string. Hiding logs nothing.
Imports cs_lib
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Class passwords_shared_viewpassword
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Toggles field 7. The state lives only in the shown text and the button image, so no separate
    ''' flag has to survive the postback.
    ''' </summary>
    Protected Sub GenericField7VisibilityButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField7VisibilityButton.Click
        Dim location As String = ""
        Dim titleText As String = Title_Field.Text
        Dim descriptionText As String = Description.Text
        Dim usernameText As String = Username.Text
        Dim auditing As String = ""
        ' The box holds the encoded original only while it is revealed. A match therefore means
        ' hide it, and anything else, such as the masked text, means show it.
        If GenericField7Password.Text = HttpUtility.HtmlEncode(OriginalGenericField7Password.Text) Then
            ' Hiding writes no audit entry.
            GenericField7Password.Text = MaskPassword(OriginalGenericField7Password.Text)
            GenericField7VisibilityButton.ImageUrl = "~/images/zoomin.png"
        Else
            ' Encoding makes characters like < or & display literally. It also makes the next
            ' click's comparison match this exact text.
            GenericField7Password.Text = HttpUtility.HtmlEncode(OriginalGenericField7Password.Text)
            GenericField7VisibilityButton.ImageUrl = "~/images/zoomout.png"
            ' Example: with session Jo Smith (42), label PIN, title Router and list Infra, this
            ' starts "Jo Smith (42) viewed the password (PIN) for 'Router' (Infra). ".
            location = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField7Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "
            auditing = "(Title = " & titleText
            ' Username and description are appended only when non-blank, while the title is always
            ' included.
            If usernameText <> "" Then auditing = auditing & ", Username = " & usernameText
            If descriptionText <> "" Then auditing = auditing & ", Description = " & descriptionText
            ' For title Router, username admin and no description, this appends "(Title = Router,
            ' Username = admin)." after the opening sentence.
            location = location & auditing & ")."
            If Session("AccessReason") <> "" Then
                location += " Reason: " & Session("AccessReason")
                ' Adds a full stop only if the reason lacks one, so "Maintenance" becomes "Reason:
                ' Maintenance." and "Checked." is left as is.
                If Right(Session("AccessReason"), 1) <> "." Then location += "."
            End If
            ' The list and password ids are taken unchanged from the current request's query
            ' string.
            cs_lib.AddAuditing("Password Viewed", location, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
        End If
    End Sub

    ''' <summary>
    ''' Same toggle and audit logic as field 7, applied to field 8's controls and label.
    ''' </summary>
    Protected Sub GenericField8VisibilityButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField8VisibilityButton.Click
        Dim location As String = ""
        Dim titleText As String = Title_Field.Text
        Dim descriptionText As String = Description.Text
        Dim usernameText As String = Username.Text
        Dim auditing As String = ""
        If GenericField8Password.Text = HttpUtility.HtmlEncode(OriginalGenericField8Password.Text) Then
            GenericField8Password.Text = MaskPassword(OriginalGenericField8Password.Text)
            GenericField8VisibilityButton.ImageUrl = "~/images/zoomin.png"
        Else
            GenericField8Password.Text = HttpUtility.HtmlEncode(OriginalGenericField8Password.Text)
            GenericField8VisibilityButton.ImageUrl = "~/images/zoomout.png"
            ' Field 8's label names the password in the audit text, so renaming that label changes
            ' what later log entries say.
            location = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField8Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "
            auditing = "(Title = " & titleText
            If usernameText <> "" Then auditing = auditing & ", Username = " & usernameText
            If descriptionText <> "" Then auditing = auditing & ", Description = " & descriptionText
            location = location & auditing & ")."
            If Session("AccessReason") <> "" Then
                location += " Reason: " & Session("AccessReason")
                If Right(Session("AccessReason"), 1) <> "." Then location += "."
            End If
            cs_lib.AddAuditing("Password Viewed", location, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
        End If
    End Sub

    ''' <summary>
    ''' Field 9 copy of the toggle. Any change to the audit wording has to be made in all four
    ''' handlers to keep the entries consistent.
    ''' </summary>
    Protected Sub GenericField9VisibilityButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField9VisibilityButton.Click
        Dim location As String = ""
        Dim titleText As String = Title_Field.Text
        Dim descriptionText As String = Description.Text
        Dim usernameText As String = Username.Text
        Dim auditing As String = ""
        If GenericField9Password.Text = HttpUtility.HtmlEncode(OriginalGenericField9Password.Text) Then
            GenericField9Password.Text = MaskPassword(OriginalGenericField9Password.Text)
            GenericField9VisibilityButton.ImageUrl = "~/images/zoomin.png"
        Else
            GenericField9Password.Text = HttpUtility.HtmlEncode(OriginalGenericField9Password.Text)
            GenericField9VisibilityButton.ImageUrl = "~/images/zoomout.png"
            location = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField9Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "
            auditing = "(Title = " & titleText
            If usernameText <> "" Then auditing = auditing & ", Username = " & usernameText
            If descriptionText <> "" Then auditing = auditing & ", Description = " & descriptionText
            location = location & auditing & ")."
            If Session("AccessReason") <> "" Then
                location += " Reason: " & Session("AccessReason")
                ' Right with length 1 checks only the final character of the reason.
                If Right(Session("AccessReason"), 1) <> "." Then location += "."
            End If
            cs_lib.AddAuditing("Password Viewed", location, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
        End If
    End Sub

    ''' <summary>
    ''' Field 10 copy of the toggle-and-audit handler.
    ''' </summary>
    Protected Sub GenericField10VisibilityButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField10VisibilityButton.Click
        Dim location As String = ""
        Dim titleText As String = Title_Field.Text
        Dim descriptionText As String = Description.Text
        Dim usernameText As String = Username.Text
        Dim auditing As String = ""
        If GenericField10Password.Text = HttpUtility.HtmlEncode(OriginalGenericField10Password.Text) Then
            GenericField10Password.Text = MaskPassword(OriginalGenericField10Password.Text)
            GenericField10VisibilityButton.ImageUrl = "~/images/zoomin.png"
        Else
            ' After this the button shows the zoom-out image, so the next click hides the value
            ' again.
            GenericField10Password.Text = HttpUtility.HtmlEncode(OriginalGenericField10Password.Text)
            GenericField10VisibilityButton.ImageUrl = "~/images/zoomout.png"
            location = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField10Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "
            auditing = "(Title = " & titleText
            If usernameText <> "" Then auditing = auditing & ", Username = " & usernameText
            If descriptionText <> "" Then auditing = auditing & ", Description = " & descriptionText
            location = location & auditing & ")."
            If Session("AccessReason") <> "" Then
                location += " Reason: " & Session("AccessReason")
                If Right(Session("AccessReason"), 1) <> "." Then location += "."
            End If
            ' All four handlers log under the same action name "Password Viewed", so entries are
            ' told apart only by the label text in the message.
            cs_lib.AddAuditing("Password Viewed", location, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
        End If
    End Sub

End Class
