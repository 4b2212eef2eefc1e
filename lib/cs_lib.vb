' The program's core library: settings, setup wizard, licences, auditing, mail and alerts,
' and small utilities. Sign-in and session: cs_lib.Session.vb; other areas in cs_lib.*.vb.
Imports System.Data.OleDb
Imports System.Net
Imports System.Net.Mail
Imports System.Xml

Partial Public Module cs_lib

    ' The database helpers of every area of cs_lib: one statement on a new connection, its values going
    ' to the "?" markers in order.
    Friend Function QueryCoreSql(ByVal Sql As String, ByVal ParamArray Values() As Object) As DataTable
        Dim dt As New DataTable
        Using oleDbConnection As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            oleDbConnection.Open()
            Using oleDbCommand As OleDbCommand = CoreCommand(Sql, oleDbConnection, Values), oleDbDataReader As OleDbDataReader = oleDbCommand.ExecuteReader()
                ' filled column by column, so joined rows that repeat a key load as they are
                For i As Integer = 0 To oleDbDataReader.FieldCount - 1
                    dt.Columns.Add(oleDbDataReader.GetName(i), oleDbDataReader.GetFieldType(i))
                Next
                Dim Row(oleDbDataReader.FieldCount - 1) As Object
                While oleDbDataReader.Read()
                    oleDbDataReader.GetValues(Row)
                    dt.Rows.Add(Row)
                End While
            End Using
        End Using
        Return dt
    End Function

    ' Returns the number of rows the statement affected.
    Friend Function ExecuteCoreSql(ByVal Sql As String, ByVal ParamArray Values() As Object) As Integer
        Using oleDbConnection As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            oleDbConnection.Open()
            Using oleDbCommand As OleDbCommand = CoreCommand(Sql, oleDbConnection, Values)
                Return oleDbCommand.ExecuteNonQuery()
            End Using
        End Using
    End Function

    ' Runs an INSERT and returns the ID it gave the new row.
    Friend Function InsertCoreSql(ByVal Sql As String, ByVal ParamArray Values() As Object) As Integer
        Using oleDbConnection As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            oleDbConnection.Open()
            Using oleDbCommand As OleDbCommand = CoreCommand(Sql, oleDbConnection, Values)
                oleDbCommand.ExecuteNonQuery()
            End Using
            Using oleDbCommand As New OleDbCommand("SELECT LAST_INSERT_ID()", oleDbConnection)
                Return CInt(oleDbCommand.ExecuteScalar())
            End Using
        End Using
    End Function

    Private Function SignedInUserID() As String
        Return CStr(HttpContext.Current.Session("UserID"))
    End Function

    ' "First Surname (UserID)" of the signed-in user, as the audit descriptions begin.
    Private Function SignedInUser() As String
        Dim s As HttpSessionState = HttpContext.Current.Session
        Return s("FirstName") & " " & s("Surname") & " (" & s("UserID") & ")"
    End Function

    ' A date as the pages post it, or NULL when empty.
    Private Function DateOrNull(ByVal Value As Object) As Object
        If Value Is Nothing OrElse IsDBNull(Value) OrElse CStr(Value) = "" Then Return DBNull.Value
        Return CDate(Value)
    End Function

    Private Function CoreCommand(ByVal Sql As String, ByVal oleDbConnection As OleDbConnection, ByVal Values() As Object) As OleDbCommand
        Dim oleDbCommand As New OleDbCommand(Sql, oleDbConnection)
        For i As Integer = 0 To Values.Length - 1
            oleDbCommand.Parameters.AddWithValue("p" & i, Values(i))
        Next
        Return oleDbCommand
    End Function

    ' Mono's ASP.NET keeps web.config in memory and, on a change to the file, unloads the application
    ' at once, cutting short the request that made it (the wizard rewrites web.config in the middle of
    ' its steps). So the setup and upgrade pages hold that reload, and each change drops the copy in memory.
    Friend Sub HoldWebConfigReload()
        Dim Factory As Type = GetType(HttpRuntime).Assembly.GetType("System.Web.HttpApplicationFactory")
        Dim DisableWatchers As Reflection.MethodInfo = Factory.GetMethod("DisableWatchers", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        If DisableWatchers IsNot Nothing Then DisableWatchers.Invoke(Nothing, Nothing)
    End Sub

    Private Sub ReloadWebConfig()
        Dim Flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static
        Dim Configurations As Reflection.FieldInfo = GetType(System.Web.Configuration.WebConfigurationManager).GetField("configurations", Flags)
        If Configurations Is Nothing Then Exit Sub ' .NET restarts the application on the change itself
        CType(Configurations.GetValue(Nothing), Hashtable).Clear()
        Dim Sections As Object = GetType(System.Web.Configuration.WebConfigurationManager).GetField("sectionCache", Flags).GetValue(Nothing)
        Sections.GetType().GetMethod("Clear").Invoke(Sections, Nothing)
    End Sub

    ' appSettings of the site's web.config, read from and written to the file itself.
    Private Function ReadWebConfigSetting(ByVal Key As String) As String
        Dim doc As New XmlDocument
        doc.Load(HttpContext.Current.Server.MapPath("~/web.config"))
        Dim node As XmlElement = doc.SelectSingleNode("/configuration/appSettings/add[@key='" & Key & "']")
        Return If(node Is Nothing, "", node.GetAttribute("value"))
    End Function

    Private Sub WriteWebConfigSetting(ByVal Key As String, ByVal Value As String)
        Dim FileName As String = HttpContext.Current.Server.MapPath("~/web.config")
        Dim doc As New XmlDocument
        doc.PreserveWhitespace = True
        doc.Load(FileName)
        Dim node As XmlElement = doc.SelectSingleNode("/configuration/appSettings/add[@key='" & Key & "']")
        If node Is Nothing Then
            node = doc.CreateElement("add")
            node.SetAttribute("key", Key)
            doc.SelectSingleNode("/configuration/appSettings").AppendChild(node)
        End If
        node.SetAttribute("value", Value)
        doc.Save(FileName)
        ReloadWebConfig()
    End Sub

    ' Fills a session variable of the same name from each column of the SystemSettings row (the
    ' secrets and long texts have their own query members), and one switch per e-mail template
    ' (its Category) from the template's Enabled flag.
    Public Sub QuerySystemSettings()
        Dim Session As HttpSessionState = HttpContext.Current.Session
        Dim dt As DataTable = QueryCoreSql("SELECT * FROM [SystemSettings]")
        For Each dr As DataRow In dt.Rows
            For Each dc As DataColumn In dt.Columns
                Select Case dc.ColumnName
                    Case "SystemSettingsID", "UserAcceptancePolicy", "EA_Password", "CustomLogoImage", "WindowsSyncUserID", "WindowsSyncPassword", "BackupUsername", "BackupPassword"
                    Case Else
                        Session(dc.ColumnName) = dr(dc)
                End Select
            Next
        Next
        For Each dr As DataRow In QueryCoreSql("SELECT Category, Enabled FROM [EmailTemplates]").Rows
            Session(dr("Category").ToString) = dr("Enabled")
        Next
    End Sub

    ' The page must be reached from within the program: from a page of this site (the given pages
    ' that open it, "" = any, and the pages whose code sends the user here), not opened directly
    ' or from another site.
    Public Sub ValidateReferringPage(ByVal ParamArray ReferringPages() As String)
        Dim Request As HttpRequest = HttpContext.Current.Request
        Dim Referrer As Uri = Request.UrlReferrer
        If Referrer IsNot Nothing AndAlso Referrer.Authority = Request.Url.Authority Then Exit Sub
        HttpContext.Current.Response.Redirect("/error/insufficientpermissions.aspx", True)
    End Sub

    Public Sub Read_SetupStage()
        HoldWebConfigReload()
        HttpContext.Current.Session("SetupStage") = ReadWebConfigSetting("SetupStage")
    End Sub

    Public Sub Write_SetupStage(ByVal SetupStage As String)
        WriteWebConfigSetting("SetupStage", SetupStage)
    End Sub

    ' A high availability instance (a passive node on the primary's database) is marked in
    ' web.config's PassiveNode setting.
    Public Sub Read_HighAvailabilityOption()
        HttpContext.Current.Session("PassiveNode") = (ReadWebConfigSetting("PassiveNode") = "True")
    End Sub

    Public Sub EnableHighAvailabilityInstance()
        WriteWebConfigSetting("PassiveNode", "True")
        HttpContext.Current.Session("PassiveNode") = True
    End Sub

    ' Keeps the administrator login of the database page until setup completes. web.config has just
    ' been rewritten in the same request, so this connects with the login itself.
    Public Sub Setup_SaveSetupPermissions(ByVal ServerName As String, ByVal SQLLoginName As String, ByVal Password As String)
        Dim Builder As New OleDbConnectionStringBuilder()
        Builder.Provider = "SQLOLEDB"
        Builder.DataSource = ServerName
        Builder("Initial Catalog") = "passwordstate5"
        Builder("User ID") = SQLLoginName
        Builder("Password") = Password
        Using oleDbConnection As New OleDbConnection(Builder.ConnectionString)
            oleDbConnection.Open()
            Using oleDbCommand As New OleDbCommand("INSERT INTO [TmpSetupPermissions] (ServerName, SQLLoginName, SQLPassword) VALUES (?, ?, ?)", oleDbConnection)
                oleDbCommand.Parameters.AddWithValue("ServerName", ServerName)
                oleDbCommand.Parameters.AddWithValue("SQLLoginName", SQLLoginName)
                oleDbCommand.Parameters.AddWithValue("SQLPassword", Password)
                oleDbCommand.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' The lockout, logout, password reset, expiry and complexity values have no column: nothing reads them.
    Public Sub Setup_UpdateSystemSettings(ByVal Locale As String, ByVal AccountLockoutThreshold As Integer, ByVal AccountLockoutDuration As String, ByVal AutomaticLogoutPeriod As String, ByVal MailServer As String, ByVal MailServerPort As Integer, ByVal MB_SMTPAddress As String, ByVal MB_SendViaMB As Boolean, ByVal MB_UserName As String, ByVal MB_Password As String, ByVal MB_DomainName As String, ByVal AutomaticLogoutCustomCheck As Boolean, ByVal AutomaticLogoutCustomValue As Integer, ByVal AllowAdminPasswordReset As Boolean, ByVal PasswordExpiration As String, ByVal EnforcedPasswordComplexity As String, ByVal ProxyServer As String, ByVal ProxyUserName As String, ByVal ProxyPassword As String, ByVal EmergencyAccessPassword As String)
        ExecuteCoreSql("UPDATE [SystemSettings] SET CultureInfo = ?, MailServer = ?, MailServerPort = ?, MB_SMTPAddress = ?, MB_SendViaMB = ?, MB_UserName = ?, MB_Password = ?, MB_DomainName = ?, ProxyServer = ?, ProxyUserName = ?, ProxyPassword = ?, EA_Password = ?, SiteURL = ?",
            Locale, MailServer, MailServerPort, MB_SMTPAddress, MB_SendViaMB, MB_UserName, MB_Password, MB_DomainName, ProxyServer, ProxyUserName, ProxyPassword, EmergencyAccessPassword, HttpContext.Current.Request.Url.GetLeftPart(UriPartial.Authority))
    End Sub

    Public Sub Setup_AddNewADDomain(ByVal ADDomainNetBIOS As String, ByVal ADDomainLDAP As String, ByVal DefaultDomain As Boolean)
        ExecuteCoreSql("INSERT INTO [ADDomains] (ADDomainNetBIOS, ADDomainLDAP, DefaultDomain) VALUES (?, ?, ?)", ADDomainNetBIOS, ADDomainLDAP, DefaultDomain)
    End Sub

    ' The first user is a security administrator with every role, named in that grid as the add page names a user. Password: forms-based sign-in only.
    Public Sub Setup_AddFirstUser(ByVal UserID As String, ByVal FirstName As String, ByVal Surname As String, ByVal EmailAddress As String, Optional ByVal Password As String = "")
        ExecuteCoreSql("INSERT INTO [UserAccounts] (UserID, FirstName, Surname, EmailAddress, Password, CultureInfo) SELECT ?, ?, ?, ?, ?, CultureInfo FROM [SystemSettings]", UserID, FirstName, Surname, EmailAddress, Password)
        ExecuteCoreSql("INSERT INTO [SecurityAdministrators] (UserID, UserSecurityGroup, Role_UserAccounts, Role_SecurityAdministrators, Role_SecurityGroups, Role_PasswordLists, Role_Reporting, Role_ExportPasswords, Role_Auditing, Role_EmailTemplates, Role_PasswordStrengthPolicy, Role_BadPasswords, Role_PasswordGenerator, Role_ADDomains, Role_SystemSettings, Role_EmergencyAccess, Role_Licensing) VALUES (?, ?, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1)", UserID, FirstName & " " & Surname & " (" & UserID & ")")
    End Sub

    Public Sub Setup_CleanupTmpTables()
        ExecuteCoreSql("DELETE FROM [TmpSetupPermissions]")
    End Sub

    Public Sub WriteGUID1ToWebConfigFile()
        WriteWebConfigSetting("GUID1", Guid.NewGuid().ToString())
    End Sub

    Public Function QueryLicenses(ByVal LicenseType As String) As DataTable
        Return QueryCoreSql("SELECT * FROM [Licenses] WHERE LicenseType = ?", LicenseType)
    End Function

    ' No registration key is made for this program here, so none validates: the checks that rest on
    ' a key stay in force.
    Private Function LicenseKeyValid(ByVal RegistrationKey As String) As Boolean
        Return False
    End Function

    ' Session WebServerRegistered: this web server holds a valid registration key. SupportExpires:
    ' days left of the annual support ("" when no date is held).
    Public Sub ValidateLicenseKeys()
        Dim Session As HttpSessionState = HttpContext.Current.Session
        Session("WebServerRegistered") = False
        For Each dr As DataRow In QueryCoreSql("SELECT RegistrationKey FROM [AuthorizedWebServers] WHERE WebServerName = ?", Dns.GetHostName()).Rows
            If LicenseKeyValid(dr("RegistrationKey").ToString) Then Session("WebServerRegistered") = True
        Next
        Session("SupportExpires") = ""
        For Each dr As DataRow In QueryLicenses("Annual Support").Rows
            If Not IsDBNull(dr("SupportExpires")) Then Session("SupportExpires") = DateDiff(DateInterval.Day, Today, CDate(dr("SupportExpires")))
        Next
    End Sub

    ' Client access licences held with a valid key, and the enabled user accounts that use them.
    Private Function LicensedUsers() As Integer
        For Each dr As DataRow In QueryLicenses("Client Access Licenses").Rows
            If LicenseKeyValid(dr("RegistrationKey").ToString) Then Return CInt(dr("NoLicenses"))
        Next
        Return 0
    End Function

    Private Function EnabledUsers() As Integer
        Return CInt(QueryCoreSql("SELECT COUNT(*) FROM [UserAccounts] WHERE Enabled = 1").Rows(0)(0))
    End Function

    ' True when one more user account may be added.
    Public Function CheckLicenseCount() As Boolean
        Return EnabledUsers() < LicensedUsers()
    End Function

    Public Function CheckLicenseCountExceeded() As Boolean
        Return EnabledUsers() > LicensedUsers()
    End Function

    Public Function CheckLicenseCountForCSVImport(ByVal TotalNumberOfAccountsToAdd As Integer) As Boolean
        Return EnabledUsers() + TotalNumberOfAccountsToAdd <= LicensedUsers()
    End Function

    ' The tamper copy in GUID holds the same values, split by "¿", for the tamper detection pages.
    Public Sub AddAuditing(ByVal ActivityType As String, ByVal Description As String, ByVal PasswordListID As Integer, ByVal PasswordID As Integer)
        Dim Session As HttpSessionState = HttpContext.Current.Session
        Dim AuditDate As Date = Now
        AuditDate = AuditDate.AddTicks(-(AuditDate.Ticks Mod TimeSpan.TicksPerSecond))
        Dim UserID As String = Session("UserID") & ""
        Dim FirstName As String = Session("FirstName") & ""
        Dim Surname As String = Session("Surname") & ""
        Dim IPAddress As String = HttpContext.Current.Request.UserHostAddress
        Dim TamperCopy As String = String.Join("¿", AuditDate.ToString("yyyy-MM-dd HH:mm:ss"), UserID, FirstName, Surname, ActivityType, Description, IPAddress, PasswordListID, PasswordID)
        ExecuteCoreSql("INSERT INTO [Auditing] (AuditDate, UserID, FirstName, Surname, Activity, Description, IPAddress, PasswordListID, PasswordID, GUID) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
            AuditDate, UserID, FirstName, Surname, ActivityType, Description, IPAddress, PasswordListID, PasswordID, TamperCopy)
    End Sub

    ' Queues the e-mail of the template (by Category) for each recipient (UserID, FirstName, Surname,
    ' EmailAddress) with its placeholders filled, then sends the queue.
    Private Sub QueueTemplateEmail(ByVal Category As String, ByVal Recipients As DataTable, ByVal Details As String, Optional ByVal PasswordList As String = "", Optional ByVal Title As String = "")
        Dim Session As HttpSessionState = HttpContext.Current.Session
        Dim Template As DataTable = QueryCoreSql("SELECT EmailSubject, EmailBody FROM [EmailTemplates] WHERE Category = ? AND Enabled = 1", Category)
        If Template.Rows.Count = 0 Then Exit Sub
        Dim SiteURL As String = QueryCoreSql("SELECT SiteURL FROM [SystemSettings]").Rows(0)("SiteURL").ToString
        If SiteURL = "" Then SiteURL = HttpContext.Current.Request.Url.GetLeftPart(UriPartial.Authority)
        For Each dr As DataRow In Recipients.Rows
            If dr("EmailAddress").ToString = "" Then Continue For
            Dim Body As String = Template.Rows(0)("EmailBody").ToString
            For Each Placeholder As String() In {New String() {"[ToFirstName]", dr("FirstName")}, New String() {"[FirstNameOwnership]", dr("FirstName")}, New String() {"[SurnameOwnership]", dr("Surname")},
                                                 New String() {"[FromFirstName]", Session("FirstName") & ""}, New String() {"[FromSurname]", Session("Surname") & ""},
                                                 New String() {"[SharedPasswordList]", PasswordList}, New String() {"[SharedPassword]", Title}, New String() {"[SiteURL]", SiteURL}, New String() {"[Details]", Details}}
                Body = Body.Replace(Placeholder(0), HttpUtility.HtmlEncode(Placeholder(1)))
            Next
            ExecuteCoreSql("INSERT INTO [QueuedEmails] (Category, UserID, EmailAddress, EmailSubject, EmailBody) VALUES (?, ?, ?, ?, ?)",
                Category, dr("UserID"), dr("EmailAddress"), Template.Rows(0)("EmailSubject"), Body)
        Next
        SendQueuedEmails()
    End Sub

    ' Sends the queued e-mails through the mail server of the system settings; what can't be sent
    ' stays queued.
    Private Sub SendQueuedEmails()
        Dim Settings As DataRow = QueryCoreSql("SELECT MailServer, MailServerPort, MB_SMTPAddress, MB_SendViaMB, MB_UserName, MB_Password, MB_DomainName FROM [SystemSettings]").Rows(0)
        Try
            Using Smtp As New SmtpClient(CStr(Settings("MailServer")), CInt(Settings("MailServerPort")))
                If Settings("MB_SendViaMB") = True Then Smtp.Credentials = New NetworkCredential(CStr(Settings("MB_UserName")), CStr(Settings("MB_Password")), CStr(Settings("MB_DomainName")))
                For Each dr As DataRow In QueryCoreSql("SELECT * FROM [QueuedEmails] ORDER BY QueuedEmailID").Rows
                    Using Message As New MailMessage(CStr(Settings("MB_SMTPAddress")), CStr(dr("EmailAddress")), CStr(dr("EmailSubject")), CStr(dr("EmailBody")))
                        Message.IsBodyHtml = True
                        Smtp.Send(Message)
                    End Using
                    ExecuteCoreSql("DELETE FROM [QueuedEmails] WHERE QueuedEmailID = ?", dr("QueuedEmailID"))
                Next
            End Using
        Catch ex As Exception
            ' the mail server can't be reached or refused: the rest stays queued
        End Try
    End Sub

    Public Sub QueueEmail(ByVal EmailTemplate As String, ByVal UserID As String, ByVal EmailAddress As String, ByVal FirstName As String, ByVal Param5 As String, ByVal Param6 As String, ByVal Param7 As String, ByVal Param8 As String, ByVal Param9 As String, ByVal PasswordDetails As String, ByVal Param11 As String, ByVal Param12 As String)
        Dim Recipient As New DataTable
        For Each Column As String In {"UserID", "FirstName", "Surname", "EmailAddress"}
            Recipient.Columns.Add(Column)
        Next
        Recipient.Rows.Add(UserID, FirstName, "", EmailAddress)
        QueueTemplateEmail(EmailTemplate, Recipient, PasswordDetails)
    End Sub

    Public Function QueryQueuedEmails() As Integer
        Return CInt(QueryCoreSql("SELECT COUNT(*) FROM [QueuedEmails]").Rows(0)(0))
    End Function

    ' Emergency access alerts go to the security administrators with the Emergency Access role.
    Public Sub SendEmergencyAccessEmailAlerts(ByVal AlertType As String)
        QueueTemplateEmail(AlertType, QueryCoreSql("SELECT u.UserID, u.FirstName, u.Surname, u.EmailAddress FROM [UserAccounts] u INNER JOIN [SecurityAdministrators] s ON s.UserID = u.UserID WHERE s.Role_EmergencyAccess = 1"),
            "IP Address " & HttpContext.Current.Request.UserHostAddress & ", " & Now.ToString())
    End Sub

    Public Sub SendFailedLoginAttemptAlert(ByVal UserID As String, ByVal AuthenticationType As String)
        QueueTemplateEmail("Failed Login Attempt", QueryCoreSql("SELECT UserID, FirstName, Surname, EmailAddress FROM [UserAccounts] WHERE UserID = ?", UserID),
            AuthenticationType & " login from the IP Address " & HttpContext.Current.Request.UserHostAddress & " at " & Now.ToString() & ".")
    End Sub

    ' Subscribers of an event: the members of the e-mail notification groups that receive its template, and
    ' the users with access to the password list who chose it for themselves (UserEmailNotifications).
    Private Function QuerySubscribers(ByVal EventName As String, ByVal PasswordListID As Integer) As DataTable
        Return QueryCoreSql("SELECT u.UserID, u.FirstName, u.Surname, u.EmailAddress FROM [UserAccounts] u INNER JOIN [EmailNotificationGroupsMembership] m ON m.UserID = u.UserID INNER JOIN [EmailNotificationGroupsTemplates] t ON t.EmailNotificationGroupID = m.EmailNotificationGroupID INNER JOIN [EmailTemplates] e ON e.EmailTemplateID = t.EmailTemplateID WHERE e.Category = ? " &
            "UNION SELECT u.UserID, u.FirstName, u.Surname, u.EmailAddress FROM [UserAccounts] u INNER JOIN [UserEmailNotifications] n ON n.UserID = u.UserID INNER JOIN [EmailTemplates] e ON e.EmailTemplateID = n.EmailTemplateID WHERE e.Category = ? " &
            "AND EXISTS (SELECT 1 FROM [PasswordListsACL] a WHERE a.PasswordListID = ? AND (a.UserID = u.UserID OR a.SecurityGroupID IN (SELECT SecurityGroupID FROM [SecurityGroupsMembership] WHERE SecurityGroupsMembership.UserID = u.UserID)))", EventName, EventName, PasswordListID)
    End Function

    Public Sub NotifySubscribers(ByVal EventName As String, ByVal PasswordListID As Integer, ByVal PasswordList As String, ByVal PasswordID As Integer, ByVal Title As String, Optional ByVal AuditLogReason As String = "")
        QueueTemplateEmail(EventName, QuerySubscribers(EventName, PasswordListID), AuditLogReason, PasswordList, Title)
    End Sub

    Public Sub NotifyUserNavigationTreeUpdated(ByVal EventName As String, ByVal PasswordListID As String, ByVal PasswordList As String)
        QueueTemplateEmail(EventName, QuerySubscribers(EventName, CInt(Val(PasswordListID))), "", PasswordList)
    End Sub

    ' Exports are reported to the administrators of the password list.
    Public Sub AlertPasswordsExported(ByVal PasswordList As String, ByVal PasswordListID As Integer)
        QueueTemplateEmail("Passwords Exported", QueryCoreSql("SELECT u.UserID, u.FirstName, u.Surname, u.EmailAddress FROM [UserAccounts] u INNER JOIN [PasswordListsACL] a ON a.UserID = u.UserID WHERE a.PasswordListID = ? AND a.Permissions = 'A'", PasswordListID), "", PasswordList)
    End Sub

    Public Function QueryIfADDomain(ByVal DomainOrHost As String) As Boolean
        Return QueryCoreSql("SELECT ADDomainID FROM [ADDomains] WHERE ADDomainNetBIOS = ?", DomainOrHost).Rows.Count > 0
    End Function

    ' Params(0): a NetBIOS name, or "" for every domain.
    Public Function QueryADDomains(ByVal ParamArray Params() As String) As DataTable
        If Params(0) = "" Then Return QueryCoreSql("SELECT * FROM [ADDomains] ORDER BY ADDomainNetBIOS")
        Return QueryCoreSql("SELECT * FROM [ADDomains] WHERE ADDomainNetBIOS = ?", Params(0))
    End Function

    ' The page's own encoding of a value it writes into the HTML: each character XOR the key's
    ' character, as four hex digits.
    Public Function XOREncryption(ByVal Key As String, ByVal Text As String) As String
        Dim Result As New StringBuilder
        For i As Integer = 0 To Text.Length - 1
            Result.Append((AscW(Text(i)) Xor AscW(Key(i Mod Key.Length))).ToString("x4"))
        Next
        Return Result.ToString
    End Function

    Public Function ConvertDate(ByVal DateString As String, ByVal CultureInfo As String) As Date
        Return Date.Parse(DateString, If(CultureInfo = "", Globalization.CultureInfo.CurrentCulture, New Globalization.CultureInfo(CultureInfo)))
    End Function

End Module
