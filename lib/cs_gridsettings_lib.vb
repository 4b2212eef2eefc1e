' Saves and restores a user's grid layout (page size, columns) per grid and screen resolution.
Public Module cs_gridsettings_lib

    Public Sub LoadGridSettings(ByVal GridName As String, ByVal ScreenResolution As String, ByVal Grid As Telerik.Web.UI.RadGrid)
        Throw New NotImplementedException()
    End Sub

    Public Sub SaveGridSettings(ByVal GridName As String, ByVal ScreenResolution As String, ByVal Grid As Telerik.Web.UI.RadGrid, ByVal PageSize As String)
        Throw New NotImplementedException()
    End Sub

End Module
