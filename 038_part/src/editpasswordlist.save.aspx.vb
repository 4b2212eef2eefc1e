Imports cs_lib
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Partial Class passwords_shared_editpasswordlist
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Saves the list-settings form by turning the controls into flat values and delimited strings
    ''' and writing them with one UpdatePasswordList call. After that it copies permissions, resets
    ''' any generic field whose type changed, updates the tree path on a rename, and tells the
    ''' client script that the save is done. Both buttons run the same save and differ only in the
    ''' flag passed to that script. An empty password field falls back to a per-list session value
    ''' before the authentication type can clear it.
    ''' </summary>
    Protected WithEvents GenField1FieldType, GenField2FieldType, GenField3FieldType, GenField4FieldType, GenField5FieldType As RadComboBox
    Protected WithEvents GenField6FieldType, GenField7FieldType, GenField8FieldType, GenField9FieldType, GenField10FieldType As RadComboBox

    ''' <summary>
    ''' On save, each text box is compared with the combo box of the same number, and any difference
    ''' resets that field's stored values for the list.
    ''' </summary>
    Protected WithEvents GenericField1FieldType, GenericField2FieldType As TextBox
    Protected WithEvents GenericField3FieldType, GenericField4FieldType As TextBox
    Protected WithEvents GenericField5FieldType, GenericField6FieldType As TextBox
    Protected WithEvents GenericField7FieldType, GenericField8FieldType As TextBox
    Protected WithEvents GenericField9FieldType, GenericField10FieldType As TextBox
    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click

        SavePasswordListSettings(False)

    End Sub
    Protected Sub SaveCloseButton_Click(sender As Object, e As EventArgs) Handles SaveCloseButton.Click

        SavePasswordListSettings(True)

    End Sub

    Sub SavePasswordListSettings(ByVal Redirect As Boolean)


        ' The query value is converted implicitly to Integer, so a non-numeric PasswordListID
        ' throws before anything is saved.
        Dim PasswordListID As Integer = Request.QueryString("PasswordListID")
        Dim PreventPasswordReuseInt As Integer = 0

        ' The reuse value stays 0 while the box is unticked; once ticked, the text box must hold a
        ' number or the implicit conversion throws.
        If PreventPasswordReuseCheckBox.Checked = True Then PreventPasswordReuseInt = PreventPasswordReuse.Text

        ' A field left empty keeps the password the page loaded or copied (kept in the session)
        If Password.Text = "" Then Password.Text = Session("AuthenticationPassword" & PasswordListID)

        ' If we are not using a separate password wipe it out
        If AuthenticationType.SelectedItem.Text <> "Use Separate Password" Then
            ' The check matches the item's display text, so renaming that item would clear the
            ' password for every type; this also clears a password restored from the session
            ' above.
            Password.Text = ""
        End If

        Dim AutoGenerateHourMin As String = AG_HourRadComboBox.SelectedValue & ":" & AG_MinuteRadComboBox.SelectedValue


        Dim AutoGenerateAlert As String = ""
        ' Each Boolean becomes "True" or "False", so two ticked items give "True:True"; the list
        ' needs at least two items.
        AutoGenerateAlert = CType(AutoGenerateEmailAlerts.Items(0).Selected, String) & ":" & CType(AutoGenerateEmailAlerts.Items(1).Selected, String)

        Dim API_String As String = ""
        ' The six flags are read by position, for example "True:False:False:True:False:False", so
        ' their order must not change.
        API_String = API_RetrievePasswords.Checked & ":" & API_UpdatePasswords.Checked & ":" & API_AddPasswords.Checked & ":" & API_RetrieveHistory.Checked & ":" & API_ReturnBlankPasswords.Checked & ":" & API_ReturnBlankPasswordsGenericFields.Checked

        ' Arguments are passed by position and must keep the order of UpdatePasswordList's
        ' parameters.
        cs_lib.UpdatePasswordList(PasswordListID, PasswordList.Text, Description.Text, ImageComboBox.SelectedValue, RadEditor1.Content, AllowExport.Checked, TimeBasedAccessRequired.Checked, HandshakeApprovalRequired.Checked, PrivatePasswordList.Checked, PasswordStrengthComboBox.SelectedValue, PasswordGeneratorComboBox.SelectedValue, CodePage.SelectedValue, PreventPasswordReuseInt, AuthenticationType.SelectedValue, AuthenticationPerSession.Checked, Password.Text, PreventExpiryDateModification.Checked, SetExpiryDate.Text, ResetExpiryDate.Text, PreventDragDrop.Checked, PreventBadPasswordUse.Checked, ProvideAccessReason.Checked, ShowActiveDirectoryActions.Checked, AutoGenerateExpiredPassword.Checked, AutoGenerateHourMin, AutoGenerateAddDays.Text, AutoGenerateUnlockAD.Checked, AutoGenerateAlert, APIKey.Text, API_String)
        UpdatePasswordListColumnSettings()

        ' A selected value of 0 means no source list, so nothing is copied.
        If CopyPermissionsPasswordList.SelectedValue <> 0 Then
            cs_lib.CopyPermissions(CopyPermissionsPasswordList.SelectedValue, PasswordListID, PasswordList.Text)
        End If

        If CopyPermissionsTemplate.SelectedValue <> 0 Then
            cs_lib.CopyTemplatePermissions(CopyPermissionsTemplate.SelectedValue, PasswordListID, PasswordList.Text)
        End If

        ' Each field is checked on its own, so changing one type resets only that field's values.
        If GenField1FieldType.SelectedValue <> GenericField1FieldType.Text Then cs_lib.ResetGenericFieldValues(PasswordListID, "GenericField1")
        If GenField2FieldType.SelectedValue <> GenericField2FieldType.Text Then cs_lib.ResetGenericFieldValues(PasswordListID, "GenericField2")
        If GenField3FieldType.SelectedValue <> GenericField3FieldType.Text Then cs_lib.ResetGenericFieldValues(PasswordListID, "GenericField3")
        If GenField4FieldType.SelectedValue <> GenericField4FieldType.Text Then cs_lib.ResetGenericFieldValues(PasswordListID, "GenericField4")
        If GenField5FieldType.SelectedValue <> GenericField5FieldType.Text Then cs_lib.ResetGenericFieldValues(PasswordListID, "GenericField5")
        If GenField6FieldType.SelectedValue <> GenericField6FieldType.Text Then cs_lib.ResetGenericFieldValues(PasswordListID, "GenericField6")
        If GenField7FieldType.SelectedValue <> GenericField7FieldType.Text Then cs_lib.ResetGenericFieldValues(PasswordListID, "GenericField7")
        If GenField8FieldType.SelectedValue <> GenericField8FieldType.Text Then cs_lib.ResetGenericFieldValues(PasswordListID, "GenericField8")
        If GenField9FieldType.SelectedValue <> GenericField9FieldType.Text Then cs_lib.ResetGenericFieldValues(PasswordListID, "GenericField9")
        If GenField10FieldType.SelectedValue <> GenericField10FieldType.Text Then cs_lib.ResetGenericFieldValues(PasswordListID, "GenericField10")


        ' Was the password list name changed, if so we will need to update tree view
        If Session("PasswordList") <> PasswordList.Text Then
            cs_lib.UpdateTreePath(Request.QueryString("PasswordListID"))
        End If


        ' The Boolean joins the string as "True" or "False", so Save produces
        ' PasswordListSettingsSaved('False') and Save and Close produces ('True').
        Dim JavaScriptToRun As String = "PasswordListSettingsSaved('" & Redirect & "');"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "RunJavascript", JavaScriptToRun.ToString, True)

    End Sub

End Class
