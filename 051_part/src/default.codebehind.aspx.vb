Imports System.Data.OleDb
Imports System.IO
Imports System.IO.Compression
Imports System.Security.Principal

' The backups page: the backups made so far ([BackupStatus]), the Backup Settings, and a manual backup.
Partial Public Class admin_backups_default
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Shows the backup history in the grid, sends the settings link to settings.aspx, and runs a
    ''' manual backup on demand. A backup reads the first settings row, logs on with the stored
    ''' account and impersonates it. It then zips the web folder and has SQL Server back up the
    ''' database to the Backup Path, records the result, and deletes older Passwordstate files. The
    ''' Finally block undoes impersonation and releases the token whether the backup succeeds or
    ''' fails, and the grid is rebound afterward.
    ''' </summary>
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid
    Protected WithEvents SettingsButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents BackupNowButton As Global.System.Web.UI.WebControls.LinkButton

    ''' <summary>
    ''' Logon type 9 keeps the process's local identity and uses the given credentials only for
    ''' outbound network access, such as a share named in the Backup Path.
    ''' </summary>
    Public Const LOGON32_LOGON_NEW_CREDENTIALS As Integer = 9
    Public Const LOGON32_PROVIDER_DEFAULT As Integer = 0

    Declare Function LogonUser Lib "advapi32.DLL" Alias "LogonUser" _
        (ByVal lpszUsername As String, ByVal lpszDomain As String, _
            ByVal lpszPassword As String, ByVal dwLogonType As Integer, _
            ByVal dwLogonProvider As Integer, ByRef phToken As IntPtr) As Integer

    Declare Function CloseHandle Lib "kernel32.dll" (ByVal handle As IntPtr) As Boolean

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Page.IsPostBack = False Then
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            If Session("PassiveNode") = True Then
                BackupNowButton.Enabled = False
                ' Cancels the client click so that no postback is sent.
                BackupNowButton.Attributes("OnClick") = "return false;"
                BackupNowButton.CssClass = "LinkButton_Disabled"
            End If
        End If
    End Sub

    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        RadGrid1.DataSource = cs_lib.QueryBackupStatus()
    End Sub

    Protected Sub SettingsButton_Click(sender As Object, e As EventArgs) Handles SettingsButton.Click
        Response.Redirect("settings.aspx")
    End Sub

    ' The backup that the upgrade's first step makes: the web folder zipped and the database backed up to the
    ' Backup Path as the backup account, recorded in [BackupStatus]; then only the newest BackupsToKeep remain.
    Protected Sub BackupNowButton_Click(sender As Object, e As EventArgs) Handles BackupNowButton.Click
        ' This runs outside the Try, so with no settings row the exception is not recorded in the
        ' backup status.
        Dim dr As DataRow = cs_lib.QueryBackupSettings().Rows(0)
        Dim BackupPath As String = dr("BackupFilePath").ToString
        ' The yyyyMMddHHmmss stamp makes names sort by time and gives the .zip and .bak of one run
        ' the same base name.
        Dim BackupFileName As String = "Passwordstate" & Now.ToString("yyyyMMddHHmmss")
        Dim PerformedBy As String = " manual backup performed by " & Session("Firstname") & " " & Session("Surname") & " (" & Session("UserID") & ")"
        Dim impersonationContext As WindowsImpersonationContext = Nothing
        Dim tokenHandle As New IntPtr(0)
        Dim identity As WindowsIdentity = Nothing

        Try
            Dim domainAndUser() As String = dr("BackupUsername").ToString.Split(CType("\", Char))

            If LogonUser(domainAndUser(1), domainAndUser(0), dr("BackupPassword").ToString, LOGON32_LOGON_NEW_CREDENTIALS, LOGON32_PROVIDER_DEFAULT, tokenHandle) = 0 Then
                Throw New Exception("File copy failed - please check if the Backup Path, Username and Password are correct, and that the account you specified has permissions to write to this directory.")
            End If
            identity = New WindowsIdentity(tokenHandle)
            impersonationContext = identity.Impersonate()

            ZipFile.CreateFromDirectory(Server.MapPath("~"), BackupPath & "\" & BackupFileName & ".zip")

            Using conn As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                ' OleDb parameters are positional, so the single ? takes the first added parameter
                ' whatever its name; WITH FORMAT overwrites any existing media header in the file.
                Dim cmd As New OleDbCommand("DECLARE @DatabaseName nvarchar(400) SET @DatabaseName = db_name() BACKUP DATABASE @DatabaseName TO DISK = ? WITH FORMAT", conn)
                cmd.Parameters.Add("@BackupFile", OleDbType.VarWChar, 4000).Value = BackupPath & "\" & BackupFileName & ".bak"
                conn.Open()
                cmd.ExecuteNonQuery()
            End Using

            cs_lib.AddBackupStatus(BackupFileName & ".bak", BackupFileName & ".zip", "Successful" & PerformedBy & " to path " & BackupPath & ".", True)

            Dim KeptFiles As New List(Of String)
            ' Keeps the first BackupsToKeep successful rows in the order QueryBackupStatus returns
            ' them; with a value of 3, six file names survive.
            For Each row As DataRow In cs_lib.QueryBackupStatus().Select("BackupStatus = True").Take(CInt(dr("BackupsToKeep")))
                KeptFiles.Add(row("DBBackupName").ToString)
                KeptFiles.Add(row("WebBackupName").ToString)
            Next
            ' Any file in the path that starts with Passwordstate and is not in the kept list is
            ' deleted, including files left by failed runs.
            For Each f As FileInfo In New DirectoryInfo(BackupPath & "\").GetFiles("Passwordstate*")
                If Not KeptFiles.Contains(f.Name) Then f.Delete()
            Next

            RadAjaxManager1.Alert("Backup Succeeded")
        Catch ex As Exception
            cs_lib.AddBackupStatus(BackupFileName & ".bak", BackupFileName & ".zip", "Failed" & PerformedBy & ". Error = " & ex.Message, False)
            RadAjaxManager1.Alert("Backup failed with the following error - " & ex.Message)
        Finally
            ' Undone before the identity is disposed and the token closed, in reverse order of
            ' creation.
            If impersonationContext IsNot Nothing Then impersonationContext.Undo()
            If identity IsNot Nothing Then identity.Dispose()
            If tokenHandle <> IntPtr.Zero Then CloseHandle(tokenHandle)
        End Try

        RadGrid1.Rebind()
    End Sub

End Class
