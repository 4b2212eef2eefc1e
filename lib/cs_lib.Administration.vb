' cs_lib: users, security groups and administrators, admin templates, e-mail templates, custom images,
' account policies, system settings, auditing, backups, statistics.
Partial Public Module cs_lib

    ' A yes/no value as the pages post it ("True"/"False", "1"/"0") for a bit column.
    Private Function Admin_Bit(ByVal Value As String) As Boolean
        ' Holds the data access behind the administration pages and account settings. Each
        ' function builds SQL with ? placeholders and passes the values in the same order to
        ' QueryCoreSql, ExecuteCoreSql or InsertCoreSql, and most changes then write an Auditing
        ' row that names SignedInUser(). Values posted as text become column types here, flags
        ' through Admin_Bit and numbers through Val, so "" becomes False or 0; Admin_Bit takes "1"
        ' or "True" in any casing as True, and anything else, such as "on", as False. Many queries
        ' take an ID where "" means every row. Deletions clear dependent tables before the main
        ' row, and a few writes refresh Session values for the current session.
        Return Value = "1" OrElse String.Equals(Value, "True", StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' The three public add functions all end here, so each new account gets the same INSERT and
    ''' one "User Account Added" record. Locale is stored in the CultureInfo column and Password as
    ''' it is passed.
    ''' </summary>
    Private Sub Admin_AddUser(ByVal UserID As String, ByVal FirstName As String, ByVal Surname As String, ByVal EmailAddress As String, ByVal Password As String, ByVal Locale As String)
        ExecuteCoreSql("INSERT INTO [UserAccounts] (UserID, FirstName, Surname, EmailAddress, Password, CultureInfo) VALUES (?, ?, ?, ?, ?, ?)", UserID, FirstName, Surname, EmailAddress, Password, Locale)
        AddAuditing("User Account Added", SignedInUser() & " added the user account '" & FirstName & " " & Surname & " (" & UserID & ")'.", 0, 0)
    End Sub

    Public Sub AddNewADUser(ByVal UserID As String, ByVal FirstName As String, ByVal Surname As String, ByVal EmailAddress As String, ByVal Locale As String)
        ' Domain accounts get an empty Password, but the locale the page chose is kept.
        Admin_AddUser(UserID, FirstName, Surname, EmailAddress, "", Locale)
    End Sub

    Public Sub AddNewFormsUser(ByVal UserID As String, ByVal FirstName As String, ByVal Surname As String, ByVal EmailAddress As String, ByVal Password As String, ByVal Locale As String)
        Admin_AddUser(UserID, FirstName, Surname, EmailAddress, Password, Locale)
    End Sub

    Public Sub AddNewUserViaManualADSync(ByVal UserID As String, ByVal FirstName As String, ByVal Surname As String, ByVal EmailAddress As String)
        ' Accounts added by a manual directory sync get neither a password nor a locale; both are
        ' stored as empty strings.
        Admin_AddUser(UserID, FirstName, Surname, EmailAddress, "", "")
    End Sub

    ' The user accounts of an uploaded CSV file with the header UserID,FirstName,Surname,EmailAddress (and
    ' Password for forms accounts); an AD account's UserID is NetBIOS\name of a domain in ADDomains. Rows
    ' that can't be added are described in Failures.
    Public Function ReadUsersCSV(ByVal CSVFile As IO.Stream, ByVal FormsAccounts As Boolean, ByVal Failures As List(Of String)) As DataTable
        Dim Users As New DataTable
        ' The column order fixes where each field lands: UserID is always field 0, and Password,
        ' present only for forms accounts, is field 4, which the checks below rely on.
        For Each Column As String In If(FormsAccounts, {"UserID", "FirstName", "Surname", "EmailAddress", "Password"}, {"UserID", "FirstName", "Surname", "EmailAddress"})
            Users.Columns.Add(Column)
        Next
        Using parser As New FileIO.TextFieldParser(CSVFile)
            parser.SetDelimiters(",")
            parser.HasFieldsEnclosedInQuotes = True
            ' An empty stream has no header to read, so the empty array fails the comparison and
            ' the header failure is the only one reported.
            Dim header() As String = If(parser.EndOfData, New String() {}, parser.ReadFields())
            ' Spaces and case are ignored, so "userid, firstname,surname,emailaddress" passes.
            ' Joining the DataColumns uses their names, which also gives the expected header for
            ' the message.
            If String.Join(",", header).Replace(" ", "").ToLower <> String.Join(",", Users.Columns.Cast(Of DataColumn)).ToLower Then
                Failures.Add("Line 1 is not the header " & String.Join(",", Users.Columns.Cast(Of DataColumn)) & ".")
                Return Users
            End If
            While Not parser.EndOfData
                Dim lineNumber As Long = parser.LineNumber
                Dim problem As String = ""
                Try
                    Dim fields() As String = parser.ReadFields()
                    ' Trimming and lower-casing the UserID make " DOM\Name" and "dom\name" the
                    ' same account for the duplicate checks and the stored row.
                    fields(0) = LCase(fields(0).Trim)
                    ' The count is checked before fields 1, 2 and 4 are indexed, so a short row is
                    ' reported rather than raising an index error.
                    If fields.Length <> Users.Columns.Count Then
                        problem = "has " & fields.Length & " values where the header has " & Users.Columns.Count
                    ElseIf fields(0) = "" Or fields(1) = "" Or fields(2) = "" Or (FormsAccounts AndAlso fields(4) = "") Then
                        problem = "lacks a UserID, FirstName, Surname" & If(FormsAccounts, " or Password", "")
                    ElseIf Not FormsAccounts AndAlso Not (fields(0) Like "?*\?*" AndAlso QueryIfADDomain(Split(fields(0), "\")(0))) Then
                        problem = "UserID '" & fields(0) & "' is not domain\name of an Active Directory domain of the system"
                    ElseIf QueryUser(fields(0)).Rows.Count > 0 Or Users.Rows.Cast(Of DataRow).Any(Function(r) r(0) = fields(0)) Then
                        problem = "UserID '" & fields(0) & "' exists already"
                    Else
                        ' The fields go into the columns by position, in the column order set
                        ' above.
                        Users.Rows.Add(fields)
                    End If
                Catch ex As FileIO.MalformedLineException
                    ' A line the parser can't split, such as one with an unclosed quote, is
                    ' reported, and reading continues with the next line.
                    problem = "cannot be read (" & ex.Message & ")"
                End Try
                If problem <> "" Then Failures.Add("Line " & lineNumber & " " & problem & ".")
            End While
        End Using
        Return Users
    End Function

    Public Function QueryUser(ByVal ParamArray Params() As String) As DataTable
        ' Only the first argument is used, as the UserID to match exactly, so at least one must be
        ' passed.
        Return QueryCoreSql("SELECT * FROM [UserAccounts] WHERE (UserID = ?)", Params(0))
    End Function

    Public Function QueryUsers(ByVal ParamArray Params() As String) As DataTable
        ' One value fills both placeholders: "" makes the first test true and returns every user,
        ' and any other value returns only that user.
        Return QueryCoreSql("SELECT UserID, FirstName, Surname, EmailAddress, Enabled, DateCreated, ExpiryDate, ExpiryType FROM [UserAccounts] WHERE (? = '' OR UserID = ?) ORDER BY FirstName, Surname", Params(0), Params(0))
    End Function

    Public Function QueryUsersForExporting(ByVal ParamArray Params() As String) As DataTable
        ' The same filter as QueryUsers, with CultureInfo added for export.
        Return QueryCoreSql("SELECT UserID, FirstName, Surname, EmailAddress, Enabled, DateCreated, ExpiryDate, ExpiryType, CultureInfo FROM [UserAccounts] WHERE (? = '' OR UserID = ?) ORDER BY FirstName, Surname", Params(0), Params(0))
    End Function

    Public Sub UpdateUserAccount(ByVal UserID As String, ByVal FirstName As String, ByVal Surname As String, ByVal EmailAddress As String, ByVal Locale As String, ByVal NotifyExpiringPasswords As String, ByVal ExpiringPasswordsFrequency As String, ByVal PasswordVisibility As Boolean, ByVal AutoGeneratePasswords As Boolean, ByVal ShowActionsToolbar As String, ByVal ForceTabsPassword As Boolean, ByVal ReceiveDailyAuditReport As String, ByVal DefaultPasswordListTemplate As String, ByVal TabSecurity As String, ByVal TabsAuthenticationType As String, ByVal TabsPassword As String, ByVal EnableSearchStickiness As String, ByVal SecondaryAuthentication As String, ByVal SeparatePassword As String)
        ' Some parameters set columns with other names: ForceTabsPassword sets
        ' AuthenticationOptionMandatory and TabSecurity sets TabsToSecure. Text flags go through
        ' Admin_Bit and numeric text through Val, so "" gives False or 0. IFNULL keeps the stored
        ' SeparatePassword when the bound value is NULL, and UpdateUserAccountForms passes Nothing
        ' here.
        ExecuteCoreSql("UPDATE [UserAccounts] SET FirstName = ?, Surname = ?, EmailAddress = ?, CultureInfo = ?, NotifyExpiringPasswords = ?, ExpiringPasswordsFrequency = ?, PasswordVisibility = ?, AutoGeneratePasswords = ?, ShowActionsToolbar = ?, AuthenticationOptionMandatory = ?, ReceiveDailyAuditReport = ?, DefaultPasswordListTemplate = ?, TabsToSecure = ?, TabsAuthenticationType = ?, TabsPassword = ?, EnableSearchStickiness = ?, SecondaryAuthentication = ?, SeparatePassword = IFNULL(?, SeparatePassword) WHERE (UserID = ?)",
                      FirstName, Surname, EmailAddress, Locale, Admin_Bit(NotifyExpiringPasswords), ExpiringPasswordsFrequency, PasswordVisibility, AutoGeneratePasswords, Val(ShowActionsToolbar), ForceTabsPassword, Admin_Bit(ReceiveDailyAuditReport), Val(DefaultPasswordListTemplate), TabSecurity, Val(TabsAuthenticationType), TabsPassword, Admin_Bit(EnableSearchStickiness), Val(SecondaryAuthentication), SeparatePassword, UserID)
        ' The audit names the account by its new FirstName and Surname.
        AddAuditing("User Account Updated", SignedInUser() & " updated the user account '" & FirstName & " " & Surname & " (" & UserID & ")'.", 0, 0)
    End Sub

    Public Sub UpdateUserAccountForms(ByVal UserID As String, ByVal FirstName As String, ByVal Surname As String, ByVal EmailAddress As String, ByVal Password As String, ByVal Locale As String, ByVal NotifyExpiringPasswords As String, ByVal ExpiringPasswordsFrequency As String, ByVal PasswordVisibility As Boolean, ByVal AutoGeneratePasswords As Boolean, ByVal ShowActionsToolbar As String, ByVal ForceTabsPassword As Boolean, ByVal ReceiveDailyAuditReport As String, ByVal DefaultPasswordListTemplate As String, ByVal TabSecurity As String, ByVal TabsAuthenticationType As String, ByVal TabsPassword As String, ByVal EnableSearchStickiness As String, ByVal SecondaryAuthentication As String)
        ' The password is written in its own statement first; the shared update then writes the
        ' other settings and the single audit record for both.
        ExecuteCoreSql("UPDATE [UserAccounts] SET Password = ? WHERE (UserID = ?)", Password, UserID)
        UpdateUserAccount(UserID, FirstName, Surname, EmailAddress, Locale, NotifyExpiringPasswords, ExpiringPasswordsFrequency, PasswordVisibility, AutoGeneratePasswords, ShowActionsToolbar, ForceTabsPassword, ReceiveDailyAuditReport, DefaultPasswordListTemplate, TabSecurity, TabsAuthenticationType, TabsPassword, EnableSearchStickiness, SecondaryAuthentication, Nothing)
    End Sub

    Public Sub UpdateSeparatePassword(ByVal SeparatePassword As String, ByVal UserID As String, ByVal SecondaryAuthentication As String, ByVal AuthenticationOptionMandatory As String, ByVal TabSecurity As String, ByVal TabsAuthenticationType As String)
        ' The arguments arrive in a different order from the SET list and are rearranged here; no
        ' audit record is written.
        ExecuteCoreSql("UPDATE [UserAccounts] SET SeparatePassword = ?, SecondaryAuthentication = ?, AuthenticationOptionMandatory = ?, TabsToSecure = ?, TabsAuthenticationType = ? WHERE (UserID = ?)", SeparatePassword, Val(SecondaryAuthentication), Admin_Bit(AuthenticationOptionMandatory), TabSecurity, Val(TabsAuthenticationType), UserID)
    End Sub

    Public Sub UpdateTabsPassword(ByVal TabsPassword As String, ByVal UserID As String, ByVal TabsAuthenticationType As String, ByVal AuthenticationOptionMandatory As String, ByVal TabSecurity As String, ByVal SecondaryAuthentication As String)
        ' As in UpdateSeparatePassword, the values are reordered to match the SET list and
        ' converted with Val and Admin_Bit, and nothing is audited.
        ExecuteCoreSql("UPDATE [UserAccounts] SET TabsPassword = ?, TabsAuthenticationType = ?, AuthenticationOptionMandatory = ?, TabsToSecure = ?, SecondaryAuthentication = ? WHERE (UserID = ?)", TabsPassword, Val(TabsAuthenticationType), Admin_Bit(AuthenticationOptionMandatory), TabSecurity, Val(SecondaryAuthentication), UserID)
    End Sub

    Public Sub ToggleAccountStatus(ByVal UserID As String)
        ' The row supplies both the current state and the names the audit record needs.
        Dim dt As DataTable = QueryUser(UserID)
        ' An unknown UserID changes nothing and writes no audit.
        If dt.Rows.Count = 0 Then Exit Sub
        Dim r As DataRow = dt.Rows(0)
        ' The current state picks the opposite call, so the audit names the direction actually
        ' taken.
        If r("Enabled") Then
            DisableUserAccount(UserID, r("FirstName"), r("Surname"), r("EmailAddress"))
        Else
            EnableUserAccount(UserID, r("FirstName"), r("Surname"), r("EmailAddress"))
        End If
    End Sub

    Public Sub EnableUserAccount(ByVal UserID As String, ByVal FirstName As String, ByVal Surname As String, ByVal EmailAddress As String)
        ExecuteCoreSql("UPDATE [UserAccounts] SET Enabled = 1 WHERE (UserID = ?)", UserID)
        AddAuditing("User Account Enabled", SignedInUser() & " enabled the user account '" & FirstName & " " & Surname & " (" & UserID & ")'.", 0, 0)
    End Sub

    Public Sub DisableUserAccount(ByVal UserID As String, ByVal FirstName As String, ByVal Surname As String, ByVal EmailAddress As String)
        ExecuteCoreSql("UPDATE [UserAccounts] SET Enabled = 0 WHERE (UserID = ?)", UserID)
        AddAuditing("User Account Disabled", SignedInUser() & " disabled the user account '" & FirstName & " " & Surname & " (" & UserID & ")'.", 0, 0)
    End Sub

    Public Sub DeleteUserAccount(ByVal UserID As String, ByVal FirstName As String, ByVal Surname As String)
        ' Rows keyed by this UserID are removed from each table in the array, with UserAccounts
        ' last. A new table that holds UserID rows must be added to the array, or its rows for a
        ' deleted user remain.
        For Each t As String In New String() {"SecurityGroupsMembership", "PasswordListsACL", "PasswordsACL", "PasswordListTemplatesACL", "SecurityAdministrators", "FavoritePasswords", "AcceptedUAPs", "GridSettings", "HomePageColumns", "EmailNotificationGroupsMembership", "UserEmailNotifications", "UserAccounts"}
            ExecuteCoreSql("DELETE FROM [" & t & "] WHERE (UserID = ?)", UserID)
        Next
        ' The audit uses the names passed in, because the account row is already gone.
        AddAuditing("User Account Deleted", SignedInUser() & " deleted the user account '" & FirstName & " " & Surname & " (" & UserID & ")'.", 0, 0)
    End Sub

    Public Sub ResetAcceptedUAP(ByVal UserOrSecurityGroup As String, ByVal ID As String)
        ' "User" matches the text UserID; any other type reads ID as a numeric SecurityGroupID
        ' through Val.
        If UserOrSecurityGroup = "User" Then
            ExecuteCoreSql("DELETE FROM [AcceptedUAPs] WHERE (UserID = ?)", ID)
        Else
            ExecuteCoreSql("DELETE FROM [AcceptedUAPs] WHERE (SecurityGroupID = ?)", Val(ID))
        End If
    End Sub

    ' Lists and folders the user reaches, directly or through a security group.
    Public Function ExportUsersPermissionsReport(ByVal UserID As String) As DataTable
        ' The first SELECT gives the user's direct grants, labelled "User Account"; the second
        ' gives grants through each group the user belongs to, labelled with the group name. UNION
        ' drops rows identical in every column, the ORDER BY sorts the combined result, and the
        ' UserID is bound once for each part.
        Return QueryCoreSql("SELECT PasswordLists.PasswordList, PasswordLists.TreePath, PasswordLists.Folder, PasswordListsACL.Permissions, 'User Account' AS GrantedVia " &
                           "FROM [PasswordListsACL] INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = PasswordListsACL.PasswordListID WHERE (PasswordListsACL.UserID = ?) " &
                           "UNION SELECT PasswordLists.PasswordList, PasswordLists.TreePath, PasswordLists.Folder, PasswordListsACL.Permissions, SecurityGroups.SecurityGroupName " &
                           "FROM [SecurityGroupsMembership] INNER JOIN [PasswordListsACL] ON PasswordListsACL.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID " &
                           "INNER JOIN [SecurityGroups] ON SecurityGroups.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID " &
                           "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = PasswordListsACL.PasswordListID WHERE (SecurityGroupsMembership.UserID = ?) ORDER BY TreePath, PasswordList", UserID, UserID)
    End Function

    Public Function QueryHistoricalPasswordActivity(ByVal ParamArray Params() As String) As DataTable
        ' Only this user's audit rows that are tied to a password (PasswordID not 0), newest
        ' first.
        Return QueryCoreSql("SELECT AuditDate, UserID, FirstName, Surname, Activity, Description, IPAddress, PasswordListID, PasswordID FROM [Auditing] WHERE (UserID = ?) AND (PasswordID <> 0) ORDER BY AuditDate DESC", Params(0))
    End Function

    ' Restricted: only users sharing a security group with the signed-in user.
    Public Function SearchForUsers(ByVal SearchString As String, ByVal RestrictUserSearchToCommonGroups As Boolean) As DataTable
        Dim strSQL As String = "SELECT UserID, FirstName, Surname, EmailAddress FROM [UserAccounts] WHERE (FirstName LIKE ? OR Surname LIKE ? OR UserID LIKE ?)"
        ' The search text is wrapped as "%text%", so "smi" matches any name containing it, while
        ' "" gives "%%", which matches any non-NULL value.
        Dim strLike As String = "%" & SearchString & "%"
        If RestrictUserSearchToCommonGroups Then
            ' The self-join takes the groups of the signed-in user (m2) and returns every member
            ' of those groups (m1), the signed-in user included when they belong to any group.
            strSQL &= " AND UserID IN (SELECT m1.UserID FROM [SecurityGroupsMembership] m1 INNER JOIN [SecurityGroupsMembership] m2 ON m1.SecurityGroupID = m2.SecurityGroupID WHERE m2.UserID = ?)"
        End If
        ' The same pattern fills all three LIKE placeholders, and the session UserID follows for
        ' the restricting subquery.
        Return QueryCoreSql(strSQL & " ORDER BY FirstName, Surname", strLike, strLike, strLike, HttpContext.Current.Session("UserID"))
    End Function

    Public Function SearchForSecurityGroups(ByVal SearchString As String, ByVal RestrictUserSearchToCommonGroups As Boolean) As DataTable
        Dim strSQL As String = "SELECT SecurityGroupID, SecurityGroupName, ADSecurityGroup, Description FROM [SecurityGroups] WHERE (SecurityGroupName LIKE ?)"
        If RestrictUserSearchToCommonGroups Then
            ' A restricted search lists only groups the signed-in user is a member of.
            strSQL &= " AND SecurityGroupID IN (SELECT SecurityGroupID FROM [SecurityGroupsMembership] WHERE UserID = ?)"
        End If
        Return QueryCoreSql(strSQL & " ORDER BY SecurityGroupName", "%" & SearchString & "%", HttpContext.Current.Session("UserID"))
    End Function

    Public Sub AddSecurityGroup(ByVal SecurityGroupName As String, ByVal ADSecurityGroup As String, ByVal Description As String, ByVal ADGroup As Boolean, ByVal ADDomainNetBIOS As String, ByVal LastSynchronized As Object, ByVal SecondaryAuthentication As String, ByVal UAPEnabled As String, ByVal UAPDescription As String, ByVal UserAcceptancePolicy As String)
        ' ADSecurityGroup fills the ObjectSID column, with Nothing stored as "", while the ADGroup
        ' flag fills the ADSecurityGroup column. A LastSynchronized that isn't a Date stores a
        ' fixed early date instead, and SecondaryAuthentication and UAPEnabled are converted with
        ' Val and Admin_Bit.
        ExecuteCoreSql("INSERT INTO [SecurityGroups] (SecurityGroupName, ObjectSID, Description, ADSecurityGroup, ADDomainNetBIOS, ADSyncTime, SecondaryAuthentication, UAPEnabled, UAPDescription, UserAcceptancePolicy) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                      SecurityGroupName, If(ADSecurityGroup, ""), Description, ADGroup, ADDomainNetBIOS, If(TypeOf LastSynchronized Is Date, LastSynchronized, #1/1/1900#), Val(SecondaryAuthentication), Admin_Bit(UAPEnabled), UAPDescription, UserAcceptancePolicy)
        AddAuditing("Security Group Added", SignedInUser() & " added the security group '" & SecurityGroupName & "'.", 0, 0)
    End Sub

    Public Sub UpdateSecurityGroup(ByVal SecurityGroupID As Integer, ByVal SecurityGroupName As String, ByVal Description As String, ByVal ADGroup As Boolean, ByVal SecondaryAuthentication As Integer, ByVal UAPEnabled As Boolean, ByVal UAPDescription As String, ByVal UserAcceptancePolicy As String)
        ' Only descriptive and policy columns change; ObjectSID, ADDomainNetBIOS and ADSyncTime
        ' keep their values.
        ExecuteCoreSql("UPDATE [SecurityGroups] SET SecurityGroupName = ?, Description = ?, ADSecurityGroup = ?, SecondaryAuthentication = ?, UAPEnabled = ?, UAPDescription = ?, UserAcceptancePolicy = ? WHERE (SecurityGroupID = ?)",
                      SecurityGroupName, Description, ADGroup, SecondaryAuthentication, UAPEnabled, UAPDescription, UserAcceptancePolicy, SecurityGroupID)
        AddAuditing("Security Group Updated", SignedInUser() & " updated the security group '" & SecurityGroupName & "'.", 0, 0)
    End Sub

    Public Sub DeleteSecurityGroup(ByVal SecurityGroupID As String, ByVal SecurityGroupName As String, ByVal ADSecurityGroup As String)
        ' The group's memberships, grants, administrator rows and accepted policies are removed
        ' before the group itself, all keyed by the numeric SecurityGroupID.
        For Each t As String In New String() {"SecurityGroupsMembership", "PasswordListsACL", "PasswordsACL", "PasswordListTemplatesACL", "SecurityAdministrators", "AcceptedUAPs", "SecurityGroups"}
            ExecuteCoreSql("DELETE FROM [" & t & "] WHERE (SecurityGroupID = ?)", Val(SecurityGroupID))
        Next
        AddAuditing("Security Group Deleted", SignedInUser() & " deleted the security group '" & SecurityGroupName & "'.", 0, 0)
    End Sub

    Public Function QuerySecurityGroups(ByVal ParamArray Params() As String) As DataTable
        ' Each group comes with its member count from a correlated subquery; "" lists every group,
        ' ordered by name.
        Return QueryCoreSql("SELECT SecurityGroups.*, (SELECT COUNT(*) FROM [SecurityGroupsMembership] WHERE SecurityGroupsMembership.SecurityGroupID = SecurityGroups.SecurityGroupID) AS Members FROM [SecurityGroups] WHERE (? = '' OR SecurityGroupID = ?) ORDER BY SecurityGroupName", Params(0), Params(0))
    End Function

    Public Function QuerySecurityGroupMembership(ByVal SecurityGroupID As Integer) As DataTable
        ' Because of the inner join, only memberships whose UserID has an account are listed.
        Return QueryCoreSql("SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress FROM [SecurityGroupsMembership] INNER JOIN [UserAccounts] ON UserAccounts.UserID = SecurityGroupsMembership.UserID WHERE (SecurityGroupsMembership.SecurityGroupID = ?) ORDER BY FirstName, Surname", SecurityGroupID)
    End Function

    Public Sub AddUserToSecurityGroup(ByVal SecurityGroupID As Integer, ByVal SecurityGroupName As String, ByVal DisplayName As String, ByVal UserID As String)
        ' The pair is inserted without a check; QueryIfUserExistsInSecurityGroupsMembership tells
        ' whether it already exists.
        ExecuteCoreSql("INSERT INTO [SecurityGroupsMembership] (SecurityGroupID, UserID) VALUES (?, ?)", SecurityGroupID, UserID)
        AddAuditing("User Account Added to Security Group", SignedInUser() & " added '" & DisplayName & " (" & UserID & ")' to the security group '" & SecurityGroupName & "'.", 0, 0)
    End Sub

    Public Sub RemoveUserFromSecurityGroup(ByVal SecurityGroupID As Integer, ByVal SecurityGroupName As String, ByVal DisplayName As String, ByVal UserID As String)
        ExecuteCoreSql("DELETE FROM [SecurityGroupsMembership] WHERE (SecurityGroupID = ?) AND (UserID = ?)", SecurityGroupID, UserID)
        AddAuditing("User Removed From Security Group", SignedInUser() & " removed '" & DisplayName & " (" & UserID & ")' from the security group '" & SecurityGroupName & "'.", 0, 0)
    End Sub

    Public Function QueryIfSecurityGroupExists(ByVal SecurityGroupName As String) As Boolean
        ' An exact name match across all groups, directory groups included.
        Return QueryCoreSql("SELECT SecurityGroupID FROM [SecurityGroups] WHERE (SecurityGroupName = ?)", SecurityGroupName).Rows.Count > 0
    End Function

    Public Function QueryIfUserExistsInSecurityGroupsMembership(ByVal SecurityGroupID As Integer, ByVal UserID As String) As Boolean
        Return QueryCoreSql("SELECT UserID FROM [SecurityGroupsMembership] WHERE (SecurityGroupID = ?) AND (UserID = ?)", SecurityGroupID, UserID).Rows.Count > 0
    End Function

    Public Function QueryNewADSecurityGroupID(ByVal SecurityGroupName As String, ByVal ADDomainNetBIOS As String) As Integer
        ' Descending ID order puts the newest matching directory group first, so right after
        ' AddSecurityGroup this gives the new group's ID; the result is 0 when nothing matches.
        Dim dt As DataTable = QueryCoreSql("SELECT SecurityGroupID FROM [SecurityGroups] WHERE (SecurityGroupName = ?) AND (ADDomainNetBIOS = ?) AND (ADSecurityGroup = 1) ORDER BY SecurityGroupID DESC", SecurityGroupName, ADDomainNetBIOS)
        If dt.Rows.Count = 0 Then Return 0
        Return dt.Rows(0)("SecurityGroupID")
    End Function

    Public Sub UpdateADSyncTime(ByVal SecurityGroupID As Integer)
        ' The time comes from the database server's clock.
        ExecuteCoreSql("UPDATE [SecurityGroups] SET ADSyncTime = NOW() WHERE (SecurityGroupID = ?)", SecurityGroupID)
    End Sub

    Public Function ExportSecurityGroupsMemberships_Admin() As DataTable
        ' One row per membership; because of the inner joins, groups without members don't appear.
        Return QueryCoreSql("SELECT SecurityGroups.SecurityGroupName, SecurityGroups.ADSecurityGroup, SecurityGroups.ADDomainNetBIOS, UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress FROM [SecurityGroups] INNER JOIN [SecurityGroupsMembership] ON SecurityGroupsMembership.SecurityGroupID = SecurityGroups.SecurityGroupID INNER JOIN [UserAccounts] ON UserAccounts.UserID = SecurityGroupsMembership.UserID ORDER BY SecurityGroupName, FirstName, Surname")
    End Function

    ' One administrator ("" = all), or those whose name contains SearchText. SecurityGroupID is empty for a user.
    Public Function QuerySecurityAdmins(ByVal SecurityAdminID As String, ByVal SearchText As String) As DataTable
        ' NULLIF turns the 0 stored for user administrators into NULL, so their SecurityGroupID
        ' reads as "" after ToString, which the list page's EditRecord handler and add.aspx's
        ' filter depend on. The LEFT JOIN keeps user rows, and IFNULL gives them ADSecurityGroup
        ' 0. A SearchText of "" becomes "%%" and matches every name.
        Return QueryCoreSql("SELECT SecurityAdminID, SecurityAdministrators.UserID, UserSecurityGroup, Role_UserAccounts, Role_SecurityAdministrators, Role_SecurityGroups, Role_PasswordLists, Role_Reporting, Role_ExportPasswords, Role_Auditing, Role_EmailTemplates, Role_PasswordStrengthPolicy, Role_BadPasswords, Role_PasswordGenerator, Role_ADDomains, Role_SystemSettings, Role_EmergencyAccess, Role_Licensing, NULLIF(SecurityAdministrators.SecurityGroupID, 0) AS SecurityGroupID, IFNULL(SecurityGroups.ADSecurityGroup, 0) AS ADSecurityGroup FROM [SecurityAdministrators] LEFT JOIN [SecurityGroups] ON SecurityGroups.SecurityGroupID = SecurityAdministrators.SecurityGroupID WHERE (? = '' OR SecurityAdminID = ?) AND (UserSecurityGroup LIKE ?) ORDER BY UserSecurityGroup",
                           SecurityAdminID, SecurityAdminID, "%" & SearchText & "%")
    End Function

    ' Role "" = any administrator role; else the role column Role_<Role>. Group administrators count for their members.
    Public Function QueryIfSecurityAdmin(ByVal UserID As String, ByVal Role As String) As Boolean
        Dim strSQL As String = "SELECT SecurityAdminID FROM [SecurityAdministrators] WHERE (UserID = ? OR SecurityGroupID IN (SELECT SecurityGroupID FROM [SecurityGroupsMembership] WHERE UserID = ?))"
        ' Role is spliced into the column name, so "Auditing" tests Role_Auditing = 1. The UserID
        ' is bound twice, once for the direct match and once for the membership subquery.
        If Role <> "" Then strSQL &= " AND (Role_" & Role & " = 1)"
        ' One matching row is enough, whether the grant is direct or through any of the user's
        ' groups.
        Return QueryCoreSql(strSQL, UserID, UserID).Rows.Count > 0
    End Function

    Public Sub UpdateSecurityAdministratorRole(ByVal SecurityAdminID As String, ByVal UserSGType As String, ByVal UserSGID As String, ByVal UserOrSecurityGroupName As String, ByVal Role_UserAccounts As Boolean, ByVal Role_SecurityAdministrators As Boolean, ByVal Role_SecurityGroups As Boolean, ByVal Role_PasswordLists As Boolean, ByVal Role_Reporting As Boolean, ByVal Role_ExportPasswords As Boolean, ByVal Role_Auditing As Boolean, ByVal Role_EmailTemplates As Boolean, ByVal Role_PasswordStrengthPolicy As Boolean, ByVal Role_BadPasswords As Boolean, ByVal Role_PasswordGenerator As Boolean, ByVal Role_ADDomains As Boolean, ByVal Role_SystemSettings As Boolean, ByVal Role_EmergencyAccess As Boolean, ByVal Role_Licensing As Boolean)
        ' No SecurityAdminID: the add page's new administrator, a user (UserSGID = UserID) or a security group (its SecurityGroupID)
        If SecurityAdminID = "" Then
            ' A user row stores the UserID with SecurityGroupID 0, and a group row stores "" with
            ' the numeric ID. The value InsertCoreSql returns becomes SecurityAdminID, which the
            ' UPDATE below targets to set the new row's roles.
            SecurityAdminID = InsertCoreSql("INSERT INTO [SecurityAdministrators] (UserID, SecurityGroupID, UserSecurityGroup) VALUES (?, ?, ?)",
                                            If(UserSGType = "User", UserSGID, ""), If(UserSGType = "User", 0, Val(UserSGID)), UserOrSecurityGroupName)
            AddAuditing("Security Administrator Added", SignedInUser() & " made '" & UserOrSecurityGroupName & "' a security administrator.", 0, 0)
        End If
        ' The fifteen role flags are bound in the order of the SET list, which is also the order
        ' in which the add page reads its check boxes; swapping two arguments swaps the roles
        ' saved.
        ExecuteCoreSql("UPDATE [SecurityAdministrators] SET Role_UserAccounts = ?, Role_SecurityAdministrators = ?, Role_SecurityGroups = ?, Role_PasswordLists = ?, Role_Reporting = ?, Role_ExportPasswords = ?, Role_Auditing = ?, Role_EmailTemplates = ?, Role_PasswordStrengthPolicy = ?, Role_BadPasswords = ?, Role_PasswordGenerator = ?, Role_ADDomains = ?, Role_SystemSettings = ?, Role_EmergencyAccess = ?, Role_Licensing = ? WHERE (SecurityAdminID = ?)",
                      Role_UserAccounts, Role_SecurityAdministrators, Role_SecurityGroups, Role_PasswordLists, Role_Reporting, Role_ExportPasswords, Role_Auditing, Role_EmailTemplates, Role_PasswordStrengthPolicy, Role_BadPasswords, Role_PasswordGenerator, Role_ADDomains, Role_SystemSettings, Role_EmergencyAccess, Role_Licensing, Val(SecurityAdminID))
        ' This runs for new and existing administrators alike, so adding one writes both an
        ' "Added" and a "Role Updated" record.
        AddAuditing("Security Administrator Role Updated", SignedInUser() & " updated the roles of the security administrator '" & UserOrSecurityGroupName & "'.", 0, 0)
    End Sub

    Public Function QueryPasswordListTemplates_Admin(ByVal ParamArray Params() As String) As DataTable
        ' "" returns every template, ordered by PasswordList name.
        Return QueryCoreSql("SELECT * FROM [PasswordListTemplates] WHERE (? = '' OR PasswordListTemplateID = ?) ORDER BY PasswordList", Params(0), Params(0))
    End Function

    ' A shared template (no UserID) with the table's defaults, which its edit page then changes.
    Public Function AddPasswordListTemplate(ByVal PasswordList As String, ByVal Description As String) As Integer
        ' Assigning to the function name sets the return value, the new template's ID from
        ' InsertCoreSql; the audit call below leaves it unchanged.
        AddPasswordListTemplate = InsertCoreSql("INSERT INTO [PasswordListTemplates] (PasswordList, Description) VALUES (?, ?)", PasswordList, Description)
        AddAuditing("Template Added", SignedInUser() & " added the password list template '" & PasswordList & "'.", 0, 0)
    End Function

    Public Sub UpdatePasswordListTemplate(ByVal PasswordListTemplateID As Integer, ByVal PasswordList As String, ByVal Description As String, ByVal ImageFileName As String, ByVal Guide As String, ByVal AllowExport As Boolean, ByVal TimeBasedAccessRequired As Boolean, ByVal HandshakeApprovalRequired As Boolean, ByVal PrivatePasswordList As Boolean, ByVal PasswordStrengthPolicyID As String, ByVal PasswordGeneratorID As String, ByVal CodePage As String, ByVal PreventPasswordReuse As Integer, ByVal AuthenticationType As String, ByVal AuthenticationPerSession As Boolean, ByVal Password As String, ByVal PreventExpiryDateModification As Boolean, ByVal ResetExpiryDate As String, ByVal PreventDragDrop As Boolean, ByVal PreventBadPasswordUse As Boolean, ByVal ProvideAccessReason As Boolean)
        ' Password fills AuthenticationPassword. The policy, generator, authentication type and
        ' expiry reset arrive as text and are stored as numbers through Val.
        ExecuteCoreSql("UPDATE [PasswordListTemplates] SET PasswordList = ?, Description = ?, ImageFileName = ?, Guide = ?, AllowExport = ?, TimeBasedAccessRequired = ?, HandshakeApprovalRequired = ?, PrivatePasswordList = ?, PasswordStrengthPolicyID = ?, PasswordGeneratorID = ?, CodePage = ?, PreventPasswordReuse = ?, AuthenticationType = ?, AuthenticationPerSession = ?, AuthenticationPassword = ?, PreventExpiryDateModification = ?, ResetExpiryDate = ?, PreventDragDrop = ?, PreventBadPasswordUse = ?, ProvideAccessReason = ? WHERE (PasswordListTemplateID = ?)",
                      PasswordList, Description, ImageFileName, Guide, AllowExport, TimeBasedAccessRequired, HandshakeApprovalRequired, PrivatePasswordList, Val(PasswordStrengthPolicyID), Val(PasswordGeneratorID), CodePage, PreventPasswordReuse, Val(AuthenticationType), AuthenticationPerSession, Password, PreventExpiryDateModification, Val(ResetExpiryDate), PreventDragDrop, PreventBadPasswordUse, ProvideAccessReason, PasswordListTemplateID)
        AddAuditing("Template Updated", SignedInUser() & " updated the password list template '" & PasswordList & "'.", 0, 0)
    End Sub

    Public Sub UpdatePasswordListTemplateCustomisations(ByVal PasswordListTemplateID As Integer, ByVal UserName_Visible As Boolean, ByVal UserName_Required As Boolean, ByVal Description_Visible As Boolean, ByVal Description_Required As Boolean, ByVal GenericField1_Visible As Boolean, ByVal GenericField1_Required As Boolean, ByVal GenericField2_Visible As Boolean, ByVal GenericField2_Required As Boolean, ByVal GenericField3_Visible As Boolean, ByVal GenericField3_Required As Boolean, ByVal AccountType_Visible As Boolean, ByVal AccountType_Required As Boolean, ByVal URL_Visible As Boolean, ByVal URL_Required As Boolean, ByVal Password_Visible As Boolean, ByVal Password_Required As Boolean, ByVal PasswordStrength_Visible As Boolean, ByVal ExpiryDate_Visible As Boolean, ByVal ExpiryDate_Required As Boolean, ByVal Notes_Visible As Boolean, ByVal Notes_Required As Boolean, ByVal GenericField1_Label As String, ByVal GenericField2_Label As String, ByVal GenericField3_Label As String)
        ' REPLACE INTO deletes any row with the same key and inserts this one, so one call creates
        ' or overwrites the template's customisations; nothing is audited.
        ExecuteCoreSql("REPLACE INTO [PasswordListTemplateCustomisations] (PasswordListTemplateID, UserName_Visible, UserName_Required, Description_Visible, Description_Required, GenericField1_Visible, GenericField1_Required, GenericField2_Visible, GenericField2_Required, GenericField3_Visible, GenericField3_Required, AccountType_Visible, AccountType_Required, URL_Visible, URL_Required, Password_Visible, Password_Required, PasswordStrength_Visible, ExpiryDate_Visible, ExpiryDate_Required, Notes_Visible, Notes_Required, GenericField1_Label, GenericField2_Label, GenericField3_Label) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                      PasswordListTemplateID, UserName_Visible, UserName_Required, Description_Visible, Description_Required, GenericField1_Visible, GenericField1_Required, GenericField2_Visible, GenericField2_Required, GenericField3_Visible, GenericField3_Required, AccountType_Visible, AccountType_Required, URL_Visible, URL_Required, Password_Visible, Password_Required, PasswordStrength_Visible, ExpiryDate_Visible, ExpiryDate_Required, Notes_Visible, Notes_Required, GenericField1_Label, GenericField2_Label, GenericField3_Label)
    End Sub

    Public Sub DeletePasswordListTemplate(ByVal PasswordListTemplateID As String, ByVal PasswordListTemplate As String)
        ' ACL and customisation rows are removed before the template row they belong to.
        For Each t As String In New String() {"PasswordListTemplatesACL", "PasswordListTemplateCustomisations", "PasswordListTemplates"}
            ExecuteCoreSql("DELETE FROM [" & t & "] WHERE (PasswordListTemplateID = ?)", Val(PasswordListTemplateID))
        Next
        AddAuditing("Template Deleted", SignedInUser() & " deleted the password list template '" & PasswordListTemplate & "'.", 0, 0)
    End Sub

    Public Function QueryEmailTemplate(ByVal EmailTemplateID As String) As DataTable
        ' Val turns a non-numeric ID into 0.
        Return QueryCoreSql("SELECT * FROM [EmailTemplates] WHERE (EmailTemplateID = ?)", Val(EmailTemplateID))
    End Function

    Public Function QueryEmailTemplates_Admin() As DataTable
        ' Only the columns the list grid shows, ordered by Category.
        Return QueryCoreSql("SELECT EmailTemplateID, Category, EmailSubject, Enabled FROM [EmailTemplates] ORDER BY Category")
    End Function

    ' Turns an e-mail template on or off, and the signed-in session's switch of its Category with it.
    Public Sub ToggleEmailTemplateStatus(ByVal EmailTemplateID As String)
        ' 1 - Enabled flips 0 to 1 and 1 to 0 in one statement, without reading the old value
        ' first.
        ExecuteCoreSql("UPDATE [EmailTemplates] SET Enabled = 1 - Enabled WHERE (EmailTemplateID = ?)", Val(EmailTemplateID))
        ' The row is read back to learn the new state; Rows(0) requires the template to exist.
        Dim dr As DataRow = QueryEmailTemplate(EmailTemplateID).Rows(0)
        ' The Session key is the Category text itself, so only the session that toggled sees the
        ' change at once.
        HttpContext.Current.Session(dr("Category").ToString) = dr("Enabled")
        ' The audit verb comes from the new state: 1 gives "enabled" and 0 gives "disabled".
        AddAuditing("Email Template Updated", SignedInUser() & If(dr("Enabled"), " enabled", " disabled") & " the email template '" & dr("Category") & "'.", 0, 0)
    End Sub

    Public Sub UpdateEmailTemplate(ByVal EmailTemplateID As Integer, ByVal Category As String, ByVal EmailSubject As String, ByVal EmailBody As String)
        ' Category is used only for the audit text; the stored Category doesn't change.
        ExecuteCoreSql("UPDATE [EmailTemplates] SET EmailSubject = ?, EmailBody = ? WHERE (EmailTemplateID = ?)", EmailSubject, EmailBody, EmailTemplateID)
        AddAuditing("Email Template Updated", SignedInUser() & " updated the email template '" & Category & "'.", 0, 0)
    End Sub

    ' (Nothing, Nothing) goes back to the standard logo.
    Public Sub UpdateCustomLogo(ByVal CustomLogoFileName As String, ByVal CustomLogo() As Byte)
        ' With no WHERE, every SystemSettings row is updated. A Nothing file name is stored as "",
        ' and the image is stored as passed.
        ExecuteCoreSql("UPDATE [SystemSettings] SET CustomLogoFileName = ?, CustomLogoImage = ?", If(CustomLogoFileName, ""), CustomLogo)
        ' Only the current session's logo name changes here.
        HttpContext.Current.Session("CustomLogoFileName") = If(CustomLogoFileName, "")
    End Sub

    Public Function QueryUserAccountPolicies_Admin(ByVal ParamArray Params() As String) As DataTable
        ' "" returns every policy, ordered by PolicyName.
        Return QueryCoreSql("SELECT * FROM [UserAccountPolicies] WHERE (? = '' OR UserAccountPolicyID = ?) ORDER BY PolicyName", Params(0), Params(0))
    End Function

    Public Sub UpdateUserAccountPolicy(ByVal UserAccountPolicyID As Integer, ByVal PolicyName As String, ByVal PolicyDescription As String, ByVal PasswordVisibility As String, ByVal AutoGeneratePasswords As String, ByVal EnableSearchStickiness As String, ByVal ShowActionsToolbar As String, ByVal ClickToOpenNavMenu As String, ByVal Locale As String, ByVal AuthenticationOption As String, ByVal Passwords_ShowHeader As String, ByVal Passwords_ShowFilters As String, ByVal RecentActivity_ShowHeader As String, ByVal RecentActivity_Visible As String, ByVal PagerStyle As String, ByVal Charts_Visible As String, ByVal HideFavoritePasswords As String, ByVal Statistics_Visible As String, ByVal StatisticsGraphType As String, ByVal StatisticsGraphStacked As String, ByVal StatisticsGraphTheme As String)
        ' Values are stored as given, without Admin_Bit or Val. Locale goes to CultureInfo, and
        ' the Passwords_ and RecentActivity_ arguments go to the P_ and RA_ columns; nothing is
        ' audited.
        ExecuteCoreSql("UPDATE [UserAccountPolicies] SET PolicyName = ?, PolicyDescription = ?, PasswordVisibility = ?, AutoGeneratePasswords = ?, EnableSearchStickiness = ?, ShowActionsToolbar = ?, ClickToOpenNavMenu = ?, CultureInfo = ?, AuthenticationOption = ?, P_ShowHeader = ?, P_ShowFilters = ?, RA_ShowHeader = ?, RA_Visible = ?, PagerStyle = ?, Charts_Visible = ?, HideFavoritePasswords = ?, Statistics_Visible = ?, StatisticsGraphType = ?, StatisticsGraphStacked = ?, StatisticsGraphTheme = ? WHERE (UserAccountPolicyID = ?)",
                      PolicyName, PolicyDescription, PasswordVisibility, AutoGeneratePasswords, EnableSearchStickiness, ShowActionsToolbar, ClickToOpenNavMenu, Locale, AuthenticationOption, Passwords_ShowHeader, Passwords_ShowFilters, RecentActivity_ShowHeader, RecentActivity_Visible, PagerStyle, Charts_Visible, HideFavoritePasswords, Statistics_Visible, StatisticsGraphType, StatisticsGraphStacked, StatisticsGraphTheme, UserAccountPolicyID)
    End Sub

    ' Saves the system settings page and reloads the Session keys it changed.
    Public Sub UpdateSystemSettings(ByVal Locale As String, ByVal InactivityTimeout As String, ByVal DailyTasksSchedule As String, ByVal NewPasswordListPermissions As String, ByVal MailServer As String, ByVal MailServerPort As String, ByVal MB_SMTPAddress As String, ByVal MB_SendViaMB As String, ByVal MB_UserName As String, ByVal MB_Password As String, ByVal MB_DomainName As String, ByVal ScramblePadMinPinLength As Integer, ByVal ADSyncAutoAddUsers As String, ByVal ADSyncSchedule As String, ByVal UAPOption As String, ByVal UserAcceptancePolicy As String, ByVal BadPasswordStrengthIndicator As String, ByVal UseRegExMatchingBadPasswords As String, ByVal RestrictUserSearchToCommonGroups As String, ByVal CheckForNewUpdates As String, ByVal ShowNewBuildsTo As String, ByVal SecondaryAuthentication As String, ByVal FailedLoginAttemptsAlert As String, ByVal AutoClearClipboard As String, ByVal AutoListAdminAccess As String, ByVal ProxyServer As String, ByVal ExportPrivatePasswordLists As String, ByVal AutoHidePasswords As String, ByVal AutoHidePasswordsComplexity As String, ByVal AutoHidePasswordsLength As String, ByVal AlertExportedPasswords As String, ByVal RecentActivitySettings As String, ByVal Permissions As String, ByVal GuestCanCreatePasswords As String, ByVal SyncADEnabledStatus As String, ByVal SyncADDeleteStatus As String, ByVal AllowAuditPurging As String, ByVal SyncLinkedPasswordDeleteStatus As String, ByVal ProxyUserName As String, ByVal ProxyPassword As String, ByVal HACheckForImages As String, ByVal CodePage As String, ByVal ConflictingAuthentication As String, ByVal SGPolicyAlertOption As String, ByVal SendAccessRequestsTo As String, ByVal PasswordMaskingLength As String, ByVal WindowsSyncUserID As String, ByVal WindowsSyncPassword As String, ByVal SendAuditLogTamperAlertsTo As String, ByVal GlobalAuthenticationMandatory As String, ByVal HideFieldsRequestAccess As String, ByVal ExcessiveEvents As String, ByVal ExcessiveMinutes As String, ByVal AutoPopManualUserID As String, ByVal SyslogServer As String, ByVal SyslogServerPort As String, ByVal CopyMoveForViewAccess As String, ByVal CopyMoveViewAllLists As String, ByVal AllowMultiplePermissions As String, ByVal AllowViewPasswordListPermissions As String)
        ' Arguments and columns follow the same order, though some names differ: UAPOption sets
        ' PolicyAlertOption, SecondaryAuthentication sets GlobalSecondaryAuthentication,
        ' RecentActivitySettings sets ShowRecentActivityGridTo, and Permissions sets
        ' ModifyPermissions. Text flags pass through Admin_Bit and numeric text through Val, and
        ' with no WHERE every row is updated.
        ExecuteCoreSql("UPDATE [SystemSettings] SET CultureInfo = ?, InactivityTimeout = ?, DailyTasksSchedule = ?, NewPasswordListPermissions = ?, MailServer = ?, MailServerPort = ?, MB_SMTPAddress = ?, MB_SendViaMB = ?, MB_UserName = ?, MB_Password = ?, MB_DomainName = ?, ScramblePadMinPinLength = ?, " &
                      "ADSyncAutoAddUsers = ?, ADSyncSchedule = ?, PolicyAlertOption = ?, UserAcceptancePolicy = ?, BadPasswordStrengthIndicator = ?, UseRegExMatchingBadPasswords = ?, RestrictUserSearchToCommonGroups = ?, CheckForNewUpdates = ?, ShowNewBuildsTo = ?, GlobalSecondaryAuthentication = ?, FailedLoginAttemptsAlert = ?, AutoClearClipboard = ?, " &
                      "AutoListAdminAccess = ?, ProxyServer = ?, ExportPrivatePasswordLists = ?, AutoHidePasswords = ?, AutoHidePasswordsComplexity = ?, AutoHidePasswordsLength = ?, AlertExportedPasswords = ?, ShowRecentActivityGridTo = ?, ModifyPermissions = ?, GuestCanCreatePasswords = ?, SyncADEnabledStatus = ?, SyncADDeleteStatus = ?, " &
                      "AllowAuditPurging = ?, SyncLinkedPasswordDeleteStatus = ?, ProxyUserName = ?, ProxyPassword = ?, HACheckForImages = ?, CodePage = ?, ConflictingAuthentication = ?, SGPolicyAlertOption = ?, SendAccessRequestsTo = ?, PasswordMaskingLength = ?, WindowsSyncUserID = ?, WindowsSyncPassword = ?, " &
                      "SendAuditLogTamperAlertsTo = ?, GlobalAuthenticationMandatory = ?, HideFieldsRequestAccess = ?, ExcessiveEvents = ?, ExcessiveMinutes = ?, AutoPopManualUserID = ?, SyslogServer = ?, SyslogServerPort = ?, CopyMoveForViewAccess = ?, CopyMoveViewAllLists = ?, AllowMultiplePermissions = ?, AllowViewPasswordListPermissions = ?",
                      Locale, Val(InactivityTimeout), DailyTasksSchedule, NewPasswordListPermissions, MailServer, Val(MailServerPort), MB_SMTPAddress, Admin_Bit(MB_SendViaMB), MB_UserName, MB_Password, MB_DomainName, ScramblePadMinPinLength,
                      Admin_Bit(ADSyncAutoAddUsers), ADSyncSchedule, UAPOption, UserAcceptancePolicy, Val(BadPasswordStrengthIndicator), Admin_Bit(UseRegExMatchingBadPasswords), Admin_Bit(RestrictUserSearchToCommonGroups), Val(CheckForNewUpdates), Val(ShowNewBuildsTo), Val(SecondaryAuthentication), FailedLoginAttemptsAlert, Val(AutoClearClipboard),
                      AutoListAdminAccess, ProxyServer, Admin_Bit(ExportPrivatePasswordLists), AutoHidePasswords, AutoHidePasswordsComplexity, AutoHidePasswordsLength, AlertExportedPasswords, RecentActivitySettings, Permissions, Admin_Bit(GuestCanCreatePasswords), Admin_Bit(SyncADEnabledStatus), Val(SyncADDeleteStatus),
                      Admin_Bit(AllowAuditPurging), Admin_Bit(SyncLinkedPasswordDeleteStatus), ProxyUserName, ProxyPassword, HACheckForImages, CodePage, Admin_Bit(ConflictingAuthentication), SGPolicyAlertOption, SendAccessRequestsTo, PasswordMaskingLength, WindowsSyncUserID, WindowsSyncPassword,
                      SendAuditLogTamperAlertsTo, Admin_Bit(GlobalAuthenticationMandatory), HideFieldsRequestAccess, Val(ExcessiveEvents), Val(ExcessiveMinutes), Admin_Bit(AutoPopManualUserID), SyslogServer, SyslogServerPort, Admin_Bit(CopyMoveForViewAccess), Admin_Bit(CopyMoveViewAllLists), Admin_Bit(AllowMultiplePermissions), Admin_Bit(AllowViewPasswordListPermissions))
        ' This runs after the UPDATE, so the values it reads are the ones just saved.
        QuerySystemSettings()
    End Sub

    Public Function QueryWindowsSyncAccountDetails() As DataTable
        Return QueryCoreSql("SELECT WindowsSyncUserID, WindowsSyncPassword FROM [SystemSettings]")
    End Function

    Public Sub UpdateProxyBuildCheckingDetails(ByVal CheckForNewUpdates As Integer, ByVal ProxyServer As String, ByVal ProxyUserName As String, ByVal ProxyPassword As String)
        ExecuteCoreSql("UPDATE [SystemSettings] SET CheckForNewUpdates = ?, ProxyServer = ?, ProxyUserName = ?, ProxyPassword = ?", CheckForNewUpdates, ProxyServer, ProxyUserName, ProxyPassword)
        ' As in UpdateSystemSettings, QuerySystemSettings follows so the new values are read back
        ' at once.
        QuerySystemSettings()
    End Sub

    ' Recent activity of one password list, or of one of its passwords (SearchString: its PasswordID, "" = all).
    ' From the Auditing tab (AuditingSource "Auditing") the records of the lists and passwords the user may see (or of one
    ' list); both narrowed to one activity type and to dates ("yyyy-MM-dd", the end date whole) when given.
    Public Function QueryAuditing(ByVal PasswordListID As Integer, ByVal SearchString As String, ByVal ActivityType As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal AuditingSource As String) As DataTable
        Dim strSQL As String = "SELECT AuditID, AuditDate, UserID, FirstName, Surname, Activity, Description, IPAddress, PasswordListID, PasswordID FROM [Auditing] WHERE (? = '' OR PasswordID = ?)"
        ' The values list grows alongside the SQL, with each clause adding its values in
        ' placeholder order, so a clause appended without its value shifts every later binding. A
        ' SearchString of "" passes the first test; otherwise PasswordID must equal
        ' Val(SearchString).
        Dim values As New List(Of Object) From {SearchString, Val(SearchString)}
        ' Recent-activity callers are always limited to one list. From the Auditing tab, a
        ' PasswordListID of 0 means every list the user may see.
        If AuditingSource <> "Auditing" Or PasswordListID <> 0 Then strSQL &= " AND (PasswordListID = ?)" : values.Add(PasswordListID)
        If AuditingSource = "Auditing" Then
            ' ListsACLForUser is used once per subquery, and four copies of the signed-in UserID
            ' fill the placeholders it brings.
            strSQL &= " AND (PasswordListID IN (SELECT ACL.PasswordListID FROM [PasswordListsACL] ACL WHERE " & ListsACLForUser & ") OR PasswordID IN (SELECT ACL.PasswordID FROM [PasswordsACL] ACL WHERE " & ListsACLForUser & "))"
            values.AddRange(New Object() {SignedInUserID(), SignedInUserID(), SignedInUserID(), SignedInUserID()})
        End If
        If ActivityType <> "" Then strSQL &= " AND (Activity = ?)" : values.Add(ActivityType)
        If BeginDate <> "" Then strSQL &= " AND (AuditDate >= ?)" : values.Add(BeginDate)
        ' Adding one day and comparing with < keeps the whole end day: an end date d includes rows
        ' up to just before midnight after d.
        If EndDate <> "" Then strSQL &= " AND (AuditDate < DATE_ADD(?, INTERVAL 1 DAY))" : values.Add(EndDate)
        ' AuditID breaks ties between rows with the same timestamp.
        Return QueryCoreSql(strSQL & " ORDER BY AuditDate DESC, AuditID DESC", values.ToArray())
    End Function

    ' QueryType "Password Lists" = events of lists (one list when PasswordListID is set); else the administrators' events (no list).
    ' Dates are "yyyy-M-d" strings, "" or Nothing; the end date counts whole.
    Public Function QueryAuditing_Admin(ByVal PasswordListID As String, ByVal ActivityType As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal QueryType As String) As DataTable
        Dim strSQL As String = "SELECT AuditID, AuditDate, UserID, FirstName, Surname, IPAddress, Activity, Description, PasswordListID, PasswordID FROM [Auditing] WHERE "
        Dim values As New List(Of Object)
        If QueryType = "Password Lists" Then
            ' PasswordListID 0 marks events not tied to a list, so each query type takes one side
            ' of that divide.
            strSQL &= "(PasswordListID <> 0)"
            ' A list ID given as text is bound as a number through Val.
            If PasswordListID <> "" Then strSQL &= " AND (PasswordListID = ?)" : values.Add(Val(PasswordListID))
        Else
            strSQL &= "(PasswordListID = 0)"
        End If
        If ActivityType <> "" Then strSQL &= " AND (Activity = ?)" : values.Add(ActivityType)
        ' The date text is bound as given; "" or Nothing skips the condition, since Visual Basic
        ' compares Nothing as equal to "".
        If BeginDate <> "" Then strSQL &= " AND (AuditDate >= ?)" : values.Add(BeginDate)
        If EndDate <> "" Then strSQL &= " AND (AuditDate < DATE_ADD(?, INTERVAL 1 DAY))" : values.Add(EndDate)
        Return QueryCoreSql(strSQL & " ORDER BY AuditDate DESC, AuditID DESC", values.ToArray())
    End Function

    ' "General" = events outside password lists, "Passwords" = events of lists and passwords.
    Public Function QueryAuditing_Admin_Reporting(ByVal ReportType As String) As DataTable
        ' Only "General" picks = 0; any other ReportType, not only "Passwords", gives the list
        ' events.
        Return QueryCoreSql("SELECT AuditDate, UserID, FirstName, Surname, IPAddress, Activity, Description, PasswordListID, PasswordID FROM [Auditing] WHERE (PasswordListID " & If(ReportType = "General", "=", "<>") & " 0) ORDER BY AuditDate DESC")
    End Function

    Public Function ExportAllAuditRecords() As DataTable
        ' Every audit row, newest first, with no filter.
        Return QueryCoreSql("SELECT AuditDate, UserID, FirstName, Surname, IPAddress, Activity, Description, PasswordListID, PasswordID FROM [Auditing] ORDER BY AuditDate DESC")
    End Function

    ' "0" = all, "1".."5" = older than 3 or 6 months, 1, 2 or 3 years. Purged rows are not tampering:
    ' the copies the delete trigger keeps of them go too.
    Public Sub PurgeAuditRecords(ByVal PurgeAuditValue As String)
        Dim strWhere As String = ""
        ' The value indexes this array: "1" gives 3 months, "3" gives 12 and "5" gives 36, while
        ' "0" skips the condition so that every row goes.
        Dim intMonths() As Integer = {0, 3, 6, 12, 24, 36}
        ' The interval counts back from the database's NOW() at the time of the delete.
        If PurgeAuditValue <> "0" Then strWhere = " AND (AuditDate < DATE_SUB(NOW(), INTERVAL " & intMonths(CInt(PurgeAuditValue)) & " MONTH))"
        ' The database's own time is taken before the delete, so the next statement can single out
        ' the copies the trigger makes during this purge.
        Dim dtStart As Date = QueryCoreSql("SELECT NOW() AS Started").Rows(0)(0)
        ExecuteCoreSql("DELETE FROM [Auditing] WHERE (1 = 1)" & strWhere)
        ' Copies deleted since the start and meeting the same AuditDate condition are removed;
        ' copies from earlier deletions remain for the tamper report.
        ExecuteCoreSql("DELETE FROM [AuditingDeleted] WHERE (DateDeleted >= ?)" & strWhere, dtStart)
    End Sub

    ' True when the GUID copy (date¿user¿first¿surname¿activity¿description¿ip¿listID¿passwordID) no longer matches the row.
    Private Function Admin_AuditRowModified(ByVal r As DataRow) As Boolean
        ' GUID holds the row's values joined with "¿"; a value with fewer than nine parts can't be
        ' checked and counts as modified.
        Dim parts() As String = r("GUID").ToString.Split("¿"c)
        If parts.Length < 9 Then Return True
        Dim dtCopy As Date
        ' The stored date is tried in the invariant culture first, then in the current culture; a
        ' date neither can read counts as modified.
        If Not Date.TryParse(parts(0), Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dtCopy) AndAlso Not Date.TryParse(parts(0), dtCopy) Then Return True
        ' Differences under one second are tolerated: a copy 0.4 seconds off passes, and one a
        ' full second off fails.
        If Math.Abs((dtCopy - CDate(r("AuditDate"))).TotalSeconds) >= 1 Then Return True
        Dim fields() As String = {"UserID", "FirstName", "Surname", "Activity", "Description", "IPAddress", "PasswordListID", "PasswordID"}
        For i As Integer = 0 To 7
            ' Each remaining part is compared as text with its column in the listed order, so part
            ' 1 is UserID and part 8 is PasswordID.
            If parts(i + 1) <> r(fields(i)).ToString Then Return True
        Next
        Return False
    End Function

    ' "" = every record not yet ignored that was modified (IssueType 0) or deleted (IssueType 1); an AuditID = that audit row.
    Public Function QueryAuditLogTamperRecords(ByVal AuditID As String) As DataTable
        ' With an AuditID, the full Auditing row comes back whether or not it was tampered with.
        If AuditID <> "" Then Return QueryCoreSql("SELECT * FROM [Auditing] WHERE (AuditID = ?)", Val(AuditID))
        ' Every Auditing row not yet marked as investigated is loaded with IssueType 0 and its
        ' GUID copy; the loop below keeps only rows whose copy no longer matches.
        Dim dt As DataTable = QueryCoreSql("SELECT AuditID, AuditDate, UserID, FirstName, Surname, IPAddress, Activity, Description, PasswordListID, PasswordID, GUID, 0 AS IssueType FROM [Auditing] WHERE (TamperIgnored = 0)")
        ' Select() returns an array of the rows, so removing unmodified rows from the table
        ' doesn't disturb the loop.
        For Each r As DataRow In dt.Select()
            If Not Admin_AuditRowModified(r) Then dt.Rows.Remove(r)
        Next
        ' Copies of deleted rows join as IssueType 1; both queries select the same columns, so
        ' Merge lines them up.
        dt.Merge(QueryCoreSql("SELECT AuditID, AuditDate, UserID, FirstName, Surname, IPAddress, Activity, Description, PasswordListID, PasswordID, GUID, 1 AS IssueType FROM [AuditingDeleted] WHERE (Ignored = 0)"))
        dt.DefaultView.Sort = "AuditDate DESC"
        ' Sorting the view and copying it returns a new table, newest first across both kinds of
        ' issue.
        Return dt.DefaultView.ToTable()
    End Function

    ' Marks records as investigated: (AuditID, IssueType) one record, ("", "0") all modified, ("", "1") all deleted.
    Public Sub IgnoreAuditTeamperRecord(ByVal AuditID As String, ByVal IssueType As String)
        If AuditID <> "" Then
            ' IssueType "1" marks the kept copy of a deleted row; any other value marks the
            ' Auditing row itself.
            If IssueType = "1" Then
                ExecuteCoreSql("UPDATE [AuditingDeleted] SET Ignored = 1 WHERE (AuditID = ?)", Val(AuditID))
            Else
                ExecuteCoreSql("UPDATE [Auditing] SET TamperIgnored = 1 WHERE (AuditID = ?)", Val(AuditID))
            End If
        ElseIf IssueType = "1" Then
            ' All deleted copies are marked in one statement.
            ExecuteCoreSql("UPDATE [AuditingDeleted] SET Ignored = 1")
        Else
            ' Only rows found modified right now are marked, so unchanged rows stay unmarked and
            ' would still be reported if altered later.
            For Each r As DataRow In QueryAuditLogTamperRecords("").Select("IssueType = 0")
                ExecuteCoreSql("UPDATE [Auditing] SET TamperIgnored = 1 WHERE (AuditID = ?)", r("AuditID"))
            Next
        End If
    End Sub

    Public Function QueryBackupSettings() As DataTable
        Return QueryCoreSql("SELECT BackupsToKeep, BackupInterval, BackupStartTime, BackupFilePath, BackupUsername, BackupPassword, EnableSchedule FROM [SystemSettings]")
    End Function

    Public Sub UpdateBackupSettings(ByVal BackupsToKeep As String, ByVal BackupInterval As String, ByVal StartTime As String, ByVal BackupPath As String, ByVal BackupUsername As String, ByVal BackupPassword As String, ByVal EnableSchedule As Boolean)
        ' Counts arrive as text and go through Val, the start time is stored as text, and with no
        ' WHERE every row is updated.
        ExecuteCoreSql("UPDATE [SystemSettings] SET BackupsToKeep = ?, BackupInterval = ?, BackupStartTime = ?, BackupFilePath = ?, BackupUsername = ?, BackupPassword = ?, EnableSchedule = ?", Val(BackupsToKeep), Val(BackupInterval), StartTime, BackupPath, BackupUsername, BackupPassword, EnableSchedule)
    End Sub

    ' The backups made (newest first), as the upgrade's first step and the backups page record them.
    Public Function QueryBackupStatus() As DataTable
        ' BackupStatusID orders backups recorded at the same moment.
        Return QueryCoreSql("SELECT BackupStatusID, BackupDate, DBBackupName, WebBackupName, BackupDetail, BackupStatus FROM [BackupStatus] ORDER BY BackupDate DESC, BackupStatusID DESC")
    End Function

    Public Sub AddBackupStatus(ByVal DBBackupName As String, ByVal WebBackupName As String, ByVal BackupDetail As String, ByVal BackupStatus As Boolean)
        ' Now() here reads the web server's clock, unlike the NOW() used in SQL elsewhere in this
        ' module.
        ExecuteCoreSql("INSERT INTO [BackupStatus] (BackupDate, DBBackupName, WebBackupName, BackupDetail, BackupStatus) VALUES (?, ?, ?, ?, ?)", Now(), DBBackupName, WebBackupName, BackupDetail, BackupStatus)
    End Sub

    Public Function QueryStatistics() As DataTable
        ' One row of counts: passwords flagged Deleted are left out, expired means an ExpiryDate
        ' before now, and only lists with Folder = 0 are counted, not folders.
        Return QueryCoreSql("SELECT (SELECT COUNT(*) FROM [UserAccounts]) AS Users, (SELECT COUNT(*) FROM [Passwords] WHERE Deleted = 0) AS SharedPasswords, " &
                           "(SELECT COUNT(*) FROM [Passwords] WHERE Deleted = 0 AND ExpiryDate < NOW()) AS ExpiredSharedPasswords, (SELECT COUNT(*) FROM [PasswordLists] WHERE Folder = 0) AS SharedPasswordLists, " &
                           "(SELECT COUNT(*) FROM [SecurityAdministrators]) AS SecurityAdministrators, (SELECT COUNT(*) FROM [Auditing]) AS AuditEvents")
    End Function

    ' Each password with its strength (0-4) under its list's strength policy and whether it meets the policy's compliance level.
    Public Function PasswordStrengthReport_Admin(ByVal ParamArray Params() As String) As DataTable
        ' The inner joins leave out passwords whose list has no matching strength policy.
        Dim dt As DataTable = QueryCoreSql("SELECT Passwords.PasswordID, Passwords.PasswordListID, PasswordLists.PasswordList, PasswordLists.TreePath, Passwords.Title, Passwords.UserName, Passwords.Password, PasswordStrengthPolicies.PolicyName, PasswordStrengthPolicies.PasswordStrengthCompliance, " &
                                          "PasswordStrengthPolicies.CalculationWeightings, PasswordStrengthPolicies.PreferredPasswordLength, PasswordStrengthPolicies.MinimumLowerCaseCharacters, PasswordStrengthPolicies.MinimumNumericCharacters, PasswordStrengthPolicies.MinimumSymbolCharacters, PasswordStrengthPolicies.MinimumUpperCaseCharacters, PasswordStrengthPolicies.RequiresUpperAndLowerCase " &
                                          "FROM [Passwords] INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID INNER JOIN [PasswordStrengthPolicies] ON PasswordStrengthPolicies.PasswordStrengthPolicyID = PasswordLists.PasswordStrengthPolicyID WHERE (Passwords.Deleted = 0) ORDER BY TreePath, PasswordList, Title")
        ' The two computed columns are added before the loop fills them row by row.
        dt.Columns.Add("PasswordStrength", GetType(Integer))
        dt.Columns.Add("Compliant", GetType(Boolean))
        For Each r As DataRow In dt.Rows
            ' getPasswordStrength receives the password text together with the weightings and
            ' minimums of the policy on the same row.
            r("PasswordStrength") = getPasswordStrength(r("Password").ToString, r("CalculationWeightings"), r("PreferredPasswordLength"), r("MinimumLowerCaseCharacters"), r("MinimumNumericCharacters"), r("MinimumSymbolCharacters"), r("MinimumUpperCaseCharacters"), r("RequiresUpperAndLowerCase"))
            ' A password is compliant when its computed strength reaches the policy's
            ' PasswordStrengthCompliance: strength 3 against a level of 3 is compliant, and 2 is
            ' not.
            r("Compliant") = r("PasswordStrength") >= r("PasswordStrengthCompliance")
        Next
        For Each c As String In New String() {"Password", "CalculationWeightings", "PreferredPasswordLength", "MinimumLowerCaseCharacters", "MinimumNumericCharacters", "MinimumSymbolCharacters", "MinimumUpperCaseCharacters", "RequiresUpperAndLowerCase"}
            ' The password text and the policy inputs are removed after use, so the returned table
            ' carries only the names, the strength and the compliance flag.
            dt.Columns.Remove(c)
        Next
        Return dt
    End Function
End Module
