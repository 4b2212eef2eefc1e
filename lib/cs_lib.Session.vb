' cs_lib: sign-in, session status, user settings, user acceptance policies, features access and the navigation tree.

Partial Public Module cs_lib

    ' Every page calls this first. A session that has not signed in is signed in here when Windows has
    ' signed the user in (LOGON_USER) and the account is known; otherwise it is sent to the forms sign-in
    ' page (or, for a Windows user with no account, to the logged out page).
    Public Sub QuerySessionStatus(ByVal AbsolutePath As String)
        Dim Session As SessionState.HttpSessionState = HttpContext.Current.Session

        ' Sign-out clears the UserID, so a signed-in session has both
        If CStr(Session("Authenticated")) = "True" AndAlso CStr(Session("UserID")) <> "" Then Exit Sub

        ' The sign-in pages in /logins/ are open to a session that has not signed in
        If LCase(AbsolutePath).StartsWith("/logins/") Then Exit Sub

        QuerySystemSettings()
        ' A database of a build older than this program's (5.6, build 5606) is brought to it by the build update first
        If CInt(Session("BuildNo")) < 5606 Then
            Session("ProposedVersion") = "5.6"
            Session("ProposedBuildNo") = "5606"
            HttpContext.Current.Response.Redirect("/setup/buildupdate.aspx")
        End If
        Read_HighAvailabilityOption()
        Dim LogonUser As String = LCase(HttpContext.Current.Request.ServerVariables("LOGON_USER"))
        Session("FormsBasedAuthentication") = (LogonUser = "")
        If LogonUser <> "" AndAlso QueryCoreSql("SELECT UserID FROM [UserAccounts] WHERE UserID = ? AND Enabled = 1", LogonUser).Rows.Count > 0 Then
            SignInUser(LogonUser)
        ElseIf LogonUser <> "" Then
            HttpContext.Current.Response.Redirect("/loggedout.aspx")
        ElseIf LCase(AbsolutePath) <> "/passwords/auth/forms_auth.aspx" Then
            HttpContext.Current.Response.Redirect("/passwords/auth/forms_auth.aspx?FromTab=Passwords")
        End If
    End Sub

    Private Sub SignInUser(ByVal UserID As String)
        Dim Session As SessionState.HttpSessionState = HttpContext.Current.Session
        Session("UserID") = UserID
        Session("Authenticated") = True
        Session("LoginFailureCount") = 0
        If Session("FormsBasedAuthentication") = False Then
            QueryADAuthenticationDetails(UserID, True)
        Else
            QueryUserSettings()
            AddActiveUser(UserID)
        End If
    End Sub

    ' For a list that asks a reason for access: True once the reason page has sent the user back
    ' (ReasonProvided=True) with a reason given for this very password; that answer is used up. Otherwise
    ' an earlier reason is cleared and this password noted, and the caller sends the user to the reason page.
    Public Function AccessReasonProvided() As Boolean
        Dim Session As SessionState.HttpSessionState = HttpContext.Current.Session
        Dim QueryString As NameValueCollection = HttpContext.Current.Request.QueryString
        If QueryString("ReasonProvided") = "True" And Session("AccessReason") <> "" And Session("AccessReasonPasswordID") = QueryString("PasswordID") Then
            Session("AccessReasonPasswordID") = Nothing
            Return True
        End If
        Session("AccessReason") = ""
        Session("AccessReasonPasswordID") = QueryString("PasswordID")
        Return False
    End Function

    Private Sub AddActiveUser(ByVal UserID As String)
        Dim ActiveUsers As List(Of String) = HttpContext.Current.Application("ActiveUsers")
        HttpContext.Current.Application.Lock()
        If Not ActiveUsers.Contains(UserID) Then ActiveUsers.Add(UserID)
        HttpContext.Current.Application.UnLock()
    End Sub

    ' Loads the signed-in user's account, roles and policy state into the session.
    Public Sub QueryUserSettings()
        Dim Session As SessionState.HttpSessionState = HttpContext.Current.Session
        Dim UserID As String = CStr(Session("UserID"))

        Dim dt As DataTable = QueryCoreSql("SELECT * FROM [UserAccounts] WHERE UserID = ?", UserID)
        For Each row As DataRow In dt.Rows
            For Each column As DataColumn In dt.Columns
                Select Case column.ColumnName
                    Case "Password", "GoogleTFSecretKey"
                    Case "CultureInfo"
                        Session("UserCultureInfo") = row(column).ToString()
                    Case Else
                        ' numbers as text, as the pages compare them with "" (e.g. PaneWidth)
                        Session(column.ColumnName) = If(TypeOf row(column) Is Boolean, row(column), row(column).ToString())
                End Select
            Next
            Session("ScreenResolution") = row("ScreenWidth") & "x" & row("ScreenHeight")
        Next

        ' Security administrator roles, given to the user or to one of the user's security groups
        Dim roles As DataTable = QueryCoreSql("SELECT * FROM [SecurityAdministrators] WHERE UserID = ? OR SecurityGroupID IN (SELECT SecurityGroupID FROM [SecurityGroupsMembership] WHERE UserID = ?)", UserID, UserID)
        Session("UserIsAdministrator") = roles.Rows.Count > 0
        For Each column As DataColumn In roles.Columns
            If column.ColumnName.StartsWith("Role_") Then
                Session(column.ColumnName) = False
                For Each row As DataRow In roles.Rows
                    If CBool(row(column)) Then Session(column.ColumnName) = True
                Next
            End If
        Next

        Session("UAPAccepted") = QueryCoreSql("SELECT AcceptedUAPID FROM [AcceptedUAPs] WHERE UserID = ? AND SecurityGroupID = 0", UserID).Rows.Count > 0
        Session("UserHasNotificationGroups") = QueryCoreSql("SELECT UserID FROM [EmailNotificationGroupsMembership] WHERE UserID = ?", UserID).Rows.Count > 0
    End Sub

    ' Forms-based check of a UserID and password. A wrong one is counted in the session; a right one signs
    ' the forms account in (if the session has not signed in yet).
    Public Function AuthenticateUser(ByVal UserID As String, ByVal Password As String) As Boolean
        Dim Session As SessionState.HttpSessionState = HttpContext.Current.Session
        Dim dt As DataTable = QueryCoreSql("SELECT UserID FROM [UserAccounts] WHERE UserID = ? AND [Password] = ? AND Enabled = 1 AND [Password] <> ''", UserID, Password)
        If dt.Rows.Count = 0 Then
            Session("LoginFailureCount") = CInt(Val(CStr(Session("LoginFailureCount")))) + 1
            Return False
        End If
        Session("FormsAccountAuthenticated") = dt.Rows(0)("UserID").ToString()
        If Not (CStr(Session("Authenticated")) = "True" AndAlso CStr(Session("UserID")) <> "") Then SignInUser(dt.Rows(0)("UserID").ToString())
        Return True
    End Function

    ' The account details of an Active Directory user, kept in [UserAccounts] (filled by the AD synchronisation).
    Public Sub QueryADAuthenticationDetails(ByVal UserID As String, ByVal IsLogin As Boolean)
        HttpContext.Current.Session("UserID") = UserID
        QueryUserSettings()
        If IsLogin Then AddActiveUser(UserID)
    End Sub

    Public Sub QueryUsersPasswordsKeys(ByVal UserID As String)
        Dim Session As SessionState.HttpSessionState = HttpContext.Current.Session
        For Each row As DataRow In QueryCoreSql("SELECT SeparatePassword, GoogleTFSecretKey, ScramblePadPin FROM [UserAccounts] WHERE UserID = ?", UserID).Rows
            Session("SeparatePassword") = row("SeparatePassword")
            Session("ScramblePadPin") = row("ScramblePadPin")
            Session("GoogleTFSecretKey") = If(row("GoogleTFSecretKey").ToString() = "", Nothing, row("GoogleTFSecretKey"))
        Next
    End Sub

    ' AllowedIPRanges: addresses or ranges (a.b.c.d-e.f.g.h) separated by commas or semicolons; empty allows all.
    Public Function IsIpAddressValid(ByVal IPAddress As String) As Boolean
        Dim Ranges As String = ""
        For Each row As DataRow In QueryCoreSql("SELECT AllowedIPRanges FROM [SystemSettings]").Rows
            Ranges = row("AllowedIPRanges").ToString()
        Next
        If Ranges.Trim() = "" Then Return True
        Dim Address As Long = IpToNumber(IPAddress)
        For Each Range As String In Ranges.Split(New Char() {","c, ";"c}, StringSplitOptions.RemoveEmptyEntries)
            Dim Bounds As String() = Range.Split("-"c)
            If Address >= IpToNumber(Bounds(0)) AndAlso Address <= IpToNumber(Bounds(Bounds.Length - 1)) Then Return True
        Next
        Return False
    End Function

    Private Function IpToNumber(ByVal IPAddress As String) As Long
        Dim Number As Long = 0
        For Each Part As String In IPAddress.Trim().Split("."c)
            Number = Number * 256 + Val(Part)
        Next
        Return Number
    End Function

    Public Function QueryEmergencyAccessPassword() As DataTable
        Return QueryCoreSql("SELECT EA_Password FROM [SystemSettings]")
    End Function

    Public Function QueryUserAcceptancePolicy() As DataTable
        Return QueryCoreSql("SELECT UserAcceptancePolicy FROM [SystemSettings]")
    End Function

    ' The policies of the user's security groups that the user has not accepted yet ("" = all of them).
    Public Function QuerySecurityGroupUAPs(ByVal SecurityGroupID As String) As DataTable
        Dim UserID As String = CStr(HttpContext.Current.Session("UserID"))
        Dim SQL As String = "SELECT g.SecurityGroupID, g.UAPDescription, g.UserAcceptancePolicy FROM [SecurityGroups] g INNER JOIN [SecurityGroupsMembership] m ON m.SecurityGroupID = g.SecurityGroupID " &
            "WHERE m.UserID = ? AND g.UAPEnabled = 1 AND g.SecurityGroupID NOT IN (SELECT SecurityGroupID FROM [AcceptedUAPs] WHERE UserID = ?)"
        If SecurityGroupID = "" Then Return QueryCoreSql(SQL, UserID, UserID)
        Return QueryCoreSql(SQL & " AND g.SecurityGroupID = ?", UserID, UserID, SecurityGroupID)
    End Function

    ' The user accepts the system-wide policy and the security group policies shown.
    Public Sub UAPAccepted()
        Dim UserID As String = CStr(HttpContext.Current.Session("UserID"))
        Dim Groups As DataTable = QuerySecurityGroupUAPs("")
        ExecuteCoreSql("INSERT INTO [AcceptedUAPs] (UserID, SecurityGroupID) SELECT ?, 0 FROM DUAL WHERE NOT EXISTS (SELECT AcceptedUAPID FROM [AcceptedUAPs] WHERE UserID = ? AND SecurityGroupID = 0)", UserID, UserID)
        For Each row As DataRow In Groups.Rows
            ExecuteCoreSql("INSERT INTO [AcceptedUAPs] (UserID, SecurityGroupID) VALUES (?, ?)", UserID, row("SecurityGroupID"))
        Next
        HttpContext.Current.Session("UAPAccepted") = True
    End Sub

    Public Function QueryFeaturesAccess(ByVal Feature As String) As Boolean
        For Each row As DataRow In QueryCoreSql("SELECT Enabled FROM [FeaturesAccess] WHERE Feature = ?", Feature).Rows
            Return CBool(row("Enabled"))
        Next
        Return False
    End Function

    ' ParentID "" is the root of the tree.
    Public Sub UpdateTreeViewState(ByVal PasswordListID As Integer, ByVal ParentID As String, ByVal Expanded As Boolean)
        ExecuteCoreSql("UPDATE [PasswordLists] SET ParentListID = ?, Expanded = ? WHERE PasswordListID = ?", CInt(Val(ParentID)), Expanded, PasswordListID)
    End Sub

    ' Rewrites the TreePath (\folder\...\list) of the list or folder and of everything below it.
    Public Sub UpdateTreePath(ByVal PasswordListID As Integer, Optional ByVal PasswordList As String = "")
        Dim Tree As DataTable = QueryCoreSql("SELECT PasswordListID, ParentListID, PasswordList FROM [PasswordLists]")
        SetTreePath(Tree, PasswordListID)
    End Sub

    ' A list's tree path is the path of the folder it sits in: "\" at the root, then "\Infra",
    ' "\Infra \ Servers"…, as the pages join it with the list's own name.
    Private Sub SetTreePath(ByVal Tree As DataTable, ByVal PasswordListID As Integer)
        Dim Path As String = ""
        Dim Own As DataRow() = Tree.Select("PasswordListID = " & PasswordListID)
        Dim ID As Integer = If(Own.Length = 0, 0, CInt(Own(0)("ParentListID")))
        Do While ID <> 0
            Dim Rows As DataRow() = Tree.Select("PasswordListID = " & ID)
            If Rows.Length = 0 OrElse Path.Length > 4000 Then Exit Do
            Path = Rows(0)("PasswordList").ToString() & If(Path = "", "", " \ " & Path)
            ID = CInt(Rows(0)("ParentListID"))
        Loop
        Path = "\" & Path
        ExecuteCoreSql("UPDATE [PasswordLists] SET TreePath = ? WHERE PasswordListID = ?", Path, PasswordListID)
        For Each Child As DataRow In Tree.Select("ParentListID = " & PasswordListID & " AND PasswordListID <> " & PasswordListID)
            SetTreePath(Tree, CInt(Child("PasswordListID")))
        Next
    End Sub

    Public Sub UpdateScreenResolution(ByVal UserID As String, ByVal Width As Integer, ByVal Height As Integer)
        ExecuteCoreSql("UPDATE [UserAccounts] SET ScreenWidth = ?, ScreenHeight = ? WHERE UserID = ?", Width, Height, UserID)
    End Sub

    Public Sub UpdatePaneWidth(ByVal Width As Integer)
        ExecuteCoreSql("UPDATE [UserAccounts] SET PaneWidth = ? WHERE UserID = ?", Width, CStr(HttpContext.Current.Session("UserID")))
        HttpContext.Current.Session("PaneWidth") = Width
    End Sub

End Module
