' cs_lib: password lists, folders, permissions, list templates, documents, CSV import, recycle bin,
' access requests, linked passwords.
Partial Public Module cs_lib

    Public Function AddPasswordList(ByVal PasswordList As String, ByVal Description As String, ByVal ImageFileName As String, ByVal Guide As String, ByVal AllowExport As Boolean, ByVal TimeBasedAccessRequired As Boolean, ByVal HandshakeApprovalRequired As Boolean, ByVal PrivatePasswordList As Boolean, ByVal PasswordStrengthPolicyID As String, ByVal PasswordGeneratorID As String, ByVal CodePage As String, ByVal PreventPasswordReuse As Integer, ByVal AuthenticationType As String, ByVal AuthenticationPerSession As Boolean, ByVal Password As String, ByVal PreventExpiryDateModification As Boolean, ByVal ResetExpiryDate As String, ByVal PreventDragDrop As Boolean, ByVal PreventBadPasswordUse As Boolean, ByVal ProvideAccessReason As Boolean) As Integer
        Throw New NotImplementedException()
    End Function

    Public Sub UpdatePasswordList(ByVal PasswordListID As Integer, ByVal PasswordList As String, ByVal Description As String, ByVal ImageFileName As String, ByVal Guide As String, ByVal AllowExport As Boolean, ByVal TimeBasedAccessRequired As Boolean, ByVal HandshakeApprovalRequired As Boolean, ByVal PrivatePasswordList As Boolean, ByVal PasswordStrengthPolicyID As String, ByVal PasswordGeneratorID As String, ByVal CodePage As String, ByVal PreventPasswordReuse As Integer, ByVal AuthenticationType As String, ByVal AuthenticationPerSession As Boolean, ByVal Password As String, ByVal PreventExpiryDateModification As Boolean, ByVal SetExpiryDate As String, ByVal ResetExpiryDate As String, ByVal PreventDragDrop As Boolean, ByVal PreventBadPasswordUse As Boolean, ByVal ProvideAccessReason As Boolean, ByVal ShowActiveDirectoryActions As Boolean, ByVal AutoGenerateExpiredPassword As Boolean, ByVal AutoGenerateHourMin As String, ByVal AutoGenerateAddDays As String, ByVal AutoGenerateUnlockAD As Boolean, ByVal AutoGenerateAlert As String, ByVal APIKey As String, ByVal API_String As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub DeletePasswordList(ByVal PasswordListID As Integer, ByVal PasswordList As String)
        Throw New NotImplementedException()
    End Sub

    Public Function ReturnPasswordListName(ByVal PasswordListID As Integer) As String
        Throw New NotImplementedException()
    End Function

    Public Function QueryPasswordLists(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryPasswordLists_Admin(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryPasswordLists_BulkPermissions(ByVal ParamArray PasswordLists() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryPasswordListAccess(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryPasswordListAccess_Admin(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryPasswordListAccess_All() As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryPasswordListAccessForUser(ByVal UserID As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryPasswordListAccessForSecurityGroup(ByVal SecurityGroupID As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function AuthenticatePasswordListPassword(ByVal PasswordListID As Integer, ByVal Password As String) As Boolean
        Throw New NotImplementedException()
    End Function

    Public Function QueryPasswordListsACL(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryPasswordListsACL_AccessNote(ByVal PasswordListACLID As Integer) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub UpdatePasswordListsACL_AccessNote(ByVal PasswordListACLID As Integer, ByVal AccessNotes As String)
        Throw New NotImplementedException()
    End Sub

    Public Function QueryPasswordsACL(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryPasswordsACLForUser(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryPasswordsACL_AccessNote(ByVal PasswordsACLID As Integer) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub UpdatePasswordsACL_AccessNote(ByVal PasswordsACLID As Integer, ByVal AccessNotes As String)
        Throw New NotImplementedException()
    End Sub

    Public Function GrantListAccess(ByVal MemberType As String, ByVal UserOrSecurityGroupID As String, ByVal PasswordListID As String, ByVal PasswordList As String, ByVal SecurityGroupName As String, ByVal Permissions As String, ByVal AccessExpiresAt As String, ByVal AccessNotes As String) As Boolean
        Throw New NotImplementedException()
    End Function

    Public Function GrantPasswordAccess(ByVal MemberType As String, ByVal UserOrSecurityGroupID As String, ByVal PasswordListID As String, ByVal PasswordID As String, ByVal Title As String, ByVal PasswordList As String, ByVal SecurityGroupName As String, ByVal Permissions As String, ByVal AccessExpiresAt As String, ByVal AccessExpiresOnPasswordChange As Boolean, ByVal AccessNotes As String, ByVal OneTimeAccess As Boolean, ByVal ResetPasswordOneTimeAccess As Boolean) As Boolean
        Throw New NotImplementedException()
    End Function

    Public Sub RemoveListAccess(ByVal PasswordListACLID As String, ByVal MemberType As String, ByVal UserOrSecurityGroupID As String, ByVal PasswordListID As String, ByVal PasswordList As String, ByVal SecurityGroupName As String, ByVal Permissions As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub RemovePasswordAccess(ByVal PasswordsACLID As String, ByVal PasswordID As String, ByVal Title As String, ByVal PasswordListID As String, ByVal PasswordList As String, ByVal UserID As String, ByVal SecurityGroupID As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub CopyPermissions(ByVal SourcePasswordListID As String, ByVal PasswordListID As Integer, ByVal PasswordList As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub CopyTemplatePermissions(ByVal PasswordListTemplateID As String, ByVal PasswordListID As Integer, ByVal PasswordList As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub AddAdminAccessForSecurityAdmins(ByVal PasswordListID As Integer, ByVal PasswordList As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub GenerateDeltaPermissionsReport(ByVal PasswordListID As String, ByVal PasswordID As String, ByVal PasswordList As String, ByVal Title As String, ByVal PreviousPermissions As DataTable, ByVal TimeBasedAccess As Boolean)
        Throw New NotImplementedException()
    End Sub

    Public Sub RecommendPasswordReset(ByVal PasswordListID As String, ByVal PasswordID As String, ByVal PasswordList As String, ByVal Title As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub SynchronizeFolderAccess(ByVal PasswordListID As Integer)
        Throw New NotImplementedException()
    End Sub

    Public Sub UpdateFolder(ByVal PasswordListID As Integer, ByVal Folder As String, ByVal Description As String, ByVal PreventDragDrop As Boolean, ByVal ManualFolderPermissions As Boolean)
        Throw New NotImplementedException()
    End Sub

    Public Sub DeleteFolder(ByVal PasswordListID As Integer)
        Throw New NotImplementedException()
    End Sub

    Public Function QueryPasswordFolders_Admin(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryNestedNodes(ByVal PasswordListID As Integer) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryPasswordListTemplates(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryAllPasswordListTemplates(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryLinkedTemplate(ByVal PasswordListID As Integer) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryPasswordListTemplateCustomisations(ByVal PasswordListTemplateID As Integer) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryPasswordListCustomisations(ByVal PasswordListID As Integer) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub UpdatePasswordListCustomisations(ByVal PasswordListID As Integer, ByVal Description_Visible As Boolean, ByVal Description_Required As Boolean, ByVal GenericField1_Visible As Boolean, ByVal GenericField1_Required As Boolean, ByVal GenericField2_Visible As Boolean, ByVal GenericField2_Required As Boolean, ByVal GenericField3_Visible As Boolean, ByVal GenericField3_Required As Boolean, ByVal AccountType_Visible As Boolean, ByVal AccountType_Required As Boolean, ByVal URL_Visible As Boolean, ByVal URL_Required As Boolean, ByVal Password_Visible As Boolean, ByVal Password_Required As Boolean, ByVal PasswordStrength_Visible As Boolean, ByVal PasswordStrength_Required As Boolean, ByVal ExpiryDate_Visible As Boolean, ByVal Notes_Visible As Boolean, ByVal ExpiryDate_Required As Boolean, ByVal Guide_Visible As Boolean, ByVal Notes_Required As Boolean, ByVal GenericField1_Label As String, ByVal GenericField2_Label As String, ByVal GenericField3_Label As String)
        Throw New NotImplementedException()
    End Sub

    Public Function QueryPasswordListColumns(ByVal PasswordListID As Integer) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub UpdatePasswordListColumns(ByVal PasswordListID As String, ByVal ShowUserNameColumn As Boolean, ByVal ShowDescriptionColumn As Boolean, ByVal ShowGenericField1Column As Boolean, ByVal ShowGenericField2Column As Boolean, ByVal ShowGenericField3Column As Boolean, ByVal ShowAccountTypeColumn As Boolean, ByVal ShowURLColumn As Boolean, ByVal ShowPasswordColumn As Boolean, ByVal ShowPasswordStrengthColumn As Boolean, ByVal ShowExpiryDateColumn As Boolean)
        Throw New NotImplementedException()
    End Sub

    Public Function QueryPasswordListColumnSettings(ByVal PasswordListID As Integer) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub UpdatePasswordListColumnsSettings(ByVal PasswordListID As Integer, ByVal UserName_Settings As String, ByVal Description_Settings As String, ByVal AccountType_Settings As String, ByVal URL_Settings As String, ByVal Password_Settings As String, ByVal PasswordStrength_Settings As String, ByVal ExpiryDate_Settings As String, ByVal Notes_Settings As String, ByVal GenericField1_Settings As String, ByVal GenericField2_Settings As String, ByVal GenericField3_Settings As String, ByVal GenericField4_Settings As String, ByVal GenericField5_Settings As String, ByVal GenericField6_Settings As String, ByVal GenericField7_Settings As String, ByVal GenericField8_Settings As String, ByVal GenericField9_Settings As String, ByVal GenericField10_Settings As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub ResetGenericFieldValues(ByVal PasswordListID As Integer, ByVal GenericField As String)
        Throw New NotImplementedException()
    End Sub

    Public Function QueryPasswordListDocuments(ByVal PasswordListID As Integer) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryPasswordListDocument(ByVal DocumentID As Integer) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub DeletePasswordListDocument(ByVal DocumentID As Integer, ByVal PasswordListID As Integer, ByVal PasswordList As String, ByVal DocumentName As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub SavePasswordListDocumentProperties(ByVal DocumentID As Integer, ByVal PasswordListID As Integer, ByVal PasswordList As String, ByVal Description As String, ByVal DocumentName As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub SavePasswordDocumentProperties(ByVal PasswordID As Integer, ByVal PasswordListID As Integer, ByVal Title As String, ByVal PasswordList As String, ByVal Description As String, ByVal DocumentName As String, ByVal OriginalDocumentName As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub AddPasswordViaCSV(ByVal PasswordListID As Integer, ByVal PasswordList As String, ByVal CSVFileName As String, ByVal NotifyUsers As String, ByVal Validate As Boolean)
        Throw New NotImplementedException()
    End Sub

    Public Sub CreateCSVfileTemplate(ByVal FieldsList() As String, ByVal Output As System.IO.TextWriter)
        Throw New NotImplementedException()
    End Sub

    Public Function QueryPasswordsInRecycleBin(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub MovePasswordRecycleBin(ByVal PasswordID As Integer, ByVal Title As String, ByVal PasswordList As String, ByVal PasswordListID As Integer, ByVal UserName As String, ByVal Description As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub RestorePassword(ByVal PasswordID As Integer, ByVal Title As String, ByVal PasswordList As String, ByVal PasswordListID As Integer, ByVal UserName As String, ByVal Description As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub DeletePassword(ByVal PasswordID As Integer, ByVal Title As String, ByVal PasswordList As String, ByVal PasswordListID As Integer, ByVal LinkID As String, ByVal UserName As String, ByVal Description As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub DeleteAuditRecordsForPassword(ByVal PasswordID As Integer)
        Throw New NotImplementedException()
    End Sub

    Public Sub RequestPasswordListAccess(ByVal PasswordListID As String, ByVal PasswordList As String, ByVal Description As String, ByVal PasswordID As String, ByVal PasswordTitle As String, ByVal Reason As String, ByVal Permissions As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub DeleteAccessRequest(ByVal AccessRequestID As String, ByVal Declined As Boolean, ByVal DeclineReason As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub CheckPendingAccessRequest()
        Throw New NotImplementedException()
    End Sub

    Public Function QueryLinkedPasswords(ByVal LinkID As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub UnlinkPassword(ByVal PasswordID As Integer, ByVal LinkID As String)
        Throw New NotImplementedException()
    End Sub
End Module
