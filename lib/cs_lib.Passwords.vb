' cs_lib: passwords, history, strength and bad passwords, generator options, handshake requests,
' one-time and time-based access, exports and reports, favourites.
Partial Public Module cs_lib

    Public Function QueryPassword(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryPasswords(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryPasswords_Admin(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub UpdatePassword(ByVal PasswordID As Integer, ByVal Title As String, ByVal UserName As String, ByVal Description As String, ByVal GenericField1 As Object, ByVal GenericField2 As Object, ByVal GenericField3 As Object, ByVal GenericField4 As Object, ByVal GenericField5 As Object, ByVal GenericField6 As Object, ByVal GenericField7 As Object, ByVal GenericField8 As Object, ByVal GenericField9 As Object, ByVal GenericField10 As Object, ByVal AccountTypeID As Integer, ByVal Notes As String, ByVal URL As String, ByVal Password As String, ByVal ExpiryDate As Object, ByVal AllowExport As Boolean, ByVal PasswordList As String, ByVal PasswordListID As Integer, ByVal LinkedPasswordUpdate As Boolean)
        Throw New NotImplementedException()
    End Sub

    Public Sub ExpirePasswordNow(ByVal PasswordID As Integer, ByVal PasswordListID As Integer)
        Throw New NotImplementedException()
    End Sub

    Public Sub ToggleFavoriteStatus(ByVal PasswordID As Integer, ByVal FavoritePassword As Boolean)
        Throw New NotImplementedException()
    End Sub

    Public Function QueryAllFavoritePasswords(ByVal PasswordListsToSearch() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub UpdateHideFavoritePasswords(ByVal HideFavoritePasswords As Boolean)
        Throw New NotImplementedException()
    End Sub

    Public Function SearchAllPasswords(ByVal SearchText As String, ByVal PasswordListsToSearch() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryTopActivity(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryTopPasswords30Days(ByVal PasswordListsToSearch() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryTopUserActivity30Days(ByVal PasswordListsToSearch() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryAccountTypes(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryPasswordHistoryForExport(ByVal PasswordListID As Integer) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function CompareSharedPasswordHistory(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function OldPasswordMatch(ByVal PreventPasswordReuse As Integer, ByVal PasswordID As Integer, ByVal Password As String) As Integer
        Throw New NotImplementedException()
    End Function

    Public Function getPasswordStrength(ByVal Password As String, ByVal CalculationWeightings As String, ByVal PreferredPasswordLength As Integer, ByVal MinimumLowerCaseCharacters As Integer, ByVal MinimumNumericCharacters As Integer, ByVal MinimumSymbolCharacters As Integer, ByVal MinimumUpperCaseCharacters As Integer, ByVal RequiresUpperAndLowerCase As Boolean) As Integer
        Throw New NotImplementedException()
    End Function

    Public Function QueryPasswordStrengthPolicy(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function PasswordStrengthReport(ByVal PasswordListID As Integer) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryBadPasswords(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function CheckForBadPasswords(ByVal Password As String, ByVal BadPasswordsDataTable As DataTable) As String
        Throw New NotImplementedException()
    End Function

    Public Function QueryPasswordGeneratorOptions(ByVal PasswordGeneratorID As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryPasswordGenerators(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryHandshakeRequest(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub AddHandshakeApprovalRequest(ByVal MemberType As String, ByVal PasswordListID As String, ByVal PasswordList As String, ByVal PasswordID As String, ByVal Title As String, ByVal Permissions As String, ByVal Approver1ID As String, ByVal Approver1Name As String, ByVal Approver2ID As String, ByVal Approver2Name As String, ByVal ExpiresInMinutes As String, ByVal ExpiresInSeconds As String, ByVal UserID As String, ByVal UserName As String, ByVal SecurityGroupID As String, ByVal SecurityGroupName As String, ByVal AccessExpiresAt As String, ByVal AccessExpiresOnPasswordChange As Boolean, ByVal AccessNotes As String, ByVal OneTimeAccess As Boolean, ByVal ResetPasswordOneTimeAccess As Boolean)
        Throw New NotImplementedException()
    End Sub

    Public Sub ApproveHandshakeRequest(ByVal HandshakeRequestID As String, ByVal PasswordListID As String, ByVal PasswordID As String, ByVal PasswordList As String, ByVal Title As String, ByVal UserID As String, ByVal UserName As String, ByVal SecurityGroupID As String, ByVal SecurityGroupName As String, ByVal Permission As String, ByVal AccessExpiresAt As String, ByVal AccessExpiresOnPasswordChange As String, ByVal AccessNotes As String, ByVal OneTimeAccess As String, ByVal ResetPasswordOneTimeAccess As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub DeclineHandshakeRequest(ByVal HandshakeRequestID As String, ByVal PasswordListID As String, ByVal PasswordList As String, ByVal Title As String, ByVal UserID As String, ByVal UserName As String, ByVal SecurityGroupID As String, ByVal SecurityGroupName As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub CheckIfOneTimeAccess(ByVal PasswordID As String, ByVal Title As String, ByVal PasswordListID As String, ByVal PasswordList As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub ModifyTimeBasedAccessPassword(ByVal PasswordACLID As String, ByVal MemberType As String, ByVal UserOrSecurityGroupID As String, ByVal PasswordListID As String, ByVal Title As String, ByVal PasswordList As String, ByVal SecurityGroupName As String, ByVal AccessExpiresAt As String, ByVal AccessExpiresOnPasswordChange As Boolean, ByVal PasswordID As String)
        Throw New NotImplementedException()
    End Sub

    Public Function QueryAccessExpiresOnPasswordChange(ByVal PasswordID As Integer) As Boolean
        Throw New NotImplementedException()
    End Function

    Public Sub UpdatePasswordExpiryResetOptions(ByVal PasswordID As Integer, ByVal AutoGenerateExpiredPassword As Boolean, ByVal AutoGenerateExpiredPasswordEmailAlert As String, ByVal AutoGenerateAddDays As String, ByVal AutoGenerateUnlockAD As Boolean, ByVal AutoGenerateResetPasswordEmailAlert As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub CreateCSVfile(ByVal CopyDataTable As Boolean, ByVal SourceDataTable As DataTable, ByVal DateFormat As String, ByVal GenericField1Label As String, ByVal GenericField2Label As String, ByVal GenericField3Label As String, ByVal Output As System.IO.TextWriter, ByVal TextWriterOpen As Boolean, ByVal ColumnsToRemove() As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub CreateCSVfileForPasswordExport(ByVal SourceDataTable As DataTable, ByVal GenericField1Label As String, ByVal GenericField2Label As String, ByVal GenericField3Label As String, ByVal Output As System.IO.TextWriter, ByVal TextWriterOpen As Boolean, ByVal FieldsToIgnore() As String)
        Throw New NotImplementedException()
    End Sub

    Public Function ExportPermissionsReport(ByVal PasswordListID As String, ByVal ForPasswordList As Boolean) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function ExportEnumeratedPasswordsPermissionsReport(ByVal PasswordListID As String) As DataTable
        Throw New NotImplementedException()
    End Function
End Module
