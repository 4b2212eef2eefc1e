' The program's core library: settings, setup wizard, licences, auditing, mail and alerts,
' and small utilities. Sign-in and session: cs_lib.Session.vb; other areas in cs_lib.*.vb.
Partial Public Module cs_lib

    Public Sub QuerySystemSettings()
        Throw New NotImplementedException()
    End Sub

    Public Sub ValidateReferringPage(ByVal ParamArray ReferringPages() As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub Read_SetupStage()
        Throw New NotImplementedException()
    End Sub

    Public Sub Write_SetupStage(ByVal SetupStage As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub Read_HighAvailabilityOption()
        Throw New NotImplementedException()
    End Sub

    Public Sub EnableHighAvailabilityInstance()
        Throw New NotImplementedException()
    End Sub

    Public Sub Setup_SaveSetupPermissions(ByVal ServerName As String, ByVal SQLLoginName As String, ByVal Password As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub Setup_UpdateSystemSettings(ByVal Locale As String, ByVal AccountLockoutThreshold As Integer, ByVal AccountLockoutDuration As String, ByVal AutomaticLogoutPeriod As String, ByVal MailServer As String, ByVal MailServerPort As Integer, ByVal MB_SMTPAddress As String, ByVal MB_SendViaMB As Boolean, ByVal MB_UserName As String, ByVal MB_Password As String, ByVal MB_DomainName As String, ByVal AutomaticLogoutCustomCheck As Boolean, ByVal AutomaticLogoutCustomValue As Integer, ByVal AllowAdminPasswordReset As Boolean, ByVal PasswordExpiration As String, ByVal EnforcedPasswordComplexity As String, ByVal ProxyServer As String, ByVal ProxyUserName As String, ByVal ProxyPassword As String, ByVal EmergencyAccessPassword As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub Setup_AddNewADDomain(ByVal ADDomainNetBIOS As String, ByVal ADDomainLDAP As String, ByVal DefaultDomain As Boolean)
        Throw New NotImplementedException()
    End Sub

    Public Sub Setup_AddFirstUser(ByVal UserID As String, ByVal FirstName As String, ByVal Surname As String, ByVal EmailAddress As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub Setup_CleanupTmpTables()
        Throw New NotImplementedException()
    End Sub

    Public Sub WriteGUID1ToWebConfigFile()
        Throw New NotImplementedException()
    End Sub

    Public Function QueryLicenses(ByVal LicenseType As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub ValidateLicenseKeys()
        Throw New NotImplementedException()
    End Sub

    Public Function CheckLicenseCount() As Boolean
        Throw New NotImplementedException()
    End Function

    Public Function CheckLicenseCountExceeded() As Boolean
        Throw New NotImplementedException()
    End Function

    Public Function CheckLicenseCountForCSVImport(ByVal TotalNumberOfAccountsToAdd As Integer) As Boolean
        Throw New NotImplementedException()
    End Function

    Public Sub AddAuditing(ByVal ActivityType As String, ByVal Description As String, ByVal PasswordListID As Integer, ByVal PasswordID As Integer)
        Throw New NotImplementedException()
    End Sub

    Public Sub QueueEmail(ByVal EmailTemplate As String, ByVal UserID As String, ByVal EmailAddress As String, ByVal FirstName As String, ByVal Param5 As String, ByVal Param6 As String, ByVal Param7 As String, ByVal Param8 As String, ByVal Param9 As String, ByVal PasswordDetails As String, ByVal Param11 As String, ByVal Param12 As String)
        Throw New NotImplementedException()
    End Sub

    Public Function QueryQueuedEmails() As Integer
        Throw New NotImplementedException()
    End Function

    Public Sub SendEmergencyAccessEmailAlerts(ByVal AlertType As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub SendFailedLoginAttemptAlert(ByVal UserID As String, ByVal AuthenticationType As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub NotifySubscribers(ByVal EventName As String, ByVal PasswordListID As Integer, ByVal PasswordList As String, ByVal PasswordID As Integer, ByVal Title As String, Optional ByVal AuditLogReason As String = "")
        Throw New NotImplementedException()
    End Sub

    Public Sub NotifyUserNavigationTreeUpdated(ByVal EventName As String, ByVal PasswordListID As String, ByVal PasswordList As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub AlertPasswordsExported(ByVal PasswordList As String, ByVal PasswordListID As Integer)
        Throw New NotImplementedException()
    End Sub

    Public Function QueryIfADDomain(ByVal DomainOrHost As String) As Boolean
        Throw New NotImplementedException()
    End Function

    Public Function QueryADDomains(ByVal ParamArray Params() As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function XOREncryption(ByVal Key As String, ByVal Text As String) As String
        Throw New NotImplementedException()
    End Function

    Public Function ConvertDate(ByVal DateString As String, ByVal CultureInfo As String) As Date
        Throw New NotImplementedException()
    End Function

End Module
