' Loads one stored password record into a view page and checks that the caller may see it.
' PopulateFields reads PasswordListID and PasswordID from the query string, fetches the record
' through cs_lib, and writes each column into page controls. It calls QueryAccountTypes to turn
' the record's account type ID into a label and an icon. QueryIfUserHasPermissions runs a separate
' ACL query on PasswordID: it redirects to an error page when no rows come back, and otherwise
' stores the permission in Session("Permission"). PopulateFields reads the GenericFieldN_Visible,
' GenericFieldNFieldType and PasswordVisible controls and the culture session keys, so these must
' hold values before it runs.
Imports System.Web
Imports System.Web.Mail
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Drawing
Imports System.Linq
Imports System.Data
Imports System.Globalization
Imports Telerik
Imports System.Threading.Thread
Imports System.Web.HttpContext
Imports Telerik.Web.UI
Imports Telerik.Web.UI.Widgets
Imports Telerik.Web.UI.Editor
Imports Telerik.Web.UI.Editor.DialogControls

Partial Public Class passwords_shared_viewpassword
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Redirects to the record-not-found page when the query returns nothing. Otherwise each
    ''' returned row overwrites the same controls, so if several rows come back, the last row's
    ''' values are what the page shows.
    ''' </summary>
    Private Sub PopulateFields()
        'get passwordlistid from querystring
        Dim GetQuery As New DataTable
        Dim MyRow As DataRow

        ' QueryPassword receives these by position: index 0 is the list ID and index 1 is the
        ' password ID. A missing query string key leaves that slot as Nothing.
        Dim strParams(1) As String
        strParams(0) = Request.QueryString("PasswordListID")
        strParams(1) = Request.QueryString("PasswordID")
        GetQuery = cs_lib.QueryPassword(strParams)

        If GetQuery.Rows.Count = 0 Then
            ' Response.Redirect with a single argument ends the response, so the Else branch never
            ' runs for an empty result.
            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=PopulateFields")
        Else
            For Each MyRow In GetQuery.Rows
                Title_Field.Text = HttpUtility.HtmlEncode(MyRow("Title").ToString)
                Username.Text = HttpUtility.HtmlEncode(MyRow("UserName").ToString)
                ' DataRow lookup falls back to a case-insensitive column match, so "Username"
                ' reads the same column as "UserName". This copy is kept unencoded, unlike the
                ' visible Username field.
                OriginalUsername.Text = MyRow("Username").ToString
                Description.Text = HttpUtility.HtmlEncode(MyRow("Description").ToString)
                ' Runs a full account-type lookup for each row to set the AccountType label and
                ' NodeImage.
                QueryAccountTypes(MyRow("AccountTypeID").ToString)
                URL.Text = HttpUtility.HtmlEncode(MyRow("URL").ToString)
                ' The raw password goes into the rendered value attribute, into CopyClipboard's
                ' PasswordValue attribute and into OriginalPassword. None of the three is
                ' HTML-encoded.
                Password.Attributes.Add("value", MyRow("Password").ToString)
                RadEditor1.Content = HttpUtility.HtmlEncode(MyRow("Notes").ToString)
                ' CType to Boolean throws InvalidCastException if AllowExport is DBNull.
                AllowExport.Checked = CType(MyRow("AllowExport"), Boolean)
                CopyClipboard.Attributes.Item("PasswordValue") = MyRow("Password").ToString
                OriginalPassword.Text = MyRow("Password")

                'get date format
                Dim ci As New CultureInfo(Session("CultureInfo").ToString())
                ' Both Session("CultureInfo") and Session("UserCultureInfo") must exist, because
                ' ToString on a missing key throws. A non-empty user culture replaces the base
                ' culture for every date on the page.
                If Session("UserCultureInfo").ToString() <> "" Then
                    ci = New CultureInfo(Session("UserCultureInfo").ToString())
                End If


                'Populate the Expiry Date field
                If MyRow("ExpiryDate").ToString <> "" Then
                    ' DBNull turns into "" through ToString, so a null expiry leaves ExpiryDate
                    ' untouched. Dates use the culture's short date pattern "d", so the same value
                    ' reads differently under en-US and en-GB.
                    Dim tmpDate As Date = MyRow("ExpiryDate")
                    ExpiryDate.Text = tmpDate.ToString("d", ci)
                End If


                ' Each of the ten generic fields follows the same rules. The Original copy is
                ' written whenever the field is visible, and is "" for a null value. FieldType
                ' text is compared numerically: 3 sends a masked value to the password control, 6
                ' reformats the value as a date, and any other number shows the encoded text.
                ' Empty or non-numeric FieldType text makes the comparison throw.
                If GenericField1_Visible.Checked = True Then
                    OriginalGenericField1Password.Text = MyRow("GenericField1").ToString
                    If MyRow("GenericField1").ToString <> "" Then
                        ' For type 3, nothing is written to the plain GenericField1 control; only
                        ' the masked and original copies are set.
                        If GenericField1FieldType.Text <> 3 Then
                            GenericField1.Text = HttpUtility.HtmlEncode(MyRow("GenericField1").ToString)
                            If GenericField1FieldType.Text = 6 Then
                                ' Type 6 overwrites the encoded text just set. The stored value
                                ' must convert to Date, otherwise the assignment throws.
                                Dim tmpDate As Date = MyRow("GenericField1")
                                GenericField1.Text = tmpDate.ToString("d", ci)
                            End If
                        Else
                            GenericField1Password.Text = MaskPassword(MyRow("GenericField1").ToString)
                            OriginalGenericField1Password.Text = MyRow("GenericField1").ToString
                        End If
                    End If

                End If

                ' Same rules as GenericField1, driven by GenericField2_Visible and
                ' GenericField2FieldType.
                If GenericField2_Visible.Checked = True Then
                    OriginalGenericField2Password.Text = MyRow("GenericField2").ToString
                    If MyRow("GenericField2").ToString <> "" Then
                        If GenericField2FieldType.Text <> 3 Then
                            GenericField2.Text = HttpUtility.HtmlEncode(MyRow("GenericField2").ToString)
                            If GenericField2FieldType.Text = 6 Then
                                Dim tmpDate As Date = MyRow("GenericField2")
                                GenericField2.Text = tmpDate.ToString("d", ci)
                            End If
                        Else
                            GenericField2Password.Text = MaskPassword(MyRow("GenericField2").ToString)
                            OriginalGenericField2Password.Text = MyRow("GenericField2").ToString
                        End If
                    End If
                End If

                If GenericField3_Visible.Checked = True Then
                    OriginalGenericField3Password.Text = MyRow("GenericField3").ToString
                    If MyRow("GenericField3").ToString <> "" Then
                        If GenericField3FieldType.Text <> 3 Then
                            GenericField3.Text = HttpUtility.HtmlEncode(MyRow("GenericField3").ToString)
                            If GenericField3FieldType.Text = 6 Then
                                Dim tmpDate As Date = MyRow("GenericField3")
                                GenericField3.Text = tmpDate.ToString("d", ci)
                            End If
                        Else
                            GenericField3Password.Text = MaskPassword(MyRow("GenericField3").ToString)
                            OriginalGenericField3Password.Text = MyRow("GenericField3").ToString
                        End If
                    End If
                End If

                If GenericField4_Visible.Checked = True Then
                    OriginalGenericField4Password.Text = MyRow("GenericField4").ToString
                    If MyRow("GenericField4").ToString <> "" Then
                        If GenericField4FieldType.Text <> 3 Then
                            GenericField4.Text = HttpUtility.HtmlEncode(MyRow("GenericField4").ToString)
                            If GenericField4FieldType.Text = 6 Then
                                Dim tmpDate As Date = MyRow("GenericField4")
                                GenericField4.Text = tmpDate.ToString("d", ci)
                            End If
                        Else
                            GenericField4Password.Text = MaskPassword(MyRow("GenericField4").ToString)
                            OriginalGenericField4Password.Text = MyRow("GenericField4").ToString
                        End If
                    End If
                End If

                If GenericField5_Visible.Checked = True Then
                    OriginalGenericField5Password.Text = MyRow("GenericField5").ToString
                    If MyRow("GenericField5").ToString <> "" Then
                        If GenericField5FieldType.Text <> 3 Then
                            GenericField5.Text = HttpUtility.HtmlEncode(MyRow("GenericField5").ToString)
                            If GenericField5FieldType.Text = 6 Then
                                Dim tmpDate As Date = MyRow("GenericField5")
                                GenericField5.Text = tmpDate.ToString("d", ci)
                            End If
                        Else
                            GenericField5Password.Text = MaskPassword(MyRow("GenericField5").ToString)
                            OriginalGenericField5Password.Text = MyRow("GenericField5").ToString
                        End If
                    End If
                End If

                ' Same rules as GenericField1, applied to the sixth field.
                If GenericField6_Visible.Checked = True Then
                    OriginalGenericField6Password.Text = MyRow("GenericField6").ToString
                    If MyRow("GenericField6").ToString <> "" Then
                        If GenericField6FieldType.Text <> 3 Then
                            GenericField6.Text = HttpUtility.HtmlEncode(MyRow("GenericField6").ToString)
                            If GenericField6FieldType.Text = 6 Then
                                Dim tmpDate As Date = MyRow("GenericField6")
                                GenericField6.Text = tmpDate.ToString("d", ci)
                            End If
                        Else
                            GenericField6Password.Text = MaskPassword(MyRow("GenericField6").ToString)
                            OriginalGenericField6Password.Text = MyRow("GenericField6").ToString
                        End If
                    End If
                End If

                If GenericField7_Visible.Checked = True Then
                    OriginalGenericField7Password.Text = MyRow("GenericField7").ToString
                    If MyRow("GenericField7").ToString <> "" Then
                        If GenericField7FieldType.Text <> 3 Then
                            GenericField7.Text = HttpUtility.HtmlEncode(MyRow("GenericField7").ToString)
                            If GenericField7FieldType.Text = 6 Then
                                Dim tmpDate As Date = MyRow("GenericField7")
                                GenericField7.Text = tmpDate.ToString("d", ci)
                            End If
                        Else
                            GenericField7Password.Text = MaskPassword(MyRow("GenericField7").ToString)
                            OriginalGenericField7Password.Text = MyRow("GenericField7").ToString
                        End If
                    End If
                End If

                If GenericField8_Visible.Checked = True Then
                    OriginalGenericField8Password.Text = MyRow("GenericField8").ToString
                    If MyRow("GenericField8").ToString <> "" Then
                        If GenericField8FieldType.Text <> 3 Then
                            GenericField8.Text = HttpUtility.HtmlEncode(MyRow("GenericField8").ToString)
                            If GenericField8FieldType.Text = 6 Then
                                Dim tmpDate As Date = MyRow("GenericField8")
                                GenericField8.Text = tmpDate.ToString("d", ci)
                            End If
                        Else
                            GenericField8Password.Text = MaskPassword(MyRow("GenericField8").ToString)
                            OriginalGenericField8Password.Text = MyRow("GenericField8").ToString
                        End If
                    End If
                End If

                If GenericField9_Visible.Checked = True Then
                    OriginalGenericField9Password.Text = MyRow("GenericField9").ToString
                    If MyRow("GenericField9").ToString <> "" Then
                        If GenericField9FieldType.Text <> 3 Then
                            GenericField9.Text = HttpUtility.HtmlEncode(MyRow("GenericField9").ToString)
                            If GenericField9FieldType.Text = 6 Then
                                Dim tmpDate As Date = MyRow("GenericField9")
                                GenericField9.Text = tmpDate.ToString("d", ci)
                            End If
                        Else
                            GenericField9Password.Text = MaskPassword(MyRow("GenericField9").ToString)
                            OriginalGenericField9Password.Text = MyRow("GenericField9").ToString
                        End If
                    End If
                End If

                ' The last generic field, GenericField10, follows the same rules.
                If GenericField10_Visible.Checked = True Then
                    OriginalGenericField10Password.Text = MyRow("GenericField10").ToString
                    If MyRow("GenericField10").ToString <> "" Then
                        If GenericField10FieldType.Text <> 3 Then
                            GenericField10.Text = HttpUtility.HtmlEncode(MyRow("GenericField10").ToString)
                            If GenericField10FieldType.Text = 6 Then
                                Dim tmpDate As Date = MyRow("GenericField10")
                                GenericField10.Text = tmpDate.ToString("d", ci)
                            End If
                        Else
                            GenericField10Password.Text = MaskPassword(MyRow("GenericField10").ToString)
                            OriginalGenericField10Password.Text = MyRow("GenericField10").ToString
                        End If
                    End If
                End If

                ' A missing session value compares as "" and still registers the script.
                ' Registering again under the same type and "CloseWindow" key is ignored, so
                ' several rows still add the call only once.
                If Session("NavigatedFromAdministration") <> "True" Then
                    Dim strScript As String
                    strScript = "BeginPasswordCheckCompliance();"
                    ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", strScript.ToString, True)
                End If

                'Check Password Strength
                If CType(PasswordVisible.Text, Boolean) = True Then
                    ShowInitialPasswordStrength(MyRow("Password").ToString)
                End If
            Next
        End If
        GetQuery.Dispose()
    End Sub

    ''' <summary>
    ''' Rejects the request through a redirect when the ACL query for this PasswordID returns no
    ''' rows. Otherwise it copies the Permissions column into Session("Permission"), where the last
    ''' row wins if there are several.
    ''' </summary>
    Private Sub QueryIfUserHasPermissions()
        Dim GetQuery As New DataTable
        Dim MyRow As DataRow

        Dim strParams(0) As String
        strParams(0) = Request.QueryString("PasswordID")
        GetQuery = cs_lib.QueryPasswordsACLForUser(strParams)

        If GetQuery.Rows.Count = 0 Then
            ' When ViewPassword is present, its text is converted to Boolean: "True" goes to
            ' insufficientpermissions and "False" to insufficientpermissions2. Any other text
            ' throws. An absent key also goes to insufficientpermissions2.
            If Not Request.QueryString("ViewPassword") Is Nothing Then
                If Request.QueryString("ViewPassword") = True Then
                    Response.Redirect("/error/insufficientpermissions.aspx")
                Else
                    Response.Redirect("/error/insufficientpermissions2.aspx")
                End If
            Else
                Response.Redirect("/error/insufficientpermissions2.aspx")
            End If
        Else
            ' Each row overwrites the session value, so only the final row's Permissions survives.
            For Each MyRow In GetQuery.Rows
                Session("Permission") = MyRow("Permissions")
            Next
        End If

        GetQuery.Dispose()
    End Sub

    ''' <summary>
    ''' Fetches the account type list and scans it in memory for the row whose AccountTypeID matches
    ''' the given string. The match sets the display label, the icon path under
    ''' /images/LookupImages/ and the icon's visibility.
    ''' </summary>
    Private Sub QueryAccountTypes(ByVal strAccountTypeID As String)
        Dim strTemp As String = ""
        Dim strAccountType As String = ""
        Dim GetQuery As New DataTable
        Dim blnFlag As Boolean
        Dim MyRow As DataRow
        blnFlag = False

        Try
            'Get Account Types
            Dim strParams(0) As String
            strParams(0) = ""
            ' The single parameter slot is filled with "" and passed as it is; the match is done
            ' by the loop below.
            GetQuery = cs_lib.QueryAccountTypes(strParams)


            For Each MyRow In GetQuery.Rows
                ' IDs are compared as strings, so "5" matches only the text "5". If nothing
                ' matches, AccountType and NodeImage keep whatever they held before.
                If strAccountTypeID = MyRow("AccountTypeID").ToString Then
                    AccountType.Text = HttpUtility.HtmlEncode(MyRow("AccountType").ToString)
                    NodeImage.ImageUrl = "/images/LookupImages/" & MyRow("ImageFileName").ToString
                    NodeImage.Visible = True
                    strAccountType = MyRow("AccountType")
                End If
            Next
            ' Leaving from inside the Try still runs the Finally block, so the table is disposed
            ' on the normal path as well.
            Exit Sub
        Catch ex As Exception
            ' endResponse is False, so the redirect is queued and control returns to
            ' PopulateFields, which goes on filling the remaining controls. The exception message
            ' and stack trace are URL-encoded into the query string.
            HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
        Finally
            ' Runs after both success and a caught exception. If the query call itself threw,
            ' GetQuery is still the empty table created at declaration.
            GetQuery.Dispose()
        End Try
    End Sub

#Region " Controls "

#End Region

End Class
