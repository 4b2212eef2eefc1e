' Saves and restores a user's grid layout (page size, columns) per grid and screen resolution.
Imports System.Data.OleDb

Public Module cs_gridsettings_lib

    ' PageSize 0 = paging off.
    Public Sub LoadGridSettings(ByVal GridName As String, ByVal ScreenResolution As String, ByVal Grid As Telerik.Web.UI.RadGrid)
        Dim dt As DataTable = GridSettingsQuery("SELECT PageSize FROM [GridSettings] WHERE UserID = ? AND GridName = ? AND ScreenResolution = ?", GridName, CStr(ScreenResolution))
        For Each row As DataRow In dt.Rows
            If CInt(row("PageSize")) = 0 Then
                Grid.AllowPaging = False
            Else
                Grid.AllowPaging = True
                Grid.PageSize = CInt(row("PageSize"))
            End If
        Next
    End Sub

    Public Sub SaveGridSettings(ByVal GridName As String, ByVal ScreenResolution As String, ByVal Grid As Telerik.Web.UI.RadGrid, ByVal PageSize As String)
        GridSettingsQuery("DELETE FROM [GridSettings] WHERE UserID = ? AND GridName = ? AND ScreenResolution = ?", GridName, CStr(ScreenResolution))
        GridSettingsQuery("INSERT INTO [GridSettings] (UserID, GridName, ScreenResolution, PageSize) VALUES (?, ?, ?, ?)", GridName, ScreenResolution, CInt(Val(PageSize)))
    End Sub

    ' Runs SQL whose first parameter is the signed-in user, then the given values.
    Private Function GridSettingsQuery(ByVal SQL As String, ByVal ParamArray Values() As Object) As DataTable
        Dim dt As New DataTable
        Using connection As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            connection.Open()
            Using command As New OleDbCommand(SQL, connection)
                command.Parameters.AddWithValue("UserID", CStr(HttpContext.Current.Session("UserID")))
                For Each Value As Object In Values
                    command.Parameters.AddWithValue("?", Value)
                Next
                If SQL.StartsWith("SELECT") Then dt.Load(command.ExecuteReader()) Else command.ExecuteNonQuery()
            End Using
        End Using
        Return dt
    End Function

End Module
