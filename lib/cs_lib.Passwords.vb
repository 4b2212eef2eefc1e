' cs_lib: passwords, history, strength and bad passwords, generator options, handshake requests,
' one-time and time-based access, exports and reports, favourites.
Imports System.Web

Partial Public Module cs_lib

    ' The user's highest permission (A, M, V, G) on a list or a password, from his own and his
    ' security groups' rows that have not expired; "me.U" is the user (see PW_Grid).
    Private Function PW_Perm(ByVal ACLTable As String, ByVal KeyColumn As String, ByVal KeyExpression As String) As String
        ' Builds the text of a scalar subquery rather than running it, so the caller's SQL must
        ' have a row source aliased me with a column U in scope. LOCATE gives each letter's
        ' position in 'AMVG' (A 1, M 2, V 3, G 4), and the ascending sort with LIMIT 1 keeps the
        ' lowest position. For example, a user row with 'V' and a group row with 'M' yield 'M'.
        ' With no unexpired row the subquery is NULL, and callers test it with IS NOT NULL.
        Return "(SELECT a.Permissions FROM [" & ACLTable & "] a WHERE a." & KeyColumn & " = " & KeyExpression &
            " AND (a.AccessExpiresAt IS NULL OR a.AccessExpiresAt > NOW()) AND (a.UserID = me.U OR a.SecurityGroupID IN" &
            " (SELECT m.SecurityGroupID FROM [SecurityGroupsMembership] m WHERE m.UserID = me.U)) ORDER BY LOCATE(a.Permissions, 'AMVG') LIMIT 1)"
    End Function

    ' The rows of the password grids; its one "?" is the user. Extended adds the home page's columns.
    Private Function PW_Grid(ByVal Admin As Boolean, ByVal Extended As Boolean) As String
        ' The inner select is wrapped as derived table g so that the computed Permissions alias
        ' can be filtered in the outer WHERE. COALESCE takes the list-level permission first, then
        ' the password-level one, then 'V' for Admin. A list grant therefore wins over a password
        ' grant even when it is lower. In the Admin variant, every non-deleted password gets at
        ' least 'V' and so passes the outer filter.
        Dim SQL As String = "SELECT * FROM (SELECT p.PasswordID, p.Title, p.UserName, p.Description, p.GenericField1, p.GenericField2, p.GenericField3, " &
            "IFNULL(t.AccountType, '') AS AccountType, IFNULL(t.ImageFileName, '') AS ImageFileName, p.Notes, p.URL, p.Password, p.ExpiryDate, " &
            "p.PasswordListID, me.U AS UserID, COALESCE(" & PW_Perm("PasswordListsACL", "PasswordListID", "p.PasswordListID") & ", " &
            PW_Perm("PasswordsACL", "PasswordID", "p.PasswordID") & If(Admin, ", 'V'", "") & ") AS Permissions, " &
            "(SELECT COUNT(*) FROM [FavoritePasswords] f WHERE f.PasswordID = p.PasswordID AND f.UserID = me.U) AS FavoritePassword, " &
            "(SELECT COUNT(*) FROM [PasswordHistory] h WHERE h.PasswordID = p.PasswordID) AS History, " &
            "(SELECT COUNT(*) FROM [PasswordsACL] i WHERE i.PasswordID = p.PasswordID) AS IndividualPermissions, " &
            "(SELECT COUNT(*) FROM [PasswordDocuments] d WHERE d.PasswordID = p.PasswordID) AS DocumentCount, " &
            "p.AllowExport, p.LinkID, l.PrivatePasswordList"
        ' The strength-policy columns come through a LEFT JOIN, so they are NULL for a list with
        ' no policy.
        If Extended Then
            SQL &= ", l.PasswordList, l.TreePath, l.ImageFileName AS PL_ImageFileName, l.ProvideAccessReason, s.MinimumLowerCaseCharacters, " &
                "s.MinimumUpperCaseCharacters, s.MinimumNumericCharacters, s.MinimumSymbolCharacters, s.PreferredPasswordLength, " &
                "s.RequiresUpperAndLowerCase, s.CalculationWeightings"
        End If
        ' The CROSS JOIN binds the single parameter once, so every PW_Perm and favourite subquery
        ' reads it as me.U. The text ends inside an outer WHERE, so callers append further
        ' conditions starting with " AND".
        Return SQL & " FROM [Passwords] p INNER JOIN [PasswordLists] l ON l.PasswordListID = p.PasswordListID " &
            "LEFT JOIN [AccountTypes] t ON t.AccountTypeID = p.AccountTypeID " &
            "LEFT JOIN [PasswordStrengthPolicies] s ON s.PasswordStrengthPolicyID = l.PasswordStrengthPolicyID " &
            "CROSS JOIN (SELECT ? AS U) me WHERE p.Deleted = 0) g WHERE g.Permissions IS NOT NULL"
    End Function

    ' The home page's grids: the lists given (none = every list the user can reach).
    Private Function PW_Search(ByVal SearchText As String, ByVal PasswordListsToSearch() As String, ByVal FavoritesOnly As Boolean) As DataTable
        Dim SQL As String = PW_Grid(False, True)
        ' The user ID has to be the first value because it fills the ? inside PW_Grid, which comes
        ' before every placeholder appended below.
        Dim Values As New List(Of Object) From {SignedInUserID()}
        ' Empty entries are dropped. If nothing remains, no list filter is added and only the
        ' permission filter limits the rows.
        Dim Lists = PasswordListsToSearch.Where(Function(x) x <> "").ToList()
        If Lists.Count > 0 Then
            ' One placeholder is added per list. For example, {"3", "", "7"} gives "IN (?, ?)"
            ' bound to "3" and "7".
            SQL &= " AND g.PasswordListID IN (" & String.Join(", ", Lists.Select(Function(x) "?")) & ")"
            Values.AddRange(Lists)
        End If
        If FavoritesOnly Then SQL &= " AND g.FavoritePassword > 0"
        ' "¿" is the marker for no text search; QueryAllFavoritePasswords passes it.
        If SearchText <> "¿" Then
            SQL &= " AND (g.Title LIKE ? OR g.UserName LIKE ? OR g.Description LIKE ? OR g.GenericField1 LIKE ? OR g.GenericField2 LIKE ? OR g.GenericField3 LIKE ? OR g.Notes LIKE ? OR g.URL LIKE ?)"
            ' The same pattern is bound eight times, once per LIKE, in the order of the columns
            ' above. For example, "mail" becomes "%mail%" for each of them.
            For i As Integer = 1 To 8
                Values.Add("%" & SearchText & "%")
            Next
        End If
        Return QueryCoreSql(SQL & " ORDER BY g.Title", Values.ToArray())
    End Function

    ' Keeps a copy of the password row as it now stands (the newest history row is the current version).
    Private Sub PW_AddHistory(ByVal PasswordID As Integer)
        ' The same list serves as both the INSERT column list and the SELECT list, so the copied
        ' values line up by position. It also carries GenericField4 to GenericField10, which the
        ' grids do not show.
        Const Fields As String = "PasswordID, PasswordListID, Title, UserName, Description, GenericField1, GenericField2, GenericField3, GenericField4, GenericField5, " &
            "GenericField6, GenericField7, GenericField8, GenericField9, GenericField10, AccountTypeID, URL, Password, Notes, ExpiryDate"
        ' The INSERT ... SELECT copies the row as it is stored at this moment, so it must run
        ' after the caller's insert or update. The signed-in user is recorded as the one who made
        ' the change.
        ExecuteCoreSql("INSERT INTO [PasswordHistory] (UserID, " & Fields & ") SELECT ?, " & Fields & " FROM [Passwords] WHERE PasswordID = ?", SignedInUserID(), PasswordID)
    End Sub

    ' Generic field values are stored as text (dates as yyyy-MM-dd).
    Private Function PW_Field(ByVal Value As Object) As Object
        ' Missing values are stored as an empty string, not NULL. Dates become year-month-day
        ' text, and anything else is converted with CStr.
        If Value Is Nothing OrElse IsDBNull(Value) Then Return ""
        If TypeOf Value Is Date Then Return CDate(Value).ToString("yyyy-MM-dd")
        Return CStr(Value)
    End Function

    Public Sub AddPassword(ByVal Title As String, ByVal UserName As String, ByVal Description As String, ByVal GenericField1 As Object, ByVal GenericField2 As Object, ByVal GenericField3 As Object, ByVal GenericField4 As Object, ByVal GenericField5 As Object, ByVal GenericField6 As Object, ByVal GenericField7 As Object, ByVal GenericField8 As Object, ByVal GenericField9 As Object, ByVal GenericField10 As Object, ByVal AccountTypeID As Integer, ByVal Notes As String, ByVal URL As String, ByVal Password As String, ByVal ExpiryDate As Object, ByVal AllowExport As Boolean, ByVal PasswordList As String, ByVal PasswordListID As Integer, ByVal AuditEvent As Boolean, ByVal AutoGenerateExpiredPassword As Boolean, ByVal AutoGenerateExpiredTime As String, ByVal AutoGenerateAddDays As String, ByVal AutoGenerateUnlockAD As Boolean, ByVal AutoGenerateEmailAlerts As String)
        ' InsertCoreSql returns the new row's ID, which the history copy below needs. The 25
        ' values follow the column list in order. AutoGenerateAddDays goes through Val, so ""
        ' gives 0 and "12abc" gives 12.
        Dim PasswordID As Integer = InsertCoreSql("INSERT INTO [Passwords] (PasswordListID, Title, UserName, Description, GenericField1, GenericField2, GenericField3, GenericField4, " &
            "GenericField5, GenericField6, GenericField7, GenericField8, GenericField9, GenericField10, AccountTypeID, Notes, URL, Password, ExpiryDate, AllowExport, " &
            "AutoGenerateExpiredPassword, AutoGenerateExpiredTime, AutoGenerateAddDays, AutoGenerateUnlockAD, AutoGenerateEmailAlerts) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
            PasswordListID, Title, UserName, Description, PW_Field(GenericField1), PW_Field(GenericField2), PW_Field(GenericField3), PW_Field(GenericField4),
            PW_Field(GenericField5), PW_Field(GenericField6), PW_Field(GenericField7), PW_Field(GenericField8), PW_Field(GenericField9), PW_Field(GenericField10),
            AccountTypeID, Notes, URL, Password, DateOrNull(ExpiryDate), AllowExport, AutoGenerateExpiredPassword, AutoGenerateExpiredTime, CInt(Val(AutoGenerateAddDays)),
            AutoGenerateUnlockAD, AutoGenerateEmailAlerts)
        ' Writing history straight after the insert makes the first history row the initial
        ' version. OldPasswordMatch and CompareSharedPasswordHistory rely on the newest history
        ' row matching the current row.
        PW_AddHistory(PasswordID)
        ' Only the audit entry depends on AuditEvent; the history row is always written.
        If AuditEvent Then AddAuditing("Password Added", SignedInUser() & " added the password '" & Title & "' to the Password List '" & PasswordList & "'.", PasswordListID, PasswordID)
    End Sub

    Public Function QueryPassword(ByVal ParamArray Params() As String) As DataTable
        ' Rows only for a user with access to the list or the password (or an administrator working from Administration).
        Dim Admin As Boolean = HttpContext.Current.Session("NavigatedFromAdministration") = True AndAlso HttpContext.Current.Session("UserIsAdministrator") = True
        ' The admin flag needs both session values to be True. A 1 in the fourth placeholder skips
        ' both permission subqueries. Params(0) is the list and Params(1) the password, so a
        ' non-numeric entry gives 0 through Val and matches no row. The result carries p.* and has
        ' no Permissions column.
        Return QueryCoreSql("SELECT p.*, l.PasswordList FROM [Passwords] p INNER JOIN [PasswordLists] l ON l.PasswordListID = p.PasswordListID " &
            "CROSS JOIN (SELECT ? AS U) me WHERE p.PasswordListID = ? AND p.PasswordID = ? AND (? = 1 OR " & PW_Perm("PasswordListsACL", "PasswordListID", "p.PasswordListID") &
            " IS NOT NULL OR " & PW_Perm("PasswordsACL", "PasswordID", "p.PasswordID") & " IS NOT NULL)", SignedInUserID(), Val(Params(0)), Val(Params(1)), If(Admin, 1, 0))
    End Function

    Public Function QueryPasswords(ByVal ParamArray Params() As String) As DataTable
        ' Params(0) is the list ID. A password appears only if the user holds an unexpired grant
        ' on its list or on the password itself.
        Return QueryCoreSql(PW_Grid(False, False) & " AND g.PasswordListID = ? ORDER BY g.Title", SignedInUserID(), Val(Params(0)))
    End Function

    Public Function QueryPasswords_Admin(ByVal ParamArray Params() As String) As DataTable
        ' With Admin on, every non-deleted password of the list appears, and Permissions falls
        ' back to 'V' when no grant gives the user more.
        Return QueryCoreSql(PW_Grid(True, False) & " AND g.PasswordListID = ? ORDER BY g.Title", SignedInUserID(), Val(Params(0)))
    End Function

    Public Sub UpdatePassword(ByVal PasswordID As Integer, ByVal Title As String, ByVal UserName As String, ByVal Description As String, ByVal GenericField1 As Object, ByVal GenericField2 As Object, ByVal GenericField3 As Object, ByVal GenericField4 As Object, ByVal GenericField5 As Object, ByVal GenericField6 As Object, ByVal GenericField7 As Object, ByVal GenericField8 As Object, ByVal GenericField9 As Object, ByVal GenericField10 As Object, ByVal AccountTypeID As Integer, ByVal Notes As String, ByVal URL As String, ByVal Password As String, ByVal ExpiryDate As Object, ByVal AllowExport As Boolean, ByVal PasswordList As String, ByVal PasswordListID As Integer, ByVal LinkedPasswordUpdate As Boolean)
        ' The list and the auto-generate options are left unchanged. PasswordListID and
        ' PasswordList are used only for the audit text, and the expiry-reset options are changed
        ' through UpdatePasswordExpiryResetOptions.
        ExecuteCoreSql("UPDATE [Passwords] SET Title = ?, UserName = ?, Description = ?, GenericField1 = ?, GenericField2 = ?, GenericField3 = ?, GenericField4 = ?, GenericField5 = ?, " &
            "GenericField6 = ?, GenericField7 = ?, GenericField8 = ?, GenericField9 = ?, GenericField10 = ?, AccountTypeID = ?, Notes = ?, URL = ?, Password = ?, ExpiryDate = ?, " &
            "AllowExport = ? WHERE PasswordID = ?", Title, UserName, Description, PW_Field(GenericField1), PW_Field(GenericField2), PW_Field(GenericField3), PW_Field(GenericField4),
            PW_Field(GenericField5), PW_Field(GenericField6), PW_Field(GenericField7), PW_Field(GenericField8), PW_Field(GenericField9), PW_Field(GenericField10),
            AccountTypeID, Notes, URL, Password, DateOrNull(ExpiryDate), AllowExport, PasswordID)
        ' History is written after the update, so the newest history row equals the row as just
        ' saved.
        PW_AddHistory(PasswordID)
        AddAuditing("Password Updated", SignedInUser() & " updated the password '" & Title & "' in the Password List '" & PasswordList & "'.", PasswordListID, PasswordID)
    End Sub

    Public Sub ExpirePasswordNow(ByVal PasswordID As Integer, ByVal PasswordListID As Integer)
        ' This sets the expiry to today without writing a history row. QueryExpiringPasswords uses
        ' a "before the next day" bound, so a password expired this way counts as expired today.
        ExecuteCoreSql("UPDATE [Passwords] SET ExpiryDate = CURDATE() WHERE PasswordID = ?", PasswordID)
        AddAuditing("Password Updated", SignedInUser() & " set the password with ID " & PasswordID & " to expire now.", PasswordListID, PasswordID)
    End Sub

    Public Sub ToggleFavoriteStatus(ByVal PasswordID As Integer, ByVal FavoritePassword As Boolean)
        ' FavoritePassword is the current state, so True removes the mark and False adds it.
        ' Calling again with the new state undoes the change.
        If FavoritePassword Then
            ExecuteCoreSql("DELETE FROM [FavoritePasswords] WHERE PasswordID = ? AND UserID = ?", PasswordID, SignedInUserID())
        Else
            ' Nothing here checks for an existing row. The grid tests COUNT(*) > 0, and the DELETE
            ' above removes every matching row.
            ExecuteCoreSql("INSERT INTO [FavoritePasswords] (UserID, PasswordID) VALUES (?, ?)", SignedInUserID(), PasswordID)
        End If
    End Sub

    Public Function QueryAllFavoritePasswords(ByVal PasswordListsToSearch() As String) As DataTable
        ' The marker skips the text filter, and FavoritesOnly keeps only passwords the user has
        ' marked.
        Return PW_Search("¿", PasswordListsToSearch, True)
    End Function

    Public Sub UpdateHideFavoritePasswords(ByVal HideFavoritePasswords As Boolean)
        ' Only the stored preference changes here; the queries in this module do not read it.
        ExecuteCoreSql("UPDATE [UserAccounts] SET HideFavoritePasswords = ? WHERE UserID = ?", HideFavoritePasswords, SignedInUserID())
    End Sub

    Public Function SearchAllPasswords(ByVal SearchText As String, ByVal PasswordListsToSearch() As String) As DataTable
        ' An empty SearchText becomes "%%", which matches any row where one of the eight searched
        ' columns is not NULL.
        Return PW_Search(SearchText, PasswordListsToSearch, False)
    End Function

    ' The passwords the user may see that have expired or expire by the day given, soonest first.
    Public Function QueryExpiringPasswords(ByVal ExpiresBy As Date) As DataTable
        ' Comparing with the start of the following day takes in the whole of ExpiresBy whatever
        ' its time of day. For example, ExpiresBy at 15:30 gives a bound of midnight after that
        ' day. Rows with a NULL ExpiryDate fail the comparison and are left out.
        Return QueryCoreSql(PW_Grid(False, True) & " AND g.ExpiryDate < ? ORDER BY g.ExpiryDate, g.Title", SignedInUserID(), ExpiresBy.Date.AddDays(1))
    End Function

    Public Function QueryTopActivity(ByVal ParamArray Params() As String) As DataTable
        ' Params(0) is the list ID. Grouping by UserID keeps two users with the same name apart,
        ' and LIMIT 5 keeps the five busiest.
        Return QueryCoreSql("SELECT FirstName, Surname, COUNT(*) AS ActivityCount FROM [Auditing] WHERE PasswordListID = ? GROUP BY UserID, FirstName, Surname " &
            "ORDER BY ActivityCount DESC LIMIT 5", Val(Params(0)))
    End Function

    ' Audit events of the last 30 days per day in the lists given (none = the user's lists), smallest count first.
    Private Function PW_Activity30Days(ByVal GroupBy As String, ByVal Condition As String, ByVal PasswordListsToSearch() As String) As DataTable
        ' Empty entries are dropped. If none remain, the lists are chosen by the user's list-level
        ' grants instead.
        Dim Lists = PasswordListsToSearch.Where(Function(x) x <> "").ToList()
        ' The user ID is needed even when lists are given, because the ? in the CROSS JOIN is
        ' always present in the text.
        Dim Values As New List(Of Object) From {SignedInUserID()}
        ' Condition is appended directly before the list clause, so it must be empty or end with
        ' "AND ". The LEFT JOINs keep audit rows whose password or list no longer exists, with
        ' NULL in those columns. The window starts at midnight 30 days before today.
        Dim SQL As String = "SELECT DATE(a.AuditDate) AS AuditDate, COUNT(*) AS ActivityCount, " & GroupBy & " FROM [Auditing] a LEFT JOIN [Passwords] p ON p.PasswordID = a.PasswordID " &
            "LEFT JOIN [PasswordLists] l ON l.PasswordListID = a.PasswordListID CROSS JOIN (SELECT ? AS U) me WHERE a.AuditDate >= CURDATE() - INTERVAL 30 DAY AND " & Condition
        If Lists.Count > 0 Then
            ' Lists passed in are used as given, with no permission subquery.
            SQL &= "a.PasswordListID IN (" & String.Join(", ", Lists.Select(Function(x) "?")) & ")"
            Values.AddRange(Lists)
        Else
            ' Without lists, only lists where the user has an unexpired list-level grant count.
            ' Grants on single passwords do not add their list.
            SQL &= PW_Perm("PasswordListsACL", "PasswordListID", "a.PasswordListID") & " IS NOT NULL"
        End If
        Return QueryCoreSql(SQL & " GROUP BY DATE(a.AuditDate), " & GroupBy & " ORDER BY ActivityCount", Values.ToArray())
    End Function

    Public Function QueryTopPasswords30Days(ByVal PasswordListsToSearch() As String) As DataTable
        ' Only events tied to a password count (PasswordID > 0). The counts are per day, per
        ' password title and per list name. Declines are audited with PasswordID 0, so they are
        ' left out.
        Return PW_Activity30Days("p.Title, l.PasswordList", "a.PasswordID > 0 AND ", PasswordListsToSearch)
    End Function

    Public Function QueryTopUserActivity30Days(ByVal PasswordListsToSearch() As String) As DataTable
        ' Every event counts, grouped per day and per first name and surname as stored in the
        ' audit row.
        Return PW_Activity30Days("a.FirstName, a.Surname", "", PasswordListsToSearch)
    End Function

    Public Function QueryAccountTypes(ByVal ParamArray Params() As String) As DataTable
        ' With no parameter, or an empty one, every type is returned sorted by name; otherwise the
        ' single type with that ID is returned.
        If Params.Length = 0 OrElse Params(0) = "" Then Return QueryCoreSql("SELECT AccountTypeID, AccountType, ImageFileName FROM [AccountTypes] ORDER BY AccountType")
        Return QueryCoreSql("SELECT AccountTypeID, AccountType, ImageFileName FROM [AccountTypes] WHERE AccountTypeID = ?", Val(Params(0)))
    End Function

    Public Function QueryPasswordHistoryForExport(ByVal PasswordListID As Integer) As DataTable
        ' Returns every stored version of each non-deleted password in the list. The bracketed
        ' aliases become CSV headers, and only GenericField1 to GenericField3 are included. Within
        ' a title, the newest version comes first. "Changed By" holds the UserID, not a name.
        Return QueryCoreSql("SELECT h.Title, h.UserName, h.Description, h.GenericField1, h.GenericField2, h.GenericField3, IFNULL(t.AccountType, '') AS [Account Type], " &
            "h.Notes, h.URL, h.Password, h.ExpiryDate AS [Expiry Date], h.DateChanged AS [Date Changed], h.UserID AS [Changed By] FROM [PasswordHistory] h " &
            "INNER JOIN [Passwords] p ON p.PasswordID = h.PasswordID LEFT JOIN [AccountTypes] t ON t.AccountTypeID = h.AccountTypeID " &
            "WHERE p.PasswordListID = ? AND p.Deleted = 0 ORDER BY h.Title, h.PasswordHistoryID DESC", PasswordListID)
    End Function

    ' Two neighbouring versions of a password: the newest two, the one given and the next older ("Next"),
    ' or the one given and the next newer ("Previous", oldest first).
    Public Function CompareSharedPasswordHistory(ByVal ParamArray Params() As String) As DataTable
        ' Params(0) is the direction, Params(1) the PasswordID and Params(2) the anchor history
        ' ID. Max and Min are returned on each row so the caller can tell whether a newer or older
        ' version exists. The user's names fall back to "" when the account row is gone.
        Dim SQL As String = "SELECT h.*, IFNULL(u.FirstName, '') AS FirstName, IFNULL(u.Surname, '') AS Surname, IFNULL(t.AccountType, '') AS AccountType, " &
            "IFNULL(t.ImageFileName, '') AS ImageFileName, (SELECT MAX(x.PasswordHistoryID) FROM [PasswordHistory] x WHERE x.PasswordID = h.PasswordID) AS MaxPasswordHistoryID, " &
            "(SELECT MIN(x.PasswordHistoryID) FROM [PasswordHistory] x WHERE x.PasswordID = h.PasswordID) AS MinPasswordHistoryID FROM [PasswordHistory] h " &
            "LEFT JOIN [UserAccounts] u ON u.UserID = h.UserID LEFT JOIN [AccountTypes] t ON t.AccountTypeID = h.AccountTypeID WHERE h.PasswordID = ? "
        ' With no anchor, the two newest rows are returned: the current version and the one before
        ' it.
        If Params(2) = "" Then Return QueryCoreSql(SQL & "ORDER BY h.PasswordHistoryID DESC LIMIT 2", Val(Params(1)))
        ' For example, with history IDs 5, 9 and 14, anchor 14 returns 14 then 9. Anchored on the
        ' oldest row, only one row comes back.
        If Params(0) = "Next" Then Return QueryCoreSql(SQL & "AND h.PasswordHistoryID <= ? ORDER BY h.PasswordHistoryID DESC LIMIT 2", Val(Params(1)), Val(Params(2)))
        ' Any direction other than "Next" reads upward. Anchor 9 returns 9 then 14, and anchoring
        ' on the newest row yields a single row.
        Return QueryCoreSql(SQL & "AND h.PasswordHistoryID >= ? ORDER BY h.PasswordHistoryID LIMIT 2", Val(Params(1)), Val(Params(2)))
    End Function

    ' How many versions back (1 = the current one) the password was last used within the last
    ' PreventPasswordReuse versions; 0 when not.
    Public Function OldPasswordMatch(ByVal PreventPasswordReuse As Integer, ByVal PasswordID As Integer, ByVal Password As String) As Integer
        ' PreventPasswordReuse is bound to LIMIT, so 0 returns no rows and the result is 0. The
        ' newest history row is the current version, which is why position 1 means current.
        Dim dt As DataTable = QueryCoreSql("SELECT Password FROM [PasswordHistory] WHERE PasswordID = ? ORDER BY PasswordHistoryID DESC LIMIT ?", PasswordID, PreventPasswordReuse)
        For i As Integer = 0 To dt.Rows.Count - 1
            ' The comparison is an exact, case-sensitive string match. For example, with a limit
            ' of 3, newest-first history "c", "b", "a" and Password "b", the result is 2.
            If dt.Rows(i)("Password").ToString = Password Then Return i + 1
        Next
        Return 0
    End Function

    ' 0 (very poor) to 4 (excellent): the weightings "length;numeric;casing;symbols" (percent) are
    ' earned in the measure the password meets the policy's preferred length and minimums.
    Public Function getPasswordStrength(ByVal Password As String, ByVal CalculationWeightings As String, ByVal PreferredPasswordLength As Integer, ByVal MinimumLowerCaseCharacters As Integer, ByVal MinimumNumericCharacters As Integer, ByVal MinimumSymbolCharacters As Integer, ByVal MinimumUpperCaseCharacters As Integer, ByVal RequiresUpperAndLowerCase As Boolean) As Integer
        ' An empty password scores 0 before the weightings are read.
        If Password = "" Then Return 0
        ' Appending ";;;" guarantees at least four elements, and a missing weighting reads as
        ' Val("") = 0. For example, "40;20;20" leaves the symbol weighting at 0.
        Dim w() As String = (CalculationWeightings & ";;;").Split(";"c)
        Dim Lower = Password.Count(Function(c) Char.IsLower(c))
        Dim Upper = Password.Count(Function(c) Char.IsUpper(c))
        Dim Numeric = Password.Count(Function(c) Char.IsDigit(c))
        ' Anything that is not a lowercase letter, uppercase letter or digit counts as a symbol,
        ' spaces included. Char tests also count non-ASCII letters and digits.
        Dim Symbols = Password.Length - Lower - Upper - Numeric
        ' Part is the share of a minimum that is met, capped at 1. A minimum of 0 or less is
        ' treated as 1, so one character gives full credit, but zero characters still give 0. For
        ' example, 1 digit against a minimum of 2 gives 0.5.
        Dim Part = Function(n As Integer, min As Integer) Math.Min(1.0, n / Math.Max(min, 1))
        ' When both cases are required, casing takes the weaker side. Otherwise it averages the
        ' two, so a password with all lowercase and no uppercase gets 0.5 instead of 0.
        Dim Casing As Double = Math.Min(Part(Lower, MinimumLowerCaseCharacters), Part(Upper, MinimumUpperCaseCharacters))
        If Not RequiresUpperAndLowerCase Then Casing = (Part(Lower, MinimumLowerCaseCharacters) + Part(Upper, MinimumUpperCaseCharacters)) / 2
        ' When the four weightings add up to 100, Score runs from 0 to 100.
        Dim Score As Double = Val(w(0)) * Part(Password.Length, PreferredPasswordLength) + Val(w(1)) * Part(Numeric, MinimumNumericCharacters) +
            Val(w(2)) * Casing + Val(w(3)) * Part(Symbols, MinimumSymbolCharacters)
        ' Score is split into bands of 20 and capped at 4, so 100 gives 4 rather than 5. Worked
        ' example: "abcD1234" with weightings "40;20;20;20", preferred length 10 and minimums of 1
        ' lower, 1 upper, 2 numeric and 1 symbol, with both cases required. That gives 0.8*40 +
        ' 1*20 + 1*20 + 0*20 = 72, and Floor(3.6) = 3, "Strong".
        Return Math.Min(4, CInt(Math.Floor(Score / 20)))
    End Function

    Public Function QueryPasswordStrengthPolicy(ByVal ParamArray Params() As String) As DataTable
        ' With no parameter, or an empty one, every policy is returned sorted by name; otherwise
        ' the single policy with that ID is returned.
        If Params.Length = 0 OrElse Params(0) = "" Then Return QueryCoreSql("SELECT * FROM [PasswordStrengthPolicies] ORDER BY PolicyName")
        Return QueryCoreSql("SELECT * FROM [PasswordStrengthPolicies] WHERE PasswordStrengthPolicyID = ?", Val(Params(0)))
    End Function

    Public Function PasswordStrengthReport(ByVal PasswordListID As Integer) As DataTable
        ' The INNER JOIN on the policy leaves out passwords whose list has no strength policy.
        Dim dt As DataTable = QueryCoreSql("SELECT p.PasswordID, p.PasswordListID, l.PasswordList, p.Title, p.UserName, p.Description, p.Password, s.* FROM [Passwords] p " &
            "INNER JOIN [PasswordLists] l ON l.PasswordListID = p.PasswordListID INNER JOIN [PasswordStrengthPolicies] s ON s.PasswordStrengthPolicyID = l.PasswordStrengthPolicyID " &
            "WHERE p.PasswordListID = ? AND p.Deleted = 0 ORDER BY p.Title", PasswordListID)
        ' ToTable without distinct keeps every row in the same order, so Report.Rows(i) lines up
        ' with dt.Rows(i) in the loop below. The password text is not copied into the report.
        Dim Report As DataTable = dt.DefaultView.ToTable(False, "PasswordID", "PasswordListID", "PasswordList", "Title", "UserName", "Description")
        Report.Columns.Add("PasswordStrength")
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim r As DataRow = dt.Rows(i)
            ' The strength from 0 to 4 indexes the five labels. The policy values are passed
            ' straight from the row's columns into the Integer and Boolean parameters.
            Report.Rows(i)("PasswordStrength") = {"Very Poor", "Weak", "Average", "Strong", "Excellent"}(getPasswordStrength(r("Password").ToString, r("CalculationWeightings").ToString,
                r("PreferredPasswordLength"), r("MinimumLowerCaseCharacters"), r("MinimumNumericCharacters"), r("MinimumSymbolCharacters"), r("MinimumUpperCaseCharacters"), r("RequiresUpperAndLowerCase")))
        Next
        Return Report
    End Function

    Public Function QueryBadPasswords(ByVal ParamArray Params() As String) As DataTable
        ' Returns the whole list in one table, which CheckForBadPasswords then scans in memory.
        Return QueryCoreSql("SELECT BadPassword FROM [BadPasswords] ORDER BY BadPassword")
    End Function

    ' The bad password the password is (or, with RegEx matching on, contains); "" when none.
    Public Function CheckForBadPasswords(ByVal Password As String, ByVal BadPasswordsDataTable As DataTable) As String
        ' Both sides are lowercased, so the match ignores case.
        Password = LCase(Password)
        For Each row As DataRow In BadPasswordsDataTable.Rows
            ' Every row is checked for an exact match before any substring test, so an exact hit
            ' wins. The value returned here is the lowercased password.
            If Password = LCase(row("BadPassword")) Then Return Password
        Next
        ' Despite the session key's name, the check below is a plain substring test with no
        ' regular expression. For example, "letmein99" contains "letmein" and returns "letmein".
        If HttpContext.Current.Session("UseRegExMatchingBadPasswords") = True Then
            For Each row As DataRow In BadPasswordsDataTable.Rows
                If Password.Contains(LCase(row("BadPassword"))) Then Return LCase(row("BadPassword"))
            Next
        End If
        Return ""
    End Function

    ''' <summary>
    ''' The column order is the argument order for RandomPassword.Generate, which
    ''' CheckIfOneTimeAccess fills from o(0) to o(16) by position. Reordering or adding columns here
    ''' changes what each argument receives.
    ''' </summary>
    Private Const PW_Options As String = "PG_IncludeAlphaSpecial, PG_IncludeWordPhrases, PG_MinLength, PG_MaxLength, PG_LowerCaseChars, PG_UpperCaseChars, PG_NumericChars, " &
        "PG_HigherAlphaRatio, PG_AmbiguousChars, PG_SpecialChars, PG_SpecialCharsText, PG_BracketChars, PG_BracketCharsText, PG_NumberOfWords, PG_MaximumWordLength, " &
        "PG_PrefixAppendWords, PG_SeparateWordsWith"

    ' Generator 0 is the user's own options.
    Public Function QueryPasswordGeneratorOptions(ByVal PasswordGeneratorID As String) As DataTable
        ' Val maps "", NULL text and non-numeric input to 0, so all of them select the signed-in
        ' user's own options.
        If Val(PasswordGeneratorID) = 0 Then Return QueryCoreSql("SELECT " & PW_Options & " FROM [UserAccounts] WHERE UserID = ?", SignedInUserID())
        Return QueryCoreSql("SELECT " & PW_Options & " FROM [PasswordGenerators] WHERE PasswordGeneratorID = ?", Val(PasswordGeneratorID))
    End Function

    Public Function QueryPasswordGenerators(ByVal ParamArray Params() As String) As DataTable
        ' With no parameter, or an empty one, every generator is returned sorted by name;
        ' otherwise the single generator with that ID is returned.
        If Params.Length = 0 OrElse Params(0) = "" Then Return QueryCoreSql("SELECT * FROM [PasswordGenerators] ORDER BY GeneratorName")
        Return QueryCoreSql("SELECT * FROM [PasswordGenerators] WHERE PasswordGeneratorID = ?", Val(Params(0)))
    End Function

    ' A request ("" = all of them); PasswordID and SecurityGroupID are empty when the request is for
    ' the whole list or for a user.
    Public Function QueryHandshakeRequest(ByVal ParamArray Params() As String) As DataTable
        ' NULLIF turns the stored 0 back into NULL, because AddHandshakeApprovalRequest stores
        ' Val("") = 0 when there is no password or group.
        Const SQL As String = "SELECT HandshakeRequestID, RequestDate, MemberType, PasswordListID, PasswordList, NULLIF(PasswordID, 0) AS PasswordID, Title, Permission, " &
            "Approver1UserID, Approver1Name, Approver2UserID, Approver2Name, ExpiresInMinutes, ExpiresInSeconds, UserID, UserName, NULLIF(SecurityGroupID, 0) AS SecurityGroupID, " &
            "SecurityGroupName, AccessExpiresAt, AccessExpiresOnPasswordChange, AccessNotes, OneTimeAccess, ResetPasswordOneTimeAccess FROM [HandshakeRequests]"
        ' With no parameter, or an empty one, every request is returned in ID order; otherwise the
        ' single request with that ID is returned.
        If Params.Length = 0 OrElse Params(0) = "" Then Return QueryCoreSql(SQL & " ORDER BY HandshakeRequestID")
        Return QueryCoreSql(SQL & " WHERE HandshakeRequestID = ?", Val(Params(0)))
    End Function

    ' Stores the request, opens its shared state for the two approvers' status pages and mails them.
    Public Sub AddHandshakeApprovalRequest(ByVal MemberType As String, ByVal PasswordListID As String, ByVal PasswordList As String, ByVal PasswordID As String, ByVal Title As String, ByVal Permissions As String, ByVal Approver1ID As String, ByVal Approver1Name As String, ByVal Approver2ID As String, ByVal Approver2Name As String, ByVal ExpiresInMinutes As String, ByVal ExpiresInSeconds As String, ByVal UserID As String, ByVal UserName As String, ByVal SecurityGroupID As String, ByVal SecurityGroupName As String, ByVal AccessExpiresAt As String, ByVal AccessExpiresOnPasswordChange As Boolean, ByVal AccessNotes As String, ByVal OneTimeAccess As Boolean, ByVal ResetPasswordOneTimeAccess As Boolean)
        ' The ID strings go through Val, so an empty PasswordID or SecurityGroupID is stored as 0.
        ' AccessExpiresAt goes through DateOrNull.
        Dim ID As Integer = InsertCoreSql("INSERT INTO [HandshakeRequests] (MemberType, PasswordListID, PasswordList, PasswordID, Title, Permission, Approver1UserID, Approver1Name, " &
            "Approver2UserID, Approver2Name, ExpiresInMinutes, ExpiresInSeconds, UserID, UserName, SecurityGroupID, SecurityGroupName, AccessExpiresAt, " &
            "AccessExpiresOnPasswordChange, AccessNotes, OneTimeAccess, ResetPasswordOneTimeAccess) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
            MemberType, Val(PasswordListID), PasswordList, Val(PasswordID), Title, Permissions, Approver1ID, Approver1Name, Approver2ID, Approver2Name, Val(ExpiresInMinutes),
            Val(ExpiresInSeconds), UserID, UserName, Val(SecurityGroupID), SecurityGroupName, DateOrNull(AccessExpiresAt), AccessExpiresOnPasswordChange, AccessNotes,
            OneTimeAccess, ResetPasswordOneTimeAccess)
        ' Application state is shared by every session. Each key starts with the request ID so
        ' that requests can run side by side; for example, request 42 uses "42HR_Approver1Name".
        Dim App = HttpContext.Current.Application
        App(ID & "HR_Approver1Name") = Approver1Name
        App(ID & "HR_Approver2Name") = Approver2Name
        ' These two entries hold the request ID joined to the approver's ID, so request 42 and
        ' approver "abc" give "42abc".
        App(ID & "HR_Approver1UserID") = ID & Approver1ID
        App(ID & "HR_Approver2UserID") = ID & Approver2ID
        ' The online flags are Booleans, while the timer and approval entries are the strings
        ' "False" and "Pending". Code reading them has to compare against the same types.
        App(ID & "HR_Approver1Online") = False
        App(ID & "HR_Approver2Online") = False
        App(ID & "HR_TimerStarted") = "False"
        App(ID & "HR_Approver1Approved") = "Pending"
        App(ID & "HR_Approver2Approved") = "Pending"
        ' Both approvers are mailed from a single query. If both IDs are the same, IN (?, ?)
        ' returns one row.
        QueueTemplateEmail("Handshake Approval Request", QueryCoreSql("SELECT UserID, FirstName, Surname, EmailAddress FROM [UserAccounts] WHERE UserID IN (?, ?)", Approver1ID, Approver2ID), "", PasswordList, Title)
        ' The audit text names the user when UserName is set and the security group otherwise. The
        ' title part appears only for a request on a single password.
        AddAuditing("Handshake Approval Requested", SignedInUser() & " requested approval from " & Approver1Name & " and " & Approver2Name & " to grant " & If(UserName <> "", UserName, SecurityGroupName) &
            " access to '" & If(Title <> "", Title & "' in '", "") & PasswordList & "'.", Val(PasswordListID), Val(PasswordID))
    End Sub

    Public Sub ApproveHandshakeRequest(ByVal HandshakeRequestID As String, ByVal PasswordListID As String, ByVal PasswordID As String, ByVal PasswordList As String, ByVal Title As String, ByVal UserID As String, ByVal UserName As String, ByVal SecurityGroupID As String, ByVal SecurityGroupName As String, ByVal Permission As String, ByVal AccessExpiresAt As String, ByVal AccessExpiresOnPasswordChange As String, ByVal AccessNotes As String, ByVal OneTimeAccess As String, ByVal ResetPasswordOneTimeAccess As String)
        ' MemberType is read from the stored request, not taken from the caller. If the request is
        ' already gone (approved or declined), nothing is granted.
        Dim dt As DataTable = QueryCoreSql("SELECT MemberType FROM [HandshakeRequests] WHERE HandshakeRequestID = ?", Val(HandshakeRequestID))
        If dt.Rows.Count = 0 Then Exit Sub
        Dim MemberType As String = dt.Rows(0)("MemberType").ToString
        ' The member is the user when UserID is set and the security group otherwise.
        Dim Member As String = If(UserID <> "", UserID, SecurityGroupID)
        ' A request on a single password grants password access, with its strings parsed by CBool,
        ' so they must read as Booleans such as "True" or "False". A whole-list request grants
        ' list access, and the one-time and on-change options do not apply to it.
        If PasswordID <> "" Then
            GrantPasswordAccess(MemberType, Member, PasswordListID, PasswordID, Title, PasswordList, SecurityGroupName, Permission, AccessExpiresAt, CBool(AccessExpiresOnPasswordChange), AccessNotes, CBool(OneTimeAccess), CBool(ResetPasswordOneTimeAccess))
        Else
            GrantListAccess(MemberType, Member, PasswordListID, PasswordList, SecurityGroupName, Permission, AccessExpiresAt, AccessNotes)
        End If
        ' The request is deleted only after the grant call returns. If the grant throws, the row
        ' stays.
        ExecuteCoreSql("DELETE FROM [HandshakeRequests] WHERE HandshakeRequestID = ?", Val(HandshakeRequestID))
    End Sub

    Public Sub DeclineHandshakeRequest(ByVal HandshakeRequestID As String, ByVal PasswordListID As String, ByVal PasswordList As String, ByVal Title As String, ByVal UserID As String, ByVal UserName As String, ByVal SecurityGroupID As String, ByVal SecurityGroupName As String)
        ' The audit entry has PasswordID 0 and the same event name as the request, with the
        ' outcome given in the text.
        ExecuteCoreSql("DELETE FROM [HandshakeRequests] WHERE HandshakeRequestID = ?", Val(HandshakeRequestID))
        AddAuditing("Handshake Approval Requested", "The Handshake request to grant " & If(UserName <> "", UserName & " (" & UserID & ")", SecurityGroupName) & " access to '" &
            If(Title <> "", Title & "' in '", "") & PasswordList & "' was declined.", Val(PasswordListID), 0)
    End Sub

    ' One-time access ends with its first use: the user's grant is removed and, if asked for, the
    ' password is reset with the list's generator.
    Public Sub CheckIfOneTimeAccess(ByVal PasswordID As String, ByVal Title As String, ByVal PasswordListID As String, ByVal PasswordList As String)
        ' Only the signed-in user's own grants are found here. A one-time grant held through a
        ' security group is not matched.
        Dim dt As DataTable = QueryCoreSql("SELECT PasswordsACLID, ResetPasswordOneTimeAccess FROM [PasswordsACL] WHERE PasswordID = ? AND UserID = ? AND OneTimeAccess = 1", Val(PasswordID), SignedInUserID())
        ' Each matching grant is removed and audited on its own, and a reset is done for each one
        ' that asks for it.
        For Each row As DataRow In dt.Rows
            ExecuteCoreSql("DELETE FROM [PasswordsACL] WHERE PasswordsACLID = ?", row("PasswordsACLID"))
            AddAuditing("Access Removed", "One-time access of " & SignedInUser() & " to the password '" & Title & "' (" & PasswordList & ") was used and removed.", Val(PasswordListID), Val(PasswordID))
            If row("ResetPasswordOneTimeAccess") = True Then
                ' The list's PasswordGeneratorID selects the options. A 0 or NULL value reaches
                ' QueryPasswordGeneratorOptions as "0" or "", which falls back to the signed-in
                ' user's own options.
                Dim g As DataTable = QueryCoreSql("SELECT PasswordGeneratorID FROM [PasswordLists] WHERE PasswordListID = ?", Val(PasswordListID))
                Dim o As DataRow = QueryPasswordGeneratorOptions(g.Rows(0)(0).ToString).Rows(0)
                ' The 17 option values are passed by position in the PW_Options order.
                ExecuteCoreSql("UPDATE [Passwords] SET Password = ? WHERE PasswordID = ?", RandomPassword.Generate(o(0), o(1), o(2), o(3), o(4), o(5), o(6), o(7), o(8), o(9), o(10), o(11), o(12), o(13), o(14), o(15), o(16)), Val(PasswordID))
                ' A history row is written after the reset, so the newest history row holds the
                ' new password for reuse checks and comparisons.
                PW_AddHistory(Val(PasswordID))
                AddAuditing("Password Updated", "The password '" & Title & "' (" & PasswordList & ") was reset after its one-time access.", Val(PasswordListID), Val(PasswordID))
            End If
        Next
    End Sub

    Public Sub ModifyTimeBasedAccessPassword(ByVal PasswordACLID As String, ByVal MemberType As String, ByVal UserOrSecurityGroupID As String, ByVal PasswordListID As String, ByVal Title As String, ByVal PasswordList As String, ByVal SecurityGroupName As String, ByVal AccessExpiresAt As String, ByVal AccessExpiresOnPasswordChange As Boolean, ByVal PasswordID As String)
        ' An empty AccessExpiresAt goes through DateOrNull, and the audit text below reports it as
        ' "never".
        ExecuteCoreSql("UPDATE [PasswordsACL] SET AccessExpiresAt = ?, AccessExpiresOnPasswordChange = ? WHERE PasswordsACLID = ?", DateOrNull(AccessExpiresAt), AccessExpiresOnPasswordChange, Val(PasswordACLID))
        ' The audit names the security group when SecurityGroupName is set and the given ID
        ' otherwise.
        AddAuditing("Access Updated", SignedInUser() & " changed the time-based access of " & MemberType & " '" & If(SecurityGroupName <> "", SecurityGroupName, UserOrSecurityGroupID) &
            "' to the password '" & Title & "' (" & PasswordList & ") to expire " & If(AccessExpiresAt <> "", "at " & AccessExpiresAt, "never") & If(AccessExpiresOnPasswordChange, " and on password change", "") & ".",
            Val(PasswordListID), Val(PasswordID))
    End Sub

    Public Function QueryAccessExpiresOnPasswordChange(ByVal PasswordID As Integer) As Boolean
        ' Returns True when any grant on the password, whoever holds it, is set to expire on a
        ' password change.
        Return QueryCoreSql("SELECT PasswordsACLID FROM [PasswordsACL] WHERE PasswordID = ? AND AccessExpiresOnPasswordChange = 1", PasswordID).Rows.Count > 0
    End Function

    Public Sub UpdatePasswordExpiryResetOptions(ByVal PasswordID As Integer, ByVal AutoGenerateExpiredPassword As Boolean, ByVal AutoGenerateExpiredTime As String, ByVal AutoGenerateAddDays As String, ByVal AutoGenerateUnlockAD As Boolean, ByVal AutoGenerateEmailAlerts As String)
        ' These options are separate from UpdatePassword. AutoGenerateAddDays goes through Val in
        ' the same way as in AddPassword.
        ExecuteCoreSql("UPDATE [Passwords] SET AutoGenerateExpiredPassword = ?, AutoGenerateExpiredTime = ?, AutoGenerateAddDays = ?, AutoGenerateUnlockAD = ?, AutoGenerateEmailAlerts = ? " &
            "WHERE PasswordID = ?", AutoGenerateExpiredPassword, AutoGenerateExpiredTime, CInt(Val(AutoGenerateAddDays)), AutoGenerateUnlockAD, AutoGenerateEmailAlerts, PasswordID)
    End Sub

    ' Writes the table as a CSV download in place of the page (dates in DateFormat, generic fields
    ' under their labels, without the columns named).
    Public Sub CreateCSVfile(ByVal CopyDataTable As Boolean, ByVal SourceDataTable As DataTable, ByVal DateFormat As String, ByVal GenericField1Label As String, ByVal GenericField2Label As String, ByVal GenericField3Label As String, ByVal Output As System.IO.TextWriter, ByVal TextWriterOpen As Boolean, ByVal ColumnsToRemove() As String)
        ' Columns are removed and renamed below, so with CopyDataTable False the caller's own
        ' table is changed.
        Dim dt As DataTable = If(CopyDataTable, SourceDataTable.Copy(), SourceDataTable)
        For Each c As String In ColumnsToRemove
            ' Empty names and names the table does not have are skipped.
            If c <> "" AndAlso dt.Columns.Contains(c) Then dt.Columns.Remove(c)
        Next
        Dim Labels() As String = {GenericField1Label, GenericField2Label, GenericField3Label}
        For i As Integer = 0 To 2
            ' Renaming happens after removal, so ColumnsToRemove must use the original
            ' GenericField names. An empty label keeps the original name.
            If Labels(i) <> "" AndAlso dt.Columns.Contains("GenericField" & (i + 1)) Then dt.Columns("GenericField" & (i + 1)).ColumnName = Labels(i)
        Next
        ' Every value is quoted, and embedded quotes are doubled; for example, He said "hi"
        ' becomes "He said ""hi""". Dates use DateFormat, and DBNull becomes "".
        Dim Quote = Function(v As Object) """" & If(TypeOf v Is Date, CDate(v).ToString(DateFormat), v.ToString).Replace("""", """""") & """"
        Dim Response As HttpResponse = HttpContext.Current.Response
        ' Clear discards page output buffered so far. The header then makes the browser save the
        ' response as export.csv.
        Response.Clear()
        Response.ContentType = "text/csv"
        Response.AddHeader("Content-Disposition", "attachment; filename=export.csv")
        ' The header row uses the column names as they stand after the renames.
        Output.WriteLine(String.Join(",", dt.Columns.Cast(Of DataColumn).Select(Function(c) Quote(c.ColumnName))))
        For Each row As DataRow In dt.Rows
            Output.WriteLine(String.Join(",", row.ItemArray.Select(Quote)))
        Next
        ' The writer is closed only when the caller does not keep it open.
        If Not TextWriterOpen Then Output.Close()
        ' Flush sends the CSV, SuppressContent stops the page from adding its own output, and
        ' CompleteRequest skips the rest of the request pipeline.
        Response.Flush()
        Response.SuppressContent = True
        HttpContext.Current.ApplicationInstance.CompleteRequest()
    End Sub

    Public Sub CreateCSVfileForPasswordExport(ByVal SourceDataTable As DataTable, ByVal GenericField1Label As String, ByVal GenericField2Label As String, ByVal GenericField3Label As String, ByVal Output As System.IO.TextWriter, ByVal TextWriterOpen As Boolean, ByVal FieldsToIgnore() As String)
        ' The table is copied so that the caller's SourceDataTable keeps its columns. "d" is the
        ' short date pattern of the current culture.
        CreateCSVfile(True, SourceDataTable, "d", GenericField1Label, GenericField2Label, GenericField3Label, Output, TextWriterOpen, FieldsToIgnore)
    End Sub

    ' Who holds which permission on the list ("" and False: on every list).
    Public Function ExportPermissionsReport(ByVal PasswordListID As String, ByVal ForPasswordList As Boolean) As DataTable
        ' With ForPasswordList False the flag is 0 and every list is returned. PasswordListID is
        ' still bound (Val("") = 0) but has no effect. Only list-level grants are included, and
        ' expired ones are listed with their AccessExpiresAt, not filtered out.
        Return QueryCoreSql("SELECT l.PasswordList, l.TreePath, IF(a.UserID <> '', 'User Account', 'Security Group') AS MemberType, IF(a.UserID <> '', a.UserID, s.SecurityGroupName) AS Member, " &
            "a.Permissions, a.AccessExpiresAt FROM [PasswordListsACL] a INNER JOIN [PasswordLists] l ON l.PasswordListID = a.PasswordListID " &
            "LEFT JOIN [SecurityGroups] s ON s.SecurityGroupID = a.SecurityGroupID WHERE (? = 0 OR a.PasswordListID = ?) ORDER BY l.PasswordList, Member",
            If(ForPasswordList, 1, 0), Val(PasswordListID))
    End Function

    ' Every user's permission on each password of the list, directly or through a security group.
    Public Function ExportEnumeratedPasswordsPermissionsReport(ByVal PasswordListID As String) As DataTable
        ' Each list grant is joined to its own user or to every member of its group. MIN picks the
        ' alphabetically first letter, so A, then G, then M, then V. Expiry is not filtered, and
        ' an empty PasswordListID returns every list.
        Return QueryCoreSql("SELECT l.PasswordList, p.Title, p.UserName, u.UserID, u.FirstName, u.Surname, MIN(a.Permissions) AS Permissions FROM [Passwords] p " &
            "INNER JOIN [PasswordLists] l ON l.PasswordListID = p.PasswordListID INNER JOIN [PasswordListsACL] a ON a.PasswordListID = p.PasswordListID " &
            "INNER JOIN [UserAccounts] u ON u.UserID = a.UserID OR u.UserID IN (SELECT m.UserID FROM [SecurityGroupsMembership] m WHERE m.SecurityGroupID = a.SecurityGroupID) " &
            "WHERE p.Deleted = 0 AND (? = '' OR p.PasswordListID = ?) GROUP BY l.PasswordList, p.PasswordID, p.Title, p.UserName, u.UserID, u.FirstName, u.Surname " &
            "ORDER BY l.PasswordList, p.Title, u.UserID", PasswordListID, Val(PasswordListID))
    End Function
End Module
