' cs_lib: sign-in, session status, user settings, user acceptance policies, features access and the navigation tree.
Partial Public Module cs_lib

    Public Sub QuerySessionStatus(ByVal AbsolutePath As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub QueryUserSettings()
        Throw New NotImplementedException()
    End Sub

    Public Function AuthenticateUser(ByVal UserID As String, ByVal Password As String) As Boolean
        Throw New NotImplementedException()
    End Function

    Public Sub QueryADAuthenticationDetails(ByVal UserID As String, ByVal IsLogin As Boolean)
        Throw New NotImplementedException()
    End Sub

    Public Sub QueryUsersPasswordsKeys(ByVal UserID As String)
        Throw New NotImplementedException()
    End Sub

    Public Function IsIpAddressValid(ByVal IPAddress As String) As Boolean
        Throw New NotImplementedException()
    End Function

    Public Function QueryEmergencyAccessPassword() As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QueryUserAcceptancePolicy() As DataTable
        Throw New NotImplementedException()
    End Function

    Public Function QuerySecurityGroupUAPs(ByVal SecurityGroupID As String) As DataTable
        Throw New NotImplementedException()
    End Function

    Public Sub UAPAccepted()
        Throw New NotImplementedException()
    End Sub

    Public Function QueryFeaturesAccess(ByVal Feature As String) As Boolean
        Throw New NotImplementedException()
    End Function

    Public Sub UpdateTreeViewState(ByVal PasswordListID As Integer, ByVal ParentID As String, ByVal Expanded As Boolean)
        Throw New NotImplementedException()
    End Sub

    Public Sub UpdateTreePath(ByVal PasswordListID As Integer, Optional ByVal PasswordList As String = "")
        Throw New NotImplementedException()
    End Sub

    Public Sub UpdateScreenResolution(ByVal UserID As String, ByVal Width As Integer, ByVal Height As Integer)
        Throw New NotImplementedException()
    End Sub

    Public Sub UpdatePaneWidth(ByVal Width As Integer)
        Throw New NotImplementedException()
    End Sub

End Module
