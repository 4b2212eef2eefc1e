' Handles the show/hide and generate buttons for generic password fields 5 through 10, sharing one
' page with the other parts of this partial class. Each field has a pair of handlers that are
' identical except for the controls they touch: a visibility handler that switches the field's
' TextBox between plain and masked mode, and a generate handler that fills the field with a new
' password. The visibility handler writes an audit entry only when a password is revealed. It
' builds that entry from the session's user details and the page's Title, Username and Description
' boxes. Both generate paths call GeneratePassword, which takes its options either from the page's
' generator controls or from a stored generator record, and then hands them to
' RandomPassword.Generate.
Imports System.Data.SqlClient
Imports System
Imports System.Data
Imports System.Security.Cryptography
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI
Imports Telerik.Web

Partial Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState


    ''' <summary>
    ''' Toggles field 5 between masked and plain text, using the TextBox's current TextMode as the
    ''' only record of which state it is in, so the same button both reveals and hides.
    ''' </summary>
    Protected Sub GenericField5VisibilityButton_Click(sender As Object, e As ImageClickEventArgs) Handles GenericField5VisibilityButton.Click

        Dim Audit As String = ""

        Dim Title, DescriptionValue, UsernameValue, AuditText As String

        ' These three values are read on every click but are used only when building the audit
        ' text in the reveal branch.
        Title = Title_Field.Text
        DescriptionValue = Description.Text
        UsernameValue = Username.Text

        AuditText = ""

        ' SingleLine means the password is currently visible, so this branch masks it again;
        ' hiding a password writes no audit entry.
        If GenericField5Password.TextMode = TextBoxMode.SingleLine Then
            GenericField5Password.TextMode = TextBoxMode.Password
            GenericField5VisibilityButton.ImageUrl = "~/images/zoomin.png"
            'Also add it as an value to assign the password correctly into the field on Postback
            GenericField5Password.Attributes.Add("value", GenericField5Password.Text)
        Else
            ' Password mode means the value is currently masked, so this branch reveals it, and
            ' only this branch logs the view.
            GenericField5Password.TextMode = TextBoxMode.SingleLine
            GenericField5VisibilityButton.ImageUrl = "~/images/zoomout.png"
            'Also add it as an value to assign the password correctly into the field on Postback
            GenericField5Password.Attributes.Add("value", GenericField5Password.Text)

            ' Produces the first sentence of the entry from the session's FirstName, Surname,
            ' UserID and PasswordList values and the field's label text, e.g. a user with ID 7
            ' viewing the field labelled PIN on a record titled Router in list Network gives
            ' "First Last (7) viewed the password (PIN) for 'Router' (Network). ".
            Audit = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") &
                ") viewed the password (" & GenericField5Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "

            ' Username and Description are added only when non-empty, so with Title Router,
            ' Username admin and a blank Description the bracket reads "(Title = Router, Username
            ' = admin)." and Description is left out entirely.
            AuditText = "(Title = " & Title
            If UsernameValue <> "" Then
                AuditText += ", Username = " & UsernameValue
            End If
            If DescriptionValue <> "" Then
                AuditText += ", Description = " & DescriptionValue
            End If
            Audit += AuditText & ")."

            ' A non-empty access reason stored in session is appended, and a full stop is added
            ' only if the reason does not already end in one: "Support call" becomes " Reason:
            ' Support call." while "Support call." is left as is, so the entry never ends in "..".
            If Session("AccessReason") <> "" Then
                Audit += " Reason: " & Session("AccessReason")
                If Right(Session("AccessReason"), 1) <> "." Then
                    Audit += "."
                End If
            End If
            ' The list and record IDs come from the page's query string, not from the form, so the
            ' entry is tied to whatever record the URL names.
            cs_lib.AddAuditing("Password Viewed", Audit, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
        End If
    End Sub

    ''' <summary>
    ''' Fills field 5 with a new password built from that field's generator ID. The value is also
    ''' copied into the PasswordValue attribute of CopyClipboard so the clipboard control holds the
    ''' same string as the field.
    ''' </summary>
    Protected Sub GenericField5GeneratePasswordButton_Click(sender As Object, e As ImageClickEventArgs) Handles GenericField5GeneratePasswordButton.Click

        Dim Password As String = GeneratePassword(GenericField5PasswordGeneratorID.Text)
        ' In plain mode setting Text is enough for the new value to render.
        If GenericField5Password.TextMode = TextBoxMode.SingleLine Then
            GenericField5Password.Text = Password
            CopyClipboard.Attributes.Item("PasswordValue") = Password
        Else
            ' A TextBox in Password mode does not write its Text into the rendered markup, so the
            ' value attribute is set instead; without this the masked field would appear empty
            ' after the postback.
            GenericField5Password.Attributes.Add("value", Password)
            CopyClipboard.Attributes.Item("PasswordValue") = Password
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as field 5, applied to field 6's TextBox, button and label.
    ''' </summary>
    Protected Sub GenericField6VisibilityButton_Click(sender As Object, e As ImageClickEventArgs) Handles GenericField6VisibilityButton.Click

        Dim Audit As String = ""

        Dim Title, DescriptionValue, UsernameValue, AuditText As String

        Title = Title_Field.Text
        DescriptionValue = Description.Text
        UsernameValue = Username.Text

        AuditText = ""

        ' Visible to masked, with no audit entry.
        If GenericField6Password.TextMode = TextBoxMode.SingleLine Then
            GenericField6Password.TextMode = TextBoxMode.Password
            GenericField6VisibilityButton.ImageUrl = "~/images/zoomin.png"
            'Also add it as an value to assign the password correctly into the field on Postback
            GenericField6Password.Attributes.Add("value", GenericField6Password.Text)
        Else
            ' Masked to visible; this is the branch that records the view.
            GenericField6Password.TextMode = TextBoxMode.SingleLine
            GenericField6VisibilityButton.ImageUrl = "~/images/zoomout.png"
            'Also add it as an value to assign the password correctly into the field on Postback
            GenericField6Password.Attributes.Add("value", GenericField6Password.Text)

            ' The label text of field 6 names which password was viewed in the entry.
            Audit = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") &
                ") viewed the password (" & GenericField6Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "

            AuditText = "(Title = " & Title
            If UsernameValue <> "" Then
                AuditText += ", Username = " & UsernameValue
            End If
            If DescriptionValue <> "" Then
                AuditText += ", Description = " & DescriptionValue
            End If
            Audit += AuditText & ")."

            ' The reason gets a trailing full stop only when it lacks one.
            If Session("AccessReason") <> "" Then
                Audit += " Reason: " & Session("AccessReason")
                If Right(Session("AccessReason"), 1) <> "." Then
                    Audit += "."
                End If
            End If
            cs_lib.AddAuditing("Password Viewed", Audit, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
        End If
    End Sub

    ''' <summary>
    ''' Same as the field 5 generator, using field 6's generator ID.
    ''' </summary>
    Protected Sub GenericField6GeneratePasswordButton_Click(sender As Object, e As ImageClickEventArgs) Handles GenericField6GeneratePasswordButton.Click

        Dim Password As String = GeneratePassword(GenericField6PasswordGeneratorID.Text)
        If GenericField6Password.TextMode = TextBoxMode.SingleLine Then
            GenericField6Password.Text = Password
            CopyClipboard.Attributes.Item("PasswordValue") = Password
        Else
            ' Masked mode needs the value attribute because Text is not rendered.
            GenericField6Password.Attributes.Add("value", Password)
            CopyClipboard.Attributes.Item("PasswordValue") = Password
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as field 5, applied to field 7's controls.
    ''' </summary>
    Protected Sub GenericField7VisibilityButton_Click(sender As Object, e As ImageClickEventArgs) Handles GenericField7VisibilityButton.Click

        Dim Audit As String = ""

        Dim Title, DescriptionValue, UsernameValue, AuditText As String

        Title = Title_Field.Text
        DescriptionValue = Description.Text
        UsernameValue = Username.Text

        AuditText = ""

        ' Visible to masked, with no audit entry.
        If GenericField7Password.TextMode = TextBoxMode.SingleLine Then
            GenericField7Password.TextMode = TextBoxMode.Password
            GenericField7VisibilityButton.ImageUrl = "~/images/zoomin.png"
            'Also add it as an value to assign the password correctly into the field on Postback
            GenericField7Password.Attributes.Add("value", GenericField7Password.Text)
        Else
            ' Masked to visible; only this branch writes to the audit log.
            GenericField7Password.TextMode = TextBoxMode.SingleLine
            GenericField7VisibilityButton.ImageUrl = "~/images/zoomout.png"
            'Also add it as an value to assign the password correctly into the field on Postback
            GenericField7Password.Attributes.Add("value", GenericField7Password.Text)

            Audit = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") &
                ") viewed the password (" & GenericField7Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "

            AuditText = "(Title = " & Title
            If UsernameValue <> "" Then
                AuditText += ", Username = " & UsernameValue
            End If
            If DescriptionValue <> "" Then
                AuditText += ", Description = " & DescriptionValue
            End If
            Audit += AuditText & ")."

            If Session("AccessReason") <> "" Then
                Audit += " Reason: " & Session("AccessReason")
                If Right(Session("AccessReason"), 1) <> "." Then
                    Audit += "."
                End If
            End If
            ' Logged against the list and record IDs from the query string.
            cs_lib.AddAuditing("Password Viewed", Audit, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
        End If
    End Sub

    ''' <summary>
    ''' Same as the field 5 generator, using field 7's generator ID.
    ''' </summary>
    Protected Sub GenericField7GeneratePasswordButton_Click(sender As Object, e As ImageClickEventArgs) Handles GenericField7GeneratePasswordButton.Click

        Dim Password As String = GeneratePassword(GenericField7PasswordGeneratorID.Text)
        If GenericField7Password.TextMode = TextBoxMode.SingleLine Then
            GenericField7Password.Text = Password
            CopyClipboard.Attributes.Item("PasswordValue") = Password
        Else
            ' Masked mode needs the value attribute because Text is not rendered.
            GenericField7Password.Attributes.Add("value", Password)
            CopyClipboard.Attributes.Item("PasswordValue") = Password
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as field 5, applied to field 8's controls.
    ''' </summary>
    Protected Sub GenericField8VisibilityButton_Click(sender As Object, e As ImageClickEventArgs) Handles GenericField8VisibilityButton.Click

        Dim Audit As String = ""

        Dim Title, DescriptionValue, UsernameValue, AuditText As String

        Title = Title_Field.Text
        DescriptionValue = Description.Text
        UsernameValue = Username.Text

        AuditText = ""

        ' Visible to masked, with no audit entry.
        If GenericField8Password.TextMode = TextBoxMode.SingleLine Then
            GenericField8Password.TextMode = TextBoxMode.Password
            GenericField8VisibilityButton.ImageUrl = "~/images/zoomin.png"
            'Also add it as an value to assign the password correctly into the field on Postback
            GenericField8Password.Attributes.Add("value", GenericField8Password.Text)
        Else
            ' Masked to visible; only this branch writes to the audit log.
            GenericField8Password.TextMode = TextBoxMode.SingleLine
            GenericField8VisibilityButton.ImageUrl = "~/images/zoomout.png"
            'Also add it as an value to assign the password correctly into the field on Postback
            GenericField8Password.Attributes.Add("value", GenericField8Password.Text)

            Audit = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") &
                ") viewed the password (" & GenericField8Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "

            AuditText = "(Title = " & Title
            If UsernameValue <> "" Then
                AuditText += ", Username = " & UsernameValue
            End If
            If DescriptionValue <> "" Then
                AuditText += ", Description = " & DescriptionValue
            End If
            Audit += AuditText & ")."

            ' The reason gets a trailing full stop only when it lacks one.
            If Session("AccessReason") <> "" Then
                Audit += " Reason: " & Session("AccessReason")
                If Right(Session("AccessReason"), 1) <> "." Then
                    Audit += "."
                End If
            End If
            cs_lib.AddAuditing("Password Viewed", Audit, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
        End If
    End Sub

    ''' <summary>
    ''' Same as the field 5 generator, using field 8's generator ID.
    ''' </summary>
    Protected Sub GenericField8GeneratePasswordButton_Click(sender As Object, e As ImageClickEventArgs) Handles GenericField8GeneratePasswordButton.Click

        Dim Password As String = GeneratePassword(GenericField8PasswordGeneratorID.Text)
        If GenericField8Password.TextMode = TextBoxMode.SingleLine Then
            GenericField8Password.Text = Password
            CopyClipboard.Attributes.Item("PasswordValue") = Password
        Else
            ' Masked mode needs the value attribute because Text is not rendered.
            GenericField8Password.Attributes.Add("value", Password)
            CopyClipboard.Attributes.Item("PasswordValue") = Password
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as field 5, applied to field 9's controls.
    ''' </summary>
    Protected Sub GenericField9VisibilityButton_Click(sender As Object, e As ImageClickEventArgs) Handles GenericField9VisibilityButton.Click

        Dim Audit As String = ""

        Dim Title, DescriptionValue, UsernameValue, AuditText As String

        Title = Title_Field.Text
        DescriptionValue = Description.Text
        UsernameValue = Username.Text

        AuditText = ""

        ' Visible to masked, with no audit entry.
        If GenericField9Password.TextMode = TextBoxMode.SingleLine Then
            GenericField9Password.TextMode = TextBoxMode.Password
            GenericField9VisibilityButton.ImageUrl = "~/images/zoomin.png"
            'Also add it as an value to assign the password correctly into the field on Postback
            GenericField9Password.Attributes.Add("value", GenericField9Password.Text)
        Else
            ' Masked to visible; only this branch writes to the audit log.
            GenericField9Password.TextMode = TextBoxMode.SingleLine
            GenericField9VisibilityButton.ImageUrl = "~/images/zoomout.png"
            'Also add it as an value to assign the password correctly into the field on Postback
            GenericField9Password.Attributes.Add("value", GenericField9Password.Text)

            Audit = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") &
                ") viewed the password (" & GenericField9Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "

            AuditText = "(Title = " & Title
            If UsernameValue <> "" Then
                AuditText += ", Username = " & UsernameValue
            End If
            If DescriptionValue <> "" Then
                AuditText += ", Description = " & DescriptionValue
            End If
            Audit += AuditText & ")."

            If Session("AccessReason") <> "" Then
                Audit += " Reason: " & Session("AccessReason")
                If Right(Session("AccessReason"), 1) <> "." Then
                    Audit += "."
                End If
            End If
            ' Logged against the list and record IDs from the query string.
            cs_lib.AddAuditing("Password Viewed", Audit, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
        End If
    End Sub

    ''' <summary>
    ''' Same as the field 5 generator, using field 9's generator ID.
    ''' </summary>
    Protected Sub GenericField9GeneratePasswordButton_Click(sender As Object, e As ImageClickEventArgs) Handles GenericField9GeneratePasswordButton.Click

        Dim Password As String = GeneratePassword(GenericField9PasswordGeneratorID.Text)
        If GenericField9Password.TextMode = TextBoxMode.SingleLine Then
            GenericField9Password.Text = Password
            CopyClipboard.Attributes.Item("PasswordValue") = Password
        Else
            ' Masked mode needs the value attribute because Text is not rendered.
            GenericField9Password.Attributes.Add("value", Password)
            CopyClipboard.Attributes.Item("PasswordValue") = Password
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as field 5, applied to field 10's controls.
    ''' </summary>
    Protected Sub GenericField10VisibilityButton_Click(sender As Object, e As ImageClickEventArgs) Handles GenericField10VisibilityButton.Click

        Dim Audit As String = ""

        Dim Title, DescriptionValue, UsernameValue, AuditText As String

        Title = Title_Field.Text
        DescriptionValue = Description.Text
        UsernameValue = Username.Text

        AuditText = ""

        ' Visible to masked, with no audit entry.
        If GenericField10Password.TextMode = TextBoxMode.SingleLine Then
            GenericField10Password.TextMode = TextBoxMode.Password
            GenericField10VisibilityButton.ImageUrl = "~/images/zoomin.png"
            'Also add it as an value to assign the password correctly into the field on Postback
            GenericField10Password.Attributes.Add("value", GenericField10Password.Text)
        Else
            ' Masked to visible; only this branch writes to the audit log.
            GenericField10Password.TextMode = TextBoxMode.SingleLine
            GenericField10VisibilityButton.ImageUrl = "~/images/zoomout.png"
            'Also add it as an value to assign the password correctly into the field on Postback
            GenericField10Password.Attributes.Add("value", GenericField10Password.Text)

            Audit = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") &
                ") viewed the password (" & GenericField10Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "

            AuditText = "(Title = " & Title
            If UsernameValue <> "" Then
                AuditText += ", Username = " & UsernameValue
            End If
            If DescriptionValue <> "" Then
                AuditText += ", Description = " & DescriptionValue
            End If
            Audit += AuditText & ")."

            ' The reason gets a trailing full stop only when it lacks one.
            If Session("AccessReason") <> "" Then
                Audit += " Reason: " & Session("AccessReason")
                If Right(Session("AccessReason"), 1) <> "." Then
                    Audit += "."
                End If
            End If
            cs_lib.AddAuditing("Password Viewed", Audit, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
        End If
    End Sub

    ''' <summary>
    ''' Same as the field 5 generator, using field 10's generator ID.
    ''' </summary>
    Protected Sub GenericField10GeneratePasswordButton_Click(sender As Object, e As ImageClickEventArgs) Handles GenericField10GeneratePasswordButton.Click

        Dim Password As String = GeneratePassword(GenericField10PasswordGeneratorID.Text)
        If GenericField10Password.TextMode = TextBoxMode.SingleLine Then
            GenericField10Password.Text = Password
            CopyClipboard.Attributes.Item("PasswordValue") = Password
        Else
            ' Masked mode needs the value attribute because Text is not rendered.
            GenericField10Password.Attributes.Add("value", Password)
            CopyClipboard.Attributes.Item("PasswordValue") = Password
        End If
    End Sub


    ''' <summary>
    ''' Returns a new password for one field. An empty generator ID means the options come from the
    ''' generator controls on the page. Any other ID causes the options to be loaded from the stored
    ''' generator record. Either way, the same 17 arguments are passed to RandomPassword.Generate in
    ''' the same order.
    ''' </summary>
    Public Function GeneratePassword(PasswordGeneratorID As String) As String

        ' ***************************
        ' GENERATE A RANDOM PASSWORD
        ' ***************************

        Dim Password As String = ""

        ' Without a generator ID use the settings on the page, otherwise look up the stored generator settings
        If PasswordGeneratorID = "" Then
            ' Checkbox options are passed as Booleans, while lengths, character sets, word counts
            ' and separators are passed as the raw text of their boxes; the argument order here
            ' must stay aligned with the stored-options call below.
            Password = RandomPassword.Generate(PG_IncludeAlphaSpecial.Checked, PG_IncludeWordPhrases.Checked, MinLength.Text, MaxLength.Text, LowerCaseChars.Checked,
                                         UpperCaseChars.Checked, NumberChars.Checked, IncludeHigherAlphaRatio.Checked, IncludeAmbiguousChars.Checked, IncludeSpecialChars.Checked,
                                         SpecialChars.Text, IncludeBrackets.Checked, BracketChars.Text, PG_NumberOfWords.Text, PG_MaximumWordLength.Text,
                                         PG_PrefixAppendWords.Text, PG_SeparateWordsWith.Text)
        Else

            ' Holds the result of the generator lookup; it is disposed once its values have been
            ' copied out.
            Dim PasswordGeneratorOptions As New DataTable

            Dim PG_IncludeAlphaSpecial, PG_IncludeWordPhrases,
                PG_MinLength, PG_MaxLength,
                PG_LowerCaseChars, PG_UpperCaseChars, PG_NumberChars, PG_IncludeHigherAlphaRatio, PG_AmbiguousChars, PG_SpecialChars, PG_SpecialCharsText, PG_BracketChars, PG_BracketCharsText,
                PG_NumberOfWords, PG_MaximumWordLength, PG_PrefixAppendWords, PG_SeparateWordsWith As String

            ' Every option starts as an empty string so that each variable has a value before the
            ' lookup fills it.
            PG_IncludeAlphaSpecial = ""
            PG_IncludeWordPhrases = ""
            PG_MinLength = ""
            PG_MaxLength = ""
            PG_LowerCaseChars = ""
            PG_UpperCaseChars = ""
            PG_NumberChars = ""
            PG_IncludeHigherAlphaRatio = ""
            PG_AmbiguousChars = ""
            PG_SpecialChars = ""
            PG_SpecialCharsText = ""
            PG_BracketChars = ""
            PG_BracketCharsText = ""
            PG_NumberOfWords = ""
            PG_MaximumWordLength = ""
            PG_PrefixAppendWords = ""
            PG_SeparateWordsWith = ""

            ' Looks up the stored options for this generator ID.
            PasswordGeneratorOptions = cs_lib.QueryPasswordGeneratorOptions(PasswordGeneratorID)

            ' With no matching record the user is sent to the not-found page; Response.Redirect
            ' with a single argument ends the response, so no password is generated.
            If PasswordGeneratorOptions.Rows.Count = 0 Then
                'Record could not be found
                Response.Redirect("/error/recordnotfound.aspx?FunctionCall=GeneratePassword")
            Else

                ' Each row overwrites the same variables, so if the lookup returns more than one
                ' row, the last row's values are the ones used.
                For Each DataRow As DataRow In PasswordGeneratorOptions.Rows
                    PG_IncludeAlphaSpecial = DataRow("PG_IncludeAlphaSpecial").ToString
                    PG_IncludeWordPhrases = DataRow("PG_IncludeWordPhrases").ToString
                    PG_MinLength = DataRow("PG_MinLength").ToString
                    PG_MaxLength = DataRow("PG_MaxLength").ToString
                    PG_LowerCaseChars = DataRow("PG_LowerCaseChars").ToString
                    PG_UpperCaseChars = DataRow("PG_UpperCaseChars").ToString
                    ' Two column names differ from their variables: PG_NumericChars feeds
                    ' PG_NumberChars, and PG_HigherAlphaRatio feeds PG_IncludeHigherAlphaRatio.
                    PG_NumberChars = DataRow("PG_NumericChars").ToString
                    PG_IncludeHigherAlphaRatio = DataRow("PG_HigherAlphaRatio").ToString
                    PG_AmbiguousChars = DataRow("PG_AmbiguousChars").ToString
                    PG_SpecialChars = DataRow("PG_SpecialChars").ToString
                    PG_SpecialCharsText = DataRow("PG_SpecialCharsText").ToString
                    PG_BracketChars = DataRow("PG_BracketChars").ToString
                    PG_BracketCharsText = DataRow("PG_BracketCharsText").ToString
                    PG_NumberOfWords = DataRow("PG_NumberOfWords").ToString
                    PG_MaximumWordLength = DataRow("PG_MaximumWordLength").ToString
                    PG_PrefixAppendWords = DataRow("PG_PrefixAppendWords").ToString
                    PG_SeparateWordsWith = DataRow("PG_SeparateWordsWith").ToString
                Next
            End If
            ' The values are already copied into strings, so the table is no longer needed.
            PasswordGeneratorOptions.Dispose()

            ' Stored values are passed as their ToString text, including the flag columns, in the
            ' same order as the page-control call above.
            Password = RandomPassword.Generate(PG_IncludeAlphaSpecial,
                                                         PG_IncludeWordPhrases,
                                                         PG_MinLength,
                                                         PG_MaxLength,
                                                         PG_LowerCaseChars,
                                                         PG_UpperCaseChars,
                                                         PG_NumberChars,
                                                         PG_IncludeHigherAlphaRatio,
                                                         PG_AmbiguousChars,
                                                         PG_SpecialChars,
                                                         PG_SpecialCharsText,
                                                         PG_BracketChars,
                                                         PG_BracketCharsText,
                                                         PG_NumberOfWords,
                                                         PG_MaximumWordLength,
                                                         PG_PrefixAppendWords,
                                                         PG_SeparateWordsWith)
        End If

        ' The result goes back to the calling button handler, which places it in the field and on
        ' CopyClipboard.
        Return Password
    End Function

End Class
