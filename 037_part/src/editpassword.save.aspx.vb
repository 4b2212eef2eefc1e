' Saves the edit form for a stored password record. It first takes an account name from whichever
' generic field is marked as the domain or host field. Then, depending on SyncPasswordChanges, it
' either synchronizes a changed password to a domain or local account or runs the ticked account
' actions; any failure leaves CanContinue False and stops the save. After that it gathers the ten
' generic field values by field type and updates either this record or every record that shares
' its LinkID. It then stores the expiry reset and alert options and either redirects back to the
' list or closes the popup, while any exception sends the user to the custom error page.
Imports System.Data.OleDb
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.Web
Imports System.Web.Script.Serialization
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Xml.Serialization
Imports Telerik.Web.UI

Partial Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page

#Region " Update Password Routine "
    ''' <summary>
    ''' SyncPasswordChanges selects between two exclusive paths. When True, a changed password is
    ''' pushed to the account named by the domain/host field before anything is stored. When False,
    ''' only the checkbox-driven account actions may run. Either path can leave CanContinue False,
    ''' which cancels the database update, the expiry options save and the closing of the window, so
    ''' the page stays open.
    ''' </summary>
    Private Sub SavePassword(ByVal SyncPasswordChanges As Boolean)

        ' CanContinue gates the whole save. It starts True and is overwritten only by the
        ' blank-account check, the synchronization result or the account-action result.
        Dim CanContinue As Boolean = True
        ' CheckAccount stays empty unless DomainorHostField names one of the ten generic fields
        ' and that field's type is 1, 4 or 5. An empty value blocks synchronization and skips the
        ' account actions.
        Dim CheckAccount As String = ""

        Try

            ' Need to check if the data entered in the Domain or Host field is in a different format than currently set up in the database (either omitting, or including the username)
            If DomainorHostField.Value <> "" Then

                ' For example, DomainorHostField "GenericField3" with GenericField3FieldType "4"
                ' reads the selected value of GenericField3Select. A field of type 2, 3 or 6, or a
                ' name outside GenericField1 to GenericField10, leaves CheckAccount empty.
                Select Case DomainorHostField.Value

                    Case "GenericField1"

                        Select Case GenericField1FieldType.Text
                            Case "1" : CheckAccount = GenericField1.Text
                            Case "4" : CheckAccount = GenericField1Select.SelectedValue
                            Case "5" : CheckAccount = GenericField1Radio.SelectedValue
                        End Select

                    Case "GenericField2"

                        Select Case GenericField2FieldType.Text
                            Case "1" : CheckAccount = GenericField2.Text
                            Case "4" : CheckAccount = GenericField2Select.SelectedValue
                            Case "5" : CheckAccount = GenericField2Radio.SelectedValue
                        End Select


                    Case "GenericField3"

                        Select Case GenericField3FieldType.Text
                            Case "1" : CheckAccount = GenericField3.Text
                            Case "4" : CheckAccount = GenericField3Select.SelectedValue
                            Case "5" : CheckAccount = GenericField3Radio.SelectedValue
                        End Select

                    Case "GenericField4"

                        Select Case GenericField4FieldType.Text
                            Case "1" : CheckAccount = GenericField4.Text
                            Case "4" : CheckAccount = GenericField4Select.SelectedValue
                            Case "5" : CheckAccount = GenericField4Radio.SelectedValue
                        End Select

                    Case "GenericField5"

                        Select Case GenericField5FieldType.Text
                            Case "1" : CheckAccount = GenericField5.Text
                            Case "4" : CheckAccount = GenericField5Select.SelectedValue
                            Case "5" : CheckAccount = GenericField5Radio.SelectedValue
                        End Select


                    Case "GenericField6"

                        Select Case GenericField6FieldType.Text
                            Case "1" : CheckAccount = GenericField6.Text
                            Case "4" : CheckAccount = GenericField6Select.SelectedValue
                            Case "5" : CheckAccount = GenericField6Radio.SelectedValue
                        End Select

                    Case "GenericField7"

                        Select Case GenericField7FieldType.Text
                            Case "1" : CheckAccount = GenericField7.Text
                            Case "4" : CheckAccount = GenericField7Select.SelectedValue
                            Case "5" : CheckAccount = GenericField7Radio.SelectedValue
                        End Select


                    Case "GenericField8"

                        Select Case GenericField8FieldType.Text
                            Case "1" : CheckAccount = GenericField8.Text
                            Case "4" : CheckAccount = GenericField8Select.SelectedValue
                            Case "5" : CheckAccount = GenericField8Radio.SelectedValue
                        End Select

                    Case "GenericField9"

                        Select Case GenericField9FieldType.Text
                            Case "1" : CheckAccount = GenericField9.Text
                            Case "4" : CheckAccount = GenericField9Select.SelectedValue
                            Case "5" : CheckAccount = GenericField9Radio.SelectedValue
                        End Select

                    Case "GenericField10"

                        Select Case GenericField10FieldType.Text
                            Case "1" : CheckAccount = GenericField10.Text
                            Case "4" : CheckAccount = GenericField10Select.SelectedValue
                            Case "5" : CheckAccount = GenericField10Radio.SelectedValue
                        End Select

                End Select

            End If

            ' Synchronization, the access-expiry handling and the expiry date reset happen only
            ' when the password text differs from OriginalPassword. An unchanged password skips
            ' straight to the account actions and the save.
            If OriginalPassword.Text <> Password.Text Then

                If SyncPasswordChanges = True Then

                    ' With synchronization on, an empty account is treated as an error. The alert
                    ' is shown and CanContinue becomes False, which stops every later step, so
                    ' nothing is saved.
                    If CheckAccount = "" Then

                        RadAjaxManager1.Alert("Domain or Host field cannot be blank.")
                        CanContinue = False

                    Else
                        ' Query if Username points to an AD Domain or not
                        If cs_lib.QueryIfADDomain(CheckAccount) = True Then
                            ' QueryIfADDomain decides whether the scope passed is "Domain" or
                            ' "Local". SynchronizeAccount's Boolean result becomes CanContinue, so
                            ' a False result leaves the record unchanged.
                            CanContinue = SynchronizeAccount("Domain", CheckAccount)
                        Else
                            CanContinue = SynchronizeAccount("Local", CheckAccount)
                        End If

                    End If

                End If

                ' Only update the password in PasswordState (even if it didn't change) is synchronisation was successfull or if sync check was not enabled
                If CanContinue = True Then

                    ' Handle current Password History information
                    If cs_lib.QueryAccessExpiresOnPasswordChange(Request.QueryString("PasswordID")) = True Then
                        ' When the record expires access on a password change, access is removed
                        ' and a reset is recommended. Both calls are keyed by the query-string
                        ' PasswordID and PasswordListID, plus the title and the list name kept in
                        ' Session("PasswordList"), and both happen before UpdatePassword runs.
                        cs_lib.RemovePasswordAccess("", Request.QueryString("PasswordID"), Title_Field.Text, Request.QueryString("PasswordListID"), Session("PasswordList"), "", "")
                        cs_lib.RecommendPasswordReset(Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"), Session("PasswordList"), Title_Field.Text)
                    End If

                    ' Update Password Expiry Date if we need to
                    If Raddatepicker1.DbSelectedDate <> Nothing And Session("ResetExpiryDate") <> 0 Then
                        ' Only an expiry date that is already set is moved, and only when
                        ' Session("ResetExpiryDate") is non-zero. With 30, for example, the picker
                        ' becomes today plus 30 days. Because the picker itself is changed, the
                        ' later UpdatePassword calls store the new date.
                        Raddatepicker1.DbSelectedDate = Now.Date.AddDays(Session("ResetExpiryDate"))
                    End If

                End If

            End If

            ' Unlock/Force Password Change of AD Account (if enabled) - if it's not being done automatically as above
            If SyncPasswordChanges = False Then

                ' This branch runs whether or not the password changed. It needs the sync panel
                ' visible, a non-empty account and at least one of the unlock, force-change,
                ' disable or enable checkboxes ticked. CanContinue is still True here, because the
                ' blank-account check runs only when SyncPasswordChanges is True.
                If SyncEnabledDiv2.Visible = True And Not CheckAccount = "" Then

                    If UnlockAccountCheckbox.Checked = True Or ChangePasswordFirstLoginCheckbox.Checked = True Or DisableAccountCheckbox.Checked = True Or EnableAccountCheckbox.Checked Then

                        ' Query if Username points to an AD Domain or not
                        If cs_lib.QueryIfADDomain(CheckAccount) = True Then
                            ' The same Domain or Local choice is made as for synchronization. A
                            ' False result from ProcessActiveDirectoryActions cancels the save.
                            CanContinue = ProcessActiveDirectoryActions("Domain", CheckAccount)
                        Else
                            CanContinue = ProcessActiveDirectoryActions("Local", CheckAccount)
                        End If

                    End If

                End If

            End If

            ' The record update, the expiry options, the session clean-up and the closing step all
            ' run only when no earlier step set CanContinue to False.
            If CanContinue = True Then

                ' The values are typed Object so one variable can hold either a string or the date
                ' picker's DbSelectedDate. A field whose type is not 1 to 6 stays Nothing and is
                ' passed to UpdatePassword that way.
                Dim GenericField1Value As Object = Nothing
                Dim GenericField2Value As Object = Nothing
                Dim GenericField3Value As Object = Nothing
                Dim GenericField4Value As Object = Nothing
                Dim GenericField5Value As Object = Nothing
                Dim GenericField6Value As Object = Nothing
                Dim GenericField7Value As Object = Nothing
                Dim GenericField8Value As Object = Nothing
                Dim GenericField9Value As Object = Nothing
                Dim GenericField10Value As Object = Nothing

                ' The type code picks which of the field's controls holds its value: 2 reads the
                ' FreeText control, 3 the password box and 6 the date picker. The same mapping is
                ' repeated below for fields 2 to 10.
                Select Case GenericField1FieldType.Text
                    Case 1 ' Text Box
                        GenericField1Value = GenericField1.Text
                    Case 2 ' HyperLink
                        GenericField1Value = GenericField1FreeText.Text
                    Case 3 ' Password
                        GenericField1Value = GenericField1Password.Text
                    Case 4 ' Select List
                        GenericField1Value = GenericField1Select.SelectedValue
                    Case 5 ' Radio Button List
                        GenericField1Value = GenericField1Radio.SelectedValue
                    Case 6 ' Date
                        GenericField1Value = GenericField1Date.DbSelectedDate
                End Select

                Select Case GenericField2FieldType.Text
                    Case 1 ' Text Box
                        GenericField2Value = GenericField2.Text
                    Case 2 ' HyperLink
                        GenericField2Value = GenericField2FreeText.Text
                    Case 3 ' Password
                        GenericField2Value = GenericField2Password.Text
                    Case 4 ' Select List
                        GenericField2Value = GenericField2Select.SelectedValue
                    Case 5 ' Radio Button List
                        GenericField2Value = GenericField2Radio.SelectedValue
                    Case 6 ' Date
                        GenericField2Value = GenericField2Date.DbSelectedDate
                End Select

                Select Case GenericField3FieldType.Text
                    Case 1 ' Text Box
                        GenericField3Value = GenericField3.Text
                    Case 2 ' HyperLink
                        GenericField3Value = GenericField3FreeText.Text
                    Case 3 ' Password
                        GenericField3Value = GenericField3Password.Text
                    Case 4 ' Select List
                        GenericField3Value = GenericField3Select.SelectedValue
                    Case 5 ' Radio Button List
                        GenericField3Value = GenericField3Radio.SelectedValue
                    Case 6 ' Date
                        GenericField3Value = GenericField3Date.DbSelectedDate
                End Select

                Select Case GenericField4FieldType.Text
                    Case 1 ' Text Box
                        GenericField4Value = GenericField4.Text
                    Case 2 ' HyperLink
                        GenericField4Value = GenericField4FreeText.Text
                    Case 3 ' Password
                        GenericField4Value = GenericField4Password.Text
                    Case 4 ' Select List
                        GenericField4Value = GenericField4Select.SelectedValue
                    Case 5 ' Radio Button List
                        GenericField4Value = GenericField4Radio.SelectedValue
                    Case 6 ' Date
                        GenericField4Value = GenericField4Date.DbSelectedDate
                End Select

                Select Case GenericField5FieldType.Text
                    Case 1 ' Text Box
                        GenericField5Value = GenericField5.Text
                    Case 2 ' HyperLink
                        GenericField5Value = GenericField5FreeText.Text
                    Case 3 ' Password
                        GenericField5Value = GenericField5Password.Text
                    Case 4 ' Select List
                        GenericField5Value = GenericField5Select.SelectedValue
                    Case 5 ' Radio Button List
                        GenericField5Value = GenericField5Radio.SelectedValue
                    Case 6 ' Date
                        GenericField5Value = GenericField5Date.DbSelectedDate
                End Select

                Select Case GenericField6FieldType.Text
                    Case 1 ' Text Box
                        GenericField6Value = GenericField6.Text
                    Case 2 ' HyperLink
                        GenericField6Value = GenericField6FreeText.Text
                    Case 3 ' Password
                        GenericField6Value = GenericField6Password.Text
                    Case 4 ' Select List
                        GenericField6Value = GenericField6Select.SelectedValue
                    Case 5 ' Radio Button List
                        GenericField6Value = GenericField6Radio.SelectedValue
                    Case 6 ' Date
                        GenericField6Value = GenericField6Date.DbSelectedDate
                End Select

                Select Case GenericField7FieldType.Text
                    Case 1 ' Text Box
                        GenericField7Value = GenericField7.Text
                    Case 2 ' HyperLink
                        GenericField7Value = GenericField7FreeText.Text
                    Case 3 ' Password
                        GenericField7Value = GenericField7Password.Text
                    Case 4 ' Select List
                        GenericField7Value = GenericField7Select.SelectedValue
                    Case 5 ' Radio Button List
                        GenericField7Value = GenericField7Radio.SelectedValue
                    Case 6 ' Date
                        GenericField7Value = GenericField7Date.DbSelectedDate
                End Select

                Select Case GenericField8FieldType.Text
                    Case 1 ' Text Box
                        GenericField8Value = GenericField8.Text
                    Case 2 ' HyperLink
                        GenericField8Value = GenericField8FreeText.Text
                    Case 3 ' Password
                        GenericField8Value = GenericField8Password.Text
                    Case 4 ' Select List
                        GenericField8Value = GenericField8Select.SelectedValue
                    Case 5 ' Radio Button List
                        GenericField8Value = GenericField8Radio.SelectedValue
                    Case 6 ' Date
                        GenericField8Value = GenericField8Date.DbSelectedDate
                End Select

                Select Case GenericField9FieldType.Text
                    Case 1 ' Text Box
                        GenericField9Value = GenericField9.Text
                    Case 2 ' HyperLink
                        GenericField9Value = GenericField9FreeText.Text
                    Case 3 ' Password
                        GenericField9Value = GenericField9Password.Text
                    Case 4 ' Select List
                        GenericField9Value = GenericField9Select.SelectedValue
                    Case 5 ' Radio Button List
                        GenericField9Value = GenericField9Radio.SelectedValue
                    Case 6 ' Date
                        GenericField9Value = GenericField9Date.DbSelectedDate
                End Select

                Select Case GenericField10FieldType.Text
                    Case 1 ' Text Box
                        GenericField10Value = GenericField10.Text
                    Case 2 ' HyperLink
                        GenericField10Value = GenericField10FreeText.Text
                    Case 3 ' Password
                        GenericField10Value = GenericField10Password.Text
                    Case 4 ' Select List
                        GenericField10Value = GenericField10Select.SelectedValue
                    Case 5 ' Radio Button List
                        GenericField10Value = GenericField10Radio.SelectedValue
                    Case 6 ' Date
                        GenericField10Value = GenericField10Date.DbSelectedDate
                End Select


                ' A non-empty LinkID means every row in Passwords with that LinkID, in any list,
                ' is updated with the same form values. Otherwise only the record named in the
                ' query string is updated.
                If LinkID.Text <> "" Then

                    Dim SqlQuery As String = ""
                    Dim NumberAffected As Integer = 0
                    Dim myConnection As OleDbConnection
                    Dim myCommand As OleDbCommand

                    SqlQuery = ""

                    ' The configured PasswordstateConnectionString is prefixed with the SQLOLEDB
                    ' provider so it can be opened through OleDb.
                    myConnection = New OleDbConnection("Provider=SQLOLEDB;" & System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    ' This command, created with empty text, keeps myCommand non-Nothing, so the
                    ' Finally block can dispose it even if Open throws before the real query is
                    ' built.
                    myCommand = New OleDbCommand(SqlQuery, myConnection)

                    Dim dr As OleDbDataReader = Nothing
                    Try

                        myConnection.Open()

                        SqlQuery = "SELECT Passwords.PasswordID, Passwords.Title, PasswordLists.PasswordList, Passwords.PasswordListID "
                        SqlQuery &= "FROM [Passwords] "
                        SqlQuery &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                        ' OleDb uses positional ? markers, so the single parameter added next
                        ' fills this one; its name serves only as a label.
                        SqlQuery &= "WHERE (Passwords.LinkID = ?)"

                        myCommand = New OleDbCommand(SqlQuery, myConnection)

                        ' LinkID is bound as a parameter rather than concatenated, so its text
                        ' never becomes part of the SQL string.
                        myCommand.Parameters.AddWithValue("LinkID", LinkID.Text)

                        dr = myCommand.ExecuteReader()

                        If dr.HasRows Then
                            ' Each row supplies its own PasswordID, PasswordList and
                            ' PasswordListID. Linked copies therefore keep their own identity and
                            ' list while receiving the shared edited values.
                            While dr.Read()

                                ' FieldsHaveBeenChanged takes no row data, so it is called afresh
                                ' on every pass; when it returns False, that row is not updated.
                                If FieldsHaveBeenChanged() = True Then

                                    ' An image value of "-" or empty is sent as 0; any other
                                    ' selection is passed through unchanged. Apart from the image
                                    ' argument, the two calls are identical.
                                    If ImageComboBox.SelectedValue <> "-" And ImageComboBox.SelectedValue <> "" Then

                                        ' Left keeps at most the first 8000 characters of the
                                        ' editor content; shorter content is passed whole.
                                        cs_lib.UpdatePassword(dr("PasswordID"), Title_Field.Text, Username.Text, Description.Text, GenericField1Value, GenericField2Value, GenericField3Value, GenericField4Value, GenericField5Value, GenericField6Value, GenericField7Value, GenericField8Value, GenericField9Value, GenericField10Value, ImageComboBox.SelectedValue, Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, AllowExport.Checked, dr("PasswordList"), dr("PasswordListID"), True)

                                    Else

                                        cs_lib.UpdatePassword(dr("PasswordID"), Title_Field.Text, Username.Text, Description.Text, GenericField1Value, GenericField2Value, GenericField3Value, GenericField4Value, GenericField5Value, GenericField6Value, GenericField7Value, GenericField8Value, GenericField9Value, GenericField10Value, 0, Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, AllowExport.Checked, dr("PasswordList"), dr("PasswordListID"), True)

                                    End If

                                End If

                            End While

                        End If

                    Finally
                        ' Disposal runs in reverse order of creation, reader first. It also runs
                        ' after an exception, which then carries on to the outer Catch.
                        If dr IsNot Nothing Then dr.Dispose()
                        myCommand.Dispose()
                        myConnection.Dispose()
                    End Try

                Else

                    ' The single-record path takes the record ID and list ID from the query string
                    ' and the list name from the session, instead of from a query row.
                    If FieldsHaveBeenChanged() = True Then

                        If ImageComboBox.SelectedValue <> "-" And ImageComboBox.SelectedValue <> "" Then

                            cs_lib.UpdatePassword(Request.QueryString("PasswordID"), Title_Field.Text, Username.Text, Description.Text, GenericField1Value, GenericField2Value, GenericField3Value, GenericField4Value, GenericField5Value, GenericField6Value, GenericField7Value, GenericField8Value, GenericField9Value, GenericField10Value, ImageComboBox.SelectedValue, Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, AllowExport.Checked, Session("PasswordList"), Request.QueryString("PasswordListID"), True)

                        Else

                            cs_lib.UpdatePassword(Request.QueryString("PasswordID"), Title_Field.Text, Username.Text, Description.Text, GenericField1Value, GenericField2Value, GenericField3Value, GenericField4Value, GenericField5Value, GenericField6Value, GenericField7Value, GenericField8Value, GenericField9Value, GenericField10Value, 0, Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, AllowExport.Checked, Session("PasswordList"), Request.QueryString("PasswordListID"), True)

                        End If

                    End If

                End If

                ' Update Password Expiry Date
                Dim AutoGenerateResetPasswordEmailAlert As String = ""
                Dim AutoGenerateExpiredPasswordEmailAlert As String = ""

                ' The reset alert setting is stored as two flags joined by a colon, taken from the
                ' first two items of AutoGenerateEmailAlerts. Item 0 selected and item 1 not
                ' selected gives "True:False", so the list must hold at least two items.
                If AutoGenerateEmailAlerts.Items(0).Selected = True Then
                    AutoGenerateResetPasswordEmailAlert = "True"
                Else
                    AutoGenerateResetPasswordEmailAlert = "False"
                End If

                If AutoGenerateEmailAlerts.Items(1).Selected = True Then
                    AutoGenerateResetPasswordEmailAlert &= ":True"
                Else
                    AutoGenerateResetPasswordEmailAlert &= ":False"
                End If


                ' The hour and minute values from the two combo boxes are joined with a colon; for
                ' example, values "08" and "30" give "08:30".
                AutoGenerateExpiredPasswordEmailAlert = AG_HourRadComboBox.SelectedValue & ":" & AG_MinuteRadComboBox.SelectedValue

                ' These options are saved only for the PasswordID in the query string, even when
                ' linked records were updated. They are saved whether or not FieldsHaveBeenChanged
                ' returned True.
                cs_lib.UpdatePasswordExpiryResetOptions(Request.QueryString("PasswordID"), AutoGenerateExpiredPassword.Checked, AutoGenerateExpiredPasswordEmailAlert, AutoGenerateAddDays.Text, AutoGenerateUnlockAD.Checked, AutoGenerateResetPasswordEmailAlert)

                ' AccessReason is cleared only after a successful save; a cancelled save leaves it
                ' in the session.
                Session("AccessReason") = Nothing

                'Close the window
                'Write some JS for the screen
                If Request.QueryString("viewpassword") = "true" Or Request.QueryString("nav") = "expcalendarview" Then
                    ' When the page was opened from the password view or the expiry calendar, it
                    ' navigates back to the list. Passing False lets the request finish normally
                    ' instead of aborting the thread inside the Try.
                    Response.Redirect("viewpasswords.aspx?passwordlistid=" & Request.QueryString("PasswordListID"), False)
                Else

                    Dim sScript As String

                    'Close the window
                    sScript = "Close_Window('True');"

                    ' Otherwise the startup script calls the client function Close_Window with
                    ' 'True' when the response loads. The key CloseWindow keeps the script
                    ' registered only once, and the final True wraps it in script tags.
                    ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", sScript.ToString(), True)

                End If


            End If

        Catch ex As Exception
            ' Redirect with False avoids a ThreadAbortException from inside the Catch. The message
            ' and stack trace stay out of the address.
            HttpContext.Current.Response.Redirect("/error/customerror.aspx", False)
        End Try

    End Sub
#End Region

End Class
