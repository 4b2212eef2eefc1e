' Provides shared factory methods that each create one of two admin system-settings page objects
' and return it typed as Object. The private constructor stops the holder class itself from being
' created.
Imports System

Namespace __ASP
Class FastObjectFactory_app_web_vkmzmwzp
    
    Private Sub New()
        MyBase.New
    End Sub
    
    Public Shared Function Create_ASP_admin_systemsettings_featurepermissions_aspx() As Object      
        Dim o As Object = New ASP.admin_systemsettings_featurepermissions_aspx()
        Return o
        
    End Function
    
    Public Shared Function Create_ASP_admin_systemsettings_default_aspx() As Object      
        Dim o As Object = New ASP.admin_systemsettings_default_aspx()
        Return o
        
    End Function
    
End Class
End Namespace
