' cs_lib: user preferences, ScramblePad PIN, notification groups, screen options.

Partial Public Module cs_lib

    ' Saves the signed-in user's preferences and sets the session variables of the same names (an empty
    ' number, e.g. no template or tree node selected, is 0).
    Public Sub UpdateUserPreferences(ByVal HomePasswordListID As String, ByVal NotifyExpiringPasswords As String, ByVal ExpiringPasswordsFrequency As String, ByVal PasswordVisibility As String, ByVal AutoGeneratePasswords As String, ByVal Locale As String, ByVal ShowActionsToolbar As String, ByVal ReceiveDailyAuditReport As String, ByVal DefaultPasswordListTemplate As String, ByVal TabsToSecure As String, ByVal TabsAuthenticationType As String, ByVal TabsPassword As String, ByVal EnableSearchStickiness As String, ByVal SecondaryAuthentication As String, ByVal SeparatePassword As String)
        ' Both the WHERE key and the session copies below come from this session, so a signed-in
        ' session is required: with no UserID, the ToString call on Nothing throws before anything
        ' is written.
        Dim session As HttpSessionState = HttpContext.Current.Session

        ' The placeholders are positional, so the 15 values must keep the SET column order, with
        ' the UserID last for the WHERE clause. Val turns numeric text into a Double ("7" gives 7,
        ' "" gives 0, "12x" gives 12). CBool accepts "True" or "False" but throws on "", so the
        ' flag arguments must always be filled in.
        ExecuteCoreSql("UPDATE [UserAccounts] SET HP_PasswordListID = ?, NotifyExpiringPasswords = ?, ExpiringPasswordsFrequency = ?, PasswordVisibility = ?, AutoGeneratePasswords = ?, CultureInfo = ?, ShowActionsToolbar = ?, ReceiveDailyAuditReport = ?, DefaultPasswordListTemplate = ?, TabsToSecure = ?, TabsAuthenticationType = ?, TabsPassword = ?, EnableSearchStickiness = ?, SecondaryAuthentication = ?, SeparatePassword = ? WHERE UserID = ?",
            Val(HomePasswordListID), CBool(NotifyExpiringPasswords), ExpiringPasswordsFrequency, CBool(PasswordVisibility), CBool(AutoGeneratePasswords), Locale, Val(ShowActionsToolbar), CBool(ReceiveDailyAuditReport), Val(DefaultPasswordListTemplate), TabsToSecure, Val(TabsAuthenticationType), TabsPassword, CBool(EnableSearchStickiness), Val(SecondaryAuthentication), SeparatePassword, session("UserID").ToString)

        ' numbers as text, as the sign-in's QueryUserSettings leaves them
        session("HP_PasswordListID") = HomePasswordListID
        ' Flags go into the session as Boolean and numbers stay as text, the same shapes
        ' QueryUserSettings produces, so pages that compare them keep working after a save without
        ' signing in again.
        session("NotifyExpiringPasswords") = CBool(NotifyExpiringPasswords)
        session("ExpiringPasswordsFrequency") = ExpiringPasswordsFrequency
        session("PasswordVisibility") = CBool(PasswordVisibility)
        session("AutoGeneratePasswords") = CBool(AutoGeneratePasswords)
        ' The column is CultureInfo, but the session key is UserCultureInfo, the same mapping
        ' QueryUserSettings uses.
        session("UserCultureInfo") = Locale
        session("ShowActionsToolbar") = ShowActionsToolbar
        session("ReceiveDailyAuditReport") = CBool(ReceiveDailyAuditReport)
        session("DefaultPasswordListTemplate") = DefaultPasswordListTemplate
        session("TabsToSecure") = TabsToSecure
        session("TabsAuthenticationType") = TabsAuthenticationType
        session("TabsPassword") = TabsPassword
        session("EnableSearchStickiness") = CBool(EnableSearchStickiness)
        session("SecondaryAuthentication") = SecondaryAuthentication
        session("SeparatePassword") = SeparatePassword
    End Sub

    ''' <summary>
    ''' Writes to whichever UserID is passed, not necessarily the signed-in user. Storing "" makes
    ''' ValidateScramblePadPin reject every PIN for that account.
    ''' </summary>
    Public Sub UpdateScramblePadPin(ByVal ScramblePadPin As String, ByVal UserID As String)
        ExecuteCoreSql("UPDATE [UserAccounts] SET ScramblePadPin = ? WHERE UserID = ?", ScramblePadPin, UserID)
    End Sub

    ' True when the PIN is the signed-in user's stored ScramblePad PIN (an empty stored PIN matches nothing).
    Public Function ValidateScramblePadPin(ByVal PinNo As String) As Boolean
        Dim dt As DataTable = QueryCoreSql("SELECT ScramblePadPin FROM [UserAccounts] WHERE UserID = ?", HttpContext.Current.Session("UserID").ToString)
        ' AndAlso stops the check when no row comes back, so an unknown UserID gives False instead
        ' of an index error.
        Return dt.Rows.Count > 0 AndAlso dt.Rows(0)("ScramblePadPin").ToString <> "" AndAlso dt.Rows(0)("ScramblePadPin").ToString = PinNo
    End Function

    ' True when the user is in an e-mail notification group that receives the e-mails of this category ("" = any group).
    Public Function QueryUserHasNotificationGroups(ByVal NotificationGroup As String, ByVal UserID As String) As Boolean
        Dim dt As DataTable
        ' With an empty category, any membership counts, with no regard to which templates the
        ' groups carry.
        If NotificationGroup = "" Then
            dt = QueryCoreSql("SELECT EmailNotificationGroupID FROM [EmailNotificationGroupsMembership] WHERE UserID = ?", UserID)
        Else
            ' Joins membership to the group's templates and then to the templates' categories. A
            ' group linked to several matching templates returns several rows, which does not
            ' matter because only whether a row exists is used.
            dt = QueryCoreSql("SELECT m.EmailNotificationGroupID FROM [EmailNotificationGroupsMembership] m INNER JOIN [EmailNotificationGroupsTemplates] t ON m.EmailNotificationGroupID = t.EmailNotificationGroupID INNER JOIN [EmailTemplates] e ON t.EmailTemplateID = e.EmailTemplateID WHERE m.UserID = ? AND e.Category = ?", UserID, NotificationGroup)
        End If
        ' Returns False both when the user has no group and when no group of theirs covers the
        ' category.
        Return dt.Rows.Count > 0
    End Function

    ' The e-mail templates of the events sent to subscribers (see QuerySubscribers), Chosen when the user
    ' receives them; for the notifications pages of Preferences and of Administration's user accounts.
    Public Function QueryUserEmailNotifications(ByVal UserID As String) As DataTable
        ' The LEFT JOIN keeps one row per enabled template of the three listed categories, whether
        ' or not the user chose it. Chosen is true only where this user has a matching
        ' UserEmailNotifications row.
        Return QueryCoreSql("SELECT e.EmailTemplateID, e.Category, (n.UserID IS NOT NULL) AS Chosen FROM [EmailTemplates] e LEFT JOIN [UserEmailNotifications] n ON n.EmailTemplateID = e.EmailTemplateID AND n.UserID = ? " &
            "WHERE e.Enabled = 1 AND e.Category IN ('Password Viewed', 'Password Copied To Clipboard', 'Password Navigation Tree Updated') ORDER BY e.Category", UserID)
    End Function

    ''' <summary>
    ''' Replaces the user's whole selection instead of merging it with the existing one.
    ''' </summary>
    Public Sub UpdateUserEmailNotifications(ByVal UserID As String, ByVal EmailTemplateIDs As List(Of String))
        ' After this delete, an empty list leaves the user with no notifications. A non-numeric ID
        ' makes CInt throw partway through the loop, after the delete has already run.
        ExecuteCoreSql("DELETE FROM [UserEmailNotifications] WHERE UserID = ?", UserID)
        For Each EmailTemplateID As String In EmailTemplateIDs
            ' Each ID is inserted exactly as given, so a repeated ID in the list is sent as a
            ' second insert.
            ExecuteCoreSql("INSERT INTO [UserEmailNotifications] (UserID, EmailTemplateID) VALUES (?, ?)", UserID, CInt(EmailTemplateID))
        Next
    End Sub

    ' The signed-in user's personal password generator options (PG_* columns).
    Public Sub UpdatePasswordGeneratorOptions(ByVal IncludeAlphaSpecial As Boolean, ByVal IncludeWordPhrases As Boolean, ByVal MinLength As String, ByVal MaxLength As String, ByVal LowerCaseChars As Boolean, ByVal UpperCaseChars As Boolean, ByVal NumberChars As Boolean, ByVal IncludeHigherAlphaRatio As Boolean, ByVal IncludeAmbiguousChars As Boolean, ByVal IncludeSpecialChars As Boolean, ByVal IncludeBrackets As Boolean, ByVal SpecialChars As String, ByVal BracketChars As String, ByVal NumberOfWords As String, ByVal MaxWordLength As String, ByVal PrefixAppend As String, ByVal SeparateWords As String)
        ' Parameter names do not always match the columns: NumberChars goes to PG_NumericChars and
        ' MaxWordLength to PG_MaximumWordLength. The numeric texts go through Val, so "" is stored
        ' as 0.
        ExecuteCoreSql("UPDATE [UserAccounts] SET PG_IncludeAlphaSpecial = ?, PG_IncludeWordPhrases = ?, PG_MinLength = ?, PG_MaxLength = ?, PG_LowerCaseChars = ?, PG_UpperCaseChars = ?, PG_NumericChars = ?, PG_HigherAlphaRatio = ?, PG_AmbiguousChars = ?, PG_SpecialChars = ?, PG_BracketChars = ?, PG_SpecialCharsText = ?, PG_BracketCharsText = ?, PG_NumberOfWords = ?, PG_MaximumWordLength = ?, PG_PrefixAppendWords = ?, PG_SeparateWordsWith = ? WHERE UserID = ?",
            IncludeAlphaSpecial, IncludeWordPhrases, Val(MinLength), Val(MaxLength), LowerCaseChars, UpperCaseChars, NumberChars, IncludeHigherAlphaRatio, IncludeAmbiguousChars, IncludeSpecialChars, IncludeBrackets, SpecialChars, BracketChars, Val(NumberOfWords), Val(MaxWordLength), PrefixAppend, SeparateWords, HttpContext.Current.Session("UserID").ToString)
    End Sub

    ' The signed-in user's visible columns of a home page grid (GridType S = search results, F = favourites).
    Public Function QueryHomePageColumns(ByVal GridType As String) As DataTable
        ' Returns the *_Visible flags written by UpdateHomePageColumns. If the grid has never been
        ' saved, the table comes back with no rows, and the caller must supply defaults.
        Return QueryCoreSql("SELECT * FROM [HomePageColumns] WHERE UserID = ? AND GridType = ?", HttpContext.Current.Session("UserID").ToString, GridType)
    End Function

    Public Sub UpdateHomePageColumns(ByVal GridType As String, ByVal UserName As Boolean, ByVal Description As Boolean, ByVal GenericField1 As Boolean, ByVal GenericField2 As Boolean, ByVal GenericField3 As Boolean, ByVal AccountType As Boolean, ByVal URL As Boolean, ByVal Password As Boolean, ByVal PasswordStrength As Boolean, ByVal ExpiryDate As Boolean)
        ' Read once, so that the delete and the insert target the same user.
        Dim strUserID As String = HttpContext.Current.Session("UserID").ToString
        ' Deleting before inserting keeps at most one row for each user and GridType, which is the
        ' single row QueryHomePageColumns expects.
        ExecuteCoreSql("DELETE FROM [HomePageColumns] WHERE UserID = ? AND GridType = ?", strUserID, GridType)
        ' The ten flags follow the column list in order, so a new column needs both a placeholder
        ' and an argument in the same position.
        ExecuteCoreSql("INSERT INTO [HomePageColumns] (UserID, GridType, UserName_Visible, Description_Visible, GenericField1_Visible, GenericField2_Visible, GenericField3_Visible, AccountType_Visible, URL_Visible, Password_Visible, PasswordStrength_Visible, ExpiryDate_Visible) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
            strUserID, GridType, UserName, Description, GenericField1, GenericField2, GenericField3, AccountType, URL, Password, PasswordStrength, ExpiryDate)
    End Sub

    ''' <summary>
    ''' Only the database is updated, not the session. The new values show up once QueryUserSettings
    ''' reloads the account.
    ''' </summary>
    Public Sub UpdateHomePageScreenOptions(ByVal HomePage_Records As Integer, ByVal PagerStyle As Integer, ByVal Statistics_Visible As Boolean, ByVal TopUsersColor As String, ByVal TopPasswordsColor As String)
        ' PagerStyle is the same column that UpdateScreenOptions writes, so whichever of the two
        ' is saved last sets it for both screens.
        ExecuteCoreSql("UPDATE [UserAccounts] SET HomePage_Records = ?, PagerStyle = ?, Statistics_Visible = ?, TopUsersColor = ?, TopPasswordsColor = ? WHERE UserID = ?",
            HomePage_Records, PagerStyle, Statistics_Visible, TopUsersColor, TopPasswordsColor, HttpContext.Current.Session("UserID").ToString)
    End Sub

    ''' <summary>
    ''' Like UpdateHomePageScreenOptions, this leaves the session copies of these columns unchanged
    ''' until QueryUserSettings runs again.
    ''' </summary>
    Public Sub UpdateScreenOptions(ByVal Passwords_Records As Integer, ByVal Passwords_ShowHeader As Boolean, ByVal Passwords_ShowFooter As Boolean, ByVal Passwords_ShowFilters As Boolean, ByVal RecentActivity_Records As Integer, ByVal RecentActivity_ShowHeader As Boolean, ByVal RecentActivity_ShowFooter As Boolean, ByVal RecentActivity_Visible As Boolean, ByVal Charts_Visible As Boolean, ByVal Charts_Width As Integer, ByVal Charts_Height As Integer, ByVal PagerStyle As Integer)
        ' Thirteen positional values: the twelve settings in SET order, followed by the signed-in
        ' UserID for the WHERE clause.
        ExecuteCoreSql("UPDATE [UserAccounts] SET Passwords_Records = ?, Passwords_ShowHeader = ?, Passwords_ShowFooter = ?, Passwords_ShowFilters = ?, RecentActivity_Records = ?, RecentActivity_ShowHeader = ?, RecentActivity_ShowFooter = ?, RecentActivity_Visible = ?, Charts_Visible = ?, Charts_Width = ?, Charts_Height = ?, PagerStyle = ? WHERE UserID = ?",
            Passwords_Records, Passwords_ShowHeader, Passwords_ShowFooter, Passwords_ShowFilters, RecentActivity_Records, RecentActivity_ShowHeader, RecentActivity_ShowFooter, RecentActivity_Visible, Charts_Visible, Charts_Width, Charts_Height, PagerStyle, HttpContext.Current.Session("UserID").ToString)
    End Sub
End Module
