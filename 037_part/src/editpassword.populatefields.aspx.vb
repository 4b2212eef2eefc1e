' Fills the edit-password page from one stored password record so the user sees the current values
' and the page can later compare them with the edited ones. The two record keys come from the
' query string and go to cs_lib.QueryPassword; each returned row is copied into the visible
' controls and into the Original* controls that keep the loaded values. Per-record auto-generate
' settings fall back to the password list's Session defaults when the record has none. Only the
' generic field controls whose visibility checkbox is ticked get a value, chosen by each field's
' type code. Any failure other than a redirect sends the user to the custom error page.
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Security.Cryptography
Imports cs_lib
Partial Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Reads GenericFieldN_Visible, GenericFieldNFieldType and PasswordVisible, so those controls
    ''' must already hold their values before this runs; otherwise no generic input control receives
    ''' data.
    ''' </summary>
    Private Sub PopulateFields()

        ' Created up front so the Finally block has an object to dispose even when the query call
        ' throws before assigning a result.
        Dim dt As New DataTable
        Try

            ' Two slots, list first and password second; QueryPassword receives them in this order
            ' as a single array.
            Dim SearchFields(1) As String
            SearchFields(0) = Request.QueryString("PasswordListID") 'PasswordList
            SearchFields(1) = Request.QueryString("PasswordID") 'PasswordID
            dt = cs_lib.QueryPassword(SearchFields)

            ' An empty result means no matching record for this list and password pair.
            ' Response.Redirect with the default ending raises a ThreadAbortException, which the
            ' Catch filter lets pass so this redirect is not replaced by the custom error
            ' redirect.
            If dt.Rows.Count = 0 Then
                Response.Redirect("/error/recordnotfound.aspx?FunctionCall=PopulateFields")
            Else
                ' Every row writes into the same controls, so if more than one row were returned
                ' the values of the last row would be what the page shows.
                For Each row As DataRow In dt.Rows

                    Title_Field.Text = row("Title").ToString
                    OriginalTitle.Text = row("Title").ToString 'For GenericFunctions.vb - When Log Files created - the original value
                    Username.Text = row("UserName").ToString
                    OriginalUsername.Text = row("UserName").ToString 'For GenericFunctions.vb - When Log Files created - the original value
                    Description.Text = row("Description").ToString
                    OriginalDescription.Text = row("Description").ToString 'For GenericFunctions.vb - When Log Files created - the original value
                    ' Passes the stored AccountTypeID to QueryAccountTypes as text; the original
                    ' ID is kept separately on the next line.
                    Call QueryAccountTypes(row("AccountTypeID").ToString)
                    OriginalAccountTypeID.Text = row("AccountTypeID").ToString
                    URL.Text = row("URL").ToString
                    OriginalURL.Text = row("URL").ToString 'For GenericFunctions.vb - When Log Files created - the original value
                    ' The stored password is written into the input's value attribute rather than
                    ' its Text property, so it appears in the rendered input; ConfirmPassword gets
                    ' the same value so both start equal.
                    Password.Attributes.Add("value", row("Password").ToString)
                    ConfirmPassword.Attributes.Add("value", row("Password").ToString)
                    RadEditor1.Content = row("Notes").ToString
                    OriginalNotes.Text = row("Notes").ToString 'For GenericFunctions.vb - When Log Files created - the original value
                    ' CBool needs a real Boolean-compatible value; a database null here raises an
                    ' InvalidCastException and ends in the custom error redirect.
                    AllowExport.Checked = CBool(row("AllowExport"))
                    ' The raw column object is handed to the picker, so a null expiry date leaves
                    ' the picker empty instead of failing.
                    Raddatepicker1.DbSelectedDate = row("ExpiryDate")
                    ' DBNull.ToString gives "", so OriginalExpiryDate is only set when a date
                    ' exists. The CDate round trip stores the date as text in the current
                    ' culture's date format.
                    If row("ExpiryDate").ToString <> "" Then
                        OriginalExpiryDate.Text = CDate(row("ExpiryDate").ToString)
                    End If

                    ' Both sides are always evaluated because the code uses And. The note shows
                    ' only when the record has an expiry date and the Session setting is non-zero.
                    ' For example, with ResetExpiryDate 30 it reads "Current Date + 30 days".
                    If row("ExpiryDate").ToString <> "" And Session("ResetExpiryDate") <> 0 Then
                        ExpiryDateUpdateLabel.InnerHtml = "Note: Expiry Date will be updated to Current Date + " & Session("ResetExpiryDate") & " days if Password field is updated."
                        ExpiryDateUpdateLabel.Visible = True
                    End If

                    ' Puts the password on a custom attribute of the copy control, so it is sent
                    ' to the browser with that element's markup.
                    CopyClipboard.Attributes("PasswordValue") = row("Password").ToString

                    OriginalPassword.Text = row("Password") ' Used only for view compare left panel  'generic functions 
                    ' These ten Original values are raw column text. For date-type fields they are
                    ' reformatted further down in the matching Case 6 branch.
                    OriginalGenericField1.Text = row("GenericField1").ToString ' 'generic functions
                    OriginalGenericField2.Text = row("GenericField2").ToString
                    OriginalGenericField3.Text = row("GenericField3").ToString
                    OriginalGenericField4.Text = row("GenericField4").ToString
                    OriginalGenericField5.Text = row("GenericField5").ToString
                    OriginalGenericField6.Text = row("GenericField6").ToString
                    OriginalGenericField7.Text = row("GenericField7").ToString
                    OriginalGenericField8.Text = row("GenericField8").ToString
                    OriginalGenericField9.Text = row("GenericField9").ToString
                    OriginalGenericField10.Text = row("GenericField10").ToString

                    Dim APR_SettingsSplit() As String
                    ' An empty value, which includes a database null, means this record never
                    ' saved its own auto-generate settings, so the list-level defaults held in
                    ' Session apply instead.
                    If row("AutoGenerateExpiredPassword").ToString = "" Then
                        'record does not have an APR enabled option set - default to Session options from Password List record
                        AutoGenerateExpiredPassword.Checked = Session("AutoGenerateExpiredPassword")
                        ' The time is stored as hour and minute joined by a colon. For example,
                        ' "02:30" splits into "02" for the hour combo and "30" for the minute
                        ' combo. A value with no colon leaves a single element, so index 1 throws
                        ' and the Catch redirects.
                        APR_SettingsSplit = Session("AutoGenerateExpiredTime").Split(New Char() {":"c})
                        AG_HourRadComboBox.SelectedValue = APR_SettingsSplit(0)
                        AG_MinuteRadComboBox.SelectedValue = APR_SettingsSplit(1)
                        AutoGenerateAddDays.Text = Session("AutoGenerateAddDays")
                        AutoGenerateUnlockAD.Checked = Session("AutoGenerateUnlockAD")
                        ' The two alert flags are stored as two Boolean strings joined by a colon.
                        ' For example, "True:False" selects the first item and clears the second,
                        ' with each string converted implicitly to Boolean.
                        APR_SettingsSplit = Session("AutoGenerateEmailAlerts").Split(New Char() {":"c})
                        AutoGenerateEmailAlerts.Items.Item(0).Selected = APR_SettingsSplit(0) 'Notify Password Owner
                        AutoGenerateEmailAlerts.Items.Item(1).Selected = APR_SettingsSplit(1) 'Notify Secondary Address
                        ' Tells the user that these values come from the list and will become the
                        ' record's own once saved.
                        APR_Settings_Label.Text = "The settings above are being applied via the Default Options set at the Password List level.<br>&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;Once you save this record, the settings will be independent to that of the Password List."
                    Else
                        ' Same parsing as the Session branch, but from the record's columns. The
                        ' same colon format applies to the time and alert columns.
                        AutoGenerateExpiredPassword.Checked = row("AutoGenerateExpiredPassword")
                        APR_SettingsSplit = row("AutoGenerateExpiredTime").Split(New Char() {":"c})
                        AG_HourRadComboBox.SelectedValue = APR_SettingsSplit(0)
                        AG_MinuteRadComboBox.SelectedValue = APR_SettingsSplit(1)
                        AutoGenerateAddDays.Text = row("AutoGenerateAddDays")
                        AutoGenerateUnlockAD.Checked = row("AutoGenerateUnlockAD")
                        APR_SettingsSplit = row("AutoGenerateEmailAlerts").Split(New Char() {":"c})
                        AutoGenerateEmailAlerts.Items.Item(0).Selected = APR_SettingsSplit(0) 'Notify Password Owner
                        AutoGenerateEmailAlerts.Items.Item(1).Selected = APR_SettingsSplit(1) 'Notify Secondary Address
                        APR_Settings_Label.Text = "The settings above are being applied from the Password record itself - they have been <br>&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;previously saved to it, and are independent of the Password Lists' settings."
                    End If

                    ' The field type text is compared numerically with 1 to 6, and each code fills
                    ' a different input control for the same column. Any other number fills none,
                    ' though OriginalGenericField1 is already set above. Text that cannot convert
                    ' to a number throws and ends in the Catch.
                    If GenericField1_Visible.Checked = True Then
                        Select Case GenericField1FieldType.Text
                            Case 1
                                GenericField1.Text = row("GenericField1").ToString
                            Case 2
                                GenericField1FreeText.Text = row("GenericField1").ToString
                            Case 3
                                ' Type 3 is filled through the value attribute, the same as the
                                ' main password field.
                                GenericField1Password.Attributes.Add("value", row("GenericField1").ToString)
                            Case 4
                                GenericField1Select.SelectedValue = row("GenericField1").ToString
                            Case 5
                                GenericField1Radio.SelectedValue = row("GenericField1").ToString
                            Case 6
                                ' Type 6 hands the raw column to the date picker, so a null leaves
                                ' it empty. Only a non-empty value has its original text re-parsed
                                ' with CDate, so it is stored in the same date format as
                                ' OriginalExpiryDate.
                                GenericField1Date.DbSelectedDate = row("GenericField1")
                                If row("GenericField1").ToString <> "" Then
                                    OriginalGenericField1.Text = CDate(OriginalGenericField1.Text)
                                End If
                        End Select
                    End If
                    ' Fields 2 to 10 repeat the field 1 pattern: same type codes, same controls by
                    ' suffix, and the same date reformatting for type 6.
                    If GenericField2_Visible.Checked = True Then
                        Select Case GenericField2FieldType.Text
                            Case 1
                                GenericField2.Text = row("GenericField2").ToString
                            Case 2
                                GenericField2FreeText.Text = row("GenericField2").ToString
                            Case 3
                                GenericField2Password.Attributes.Add("value", row("GenericField2").ToString)
                            Case 4
                                GenericField2Select.SelectedValue = row("GenericField2").ToString
                            Case 5
                                GenericField2Radio.SelectedValue = row("GenericField2").ToString
                            Case 6
                                GenericField2Date.DbSelectedDate = row("GenericField2")
                                If row("GenericField2").ToString <> "" Then
                                    OriginalGenericField2.Text = CDate(OriginalGenericField2.Text)
                                End If
                        End Select
                    End If
                    ' Field 3 follows the same type-code mapping as field 1.
                    If GenericField3_Visible.Checked = True Then
                        Select Case GenericField3FieldType.Text
                            Case 1
                                GenericField3.Text = row("GenericField3").ToString
                            Case 2
                                GenericField3FreeText.Text = row("GenericField3").ToString
                            Case 3
                                GenericField3Password.Attributes.Add("value", row("GenericField3").ToString)
                            Case 4
                                GenericField3Select.SelectedValue = row("GenericField3").ToString
                            Case 5
                                GenericField3Radio.SelectedValue = row("GenericField3").ToString
                            Case 6
                                GenericField3Date.DbSelectedDate = row("GenericField3")
                                If row("GenericField3").ToString <> "" Then
                                    OriginalGenericField3.Text = CDate(OriginalGenericField3.Text)
                                End If
                        End Select
                    End If
                    ' Field 4 follows the same type-code mapping as field 1.
                    If GenericField4_Visible.Checked = True Then
                        Select Case GenericField4FieldType.Text
                            Case 1
                                GenericField4.Text = row("GenericField4").ToString
                            Case 2
                                GenericField4FreeText.Text = row("GenericField4").ToString
                            Case 3
                                GenericField4Password.Attributes.Add("value", row("GenericField4").ToString)
                            Case 4
                                GenericField4Select.SelectedValue = row("GenericField4").ToString
                            Case 5
                                GenericField4Radio.SelectedValue = row("GenericField4").ToString
                            Case 6
                                GenericField4Date.DbSelectedDate = row("GenericField4")
                                If row("GenericField4").ToString <> "" Then
                                    OriginalGenericField4.Text = CDate(OriginalGenericField4.Text)
                                End If
                        End Select
                    End If
                    ' Field 5 follows the same type-code mapping as field 1.
                    If GenericField5_Visible.Checked = True Then
                        Select Case GenericField5FieldType.Text
                            Case 1
                                GenericField5.Text = row("GenericField5").ToString
                            Case 2
                                GenericField5FreeText.Text = row("GenericField5").ToString
                            Case 3
                                GenericField5Password.Attributes.Add("value", row("GenericField5").ToString)
                            Case 4
                                GenericField5Select.SelectedValue = row("GenericField5").ToString
                            Case 5
                                GenericField5Radio.SelectedValue = row("GenericField5").ToString
                            Case 6
                                GenericField5Date.DbSelectedDate = row("GenericField5")
                                If row("GenericField5").ToString <> "" Then
                                    OriginalGenericField5.Text = CDate(OriginalGenericField5.Text)
                                End If
                        End Select
                    End If
                    ' Field 6 follows the same type-code mapping as field 1.
                    If GenericField6_Visible.Checked = True Then
                        Select Case GenericField6FieldType.Text
                            Case 1
                                GenericField6.Text = row("GenericField6").ToString
                            Case 2
                                GenericField6FreeText.Text = row("GenericField6").ToString
                            Case 3
                                GenericField6Password.Attributes.Add("value", row("GenericField6").ToString)
                            Case 4
                                GenericField6Select.SelectedValue = row("GenericField6").ToString
                            Case 5
                                GenericField6Radio.SelectedValue = row("GenericField6").ToString
                            Case 6
                                GenericField6Date.DbSelectedDate = row("GenericField6")
                                If row("GenericField6").ToString <> "" Then
                                    OriginalGenericField6.Text = CDate(OriginalGenericField6.Text)
                                End If
                        End Select
                    End If
                    ' Field 7 follows the same type-code mapping as field 1.
                    If GenericField7_Visible.Checked = True Then
                        Select Case GenericField7FieldType.Text
                            Case 1
                                GenericField7.Text = row("GenericField7").ToString
                            Case 2
                                GenericField7FreeText.Text = row("GenericField7").ToString
                            Case 3
                                GenericField7Password.Attributes.Add("value", row("GenericField7").ToString)
                            Case 4
                                GenericField7Select.SelectedValue = row("GenericField7").ToString
                            Case 5
                                GenericField7Radio.SelectedValue = row("GenericField7").ToString
                            Case 6
                                GenericField7Date.DbSelectedDate = row("GenericField7")
                                If row("GenericField7").ToString <> "" Then
                                    OriginalGenericField7.Text = CDate(OriginalGenericField7.Text)
                                End If
                        End Select
                    End If
                    ' Field 8 follows the same type-code mapping as field 1.
                    If GenericField8_Visible.Checked = True Then
                        Select Case GenericField8FieldType.Text
                            Case 1
                                GenericField8.Text = row("GenericField8").ToString
                            Case 2
                                GenericField8FreeText.Text = row("GenericField8").ToString
                            Case 3
                                GenericField8Password.Attributes.Add("value", row("GenericField8").ToString)
                            Case 4
                                GenericField8Select.SelectedValue = row("GenericField8").ToString
                            Case 5
                                GenericField8Radio.SelectedValue = row("GenericField8").ToString
                            Case 6
                                GenericField8Date.DbSelectedDate = row("GenericField8")
                                If row("GenericField8").ToString <> "" Then
                                    OriginalGenericField8.Text = CDate(OriginalGenericField8.Text)
                                End If
                        End Select
                    End If
                    ' Field 9 follows the same type-code mapping as field 1.
                    If GenericField9_Visible.Checked = True Then
                        Select Case GenericField9FieldType.Text
                            Case 1
                                GenericField9.Text = row("GenericField9").ToString
                            Case 2
                                GenericField9FreeText.Text = row("GenericField9").ToString
                            Case 3
                                GenericField9Password.Attributes.Add("value", row("GenericField9").ToString)
                            Case 4
                                GenericField9Select.SelectedValue = row("GenericField9").ToString
                            Case 5
                                GenericField9Radio.SelectedValue = row("GenericField9").ToString
                            Case 6
                                GenericField9Date.DbSelectedDate = row("GenericField9")
                                If row("GenericField9").ToString <> "" Then
                                    OriginalGenericField9.Text = CDate(OriginalGenericField9.Text)
                                End If
                        End Select
                    End If
                    ' Field 10 follows the same type-code mapping as field 1.
                    If GenericField10_Visible.Checked = True Then
                        Select Case GenericField10FieldType.Text
                            Case 1
                                GenericField10.Text = row("GenericField10").ToString
                            Case 2
                                GenericField10FreeText.Text = row("GenericField10").ToString
                            Case 3
                                GenericField10Password.Attributes.Add("value", row("GenericField10").ToString)
                            Case 4
                                GenericField10Select.SelectedValue = row("GenericField10").ToString
                            Case 5
                                GenericField10Radio.SelectedValue = row("GenericField10").ToString
                            Case 6
                                GenericField10Date.DbSelectedDate = row("GenericField10")
                                If row("GenericField10").ToString <> "" Then
                                    OriginalGenericField10.Text = CDate(OriginalGenericField10.Text)
                                End If
                        End Select
                    End If


                    ' The base culture comes from Session("CultureInfo"). If that Session entry is
                    ' missing, ToString throws and the Catch redirects.
                    Dim myDateTimeFormat As System.Globalization.CultureInfo
                    myDateTimeFormat = New System.Globalization.CultureInfo(Session("CultureInfo").ToString)
                    'External User Logins cultureinfo session has not been set to the user - it will populate accross all the datepickers even though nused for controls
                    If Session("UserCultureInfo").ToString <> "" Then 'user culture has been detected and saved...
                        myDateTimeFormat = New System.Globalization.CultureInfo(Session("UserCultureInfo").ToString)
                        Raddatepicker1.Culture = myDateTimeFormat
                    End If
                    ' Applied to the expiry picker and all ten generic date pickers, including
                    ' pickers for fields that are hidden or of another type, so they all parse and
                    ' show dates the same way.
                    Raddatepicker1.Culture = myDateTimeFormat
                    GenericField1Date.Culture = myDateTimeFormat
                    GenericField2Date.Culture = myDateTimeFormat
                    GenericField3Date.Culture = myDateTimeFormat
                    GenericField4Date.Culture = myDateTimeFormat
                    GenericField5Date.Culture = myDateTimeFormat
                    GenericField6Date.Culture = myDateTimeFormat
                    GenericField7Date.Culture = myDateTimeFormat
                    GenericField8Date.Culture = myDateTimeFormat
                    GenericField9Date.Culture = myDateTimeFormat
                    GenericField10Date.Culture = myDateTimeFormat

                    ' Carried on the page as text together with the other loaded values.
                    LinkID.Text = row("LinkID").ToString

                    ' Compared as a string, so only the exact text "True" suppresses the script.
                    If Session("NavigatedFromAdministration") <> "True" Then
                        'Only execute this code if it is not a page recall from Log Files:
                        Dim strScript As String
                        strScript = "BeginPasswordCheckCompliance();"
                        ' Queues BeginPasswordCheckCompliance to run in the browser after the page
                        ' loads. Registering again with the same type and key "CloseWindow" does
                        ' not add a second copy, so repeated loop passes emit it once.
                        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", strScript.ToString, True)
                    End If

                    ' PasswordVisible holds its flag as text, and it is compared with True by
                    ' implicit conversion, so the strength display only starts when that text
                    ' converts to True.
                    If PasswordVisible.Text = True Then
                        ' Passes the stored password so the initial strength display matches the
                        ' loaded value.
                        Call ShowInitialPasswordStrength(row("Password").ToString)
                    End If

                Next
            End If
        Catch ex As Exception When Not TypeOf ex Is System.Threading.ThreadAbortException
            ' Handle the Error
            HttpContext.Current.Response.Redirect("/error/customerror.aspx", False)
        Finally
            ' Runs on success, on the not-found redirect and after the error redirect alike.
            dt.Dispose()
        End Try
    End Sub

End Class
