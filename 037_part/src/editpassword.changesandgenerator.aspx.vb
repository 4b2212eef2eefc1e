' Supports a page that edits one stored password record: it detects unsaved edits, reveals or
' masks the password with auditing, and fills the password from a generator. FieldsHaveBeenChanged
' compares each visible input against a hidden control holding the value that was loaded. The
' reveal and generate buttons both work on the Password and ConfirmPassword boxes, keep them
' identical, and end by asking the browser to run BeginPasswordCheckCompliance. Generation reads
' its options from hidden controls filled by PopulateHiddenPasswordGeneratorFields from the
' session's generator ID, so those controls must already hold numeric text when the generate
' button is clicked.
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.Services
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Data.Odbc

Partial Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Returns True as soon as any one visible field differs from its hidden Original* counterpart;
    ''' the flag is only ever raised, never reset, so the order of the checks does not matter.
    ''' </summary>
    Public Function FieldsHaveBeenChanged() As Boolean
        Dim HasChanged As Boolean = False

        Try

            ' A field whose container div is hidden never counts as changed, even if its text
            ' differs, because both conditions must hold.
            If Title_Field.Text <> OriginalTitle.Text And TitleDiv.Visible = True Then HasChanged = True
            If Username.Text <> OriginalUsername.Text And UserNameDiv.Visible = True Then HasChanged = True
            If Description.Text <> OriginalDescription.Text And DescriptionDiv.Visible = True Then HasChanged = True

            ' An unselected combo reports "-" while a record with no account type stores "0", so
            ' that pair is treated as equal and only other mismatches count.
            If ImageComboBox.SelectedValue <> OriginalAccountTypeID.Text And AccountTypeDiv.Visible = True Then
                If ImageComboBox.SelectedValue = "-" And OriginalAccountTypeID.Text = "0" Then

                Else
                    HasChanged = True
                End If

            End If


            ' The editor content is cut to its first 8000 characters before comparing, so an edit
            ' made only beyond that point is not detected.
            If Left(RadEditor1.Content, 8000) <> OriginalNotes.Text And NotesDiv.Visible = True Then HasChanged = True

            If URL.Text <> OriginalURL.Text And URLDiv.Visible = True Then HasChanged = True
            If Password.Text <> OriginalPassword.Text And PasswordDiv.Visible = True Then HasChanged = True

            ' An empty picker gives an empty string from SelectedDate.ToString, which counts as
            ' changed only if a date was loaded; otherwise the short date string is compared, e.g.
            ' a picked date whose short form equals the stored text counts as unchanged.
            If ExpiryDateDiv.Visible = True Then
                If Raddatepicker1.SelectedDate.ToString = "" Then
                    If OriginalExpiryDate.Text <> "" Then HasChanged = True
                Else
                    If Raddatepicker1.SelectedDate.Value.ToShortDateString().ToString <> OriginalExpiryDate.Text Then HasChanged = True
                End If
            End If

            ' Each generic value starts empty, so a field whose type code matches none of the
            ' cases below compares as "" against its original.
            Dim GenericField1Value As String = ""
            Dim GenericField2Value As String = ""
            Dim GenericField3Value As String = ""
            Dim GenericField4Value As String = ""
            Dim GenericField5Value As String = ""
            Dim GenericField6Value As String = ""
            Dim GenericField7Value As String = ""
            Dim GenericField8Value As String = ""
            Dim GenericField9Value As String = ""
            Dim GenericField10Value As String = ""

            ' The type code decides which of the six controls holds the field's current value: 1
            ' plain text, 2 free text, 3 password, 4 select, 5 radio, 6 date; the same mapping
            ' repeats for all ten generic fields.
            Select Case GenericField1FieldType.Text

                Case 1
                    GenericField1Value = GenericField1.Text

                Case 2
                    GenericField1Value = GenericField1FreeText.Text

                Case 3
                    GenericField1Value = GenericField1Password.Text
                Case 4
                    GenericField1Value = GenericField1Select.SelectedValue
                Case 5
                    GenericField1Value = GenericField1Radio.SelectedValue

                Case 6
                    ' For a date field an empty picker leaves the value as "", matching an
                    ' original that was stored empty.
                    If GenericField1Date.SelectedDate.ToString() <> "" Then GenericField1Value = GenericField1Date.SelectedDate.Value.ToShortDateString()
            End Select

            Select Case GenericField2FieldType.Text

                Case 1
                    GenericField2Value = GenericField2.Text

                Case 2
                    GenericField2Value = GenericField2FreeText.Text

                Case 3
                    GenericField2Value = GenericField2Password.Text
                Case 4
                    GenericField2Value = GenericField2Select.SelectedValue
                Case 5
                    GenericField2Value = GenericField2Radio.SelectedValue

                Case 6
                    If GenericField2Date.SelectedDate.ToString() <> "" Then GenericField2Value = GenericField2Date.SelectedDate.Value.ToShortDateString()
            End Select

            Select Case GenericField3FieldType.Text

                Case 1
                    GenericField3Value = GenericField3.Text

                Case 2
                    GenericField3Value = GenericField3FreeText.Text

                Case 3
                    GenericField3Value = GenericField3Password.Text
                Case 4
                    GenericField3Value = GenericField3Select.SelectedValue
                Case 5
                    GenericField3Value = GenericField3Radio.SelectedValue

                Case 6
                    If GenericField3Date.SelectedDate.ToString() <> "" Then GenericField3Value = GenericField3Date.SelectedDate.Value.ToShortDateString()
            End Select

            Select Case GenericField4FieldType.Text

                Case 1
                    GenericField4Value = GenericField4.Text

                Case 2
                    GenericField4Value = GenericField4FreeText.Text

                Case 3
                    GenericField4Value = GenericField4Password.Text
                Case 4
                    GenericField4Value = GenericField4Select.SelectedValue
                Case 5
                    GenericField4Value = GenericField4Radio.SelectedValue

                Case 6
                    If GenericField4Date.SelectedDate.ToString() <> "" Then GenericField4Value = GenericField4Date.SelectedDate.Value.ToShortDateString()
            End Select

            Select Case GenericField5FieldType.Text

                Case 1
                    GenericField5Value = GenericField5.Text

                Case 2
                    GenericField5Value = GenericField5FreeText.Text

                Case 3
                    GenericField5Value = GenericField5Password.Text
                Case 4
                    GenericField5Value = GenericField5Select.SelectedValue
                Case 5
                    GenericField5Value = GenericField5Radio.SelectedValue
                Case 6
                    If GenericField5Date.SelectedDate.ToString() <> "" Then GenericField5Value = GenericField5Date.SelectedDate.Value.ToShortDateString()
            End Select

            Select Case GenericField6FieldType.Text

                Case 1
                    GenericField6Value = GenericField6.Text

                Case 2
                    GenericField6Value = GenericField6FreeText.Text

                Case 3
                    GenericField6Value = GenericField6Password.Text
                Case 4
                    GenericField6Value = GenericField6Select.SelectedValue
                Case 5
                    GenericField6Value = GenericField6Radio.SelectedValue
                Case 6
                    If GenericField6Date.SelectedDate.ToString() <> "" Then GenericField6Value = GenericField6Date.SelectedDate.Value.ToShortDateString()
            End Select

            Select Case GenericField7FieldType.Text

                Case 1
                    GenericField7Value = GenericField7.Text

                Case 2
                    GenericField7Value = GenericField7FreeText.Text

                Case 3
                    GenericField7Value = GenericField7Password.Text
                Case 4
                    GenericField7Value = GenericField7Select.SelectedValue
                Case 5
                    GenericField7Value = GenericField7Radio.SelectedValue

                Case 6
                    If GenericField7Date.SelectedDate.ToString() <> "" Then GenericField7Value = GenericField7Date.SelectedDate.Value.ToShortDateString()
            End Select

            Select Case GenericField8FieldType.Text

                Case 1
                    GenericField8Value = GenericField8.Text

                Case 2
                    GenericField8Value = GenericField8FreeText.Text

                Case 3
                    GenericField8Value = GenericField8Password.Text
                Case 4
                    GenericField8Value = GenericField8Select.SelectedValue
                Case 5
                    GenericField8Value = GenericField8Radio.SelectedValue

                Case 6
                    If GenericField8Date.SelectedDate.ToString() <> "" Then GenericField8Value = GenericField8Date.SelectedDate.Value.ToShortDateString()
            End Select

            Select Case GenericField9FieldType.Text

                Case 1
                    GenericField9Value = GenericField9.Text

                Case 2
                    GenericField9Value = GenericField9FreeText.Text

                Case 3
                    GenericField9Value = GenericField9Password.Text
                Case 4
                    GenericField9Value = GenericField9Select.SelectedValue
                Case 5
                    GenericField9Value = GenericField9Radio.SelectedValue

                Case 6
                    If GenericField9Date.SelectedDate.ToString() <> "" Then GenericField9Value = GenericField9Date.SelectedDate.Value.ToShortDateString()
            End Select

            Select Case GenericField10FieldType.Text

                Case 1
                    GenericField10Value = GenericField10.Text

                Case 2
                    GenericField10Value = GenericField10FreeText.Text

                Case 3
                    GenericField10Value = GenericField10Password.Text
                Case 4
                    GenericField10Value = GenericField10Select.SelectedValue
                Case 5
                    GenericField10Value = GenericField10Radio.SelectedValue

                Case 6
                    If GenericField10Date.SelectedDate.ToString() <> "" Then GenericField10Value = GenericField10Date.SelectedDate.Value.ToShortDateString()
            End Select

            ' Values are gathered even for hidden fields, but only a visible field's mismatch
            ' raises the flag.
            If GenericField1Value <> OriginalGenericField1.Text And GenericField1Div.Visible = True Then HasChanged = True
            If GenericField2Value <> OriginalGenericField2.Text And GenericField2Div.Visible = True Then HasChanged = True
            If GenericField3Value <> OriginalGenericField3.Text And GenericField3Div.Visible = True Then HasChanged = True
            If GenericField4Value <> OriginalGenericField4.Text And GenericField4Div.Visible = True Then HasChanged = True
            If GenericField5Value <> OriginalGenericField5.Text And GenericField5Div.Visible = True Then HasChanged = True
            If GenericField6Value <> OriginalGenericField6.Text And GenericField6Div.Visible = True Then HasChanged = True
            If GenericField7Value <> OriginalGenericField7.Text And GenericField7Div.Visible = True Then HasChanged = True
            If GenericField8Value <> OriginalGenericField8.Text And GenericField8Div.Visible = True Then HasChanged = True
            If GenericField9Value <> OriginalGenericField9.Text And GenericField9Div.Visible = True Then HasChanged = True
            If GenericField10Value <> OriginalGenericField10.Text And GenericField10Div.Visible = True Then HasChanged = True

        Catch ex As Exception

            ' Redirecting with False does not end the response, so execution falls through to the
            ' return with whatever flag had been set before the exception.
            HttpContext.Current.Response.Redirect("/error/customerror.aspx", False)

        End Try

        Return HasChanged

    End Function
    ''' <summary>
    ''' Toggles the password and confirmation boxes between masked and plain text; only the switch
    ''' to plain text is audited and reported to subscribers, while masking again logs nothing.
    ''' </summary>
    Protected Sub VisibilityButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles VisibilityButton.Click
        Dim AuditLogDescription As String = ""
        Dim AuditLogReason As String = ""
        Dim Title As String = Title_Field.Text
        Dim Description As String = Me.Description.Text
        Dim Account As String = Username.Text
        Dim URL As String = ""

        ' SingleLine means the password is currently shown, so this branch masks it again.
        If Password.TextMode = TextBoxMode.SingleLine Then
            Password.TextMode = TextBoxMode.Password
            ConfirmPassword.TextMode = TextBoxMode.Password
            VisibilityButton.ImageUrl = "~/images/zoomin.png"
            ' A TextBox in Password mode does not render its Text, so the value attribute is set
            ' by hand to keep the typed password in the masked boxes across the postback.
            Password.Attributes.Add("value", Password.Text)
            ConfirmPassword.Attributes.Add("value", ConfirmPassword.Text)
            Password.Focus()
        Else
            Password.TextMode = TextBoxMode.SingleLine
            ConfirmPassword.TextMode = TextBoxMode.SingleLine
            VisibilityButton.ImageUrl = "~/images/zoomout.png"
            Password.Attributes.Add("value", Password.Text)
            ConfirmPassword.Attributes.Add("value", ConfirmPassword.Text)
            ' The description names the viewing user from session values, the record title and the
            ' list name, then appends a bracketed summary of the record.
            AuditLogDescription = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "

            ' Despite its name, URL collects a summary in which empty username and description are
            ' left out; e.g. Title "Mail", Username "admin", no description gives "(Title = Mail,
            ' Username = admin)".
            URL = "(Title = " & Title

            If Account <> "" Then URL = URL & ", Username = " & Account
            If Description <> "" Then URL = URL & ", Description = " & Description

            AuditLogDescription = AuditLogDescription & URL & ")."

            ' When an access reason is present it is added with a trailing period ensured, so
            ' "Audit" becomes " Reason: Audit." while "Audit." is not given a second period.
            If Session("AccessReason") <> "" Then
                AuditLogDescription = AuditLogDescription + (" Reason: " & Session("AccessReason"))
                If Right(Session("AccessReason"), 1) <> "." Then
                    AuditLogDescription = AuditLogDescription & "."
                End If

                ' The reason is also kept on its own, so subscribers receive only the reason text
                ' while the audit entry gets the full description.
                AuditLogReason = " Reason: " & Session("AccessReason")
                If Right(Session("AccessReason"), 1) <> "." Then
                    AuditLogReason = AuditLogReason & "."
                End If

            End If
            ' Subscribers are notified before the audit entry is written; both use the list and
            ' password IDs from the query string.
            cs_lib.NotifySubscribers("Password Viewed", Request.QueryString("PasswordListID"), Session("PasswordList"), Request.QueryString("PasswordID"), Title_Field.Text, AuditLogReason)
            cs_lib.AddAuditing("Password Viewed", AuditLogDescription, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
            Password.Focus()
        End If

        ' Registered under a fixed key on every click, so the client runs the compliance check
        ' once after each postback whichever way the toggle went.
        Dim DisplayMessage As String = "BeginPasswordCheckCompliance();"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ComplianceCheck", DisplayMessage.ToString(), True)

    End Sub


    ''' <summary>
    ''' Copies the stored generator options for Session("PasswordGeneratorID") into hidden page
    ''' controls, where GeneratePasswordButton_Click later reads them.
    ''' </summary>
    Private Sub PopulateHiddenPasswordGeneratorFields()
        Dim PasswordGeneratorTable As New DataTable

        PasswordGeneratorTable = cs_lib.QueryPasswordGeneratorOptions(Session("PasswordGeneratorID").ToString)

        ' With no options row the user is sent to the not-found page instead of leaving the
        ' generator controls empty.
        If PasswordGeneratorTable.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=PopulateHiddenPasswordGeneratorFields")
        Else
            ' Each row overwrites the same controls, so if more than one row comes back the last
            ' one wins.
            For Each PasswordGeneratorRow As DataRow In PasswordGeneratorTable.Rows
                PG_IncludeAlphaSpecial.Checked = PasswordGeneratorRow.Item("PG_IncludeAlphaSpecial")
                PG_IncludeWordPhrases.Checked = PasswordGeneratorRow.Item("PG_IncludeWordPhrases")
                MinLength.Text = PasswordGeneratorRow.Item("PG_MinLength").ToString
                MaxLength.Text = PasswordGeneratorRow.Item("PG_MaxLength").ToString
                ' These flags arrive as strings from ToString and are converted back to Boolean on
                ' assignment, so the column text must read as True or False.
                LowerCaseChars.Checked = PasswordGeneratorRow.Item("PG_LowerCaseChars").ToString
                UpperCaseChars.Checked = PasswordGeneratorRow.Item("PG_UpperCaseChars").ToString
                NumberChars.Checked = PasswordGeneratorRow.Item("PG_NumericChars").ToString
                IncludeHigherAlphaRatio.Checked = PasswordGeneratorRow.Item("PG_HigherAlphaRatio").ToString
                IncludeAmbiguousChars.Checked = PasswordGeneratorRow.Item("PG_AmbiguousChars").ToString
                IncludeSpecialChars.Checked = PasswordGeneratorRow.Item("PG_SpecialChars").ToString
                SpecialChars.Text = PasswordGeneratorRow.Item("PG_SpecialCharsText").ToString
                IncludeBrackets.Checked = PasswordGeneratorRow.Item("PG_BracketChars").ToString
                BracketChars.Text = PasswordGeneratorRow.Item("PG_BracketCharsText").ToString

                PG_NumberOfWords.Text = PasswordGeneratorRow.Item("PG_NumberOfWords").ToString
                PG_MaximumWordLength.Text = PasswordGeneratorRow.Item("PG_MaximumWordLength").ToString
                PG_PrefixAppendWords.Text = PasswordGeneratorRow.Item("PG_PrefixAppendWords").ToString
                PG_SeparateWordsWith.Text = PasswordGeneratorRow.Item("PG_SeparateWordsWith").ToString

            Next
        End If
        PasswordGeneratorTable.Dispose()
    End Sub


    ''' <summary>
    ''' Builds a new password from the hidden generator options and writes it into both password
    ''' boxes and the copy-to-clipboard control.
    ''' </summary>
    Protected Sub GeneratePasswordButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GeneratePasswordButton.Click

        Dim NewPassword As String = ""

        ' CInt is applied to the length and word-count texts, so these controls must hold numbers;
        ' empty or non-numeric text makes the click throw before anything is generated.
        NewPassword = RandomPassword.Generate(PG_IncludeAlphaSpecial.Checked, PG_IncludeWordPhrases.Checked, CInt(MinLength.Text), CInt(MaxLength.Text), LowerCaseChars.Checked, UpperCaseChars.Checked, NumberChars.Checked, IncludeHigherAlphaRatio.Checked, IncludeAmbiguousChars.Checked, IncludeSpecialChars.Checked, SpecialChars.Text, IncludeBrackets.Checked, _
                                                 BracketChars.Text, CInt(PG_NumberOfWords.Text), CInt(PG_MaximumWordLength.Text), _
                                                 PG_PrefixAppendWords.Text, PG_SeparateWordsWith.Text)

        ' In plain-text mode setting Text is enough; in masked mode Text would not be rendered, so
        ' the value attribute carries the new password instead.
        If Password.TextMode = TextBoxMode.SingleLine Then
            Password.Text = NewPassword
            ConfirmPassword.Text = NewPassword
            ' The clipboard control gets the new password in both branches so copying works
            ' whether the box is masked or not.
            CopyClipboard.Attributes("PasswordValue") = NewPassword
            Password.Focus()
        Else
            Password.Attributes.Add("value", NewPassword)
            ConfirmPassword.Attributes.Add("value", NewPassword)
            CopyClipboard.Attributes("PasswordValue") = NewPassword
            Password.Focus()
        End If

        ' Rechecks the generated password against the compliance rules on the client, just as
        ' after the visibility toggle.
        Dim DisplayMessage As String = "BeginPasswordCheckCompliance();"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ComplianceCheck", DisplayMessage.ToString(), True)

    End Sub


End Class
