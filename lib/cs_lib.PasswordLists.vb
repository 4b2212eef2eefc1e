' cs_lib: password lists, folders, permissions, list templates, documents, CSV import, recycle bin,
' access requests, linked passwords.
Partial Public Module cs_lib

    ' The non-empty IDs of a ParamArray call as "?, ?" and their values.
    Private Function ListsIDs(ByVal Params() As String, ByRef values As List(Of Object)) As String
        ' Always leaves values as a new list, even when Params is Nothing, so callers can
        ' InsertRange into it without a null check.
        values = New List(Of Object)
        If Params IsNot Nothing Then
            For Each p In Params
                ' Blank IDs are dropped, so a call such as QueryPasswordListAccess("") gives no
                ' IDs and means "all". For example, {"3", "", "7"} gives values {3, 7} and returns
                ' "?, ?".
                If p <> "" Then values.Add(p)
            Next
        End If
        ' With no values, Repeat yields nothing and Join returns "". Callers test for that empty
        ' string to leave out the whole IN (...) clause, because an empty IN () would not be valid
        ' SQL.
        Return String.Join(", ", Enumerable.Repeat("?", values.Count))
    End Function

    ' ACL rows that reach the signed-in user: his own or his security groups', not expired.
    Private Const ListsACLForUser As String = "(ACL.UserID = ? OR (ACL.SecurityGroupID <> 0 AND ACL.SecurityGroupID IN (SELECT SecurityGroupID FROM [SecurityGroupsMembership] WHERE UserID = ?))) AND (ACL.AccessExpiresAt IS NULL OR ACL.AccessExpiresAt > NOW())"

    ' One row per list: the highest of the user's permissions on it (G < V < M < A).
    Private Function ListsBestPermission(ByVal dt As DataTable) As DataTable
        ' Clone copies only the columns, so result starts empty but has the same shape as the
        ' query's rows.
        Dim result As DataTable = dt.Clone()
        Dim best As New Dictionary(Of String, DataRow)
        For Each row As DataRow In dt.Rows
            Dim id As String = row("PasswordListID").ToString
            If Not best.ContainsKey(id) Then
                ' Rows.Add returns the new row, and it is kept by list ID so that a later, higher
                ' row can overwrite it in place. The output keeps the order in which each list
                ' first appears in dt.
                best(id) = result.Rows.Add(row.ItemArray)
            ElseIf InStr("GVMA", row("Permissions").ToString) > InStr("GVMA", best(id)("Permissions").ToString) Then
                ' The whole ItemArray is copied, so the security group columns always describe the
                ' ACL row that gave the winning permission, not the first row seen.
                best(id).ItemArray = row.ItemArray
            End If
        Next
        Return result
    End Function

    ' Users (direct or through a group) with Admin permission on a list, as mail recipients.
    Private Function ListsAdministrators(ByVal PasswordListID As Integer) As DataTable
        ' A user can match one ACL row directly and others through several groups, so DISTINCT
        ' keeps one recipient row per user. Only enabled accounts are returned.
        Return QueryCoreSql("SELECT DISTINCT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress FROM [UserAccounts] INNER JOIN [PasswordListsACL] ACL ON (ACL.UserID = UserAccounts.UserID OR ACL.SecurityGroupID IN (SELECT SecurityGroupID FROM [SecurityGroupsMembership] WHERE SecurityGroupsMembership.UserID = UserAccounts.UserID)) WHERE ACL.PasswordListID = ? AND ACL.Permissions = 'A' AND UserAccounts.Enabled = 1", PasswordListID)
    End Function

    ' ---- password lists ----

    Public Function AddPasswordList(ByVal PasswordList As String, ByVal Description As String, ByVal ImageFileName As String, ByVal Guide As String, ByVal AllowExport As Boolean, ByVal TimeBasedAccessRequired As Boolean, ByVal HandshakeApprovalRequired As Boolean, ByVal PrivatePasswordList As Boolean, ByVal PasswordStrengthPolicyID As String, ByVal PasswordGeneratorID As String, ByVal CodePage As String, ByVal PreventPasswordReuse As Integer, ByVal AuthenticationType As String, ByVal AuthenticationPerSession As Boolean, ByVal Password As String, ByVal PreventExpiryDateModification As Boolean, ByVal ResetExpiryDate As String, ByVal PreventDragDrop As Boolean, ByVal PreventBadPasswordUse As Boolean, ByVal ProvideAccessReason As Boolean) As Integer
        Dim PasswordListID As Integer
        ' Val turns the ID strings into numbers, and non-numeric or empty text becomes 0. The
        ' arguments must stay in the same order as the column list, because the placeholders are
        ' positional. InsertCoreSql's return value is used as the new list's ID.
        PasswordListID = InsertCoreSql("INSERT INTO [PasswordLists] (PasswordList, Description, ImageFileName, Guide, AllowExport, TimeBasedAccessRequired, HandshakeApprovalRequired, PrivatePasswordList, PasswordStrengthPolicyID, PasswordGeneratorID, CodePage, PreventPasswordReuse, AuthenticationType, AuthenticationPerSession, AuthenticationPassword, PreventExpiryDateModification, ResetExpiryDate, PreventDragDrop, PreventBadPasswordUse, ProvideAccessReason) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", PasswordList, Description, ImageFileName, Guide, AllowExport, TimeBasedAccessRequired, HandshakeApprovalRequired, PrivatePasswordList, Val(PasswordStrengthPolicyID), Val(PasswordGeneratorID), CodePage, PreventPasswordReuse, Val(AuthenticationType), AuthenticationPerSession, Password, PreventExpiryDateModification, Val(ResetExpiryDate), PreventDragDrop, PreventBadPasswordUse, ProvideAccessReason)
        ' Each new list gets one default row in each of the three per-list settings tables.
        ' UpdatePasswordListColumns only UPDATEs its row, and ListsCopyRow copies these rows when
        ' a list is cloned, so both depend on them existing.
        ExecuteCoreSql("INSERT INTO [PasswordListCustomisations] (PasswordListID) VALUES (?)", PasswordListID)
        ExecuteCoreSql("INSERT INTO [PasswordListColumnSettings] (PasswordListID) VALUES (?)", PasswordListID)
        ExecuteCoreSql("INSERT INTO [PasswordListColumns] (PasswordListID) VALUES (?)", PasswordListID)

        ' The creator gets the system's permission for new lists (Administrator for a private list or when none is set).
        Dim Permissions As String = CStr(HttpContext.Current.Session("NewPasswordListPermissions"))
        ' The session value is kept only when it is V, M or A. Otherwise it becomes A, for example
        ' when it is "G" or empty. A private list always gives its creator A, whatever the
        ' setting.
        If PrivatePasswordList Or (Permissions <> "V" And Permissions <> "M" And Permissions <> "A") Then Permissions = "A"
        ' The creator is added as a direct user member, and SecurityGroupID is left to the
        ' column's default.
        ExecuteCoreSql("INSERT INTO [PasswordListsACL] (PasswordListID, UserID, Permissions) VALUES (?, ?, ?)", PasswordListID, SignedInUserID(), Permissions)

        AddAuditing("Password List Added", "Password List '" & PasswordList & "' was added.", PasswordListID, 0)
        Return PasswordListID
    End Function

    Public Sub UpdatePasswordList(ByVal PasswordListID As Integer, ByVal PasswordList As String, ByVal Description As String, ByVal ImageFileName As String, ByVal Guide As String, ByVal AllowExport As Boolean, ByVal TimeBasedAccessRequired As Boolean, ByVal HandshakeApprovalRequired As Boolean, ByVal PrivatePasswordList As Boolean, ByVal PasswordStrengthPolicyID As String, ByVal PasswordGeneratorID As String, ByVal CodePage As String, ByVal PreventPasswordReuse As Integer, ByVal AuthenticationType As String, ByVal AuthenticationPerSession As Boolean, ByVal Password As String, ByVal PreventExpiryDateModification As Boolean, ByVal SetExpiryDate As String, ByVal ResetExpiryDate As String, ByVal PreventDragDrop As Boolean, ByVal PreventBadPasswordUse As Boolean, ByVal ProvideAccessReason As Boolean, ByVal ShowActiveDirectoryActions As Boolean, ByVal AutoGenerateExpiredPassword As Boolean, ByVal AutoGenerateHourMin As String, ByVal AutoGenerateAddDays As String, ByVal AutoGenerateUnlockAD As Boolean, ByVal AutoGenerateAlert As String, ByVal APIKey As String, ByVal API_String As String)
        ' Several parameters go to columns with other names: AutoGenerateHourMin goes to
        ' AutoGenerateExpiredTime, AutoGenerateAlert to AutoGenerateEmailAlerts, and API_String to
        ' AuthorisedAPICalls. The argument order below must match this SET list exactly.
        ExecuteCoreSql("UPDATE [PasswordLists] SET PasswordList = ?, Description = ?, ImageFileName = ?, Guide = ?, AllowExport = ?, TimeBasedAccessRequired = ?, HandshakeApprovalRequired = ?, PrivatePasswordList = ?, PasswordStrengthPolicyID = ?, PasswordGeneratorID = ?, CodePage = ?, PreventPasswordReuse = ?, AuthenticationType = ?, AuthenticationPerSession = ?, AuthenticationPassword = ?, PreventExpiryDateModification = ?, SetExpiryDate = ?, ResetExpiryDate = ?, PreventDragDrop = ?, PreventBadPasswordUse = ?, ProvideAccessReason = ?, ShowActiveDirectoryActions = ?, AutoGenerateExpiredPassword = ?, AutoGenerateExpiredTime = ?, AutoGenerateAddDays = ?, AutoGenerateUnlockAD = ?, AutoGenerateEmailAlerts = ?, APIKey = ?, AuthorisedAPICalls = ? WHERE PasswordListID = ?",
                     PasswordList, Description, ImageFileName, Guide, AllowExport, TimeBasedAccessRequired, HandshakeApprovalRequired, PrivatePasswordList, Val(PasswordStrengthPolicyID), Val(PasswordGeneratorID), CodePage, PreventPasswordReuse, Val(AuthenticationType), AuthenticationPerSession, Password, PreventExpiryDateModification, Val(SetExpiryDate), Val(ResetExpiryDate), PreventDragDrop, PreventBadPasswordUse, ProvideAccessReason, ShowActiveDirectoryActions, AutoGenerateExpiredPassword, AutoGenerateHourMin, Val(AutoGenerateAddDays), AutoGenerateUnlockAD, AutoGenerateAlert, APIKey, API_String, PasswordListID)
        AddAuditing("Password List Updated", "Password List '" & PasswordList & "' was updated.", PasswordListID, 0)
    End Sub

    Public Sub DeletePasswordList(ByVal PasswordListID As Integer, ByVal PasswordList As String)
        ' Rows keyed by PasswordID are deleted first, because their subquery finds the list's
        ' passwords in [Passwords]. Those passwords are removed in the next loop, and running that
        ' loop first would leave these rows behind.
        For Each table As String In New String() {"PasswordsACL", "PasswordHistory", "PasswordDocuments", "FavoritePasswords"}
            ExecuteCoreSql("DELETE FROM [" & table & "] WHERE PasswordID IN (SELECT PasswordID FROM [Passwords] WHERE PasswordListID = ?)", PasswordListID)
        Next
        ' PasswordLists comes last, so every row that refers to the list is gone before the list
        ' itself. The table names come from this fixed array, which is why they can be
        ' concatenated into the SQL.
        For Each table As String In New String() {"Passwords", "PasswordListsACL", "PasswordListCustomisations", "PasswordListColumnSettings", "PasswordListColumns", "PasswordListDocuments", "AccessRequests", "PasswordLists"}
            ExecuteCoreSql("DELETE FROM [" & table & "] WHERE PasswordListID = ?", PasswordListID)
        Next
        ' The name is taken from the caller, because the list's row no longer exists at this
        ' point.
        AddAuditing("Password List Deleted", "Password List '" & PasswordList & "' was deleted.", PasswordListID, 0)
    End Sub

    Public Function ReturnPasswordListName(ByVal PasswordListID As Integer) As String
        Dim dt As DataTable = QueryCoreSql("SELECT PasswordList FROM [PasswordLists] WHERE PasswordListID = ?", PasswordListID)
        ' An unknown ID gives an empty name rather than an error.
        If dt.Rows.Count = 0 Then Return ""
        Return dt.Rows(0)("PasswordList").ToString
    End Function

    ' The signed-in user's lists and folders by ID (all of his when no ID is given).
    Public Function QueryPasswordLists(ByVal ParamArray Params() As String) As DataTable
        Dim values As List(Of Object) = Nothing
        Dim ids As String = ListsIDs(Params, values)
        ' The two user IDs for the two "?" in ListsACLForUser go in front, because that clause
        ' comes before the ID placeholders in the SQL text.
        values.InsertRange(0, New Object() {SignedInUserID(), SignedInUserID()})
        ' The IN subquery returns each list once, however many of the user's ACL rows (direct or
        ' through groups) reach it. The TreePath sort keeps children next to their parents.
        Return QueryCoreSql("SELECT * FROM [PasswordLists] WHERE PasswordListID IN (SELECT ACL.PasswordListID FROM [PasswordListsACL] ACL WHERE " & ListsACLForUser & ")" & If(ids = "", "", " AND PasswordListID IN (" & ids & ")") & " ORDER BY TreePath, PasswordList", values.ToArray())
    End Function

    ' From Administration: any list or folder by ID (all of them when no ID is given).
    Public Function QueryPasswordLists_Admin(ByVal ParamArray Params() As String) As DataTable
        Dim values As List(Of Object) = Nothing
        Dim ids As String = ListsIDs(Params, values)
        ' There is no ACL filter here, so every list and folder in the table is returned.
        Return QueryCoreSql("SELECT * FROM [PasswordLists]" & If(ids = "", "", " WHERE PasswordListID IN (" & ids & ")") & " ORDER BY TreePath, PasswordList", values.ToArray())
    End Function

    ' The lists (not folders) the signed-in user administers.
    Public Function QueryPasswordLists_BulkPermissions(ByVal ParamArray PasswordLists() As String) As DataTable
        ' The array is passed on as the ParamArray itself, so blank or missing IDs mean all of the
        ' user's lists.
        Dim dt As DataTable = QueryPasswordListAccess(PasswordLists)
        ' Select returns a separate array of matching rows, so removing them from dt inside the
        ' loop does not upset the loop. Removed rows are folders and lists where the user's best
        ' permission is below A.
        For Each row As DataRow In dt.Select("Permissions <> 'A' OR Folder = True")
            dt.Rows.Remove(row)
        Next
        Return dt
    End Function

    ' The user's lists and folders (the given IDs, or all), each with his highest permission and the group it came through.
    Public Function QueryPasswordListAccess(ByVal ParamArray Params() As String) As DataTable
        Dim values As List(Of Object) = Nothing
        Dim ids As String = ListsIDs(Params, values)
        values.InsertRange(0, New Object() {SignedInUserID(), SignedInUserID()})
        ' The join gives one row per ACL row that reaches the user, so a list can appear several
        ' times. ListsBestPermission reduces this to one row per list. For direct user rows, the
        ' LEFT JOIN leaves the group columns null.
        Return ListsBestPermission(QueryCoreSql("SELECT PasswordLists.*, ACL.Permissions, ACL.SecurityGroupID, SecurityGroups.ADSecurityGroup, SecurityGroups.SecurityGroupName FROM [PasswordLists] INNER JOIN [PasswordListsACL] ACL ON ACL.PasswordListID = PasswordLists.PasswordListID LEFT JOIN [SecurityGroups] ON SecurityGroups.SecurityGroupID = ACL.SecurityGroupID WHERE " & ListsACLForUser & If(ids = "", "", " AND PasswordLists.PasswordListID IN (" & ids & ")") & " ORDER BY PasswordLists.PasswordList", values.ToArray()))
    End Function

    ' From Administration: any list, with Admin permission.
    Public Function QueryPasswordListAccess_Admin(ByVal ParamArray Params() As String) As DataTable
        Dim values As List(Of Object) = Nothing
        Dim ids As String = ListsIDs(Params, values)
        ' The constant columns give this result the same shape as QueryPasswordListAccess, so
        ' pages can treat the administrator as holding A on every list. Unlike the user query,
        ' there is no ORDER BY here.
        Return QueryCoreSql("SELECT PasswordLists.*, 'A' AS Permissions, 0 AS SecurityGroupID, '' AS ADSecurityGroup, '' AS SecurityGroupName FROM [PasswordLists]" & If(ids = "", "", " WHERE PasswordListID IN (" & ids & ")"), values.ToArray())
    End Function

    ' Every list and folder; Permissions is the user's, or "" where he has none.
    Public Function QueryPasswordListAccess_All() As DataTable
        Dim dt As DataTable = QueryCoreSql("SELECT PasswordLists.*, '' AS Permissions FROM [PasswordLists] ORDER BY PasswordList")
        ' Passing "" asks for all the user's lists. Each list's best permission is copied onto the
        ' matching row of the full table, and lists he cannot reach keep "".
        For Each row As DataRow In QueryPasswordListAccess("").Rows
            ' The ID is concatenated into a DataTable filter expression, not SQL. It compares
            ' numerically against the PasswordListID column.
            For Each match As DataRow In dt.Select("PasswordListID = " & row("PasswordListID"))
                match("Permissions") = row("Permissions")
            Next
        Next
        Return dt
    End Function

    Public Function QueryPasswordListAccessForUser(ByVal UserID As String) As DataTable
        Return QueryCoreSql("SELECT PasswordListACLID, PasswordListID, Permissions FROM [PasswordListsACL] WHERE UserID = ?", UserID)
    End Function

    Public Function QueryPasswordListAccessForSecurityGroup(ByVal SecurityGroupID As String) As DataTable
        ' Val turns a blank or non-numeric ID into 0.
        Return QueryCoreSql("SELECT PasswordListACLID, PasswordListID, Permissions FROM [PasswordListsACL] WHERE SecurityGroupID = ?", Val(SecurityGroupID))
    End Function

    Public Function AuthenticatePasswordListPassword(ByVal PasswordListID As Integer, ByVal Password As String) As Boolean
        ' The condition AuthenticationPassword <> '' means a list with no password set never
        ' authenticates, even when an empty password is supplied.
        Return QueryCoreSql("SELECT PasswordListID FROM [PasswordLists] WHERE PasswordListID = ? AND AuthenticationPassword = ? AND AuthenticationPassword <> ''", PasswordListID, Password).Rows.Count > 0
    End Function

    ' ---- permissions ----

    ' The MemberType an ACL row's member is granted and changed under (the permission pages' rows).
    Private Const ListsMemberType As String = "CASE WHEN ACL.UserID <> '' THEN 'User Account' WHEN SecurityGroups.ADSecurityGroup = 1 THEN 'Active Directory Security Group' ELSE 'Local Security Group' END AS MemberType"

    Public Function QueryPasswordListsACL(ByVal ParamArray Params() As String) As DataTable
        ' Only Params(0) is read, and Val makes it numeric.
        Return QueryCoreSql("SELECT ACL.*, SecurityGroups.SecurityGroupName, " & ListsMemberType & " FROM [PasswordListsACL] ACL LEFT JOIN [SecurityGroups] ON SecurityGroups.SecurityGroupID = ACL.SecurityGroupID WHERE ACL.PasswordListID = ?", Val(Params(0)))
    End Function

    Public Function QueryPasswordListsACL_AccessNote(ByVal PasswordListACLID As Integer) As DataTable
        Return QueryCoreSql("SELECT AccessNotes FROM [PasswordListsACL] WHERE PasswordListACLID = ?", PasswordListACLID)
    End Function

    Public Sub UpdatePasswordListsACL_AccessNote(ByVal PasswordListACLID As Integer, ByVal AccessNotes As String)
        ExecuteCoreSql("UPDATE [PasswordListsACL] SET AccessNotes = ? WHERE PasswordListACLID = ?", AccessNotes, PasswordListACLID)
    End Sub

    Public Function QueryPasswordsACL(ByVal ParamArray Params() As String) As DataTable
        ' This is the same query as for lists, but over per-password ACL rows.
        Return QueryCoreSql("SELECT ACL.*, SecurityGroups.SecurityGroupName, " & ListsMemberType & " FROM [PasswordsACL] ACL LEFT JOIN [SecurityGroups] ON SecurityGroups.SecurityGroupID = ACL.SecurityGroupID WHERE ACL.PasswordID = ?", Val(Params(0)))
    End Function

    ' The user's own permission on one password (highest first).
    ' The user's permission on a password: its own ACL, else the ACL of the list it is in.
    Public Function QueryPasswordsACLForUser(ByVal ParamArray Params() As String) As DataTable
        ' LOCATE gives the letter's position in 'AMVG' (A=1, M=2, V=3, G=4), so ascending order
        ' puts the highest permission first and LIMIT 1 keeps it.
        Dim dt As DataTable = QueryCoreSql("SELECT ACL.* FROM [PasswordsACL] ACL WHERE ACL.PasswordID = ? AND " & ListsACLForUser & " ORDER BY LOCATE(ACL.Permissions, 'AMVG') LIMIT 1", Val(Params(0)), SignedInUserID(), SignedInUserID())
        ' Any per-password row decides on its own, even if the list grants more. For example, a
        ' password ACL of V and a list ACL of A returns V.
        If dt.Rows.Count > 0 Then Return dt
        ' The fallback joins through Passwords to find the password's list and takes the best
        ' list-level row. It returns an empty table when the user has neither kind of access.
        Return QueryCoreSql("SELECT ACL.* FROM [PasswordListsACL] ACL INNER JOIN [Passwords] ON Passwords.PasswordListID = ACL.PasswordListID WHERE Passwords.PasswordID = ? AND " & ListsACLForUser & " ORDER BY LOCATE(ACL.Permissions, 'AMVG') LIMIT 1", Val(Params(0)), SignedInUserID(), SignedInUserID())
    End Function

    Public Function QueryPasswordsACL_AccessNote(ByVal PasswordsACLID As Integer) As DataTable
        Return QueryCoreSql("SELECT AccessNotes FROM [PasswordsACL] WHERE PasswordsACLID = ?", PasswordsACLID)
    End Function

    Public Sub UpdatePasswordsACL_AccessNote(ByVal PasswordsACLID As Integer, ByVal AccessNotes As String)
        ExecuteCoreSql("UPDATE [PasswordsACL] SET AccessNotes = ? WHERE PasswordsACLID = ?", AccessNotes, PasswordsACLID)
    End Sub

    ' Returns True when the member already has access (nothing is added).
    Public Function GrantListAccess(ByVal MemberType As String, ByVal UserOrSecurityGroupID As String, ByVal PasswordListID As String, ByVal PasswordList As String, ByVal SecurityGroupName As String, ByVal Permissions As String, ByVal AccessExpiresAt As String, ByVal AccessNotes As String) As Boolean
        ' For groups, UserID is "" and the group ID comes from the string. For users,
        ' SecurityGroupID is 0. This pair is what identifies a member's ACL row.
        Dim UserID As String = If(MemberType = "User Account", UserOrSecurityGroupID, "")
        Dim SecurityGroupID As Integer = If(MemberType = "User Account", 0, CInt(Val(UserOrSecurityGroupID)))
        ' The existing-member check ignores Permissions, so granting a different level to an
        ' existing member changes nothing and returns True.
        If QueryCoreSql("SELECT PasswordListACLID FROM [PasswordListsACL] WHERE PasswordListID = ? AND UserID = ? AND SecurityGroupID = ?", Val(PasswordListID), UserID, SecurityGroupID).Rows.Count > 0 Then Return True
        ' DateOrNull is used so that an empty expiry can be stored instead of a date.
        ExecuteCoreSql("INSERT INTO [PasswordListsACL] (PasswordListID, UserID, SecurityGroupID, Permissions, AccessExpiresAt, AccessNotes) VALUES (?, ?, ?, ?, ?, ?)", Val(PasswordListID), UserID, SecurityGroupID, Permissions, DateOrNull(AccessExpiresAt), AccessNotes)
        AddAuditing("Access Granted", MemberType & " '" & If(UserID <> "", UserID, SecurityGroupName) & "' was granted '" & Permissions & "' access to Password List '" & PasswordList & "'.", CInt(Val(PasswordListID)), 0)
        ' Adding a member to a list can change the members of the automatic folders above it, so
        ' those folders are rebuilt.
        SynchronizeFolderAccess(CInt(Val(PasswordListID)))
        Return False
    End Function

    Public Function GrantPasswordAccess(ByVal MemberType As String, ByVal UserOrSecurityGroupID As String, ByVal PasswordListID As String, ByVal PasswordID As String, ByVal Title As String, ByVal PasswordList As String, ByVal SecurityGroupName As String, ByVal Permissions As String, ByVal AccessExpiresAt As String, ByVal AccessExpiresOnPasswordChange As Boolean, ByVal AccessNotes As String, ByVal OneTimeAccess As Boolean, ByVal ResetPasswordOneTimeAccess As Boolean) As Boolean
        ' This builds the same member pair as GrantListAccess, but checked against the password's
        ' own ACL.
        Dim UserID As String = If(MemberType = "User Account", UserOrSecurityGroupID, "")
        Dim SecurityGroupID As Integer = If(MemberType = "User Account", 0, CInt(Val(UserOrSecurityGroupID)))
        If QueryCoreSql("SELECT PasswordsACLID FROM [PasswordsACL] WHERE PasswordID = ? AND UserID = ? AND SecurityGroupID = ?", Val(PasswordID), UserID, SecurityGroupID).Rows.Count > 0 Then Return True
        ' The list ID is stored with the password-level row. Unlike list grants, no folder
        ' synchronisation follows.
        ExecuteCoreSql("INSERT INTO [PasswordsACL] (PasswordID, PasswordListID, UserID, SecurityGroupID, Permissions, AccessExpiresAt, AccessExpiresOnPasswordChange, AccessNotes, OneTimeAccess, ResetPasswordOneTimeAccess) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", Val(PasswordID), Val(PasswordListID), UserID, SecurityGroupID, Permissions, DateOrNull(AccessExpiresAt), AccessExpiresOnPasswordChange, AccessNotes, OneTimeAccess, ResetPasswordOneTimeAccess)
        AddAuditing("Access Granted", MemberType & " '" & If(UserID <> "", UserID, SecurityGroupName) & "' was granted '" & Permissions & "' access to Password '" & Title & "' in Password List '" & PasswordList & "'.", CInt(Val(PasswordListID)), CInt(Val(PasswordID)))
        Return False
    End Function

    Public Sub RemoveListAccess(ByVal PasswordListACLID As String, ByVal MemberType As String, ByVal UserOrSecurityGroupID As String, ByVal PasswordListID As String, ByVal PasswordList As String, ByVal SecurityGroupName As String, ByVal Permissions As String)
        ' The row is found by its own ID. The member arguments only feed the audit text.
        ExecuteCoreSql("DELETE FROM [PasswordListsACL] WHERE PasswordListACLID = ?", Val(PasswordListACLID))
        ' For a user the audit names the ID. For any other MemberType it names the group.
        AddAuditing("Access Removed", MemberType & " '" & If(MemberType = "User Account", UserOrSecurityGroupID, SecurityGroupName) & "' no longer has access to Password List '" & PasswordList & "'.", CInt(Val(PasswordListID)), 0)
        ' Rebuilds the automatic folders above the list, now without this member.
        SynchronizeFolderAccess(CInt(Val(PasswordListID)))
    End Sub

    ' Without a PasswordsACLID: the password's access that ends when the password changes.
    Public Sub RemovePasswordAccess(ByVal PasswordsACLID As String, ByVal PasswordID As String, ByVal Title As String, ByVal PasswordListID As String, ByVal PasswordList As String, ByVal UserID As String, ByVal SecurityGroupID As String)
        If PasswordsACLID <> "" Then
            ExecuteCoreSql("DELETE FROM [PasswordsACL] WHERE PasswordsACLID = ?", Val(PasswordsACLID))
        Else
            ' This removes every row of the password flagged to end on a password change, whoever
            ' it was granted to.
            ExecuteCoreSql("DELETE FROM [PasswordsACL] WHERE PasswordID = ? AND AccessExpiresOnPasswordChange = 1", Val(PasswordID))
        End If
        AddAuditing("Access Removed", "Access to Password '" & Title & "' in Password List '" & PasswordList & "' was removed.", CInt(Val(PasswordListID)), CInt(Val(PasswordID)))
    End Sub

    Private Sub ListsCopyACL(ByVal source As DataTable, ByVal PasswordListID As Integer, ByVal PasswordList As String)
        For Each row As DataRow In source.Rows
            ' A SecurityGroupID of 0 marks a user row, as elsewhere in these ACL tables.
            If row("SecurityGroupID") = 0 Then
                ' Going through GrantListAccess means members already on the target list are
                ' skipped, the audit is written, and folders are synchronised after each added
                ' row.
                GrantListAccess("User Account", row("UserID").ToString, PasswordListID, PasswordList, "", row("Permissions").ToString, "", "")
            Else
                GrantListAccess("Security Group", row("SecurityGroupID").ToString, PasswordListID, PasswordList, "", row("Permissions").ToString, "", "")
            End If
        Next
    End Sub

    Public Sub CopyPermissions(ByVal SourcePasswordListID As String, ByVal PasswordListID As Integer, ByVal PasswordList As String)
        ' Every member of the source list is copied with the same permission but no expiry or
        ' notes. Members the target already has keep their current permission.
        ListsCopyACL(QueryCoreSql("SELECT UserID, SecurityGroupID, Permissions FROM [PasswordListsACL] WHERE PasswordListID = ?", Val(SourcePasswordListID)), PasswordListID, PasswordList)
    End Sub

    Public Sub CopyTemplatePermissions(ByVal PasswordListTemplateID As String, ByVal PasswordListID As Integer, ByVal PasswordList As String)
        ' Same as CopyPermissions, but the members come from a list template's ACL.
        ListsCopyACL(QueryCoreSql("SELECT UserID, SecurityGroupID, Permissions FROM [PasswordListTemplatesACL] WHERE PasswordListTemplateID = ?", Val(PasswordListTemplateID)), PasswordListID, PasswordList)
    End Sub

    ' Security administrators with the Password Lists role (users or groups) get Admin access.
    Public Sub AddAdminAccessForSecurityAdmins(ByVal PasswordListID As Integer, ByVal PasswordList As String)
        ' The constant 'A' stands in for the Permissions column, so ListsCopyACL grants Admin to
        ' every row.
        ListsCopyACL(QueryCoreSql("SELECT UserID, SecurityGroupID, 'A' AS Permissions FROM [SecurityAdministrators] WHERE Role_PasswordLists = 1"), PasswordListID, PasswordList)
    End Sub

    ' Mails the list's administrators what changed against the permissions read before the change.
    Public Sub GenerateDeltaPermissionsReport(ByVal PasswordListID As String, ByVal PasswordID As String, ByVal PasswordList As String, ByVal Title As String, ByVal PreviousPermissions As DataTable, ByVal TimeBasedAccess As Boolean)
        ' An empty or "0" PasswordID means the report is about the list's own ACL. Otherwise it
        ' compares the password's ACL. PreviousPermissions must have been read from the same table
        ' before the change.
        Dim current As DataTable = If(PasswordID = "" Or PasswordID = "0", QueryPasswordListsACL(PasswordListID), QueryPasswordsACL(PasswordID))
        Dim before As New List(Of String), after As New List(Of String)
        For Each row As DataRow In PreviousPermissions.Rows
            ' Each member is keyed as "UserID|SecurityGroupID|Permissions". A changed level shows
            ' as one removal and one addition: a user u1 going from V to M gives "Added: user u1
            ' (M). Removed: user u1 (V).".
            before.Add(row("UserID").ToString & "|" & row("SecurityGroupID").ToString & "|" & row("Permissions").ToString)
        Next
        For Each row As DataRow In current.Rows
            after.Add(row("UserID").ToString & "|" & row("SecurityGroupID").ToString & "|" & row("Permissions").ToString)
        Next
        Dim details As String = ""
        ' Except is a set difference that also drops duplicates, so a member listed twice is
        ' reported once.
        For Each entry In after.Except(before)
            details &= "Added: " & ListsMemberText(entry) & ". "
        Next
        For Each entry In before.Except(after)
            details &= "Removed: " & ListsMemberText(entry) & ". "
        Next
        ' Mail is sent only when something differs, and it goes to the list's administrators even
        ' when the change was on a single password.
        If details <> "" Then QueueTemplateEmail("Delta Permissions Report", ListsAdministrators(CInt(Val(PasswordListID))), details, PasswordList, Title)
    End Sub

    Private Function ListsMemberText(ByVal entry As String) As String
        Dim parts() As String = entry.Split("|"c)
        ' A group ID of "0" marks a user entry, and the user is named by UserID.
        If parts(1) = "0" Then Return "user " & parts(0) & " (" & parts(2) & ")"
        Dim dt As DataTable = QueryCoreSql("SELECT SecurityGroupName FROM [SecurityGroups] WHERE SecurityGroupID = ?", Val(parts(1)))
        ' If the group no longer exists, its numeric ID is shown instead of a name.
        Return "security group " & If(dt.Rows.Count > 0, dt.Rows(0)(0).ToString, parts(1)) & " (" & parts(2) & ")"
    End Function

    Public Sub RecommendPasswordReset(ByVal PasswordListID As String, ByVal PasswordID As String, ByVal PasswordList As String, ByVal Title As String)
        ' The details text is empty. The template name, list name and title carry the message.
        QueueTemplateEmail("Password Reset Recommended", ListsAdministrators(CInt(Val(PasswordListID))), "", PasswordList, Title)
    End Sub

    ' ---- folders ----

    ' Folders without manual permissions take the members of the lists beneath them, each with his highest permission.
    Public Sub SynchronizeFolderAccess(ByVal PasswordListID As Integer)
        ' The whole tree is loaded once, and all walking below uses these in-memory rows.
        Dim nodes As DataTable = QueryCoreSql("SELECT PasswordListID, ParentListID, Folder, ManualFolderPermissions FROM [PasswordLists]")
        ' The walk starts at the given node, which may itself be a list, and climbs through each
        ' parent. Every automatic folder above the node is rebuilt.
        Dim id As Integer = PasswordListID
        Dim visited As New List(Of Integer)
        ' ParentListID 0 ends the walk at the root. The visited list stops the loop if the parent
        ' links ever form a cycle.
        While id <> 0 And Not visited.Contains(id)
            visited.Add(id)
            ' The ID is concatenated into a DataTable filter expression, not SQL.
            Dim node() As DataRow = nodes.Select("PasswordListID = " & id)
            If node.Length = 0 Then Exit While
            If node(0)("Folder") = True And node(0)("ManualFolderPermissions") = False Then
                ' This is a breadth-first walk from the folder: subfolders are queued and
                ' explored, but only lists are collected. The folder's members therefore come from
                ' all lists at any depth beneath it, never from subfolders' ACL rows.
                Dim lists As New List(Of Integer), pending As New List(Of Integer)({id})
                While pending.Count > 0
                    Dim parent As Integer = pending(0)
                    pending.RemoveAt(0)
                    For Each child As DataRow In nodes.Select("ParentListID = " & parent)
                        If child("Folder") = True Then pending.Add(child("PasswordListID")) Else lists.Add(child("PasswordListID"))
                    Next
                End While
                ' A folder with no lists beneath it keeps its own permissions.
                If lists.Count > 0 Then
                    ' Every existing ACL row of the folder is dropped, including any expiry or
                    ' notes, and rebuilt below from the lists' rows.
                    ExecuteCoreSql("DELETE FROM [PasswordListsACL] WHERE PasswordListID = ?", id)
                    ' The IDs are Integers, so the IN list is plain numbers. For example, list 5
                    ' with (u1, V) and list 6 with (u1, A) and (group 3, M) give the folder (u1,
                    ' A) and (group 3, M).
                    Dim members As DataTable = ListsBestMembers(QueryCoreSql("SELECT UserID, SecurityGroupID, Permissions FROM [PasswordListsACL] WHERE PasswordListID IN (" & String.Join(",", lists) & ")"))
                    For Each member As DataRow In members.Rows
                        ' The rebuilt rows carry only the member and permission. Expiry and notes
                        ' on the lists' rows are not copied.
                        ExecuteCoreSql("INSERT INTO [PasswordListsACL] (PasswordListID, UserID, SecurityGroupID, Permissions) VALUES (?, ?, ?, ?)", id, member("UserID"), member("SecurityGroupID"), member("Permissions"))
                    Next
                End If
            End If
            ' This moves to the parent even when the node was not an automatic folder, so folders
            ' higher up are still rebuilt.
            id = node(0)("ParentListID")
        End While
    End Sub

    Private Function ListsBestMembers(ByVal dt As DataTable) As DataTable
        Dim result As DataTable = dt.Clone()
        For Each row As DataRow In dt.Rows
            ' Members are keyed by UserID plus SecurityGroupID. Quotes in the UserID are doubled
            ' so the DataTable filter string stays valid.
            Dim same() As DataRow = result.Select("UserID = '" & row("UserID").ToString.Replace("'", "''") & "' AND SecurityGroupID = " & row("SecurityGroupID"))
            If same.Length = 0 Then
                result.Rows.Add(row.ItemArray)
            ElseIf InStr("GVMA", row("Permissions").ToString) > InStr("GVMA", same(0)("Permissions").ToString) Then
                ' Only Permissions is raised. Unlike ListsBestPermission, the other columns of the
                ' first row are kept.
                same(0)("Permissions") = row("Permissions")
            End If
        Next
        Return result
    End Function

    ' A folder at the root, its creator with Admin access; the page places it in the tree. Returns its ID.
    Public Function AddFolder(ByVal Folder As String, ByVal Description As String, ByVal PreventDragDrop As Boolean, ByVal ManualFolderPermissions As Boolean) As Integer
        ' ParentListID is not given, so the folder takes the column's default. Folder is fixed to
        ' 1.
        Dim PasswordListID As Integer = InsertCoreSql("INSERT INTO [PasswordLists] (PasswordList, Description, Folder, PreventDragDrop, ManualFolderPermissions) VALUES (?, ?, 1, ?, ?)", Folder, Description, PreventDragDrop, ManualFolderPermissions)
        ' No SynchronizeFolderAccess is run here, so even an automatic folder starts with only its
        ' creator.
        ExecuteCoreSql("INSERT INTO [PasswordListsACL] (PasswordListID, UserID, Permissions) VALUES (?, ?, 'A')", PasswordListID, SignedInUserID())
        AddAuditing("Password List Added", "Folder '" & Folder & "' was added.", PasswordListID, 0)
        Return PasswordListID
    End Function

    Public Sub UpdateFolder(ByVal PasswordListID As Integer, ByVal Folder As String, ByVal Description As String, ByVal PreventDragDrop As Boolean, ByVal ManualFolderPermissions As Boolean)
        ExecuteCoreSql("UPDATE [PasswordLists] SET PasswordList = ?, Description = ?, PreventDragDrop = ?, ManualFolderPermissions = ? WHERE PasswordListID = ?", Folder, Description, PreventDragDrop, ManualFolderPermissions, PasswordListID)
        AddAuditing("Password List Updated", "Folder '" & Folder & "' was updated.", PasswordListID, 0)
        ' Synchronising here means that turning ManualFolderPermissions off immediately replaces
        ' the folder's members with those of the lists beneath it.
        SynchronizeFolderAccess(PasswordListID)
    End Sub

    ' The folder's children move up to its parent.
    Public Sub DeleteFolder(ByVal PasswordListID As Integer)
        ' Requiring Folder = 1 means a list ID passed here does nothing.
        Dim folder As DataTable = QueryCoreSql("SELECT PasswordList, ParentListID FROM [PasswordLists] WHERE PasswordListID = ? AND Folder = 1", PasswordListID)
        If folder.Rows.Count = 0 Then Return
        ' The children are read before they are re-parented, because afterwards they are no longer
        ' found under this ID.
        Dim children As DataTable = QueryNestedNodes(PasswordListID)
        ' All direct children move to the deleted folder's parent. Their own descendants keep
        ' their parents.
        ExecuteCoreSql("UPDATE [PasswordLists] SET ParentListID = ? WHERE ParentListID = ?", folder.Rows(0)("ParentListID"), PasswordListID)
        ExecuteCoreSql("DELETE FROM [PasswordListsACL] WHERE PasswordListID = ?", PasswordListID)
        ExecuteCoreSql("DELETE FROM [PasswordLists] WHERE PasswordListID = ?", PasswordListID)
        For Each child As DataRow In children.Rows
            ' Each moved child's tree path is recomputed from its new parent.
            UpdateTreePath(child("PasswordListID"))
        Next
        ' The parent now has these children directly beneath it, so its automatic permissions are
        ' rebuilt. A root parent of 0 makes this do nothing.
        SynchronizeFolderAccess(folder.Rows(0)("ParentListID"))
        AddAuditing("Password List Deleted", "Folder '" & folder.Rows(0)("PasswordList").ToString & "' was deleted.", PasswordListID, 0)
    End Sub

    ' A copy of the folder beside it under the name given, with the folders and lists beneath it: their
    ' settings, field and column settings and permissions (not their passwords). Returns its ID (0: no such folder).
    Public Function CloneFolder(ByVal PasswordListID As Integer, ByVal Folder As String) As Integer
        Dim source As DataTable = QueryCoreSql("SELECT ParentListID FROM [PasswordLists] WHERE PasswordListID = ? AND Folder = 1", PasswordListID)
        If source.Rows.Count = 0 Then Return 0
        ' The copy takes the source's parent, so it sits beside the original.
        Dim NewID As Integer = ListsCloneNode(PasswordListID, source.Rows(0)("ParentListID"), Folder)
        ' The tree path is recomputed for the new top folder only.
        UpdateTreePath(NewID)
        ' After all copies exist, the new folder's automatic members are rebuilt from the copied
        ' lists beneath it.
        SynchronizeFolderAccess(NewID)
        Return NewID
    End Function

    Private Function ListsCloneNode(ByVal SourceID As Integer, ByVal ParentListID As Integer, ByVal PasswordList As String) As Integer
        ' A NewID of 0 makes ListsCopyRow insert a fresh PasswordLists row with every column but
        ' the ID. The database assigns the new ID, and it is returned.
        Dim NewID As Integer = ListsCopyRow("PasswordLists", SourceID, 0)
        ' The copied row still has the source's name and parent, so both are replaced at once.
        ExecuteCoreSql("UPDATE [PasswordLists] SET PasswordList = ?, ParentListID = ? WHERE PasswordListID = ?", PasswordList, ParentListID, NewID)
        For Each table As String In New String() {"PasswordListCustomisations", "PasswordListColumnSettings", "PasswordListColumns"}
            ' These settings rows are copied to the new list's ID. If the source has no such row,
            ' none is made.
            ListsCopyRow(table, SourceID, NewID)
        Next
        AddAuditing("Password List Added", "'" & PasswordList & "' was added as a copy of '" & ReturnPasswordListName(SourceID) & "'.", NewID, 0)
        ' Each copied member goes through GrantListAccess, so the folders above the copy are
        ' synchronised as each member is added.
        CopyPermissions(SourceID, NewID, PasswordList)
        ' This recurses depth-first. Each child is copied under the new node and keeps its own
        ' name. Passwords are not copied at any level.
        For Each child As DataRow In QueryNestedNodes(SourceID).Rows
            ListsCloneNode(child("PasswordListID"), NewID, child("PasswordList").ToString)
        Next
        Return NewID
    End Function

    ' Copies the list's row of a table to the list NewID (to a new row of its own when NewID is 0); returns the ID.
    Private Function ListsCopyRow(ByVal Table As String, ByVal SourceID As Integer, ByVal NewID As Integer) As Integer
        ' Only the first matching row is copied, even if the table holds several for the list.
        Dim dt As DataTable = QueryCoreSql("SELECT * FROM [" & Table & "] WHERE PasswordListID = ?", SourceID)
        If dt.Rows.Count = 0 Then Return NewID
        ' Every column except PasswordListID is copied by name. For PasswordLists this leaves the
        ' key out, so the insert gets a new ID.
        Dim names As List(Of String) = dt.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).Where(Function(n) n <> "PasswordListID").ToList()
        Dim values As List(Of Object) = names.Select(Function(n) dt.Rows(0)(n)).ToList()
        ' For the per-list settings tables, the copy is tied to the target list by adding its ID
        ' back as the last column.
        If NewID <> 0 Then names.Add("PasswordListID") : values.Add(NewID)
        ' The column names come from the table's own schema and are bracketed. The placeholders
        ' match the values one to one.
        Dim id As Integer = InsertCoreSql("INSERT INTO [" & Table & "] ([" & String.Join("], [", names) & "]) VALUES (" & String.Join(", ", names.Select(Function(n) "?")) & ")", values.ToArray())
        ' When copying to an existing list, that list's ID is returned, not the ID InsertCoreSql
        ' gave back.
        Return If(NewID <> 0, NewID, id)
    End Function

    Public Function QueryPasswordFolders_Admin(ByVal ParamArray Params() As String) As DataTable
        Dim dt As DataTable = QueryPasswordLists_Admin(Params)
        ' Only the lists are removed, so folders alone remain, in the admin query's TreePath
        ' order.
        For Each row As DataRow In dt.Select("Folder = False")
            dt.Rows.Remove(row)
        Next
        Return dt
    End Function

    ' The nodes directly beneath a folder.
    Public Function QueryNestedNodes(ByVal PasswordListID As Integer) As DataTable
        ' Excluding the node itself means a row that is its own parent cannot make ListsCloneNode
        ' or the folder walks recurse into it forever.
        Return QueryCoreSql("SELECT PasswordListID, PasswordList, Folder FROM [PasswordLists] WHERE ParentListID = ? AND PasswordListID <> ?", PasswordListID, PasswordListID)
    End Function

    ' ---- list templates ----

    ' {TemplateID or "", UserID}: shared templates and the user's own.
    Public Function QueryPasswordListTemplates(ByVal ParamArray Params() As String) As DataTable
        ' A second element names the user whose templates are read. Without it, the signed-in user
        ' is used. Params(0) must exist.
        Dim UserID As String = If(Params.Length > 1, Params(1), SignedInUserID())
        ' A template with an empty UserID is shared with everyone. This branch returns the shared
        ' templates plus the user's own.
        If Params(0) = "" Then Return QueryCoreSql("SELECT * FROM [PasswordListTemplates] WHERE UserID = '' OR UserID = ? ORDER BY PasswordList", UserID)
        ' A template belonging to another user is not returned, even when its ID is given.
        Return QueryCoreSql("SELECT * FROM [PasswordListTemplates] WHERE (UserID = '' OR UserID = ?) AND PasswordListTemplateID = ?", UserID, Val(Params(0)))
    End Function

    Public Function QueryAllPasswordListTemplates(ByVal ParamArray Params() As String) As DataTable
        ' No user filter is applied here: an empty ID returns every template, shared or personal.
        If Params(0) = "" Then Return QueryCoreSql("SELECT * FROM [PasswordListTemplates] ORDER BY PasswordList")
        Return QueryCoreSql("SELECT * FROM [PasswordListTemplates] WHERE PasswordListTemplateID = ?", Val(Params(0)))
    End Function

    Public Function QueryLinkedTemplate(ByVal PasswordListID As Integer) As DataTable
        ' Returns no rows when the list has no template or its template has been removed.
        Return QueryCoreSql("SELECT PasswordListTemplates.PasswordList, PasswordListTemplates.PasswordListTemplateID FROM [PasswordLists] INNER JOIN [PasswordListTemplates] ON PasswordListTemplates.PasswordListTemplateID = PasswordLists.PasswordListTemplateID WHERE PasswordLists.PasswordListID = ?", PasswordListID)
    End Function

    Public Function QueryPasswordListTemplateCustomisations(ByVal PasswordListTemplateID As Integer) As DataTable
        Return QueryCoreSql("SELECT * FROM [PasswordListTemplateCustomisations] WHERE PasswordListTemplateID = ?", PasswordListTemplateID)
    End Function

    ' ---- field customisations (v5) and column settings (v6), kept in step ----

    Private ReadOnly ListsFields As String() = {"UserName", "Description", "GenericField1", "GenericField2", "GenericField3", "AccountType", "URL", "Password", "PasswordStrength", "ExpiryDate", "Notes", "GenericField4", "GenericField5", "GenericField6", "GenericField7", "GenericField8", "GenericField9", "GenericField10"}

    ' settings: field -> "visible;required;label;type;policy;generator;values". Writes both tables of the list.
    Private Sub ListsSaveFieldSettings(ByVal PasswordListID As Integer, ByVal settings As Dictionary(Of String, String))
        ' PasswordListID is the first value, matching the first name in columns.
        Dim customisations As New List(Of Object)({PasswordListID})
        Dim columns As String = "PasswordListID"
        For Each field In ListsFields.Take(11)
            ' Two empty parts are appended so that parts(2) exists even when the setting has only
            ' two parts. For example, "True;False" becomes "True;False;;", giving True, False and
            ' "".
            Dim parts() As String = (settings(field) & ";;").Split(";"c)
            columns &= ", " & field & "_Visible"
            customisations.Add(CBool(parts(0)))
            ' PasswordStrength has a _Visible column but no _Required column, so its required flag
            ' is not written.
            If field <> "PasswordStrength" Then
                columns &= ", " & field & "_Required"
                customisations.Add(CBool(parts(1)))
            End If
            ' Only GenericField1 to GenericField3 fall within the first 11 fields, so only they
            ' get a label column here.
            If field.StartsWith("GenericField") Then
                columns &= ", " & field & "_Label"
                customisations.Add(parts(2))
            End If
        Next
        ' REPLACE INTO writes a whole row. When it replaces an existing one, any column of the
        ' table not named here takes its default rather than keeping its old value.
        ExecuteCoreSql("REPLACE INTO [PasswordListCustomisations] (" & columns & ") VALUES (" & String.Join(", ", Enumerable.Repeat("?", customisations.Count)) & ")", customisations.ToArray())
        Dim values As New List(Of Object)({PasswordListID})
        For Each field In ListsFields
            values.Add(settings(field))
        Next
        ' All 18 settings strings are written, so every key of ListsFields must be present in
        ' settings or the lookup throws.
        ExecuteCoreSql("REPLACE INTO [PasswordListColumnSettings] (PasswordListID, " & String.Join(", ", ListsFields.Select(Function(f) f & "_Settings")) & ") VALUES (" & String.Join(", ", Enumerable.Repeat("?", values.Count)) & ")", values.ToArray())
    End Sub

    ' The list's current settings strings by field.
    Private Function ListsFieldSettings(ByVal PasswordListID As Integer) As Dictionary(Of String, String)
        Dim settings As New Dictionary(Of String, String)
        Dim dt As DataTable = QueryPasswordListColumnSettings(PasswordListID)
        For Each field In ListsFields
            ' With no settings row, generic fields default to hidden with type 1, and the other
            ' fields to visible and not required.
            settings(field) = If(dt.Rows.Count > 0, dt.Rows(0)(field & "_Settings").ToString, If(field.StartsWith("GenericField"), "False;False;;1;;;", "True;False;;;;;"))
        Next
        Return settings
    End Function

    Public Function QueryPasswordListCustomisations(ByVal PasswordListID As Integer) As DataTable
        Return QueryCoreSql("SELECT * FROM [PasswordListCustomisations] WHERE PasswordListID = ?", PasswordListID)
    End Function

    Public Sub UpdatePasswordListCustomisations(ByVal PasswordListID As Integer, ByVal UserName_Visible As Boolean, ByVal UserName_Required As Boolean, ByVal Description_Visible As Boolean, ByVal Description_Required As Boolean, ByVal GenericField1_Visible As Boolean, ByVal GenericField1_Required As Boolean, ByVal GenericField2_Visible As Boolean, ByVal GenericField2_Required As Boolean, ByVal GenericField3_Visible As Boolean, ByVal GenericField3_Required As Boolean, ByVal AccountType_Visible As Boolean, ByVal AccountType_Required As Boolean, ByVal URL_Visible As Boolean, ByVal URL_Required As Boolean, ByVal Password_Visible As Boolean, ByVal Password_Required As Boolean, ByVal PasswordStrength_Visible As Boolean, ByVal ExpiryDate_Visible As Boolean, ByVal ExpiryDate_Required As Boolean, ByVal Notes_Visible As Boolean, ByVal Notes_Required As Boolean, ByVal GenericField1_Label As String, ByVal GenericField2_Label As String, ByVal GenericField3_Label As String)
        ' The current strings are read first, so GenericField4 to GenericField10 keep their
        ' settings when the 11 older fields are rewritten.
        Dim settings As Dictionary(Of String, String) = ListsFieldSettings(PasswordListID)
        ' A Boolean joined with & becomes "True" or "False", so a visible, optional UserName gives
        ' "True;False;;;;;" in the seven-part format.
        settings("UserName") = UserName_Visible & ";" & UserName_Required & ";;;;;"
        settings("Description") = Description_Visible & ";" & Description_Required & ";;;;;"
        ' Generic fields keep type 1 in the fourth part and carry their label in the third.
        settings("GenericField1") = GenericField1_Visible & ";" & GenericField1_Required & ";" & GenericField1_Label & ";1;;;"
        settings("GenericField2") = GenericField2_Visible & ";" & GenericField2_Required & ";" & GenericField2_Label & ";1;;;"
        settings("GenericField3") = GenericField3_Visible & ";" & GenericField3_Required & ";" & GenericField3_Label & ";1;;;"
        settings("AccountType") = AccountType_Visible & ";" & AccountType_Required & ";;;;;"
        settings("URL") = URL_Visible & ";" & URL_Required & ";;;;;"
        settings("Password") = Password_Visible & ";" & Password_Required & ";;;;;"
        ' PasswordStrength is never required, so its second part is always False.
        settings("PasswordStrength") = PasswordStrength_Visible & ";False;;;;;"
        settings("ExpiryDate") = ExpiryDate_Visible & ";" & ExpiryDate_Required & ";;;;;"
        settings("Notes") = Notes_Visible & ";" & Notes_Required & ";;;;;"
        ' Writing both tables from one dictionary keeps the customisation columns and the column
        ' settings strings in step.
        ListsSaveFieldSettings(PasswordListID, settings)
    End Sub

    Public Function QueryPasswordListColumns(ByVal PasswordListID As Integer) As DataTable
        Return QueryCoreSql("SELECT * FROM [PasswordListColumns] WHERE PasswordListID = ?", PasswordListID)
    End Function

    Public Sub UpdatePasswordListColumns(ByVal PasswordListID As String, ByVal ShowUserNameColumn As Boolean, ByVal ShowDescriptionColumn As Boolean, ByVal ShowGenericField1Column As Boolean, ByVal ShowGenericField2Column As Boolean, ByVal ShowGenericField3Column As Boolean, ByVal ShowAccountTypeColumn As Boolean, ByVal ShowURLColumn As Boolean, ByVal ShowPasswordColumn As Boolean, ByVal ShowPasswordStrengthColumn As Boolean, ByVal ShowExpiryDateColumn As Boolean)
        ' This only updates an existing row, normally the one AddPasswordList created. With no
        ' row, nothing is saved. Val turns the ID string into a number.
        ExecuteCoreSql("UPDATE [PasswordListColumns] SET UserName_Visible = ?, Description_Visible = ?, GenericField1_Visible = ?, GenericField2_Visible = ?, GenericField3_Visible = ?, AccountType_Visible = ?, URL_Visible = ?, Password_Visible = ?, PasswordStrength_Visible = ?, ExpiryDate_Visible = ? WHERE PasswordListID = ?", ShowUserNameColumn, ShowDescriptionColumn, ShowGenericField1Column, ShowGenericField2Column, ShowGenericField3Column, ShowAccountTypeColumn, ShowURLColumn, ShowPasswordColumn, ShowPasswordStrengthColumn, ShowExpiryDateColumn, Val(PasswordListID))
    End Sub

    Public Function QueryPasswordListColumnSettings(ByVal PasswordListID As Integer) As DataTable
        Return QueryCoreSql("SELECT * FROM [PasswordListColumnSettings] WHERE PasswordListID = ?", PasswordListID)
    End Function

    Public Sub UpdatePasswordListColumnsSettings(ByVal PasswordListID As Integer, ByVal UserName_Settings As String, ByVal Description_Settings As String, ByVal AccountType_Settings As String, ByVal URL_Settings As String, ByVal Password_Settings As String, ByVal PasswordStrength_Settings As String, ByVal ExpiryDate_Settings As String, ByVal Notes_Settings As String, ByVal GenericField1_Settings As String, ByVal GenericField2_Settings As String, ByVal GenericField3_Settings As String, ByVal GenericField4_Settings As String, ByVal GenericField5_Settings As String, ByVal GenericField6_Settings As String, ByVal GenericField7_Settings As String, ByVal GenericField8_Settings As String, ByVal GenericField9_Settings As String, ByVal GenericField10_Settings As String)
        ' The keys are given in a different order from ListsFields, which does not matter because
        ' ListsSaveFieldSettings looks each field up by name.
        Dim settings As New Dictionary(Of String, String) From {
            {"UserName", UserName_Settings}, {"Description", Description_Settings}, {"AccountType", AccountType_Settings}, {"URL", URL_Settings},
            {"Password", Password_Settings}, {"PasswordStrength", PasswordStrength_Settings}, {"ExpiryDate", ExpiryDate_Settings}, {"Notes", Notes_Settings},
            {"GenericField1", GenericField1_Settings}, {"GenericField2", GenericField2_Settings}, {"GenericField3", GenericField3_Settings}, {"GenericField4", GenericField4_Settings},
            {"GenericField5", GenericField5_Settings}, {"GenericField6", GenericField6_Settings}, {"GenericField7", GenericField7_Settings}, {"GenericField8", GenericField8_Settings},
            {"GenericField9", GenericField9_Settings}, {"GenericField10", GenericField10_Settings}}
        ' Both tables are rewritten from these strings, including the customisation flags taken
        ' from their first two parts.
        ListsSaveFieldSettings(PasswordListID, settings)
    End Sub

    ' Clears one generic field of every password in the list (its field type changed).
    Public Sub ResetGenericFieldValues(ByVal PasswordListID As Integer, ByVal GenericField As String)
        ' The column name is concatenated into the SQL, so only names in ListsFields can reach it.
        ' Any other value does nothing.
        If Not ListsFields.Contains(GenericField) Then Return
        ' Every password of the list is cleared, including ones in its recycle bin.
        ExecuteCoreSql("UPDATE [Passwords] SET [" & GenericField & "] = '' WHERE PasswordListID = ?", PasswordListID)
    End Sub

    ' ---- documents ----

    Public Function QueryPasswordListDocuments(ByVal PasswordListID As Integer) As DataTable
        ' The content column is left out here, so listing documents does not load their data.
        Return QueryCoreSql("SELECT DocumentID, PasswordListID, DocumentName, DocumentDescription, Modified FROM [PasswordListDocuments] WHERE PasswordListID = ? ORDER BY DocumentName", PasswordListID)
    End Function

    Public Function QueryPasswordListDocument(ByVal DocumentID As Integer) As DataTable
        ' Only the list document itself returns DocumentContent.
        Return QueryCoreSql("SELECT DocumentID, PasswordListID, DocumentName, DocumentDescription, DocumentContent FROM [PasswordListDocuments] WHERE DocumentID = ?", DocumentID)
    End Function

    Public Sub DeletePasswordListDocument(ByVal DocumentID As Integer, ByVal PasswordListID As Integer, ByVal PasswordList As String, ByVal DocumentName As String)
        ' Both IDs must match, so a document ID from another list deletes nothing.
        ExecuteCoreSql("DELETE FROM [PasswordListDocuments] WHERE DocumentID = ? AND PasswordListID = ?", DocumentID, PasswordListID)
        AddAuditing("Document Deleted", "Document '" & DocumentName & "' was deleted from Password List '" & PasswordList & "'.", PasswordListID, 0)
    End Sub

    Public Function QueryPasswordDocuments(ByVal PasswordID As Integer) As DataTable
        Return QueryCoreSql("SELECT DocumentID, PasswordID, DocumentName, DocumentDescription, Modified FROM [PasswordDocuments] WHERE PasswordID = ? ORDER BY DocumentName", PasswordID)
    End Function

    Public Function QueryPasswordDocument(ByVal DocumentID As Integer, ByVal PasswordID As Integer) As DataTable
        Return QueryCoreSql("SELECT DocumentID, PasswordID, DocumentName, DocumentDescription, DocumentContent FROM [PasswordDocuments] WHERE DocumentID = ? AND PasswordID = ?", DocumentID, PasswordID)
    End Function

    Public Sub DeletePasswordDocument(ByVal DocumentID As Integer, ByVal PasswordID As Integer, ByVal PasswordListID As Integer, ByVal Title As String, ByVal PasswordList As String, ByVal DocumentName As String)
        ExecuteCoreSql("DELETE FROM [PasswordDocuments] WHERE DocumentID = ? AND PasswordID = ?", DocumentID, PasswordID)
        AddAuditing("Document Deleted", "Document '" & DocumentName & "' was deleted from Password '" & Title & "' in Password List '" & PasswordList & "'.", PasswordListID, PasswordID)
    End Sub

    Public Sub SavePasswordListDocumentProperties(ByVal DocumentID As Integer, ByVal PasswordListID As Integer, ByVal PasswordList As String, ByVal Description As String, ByVal DocumentName As String)
        ' The row is found by DocumentID alone, and Modified is stamped with the database's clock.
        ExecuteCoreSql("UPDATE [PasswordListDocuments] SET DocumentName = ?, DocumentDescription = ?, Modified = NOW() WHERE DocumentID = ?", DocumentName, Description, DocumentID)
        AddAuditing("Document Updated", "Document '" & DocumentName & "' of Password List '" & PasswordList & "' was updated.", PasswordListID, 0)
    End Sub

    ' A linked copy's document is found by its original name.
    Public Sub SavePasswordDocumentProperties(ByVal PasswordID As Integer, ByVal PasswordListID As Integer, ByVal Title As String, ByVal PasswordList As String, ByVal Description As String, ByVal DocumentName As String, ByVal OriginalDocumentName As String)
        ' The row is found by password and old name, so every document of the password with that
        ' name is renamed.
        ExecuteCoreSql("UPDATE [PasswordDocuments] SET DocumentName = ?, DocumentDescription = ?, Modified = NOW() WHERE PasswordID = ? AND DocumentName = ?", DocumentName, Description, PasswordID, OriginalDocumentName)
        AddAuditing("Document Updated", "Document '" & DocumentName & "' of Password '" & Title & "' in Password List '" & PasswordList & "' was updated.", PasswordListID, PasswordID)
    End Sub

    ' ---- CSV import ----

    ' Imports ~/Upload/<file> into the list (Validate: only checks it); rows that fail go to ImportFailures.
    ' Ends on importsuccess.aspx, or importfailures.aspx with the counts.
    Public Sub AddPasswordViaCSV(ByVal PasswordListID As Integer, ByVal PasswordList As String, ByVal CSVFileName As String, ByVal NotifyUsers As String, ByVal Validate As Boolean)
        Dim context As HttpContext = HttpContext.Current
        ' Header text maps to a Passwords column. The lookup ignores case, so "username" matches
        ' UserName.
        Dim labels As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        ' Each field can be named directly as its column, except PasswordStrength, which cannot be
        ' imported.
        For Each field In ListsFields.Where(Function(f) f <> "PasswordStrength")
            labels(field) = field
        Next
        For Each row As DataRow In QueryPasswordListCustomisations(PasswordListID).Rows
            For n As Integer = 1 To 3
                ' A list's own labels for GenericField1 to GenericField3 are also accepted as
                ' headers. A label equal to another field's name takes that name over.
                If row("GenericField" & n & "_Label").ToString <> "" Then labels(row("GenericField" & n & "_Label").ToString) = "GenericField" & n
            Next
        Next
        ' Title is not in ListsFields, so it is added by hand. It is the only required column (see
        ' below).
        labels("Title") = "Title"

        ' Only this user's earlier failures are cleared, so the failures page shows this run
        ' alone.
        ExecuteCoreSql("DELETE FROM [ImportFailures] WHERE UserID = ?", SignedInUserID())
        Dim successes As Integer = 0, failures As Integer = 0
        Using parser As New FileIO.TextFieldParser(context.Server.MapPath("~/Upload/" & CSVFileName))
            parser.SetDelimiters(",")
            parser.HasFieldsEnclosedInQuotes = True
            ' The first record is taken as the header naming each column.
            Dim header() As String = parser.ReadFields()
            While Not parser.EndOfData
                ' This is read before ReadFields so the failure message gives the line on which
                ' this record starts, which may differ from the record's position once quoted
                ' fields span lines.
                Dim lineNumber As Long = parser.LineNumber
                Dim problem As String = ""
                Dim values As New Dictionary(Of String, Object)
                Try
                    Dim fields() As String = parser.ReadFields()
                    If fields.Length <> header.Length Then
                        problem = "has " & fields.Length & " values where the header has " & header.Length
                    Else
                        For i As Integer = 0 To header.Length - 1
                            ' The loop carries on after a problem, so a later problem in the same
                            ' row replaces an earlier one and only the last is reported.
                            If Not labels.ContainsKey(header(i).Trim) Then
                                problem = "column '" & header(i) & "' is not a field of this Password List"
                            ElseIf labels(header(i).Trim) = "AccountType" Then
                                ' The account type is looked up by name for each row.
                                Dim types As DataTable = QueryCoreSql("SELECT AccountTypeID FROM [AccountTypes] WHERE AccountType = ?", fields(i))
                                ' An empty cell stores AccountTypeID 0. A name that is not found
                                ' fails the row.
                                If fields(i) <> "" And types.Rows.Count = 0 Then problem = "account type '" & fields(i) & "' does not exist" Else values("AccountTypeID") = If(types.Rows.Count > 0, types.Rows(0)(0), 0)
                            ElseIf labels(header(i).Trim) = "ExpiryDate" Then
                                ' An empty cell stores no date through DateOrNull. Any other text
                                ' must pass IsDate.
                                If fields(i) <> "" And Not IsDate(fields(i)) Then problem = "expiry date '" & fields(i) & "' is not a date" Else values("ExpiryDate") = DateOrNull(fields(i))
                            Else
                                ' Values are keyed by column name, so two headers mapping to the
                                ' same column leave the last one's value.
                                values(labels(header(i).Trim)) = fields(i)
                            End If
                        Next
                        ' This check runs only when no other problem was found. A row without a
                        ' Title column, or with an empty Title, fails.
                        If problem = "" And CStr(If(values.ContainsKey("Title"), values("Title"), "")) = "" Then problem = "has no Title"
                    End If
                Catch ex As FileIO.MalformedLineException
                    problem = "cannot be read (" & ex.Message & ")"
                End Try

                If problem <> "" Then
                    failures += 1
                    ExecuteCoreSql("INSERT INTO [ImportFailures] (UserID, ImportTable, Description) VALUES (?, 'Passwords', ?)", SignedInUserID(), "Line " & lineNumber & " " & problem & ".")
                Else
                    successes += 1
                    ' With Validate set, good rows are counted but nothing is inserted, so the
                    ' same file can then be imported for real.
                    If Not Validate Then
                        values("PasswordListID") = PasswordListID
                        ' Keys and Values of the same Dictionary enumerate in matching order, so
                        ' each bracketed column lines up with its placeholder.
                        ExecuteCoreSql("INSERT INTO [Passwords] (" & String.Join(", ", values.Keys.Select(Function(k) "[" & k & "]")) & ") VALUES (" & String.Join(", ", Enumerable.Repeat("?", values.Count)) & ")", values.Values.ToArray())
                        ' The audit row carries PasswordID 0 because the new password's ID is not
                        ' read back.
                        AddAuditing("Password Added", "Password '" & values("Title") & "' was imported into Password List '" & PasswordList & "'.", PasswordListID, 0)
                    End If
                End If
            End While
        End Using

        ' Response.Redirect ends the request, so nothing after the import runs.
        If failures = 0 Then
            context.Response.Redirect("importsuccess.aspx?PasswordListID=" & PasswordListID & "&Successes=" & successes)
        Else
            context.Response.Redirect("importfailures.aspx?PasswordListID=" & PasswordListID & "&Failures=" & failures & "&Successes=" & successes)
        End If
    End Sub

    ' Sends a CSV file holding only the header row of the given fields.
    Public Sub CreateCSVfileTemplate(ByVal FieldsList() As String, ByVal Output As System.IO.TextWriter)
        Dim response As HttpResponse = HttpContext.Current.Response
        response.Clear()
        response.ContentType = "text/csv"
        ' The download is always offered under the same file name.
        response.AddHeader("Content-Disposition", "attachment; filename=" & "import_template.csv")
        ' Empty entries are skipped. For example, {"Title", "", "UserName"} writes
        ' "Title,UserName".
        Output.WriteLine(String.Join(",", FieldsList.Where(Function(f) f <> "")))
        ' Response.End stops the request, so no page markup follows the CSV.
        response.End()
    End Sub

    ' ---- recycle bin ----

    Public Function QueryPasswordsInRecycleBin(ByVal ParamArray Params() As String) As DataTable
        ' History counts each password's history rows. Only passwords flagged Deleted in this list
        ' are returned.
        Return QueryCoreSql("SELECT Passwords.*, AccountTypes.AccountType, AccountTypes.ImageFileName, (SELECT COUNT(*) FROM [PasswordHistory] WHERE PasswordHistory.PasswordID = Passwords.PasswordID) AS History FROM [Passwords] LEFT JOIN [AccountTypes] ON AccountTypes.AccountTypeID = Passwords.AccountTypeID WHERE Passwords.PasswordListID = ? AND Passwords.Deleted = 1 ORDER BY Passwords.Title", Val(Params(0)))
    End Function

    Public Sub MovePasswordRecycleBin(ByVal PasswordID As Integer, ByVal Title As String, ByVal PasswordList As String, ByVal PasswordListID As Integer, ByVal UserName As String, ByVal Description As String)
        ' Only the flag is set. The password and its related rows stay, so RestorePassword can
        ' bring it back.
        ExecuteCoreSql("UPDATE [Passwords] SET Deleted = 1 WHERE PasswordID = ?", PasswordID)
        AddAuditing("Password Deleted", "Password '" & Title & "' (" & UserName & ") was moved to the Recycle Bin of Password List '" & PasswordList & "'.", PasswordListID, PasswordID)
    End Sub

    Public Sub RestorePassword(ByVal PasswordID As Integer, ByVal Title As String, ByVal PasswordList As String, ByVal PasswordListID As Integer, ByVal UserName As String, ByVal Description As String)
        ExecuteCoreSql("UPDATE [Passwords] SET Deleted = 0 WHERE PasswordID = ?", PasswordID)
        AddAuditing("Password Restored", "Password '" & Title & "' (" & UserName & ") was restored from the Recycle Bin of Password List '" & PasswordList & "'.", PasswordListID, PasswordID)
    End Sub

    Public Sub DeletePassword(ByVal PasswordID As Integer, ByVal Title As String, ByVal PasswordList As String, ByVal PasswordListID As Integer, ByVal LinkID As String, ByVal UserName As String, ByVal Description As String)
        ' The child tables are cleared before [Passwords], so no row is left pointing at the
        ' removed password.
        For Each table As String In New String() {"PasswordsACL", "PasswordHistory", "PasswordDocuments", "FavoritePasswords", "Passwords"}
            ExecuteCoreSql("DELETE FROM [" & table & "] WHERE PasswordID = ?", PasswordID)
        Next
        AddAuditing("Password Deleted", "Password '" & Title & "' (" & UserName & ") was permanently deleted from Password List '" & PasswordList & "'.", PasswordListID, PasswordID)
    End Sub

    ' Also removes the copies the delete trigger makes of them, so they do not show as tampering.
    Public Sub DeleteAuditRecordsForPassword(ByVal PasswordID As Integer)
        ' The database's own clock is read before the delete, so the trigger's copies made by this
        ' delete can be told apart from older rows.
        Dim started As Object = QueryCoreSql("SELECT NOW()").Rows(0)(0)
        ExecuteCoreSql("DELETE FROM [Auditing] WHERE PasswordID = ?", PasswordID)
        ' AuditingDeleted rows for the password from before the start time are kept. Only rows
        ' stamped at or after it, which the delete above produced, are removed.
        ExecuteCoreSql("DELETE FROM [AuditingDeleted] WHERE PasswordID = ? AND DateDeleted >= ?", PasswordID, started)
    End Sub

    ' ---- access requests ----

    Public Sub RequestPasswordListAccess(ByVal PasswordListID As String, ByVal PasswordList As String, ByVal Description As String, ByVal PasswordID As String, ByVal PasswordTitle As String, ByVal Reason As String, ByVal Permissions As String)
        Dim session = HttpContext.Current.Session
        Dim AccessRequestID As Integer
        ' The requester's display name is built from the session as "first surname". Val turns a
        ' missing password ID into 0, which is what a request for a whole list stores.
        AccessRequestID = InsertCoreSql("INSERT INTO [AccessRequests] (PasswordListID, PasswordList, PasswordID, Title, Description, Permissions, UserID, Username, Reason) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)", Val(PasswordListID), PasswordList, Val(PasswordID), PasswordTitle, Description, Permissions, SignedInUserID(), session("FirstName") & " " & session("Surname"), Reason)
        Dim SiteURL As String = CStr(session("SiteURL"))
        ' Without a configured site address, the scheme, host and port of the current request are
        ' used.
        If SiteURL = "" Then SiteURL = HttpContext.Current.Request.Url.GetLeftPart(UriPartial.Authority)
        ' Any trailing slash is trimmed so that joining with the page path gives a single slash.
        ' The new request's ID in the query string lets the mail open that request.
        QueueTemplateEmail("Access Request", ListsAdministrators(CInt(Val(PasswordListID))), Reason & " - " & SiteURL.TrimEnd("/"c) & "/passwords/shared/accessrequestprep.aspx?AccessRequestID=" & AccessRequestID & "&NavFromEmail=True", PasswordList, PasswordTitle)
    End Sub

    Public Sub DeleteAccessRequest(ByVal AccessRequestID As String, ByVal Declined As Boolean, ByVal DeclineReason As String)
        ' The request is removed whether it was granted or declined.
        ExecuteCoreSql("DELETE FROM [AccessRequests] WHERE AccessRequestID = ?", Val(AccessRequestID))
    End Sub

    ' Session AccessRequestCount / AccessRequestID: pending requests on the lists the user administers.
    Public Sub CheckPendingAccessRequest()
        Dim ids As New List(Of String)
        ' Only lists where the user's best permission is A count.
        For Each row As DataRow In QueryPasswordListAccess("").Select("Permissions = 'A'")
            ' CInt then ToString makes each entry plain digits for the SQL IN list below.
            ids.Add(CInt(row("PasswordListID")).ToString)
        Next
        ' With no lists to administer, an empty table stands in for the query, so the count
        ' becomes 0.
        Dim requests As DataTable = If(ids.Count = 0, New DataTable(), QueryCoreSql("SELECT AccessRequestID FROM [AccessRequests] WHERE PasswordListID IN (" & String.Join(",", ids) & ") ORDER BY RequestDate"))
        HttpContext.Current.Session("AccessRequestCount") = requests.Rows.Count
        ' The first ID is the oldest request by RequestDate. An empty string means there is none.
        HttpContext.Current.Session("AccessRequestID") = If(requests.Rows.Count > 0, requests.Rows(0)(0).ToString, "")
    End Sub

    ' ---- linked passwords ----

    Public Function QueryLinkedPasswords(ByVal LinkID As String) As DataTable
        ' All the lists the user can reach, each with his best permission, filtered below.
        Dim dt As DataTable = QueryPasswordListAccess("")
        ' The condition LinkID <> '' means an empty LinkID matches no passwords.
        Dim lists As DataTable = QueryCoreSql("SELECT DISTINCT PasswordListID FROM [Passwords] WHERE LinkID = ? AND LinkID <> ''", LinkID)
        ' Select() returns a separate array, so rows can be removed from dt while looping. Lists
        ' holding no password with this link are dropped.
        For Each row As DataRow In dt.Select()
            If lists.Select("PasswordListID = " & row("PasswordListID")).Length = 0 Then dt.Rows.Remove(row)
        Next
        Return dt
    End Function

    Public Sub UnlinkPassword(ByVal PasswordID As Integer, ByVal LinkID As String)
        ' The LinkID must still match, so a password already unlinked or linked elsewhere is left
        ' as it is.
        ExecuteCoreSql("UPDATE [Passwords] SET LinkID = '' WHERE PasswordID = ? AND LinkID = ?", PasswordID, LinkID)
    End Sub
End Module
