Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Partial Public Class passwords_shared_editpasswordlist
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Fills ImageComboBox with every .jpg, .png or .gif file found in ~/images/LookupImages/ and
    ''' preselects the one whose file name equals strImageFileName, pointing the NodeImage preview
    ''' at it. The loop never clears the item list, so each call adds another set of entries to
    ''' whatever the combo already holds.
    ''' </summary>
    Protected Sub PopulateImageComboBox(strImageFileName As String)
        ' Insert position for the next image item. It starts at 1, so each file goes after the
        ' item already at index 0, and the files keep their order from GetFiles.
        Dim iTempImage As Integer = 1
        Dim filExists As Boolean = False
        Dim fileExtensions As New List(Of String)
        fileExtensions.Add(".jpg")
        fileExtensions.Add(".png")
        fileExtensions.Add(".gif")

        ' Server.MapPath turns the app-relative folder into a physical path for DirectoryInfo. The
        ' item and preview URLs below use the root-relative "/images/LookupImages/" form instead.
        Dim dirSource As New System.IO.DirectoryInfo(Server.MapPath("~/images/LookupImages/"))
        Dim filsSource() As System.IO.FileInfo = dirSource.GetFiles("*.*")
        Dim filCurrent As System.IO.FileInfo
        For Each filCurrent In filsSource
            ' IndexOf returns -1 when the extension is not in the list, so every other file type,
            ' and any file with no extension, is skipped.
            If fileExtensions.IndexOf(filCurrent.Extension.ToLowerInvariant()) >= 0 Then
                Dim ComboBoxImageItem As New RadComboBoxItem()
                ComboBoxImageItem.Text = filCurrent.Name
                ComboBoxImageItem.Value = filCurrent.Name
                If strImageFileName = filCurrent.Name Then
                    ComboBoxImageItem.Selected = True
                    NodeImage.ImageUrl = "/images/LookupImages/" & filCurrent.Name
                    filExists = True
                Else
                    ComboBoxImageItem.Selected = False
                End If
                ComboBoxImageItem.ImageUrl = "/images/LookupImages/" & filCurrent.Name
                ' Insert at iTempImage needs Items.Count to be at least iTempImage. The first
                ' insert at index 1 therefore relies on the combo already holding one item. With
                ' an empty list it would throw ArgumentOutOfRangeException.
                ImageComboBox.Items.Insert(iTempImage, ComboBoxImageItem)
                iTempImage = iTempImage + 1
            End If
        Next
        ' An empty or unmatched strImageFileName leaves the preview hidden. No visible preview is
        ' shown for an image that is not in the folder.
        If Not filExists Then NodeImage.Visible = False
    End Sub

    ''' <summary>
    ''' Keeps the preview in step with the image choice. The combo is 307 wide when no preview shows
    ''' and 285 when NodeImage is visible. ResetPasswordListDetails and QueryPasswordListDetails use
    ''' the same two widths.
    ''' </summary>
    Protected Sub ImageComboBox_SelectedIndexChanged(ByVal o As Object, ByVal e As RadComboBoxSelectedIndexChangedEventArgs) Handles ImageComboBox.SelectedIndexChanged
        ' An empty SelectedValue is the "no image" choice. Any other value takes its URL from the
        ' selected item, which PopulateImageComboBox set to the file's path under
        ' /images/LookupImages/.
        If (ImageComboBox.SelectedValue = "") Then
            ImageComboBox.Width = "307"
            NodeImage.Visible = False
        Else
            ImageComboBox.Width = "285"
            NodeImage.ImageUrl = ImageComboBox.SelectedItem.ImageUrl
            NodeImage.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The template source and the password-list source are kept mutually exclusive. Picking a real
    ''' template resets CopyPasswordList to "0", loads the template's details and field settings,
    ''' and disables the other combo. Going back to "0" re-enables it and restores the page
    ''' defaults.
    ''' </summary>
    Protected Sub CopyTemplate_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles CopyTemplate.SelectedIndexChanged
        PrivatePasswordList.Enabled = True
        TimeBasedAccessRequired.Enabled = True
        HandshakeApprovalRequired.Enabled = True
        ' The integer 0 is converted to the string "0", the value both copy handlers treat as
        ' "nothing chosen".
        CopyPasswordList.SelectedValue = 0
        ' The ID is passed in the template argument with an empty list ID.
        ' QueryPasswordListDetails and ApplyPasswordListColumnSettings both choose their data
        ' source by testing which argument is empty.
        If CopyTemplate.SelectedValue.ToString <> "0" Then
            QueryPasswordListDetails("", CopyTemplate.SelectedValue)
            ApplyPasswordListColumnSettings("", CopyTemplate.SelectedValue, False)
            ' Passing False keeps the HD_* and original-type boxes unchanged. Copying from a
            ' template therefore does not change the values the save compares against.
            CopyPasswordList.Enabled = False
        Else
            CopyPasswordList.Enabled = True
            ' Both reset methods must run together, because the template path above filled both
            ' the details and the column settings.
            ResetPasswordListDetails()
            ResetColumnSettings()
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CopyTemplate_SelectedIndexChanged for an existing password list, with the roles of
    ''' the two combos swapped. It also ties permission copying to the privacy flag that was just
    ''' loaded or reset.
    ''' </summary>
    Protected Sub CopyPasswordList_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles CopyPasswordList.SelectedIndexChanged
        PrivatePasswordList.Enabled = True
        TimeBasedAccessRequired.Enabled = True
        HandshakeApprovalRequired.Enabled = True
        ' Clears the template choice so only one copy source is active at a time.
        CopyTemplate.SelectedValue = 0
        If CopyPasswordList.SelectedValue.ToString <> "0" Then
            QueryPasswordListDetails(CopyPasswordList.SelectedValue, "")
            ApplyPasswordListColumnSettings(CopyPasswordList.SelectedValue, "", False)
            CopyTemplate.Enabled = False
        Else
            CopyTemplate.Enabled = True
            ResetPasswordListDetails()
            ResetColumnSettings()
        End If
        ' Reads PrivatePasswordList after the load or reset above, so it reflects the copied list.
        ' For a private list, permission copying from another list is disabled and set back to
        ' "0".
        If PrivatePasswordList.Checked = True Then
            CopyPermissionsPasswordList.Enabled = False
            CopyPermissionsPasswordList.SelectedValue = 0
        Else
            CopyPermissionsPasswordList.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Restores every setting on the details side of the page to its default for a new list. It is
    ''' used when a copy source is set back to "0".
    ''' </summary>
    Sub ResetPasswordListDetails()
        RadEditor1.Content = ""
        AllowExport.Checked = True
        TimeBasedAccessRequired.Checked = False
        HandshakeApprovalRequired.Checked = False
        MarkAsPrivateDiv.Visible = True
        PrivatePasswordList.Checked = False
        PrivatePasswordList.Enabled = True
        ImageComboBox.Width = "307"
        NodeImage.Visible = False
        ' Clearing the image choice matches the hidden preview and the 307 width above, which is
        ' the same state ImageComboBox_SelectedIndexChanged produces for an empty value.
        ImageComboBox.SelectedValue = ""
        PasswordGeneratorComboBox.SelectedValue = ""
        CodePage.SelectedValue = ""
        PreventPasswordReuseCheckBox.Checked = True
        ' "5" is the default reuse count, shown with the checkbox ticked. QueryPasswordListDetails
        ' puts the same "5" back when a loaded list stores "0".
        PreventPasswordReuse.Text = "5"
        PreventPasswordReuse.Enabled = True
        PreventDragDrop.Checked = True
        PreventBadPasswordUse.Checked = True
        ProvideAccessReason.Checked = False
        PreventExpiryDateModification.Checked = False
        ExpiryDateResetOption.Checked = False
        ' The Integer 0 is converted to the text "0" for the box. The box is disabled because its
        ' option checkbox is cleared.
        ResetExpiryDate.Text = 0
        ResetExpiryDate.Enabled = False
        SetExpiryDateOption.Checked = False
        SetExpiryDate.Text = 0
        SetExpiryDate.Enabled = False
        PasswordStrengthComboBox.SelectedValue = "1"
        AuthenticationType.SelectedValue = "0"
        ' Sets the inline CSS display of AuthPassword to none, matching AuthenticationType "0".
        ' QueryPasswordListDetails shows it with "block" only for type "1".
        AuthPassword.Style.Item("Display") = "none"
        ' The session key is built from this page's own PasswordListID query-string value, not
        ' from the copy source. Blanking it discards any authentication password stored there by
        ' an earlier copy.
        Session("AuthenticationPassword" & Request.QueryString("PasswordListID")) = ""
        AuthenticationPerSession.Enabled = False
        AuthenticationPerSession.Checked = False
        AutoGenerateExpiredPassword.Checked = False
        ' Setting Checked in code does not raise the server-side CheckedChanged event. The handler
        ' is therefore called directly so its hour, minute, days and alert defaults are applied
        ' too.
        AutoGenerateExpiredPassword_CheckedChanged(AutoGenerateExpiredPassword, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Restores the Customize Fields tab to its defaults. Username, Description, Password, Password
    ''' Strength, Expiry Date and Notes are shown; the rest are hidden. All ten generic fields are
    ''' hidden, with default labels and field type "1".
    ''' </summary>
    Sub ResetColumnSettings()
        UsernameCheckBox.Checked = True
        UsernameRequiredCheckBox.Checked = False
        DescriptionCheckBox.Checked = True
        DescriptionRequiredCheckBox.Checked = False
        AccountTypeCheckBox.Checked = False
        AccountTypeRequiredCheckBox.Checked = False
        URLCheckBox.Checked = False
        URLRequiredCheckBox.Checked = False
        PasswordCheckBox.Checked = True
        PasswordRequiredCheckBox.Checked = True
        PasswordStrengthCheckBox.Checked = True
        PasswordRequiredCheckBox.Checked = True
        ExpiryDateCheckBox.Checked = True
        ExpiryDateRequiredCheckBox.Checked = False
        NotesCheckBox.Checked = True
        NotesRequiredCheckBox.Checked = False
        GenericField1CheckBox.Checked = False
        GenericField1RequiredCheckBox.Checked = False
        ' The label goes back to "Generic Field 1". SyncPasswordsWith_SelectedIndexChanged only
        ' claims a free generic field whose label still has this exact default text.
        GenericField1Label.Text = "Generic Field 1"
        GenericField1Textbox.Text = "Generic Field 1"
        ' Field type "1" is the value that hides the password, select and radio panels in
        ' ApplyPasswordListColumnSettings. Clearing the policy, generator and value boxes matches
        ' that.
        GenField1FieldType.SelectedValue = "1"
        GenField1PasswordStrengthPolicy.SelectedValue = ""
        GenField1PasswordGenerator.SelectedValue = ""
        SelectField1Values.Text = ""
        RadioField1Values.Text = ""
        GenericField2CheckBox.Checked = False
        GenericField2RequiredCheckBox.Checked = False
        GenericField2Label.Text = "Generic Field 2"
        GenericField2Textbox.Text = "Generic Field 2"
        GenField2FieldType.SelectedValue = "1"
        GenField2PasswordStrengthPolicy.SelectedValue = ""
        GenField2PasswordGenerator.SelectedValue = ""
        SelectField2Values.Text = ""
        RadioField2Values.Text = ""
        GenericField3CheckBox.Checked = False
        GenericField3RequiredCheckBox.Checked = False
        GenericField3Label.Text = "Generic Field 3"
        GenericField3Textbox.Text = "Generic Field 3"
        GenField3FieldType.SelectedValue = "1"
        GenField3PasswordStrengthPolicy.SelectedValue = ""
        GenField3PasswordGenerator.SelectedValue = ""
        SelectField3Values.Text = ""
        RadioField3Values.Text = ""
        GenericField4CheckBox.Checked = False
        GenericField4RequiredCheckBox.Checked = False
        GenericField4Label.Text = "Generic Field 4"
        GenericField4Textbox.Text = "Generic Field 4"
        GenField4FieldType.SelectedValue = "1"
        GenField4PasswordStrengthPolicy.SelectedValue = ""
        GenField4PasswordGenerator.SelectedValue = ""
        SelectField4Values.Text = ""
        RadioField4Values.Text = ""
        GenericField5CheckBox.Checked = False
        GenericField5RequiredCheckBox.Checked = False
        GenericField5Label.Text = "Generic Field 5"
        GenericField5Textbox.Text = "Generic Field 5"
        GenField5FieldType.SelectedValue = "1"
        GenField5PasswordStrengthPolicy.SelectedValue = ""
        GenField5PasswordGenerator.SelectedValue = ""
        SelectField5Values.Text = ""
        RadioField5Values.Text = ""
        GenericField6CheckBox.Checked = False
        GenericField6RequiredCheckBox.Checked = False
        GenericField6Label.Text = "Generic Field 6"
        GenericField6Textbox.Text = "Generic Field 6"
        GenField6FieldType.SelectedValue = "1"
        GenField6PasswordStrengthPolicy.SelectedValue = ""
        GenField6PasswordGenerator.SelectedValue = ""
        SelectField6Values.Text = ""
        RadioField6Values.Text = ""
        GenericField7CheckBox.Checked = False
        GenericField7RequiredCheckBox.Checked = False
        GenericField7Label.Text = "Generic Field 7"
        GenericField7Textbox.Text = "Generic Field 7"
        GenField7FieldType.SelectedValue = "1"
        GenField7PasswordStrengthPolicy.SelectedValue = ""
        GenField7PasswordGenerator.SelectedValue = ""
        SelectField7Values.Text = ""
        RadioField7Values.Text = ""
        GenericField8CheckBox.Checked = False
        GenericField8RequiredCheckBox.Checked = False
        GenericField8Label.Text = "Generic Field 8"
        GenericField8Textbox.Text = "Generic Field 8"
        GenField8FieldType.SelectedValue = "1"
        GenField8PasswordStrengthPolicy.SelectedValue = ""
        GenField8PasswordGenerator.SelectedValue = ""
        SelectField8Values.Text = ""
        RadioField8Values.Text = ""
        GenericField9CheckBox.Checked = False
        GenericField9RequiredCheckBox.Checked = False
        GenericField9Label.Text = "Generic Field 9"
        GenericField9Textbox.Text = "Generic Field 9"
        GenField9FieldType.SelectedValue = "1"
        GenField9PasswordStrengthPolicy.SelectedValue = ""
        GenField9PasswordGenerator.SelectedValue = ""
        SelectField9Values.Text = ""
        RadioField9Values.Text = ""
        GenericField10CheckBox.Checked = False
        GenericField10RequiredCheckBox.Checked = False
        GenericField10Label.Text = "Generic Field 10"
        GenericField10Textbox.Text = "Generic Field 10"
        GenField10FieldType.SelectedValue = "1"
        GenField10PasswordStrengthPolicy.SelectedValue = ""
        GenField10PasswordGenerator.SelectedValue = ""
        SelectField10Values.Text = ""
        RadioField10Values.Text = ""
    End Sub

    ''' <summary>
    ''' Loads a list's or a template's details into the details controls. The source is chosen by
    ''' which ID is empty: an empty template ID reads the password list, otherwise the template is
    ''' read. It then aligns the image preview and image combo with the item selected in the
    ''' matching copy combo. Callers pass only a non-"0" ID, so SelectedItem exists.
    ''' </summary>
    Sub QueryPasswordListDetails(ByVal PasswordListID As String, ByVal PasswordListTemplateID As String)
        Dim datMultiSelectID As DataTable = New DataTable
        Dim strImageFileName As String = ""
        Dim intCounter As Integer
        ' Both query helpers take a string array of IDs, so the single ID is wrapped in a
        ' one-element array.
        If PasswordListTemplateID = "" Then
            datMultiSelectID = QueryPasswordLists(New String() {PasswordListID})
        Else
            datMultiSelectID = QueryAllPasswordListTemplates(New String() {PasswordListTemplateID})
        End If
        ' The one-argument Response.Redirect ends the response, so nothing after it runs for a
        ' missing record.
        If datMultiSelectID.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=QueryPasswordListDetails")
        Else
            ' Every returned row writes the same controls, so with more than one row the last
            ' row's values are what remain.
            For Each datRow As DataRow In datMultiSelectID.Rows
                strImageFileName = datRow("ImageFileName").ToString()
                RadEditor1.Content = datRow("Guide").ToString()
                ' Database values are assigned straight to Boolean properties by late-bound
                ' conversion. A DBNull in any of these columns would throw instead of unchecking
                ' the box.
                AllowExport.Checked = datRow("AllowExport")
                PrivatePasswordList.Checked = datRow("PrivatePasswordList")
                TimeBasedAccessRequired.Checked = datRow("TimeBasedAccessRequired")
                HandshakeApprovalRequired.Checked = datRow("HandshakeApprovalRequired")
                PasswordStrengthComboBox.SelectedValue = datRow("PasswordStrengthPolicyID").ToString()
                PasswordGeneratorComboBox.SelectedValue = datRow("PasswordGeneratorID").ToString()
                CodePage.SelectedValue = datRow("CodePage").ToString()
                ' A stored reuse count of "0" means the option is off. Any other value, for
                ' example "10", ticks the checkbox and shows 10 in the enabled box.
                If datRow("PreventPasswordReuse").ToString <> "0" Then
                    PreventPasswordReuseCheckBox.Checked = True
                    PreventPasswordReuse.Text = datRow("PreventPasswordReuse").ToString()
                    PreventPasswordReuse.Enabled = True
                Else
                    PreventPasswordReuseCheckBox.Checked = False
                    ' With the option off, the box still shows the default "5", matching
                    ' ResetPasswordListDetails.
                    PreventPasswordReuse.Text = "5"
                    PreventPasswordReuse.Enabled = False
                End If
                ' Authentication type "1" reveals the password area and caches the stored password
                ' in Session. The key combines "AuthenticationPassword" with this page's
                ' PasswordListID from the query string. Any other type hides the area.
                AuthenticationType.SelectedValue = datRow("AuthenticationType").ToString()
                If AuthenticationType.SelectedValue = "1" Then
                    AuthPassword.Style.Item("Display") = "block"
                    ' The password is kept server-side in Session under the page's list ID, not
                    ' under the copy source's ID.
                    Session("AuthenticationPassword" & Request.QueryString("PasswordListID")) = datRow("AuthenticationPassword").ToString
                Else
                    AuthPassword.Style.Item("Display") = "none"
                End If
                ' Type "0" disables the per-session option and clears it. Every other type enables
                ' it and takes its stored value.
                If AuthenticationType.SelectedValue = "0" Then
                    AuthenticationPerSession.Enabled = False
                    AuthenticationPerSession.Checked = False
                Else
                    AuthenticationPerSession.Enabled = True
                    AuthenticationPerSession.Checked = datRow("AuthenticationPerSession")
                End If
                PreventExpiryDateModification.Checked = datRow("PreventExpiryDateModification")
                ' The stored value is compared with False by late binding. A value equal to False
                ' turns the reset option off and shows 0. Anything else ticks the option and puts
                ' the stored value in the box.
                If datRow("ResetExpiryDate") = False Then
                    ExpiryDateResetOption.Checked = False
                    ResetExpiryDate.Enabled = False
                    ResetExpiryDate.Text = 0
                Else
                    ExpiryDateResetOption.Checked = True
                    ResetExpiryDate.Enabled = True
                    ResetExpiryDate.Text = datRow("ResetExpiryDate")
                End If
                ' Same pattern as the reset option, but tested against 0. A stored 0 means off;
                ' any other value, such as 30, is shown as 30 with the option ticked.
                If datRow("SetExpiryDate") = 0 Then
                    SetExpiryDateOption.Checked = False
                    SetExpiryDate.Enabled = False
                    SetExpiryDate.Text = 0
                Else
                    SetExpiryDateOption.Checked = True
                    SetExpiryDate.Enabled = True
                    SetExpiryDate.Text = datRow("SetExpiryDate")
                End If
                PreventDragDrop.Checked = datRow("PreventDragDrop")
                PreventBadPasswordUse.Checked = datRow("PreventBadPasswordUse")
                ProvideAccessReason.Checked = datRow("ProvideAccessReason")
                ShowActiveDirectoryActions.Checked = datRow("ShowActiveDirectoryActions")
                AutoGenerateExpiredPassword.Checked = datRow("AutoGenerateExpiredPassword")
                Dim ArrayOfValues As String()
                ' The stored time is split on ":" into hour and minute, so "06:30" selects "06"
                ' and "30". A value without a colon leaves only one element, and ArrayOfValues(1)
                ' would throw IndexOutOfRangeException.
                ArrayOfValues = datRow("AutoGenerateExpiredTime").Split(New Char() {":"c})
                AG_HourRadComboBox.SelectedValue = ArrayOfValues(0)
                AG_MinuteRadComboBox.SelectedValue = ArrayOfValues(1)
                AutoGenerateAddDays.Text = datRow("AutoGenerateAddDays")
                AutoGenerateUnlockAD.Checked = datRow("AutoGenerateUnlockAD")
                ' Two ":"-separated flags drive the two alert checkboxes in order. "True:False"
                ' selects the first item only. Each part must convert to Boolean.
                ArrayOfValues = datRow("AutoGenerateEmailAlerts").Split(New Char() {":"c})
                AutoGenerateEmailAlerts.Items(0).Selected = ArrayOfValues(0)
                AutoGenerateEmailAlerts.Items(1).Selected = ArrayOfValues(1)
            Next
        End If
        ' The preview is taken from the selected copy item's ImageUrl, not from the ImageFileName
        ' column read above. That column only feeds a local variable.
        datMultiSelectID.Dispose()
        ImageComboBox.Width = "285"
        If PasswordListTemplateID = "" Then
            NodeImage.ImageUrl = CopyPasswordList.SelectedItem.ImageUrl
        Else
            NodeImage.ImageUrl = CopyTemplate.SelectedItem.ImageUrl
        End If
        NodeImage.Visible = True
        intCounter = 0
        ' Marks the first image item whose URL equals the source item's URL. If none match, no
        ' item is marked, but the preview stays visible at width 285.
        For intCounter = 0 To ImageComboBox.Items.Count - 1

            If PasswordListTemplateID = "" Then
                If ImageComboBox.Items(intCounter).ImageUrl = CopyPasswordList.SelectedItem.ImageUrl Then
                    ImageComboBox.Items(intCounter).Selected = True
                    ' Exit For stops at the first match, so duplicate URLs further down are never
                    ' selected.
                    Exit For
                End If
            Else
                If ImageComboBox.Items(intCounter).ImageUrl = CopyTemplate.SelectedItem.ImageUrl Then
                    ImageComboBox.Items(intCounter).Selected = True
                    Exit For
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Keeps permission copying to one source. Choosing a template disables the list combo, and "0"
    ''' enables it again. The list combo's selected value is not cleared here.
    ''' </summary>
    Protected Sub CopyPermissionsTemplate_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles CopyPermissionsTemplate.SelectedIndexChanged
        If CopyPermissionsTemplate.SelectedValue.ToString <> "0" Then
            CopyPermissionsPasswordList.Enabled = False
        Else
            CopyPermissionsPasswordList.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Counterpart of the template handler. A real list choice disables the permissions template
    ''' combo, and "0" enables it again.
    ''' </summary>
    Protected Sub CopyPermissionsPasswordList_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles CopyPermissionsPasswordList.SelectedIndexChanged
        If CopyPermissionsPasswordList.SelectedValue.ToString <> "0" Then
            CopyPermissionsTemplate.Enabled = False
        Else
            CopyPermissionsTemplate.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Puts a new 32-character value from RandomPassword.Generate into the APIKey box. This handler
    ''' writes nothing else.
    ''' </summary>
    Protected Sub GenerateNewKeyButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GenerateNewKeyButton.Click
        Dim strNewAPIKey As String = ""
        ' The argument values are passed to RandomPassword.Generate unchanged. Their meaning is
        ' defined by that method, so change them only alongside its signature.
        strNewAPIKey = RandomPassword.Generate(True, False, 32, 32, False, False, True, False, False, True, "abcdef", False, "", 1, 8, "P", "D")
        APIKey.Text = strNewAPIKey
    End Sub

    ''' <summary>
    ''' Only the "AD" choice does anything. Other values leave the fields as they are, and choosing
    ''' AD again repeats the same steps and alerts.
    ''' </summary>
    Protected Sub SyncPasswordsWith_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles SyncPasswordsWith.SelectedIndexChanged
        Dim strSyncPasswordsWith As String = SyncPasswordsWith.SelectedValue
        Dim configured As Boolean = False
        ' Account Type and Username are always checked for AD. The generic field is handled in two
        ' passes: first reuse a field already labelled "Domain or Host", then claim a free one.
        If strSyncPasswordsWith = "AD" Then
            ' need to configure an account type and a generic field as domain/host and select appropriate field types
            AccountTypeCheckBox.Checked = True
            UsernameCheckBox.Checked = True
            ' The first pass checks fields 1 to 10 in order and stops at the first label equal to
            ' "Domain or Host", even if that field is currently unchecked. That field is made
            ' visible with type 1.
            If GenericField1Label.Text = "Domain or Host" Then
                GenericField1CheckBox.Checked = True
                GenField1FieldType.SelectedValue = 1
                configured = True
            ElseIf GenericField2Label.Text = "Domain or Host" Then
                GenericField2CheckBox.Checked = True
                GenField2FieldType.SelectedValue = 1
                configured = True
            ElseIf GenericField3Label.Text = "Domain or Host" Then
                GenericField3CheckBox.Checked = True
                GenField3FieldType.SelectedValue = 1
                configured = True
            ElseIf GenericField4Label.Text = "Domain or Host" Then
                GenericField4CheckBox.Checked = True
                GenField4FieldType.SelectedValue = 1
                configured = True
            ElseIf GenericField5Label.Text = "Domain or Host" Then
                GenericField5CheckBox.Checked = True
                GenField5FieldType.SelectedValue = 1
                configured = True
            ElseIf GenericField6Label.Text = "Domain or Host" Then
                GenericField6CheckBox.Checked = True
                GenField6FieldType.SelectedValue = 1
                configured = True
            ElseIf GenericField7Label.Text = "Domain or Host" Then
                GenericField7CheckBox.Checked = True
                GenField7FieldType.SelectedValue = 1
                configured = True
            ElseIf GenericField8Label.Text = "Domain or Host" Then
                GenericField8CheckBox.Checked = True
                GenField8FieldType.SelectedValue = 1
                configured = True
            ElseIf GenericField9Label.Text = "Domain or Host" Then
                GenericField9CheckBox.Checked = True
                GenField9FieldType.SelectedValue = 1
                configured = True
            ElseIf GenericField10Label.Text = "Domain or Host" Then
                GenericField10CheckBox.Checked = True
                GenField10FieldType.SelectedValue = 1
                configured = True
            End If
            ' Runs only when no label already says "Domain or Host".
            If configured = False Then
                ' no generic fields are configured for "Domain or Host", find the first available one and configure it
                If GenericField1CheckBox.Checked = False And GenericField1Label.Text = "Generic Field 1" Then
                    GenericField1CheckBox.Checked = True
                    GenericField1Label.Text = "Domain or Host"
                    GenericField1Textbox.Text = "Domain or Host"
                    GenField1FieldType.SelectedValue = 1
                    configured = True
                ElseIf GenericField2CheckBox.Checked = False And GenericField2Label.Text = "Generic Field 2" Then
                    GenericField2CheckBox.Checked = True
                    GenericField2Label.Text = "Domain or Host"
                    GenericField2Textbox.Text = "Domain or Host"
                    GenField2FieldType.SelectedValue = 1
                    configured = True
                ElseIf GenericField3CheckBox.Checked = False And GenericField3Label.Text = "Generic Field 3" Then
                    GenericField3CheckBox.Checked = True
                    GenericField3Label.Text = "Domain or Host"
                    GenericField3Textbox.Text = "Domain or Host"
                    GenField3FieldType.SelectedValue = 1
                    configured = True
                ElseIf GenericField4CheckBox.Checked = False And GenericField4Label.Text = "Generic Field 4" Then
                    GenericField4CheckBox.Checked = True
                    GenericField4Label.Text = "Domain or Host"
                    GenericField4Textbox.Text = "Domain or Host"
                    GenField4FieldType.SelectedValue = 1
                    configured = True
                ElseIf GenericField5CheckBox.Checked = False And GenericField5Label.Text = "Generic Field 5" Then
                    GenericField5CheckBox.Checked = True
                    GenericField5Label.Text = "Domain or Host"
                    GenericField5Textbox.Text = "Domain or Host"
                    GenField5FieldType.SelectedValue = 1
                    configured = True
                ElseIf GenericField6CheckBox.Checked = False And GenericField6Label.Text = "Generic Field 6" Then
                    GenericField6CheckBox.Checked = True
                    GenericField6Label.Text = "Domain or Host"
                    GenericField6Textbox.Text = "Domain or Host"
                    GenField6FieldType.SelectedValue = 1
                    configured = True
                ElseIf GenericField7CheckBox.Checked = False And GenericField7Label.Text = "Generic Field 7" Then
                    GenericField7CheckBox.Checked = True
                    GenericField7Label.Text = "Domain or Host"
                    GenericField7Textbox.Text = "Domain or Host"
                    GenField7FieldType.SelectedValue = 1
                    configured = True
                ElseIf GenericField8CheckBox.Checked = False And GenericField8Label.Text = "Generic Field 8" Then
                    GenericField8CheckBox.Checked = True
                    GenericField8Label.Text = "Domain or Host"
                    GenericField8Textbox.Text = "Domain or Host"
                    GenField8FieldType.SelectedValue = 1
                    configured = True
                ElseIf GenericField9CheckBox.Checked = False And GenericField9Label.Text = "Generic Field 9" Then
                    GenericField9CheckBox.Checked = True
                    GenericField9Label.Text = "Domain or Host"
                    GenericField9Textbox.Text = "Domain or Host"
                    GenField9FieldType.SelectedValue = 1
                    configured = True
                ElseIf GenericField10CheckBox.Checked = False And GenericField10Label.Text = "Generic Field 10" Then
                    GenericField10CheckBox.Checked = True
                    GenericField10Label.Text = "Domain or Host"
                    GenericField10Textbox.Text = "Domain or Host"
                    GenField10FieldType.SelectedValue = 1
                    configured = True
                End If
            End If
            ' The user gets an alert either way. When all ten fields are in use or renamed,
            ' nothing is relabelled, but Account Type and Username stay checked.
            If configured = False Then
                RadAjaxManager1.Alert("There were no available Generic Fields available to configure this Password List for Synchronization. To enable Synchronization with AD or a Windows Server, at least one Generic Field must selected and labelled as 'Domain or Host', with also the Account Type checkbox being checked.")
            Else
                RadAjaxManager1.Alert("The Password List has been successfully configured for synchronization with AD or a Windows Server. On the 'Customize Fields' tab, one Generic Field was selected and labelled as 'Domain or Host', and the Account Type & Username checkboxes were also checked. When adding or editing a Password record, ensure you select one of the 'Windows' options for Account Type.")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Resets the automatic-generation settings whenever the option is off: time 00:00, 90 in the
    ''' days box, AD unlock cleared and both alert items cleared. Turning the option on keeps
    ''' whatever values are present. ResetPasswordListDetails also calls it directly.
    ''' </summary>
    Protected Sub AutoGenerateExpiredPassword_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles AutoGenerateExpiredPassword.CheckedChanged
        ' Only the unchecked state resets the controls, so ticking the box after a reset keeps the
        ' 00:00 and 90 defaults.
        If AutoGenerateExpiredPassword.Checked = False Then
            AG_HourRadComboBox.SelectedValue = "00"
            AG_MinuteRadComboBox.SelectedValue = "00"
            AutoGenerateAddDays.Text = "90"
            AutoGenerateUnlockAD.Checked = False
            AutoGenerateEmailAlerts.Items(0).Selected = False
            AutoGenerateEmailAlerts.Items(1).Selected = False
        End If
    End Sub

    ''' <summary>
    ''' Fills the Customize Fields tab from the list's column settings, or from a template's field
    ''' customisations (templates carry visible, required and label for the first three generic fields).
    ''' SetOriginalValues keeps what was loaded in the HD_* boxes and GenericFieldNFieldType text boxes,
    ''' which the save compares with to update PasswordListColumns and reset changed field types.
    ''' </summary>
    Sub ApplyPasswordListColumnSettings(ByVal PasswordListID As String, ByVal PasswordListTemplateID As String, ByVal SetOriginalValues As Boolean)
        ' The order of this array must match the visible, required and original arrays below,
        ' which are read by the same index. The ten generic fields are handled separately.
        Dim fields As String() = {"UserName", "Description", "AccountType", "URL", "Password", "PasswordStrength", "ExpiryDate", "Notes"}
        Dim settings As New Dictionary(Of String, String())
        Dim dt As DataTable
        ' An empty template ID reads the list's own column settings; otherwise the template
        ' customisations are read. CInt throws on a non-numeric ID.
        If PasswordListTemplateID = "" Then
            dt = QueryPasswordListColumnSettings(CInt(PasswordListID))
        Else
            dt = QueryPasswordListTemplateCustomisations(CInt(PasswordListTemplateID))
        End If
        ' With no row, the method returns and leaves every field control as it was.
        If dt.Rows.Count = 0 Then Exit Sub
        Dim row As DataRow = dt.Rows(0)
        ' Builds a settings array for the eight fixed fields and for GenericField1 to
        ' GenericField10. Each array uses the same seven positions: visible, required, label,
        ' type, policy, generator and values.
        For Each field In fields.Concat(Enumerable.Range(1, 10).Select(Function(n) "GenericField" & n))
            If PasswordListTemplateID = "" Then
                ' Six ";" are appended so the split always yields at least seven parts. A stored
                ' "True;False;Domain or Host;1" becomes "True;False;Domain or Host;1;;;;;;". Its
                ' parts 4 to 6 are empty, so no index below goes out of range. The visible and
                ' required parts must still convert with CBool.
                settings(field) = (row(field & "_Settings").ToString & ";;;;;;").Split(";"c)
            ElseIf dt.Columns.Contains(field & "_Visible") Then
                settings(field) = {row(field & "_Visible").ToString, If(dt.Columns.Contains(field & "_Required"), row(field & "_Required").ToString, "False"), If(dt.Columns.Contains(field & "_Label"), row(field & "_Label").ToString, ""), "1", "", "", ""}
            Else
                ' A field the template has no column for is hidden, not required, unlabelled and
                ' of type 1.
                settings(field) = {"False", "False", "", "1", "", "", ""}
            End If
        Next
        dt.Dispose()

        Dim visible As CheckBox() = {UsernameCheckBox, DescriptionCheckBox, AccountTypeCheckBox, URLCheckBox, PasswordCheckBox, PasswordStrengthCheckBox, ExpiryDateCheckBox, NotesCheckBox}
        Dim required As CheckBox() = {UsernameRequiredCheckBox, DescriptionRequiredCheckBox, AccountTypeRequiredCheckBox, URLRequiredCheckBox, PasswordRequiredCheckBox, PasswordStrengthRequiredCheckBox, ExpiryDateRequiredCheckBox, NotesRequiredCheckBox}
        ' Notes has no original-value box, so its slot is Nothing. The IsNot Nothing test skips
        ' it, while the other seven fixed fields record their loaded visibility when
        ' SetOriginalValues is True.
        Dim original As CheckBox() = {HD_UserName, HD_Description, HD_AccountType, HD_URL, HD_Password, HD_PasswordStrength, HD_ExpiryDate, Nothing}
        For i As Integer = 0 To fields.Length - 1
            visible(i).Checked = CBool(settings(fields(i))(0))
            required(i).Checked = CBool(settings(fields(i))(1))
            ' Only visibility is recorded as the original value; the required state is not kept
            ' here.
            If SetOriginalValues And original(i) IsNot Nothing Then original(i).Checked = visible(i).Checked
        Next

        Dim GFCheckBox As CheckBox() = {GenericField1CheckBox, GenericField2CheckBox, GenericField3CheckBox, GenericField4CheckBox, GenericField5CheckBox, GenericField6CheckBox, GenericField7CheckBox, GenericField8CheckBox, GenericField9CheckBox, GenericField10CheckBox}
        Dim GFRequired As CheckBox() = {GenericField1RequiredCheckBox, GenericField2RequiredCheckBox, GenericField3RequiredCheckBox, GenericField4RequiredCheckBox, GenericField5RequiredCheckBox, GenericField6RequiredCheckBox, GenericField7RequiredCheckBox, GenericField8RequiredCheckBox, GenericField9RequiredCheckBox, GenericField10RequiredCheckBox}
        Dim GFLabel As Label() = {GenericField1Label, GenericField2Label, GenericField3Label, GenericField4Label, GenericField5Label, GenericField6Label, GenericField7Label, GenericField8Label, GenericField9Label, GenericField10Label}
        Dim GFTextbox As TextBox() = {GenericField1Textbox, GenericField2Textbox, GenericField3Textbox, GenericField4Textbox, GenericField5Textbox, GenericField6Textbox, GenericField7Textbox, GenericField8Textbox, GenericField9Textbox, GenericField10Textbox}
        Dim GFType As RadComboBox() = {GenField1FieldType, GenField2FieldType, GenField3FieldType, GenField4FieldType, GenField5FieldType, GenField6FieldType, GenField7FieldType, GenField8FieldType, GenField9FieldType, GenField10FieldType}
        Dim GFOriginalType As TextBox() = {GenericField1FieldType, GenericField2FieldType, GenericField3FieldType, GenericField4FieldType, GenericField5FieldType, GenericField6FieldType, GenericField7FieldType, GenericField8FieldType, GenericField9FieldType, GenericField10FieldType}
        Dim GFOriginal As CheckBox() = {HD_GenericField1, HD_GenericField2, HD_GenericField3, HD_GenericField4, HD_GenericField5, HD_GenericField6, HD_GenericField7, HD_GenericField8, HD_GenericField9, HD_GenericField10}
        Dim GFPolicy As RadComboBox() = {GenField1PasswordStrengthPolicy, GenField2PasswordStrengthPolicy, GenField3PasswordStrengthPolicy, GenField4PasswordStrengthPolicy, GenField5PasswordStrengthPolicy, GenField6PasswordStrengthPolicy, GenField7PasswordStrengthPolicy, GenField8PasswordStrengthPolicy, GenField9PasswordStrengthPolicy, GenField10PasswordStrengthPolicy}
        Dim GFGenerator As RadComboBox() = {GenField1PasswordGenerator, GenField2PasswordGenerator, GenField3PasswordGenerator, GenField4PasswordGenerator, GenField5PasswordGenerator, GenField6PasswordGenerator, GenField7PasswordGenerator, GenField8PasswordGenerator, GenField9PasswordGenerator, GenField10PasswordGenerator}
        Dim GFPasswordSettings As HtmlGenericControl() = {PasswordField1Settings, PasswordField2Settings, PasswordField3Settings, PasswordField4Settings, PasswordField5Settings, PasswordField6Settings, PasswordField7Settings, PasswordField8Settings, PasswordField9Settings, PasswordField10Settings}
        Dim GFSelectSettings As HtmlGenericControl() = {SelectField1Settings, SelectField2Settings, SelectField3Settings, SelectField4Settings, SelectField5Settings, SelectField6Settings, SelectField7Settings, SelectField8Settings, SelectField9Settings, SelectField10Settings}
        Dim GFRadioSettings As HtmlGenericControl() = {RadioField1Settings, RadioField2Settings, RadioField3Settings, RadioField4Settings, RadioField5Settings, RadioField6Settings, RadioField7Settings, RadioField8Settings, RadioField9Settings, RadioField10Settings}
        Dim GFSelectValues As TextBox() = {SelectField1Values, SelectField2Values, SelectField3Values, SelectField4Values, SelectField5Values, SelectField6Values, SelectField7Values, SelectField8Values, SelectField9Values, SelectField10Values}
        Dim GFRadioValues As TextBox() = {RadioField1Values, RadioField2Values, RadioField3Values, RadioField4Values, RadioField5Values, RadioField6Values, RadioField7Values, RadioField8Values, RadioField9Values, RadioField10Values}
        Dim DomainOrHost As Boolean = False
        ' Applies each generic field's seven settings to its row of controls. Index i covers field
        ' i + 1, so index 0 reads "GenericField1".
        For i As Integer = 0 To 9
            Dim s As String() = settings("GenericField" & (i + 1))
            GFCheckBox(i).Checked = CBool(s(0))
            GFRequired(i).Checked = CBool(s(1))
            ' An empty stored label shows the default "Generic Field N" text while the text box
            ' stays empty. SyncPasswordsWith_SelectedIndexChanged relies on that default text to
            ' find a free field.
            GFLabel(i).Text = If(s(2) <> "", s(2), "Generic Field " & (i + 1))
            GFTextbox(i).Text = s(2)
            GFType(i).SelectedValue = s(3)
            ' Records the loaded visibility and field type so the save can tell which fields
            ' changed. Copy handlers pass False, so loading a copy source leaves these originals
            ' alone.
            If SetOriginalValues Then
                GFOriginal(i).Checked = GFCheckBox(i).Checked
                GFOriginalType(i).Text = s(3)
            End If
            ' Only the panel for the stored type is shown: "3" shows the password settings, "4"
            ' the select values and "5" the radio values. Any other type, such as "1", hides all
            ' three.
            GFPasswordSettings(i).Style("display") = If(s(3) = "3", "block", "none")
            GFSelectSettings(i).Style("display") = If(s(3) = "4", "block", "none")
            GFRadioSettings(i).Style("display") = If(s(3) = "5", "block", "none")
            ' Policy and generator are taken from parts 4 and 5 only for type "3". For other types
            ' these combos keep their previous selection.
            If s(3) = "3" Then
                GFPolicy(i).SelectedValue = s(4)
                GFGenerator(i).SelectedValue = s(5)
            End If
            If s(3) = "4" Then GFSelectValues(i).Text = s(6)
            If s(3) = "5" Then GFRadioValues(i).Text = s(6)
            ' The test uses the text box, which holds the stored label, and requires the field to
            ' be visible. A hidden "Domain or Host" field does not count toward the AD setting
            ' below.
            If GFTextbox(i).Text = "Domain or Host" And GFCheckBox(i).Checked Then DomainOrHost = True
        Next

        ' A visible "Domain or Host" field with the Account Type shown means the list syncs with AD.
        If AccountTypeCheckBox.Checked And DomainOrHost Then SyncPasswordsWith.SelectedValue = "AD"
    End Sub

End Class
