' cs_lib: user preferences, ScramblePad PIN, notification groups, screen options.
Partial Public Module cs_lib

    Public Sub UpdateUserPreferences(ByVal HomePasswordListID As String, ByVal NotifyExpiringPasswords As String, ByVal ExpiringPasswordsFrequency As String, ByVal PasswordVisibility As String, ByVal AutoGeneratePasswords As String, ByVal Locale As String, ByVal ShowActionsToolbar As String, ByVal ReceiveDailyAuditReport As String, ByVal DefaultPasswordListTemplate As String, ByVal TabsToSecure As String, ByVal TabsAuthenticationType As String, ByVal TabsPassword As String, ByVal EnableSearchStickiness As String, ByVal SecondaryAuthentication As String, ByVal SeparatePassword As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub UpdateScramblePadPin(ByVal ScramblePadPin As String, ByVal UserID As String)
        Throw New NotImplementedException()
    End Sub

    Public Function ValidateScramblePadPin(ByVal PinNo As String) As Boolean
        Throw New NotImplementedException()
    End Function

    Public Function QueryUserHasNotificationGroups(ByVal NotificationGroup As String, ByVal UserID As String) As Boolean
        Throw New NotImplementedException()
    End Function

    Public Sub UpdatePasswordGeneratorOptions(ByVal IncludeAlphaSpecial As Boolean, ByVal IncludeWordPhrases As Boolean, ByVal MinLength As String, ByVal MaxLength As String, ByVal LowerCaseChars As Boolean, ByVal UpperCaseChars As Boolean, ByVal NumberChars As Boolean, ByVal IncludeHigherAlphaRatio As Boolean, ByVal IncludeAmbiguousChars As Boolean, ByVal IncludeSpecialChars As Boolean, ByVal IncludeBrackets As Boolean, ByVal SpecialChars As String, ByVal BracketChars As String, ByVal NumberOfWords As String, ByVal MaxWordLength As String, ByVal PrefixAppend As String, ByVal SeparateWords As String)
        Throw New NotImplementedException()
    End Sub

    Public Function QueryHomePageColumns(ByVal GridType As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub UpdateHomePageColumns(ByVal GridType As String, ByVal UserName As Boolean, ByVal Description As Boolean, ByVal GenericField1 As Boolean, ByVal GenericField2 As Boolean, ByVal GenericField3 As Boolean, ByVal AccountType As Boolean, ByVal URL As Boolean, ByVal Password As Boolean, ByVal PasswordStrength As Boolean, ByVal ExpiryDate As Boolean)
        Throw New NotImplementedException()
    End Sub

    Public Sub UpdateHomePageScreenOptions(ByVal HomePage_Records As Integer, ByVal PagerStyle As Integer, ByVal Statistics_Visible As Boolean, ByVal TopUsersColor As String, ByVal TopPasswordsColor As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub UpdateScreenOptions(ByVal Passwords_Records As Integer, ByVal Passwords_ShowHeader As Boolean, ByVal Passwords_ShowFooter As Boolean, ByVal Passwords_ShowFilters As Boolean, ByVal RecentActivity_Records As Integer, ByVal RecentActivity_ShowHeader As Boolean, ByVal RecentActivity_ShowFooter As Boolean, ByVal RecentActivity_Visible As Boolean, ByVal Charts_Visible As Boolean, ByVal Charts_Width As Integer, ByVal Charts_Height As Integer, ByVal PagerStyle As Integer)
        Throw New NotImplementedException()
    End Sub
End Module
