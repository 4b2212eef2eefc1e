' cs_lib: users, security groups and administrators, admin templates, e-mail templates, custom images,
' account policies, system settings, auditing, backups, statistics.
Partial Public Module cs_lib

    Public Sub AddNewADUser(ByVal UserID As String, ByVal FirstName As String, ByVal Surname As String, ByVal EmailAddress As String, ByVal Locale As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub AddNewFormsUser(ByVal UserID As String, ByVal FirstName As String, ByVal Surname As String, ByVal EmailAddress As String, ByVal Password As String, ByVal Locale As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub AddNewUserViaManualADSync(ByVal UserID As String, ByVal FirstName As String, ByVal Surname As String, ByVal EmailAddress As String)
        Throw New NotImplementedException()
    End Sub

    Public Function QueryUser(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryUsers(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryUsersForExporting(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub UpdateUserAccount(ByVal UserID As String, ByVal FirstName As String, ByVal Surname As String, ByVal EmailAddress As String, ByVal Locale As String, ByVal NotifyExpiringPasswords As String, ByVal ExpiringPasswordsFrequency As String, ByVal PasswordVisibility As Boolean, ByVal AutoGeneratePasswords As Boolean, ByVal ShowActionsToolbar As String, ByVal ForceTabsPassword As Boolean, ByVal ReceiveDailyAuditReport As String, ByVal DefaultPasswordListTemplate As String, ByVal TabSecurity As String, ByVal TabsAuthenticationType As String, ByVal TabsPassword As String, ByVal EnableSearchStickiness As String, ByVal SecondaryAuthentication As String, ByVal SeparatePassword As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub UpdateUserAccountForms(ByVal UserID As String, ByVal FirstName As String, ByVal Surname As String, ByVal EmailAddress As String, ByVal Password As String, ByVal Locale As String, ByVal NotifyExpiringPasswords As String, ByVal ExpiringPasswordsFrequency As String, ByVal PasswordVisibility As Boolean, ByVal AutoGeneratePasswords As Boolean, ByVal ShowActionsToolbar As String, ByVal ForceTabsPassword As Boolean, ByVal ReceiveDailyAuditReport As String, ByVal DefaultPasswordListTemplate As String, ByVal TabSecurity As String, ByVal TabsAuthenticationType As String, ByVal TabsPassword As String, ByVal EnableSearchStickiness As String, ByVal SecondaryAuthentication As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub UpdateSeparatePassword(ByVal SeparatePassword As String, ByVal UserID As String, ByVal SecondaryAuthentication As String, ByVal AuthenticationOptionMandatory As String, ByVal TabSecurity As String, ByVal TabsAuthenticationType As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub UpdateTabsPassword(ByVal TabsPassword As String, ByVal UserID As String, ByVal TabsAuthenticationType As String, ByVal AuthenticationOptionMandatory As String, ByVal TabSecurity As String, ByVal SecondaryAuthentication As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub ToggleAccountStatus(ByVal UserID As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub EnableUserAccount(ByVal UserID As String, ByVal FirstName As String, ByVal Surname As String, ByVal EmailAddress As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub DisableUserAccount(ByVal UserID As String, ByVal FirstName As String, ByVal Surname As String, ByVal EmailAddress As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub DeleteUserAccount(ByVal UserID As String, ByVal FirstName As String, ByVal Surname As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub ResetAcceptedUAP(ByVal UserOrSecurityGroup As String, ByVal ID As String)
        Throw New NotImplementedException()
    End Sub

    Public Function ExportUsersPermissionsReport(ByVal UserID As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryHistoricalPasswordActivity(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function SearchForUsers(ByVal SearchString As String, ByVal RestrictUserSearchToCommonGroups As Boolean) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function SearchForSecurityGroups(ByVal SearchString As String, ByVal RestrictUserSearchToCommonGroups As Boolean) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub AddSecurityGroup(ByVal SecurityGroupName As String, ByVal ADSecurityGroup As String, ByVal Description As String, ByVal ADGroup As Boolean, ByVal ADDomainNetBIOS As String, ByVal LastSynchronized As Object, ByVal SecondaryAuthentication As String, ByVal UAPEnabled As String, ByVal UAPDescription As String, ByVal UserAcceptancePolicy As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub UpdateSecurityGroup(ByVal SecurityGroupID As Integer, ByVal SecurityGroupName As String, ByVal Description As String, ByVal ADGroup As Boolean, ByVal SecondaryAuthentication As Integer, ByVal UAPEnabled As Boolean, ByVal UAPDescription As String, ByVal UserAcceptancePolicy As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub DeleteSecurityGroup(ByVal SecurityGroupID As String, ByVal SecurityGroupName As String, ByVal ADSecurityGroup As String)
        Throw New NotImplementedException()
    End Sub

    Public Function QuerySecurityGroups(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QuerySecurityGroupMembership(ByVal SecurityGroupID As Integer) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub AddUserToSecurityGroup(ByVal SecurityGroupID As Integer, ByVal SecurityGroupName As String, ByVal DisplayName As String, ByVal UserID As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub RemoveUserFromSecurityGroup(ByVal SecurityGroupID As Integer, ByVal SecurityGroupName As String, ByVal DisplayName As String, ByVal UserID As String)
        Throw New NotImplementedException()
    End Sub

    Public Function QueryIfSecurityGroupExists(ByVal SecurityGroupName As String) As Boolean
        Throw New NotImplementedException()
    End Function

    Public Function QueryIfUserExistsInSecurityGroupsMembership(ByVal SecurityGroupID As Integer, ByVal UserID As String) As Boolean
        Throw New NotImplementedException()
    End Function

    Public Function QueryNewADSecurityGroupID(ByVal SecurityGroupName As String, ByVal ADDomainNetBIOS As String) As Integer
        Throw New NotImplementedException()
    End Function

    Public Sub UpdateADSyncTime(ByVal SecurityGroupID As Integer)
        Throw New NotImplementedException()
    End Sub

    Public Function ExportSecurityGroupsMemberships_Admin() As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QuerySecurityAdmins(ByVal SecurityAdminID As String, ByVal SearchText As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryIfSecurityAdmin(ByVal UserID As String, ByVal Role As String) As Boolean
        Throw New NotImplementedException()
    End Function

    Public Sub UpdateSecurityAdministratorRole(ByVal SecurityAdminID As String, ByVal UserSGType As String, ByVal UserSGID As String, ByVal UserOrSecurityGroupName As String, ByVal Role_UserAccounts As Boolean, ByVal Role_SecurityAdministrators As Boolean, ByVal Role_SecurityGroups As Boolean, ByVal Role_PasswordLists As Boolean, ByVal Role_Reporting As Boolean, ByVal Role_ExportPasswords As Boolean, ByVal Role_Auditing As Boolean, ByVal Role_EmailTemplates As Boolean, ByVal Role_PasswordStrengthPolicy As Boolean, ByVal Role_BadPasswords As Boolean, ByVal Role_PasswordGenerator As Boolean, ByVal Role_ADDomains As Boolean, ByVal Role_SystemSettings As Boolean, ByVal Role_EmergencyAccess As Boolean, ByVal Role_Licensing As Boolean)
        Throw New NotImplementedException()
    End Sub

    Public Function QueryPasswordListTemplates_Admin(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub UpdatePasswordListTemplate(ByVal PasswordListTemplateID As Integer, ByVal PasswordList As String, ByVal Description As String, ByVal ImageFileName As String, ByVal Guide As String, ByVal AllowExport As Boolean, ByVal TimeBasedAccessRequired As Boolean, ByVal HandshakeApprovalRequired As Boolean, ByVal PrivatePasswordList As Boolean, ByVal PasswordStrengthPolicyID As String, ByVal PasswordGeneratorID As String, ByVal CodePage As String, ByVal PreventPasswordReuse As Integer, ByVal AuthenticationType As String, ByVal AuthenticationPerSession As Boolean, ByVal Password As String, ByVal PreventExpiryDateModification As Boolean, ByVal ResetExpiryDate As String, ByVal PreventDragDrop As Boolean, ByVal PreventBadPasswordUse As Boolean, ByVal ProvideAccessReason As Boolean)
        Throw New NotImplementedException()
    End Sub

    Public Sub UpdatePasswordListTemplateCustomisations(ByVal PasswordListTemplateID As Integer, ByVal Description_Visible As Boolean, ByVal Description_Required As Boolean, ByVal GenericField1_Visible As Boolean, ByVal GenericField1_Required As Boolean, ByVal GenericField2_Visible As Boolean, ByVal GenericField2_Required As Boolean, ByVal GenericField3_Visible As Boolean, ByVal GenericField3_Required As Boolean, ByVal AccountType_Visible As Boolean, ByVal AccountType_Required As Boolean, ByVal URL_Visible As Boolean, ByVal URL_Required As Boolean, ByVal Password_Visible As Boolean, ByVal Password_Required As Boolean, ByVal PasswordStrength_Visible As Boolean, ByVal PasswordStrength_Required As Boolean, ByVal ExpiryDate_Visible As Boolean, ByVal Notes_Visible As Boolean, ByVal ExpiryDate_Required As Boolean, ByVal Guide_Visible As Boolean, ByVal Notes_Required As Boolean, ByVal GenericField1_Label As String, ByVal GenericField2_Label As String, ByVal GenericField3_Label As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub DeletePasswordListTemplate(ByVal PasswordListTemplateID As String, ByVal PasswordListTemplate As String)
        Throw New NotImplementedException()
    End Sub

    Public Function QueryEmailTemplate(ByVal EmailTemplateID As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub UpdateEmailTemplate(ByVal EmailTemplateID As Integer, ByVal Category As String, ByVal EmailSubject As String, ByVal EmailBody As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub UpdateCustomLogo(ByVal CustomLogoFileName As String, ByVal CustomLogo() As Byte)
        Throw New NotImplementedException()
    End Sub

    Public Function QueryUserAccountPolicies_Admin(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub UpdateUserAccountPolicy(ByVal UserAccountPolicyID As Integer, ByVal PolicyName As String, ByVal PolicyDescription As String, ByVal PasswordVisibility As String, ByVal AutoGeneratePasswords As String, ByVal EnableSearchStickiness As String, ByVal ShowActionsToolbar As String, ByVal ClickToOpenNavMenu As String, ByVal Locale As String, ByVal AuthenticationOption As String, ByVal Passwords_ShowHeader As String, ByVal Passwords_ShowFilters As String, ByVal RecentActivity_ShowHeader As String, ByVal RecentActivity_Visible As String, ByVal PagerStyle As String, ByVal Charts_Visible As String, ByVal HideFavoritePasswords As String, ByVal Statistics_Visible As String, ByVal StatisticsGraphType As String, ByVal StatisticsGraphStacked As String, ByVal StatisticsGraphTheme As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub UpdateSystemSettings(ByVal Locale As String, ByVal InactivityTimeout As String, ByVal DailyTasksSchedule As String, ByVal NewPasswordListPermissions As String, ByVal MailServer As String, ByVal MailServerPort As String, ByVal MB_SMTPAddress As String, ByVal MB_SendViaMB As String, ByVal MB_UserName As String, ByVal MB_Password As String, ByVal MB_DomainName As String, ByVal ScramblePadMinPinLength As Integer, ByVal ADSyncAutoAddUsers As String, ByVal ADSyncSchedule As String, ByVal UAPOption As String, ByVal UserAcceptancePolicy As String, ByVal BadPasswordStrengthIndicator As String, ByVal UseRegExMatchingBadPasswords As String, ByVal RestrictUserSearchToCommonGroups As String, ByVal CheckForNewUpdates As String, ByVal ShowNewBuildsTo As String, ByVal SecondaryAuthentication As String, ByVal FailedLoginAttemptsAlert As String, ByVal AutoClearClipboard As String, ByVal AutoListAdminAccess As String, ByVal ProxyServer As String, ByVal ExportPrivatePasswordLists As String, ByVal AutoHidePasswords As String, ByVal AutoHidePasswordsComplexity As String, ByVal AutoHidePasswordsLength As String, ByVal AlertExportedPasswords As String, ByVal RecentActivitySettings As String, ByVal Permissions As String, ByVal GuestCanCreatePasswords As String, ByVal SyncADEnabledStatus As String, ByVal SyncADDeleteStatus As String, ByVal AllowAuditPurging As String, ByVal SyncLinkedPasswordDeleteStatus As String, ByVal ProxyUserName As String, ByVal ProxyPassword As String, ByVal HACheckForImages As String, ByVal CodePage As String, ByVal ConflictingAuthentication As String, ByVal SGPolicyAlertOption As String, ByVal SendAccessRequestsTo As String, ByVal PasswordMaskingLength As String, ByVal WindowsSyncUserID As String, ByVal WindowsSyncPassword As String, ByVal SendAuditLogTamperAlertsTo As String, ByVal GlobalAuthenticationMandatory As String, ByVal HideFieldsRequestAccess As String, ByVal ExcessiveEvents As String, ByVal ExcessiveMinutes As String, ByVal AutoPopManualUserID As String, ByVal SyslogServer As String, ByVal SyslogServerPort As String, ByVal CopyMoveForViewAccess As String, ByVal CopyMoveViewAllLists As String, ByVal AllowMultiplePermissions As String, ByVal AllowViewPasswordListPermissions As String)
        Throw New NotImplementedException()
    End Sub

    Public Function QueryWindowsSyncAccountDetails() As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub UpdateProxyBuildCheckingDetails(ByVal CheckForNewUpdates As Integer, ByVal ProxyServer As String, ByVal ProxyUserName As String, ByVal ProxyPassword As String)
        Throw New NotImplementedException()
    End Sub

    Public Function QueryAuditing(ByVal PasswordListID As Integer, ByVal SearchString As String, ByVal Param3 As String, ByVal Param4 As String, ByVal Param5 As String, ByVal AuditingSource As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryAuditing_Admin(ByVal PasswordListID As String, ByVal ActivityType As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal QueryType As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryAuditing_Admin_Reporting(ByVal ReportType As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function ExportAllAuditRecords() As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub PurgeAuditRecords(ByVal PurgeAuditValue As String)
        Throw New NotImplementedException()
    End Sub

    Public Function QueryAuditLogTamperRecords(ByVal AuditID As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub IgnoreAuditTeamperRecord(ByVal AuditDate As String, ByVal AuditUserName As String)
        Throw New NotImplementedException()
    End Sub

    Public Function QueryBackupSettings() As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub UpdateBackupSettings(ByVal BackupsToKeep As String, ByVal BackupInterval As String, ByVal StartTime As String, ByVal BackupPath As String, ByVal BackupUsername As String, ByVal BackupPassword As String, ByVal EnableSchedule As Boolean)
        Throw New NotImplementedException()
    End Sub

    Public Function QueryStatistics() As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function PasswordStrengthReport_Admin(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function
End Module
