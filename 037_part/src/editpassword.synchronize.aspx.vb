' Sets a user's Windows password to the value typed on the edit page, either through an Active
' Directory domain or a local Windows host, and records the outcome in the audit log. When a
' session setting asks for it, the stored old password is first checked against the directory, and
' a mismatch stops the sync before any directory call. Service credentials are read from the
' database and used to bind the root directory entry, then optional account actions chosen by
' checkboxes are applied one at a time. Every exception is caught, audited as a failure, and shown
' to the user through a client script.
Imports System.Web
Imports System.Web.UI
Imports System.DirectoryServices

Partial Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Returns True only when SetPassword and every requested account action are committed without
    ''' an exception; a failed sync check, an empty local username or any exception all give False.
    ''' </summary>
    Function SynchronizeAccount(DomainOrLocal As String, DomainorHost As String) As Boolean

        Dim strLDAP As String = ""
        Dim SynchronizedSuccesfully As Boolean = False
        Dim AuditMessage As String = ""
        Dim SynchronizationResult As Boolean = False
        Dim ChangesToActiveDirectory As String = ""

        Dim WindowsSynchronizeAccountUserid As String = ""
        Dim WindowsSynchronizeAccountPassword As String = ""

        ' Starts True so that, when the session setting is off, no check runs and the sync goes
        ' ahead.
        Dim IsPasswordInSync As Boolean = True
        Dim WarningMessage As String = ""

        Dim dsEntry As DirectoryEntry = Nothing
        Dim src As DirectorySearcher = Nothing
        Dim subentry As DirectoryEntry = Nothing
        Dim UserAccount As DirectoryEntry = Nothing

        Try

            If Session("ValidateADPasswordsInSync") = True Then
                IsPasswordInSync = ValidatePasswordsInSync(DomainOrLocal, DomainorHost, Username.Text, OriginalPassword.Text)

                If IsPasswordInSync = False Then
                    If DomainOrLocal = "Domain" Then
                        WarningMessage = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") failed to synchronize the password '" & Title_Field.Text & "' (" & Session("PasswordList") & ") with the Active Directory domain '" & DomainorHost & "'. Error = Password in Passwordstate does not match the one in Active Directory, preventing an update and synchronization from occurring. A System Setting in Passwordstate requires this."
                    Else
                        WarningMessage = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") failed to synchronize the password '" & Title_Field.Text & "' (" & Session("PasswordList") & ") with the Local Windows Server '" & DomainorHost & "'. Error = Password in Passwordstate does not match the local Windows account, preventing an update and synchronization from occurring. A System Setting in Passwordstate requires this."
                    End If

                    cs_lib.AddAuditing("Password Synchronization Failed", WarningMessage, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
                    ' A mismatch skips the whole directory block below, so no password is set and
                    ' the failure script is shown at the end.
                    SynchronizationResult = False
                End If
            End If

            If IsPasswordInSync Then
                Dim dtWindowsSyncAccountDetails As New DataTable
                dtWindowsSyncAccountDetails = cs_lib.QueryWindowsSyncAccountDetails()

                ' If there are several rows, the last one overwrites earlier ones, so only one
                ' credential pair is used.
                For Each dr As DataRow In dtWindowsSyncAccountDetails.Rows
                    WindowsSynchronizeAccountUserid = dr("WindowsSyncUserID").ToString()
                    WindowsSynchronizeAccountPassword = dr("WindowsSyncPassword").ToString()
                Next

                dtWindowsSyncAccountDetails.Dispose()

                If DomainOrLocal = "Domain" Then
                    strLDAP = "LDAP://"
                Else
                    strLDAP = "WinNT://"
                End If

                ' The action list is built before any directory call, and the actions are gated by
                ' the same visibility check, so the audit text names exactly the actions that will
                ' be attempted. Each entry ends with ", ", which the audit code trims later.
                If SyncEnabledDiv2.Visible Then
                    If UnlockAccountCheckbox.Checked Then
                        ChangesToActiveDirectory = ChangesToActiveDirectory & "Unlock Account, "
                    End If
                    If ChangePasswordFirstLoginCheckbox.Checked Then
                        ChangesToActiveDirectory = ChangesToActiveDirectory & "Change Password Next Logon, "
                    End If
                    If DisableAccountCheckbox.Checked Then
                        ChangesToActiveDirectory = ChangesToActiveDirectory & "Disable Account, "
                    End If
                    If EnableAccountCheckbox.Checked Then
                        ChangesToActiveDirectory = ChangesToActiveDirectory & "Enable Account, "
                    End If
                End If

                ' This local variable hides the page's Username control, so Me.Username is needed
                ' further down wherever the control itself is meant.
                Dim Username As String = Me.Username.Text

                dsEntry = New DirectoryEntry(strLDAP & DomainorHost, WindowsSynchronizeAccountUserid, WindowsSynchronizeAccountPassword, AuthenticationTypes.Secure)

                If DomainOrLocal = "Domain" Then

                    src = New DirectorySearcher(dsEntry)
                    ' Escapes filter metacharacters as backslash-hex so the typed name matches
                    ' literally. The backslash is replaced first so the escapes added afterwards
                    ' are not escaped again; for example a*b becomes (SAMAccountName=a\2ab).
                    src.Filter = "(SAMAccountName=" + Me.Username.Text.Replace("\", "\5c").Replace("*", "\2a").Replace("(", "\28").Replace(")", "\29").Replace(Chr(0), "\00") + ")"
                    src.PropertiesToLoad.Add("cn")
                    ' If no account matches, FindOne gives Nothing and the next line throws, which
                    ' sends control to the Catch block as a failed sync.
                    Dim sr As SearchResult = src.FindOne()
                    subentry = sr.GetDirectoryEntry()
                    subentry.AuthenticationType = AuthenticationTypes.Secure

                    ' ADSI's SetPassword takes its arguments as an object array, so the new
                    ' password is wrapped as the single element.
                    Dim parms(0) As Object
                    parms(0) = Password.Text
                    Dim retobjar As Object()
                    retobjar = parms
                    subentry.Invoke("SetPassword", retobjar)

                    ' Each action commits on its own, so if a later action throws, the earlier
                    ' ones stay applied even though the whole call is audited as failed.
                    If SyncEnabledDiv2.Visible Then
                        If UnlockAccountCheckbox.Checked Then
                            subentry.Properties("LockOutTime").Value = 0 'setting to zero will reset the count
                            subentry.CommitChanges()
                        End If
                        If ChangePasswordFirstLoginCheckbox.Checked Then
                            subentry.InvokeSet("pwdLastSet", 0) ' user must change password at next logon
                            subentry.CommitChanges()
                        End If
                        If DisableAccountCheckbox.Checked Then
                            ' Reads the current flags as an integer and ORs in 2, keeping the
                            ' others; for example 512 becomes 514.
                            subentry.Properties("userAccountControl").Value = Convert.ToInt32(subentry.Properties("userAccountControl").Value) Or 2
                            subentry.CommitChanges()
                        End If
                        ' This runs after the disable step, so when both boxes are checked the
                        ' account ends up enabled. Clearing bit 2 keeps every other flag.
                        If EnableAccountCheckbox.Checked Then
                            subentry.Properties("userAccountControl").Value = Convert.ToInt32(subentry.Properties("userAccountControl").Value) And Not 2
                            subentry.CommitChanges()
                        End If
                    End If

                    SynchronizationResult = True

                    ' An empty list has length 0 and takes the plain message. Otherwise the
                    ' trailing ", " is dropped; for example "Unlock Account, Disable Account, "
                    ' (33 characters) becomes "Unlock Account, Disable Account".
                    If ChangesToActiveDirectory.Length > 1 And SyncEnabledDiv2.Visible = True Then
                        ChangesToActiveDirectory = Left(ChangesToActiveDirectory, ChangesToActiveDirectory.Length - 2)
                        AuditMessage = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") successfully synchronized and processed the Active Directory & Windows Action(s) '" & ChangesToActiveDirectory & "' for the password for '" & Title_Field.Text & "' (" & Session("PasswordList") & ") with the Active Directory domain '" & DomainorHost & "'."
                    Else
                        AuditMessage = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") successfully synchronized the password for '" & Title_Field.Text & "' (" & Session("PasswordList") & ") with the Active Directory domain '" & DomainorHost & "'."
                    End If

                    cs_lib.AddAuditing("Password Synchronization Successful", AuditMessage, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))

                    ' Objects are closed and set to Nothing here so that the Finally block skips
                    ' them rather than closing them a second time.
                    subentry.Close()
                    subentry = Nothing
                    sr = Nothing
                    src.Dispose()
                    src = Nothing

                Else

                    ' For WinNT the account is looked up by name among the host entry's children
                    ' instead of through a search filter.
                    Dim Root As DirectoryEntries = dsEntry.Children
                    UserAccount = Root.Find(Username)

                    If Username <> "" Then

                        ' Unlike the domain branch, the local branch has no null check. A failed
                        ' Find is expected to throw, so control goes to the Catch block.
                        UserAccount.AuthenticationType = AuthenticationTypes.Secure

                        Dim parms(0) As Object
                        parms(0) = Password.Text
                        Dim retobjar As Object()
                        retobjar = parms
                        UserAccount.Invoke("SetPassword", retobjar)

                        If SyncEnabledDiv2.Visible Then
                            If UnlockAccountCheckbox.Checked Then
                                ' Clears only the &H10 bit of UserFlags and keeps every other
                                ' flag.
                                UserAccount.Properties("UserFlags").Value = Convert.ToInt32(UserAccount.Properties("UserFlags").Value) And Not &H10
                                UserAccount.CommitChanges()
                            End If
                            If ChangePasswordFirstLoginCheckbox.Checked Then
                                ' Adding 1 to PasswordExpired is the WinNT way to force a change
                                ' at next logon, the local counterpart of pwdLastSet 0 in the
                                ' domain branch.
                                UserAccount.Properties("PasswordExpired").Add(1)
                                UserAccount.CommitChanges()
                            End If
                            ' As in the domain branch, enable runs after disable, so when both
                            ' boxes are checked the account ends up enabled.
                            If DisableAccountCheckbox.Checked Then
                                UserAccount.Properties("UserFlags").Value = Convert.ToInt32(UserAccount.Properties("UserFlags").Value) Or 2
                                UserAccount.CommitChanges()
                            End If
                            If EnableAccountCheckbox.Checked Then
                                UserAccount.Properties("UserFlags").Value = Convert.ToInt32(UserAccount.Properties("UserFlags").Value) And Not 2
                                UserAccount.CommitChanges()
                            End If
                        End If

                        SynchronizationResult = True

                        If ChangesToActiveDirectory.Length > 1 And SyncEnabledDiv2.Visible = True Then
                            ChangesToActiveDirectory = Left(ChangesToActiveDirectory, ChangesToActiveDirectory.Length - 2)
                            AuditMessage = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") successfully synchronized and processed the Active Directory & Windows Action(s) '" & ChangesToActiveDirectory & "' for the password for '" & Title_Field.Text & "' (" & Session("PasswordList") & ") with the Local Windows Server '" & DomainorHost & "'."
                        Else
                            AuditMessage = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") successfully synchronized the password for '" & Title_Field.Text & "' (" & Session("PasswordList") & ") with the Local Windows Server '" & DomainorHost & "'."
                        End If
                        cs_lib.AddAuditing("Password Synchronization Successful", AuditMessage, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))

                    Else

                        ' An empty username gives False without an audit entry; the user still
                        ' sees the generic error script at the end.
                        SynchronizationResult = False

                    End If

                    ' Closes the account here in every non-exception case, including the
                    ' empty-username one, before the shared root entry is closed below.
                    UserAccount.Close()
                    UserAccount = Nothing
                    Root = Nothing

                End If

                dsEntry.Close()
                dsEntry = Nothing
                ' The service credentials are cleared from the locals once the bind objects are
                ' closed.
                WindowsSynchronizeAccountUserid = Nothing
                WindowsSynchronizeAccountPassword = Nothing

            End If


        Catch ex As Exception
            ' Uses the action list built before the failure, so the message names every requested
            ' action, even ones that were committed before the exception.
            If ChangesToActiveDirectory.Length > 1 And SyncEnabledDiv2.Visible = True Then

                ChangesToActiveDirectory = Left(ChangesToActiveDirectory, ChangesToActiveDirectory.Length - 2)

                If DomainOrLocal = "Domain" Then
                    AuditMessage = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") failed to synchronize the password and process the Active Directory & Windows Action(s) '" & ChangesToActiveDirectory & "' for the password '" & Title_Field.Text & "' (" & Session("PasswordList") & ") with the Active Directory domain '" & DomainorHost & "'. Error = " & ex.Message.ToString() & " The Password has also not been updated in Passwordstate."
                Else
                    AuditMessage = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") failed to synchronize the password and process the Active Directory & Windows Action(s) '" & ChangesToActiveDirectory & "' for the password '" & Title_Field.Text & "' (" & Session("PasswordList") & ") with the Local Windows Server '" & DomainorHost & "'. Error = " & ex.Message.ToString() & " The Password has also not been updated in Passwordstate."
                End If
            Else

                If DomainOrLocal = "Domain" Then
                    AuditMessage = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") failed to synchronize the password '" & Title_Field.Text & "' (" & Session("PasswordList") & ") with the Active Directory domain '" & DomainorHost & "'. Error = " & ex.Message.ToString() & " The Password has also not been updated in Passwordstate."
                Else
                    AuditMessage = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") failed to synchronize the password '" & Title_Field.Text & "' (" & Session("PasswordList") & ") with the Local Windows Server '" & DomainorHost & "'. Error = " & ex.Message.ToString() & " The Password has also not been updated in Passwordstate."
                End If
            End If

            ' Any exception from the search, bind, SetPassword or CommitChanges is logged here
            ' with its message, against the list and password IDs from the query string.
            cs_lib.AddAuditing("Password Synchronization Failed", AuditMessage, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))

            SynchronizationResult = False

            ' The credentials are cleared here as well, because on this path the clearing inside
            ' the Try block may not have been reached.
            WindowsSynchronizeAccountUserid = Nothing
            WindowsSynchronizeAccountPassword = Nothing

        Finally
            ' Runs on both paths, but on success every object has already been set to Nothing, so
            ' these checks only act on whatever was left open when an exception hit.
            If subentry IsNot Nothing Then subentry.Close()
            If src IsNot Nothing Then src.Dispose()
            If UserAccount IsNot Nothing Then UserAccount.Close()
            If dsEntry IsNot Nothing Then dsEntry.Close()
        End Try

        ' Resets the page image after every call, whether it succeeded or failed.
        SaveAndSyncImage.ImageUrl = "~/images/spacer.gif"

        If SynchronizationResult = False Then
            Dim myScript As String = "ShowVerifyStatus('Error Occurred - Please check Auditing data for more information.');"
            ' Uses the fixed key "ShowMessage", so only one such script is registered per response
            ' even if this method runs more than once in a request.
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ShowMessage", myScript.ToString, True)
        End If

        Return SynchronizationResult

    End Function

End Class
