' Saves and restores a user's grid layout (page size, columns) per grid and screen resolution.

Public Module cs_gridsettings_lib

    ' PageSize 0 = paging off.
    Public Sub LoadGridSettings(ByVal GridName As String, ByVal ScreenResolution As String, ByVal Grid As Telerik.Web.UI.RadGrid)
        ' Keeps one page size per signed-in user, grid name and screen resolution in GridSettings,
        ' where 0 means paging off. Every statement goes through GridSettingsQuery, which puts the
        ' session UserID in front of the given values, so each SQL text starts with the UserID
        ' placeholder. When no row is stored, the grid keeps the paging set in its markup.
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
        ' Deleting first keeps at most one row per user, grid and resolution; a PageSize that
        ' isn't a number becomes 0 through Val.
        GridSettingsQuery("DELETE FROM [GridSettings] WHERE UserID = ? AND GridName = ? AND ScreenResolution = ?", GridName, CStr(ScreenResolution))
        GridSettingsQuery("INSERT INTO [GridSettings] (UserID, GridName, ScreenResolution, PageSize) VALUES (?, ?, ?, ?)", GridName, ScreenResolution, CInt(Val(PageSize)))
    End Sub

    ' Runs SQL whose first parameter is the signed-in user, then the given values.
    Private Function GridSettingsQuery(ByVal SQL As String, ByVal ParamArray Values() As Object) As DataTable
        ' The session UserID is always the first bound value, ahead of the caller's values.
        Dim All As New List(Of Object) From {CStr(HttpContext.Current.Session("UserID"))}
        All.AddRange(Values)
        ' Only SQL that starts with the exact text "SELECT" returns rows; other statements run and
        ' give an empty table.
        If SQL.StartsWith("SELECT") Then Return cs_lib.QueryCoreSql(SQL, All.ToArray())
        cs_lib.ExecuteCoreSql(SQL, All.ToArray())
        Return New DataTable
    End Function

End Module
