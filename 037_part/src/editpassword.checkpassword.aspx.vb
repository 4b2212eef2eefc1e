' Code-behind for a password record page that handles two jobs: logging an audit entry when a
' password or username is copied to the clipboard, and testing whether the record's username and
' password still sign in against a directory. The copy handler reads the hidden field's first
' segment to pick the verb and wording, builds one sentence from session identity and form fields,
' passes it to cs_lib.AddAuditing and registers a script that clears the clipboard. The check
' handler resolves the domain or host from whichever generic field DomainorHostField names and
' asks cs_lib.QueryIfADDomain which scheme to use. AuthenticateAccount then binds through LDAP or
' WinNT and reports the result with an icon and a script message. ValidatePasswordsInSync runs the
' same check on arguments and returns the result, and both paths pass the username through
' EscapeLdapFilterValue before building a search filter.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.DirectoryServices

Partial Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Writes exactly one audit entry per click. The first segment of hiddenPasswordField decides
    ''' the wording: any value other than the eleven password names, including an empty one, is
    ''' logged as a username copy.
    ''' </summary>
    Protected Sub AddAuditLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddAuditLink.Click

        Dim verb As String = ""
        Dim data As String = ""
        Dim choppedField As String()
        Dim customReturn As String
        Dim title As String
        Dim descriptionText As String
        Dim User As String
        Dim PasswordLabel As String
        Dim SelectedResource As String = ""

        '2) Gather all of the values on the form. Just gather them all, even though we'll only be using one or a few.
        title = Title_Field.Text
        descriptionText = Description.Text
        User = Username.Text
        customReturn = ""
        PasswordLabel = ""

        'We need to parse the incoming string so that we can determine which password was copied to the clipboard. The incoming string will always be in the 
        '1st position in the choppedField array (0). Typically, it's just Password, or GenericField1Password, etc. However, if we allow users to copy an entire
        'record to the clipboard, there will be concatenated fields appended to the hidden field. So, we'll just first split the string, then refer to the 1st
        'position. 
        Dim chopField As String = hiddenPasswordField.Value.ToString
        ' The separator is "¿", not a semicolon. For example, "GenericField3Password¿..." gives
        ' choppedField(0) = "GenericField3Password". An empty hidden field still splits into one
        ' empty element, so index 0 always exists.
        Dim semicolon As Char() = New Char(0) {}
        semicolon(0) = "¿"c
        choppedField = chopField.Split(semicolon)

        'So, first position will now be in choppedField(0). 
        SelectedResource = choppedField(0)

        ' Only the plain "Password" and GenericField1Password through GenericField10Password take
        ' the password branch.
        If SelectedResource = "Password" Or SelectedResource = "GenericField1Password" Or SelectedResource = "GenericField2Password" Or SelectedResource = "GenericField3Password" Or SelectedResource = "GenericField4Password" Or SelectedResource = "GenericField5Password" Or SelectedResource = "GenericField6Password" Or SelectedResource = "GenericField7Password" Or SelectedResource = "GenericField8Password" Or SelectedResource = "GenericField9Password" Or SelectedResource = "GenericField10Password" Then

            '3a) Make the verb text.
            '3b) Make the data text.
            verb = "Password Copied to Clipboard"
            ' Only generic fields get a label, taken from that field's label control and wrapped
            ' in parentheses. For plain "Password", PasswordLabel stays empty, so the sentence
            ' reads "copied the password  for ...".
            Select Case SelectedResource
                Case "GenericField1Password"
                    PasswordLabel = "(" & GenericField1Label.Text & ")"
                Case "GenericField2Password"
                    PasswordLabel = "(" & GenericField2Label.Text & ")"
                Case "GenericField3Password"
                    PasswordLabel = "(" & GenericField3Label.Text & ")"
                Case "GenericField4Password"
                    PasswordLabel = "(" & GenericField4Label.Text & ")"
                Case "GenericField5Password"
                    PasswordLabel = "(" & GenericField5Label.Text & ")"
                Case "GenericField6Password"
                    PasswordLabel = "(" & GenericField6Label.Text & ")"
                Case "GenericField7Password"
                    PasswordLabel = "(" & GenericField7Label.Text & ")"
                Case "GenericField8Password"
                    PasswordLabel = "(" & GenericField8Label.Text & ")"
                Case "GenericField9Password"
                    PasswordLabel = "(" & GenericField9Label.Text & ")"
                Case "GenericField10Password"
                    PasswordLabel = "(" & GenericField10Label.Text & ")"
            End Select

            ' Session values supply the copier's name, ID and list name. For example, "First Last
            ' (42) copied the password (Admin) for 'Router' (Network) to the clipboard. "
            data = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") copied the password " & PasswordLabel & " for '" & Title_Field.Text & "' (" & Session("PasswordList") & ") to the clipboard. "


            '3c) Next, we want to test to see if we should or should not log the UN field also
            customReturn = "(Title = " & title
            If User <> "" Then
                customReturn = customReturn & ", Username = " & User
            Else
            End If
            If descriptionText <> "" Then
                customReturn = customReturn & ", Description = " & descriptionText
            Else
            End If
            data = data & customReturn & ")."

            '4) If ONLY the PW from the same record was copied to clipboard:
            If SelectedResource = "Password" Then
                ' Subscribers are notified only when the record's main Password is copied, not for
                ' generic password fields or username copies.
                cs_lib.NotifySubscribers("Password Copied To Clipboard", Request.QueryString("PasswordListID"), Session("PasswordList"), Request.QueryString("PasswordID"), Title_Field.Text, "")
            End If


        Else
            '3a) Make the verb text.
            '3b) Make the data text.
            verb = "UserName Copied to Clipboard"
            ' The same sentence shape as the password branch, without a field label.
            data = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") copied the UserName for '" & Title_Field.Text & "' (" & Session("PasswordList") & ") to the clipboard. "


            '3c) Next, we want to test to see if we should or should not log the UN field also
            customReturn = "(Title = " & title
            If User <> "" Then
                customReturn = customReturn & ", Username = " & User
            Else
            End If
            If descriptionText <> "" Then
                customReturn = customReturn & ", Description = " & descriptionText
            Else
            End If
            data = data & customReturn & ")."
        End If

        'NOW - add user supplied reason, if one is given
        If Session("AccessReason") <> "" Then
            ' The session's access reason is appended, with a trailing period added only when it
            ' lacks one, so "maintenance" becomes " Reason: maintenance."
            data += " Reason: " & Session("AccessReason")
            If Right(Session("AccessReason"), 1) <> "." Then
                data += "."
            End If
        End If

        ' The entry is filed under the verb chosen above and the list and record IDs from the
        ' query string.
        cs_lib.AddAuditing(verb, data, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))


        'Finally,  add scripting that will clear the clipboard in X minutes...
        Dim strScript As String = "top.initiateClipboardClear();"

        ' Runs top.initiateClipboardClear() on the client once the postback response loads, under
        ' the key "ClearClipboard".
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ClearClipboard", strScript.ToString, True)
    End Sub

    ''' <summary>
    ''' Stores the result of cs_lib.QueryBadPasswords in BadPasswordsDataTable and appends each
    ''' BadPassword value plus "¿" to the BadPasswords control. Two rows "a" and "b" add "a¿b¿"; no
    ''' rows leave the text unchanged. Because it uses +=, calling it twice in one request
    ''' duplicates the list.
    ''' </summary>
    Sub QueryBadPasswords()
        Dim strError As String = ""

        'Call a function to load an array up with the password list names that the user has access to.
        BadPasswordsDataTable = cs_lib.QueryBadPasswords(New String() {""})

        'Now iterate thru the array, taking each row and dumping it into both the table and select control.
        Dim myRow As DataRow
        If BadPasswordsDataTable.Rows.Count = 0 Then
        Else
            For Each myRow In BadPasswordsDataTable.Rows
                Me.BadPasswords.Text += myRow("BadPassword") + "¿"
            Next myRow
        End If

    End Sub


    ''' <summary>
    ''' DomainorHostField holds the name of the generic field that contains the domain or host. When
    ''' it is empty, the handler does nothing and the button image is left as it was.
    ''' </summary>
    Protected Sub CheckPasswordButton_Click(ByVal sender As System.Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles CheckPasswordButton.Click
        Dim DomainorHost As String = ""
        If DomainorHostField.Value <> "" Then
            Select Case DomainorHostField.Value
                Case "GenericField1"
                    ' The field type decides which control is read: "1" reads the text box, "4"
                    ' the select's SelectedValue, "5" the radio list's SelectedValue. For example,
                    ' "GenericField3" with type "4" reads GenericField3Select. Any other type
                    ' leaves DomainorHost empty and falls into the blank-field alert below.
                    If GenericField1FieldType.Text = "1" Then
                        DomainorHost = GenericField1.Text
                    ElseIf GenericField1FieldType.Text = "4" Then
                        DomainorHost = GenericField1Select.SelectedValue
                    ElseIf GenericField1FieldType.Text = "5" Then
                        DomainorHost = GenericField1Radio.SelectedValue
                    End If
                Case "GenericField2"
                    If GenericField2FieldType.Text = "1" Then
                        DomainorHost = GenericField2.Text
                    ElseIf GenericField2FieldType.Text = "4" Then
                        DomainorHost = GenericField2Select.SelectedValue
                    ElseIf GenericField2FieldType.Text = "5" Then
                        DomainorHost = GenericField2Radio.SelectedValue
                    End If
                Case "GenericField3"
                    If GenericField3FieldType.Text = "1" Then
                        DomainorHost = GenericField3.Text
                    ElseIf GenericField3FieldType.Text = "4" Then
                        DomainorHost = GenericField3Select.SelectedValue
                    ElseIf GenericField3FieldType.Text = "5" Then
                        DomainorHost = GenericField3Radio.SelectedValue
                    End If
                Case "GenericField4"
                    If GenericField4FieldType.Text = "1" Then
                        DomainorHost = GenericField4.Text
                    ElseIf GenericField4FieldType.Text = "4" Then
                        DomainorHost = GenericField4Select.SelectedValue
                    ElseIf GenericField4FieldType.Text = "5" Then
                        DomainorHost = GenericField4Radio.SelectedValue
                    End If
                Case "GenericField5"
                    If GenericField5FieldType.Text = "1" Then
                        DomainorHost = GenericField5.Text
                    ElseIf GenericField5FieldType.Text = "4" Then
                        DomainorHost = GenericField5Select.SelectedValue
                    ElseIf GenericField5FieldType.Text = "5" Then
                        DomainorHost = GenericField5Radio.SelectedValue
                    End If
                Case "GenericField6"
                    If GenericField6FieldType.Text = "1" Then
                        DomainorHost = GenericField6.Text
                    ElseIf GenericField6FieldType.Text = "4" Then
                        DomainorHost = GenericField6Select.SelectedValue
                    ElseIf GenericField6FieldType.Text = "5" Then
                        DomainorHost = GenericField6Radio.SelectedValue
                    End If
                Case "GenericField7"
                    If GenericField7FieldType.Text = "1" Then
                        DomainorHost = GenericField7.Text
                    ElseIf GenericField7FieldType.Text = "4" Then
                        DomainorHost = GenericField7Select.SelectedValue
                    ElseIf GenericField7FieldType.Text = "5" Then
                        DomainorHost = GenericField7Radio.SelectedValue
                    End If
                Case "GenericField8"
                    If GenericField8FieldType.Text = "1" Then
                        DomainorHost = GenericField8.Text
                    ElseIf GenericField8FieldType.Text = "4" Then
                        DomainorHost = GenericField8Select.SelectedValue
                    ElseIf GenericField8FieldType.Text = "5" Then
                        DomainorHost = GenericField8Radio.SelectedValue
                    End If
                Case "GenericField9"
                    If GenericField9FieldType.Text = "1" Then
                        DomainorHost = GenericField9.Text
                    ElseIf GenericField9FieldType.Text = "4" Then
                        DomainorHost = GenericField9Select.SelectedValue
                    ElseIf GenericField9FieldType.Text = "5" Then
                        DomainorHost = GenericField9Radio.SelectedValue
                    End If
                Case "GenericField10"
                    If GenericField10FieldType.Text = "1" Then
                        DomainorHost = GenericField10.Text
                    ElseIf GenericField10FieldType.Text = "4" Then
                        DomainorHost = GenericField10Select.SelectedValue
                    ElseIf GenericField10FieldType.Text = "5" Then
                        DomainorHost = GenericField10Radio.SelectedValue
                    End If
            End Select

            ' Without a target, nothing can be bound, so the user is alerted and the button goes
            ' back to the neutral image.
            If DomainorHost = "" Then
                RadAjaxManager1.Alert("'Domain or Host' field is blank, so account validation cannot occur.")
                CheckPasswordButton.ImageUrl = "~/images/checkpassword.png"
            Else
                ' cs_lib.QueryIfADDomain decides whether the value is treated as a directory
                ' domain (LDAP) or a single machine (WinNT).
                If cs_lib.QueryIfADDomain(DomainorHost) Then
                    AuthenticateAccount("Domain", DomainorHost)
                Else
                    AuthenticateAccount("Local", DomainorHost)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks the Username and Password controls against the directory and shows the outcome. Any
    ''' exception along the way, such as bad credentials, a locked account, a missing user or an
    ''' unreachable server, counts as a failure, so success means the lookup finished and found the
    ''' account.
    ''' </summary>
    Sub AuthenticateAccount(ByVal DomainOrLocal As String, ByVal DomainorHost As String)
        Dim de As DirectoryEntry = Nothing
        Dim dsch As DirectorySearcher = Nothing
        Dim changedEntry As DirectoryEntry = Nothing
        Dim connectionPrefix As String = ""
        Dim bindPath As String = ""
        Dim strError As String = ""
        Dim isValidated As Boolean = False

        Try
            'First, we need to determine if we're validating the Username/Password pair for a Domain, or for a Host (Local)
            If DomainOrLocal = "Domain" Then
                bindPath = "LDAP://"
            Else
                bindPath = "WinNT://"
            End If
            Dim httpString As String = LCase(DomainorHost & "\" & Username.Text)
            Dim UserName2 As String = Username.Text
            ' DirectoryEntry binds lazily, so the credentials are only tested when the search or
            ' the Children lookup below first reaches the directory. A rejected login surfaces
            ' there as an exception.
            de = New DirectoryEntry(bindPath & DomainorHost, httpString, Password.Text, AuthenticationTypes.Secure)

            If DomainOrLocal = "Domain" Then
                dsch = New DirectorySearcher(de)
                ' The escaped username stops characters such as "*" or ")" from widening the
                ' filter. Only "cn" is loaded because only the presence of a match matters, and
                ' FindOne returns Nothing when there is none.
                dsch.Filter = "(SAMAccountName=" & EscapeLdapFilterValue(Username.Text) & ")"
                dsch.PropertiesToLoad.Add("cn")
                Dim sr As SearchResult = dsch.FindOne()
                If sr Is Nothing Then
                    isValidated = False
                Else
                    isValidated = True
                End If
                sr = Nothing
                dsch.Dispose()
                dsch = Nothing
            Else
                Dim children As DirectoryEntries = de.Children

                ' On the WinNT path, Find throws when the name is not among the host's children,
                ' which lands in the Catch block as a failure.
                changedEntry = children.Find(UserName2)
                If changedEntry.Username <> "" Then
                    'User exists
                    isValidated = True
                Else
                    'User does NOT exist
                    isValidated = False
                End If

                changedEntry.Close()
                changedEntry = Nothing


                children = Nothing
            End If
            de.Close()
            de = Nothing
        Catch ex As Exception
            ' Disposes whichever directory objects were created before the failure; the success
            ' path already closed them and set them to Nothing.
            isValidated = False
            If changedEntry IsNot Nothing Then changedEntry.Dispose()
            If dsch IsNot Nothing Then dsch.Dispose()
            If de IsNot Nothing Then de.Dispose()
        End Try

        ' Both outcomes reuse the "ShowMessage" key and call ShowVerifyStatus. The failure text is
        ' deliberately broad because every failure cause collapses into the same false result.
        If isValidated = True Then
            CheckPasswordButton.ImageUrl = "~/images/checkpassword_ok.png"

            Dim strScript As String = "ShowVerifyStatus('Username and Password matches');"

            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ShowMessage", strScript.ToString, True)
        Else
            CheckPasswordButton.ImageUrl = "~/images/checkpassword_error.png"

            Dim strScript As String = "ShowVerifyStatus('Account locked out, not found, or Username/Password do not match.');"

            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ShowMessage", strScript.ToString, True)
        End If
    End Sub


    ''' <summary>
    ''' The same bind and lookup as AuthenticateAccount, but it takes the domain or host, username
    ''' and password as arguments, touches no controls and returns the result. Exceptions are
    ''' swallowed and reported as False.
    ''' </summary>
    Function ValidatePasswordsInSync(ByVal DomainOrLocal As String, ByVal DomainorHost As String, ByVal Username As String, ByVal Password As String) As Boolean
        Dim de As DirectoryEntry = Nothing
        Dim dsch As DirectorySearcher = Nothing
        Dim changedEntry As DirectoryEntry = Nothing
        Dim bindPath As String = ""
        Dim strError As String = ""
        Dim isValidated As Boolean = False

        Try
            'First, we need to determine if we're validating the Username/Password pair for a Domain, or for a Host (Local)
            If DomainOrLocal = "Domain" Then
                bindPath = "LDAP://"
            Else
                bindPath = "WinNT://"
            End If
            Dim httpString As String = LCase(DomainorHost & "\" & Username)
            Dim UserName2 As String = Username
            de = New DirectoryEntry(bindPath & DomainorHost, httpString, Password, AuthenticationTypes.Secure)

            If DomainOrLocal = "Domain" Then
                dsch = New DirectorySearcher(de)
                dsch.Filter = "(SAMAccountName=" & EscapeLdapFilterValue(Username) & ")"
                dsch.PropertiesToLoad.Add("cn")
                Dim sr As SearchResult = dsch.FindOne()
                If sr Is Nothing Then
                    isValidated = False
                Else
                    isValidated = True
                End If
                sr = Nothing
                dsch.Dispose()
                dsch = Nothing
            Else
                Dim children As DirectoryEntries = de.Children

                changedEntry = children.Find(UserName2)
                If changedEntry.Username <> "" Then
                    'User exists
                    isValidated = True
                Else
                    'User does NOT exist
                    isValidated = False
                End If

                changedEntry.Close()
                changedEntry = Nothing


                children = Nothing
            End If
            de.Close()
            de = Nothing
        Catch ex As Exception
            isValidated = False
            If changedEntry IsNot Nothing Then changedEntry.Dispose()
            If dsch IsNot Nothing Then dsch.Dispose()
            If de IsNot Nothing Then de.Dispose()
        End Try

        Return isValidated
    End Function

    ''' <summary>
    ''' Replaces backslash, "*", "(", ")" and the null character with a backslash and their
    ''' two-digit hex code, so "a*b(c)" becomes "a\2ab\28c\29". A single pass over the input means
    ''' an added backslash is never escaped again, and Nothing returns an empty string.
    ''' </summary>
    Private Shared Function EscapeLdapFilterValue(ByVal value As String) As String
        If value Is Nothing Then
            Return ""
        End If
        Dim sb As New System.Text.StringBuilder()
        For Each ch As Char In value
            Select Case ch
                Case "\"c
                    sb.Append("\5c")
                Case "*"c
                    sb.Append("\2a")
                Case "("c
                    sb.Append("\28")
                Case ")"c
                    sb.Append("\29")
                Case ChrW(0)
                    sb.Append("\00")
                Case Else
                    sb.Append(ch)
            End Select
        Next
        Return sb.ToString()
    End Function

End Class
