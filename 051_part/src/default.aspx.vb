Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.UI
Imports System.Net.Mail
Imports System.IO
Imports System.Configuration
Imports System.Web.UI.WebControls
Imports System.Drawing.Color
Imports Telerik.Web
Imports Telerik.Web.UI
Imports cs_lib

Partial Class admin_backups_settings
    Inherits System.Web.UI.Page

    Public Const LOGON32_LOGON_INTERACTIVE As Integer = 2
    Public Const LOGON32_LOGON_NETWORK As Integer = 3
    Public Const LOGON32_LOGON_BATCH As Integer = 4
    Public Const LOGON32_LOGON_SERVICE As Integer = 5
    Public Const LOGON32_LOGON_UNLOCK As Integer = 7
    Public Const LOGON32_LOGON_NETWORK_CLEARTEXT As Integer = 8
    Public Const LOGON32_LOGON_NEW_CREDENTIALS As Integer = 9


    Public Const LOGON32_PROVIDER_DEFAULT As Integer = 0
    Public Const LOGON32_PROVIDER_WINNT35 As Integer = 1
    Public Const LOGON32_PROVIDER_WINNT40 As Integer = 2
    Public Const LOGON32_PROVIDER_WINNT50 As Integer = 3


    Declare Function LogonUser Lib "advapi32.DLL" Alias "LogonUser" _
        (ByVal lpszUsername As String, ByVal lpszDomain As String, _
            ByVal lpszPassword As String, ByVal dwLogonType As Integer, _
            ByVal dwLogonProvider As Integer, ByRef phToken As IntPtr) As Integer

    Declare Function CloseHandle Lib "kernel32.dll" (ByVal handle As IntPtr) As Boolean

    ''' <summary>
    ''' Runs its setup only on the first request, not on postbacks. PermissionsStatus starts as "OK"
    ''' because the permission tests treat that text as a pass flag: each test sets it to "Error"
    ''' when it fails.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Page.IsPostBack = False Then
            'This function needs to be at the start of every page - used for Audit Logging this page was accessed
            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ' This is used to display a "OK" icon to the user when they test the permissions
            PermissionsStatus.Text = "OK"

            ' Fills the controls from the stored settings before the passive-node check, so a
            ' passive node still shows the values but cannot act on them.
            PopulateFields()

            ' On a passive node, both action buttons are disabled on the server. Their client
            ' click also returns false, and they get the disabled style, so neither a save nor a
            ' test can be posted.
            If Session("PassiveNode") = True Then
                TestPermissionsButton.Enabled = False
                TestPermissionsButton.Attributes("OnClick") = "return false;"
                TestPermissionsButton.CssClass = "LinkButton_Disabled"

                SaveButton.Enabled = False
                SaveButton.Attributes("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"
            End If
        End If
    End Sub

    Protected Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Response.Redirect("default.aspx")
    End Sub

    ''' <summary>
    ''' Loads the backup settings table. It redirects to the record-not-found page when the table is
    ''' empty. Otherwise it copies each row into the form controls, so if there were several rows
    ''' the last one would win.
    ''' </summary>
    Public Sub PopulateFields()
        Dim dt As New DataTable
        dt = QueryBackupSettings()

        If dt.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=" & "PopulateFields")
        Else
            For Each dr As DataRow In dt.Rows

                ' Setting SelectedValue to a value that is not among a list's items throws. So the
                ' stored values must match the item values in the markup exactly.
                BackupsToKeep.SelectedValue = dr("BackupsToKeep").ToString
                BackupInterval.SelectedValue = dr("BackupInterval").ToString

                ' The start time is stored as "hour:minute" text. For example, "02:30" gives hour
                ' "02" and minute "30". A value without a colon leaves no second element, and the
                ' next line but one fails.
                Dim sTime As String() = dr("BackupStartTime").Split(New Char() {":"c})
                StartTimeHour.SelectedValue = sTime(0)
                StartTimeMinute.SelectedValue = sTime(1)

                BackupFilePath.Text = dr("BackupFilePath").ToString
                BackupUsername.Text = dr("BackupUsername").ToString

                ' A password box writes no value into the page, so the stored password is typed again to save or test
                BackupPassword.Text = dr("BackupPassword")

                EnableSchedule.Checked = dr("EnableSchedule")
            Next
        End If

        dt.Dispose()
    End Sub

    ''' <summary>
    ''' Saves the form back through UpdateBackupSettings and returns to the default page. Nothing is
    ''' saved when the redirect is not reached.
    ''' </summary>
    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        Dim BackupPath As String = BackupFilePath.Text

        ' Removes one trailing backslash because the tests append "\temp.txt" and "\..._Test.bak"
        ' themselves. For example, "\\srv\backups\" becomes "\\srv\backups".
        If Right(BackupPath, 1) = "\" Then
            BackupPath = Left(BackupPath, Len(BackupPath) - 1)
        End If

        ' Rebuilds the start time in the same "hour:minute" form that PopulateFields splits apart.
        UpdateBackupSettings(BackupsToKeep.SelectedValue, BackupInterval.SelectedValue, StartTimeHour.SelectedValue & ":" & StartTimeMinute.SelectedValue, BackupPath, BackupUsername.Text, BackupPassword.Text, EnableSchedule.Checked)

        Response.Redirect("default.aspx")
    End Sub

    ''' <summary>
    ''' Runs the three checks in order: file write, database backup, then service restart. Each
    ''' later check runs only while PermissionsStatus is still "OK", so the first failure shows its
    ''' own alert and stops the chain. The success alert appears only when all three leave the flag
    ''' unchanged.
    ''' </summary>
    Protected Sub TestPermissionsButton_Click(sender As Object, e As EventArgs) Handles TestPermissionsButton.Click
        TestFilePermissions()

        If PermissionsStatus.Text = "OK" Then
            TestDatabaseBackupPermissions()
        End If

        If PermissionsStatus.Text = "OK" Then
            TestWindowsSerivicePermissions()
        End If

        If PermissionsStatus.Text = "OK" Then
            RadAjaxManager1.Alert("Test Succeeded")
        End If
    End Sub

    ''' <summary>
    ''' The upload folder under the site root holds an empty source file. The file is created under
    ''' the site's own identity, before any impersonation.
    ''' </summary>
    Sub TestFilePermissions()
        ' In this function we'll actually write a file to the path specified, impersonating whatever username we have for it,
        ' then check to make sure it exists.
        ' We'll also write as well to the local path so we know we can write something to it

        Dim SourceFilePath As String = Server.MapPath("~")
        If Not SourceFilePath.EndsWith("\") Then SourceFilePath &= "\"
        SourceFilePath &= "upload\temp.txt"
        ' The backup path is used exactly as typed, not as trimmed by SaveButton_Click, so a
        ' trailing backslash here gives a doubled separator.
        Dim DestinationFilePath As String = BackupFilePath.Text & "\temp.txt"
        Dim Domain As String
        Dim Username As String
        Dim token As IntPtr
        token = IntPtr.Zero
        Dim impersonatedUser As Security.Principal.WindowsImpersonationContext = Nothing

        Try
            Dim sAcct As String() = BackupUsername.Text.Split("\")

            Domain = sAcct(0)
            Username = sAcct(1)

            Dim returnValue As Integer
            Dim newId As Security.Principal.WindowsIdentity = Nothing

            ' The empty Using block creates the file and closes its handle at once, so File.Copy
            ' can open it afterwards.
            Using File.Create(SourceFilePath)
            End Using

            ' A NEW_CREDENTIALS logon keeps the local identity but uses the given credentials for
            ' outbound network access. That is what lets a UNC backup path be tested.
            returnValue = LogonUser(Username, Domain, BackupPassword.Text, LOGON32_LOGON_NEW_CREDENTIALS, LOGON32_PROVIDER_DEFAULT, token)

            If returnValue <> 0 Then
                newId = New Security.Principal.WindowsIdentity(token)
                impersonatedUser = newId.Impersonate()

                ' Overwrite is True so that a temp file left by an earlier run does not make the
                ' copy fail. The copy is then deleted to leave the backup folder unchanged.
                File.Copy(SourceFilePath, DestinationFilePath, True)

                If System.IO.File.Exists(DestinationFilePath) Then
                    System.IO.File.Delete(DestinationFilePath)
                End If
            Else
                PermissionsStatus.Text = "Error"
                RadAjaxManager1.Alert("Test Failed - please check if the Backup Path, Username and Password are correct, and that the account you specified has permissions to write to this directory.")
            End If

            If System.IO.File.Exists(SourceFilePath) Then
                System.IO.File.Delete(SourceFilePath)
            End If

        Catch ex As Exception
            PermissionsStatus.Text = "Error"

            If System.IO.File.Exists(SourceFilePath) Then
                System.IO.File.Delete(SourceFilePath)
            End If

            ' Chooses the alert by matching lowercase fragments of the exception text. Any other
            ' message falls through to the general alert.
            Dim sMessage As String = LCase(ex.Message)
            If sMessage.IndexOf("the user name or password is incorrect") <> -1 Then
                RadAjaxManager1.Alert("Test Failed - The Username or Password is incorrect. Please check your settings.")
            ElseIf sMessage.IndexOf("is denied") <> -1 Then
                RadAjaxManager1.Alert("Test Failed - it appears the account you've specified does not have write access to the Backup Path. Please check permissions and try again.")
            Else
                RadAjaxManager1.Alert("Test Failed - please check if the Backup Path, Username and Password are correct, and that the account you specified has permissions to write to this directory.")
            End If
        Finally
            ' Impersonation is undone first, and only then is the logon token handle released.
            ' This holds on every path out of the Try.
            If impersonatedUser IsNot Nothing Then
                impersonatedUser.Undo()
            End If

            If token <> IntPtr.Zero Then
                CloseHandle(token)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Asks SQL Server to back up the current database (db_name()) to a test file in the backup
    ''' path. That write is done by the SQL Server service's own account, not the impersonated one.
    ''' The impersonated account is used only to delete the test file afterwards.
    ''' </summary>
    Sub TestDatabaseBackupPermissions()
        ' In this function we'll try to create a test backup file, impersonating whatever username we have for it,
        ' then we won't bother creating any audit log entries for this
        Dim returnValue As Integer
        Dim Domain As String
        Dim Username As String
        Dim iLen As Integer = 0

        ' For example, "\\srv\backups" gives "\\srv\backups\Paswordstate_Test.bak".
        Dim BackupCommand As String = BackupFilePath.Text & "\Paswordstate_Test.bak"

        Dim FileBackupSQL As String = ""
        FileBackupSQL = "DECLARE @DatabaseName nvarchar(400) "
        FileBackupSQL = FileBackupSQL & "SET @DatabaseName = db_name() "
        ' The "?" is a positional OLE DB parameter. It is filled by the single parameter added
        ' below, and the parameter's name plays no part in the binding. WITH FORMAT overwrites any
        ' existing media at that path.
        FileBackupSQL = FileBackupSQL & "BACKUP DATABASE @DatabaseName TO DISK = ? WITH FORMAT"

        Try
            Using cn As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                cn.Open()

                Using cmd As New OleDb.OleDbCommand(FileBackupSQL, cn)
                    cmd.Parameters.Add("@BackupFile", OleDb.OleDbType.VarWChar, 4000).Value = BackupCommand
                    cmd.ExecuteNonQuery()
                End Using
            End Using

            Dim sAcct As String() = BackupUsername.Text.Split("\")

            Domain = sAcct(0)
            Username = sAcct(1)

            Dim token As IntPtr
            token = IntPtr.Zero
            Dim newId As Security.Principal.WindowsIdentity = Nothing
            Dim impersonatedUser As Security.Principal.WindowsImpersonationContext = Nothing
            returnValue = LogonUser(Username, Domain, BackupPassword.Text, LOGON32_LOGON_NEW_CREDENTIALS, LOGON32_PROVIDER_DEFAULT, token)
            If returnValue <> 0 Then
                newId = New Security.Principal.WindowsIdentity(token)
                CloseHandle(token)
                impersonatedUser = newId.Impersonate()

                Try
                    ' Need to delete this temp file as it will be locked by SQL
                    If System.IO.File.Exists(BackupCommand) Then
                        System.IO.File.Delete(BackupCommand)
                    End If
                Finally
                    impersonatedUser.Undo()
                End Try
            End If
        Catch ex As Exception
            PermissionsStatus.Text = "Error"

            Dim sMessage As String = LCase(ex.Message)
            ' SQL Server reports an operating system error when its service account cannot write
            ' to the path. That case gets the alert about configuring the service account.
            If sMessage.IndexOf("operating system error") <> -1 Then
                RadAjaxManager1.Alert("Database backup failed. You must configure the SQL Server service to use the credentials of a domain account which has write access to the Backup Path you've specified. Please refer to the documentation for how to configure SQL Server correctly.")
            Else
                RadAjaxManager1.Alert("Database backup failed with the following error - " & ex.Message)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Checks that the given account can control the named Windows service by actually stopping it
    ''' and then starting it again under impersonation. Any exception sets the Error flag.
    ''' </summary>
    Sub TestWindowsSerivicePermissions()
        Dim sScript As String = ""

        Try
            Dim sAcct As String() = BackupUsername.Text.Split("\")
            Dim Domain As String = sAcct(0)
            Dim Username As String = sAcct(1)

            Dim token As IntPtr = System.IntPtr.Zero
            Dim newId As System.Security.Principal.WindowsIdentity = Nothing
            Dim impersonatedUser As System.Security.Principal.WindowsImpersonationContext = Nothing

            Dim sServiceName As String = "Passwordstate Service"

            ' logon specified user.
            Dim returnValue As Integer = LogonUser(Username, Domain, BackupPassword.Text, LOGON32_LOGON_NETWORK, 0, token)

            If returnValue <> 0 Then
                newId = New System.Security.Principal.WindowsIdentity(token)
                CloseHandle(token)
                impersonatedUser = newId.Impersonate()

                ' The stop comes first and waits for Stopped, so the following start does not find
                ' the service still running. If the service was already stopped, only the start
                ' has an effect.
                StopWindowService(sServiceName)
                StartWindowService(sServiceName)
            Else
                PermissionsStatus.Text = "Error"
                RadAjaxManager1.Alert("Restarting Passwordstate Windows Service Failed - please check if the account you've specified has permissions to stop and start the Passwordstate Windows Service.")
            End If

            If impersonatedUser IsNot Nothing Then
                impersonatedUser.Undo()
            End If

        Catch ex As Exception
            PermissionsStatus.Text = "Error"

            Dim sMessage As String = LCase(ex.Message)
            ' This check is case-sensitive and is made against the original message text. It looks
            ' for the "Cannot open ... Service" wording that ServiceController puts in its
            ' exception.
            If ex.Message.IndexOf("Cannot open Passwordstate Service") <> -1 Then
                RadAjaxManager1.Alert("There was an error trying to stop the Passwordstate Windows Service. Please check if the account you've specified has permissions to stop and start the Passwordstate Windows Service.")
            Else
                RadAjaxManager1.Alert("Restarting Passwordstate Windows Service Failed with the following error - " & ex.Message)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Starts the service unless it is already Running or StartPending, and does not wait for it to
    ''' reach Running. Any exception, including one for an unknown service name, is rethrown to the
    ''' caller's Catch.
    ''' </summary>
    Private Sub StartWindowService(ByVal nameOfService As String)
        Using sc1 As New ServiceProcess.ServiceController(nameOfService)

            If sc1 IsNot Nothing Then
                Try
                    If sc1.Status <> ServiceProcess.ServiceControllerStatus.Running AndAlso _
                       sc1.Status <> ServiceProcess.ServiceControllerStatus.StartPending Then

                        sc1.Start()
                    End If

                Catch ex As Exception
                    Throw
                End Try
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Stops the service only when it is Running and accepts stop requests. It waits at most ten
    ''' seconds for Stopped. If the service is still not stopped after that, WaitForStatus throws,
    ''' and the caller reports the failure.
    ''' </summary>
    Private Sub StopWindowService(ByVal nameOfService As String)
        Using sc1 As New ServiceProcess.ServiceController(nameOfService)

            If sc1 IsNot Nothing Then
                Try
                    If sc1.Status = ServiceProcess.ServiceControllerStatus.Running AndAlso sc1.CanStop = True Then
                        sc1.Stop()
                        sc1.WaitForStatus(ServiceProcess.ServiceControllerStatus.Stopped, TimeSpan.FromSeconds(10.0))
                    End If

                Catch ex As Exception
                    Throw
                End Try
            End If
        End Using
    End Sub
End Class
