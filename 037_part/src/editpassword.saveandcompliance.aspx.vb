Imports cs_lib
Imports Telerik.Web.UI

Partial Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Rates the given password against the password-list policy values held in Session and shows
    ''' the matching strength image, so the meter reflects an existing password before the user
    ''' types. A score outside 0 to 4 matches no Case and leaves the image URL empty.
    ''' </summary>
    Public Sub ShowInitialPasswordStrength(ByVal MyPassword As String)
        Dim PassStrength As Integer = 0
        Dim PasswordStrengthImageUrl As String = ""

        PassStrength = getPasswordStrength(MyPassword, Session("CalculationWeightings"), Session("PreferredPasswordLength"), Session("MinimumLowerCaseCharacters"), Session("MinimumNumericCharacters"), Session("MinimumSymbolCharacters"), Session("MinimumUpperCaseCharacters"), Session("RequiresUpperAndLowerCase"))

        ' Each score from 0 to 4 maps to its own image. For example, a score of 3 gives
        ' pstrength3_l.png.
        Select Case PassStrength
            Case 0
                PasswordStrengthImageUrl = "/images/pstrength0_l.png"
            Case 1
                PasswordStrengthImageUrl = "/images/pstrength1_l.png"
            Case 2
                PasswordStrengthImageUrl = "/images/pstrength2_l.png"
            Case 3
                PasswordStrengthImageUrl = "/images/pstrength3_l.png"
            Case 4
                PasswordStrengthImageUrl = "/images/pstrength4_l.png"
        End Select
        MainPasswordStrengthImage.ImageUrl = PasswordStrengthImageUrl
    End Sub

    ''' <summary>
    ''' Reacts to a new choice in the image combo box. It shows the chosen icon, finds which generic
    ''' field holds the domain or host, and then decides whether the Windows sync and rotation
    ''' controls may appear.
    ''' </summary>
    Protected Sub ImageComboBox_SelectedIndexChanged(ByVal o As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles ImageComboBox.SelectedIndexChanged
        ' The "-" entry means no image. The combo box widens to 307 to take the space of the
        ' hidden icon, and otherwise narrows to 285 to make room for it.
        If ImageComboBox.SelectedValue = "-" Then
            ImageComboBox.Width = CInt("307")
            NodeImage.Visible = False
        Else
            ImageComboBox.Width = CInt("285")
            NodeImage.ImageUrl = ImageComboBox.SelectedItem.ImageUrl
            NodeImage.Visible = True
        End If
        'Check for "domain or host" text in GenericFields and set the hidden DomainOrHostField to the
        'id of the field.
        If LCase(GenericField1Label.Text) = "domain or host" And GenericField1Div.Visible Then
            DomainorHostField.Value = "GenericField1"
        ElseIf LCase(GenericField2Label.Text) = "domain or host" And GenericField2Div.Visible Then
            DomainorHostField.Value = "GenericField2"
        ElseIf LCase(GenericField3Label.Text) = "domain or host" And GenericField3Div.Visible Then
            DomainorHostField.Value = "GenericField3"
        ElseIf LCase(GenericField4Label.Text) = "domain or host" And GenericField4Div.Visible Then
            DomainorHostField.Value = "GenericField4"
        ElseIf LCase(GenericField5Label.Text) = "domain or host" And GenericField5Div.Visible Then
            DomainorHostField.Value = "GenericField5"
        ElseIf LCase(GenericField6Label.Text) = "domain or host" And GenericField6Div.Visible Then
            DomainorHostField.Value = "GenericField6"
        ElseIf LCase(GenericField7Label.Text) = "domain or host" And GenericField7Div.Visible Then
            DomainorHostField.Value = "GenericField7"
        ElseIf LCase(GenericField8Label.Text) = "domain or host" And GenericField8Div.Visible Then
            DomainorHostField.Value = "GenericField8"
        ElseIf LCase(GenericField9Label.Text) = "domain or host" And GenericField9Div.Visible Then
            DomainorHostField.Value = "GenericField9"
        ElseIf LCase(GenericField10Label.Text) = "domain or host" And GenericField10Div.Visible Then
            DomainorHostField.Value = "GenericField10"
        End If

        ' Sync and rotation are offered only for the "Windows" type when both the user name and
        ' account type sections are shown and a domain or host field was found. Every one of these
        ' conditions must hold, or all of these controls are hidden.
        If ImageComboBox.SelectedItem.Text = "Windows" And UserNameDiv.Visible = True And AccountTypeDiv.Visible = True And Not DomainorHostField.Value = "" Then
            CheckPasswordButton.Visible = True
            SaveAndSyncButton.Visible = True
            SaveAndSyncDivider.Visible = True

            CType(RadTabStrip1.FindTabByText("Automatic Password Rotation"), ControlItem).Visible = True

            ' The Session flag only picks which of the two sync indicator pairs is shown. In this
            ' branch exactly one pair is visible.
            If Session("ShowActiveDirectoryActions") = "True" Then
                SyncEnabledDiv2.Visible = True
                SyncEnabledImage2.Visible = True
                SyncEnabledDiv1.Visible = False
                SyncEnabledImage1.Visible = False
            Else
                SyncEnabledDiv2.Visible = False
                SyncEnabledImage2.Visible = False
                SyncEnabledDiv1.Visible = True
                SyncEnabledImage1.Visible = True
            End If
        Else
            CheckPasswordButton.Visible = False
            SaveAndSyncButton.Visible = False
            SaveAndSyncDivider.Visible = False

            CType(RadTabStrip1.FindTabByText("Automatic Password Rotation"), ControlItem).Visible = False

            SyncEnabledDiv1.Visible = False
            SyncEnabledImage1.Visible = False
            SyncEnabledDiv2.Visible = False
            SyncEnabledImage2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Clearing AccessReason makes the next open of a record start without the reason entered for
    ''' this one.
    ''' </summary>
    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Session("AccessReason") = Nothing

        ' Editing opened from the password view or the expiry calendar returns to that list page.
        ' Any other entry point is a separate window, closed by the client-side Close_Window
        ' script.
        If Request.QueryString("viewpassword") = "true" Or Request.QueryString("nav") = "expcalendarview" Then
            Response.Redirect("viewpasswords.aspx?passwordlistid=" & Request.QueryString("PasswordListID"))
        Else
            Dim CancelStr As New System.Text.StringBuilder
            CancelStr.Append("Close_Window('');")
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", CancelStr.ToString, True)
        End If
    End Sub

    ''' <summary>
    ''' A plain save never pushes a changed password to the target system, so it passes False down
    ''' the check chain. That chain runs bad-password check, then reuse check, then compliance
    ''' check, then SavePassword, and each step can stop the save with an alert.
    ''' </summary>
    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        ' The bad-password check runs only when the list forbids bad passwords and the strength
        ' indicator setting is not 5. A non-empty result from CheckForBadPasswords means the
        ' password matched an entry in BadPasswordsDataTable.
        If Session("PreventBadPasswordUse") = True And Session("BadPasswordStrengthIndicator") <> 5 Then
            'Check for bad passwords first
            Dim FoundBadPassword As String = CheckForBadPasswords(Password.Text, BadPasswordsDataTable)

            If FoundBadPassword <> "" Then
                RadAjaxManager1.Alert("A 'Bad Password' has been detected, and settings for this Password List are preventing you from saving the record. Please specify a different password.")
            Else
                CheckPasswordReuseSettings(False)
            End If
        Else
            CheckPasswordReuseSettings(False)
        End If
    End Sub

    Protected Sub StartSaveAndSync_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartSaveAndSync.Click
        ' If the sync button is disabled, the progress image is reset to the spacer and nothing is
        ' saved. The same reset happens below when a bad password blocks the save.
        If SaveAndSyncButton.Enabled = False Then
            SaveAndSyncImage.ImageUrl = "~/images/spacer.gif"
            Exit Sub
        End If
        If Session("PreventBadPasswordUse") = True And Session("BadPasswordStrengthIndicator") <> 5 Then
            'Check for bad passwords first
            Dim FoundBadPassword As String = CheckForBadPasswords(Password.Text, BadPasswordsDataTable)

            If FoundBadPassword <> "" Then
                SaveAndSyncImage.ImageUrl = "~/images/spacer.gif"
                RadAjaxManager1.Alert("A 'Bad Password' has been detected, and settings for this Password List are preventing you from saving the record. Please specify a different password.")
            Else
                ' Sync is requested only when the password differs from the value loaded with the
                ' record. Saving other changes alone does not trigger a password push.
                If Password.Text <> OriginalPassword.Text Then
                    CheckPasswordReuseSettings(True)
                Else
                    CheckPasswordReuseSettings(False)
                End If
            End If
        Else
            If Password.Text <> OriginalPassword.Text Then
                CheckPasswordReuseSettings(True)
            Else
                CheckPasswordReuseSettings(False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Blocks reuse of a recent password; otherwise hands the sync flag on to the compliance check.
    ''' The history lookup happens only when the password is visible, has changed, and the reuse
    ''' setting is not "0". Every other path goes straight on to compliance.
    ''' </summary>
    Public Sub CheckPasswordReuseSettings(ByVal SyncPasswordChanges As Boolean)
        Dim PasswordMatchCounter As Integer = 0
        If PasswordVisible.Text = True Then
            If Password.Text <> OriginalPassword.Text Then
                If Session("PreventPasswordReuse") <> "0" Then
                    'Check to see if password is in Password History
                    PasswordMatchCounter = cs_lib.OldPasswordMatch(CType(Session("PreventPasswordReuse").ToString, Integer), Request.QueryString("PasswordID"), Password.Text)
                    ' A match count from 1 to one less than the setting blocks the save. A count
                    ' of 0, or one at or above the setting, lets it continue. For example, with a
                    ' setting of 5 and a count of 3, the alert asks for 2 more changes. With a
                    ' count of 4, the singular "1 more change" message is used instead.
                    If PasswordMatchCounter < Session("PreventPasswordReuse") And PasswordMatchCounter > 0 Then
                        If Session("PreventPasswordReuse") - PasswordMatchCounter = 1 Then
                            RadAjaxManager1.Alert("A Password Reuse setting of '" & Session("PreventPasswordReuse").ToString & "' is preventing you from using this Password again until '1' more change is made to the Password value.")
                        Else
                            RadAjaxManager1.Alert("A Password Reuse setting of '" & Session("PreventPasswordReuse").ToString & "' is preventing you from using this Password again until '" & Session("PreventPasswordReuse") - PasswordMatchCounter & "' more changes are made to the Password value.")
                        End If
                    Else
                        CheckMandatoryCompliance(SyncPasswordChanges)
                    End If
                Else
                    CheckMandatoryCompliance(SyncPasswordChanges)
                End If
            Else
                CheckMandatoryCompliance(SyncPasswordChanges)
            End If
        Else
            CheckMandatoryCompliance(SyncPasswordChanges)
        End If
    End Sub

    ''' <summary>
    ''' Enforces the list's minimum password strength when compliance is mandatory and the password
    ''' is visible, then saves with the given sync flag. When compliance is not enforced, the record
    ''' is saved directly.
    ''' </summary>
    Public Sub CheckMandatoryCompliance(ByVal SyncPasswordChanges As Boolean)
        ' Line feeds and carriage returns are stripped from the editor content on every path, so
        ' the saved content never contains raw line breaks.
        RadEditor1.Content = RadEditor1.Content.Replace(Chr(10), "").Replace(Chr(13), "")

        Dim PassStrength As Integer = 0
        Dim ComplianceStrength As Integer
        Dim PasswordStrengthImageUrl As String = ""
        Dim ComplianceText As String = ""

        If Session("ComplianceMandatory").ToString = True And PasswordVisible.Text = True Then
            PassStrength = getPasswordStrength(Password.Text, Session("CalculationWeightings"), Session("PreferredPasswordLength"), Session("MinimumLowerCaseCharacters"), Session("MinimumNumericCharacters"), Session("MinimumSymbolCharacters"), Session("MinimumUpperCaseCharacters"), Session("RequiresUpperAndLowerCase"))
            ComplianceStrength = Session("PasswordStrengthCompliance")

            ' The save is refused if the score is below the required level, or if an earlier
            ' client-side check set BadPasswordFound to "True", even when the score is high
            ' enough. For example, a required level of 3 with a score of 2 is refused, and the
            ' alert names "Strong".
            If PassStrength < ComplianceStrength Or BadPasswordFound.Text = "True" Then
                Select Case PassStrength
                    Case 0
                        PasswordStrengthImageUrl = "/images/pstrength0_l.png"
                    Case 1
                        PasswordStrengthImageUrl = "/images/pstrength1_l.png"
                    Case 2
                        PasswordStrengthImageUrl = "/images/pstrength2_l.png"
                    Case 3
                        PasswordStrengthImageUrl = "/images/pstrength3_l.png"
                    Case 4
                        PasswordStrengthImageUrl = "/images/pstrength4_l.png"
                End Select

                ' The level name comes from the required level, not the password's score. A
                ' required value outside 0 to 4 leaves the name empty in the alert.
                Select Case ComplianceStrength
                    Case 0
                        ComplianceText = "Very Poor"
                    Case 1
                        ComplianceText = "Poor"
                    Case 2
                        ComplianceText = "Average"
                    Case 3
                        ComplianceText = "Strong"
                    Case 4
                        ComplianceText = "Excellent"
                End Select

                ' The meter is updated to the password's actual score so the user sees how far
                ' short it falls.
                MainPasswordStrengthImage.ImageUrl = PasswordStrengthImageUrl
                RadAjaxManager1.Alert("Mandatory Password Strength Compliance of '" & ComplianceText & "' has not met. Please use a stronger Password.")

                ' Registers BeginPasswordCheckCompliance to run in the browser after this
                ' response.
                Dim CompliantStr As New System.Text.StringBuilder
                CompliantStr.Append("BeginPasswordCheckCompliance();")
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ComplianceCheck", CompliantStr.ToString, True)
            Else
                ' Only this branch and the non-enforced branch below reach SavePassword.
                SavePassword(SyncPasswordChanges)
            End If
        Else
            SavePassword(SyncPasswordChanges)
        End If
    End Sub

End Class
