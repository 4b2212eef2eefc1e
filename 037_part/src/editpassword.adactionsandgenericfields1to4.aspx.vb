' Carries out account actions on a directory user, and handles the show/hide and generate buttons
' for four extra password fields on the password edit page. ProcessActiveDirectoryActions reads
' service credentials through cs_lib and binds over LDAP for a domain or WinNT for a local host.
' It finds the account named in Username, applies each checked action with its own commit, writes
' a success or failure audit and returns whether it worked. Each visibility handler switches its
' text box between masked and plain, and audits only the reveal, using the page's title, username
' and description plus the session's access reason. Each generate handler puts a value from
' GeneratePassword into its field and into the PasswordValue attribute of CopyClipboard.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.DirectoryServices
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Partial Public Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page

    Public Function ProcessActiveDirectoryActions(ByVal DomainOrLocal As String, ByVal DomainorHost As String) As Boolean

        Dim LDAPPath As String = ""
        ' Stays False until an action path finishes; the Catch block sets it False again, and the
        ' closing message check reads it.
        Dim SuccessfullyProcessedAction As Boolean = False

        ' Collects the name of each checked action, each followed by ", ", for the audit text; the
        ' trailing separator is trimmed before auditing.
        Dim AuditDescription As String = ""
        Dim SuccessfullyProcessedActionAND As Boolean = False

        Dim WinSyncUserID As String = ""
        Dim WinSyncPassword As String = ""

        ' Declared outside the Try so the Finally block can close whichever directory objects were
        ' created before a failure.
        Dim ADDirectoryEntry As DirectoryEntry = Nothing
        Dim ADSearcher As DirectorySearcher = Nothing
        Dim userEntry As DirectoryEntry = Nothing
        Dim child As DirectoryEntry = Nothing

        Try
            Dim dt As New DataTable
            dt = cs_lib.QueryWindowsSyncAccountDetails()

            ' Credentials for the directory bind come from the sync account details; if several
            ' rows come back, the last row's values are used.
            For Each r As DataRow In dt.Rows
                WinSyncUserID = r("WindowsSyncUserID").ToString
                WinSyncPassword = r("WindowsSyncPassword").ToString
            Next
            dt.Dispose()

            'Check to see if domain or local
            If DomainOrLocal = "Domain" Then
                ' Provider prefix for the bind path: LDAP for a domain, WinNT for a standalone
                ' machine.
                LDAPPath = "LDAP://"
            Else
                LDAPPath = "WinNT://"
            End If

            ' Action names are only collected while the sync panel is visible, yet the actions
            ' below act on the checkboxes either way, so with the panel hidden the audit lists no
            ' actions.
            If SyncEnabledDiv2.Visible = True Then
                If UnlockAccountCheckbox.Checked = True Then
                    AuditDescription = AuditDescription & "Unlock Account, "
                End If
                If ChangePasswordFirstLoginCheckbox.Checked = True Then
                    AuditDescription = AuditDescription & "Change Password Next Logon, "
                End If
                If DisableAccountCheckbox.Checked = True Then
                    AuditDescription = AuditDescription & "Disable Account, "
                End If
                If EnableAccountCheckbox.Checked = True Then
                    AuditDescription = AuditDescription & "Enable Account, "
                End If

            End If

            ' Only the local branch uses this copy; the domain branch reads Username.Text again
            ' for its filter.
            Dim UserAccountName As String = Username.Text

            'Perform actual Active Directory or Windows Integration
            'Bind to active directory Domain
            ADDirectoryEntry = New DirectoryEntry(LDAPPath & DomainorHost, WinSyncUserID, WinSyncPassword, System.DirectoryServices.AuthenticationTypes.Secure)

            ' The bind uses the sync account with Secure authentication, and DirectoryEntry
            ' connects only on first use, so bind errors surface at FindOne or Find and go to the
            ' Catch block.
            If DomainOrLocal = "Domain" Then

                ADSearcher = New DirectorySearcher(ADDirectoryEntry)
                ' Escapes the LDAP filter special characters so the name is matched literally.
                ' Backslash is replaced first so the backslashes added by later replacements are
                ' not escaped again, e.g. j(x)* becomes (SAMAccountName=j\28x\29\2a).
                ADSearcher.Filter = "(SAMAccountName=" & Username.Text.Replace("\", "\5c").Replace("*", "\2a").Replace("(", "\28").Replace(")", "\29").Replace(vbNullChar, "\00") & ")"
                ' Only cn is loaded for the search; the writable entry comes from
                ' GetDirectoryEntry below.
                ADSearcher.PropertiesToLoad.Add("cn")
                ' FindOne returns the first match or Nothing; with no match, the GetDirectoryEntry
                ' call below throws and the failure audit is written.
                Dim searchResult As SearchResult = ADSearcher.FindOne


                'Get info from AD object
                userEntry = searchResult.GetDirectoryEntry
                userEntry.AuthenticationType = AuthenticationTypes.Secure

                ' Each action commits on its own, so if a later action throws, the earlier ones
                ' stay applied while the audit reports the whole set as failed.
                If UnlockAccountCheckbox.Checked = True Then
                    ' A lockoutTime of 0 clears the lockout on an Active Directory account.
                    userEntry.Properties("LockOutTime").Value = 0
                    userEntry.CommitChanges()
                End If

                If ChangePasswordFirstLoginCheckbox.Checked = True Then
                    ' A pwdLastSet of 0 makes the user change the password at next logon;
                    ' InvokeSet writes it through the ADSI interface.
                    userEntry.InvokeSet("pwdLastSet", 0)
                    userEntry.CommitChanges()
                End If

                If DisableAccountCheckbox.Checked = True Then
                    ' Bit &H2 of userAccountControl is the disabled flag, and OR sets it without
                    ' touching other bits, e.g. 512 (&H200) becomes 514.
                    userEntry.Properties("userAccountControl").Value = Convert.ToInt32(userEntry.Properties("userAccountControl").Value) Or &H2
                    userEntry.CommitChanges()
                End If

                ' If both Disable and Enable are checked, this block runs last, so the account
                ' ends up enabled.
                If EnableAccountCheckbox.Checked = True Then
                    ' And Not &H2 clears only the disabled bit, e.g. 514 becomes 512; an already
                    ' enabled value is unchanged.
                    userEntry.Properties("userAccountControl").Value = Convert.ToInt32(userEntry.Properties("userAccountControl").Value) And Not &H2
                    userEntry.CommitChanges()
                End If

                SuccessfullyProcessedAction = True

                ' Drops the trailing ", ", e.g. "Unlock Account, Disable Account, " becomes
                ' "Unlock Account, Disable Account"; an empty string is left as is.
                If AuditDescription.Length > 1 Then
                    AuditDescription = Left(AuditDescription, AuditDescription.Length - 2)
                End If
                'Audit the successful sync
                Dim AuditSuccessfulSync As String = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") successfully processed the Active Directory & Windows Action(s) '" & AuditDescription & "' for the password '" & Title_Field.Text & "' (" & Session("PasswordList") & ") with the Active Directory domain '" & DomainorHost & "'."
                ' The audit is tied to the password list and password identified by the query
                ' string.
                cs_lib.AddAuditing("Password Synchronization Successful", AuditSuccessfulSync, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))

                ' References are set to Nothing after closing so the Finally block skips them.
                userEntry.Close()
                userEntry = Nothing
                searchResult = Nothing
                ADSearcher.Dispose()
                ADSearcher = Nothing
            Else
                ' Get the Entries collection and use find 
                ' to find the specified username 
                Dim dirEntries As DirectoryEntries = ADDirectoryEntry.Children
                ' Find looks for a direct child of the machine entry by name and throws when none
                ' exists, which leads to the failure audit.
                child = dirEntries.Find(UserAccountName)
                If UserAccountName <> "" Then
                    ' Specify that the username and password 
                    ' should be passed for looking up the NTLM user 
                    child.AuthenticationType = AuthenticationTypes.Secure


                    If UnlockAccountCheckbox.Checked = True Then
                        ' &H10 is the lockout flag in WinNT UserFlags, and clearing it unlocks the
                        ' account, e.g. &H211 becomes &H201.
                        child.Properties("UserFlags").Value = Convert.ToInt32(child.Properties("UserFlags").Value) And Not &H10

                        child.CommitChanges()
                    End If

                    If ChangePasswordFirstLoginCheckbox.Checked = True Then
                        ' Adding 1 to PasswordExpired makes the local account change its password
                        ' at next logon.
                        child.Properties("PasswordExpired").Add(1)
                        child.CommitChanges()
                    End If

                    If DisableAccountCheckbox.Checked = True Then
                        ' Sets the &H2 disabled flag in UserFlags, e.g. &H201 becomes &H203.
                        child.Properties("UserFlags").Value = Convert.ToInt32(child.Properties("UserFlags").Value) Or &H2
                        child.CommitChanges()
                    End If

                    ' As in the domain branch, Enable runs after Disable, so checking both leaves
                    ' the account enabled.
                    If EnableAccountCheckbox.Checked = True Then
                        child.Properties("UserFlags").Value = Convert.ToInt32(child.Properties("UserFlags").Value) And Not &H2
                        child.CommitChanges()
                    End If

                    SuccessfullyProcessedAction = True


                    ' Same trim as the domain branch.
                    If AuditDescription.Length > 1 Then
                        AuditDescription = Left(AuditDescription, AuditDescription.Length - 2)
                    End If

                    'Audit the successful sync
                    Dim AuditSuccessfulSync As String = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") successfully processed the Active Directory & Windows Action(s) '" & AuditDescription & "' for the password '" & Title_Field.Text & "' (" & Session("PasswordList") & ") with the Local Windows Server '" & DomainorHost & "'."
                    cs_lib.AddAuditing("Password Synchronization Successful", AuditSuccessfulSync, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
                End If
            End If


            ' Reached only when nothing threw; clearing the reference makes the Finally block skip
            ' this entry.
            ADDirectoryEntry.Close()
            ADDirectoryEntry = Nothing
            ' Drops the local copies of the sync credentials on the success path; the Catch block
            ' does the same on failure.
            WinSyncUserID = Nothing
            WinSyncPassword = Nothing

        Catch ex As Exception

            ' A failure can come after any part of the list has been built, so the separator is
            ' trimmed only when present, e.g. "Enable Account, " becomes "Enable Account".
            If AuditDescription.EndsWith(", ") Then
                AuditDescription = Left(AuditDescription, AuditDescription.Length - 2)
            End If

            Dim AuditString As String = ""
            ' The two audit texts differ only in how the target is named: Active Directory domain
            ' or Local Windows Server.
            If DomainOrLocal = "Domain" Then
                AuditString = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") failed to process the Active Directory & Windows Action(s) '" & AuditDescription & "' for the password '" & Title_Field.Text & "' (" & Session("PasswordList") & ") with the Active Directory domain '" & DomainorHost & "'. Error = " & ex.Message.ToString
            Else
                AuditString = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") failed to process the Active Directory & Windows Action(s) '" & AuditDescription & "' for the password '" & Title_Field.Text & "' (" & Session("PasswordList") & ") with the Local Windows Server '" & DomainorHost & "'. Error = " & ex.Message.ToString
            End If
            cs_lib.AddAuditing("Password Synchronization Failed", AuditString, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
            SuccessfullyProcessedAction = False
            WinSyncUserID = Nothing
            WinSyncPassword = Nothing
        Finally
            ' Closes whatever is still referenced after success or failure. On the domain success
            ' path these are already Nothing, while child from the local path is closed only here.
            If userEntry IsNot Nothing Then userEntry.Close()
            If ADSearcher IsNot Nothing Then ADSearcher.Dispose()
            If child IsNot Nothing Then child.Close()
            If ADDirectoryEntry IsNot Nothing Then ADDirectoryEntry.Close()
        End Try

        ' Runs after success or failure, replacing the progress image with the spacer.
        SaveAndSyncImage.ImageUrl = "~/images/spacer.gif"


        'Show error to the User
        If SuccessfullyProcessedAction = False Then
            ' Registered as a startup script so ShowVerifyStatus runs in the browser once the
            ' postback renders; the ShowMessage key allows one such registration per response.
            Dim strScript As String = "ShowVerifyStatus('Error Occurred - Please check Auditing data for more information.');"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ShowMessage", strScript.ToString(), True)
        End If

        Return SuccessfullyProcessedAction
    End Function

    ''' <summary>
    ''' Switches field 1 between masked and plain text. Only the switch to plain text writes a
    ''' "Password Viewed" audit, so hiding the value is never recorded.
    ''' </summary>
    Protected Sub GenericField1VisibilityButton_Click(sender As Object, e As ImageClickEventArgs) Handles GenericField1VisibilityButton.Click
        Dim AuditString As String = ""

        ' Snapshot of the page fields used in the audit detail.
        Dim tmpTitle As String = Title_Field.Text
        Dim tmpDescription As String = Description.Text
        Dim tmpUsername As String = Username.Text

        Dim tmpTitleDescriptionUsernameString As String = ""

        If GenericField1Password.TextMode = TextBoxMode.SingleLine Then
            GenericField1Password.TextMode = TextBoxMode.Password
            GenericField1VisibilityButton.ImageUrl = "~/images/zoomin.png"

            ' A Password-mode TextBox does not render its Text, so the value attribute is set to
            ' keep the secret in the box after the postback.
            GenericField1Password.Attributes.Add("value", GenericField1Password.Text)
        Else
            GenericField1Password.TextMode = TextBoxMode.SingleLine
            GenericField1VisibilityButton.ImageUrl = "~/images/zoomout.png"

            ' Also set in plain mode, where Text renders as well, so the box shows the same value
            ' either way.
            GenericField1Password.Attributes.Add("value", GenericField1Password.Text)

            ' Names the viewer from the session and the field by its label, so the audit shows
            ' which of the generic fields was revealed.
            AuditString = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField1Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "

            'Show the Username & Description if they are populated
            tmpTitleDescriptionUsernameString = "(Title = " & tmpTitle
            ' Title always appears, while Username and Description are added only when non-empty,
            ' e.g. "(Title = Mail, Username = admin)."
            If tmpUsername <> "" Then
                tmpTitleDescriptionUsernameString = tmpTitleDescriptionUsernameString + ", Username = " & tmpUsername
            End If
            If tmpDescription <> "" Then
                tmpTitleDescriptionUsernameString = tmpTitleDescriptionUsernameString + ", Description = " & tmpDescription
            End If
            AuditString = AuditString & tmpTitleDescriptionUsernameString & ")."

            ' The access reason is appended with a full stop added only when missing, e.g.
            ' "Outage" gives " Reason: Outage." and "Outage." is left as is.
            If Not Session("AccessReason") = "" Then
                AuditString = AuditString + " Reason: " & Session("AccessReason")
                If Not (Right(Session("AccessReason"), 1) = ".") Then
                    AuditString = AuditString + "."
                End If
            End If

            ' Audited against the password list and password IDs from the query string.
            cs_lib.AddAuditing("Password Viewed", AuditString, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))

        End If

    End Sub

    ''' <summary>
    ''' Passes this field's generator ID text to GeneratePassword, then puts the result where the
    ''' browser will show it in the current mode and into CopyClipboard's PasswordValue attribute.
    ''' </summary>
    Protected Sub GenericField1GeneratePasswordButton_Click(ByVal sender As Object, ByVal e As ImageClickEventArgs) Handles GenericField1GeneratePasswordButton.Click
        Dim RandomPassword = GeneratePassword(GenericField1PasswordGeneratorID.Text)

        If GenericField1Password.TextMode = TextBoxMode.SingleLine Then
            ' In plain mode Text renders directly into the box.
            GenericField1Password.Text = RandomPassword
            CopyClipboard.Attributes("PasswordValue") = RandomPassword
        Else
            ' In masked mode Text would not render, so the value attribute carries the new
            ' password; the server-side Text is left unchanged here.
            GenericField1Password.Attributes.Add("value", RandomPassword)
            CopyClipboard.Attributes("PasswordValue") = RandomPassword
        End If
    End Sub

    ''' <summary>
    ''' Same toggle and reveal-only audit as field 1, using field 2's controls and
    ''' GenericField2Label in the audit.
    ''' </summary>
    Protected Sub GenericField2VisibilityButton_Click(sender As Object, e As ImageClickEventArgs) Handles GenericField2VisibilityButton.Click
        Dim AuditString As String = ""

        Dim tmpTitle As String = Title_Field.Text
        Dim tmpDescription As String = Description.Text
        Dim tmpUsername As String = Username.Text

        Dim tmpTitleDescriptionUsernameString As String = ""

        If GenericField2Password.TextMode = TextBoxMode.SingleLine Then
            GenericField2Password.TextMode = TextBoxMode.Password
            GenericField2VisibilityButton.ImageUrl = "~/images/zoomin.png"

            ' The value attribute keeps the secret visible in the masked box after the postback.
            GenericField2Password.Attributes.Add("value", GenericField2Password.Text)
        Else
            GenericField2Password.TextMode = TextBoxMode.SingleLine
            GenericField2VisibilityButton.ImageUrl = "~/images/zoomout.png"

            GenericField2Password.Attributes.Add("value", GenericField2Password.Text)

            AuditString = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField2Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "


            'Show the Username & Description if they are populated
            tmpTitleDescriptionUsernameString = "(Title = " & tmpTitle
            If tmpUsername <> "" Then
                tmpTitleDescriptionUsernameString = tmpTitleDescriptionUsernameString + ", Username = " & tmpUsername
            End If
            If tmpDescription <> "" Then
                tmpTitleDescriptionUsernameString = tmpTitleDescriptionUsernameString + ", Description = " & tmpDescription
            End If
            AuditString = AuditString & tmpTitleDescriptionUsernameString & ")."

            ' Reason is appended with a full stop only when it lacks one.
            If Not Session("AccessReason") = "" Then
                AuditString = AuditString + " Reason: " & Session("AccessReason")
                If Not (Right(Session("AccessReason"), 1) = ".") Then
                    AuditString = AuditString + "."
                End If
            End If

            cs_lib.AddAuditing("Password Viewed", AuditString, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
        End If
    End Sub

    ''' <summary>
    ''' Same generate flow as field 1, using field 2's generator ID and text box.
    ''' </summary>
    Protected Sub GenericField2GeneratePasswordButton_Click(ByVal sender As Object, ByVal e As ImageClickEventArgs) Handles GenericField2GeneratePasswordButton.Click
        Dim RandomPassword = GeneratePassword(GenericField2PasswordGeneratorID.Text)

        If GenericField2Password.TextMode = TextBoxMode.SingleLine Then
            GenericField2Password.Text = RandomPassword
            CopyClipboard.Attributes("PasswordValue") = RandomPassword
        Else
            ' Masked mode does not render Text, so the value attribute carries the new password.
            GenericField2Password.Attributes.Add("value", RandomPassword)
            CopyClipboard.Attributes("PasswordValue") = RandomPassword
        End If
    End Sub

    ''' <summary>
    ''' Same toggle and reveal-only audit as field 1, using field 3's controls and
    ''' GenericField3Label.
    ''' </summary>
    Protected Sub GenericField3VisibilityButton_Click(sender As Object, e As ImageClickEventArgs) Handles GenericField3VisibilityButton.Click
        Dim AuditString As String = ""

        Dim tmpTitle As String = Title_Field.Text
        Dim tmpDescription As String = Description.Text
        Dim tmpUsername As String = Username.Text

        Dim tmpTitleDescriptionUsernameString As String = ""

        If GenericField3Password.TextMode = TextBoxMode.SingleLine Then
            GenericField3Password.TextMode = TextBoxMode.Password
            GenericField3VisibilityButton.ImageUrl = "~/images/zoomin.png"

            ' Keeps the secret in the masked box across the postback.
            GenericField3Password.Attributes.Add("value", GenericField3Password.Text)
        Else
            GenericField3Password.TextMode = TextBoxMode.SingleLine
            GenericField3VisibilityButton.ImageUrl = "~/images/zoomout.png"

            GenericField3Password.Attributes.Add("value", GenericField3Password.Text)

            AuditString = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField3Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "

            'Show the Username & Description if they are populated
            tmpTitleDescriptionUsernameString = "(Title = " & tmpTitle
            If tmpUsername <> "" Then
                tmpTitleDescriptionUsernameString = tmpTitleDescriptionUsernameString + ", Username = " & tmpUsername
            End If
            If tmpDescription <> "" Then
                tmpTitleDescriptionUsernameString = tmpTitleDescriptionUsernameString + ", Description = " & tmpDescription
            End If
            AuditString = AuditString & tmpTitleDescriptionUsernameString & ")."

            ' Reason is appended with a full stop only when it lacks one.
            If Not Session("AccessReason") = "" Then
                AuditString = AuditString + " Reason: " & Session("AccessReason")
                If Not (Right(Session("AccessReason"), 1) = ".") Then
                    AuditString = AuditString + "."
                End If
            End If

            cs_lib.AddAuditing("Password Viewed", AuditString, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
        End If
    End Sub

    ''' <summary>
    ''' Same generate flow as field 1, using field 3's generator ID and text box.
    ''' </summary>
    Protected Sub GenericField3GeneratePasswordButton_Click(ByVal sender As Object, ByVal e As ImageClickEventArgs) Handles GenericField3GeneratePasswordButton.Click
        Dim RandomPassword = GeneratePassword(GenericField3PasswordGeneratorID.Text)

        If GenericField3Password.TextMode = TextBoxMode.SingleLine Then
            GenericField3Password.Text = RandomPassword
            CopyClipboard.Attributes("PasswordValue") = RandomPassword
        Else
            ' Masked mode does not render Text, so the value attribute carries the new password.
            GenericField3Password.Attributes.Add("value", RandomPassword)
            CopyClipboard.Attributes("PasswordValue") = RandomPassword
        End If
    End Sub

    ''' <summary>
    ''' Same toggle and reveal-only audit as field 1, using field 4's controls and
    ''' GenericField4Label.
    ''' </summary>
    Protected Sub GenericField4VisibilityButton_Click(sender As Object, e As ImageClickEventArgs) Handles GenericField4VisibilityButton.Click
        Dim AuditString As String = ""

        Dim tmpTitle As String = Title_Field.Text
        Dim tmpDescription As String = Description.Text
        Dim tmpUsername As String = Username.Text

        Dim tmpTitleDescriptionUsernameString As String = ""

        If GenericField4Password.TextMode = TextBoxMode.SingleLine Then
            GenericField4Password.TextMode = TextBoxMode.Password
            GenericField4VisibilityButton.ImageUrl = "~/images/zoomin.png"

            ' Keeps the secret in the masked box across the postback.
            GenericField4Password.Attributes.Add("value", GenericField4Password.Text)
        Else
            GenericField4Password.TextMode = TextBoxMode.SingleLine
            GenericField4VisibilityButton.ImageUrl = "~/images/zoomout.png"

            GenericField4Password.Attributes.Add("value", GenericField4Password.Text)

            AuditString = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField4Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "

            'Show the Username & Description if they are populated
            tmpTitleDescriptionUsernameString = "(Title = " & tmpTitle
            If tmpUsername <> "" Then
                tmpTitleDescriptionUsernameString = tmpTitleDescriptionUsernameString + ", Username = " & tmpUsername
            End If
            If tmpDescription <> "" Then
                tmpTitleDescriptionUsernameString = tmpTitleDescriptionUsernameString + ", Description = " & tmpDescription
            End If
            AuditString = AuditString & tmpTitleDescriptionUsernameString & ")."


            ' Reason is appended with a full stop only when it lacks one.
            If Not Session("AccessReason") = "" Then
                AuditString = AuditString + " Reason: " & Session("AccessReason")
                If Not (Right(Session("AccessReason"), 1) = ".") Then
                    AuditString = AuditString + "."
                End If
            End If

            cs_lib.AddAuditing("Password Viewed", AuditString, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
        End If
    End Sub

    ''' <summary>
    ''' Same generate flow as field 1, using field 4's generator ID and text box.
    ''' </summary>
    Protected Sub GenericField4GeneratePasswordButton_Click(ByVal sender As Object, ByVal e As ImageClickEventArgs) Handles GenericField4GeneratePasswordButton.Click
        Dim RandomPassword = GeneratePassword(GenericField4PasswordGeneratorID.Text)

        If GenericField4Password.TextMode = TextBoxMode.SingleLine Then
            GenericField4Password.Text = RandomPassword
            CopyClipboard.Attributes("PasswordValue") = RandomPassword
        Else
            ' Masked mode does not render Text, so the value attribute carries the new password.
            GenericField4Password.Attributes.Add("value", RandomPassword)
            CopyClipboard.Attributes("PasswordValue") = RandomPassword
        End If
    End Sub

End Class
