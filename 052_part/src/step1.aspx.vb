Imports System.Data.OleDb
Imports System.ServiceProcess
Imports System.Net
Imports System.Configuration
Imports System.IO
Imports System.IO.Compression
Imports System.Runtime.InteropServices
Imports System.Security.Principal
Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Class upgrades_step1
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState


    ''' <summary>
    ''' Declares the Win32 LogonUser call that every step below uses to get a Windows token for the
    ''' backup account. It returns nonzero on success and writes the token to phToken. The caller
    ''' must release that token with CloseHandle once a WindowsIdentity has been built from it.
    ''' </summary>
    <DllImport("advapi32.DLL", EntryPoint:="LogonUser", SetLastError:=True)> _
    Public Shared Function LogonUser( _
    ByVal lpszUsername As String, _
    ByVal lpszDomain As String, _
    ByVal lpszPassword As String, _
    ByVal dwLogonType As Int32, _
    ByVal dwLogonProvider As Int32, _
    ByRef phToken As IntPtr) As Int32
    End Function

    ''' <summary>
    ''' Releases the raw logon token. Each caller closes it right after constructing a
    ''' WindowsIdentity, which holds its own duplicate of the token, so the identity can still be
    ''' used for Impersonate afterwards.
    ''' </summary>
    <DllImport("kernel32.dll", SetLastError:=True)> _
    Private Shared Function CloseHandle(ByVal handle As IntPtr) As Boolean
    End Function

    'Security functions
    'http://support.microsoft.com/kb/306158
    Public Const LOGON32_LOGON_INTERACTIVE = 2
    ''' <summary>
    ''' Network logon is used only by the service start and stop paths. It gives a token for this
    ''' machine, so ServiceController calls run with the backup account's rights.
    ''' </summary>
    Public Const LOGON32_LOGON_NETWORK = 3
    Public Const LOGON32_LOGON_BATCH = 4
    Public Const LOGON32_LOGON_SERVICE = 5
    Public Const LOGON32_LOGON_UNLOCK = 7
    Public Const LOGON32_LOGON_NETWORK_CLEARTEXT = 8
    ''' <summary>
    ''' New-credentials logon is used by every file and backup step. The impersonated thread keeps
    ''' the web process's own identity for local access and presents the backup account's
    ''' credentials only to remote resources, such as a UNC backup share.
    ''' </summary>
    Public Const LOGON32_LOGON_NEW_CREDENTIALS = 9
    Public Const LOGON32_PROVIDER_DEFAULT = 0
    Public Const LOGON32_PROVIDER_WINNT35 = 1
    Public Const LOGON32_PROVIDER_WINNT40 = 2
    Public Const LOGON32_PROVIDER_WINNT50 = 3


    ''' <summary>
    ''' Prepares the wizard on first load only. Later postbacks come from the step buttons and must
    ''' not reset the backup name, because every step reuses the same timestamped name.
    ''' </summary>
    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ' Session timeout is measured in minutes, so 1440 keeps the session alive for 24 hours
            ' while long steps run, and with it the backup password held in it.
            Session("InactivityTimeout") = 1440
            Session.Timeout = Session("InactivityTimeout")

            ' Application state is shared by all sessions of the site. This flag stays True until
            ' CancelButton_Click or a successful CopyNewBuildButton_Click clears it, so an
            ' abandoned or failed run leaves it set.
            Application("UpgradeInProgress") = True

            'Set the Backup Name.
            BackupFileName.Text = "Passwordstate" & Now.ToString("yyyyMMddHHmmss")

            ' The backup name set above is a fixed 13-character prefix plus a 14-digit
            ' yyyyMMddHHmmss stamp; for example, a run at 15:04:05 ends in 150405. The .zip and
            ' the .bak share this name, and RemoveOldBackups uses the prefix to recognise backup
            ' files.
            PopulateHiddenFields()

            ' A PassiveNode value missing from the session compares equal to False under late
            ' binding, so the page then behaves as the active node. In the passive case
            ' HAInstanceDiv is shown, and the handlers below skip the web, database and cleanup
            ' work.
            If Session("PassiveNode") = False Then
                HAInstanceDiv.Visible = False
            Else
                HAInstanceDiv.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the stored backup settings into page controls that every later step reads back on
    ''' postback.
    ''' </summary>
    Sub PopulateHiddenFields()
        Dim dt As DataTable = New DataTable
        Dim dr As DataRow

        dt = cs_lib.QueryBackupSettings()

        ' An empty result sends the user to the record-not-found page. Response.Redirect ends the
        ' response, so nothing below runs in that case.
        If dt.Rows.Count() = 0 Then 'Record Not Found
            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=PopulateHiddenFields")
        Else
            ' Normally one settings row comes back. If several did, the last row's values would
            ' win, because each pass overwrites the same controls.
            For Each dr In dt.Rows
                BackupsToKeep.Text = dr("BackupsToKeep").ToString
                BackupFilePath.Text = dr("BackupFilePath").ToString
                BackupUsername.Text = dr("BackupUsername").ToString
                ' The password is kept in server-side session state rather than in a page control,
                ' so it is not rendered into the page. Every later LogonUser call reads it from
                ' here, so an expired session gives an empty password and those logons fail.
                Session("BackupPassword") = dr("BackupPassword").ToString

                ' Check to see if backup path or username or password is blank. If it is, disable the upgrade button as an admin has to specify these first.
                If dr("BackupFilePath").ToString = "" Or dr("BackupUsername").ToString = "" Or dr("BackupPassword").ToString = "" Then

                    RadAjaxManager1.Alert("Please note that either the Backup File Path, Username or Password is blank in the database. Please go back to the 'Backup Settings' and specify valid settings for these fields.")

                    ' All three settings are required by the impersonated logons and backup paths
                    ' that follow. The start button is therefore blocked on the server (Enabled),
                    ' in the browser (the click handler returns false) and visually (the CSS
                    ' class).
                    StartUpgradeButton.Enabled = False
                    StartUpgradeButton.Attributes("OnClick") = "return false;"
                    StartUpgradeButton.CssClass = "LinkButton_Disabled"
                End If

            Next
        End If

        dt.Dispose()
    End Sub

    ''' <summary>
    ''' Abandoning the wizard clears the site-wide upgrade flag before returning to the start page
    ''' for this node type. This is one of only two places that clear it.
    ''' </summary>
    Protected Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Application("UpgradeInProgress") = False

        If Session("PassiveNode") = False Then
            Response.Redirect("default.aspx")
        Else
            Response.Redirect("defaultha.aspx")
        End If
    End Sub

    ''' <summary>
    ''' Web backup step. It zips the site root to the backup share and, if nothing has failed, hands
    ''' on to the database backup through a startup script call to startDBBackup().
    ''' </summary>
    Protected Sub BackupWebButton_Click(sender As Object, e As EventArgs) Handles BackupWebButton.Click
        Dim cmdText As String = ""
        Dim strBackupLocation, strDirName As String

        ' Server.MapPath("~") is the physical site root, for example C:\inetpub\site, and this is
        ' the folder that gets archived.
        strDirName = Server.MapPath("~")

        ' UpgradeValid.Text serves as the status flag for the whole chain. It is set to "OK" here
        ' and overwritten with the error text by RecordFailedBackup or any failing step, so later
        ' checks for "OK" tell whether something went wrong in the same request.
        UpgradeValid.Text = "OK"
        cs_lib.UpdateUpgradeLogFile("Compressing and backing up of web files started.")

        Try
            ' Passive nodes archive nothing but still register the next step, since UpgradeValid
            ' stays "OK".
            If Session("PassiveNode") = False Then
                ' For example, a BackupFilePath of \\srv\backups gives
                ' \\srv\backups\<BackupFileName>.zip as the archive location.
                strBackupLocation = BackupFilePath.Text & "\" & BackupFileName.Text & ".zip"

                Dim exceptions As New List(Of String)
                Me.CreateArchive(strDirName, exceptions, strBackupLocation)
            End If

            ' CreateArchive reports failure through RecordFailedBackup rather than by throwing, so
            ' this check on the status text is what stops the chain after a failed zip.
            If UpgradeValid.Text = "OK" Then
                cs_lib.UpdateUpgradeLogFile("Compressing and backing up of web files completed.")

                'Initiate Database Backup.
                cmdText = "startDBBackup();"

                ' Every startup script on this page is registered under the same key and type, and
                ' ASP.NET emits only the first registration for a given key and type. So in any
                ' request, whichever call was registered first, success or UpgradeError(), is the
                ' one the browser receives.
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", cmdText.ToString, True)

            End If

        Catch ex As Exception
            RecordFailedBackup(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the zip while impersonating the backup account. Writing to a network share uses those
    ''' credentials, while reading the local site files uses the process identity.
    ''' </summary>
    Sub CreateArchive(folder As String, exceptions As IList(Of String), archiveName As String)

        Try
            Dim archivePath As String = Path.GetFullPath(folder)
            ' Path.Combine returns the second argument unchanged when it is rooted. With an
            ' absolute BackupFilePath the archive goes exactly to archiveName; only a relative
            ' path would land under the site folder.
            Dim archive As String = Path.Combine(archivePath, archiveName)

            'Add the code to access uncshare with different user credentials
            Dim returnValue As Integer
            Dim tokenHandle As New IntPtr(0)
            Dim impersonatedUser As WindowsIdentity = Nothing
            Dim impersonationContext As WindowsImpersonationContext = Nothing

            Dim userName As String = BackupUsername.Text

            Dim domainAndUser() As String = userName.Split(CType("\", Char))
            Dim domain As String = domainAndUser(0)
            Dim uname As String = domainAndUser(1)

            ' LogonUser returns 0 on bad credentials and leaves tokenHandle unset. That branch
            ' records a failed backup instead of throwing.
            returnValue = LogonUser(uname, domain, CStr(Session("BackupPassword")), LOGON32_LOGON_NEW_CREDENTIALS, LOGON32_PROVIDER_DEFAULT, tokenHandle)

            If returnValue <> 0 Then
                impersonatedUser = New WindowsIdentity(tokenHandle)
                CloseHandle(tokenHandle)
                ' From here until the Dispose calls below, the thread runs with the backup
                ' account's network credentials. ZipFile.CreateFromDirectory throws if the archive
                ' file already exists; the per-second timestamp in the name makes a clash between
                ' runs unlikely.
                impersonationContext = impersonatedUser.Impersonate
                'End of add
                ZipFile.CreateFromDirectory(folder, archive)
            Else
                RecordFailedBackup("File copy failed - please check if the Backup Path, Username and Password are correct, and that the account you specified has permissions to write to this directory.")
            End If
            ' Disposing the impersonation context reverts the thread to the process identity.
            If Not impersonatedUser Is Nothing Then
                impersonatedUser.Dispose()
            End If
            If Not impersonationContext Is Nothing Then
                impersonationContext.Dispose()
            End If
        Catch ex As Exception
            RecordFailedBackup(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Decides whether a file matches an exclusion list. An entry such as ".log" matches by
    ''' extension; an entry starting with a slash or backslash matches when the file's directory
    ''' contains it as a substring. With exceptions {".log", "\temp"}, C:\site\temp\a.txt is
    ''' excluded because "C:\site\temp" contains "\temp", and so is anything under "\temporary".
    ''' C:\site\a.txt is not excluded.
    ''' </summary>
    Private Shared Function Excluded(filePath As String, exceptions As IList(Of String)) As Boolean
        Dim folderExceptions = exceptions.Where(Function(folder) folder.StartsWith("\") OrElse folder.StartsWith("/")).ToList()

        ' Path.GetExtension includes the leading dot, and List.Contains compares with default
        ' string equality, which is case-sensitive. So ".LOG" would not match ".log".
        If exceptions.Contains(Path.GetExtension(filePath)) Then
            Return True
        Else
            For Each folder As String In folderExceptions
                If Path.GetDirectoryName(filePath).Contains(CStr(folder)) Then
                    Return True
                End If
            Next
            Return False
        End If
    End Function

    ''' <summary>
    ''' Database backup step. It runs a SQL Server BACKUP of the connected database to the share,
    ''' records the success in BackupStatus, then hands on to old-file cleanup through
    ''' RemoveOldFilesButton().
    ''' </summary>
    Protected Sub BackupDBButton_Click(sender As Object, e As EventArgs) Handles BackupDBButton.Click
        Dim rowsAffected As Integer = 0
        Dim backupLocation As String = BackupFilePath.Text & "\" & BackupFileName.Text & ".bak"
        Dim cmd As OleDbCommand = Nothing
        Dim sqlCommand As String = ""

        ' db_name() returns the database of the current connection, so whichever database the
        ' connection string names is the one backed up.
        sqlCommand = "DECLARE @DatabaseName nvarchar(400) "
        sqlCommand += "SET @DatabaseName = db_name() "
        ' The path is embedded as a literal with single quotes doubled; for example,
        ' \\srv\o'brien\X.bak becomes '\\srv\o''brien\X.bak'. WITH FORMAT overwrites any existing
        ' media in that file. The SQL Server service itself writes the file, so that service's
        ' account needs write access to the path.
        sqlCommand += "BACKUP DATABASE @DatabaseName TO DISK = '" & backupLocation.Replace("'", "''") & "' WITH FORMAT"

        cs_lib.UpdateUpgradeLogFile("Backing up of database started.")

        'Add the code to access uncshare with different user credentials
        Try

            ' Passive nodes skip both the backup and the status record and go straight to the "OK"
            ' check.
            If Session("PassiveNode") = False Then

                Dim returnValue As Integer
                Dim tokenHandle As New IntPtr(0)
                Dim impersonatedUser As WindowsIdentity = Nothing
                Dim impersonationContext As WindowsImpersonationContext = Nothing

                Dim userName As String = BackupUsername.Text

                Dim domainAndUser() As String = userName.Split(CType("\", Char))
                Dim domain As String = domainAndUser(0)
                Dim uname As String = domainAndUser(1)

                returnValue = LogonUser(uname, domain, CStr(Session("BackupPassword")), LOGON32_LOGON_NEW_CREDENTIALS, LOGON32_PROVIDER_DEFAULT, tokenHandle)

                If returnValue <> 0 Then
                    impersonatedUser = New WindowsIdentity(tokenHandle)
                    CloseHandle(tokenHandle)
                    impersonationContext = impersonatedUser.Impersonate
                    'End of add

                    Dim conn As OleDbConnection = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

                    ' The Finally reverts impersonation and disposes the identity whether or not
                    ' the BACKUP statement fails. So the status insert below, and any logging in
                    ' the Catch, run as the process identity.
                    Try
                        conn.Open()
                        cmd = New System.Data.OleDb.OleDbCommand(sqlCommand, conn)
                        cmd.ExecuteNonQuery()
                        conn.Close()
                    Finally
                        If Not cmd Is Nothing Then
                            cmd.Dispose()
                        End If
                        conn.Dispose()
                        impersonationContext.Undo()
                        impersonatedUser.Dispose()
                    End Try

                    ' The success record is inserted only after ExecuteNonQuery returned without
                    ' error. A failed BACKUP throws past this block to the Catch, which records a
                    ' failed row instead.
                    Using conn2 As OleDbConnection = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

                        Dim myCommand As OleDbCommand = New OleDbCommand(sqlCommand, conn2)

                        'Update the BackupStatus Table.
                        sqlCommand = "INSERT INTO [BackupStatus] (BackupDate, DBBackupName, WebBackupName, BackupDetail, BackupStatus) "
                        sqlCommand += "VALUES (?, ?, ?, ?, ?)"

                        ' OLE DB uses positional ? markers, so parameters must be added in the
                        ' same order as the columns. The names passed to AddWithValue are not used
                        ' for matching.
                        myCommand = New OleDbCommand(sqlCommand, conn2)
                        myCommand.Parameters.AddWithValue("BackupDate", Now())
                        myCommand.Parameters.AddWithValue("DBBackupName", BackupFileName.Text & ".bak")
                        myCommand.Parameters.AddWithValue("WebBackupName", BackupFileName.Text & ".zip")
                        ' Concatenating a missing session value yields an empty string, so an
                        ' absent name or ID just leaves gaps in the detail text.
                        myCommand.Parameters.AddWithValue("BackupDetail", "Successful manual backup performed by " & Session("Firstname") & " " & Session("Surname") & " (" & Session("UserID") & ") to path " & BackupFilePath.Text & ".")
                        myCommand.Parameters.AddWithValue("BackupStatus", True)

                        conn2.Open()
                        rowsAffected = myCommand.ExecuteNonQuery()
                        conn2.Close()
                    End Using
                Else
                    RecordFailedBackup("File copy failed - please check if the Backup Path, Username and Password are correct, and that the account you specified has permissions to write to this directory.")
                End If

            End If

            ' On failure, RecordFailedBackup has already overwritten the status, so this check
            ' prevents cleanup from running after a failed backup.
            If UpgradeValid.Text = "OK" Then
                cs_lib.UpdateUpgradeLogFile("Backing up of database completed.")

                Dim cmdText As String = "RemoveOldFilesButton();"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", cmdText.ToString, True)
            End If

        Catch ex As Exception
            RecordFailedBackup(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Central failure path for the backup steps. It stores the message as the status, logs it,
    ''' inserts a BackupStatus row with BackupStatus False and the error text on the active node,
    ''' and registers UpgradeError(). An exception from the insert is not caught here, so when this
    ''' is called from a Catch it propagates out of the calling handler.
    ''' </summary>
    Sub RecordFailedBackup(ByVal ErrorMessage As String)
        Dim cmdText, sqlCommand As String
        Dim rowsAffected As Integer = 0
        sqlCommand = ""

        UpgradeValid.Text = ErrorMessage
        cs_lib.UpdateUpgradeLogFile("The following error occurred during preparing for an upgrade - " & ErrorMessage)

        ' Passive nodes write no row, matching the success path, which also records nothing there.
        If Session("PassiveNode") = False Then
            Using conn2 As OleDbConnection = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

                Dim myCommand As OleDbCommand = New OleDbCommand(sqlCommand, conn2)

                'Update the BackupStatus Table.
                sqlCommand = "INSERT INTO [BackupStatus] (BackupDate, DBBackupName, WebBackupName, BackupDetail, BackupStatus) "
                sqlCommand += "VALUES (?, ?, ?, ?, ?)"

                myCommand = New OleDbCommand(sqlCommand, conn2)
                ' Now() is local server time, the same clock the success record uses, so
                ' RemoveOldBackups' ordering by BackupDate compares values taken the same way.
                myCommand.Parameters.AddWithValue("BackupDate", Now())
                myCommand.Parameters.AddWithValue("DBBackupName", BackupFileName.Text & ".bak")
                myCommand.Parameters.AddWithValue("WebBackupName", BackupFileName.Text & ".zip")
                myCommand.Parameters.AddWithValue("BackupDetail", "Failed manual backup performed by " & Session("Firstname") & " " & Session("Surname") & " (" & Session("UserID") & "). Error = " & ErrorMessage)
                myCommand.Parameters.AddWithValue("BackupStatus", False)

                conn2.Open()
                rowsAffected = myCommand.ExecuteNonQuery()
                conn2.Close()
            End Using
        End If

        cmdText = "UpgradeError();"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", cmdText.ToString, True)
    End Sub

    ''' <summary>
    ''' Cleanup runs only on the active node. On a passive node this handler registers no script, so
    ''' nothing further is triggered from here.
    ''' </summary>
    Protected Sub RemoveOldFilesButton_Click(sender As Object, e As EventArgs) Handles RemoveOldFilesButton.Click
        If Session("PassiveNode") = False Then
            RemoveOldBackups()
        End If
    End Sub

    ''' <summary>
    ''' Deletes backup files on the share except those named in the newest successful BackupStatus
    ''' rows, keeping BackupsToKeep backups. The username split runs before the Try, so a name
    ''' without a backslash throws out of the handler rather than reaching RecordFailedBackup.
    ''' </summary>
    Sub RemoveOldBackups()

        'Add the code to access uncshare with different user credentials
        Dim userName As String = BackupUsername.Text
        Dim domainAndUser() As String = userName.Split(CType("\", Char))
        Dim domain As String = domainAndUser(0)
        Dim uname As String = domainAndUser(1)

        Dim cmdText As String = ""
        Dim sqlCommand As String = ""
        Dim returnValue As Integer
        Dim tokenHandle As New IntPtr(0)
        Dim impersonatedUser As WindowsIdentity = Nothing
        Dim impersonationContext As WindowsImpersonationContext = Nothing
        Dim SelectArgs As DataSourceSelectArguments
        Dim dv As DataView = Nothing
        Dim SqlSource As SqlDataSource
        Dim dtBackupStatus As DataTable

        cs_lib.UpdateUpgradeLogFile("Removing old backups started.")

        Try
            'Retrieve the Backup Status Dataview.
            sqlCommand = ""
            SelectArgs = New DataSourceSelectArguments(Nothing)
            dv = Nothing
            SqlSource = New SqlDataSource()

            'Assign connection string
            SqlSource.ConnectionString = ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString
            dtBackupStatus = New DataTable

            ' CInt throws on a non-numeric BackupsToKeep, and the Catch records that as a failed
            ' backup. With BackupsToKeep = 3, the three newest successful rows are read; each
            ' names one .bak and one .zip, so up to six files are kept. Failed rows are never
            ' selected, so their files are deleted. A value of 0 keeps nothing, not even the
            ' backup just taken.
            sqlCommand = "SELECT TOP " & CInt(BackupsToKeep.Text) & " * FROM [BackupStatus] WHERE BackupStatus = 1 ORDER BY BackupDate DESC"

            SqlSource.SelectCommand = sqlCommand

            ' In its default DataSet mode, SqlDataSource.Select returns a DataView over the query
            ' result.
            dv = SqlSource.Select(SelectArgs)

            dtBackupStatus = New DataTable

            'Add the DataColumns to the DataTable
            dtBackupStatus.Columns.Add("BackupStatusID").DataType = GetType(Integer)
            ' Only the ID and the two file-name columns are copied, which is all BackupExists
            ' compares against.
            dtBackupStatus.Columns.Add("DBBackupName")
            dtBackupStatus.Columns.Add("WebBackupName")

            For Each drv As DataRowView In dv
                dtBackupStatus.Rows.Add(drv("BackupStatusID"), drv("DBBackupName"), drv("WebBackupName"))
            Next

            ' The query above runs as the process identity before the logon. Only the directory
            ' listing and the deletions below use the backup account's credentials.
            returnValue = LogonUser(uname, domain, CStr(Session("BackupPassword")), LOGON32_LOGON_NEW_CREDENTIALS, LOGON32_PROVIDER_DEFAULT, tokenHandle)

            ' If the logon fails, nothing is deleted and no error is raised. The step still logs
            ' completion and moves on to the download.
            If returnValue <> 0 Then
                impersonatedUser = New WindowsIdentity(tokenHandle)
                CloseHandle(tokenHandle)
                impersonationContext = impersonatedUser.Impersonate
                'End of add

                Dim dir As New IO.DirectoryInfo(BackupFilePath.Text + "\")
                ' GetFiles lists only the top level of the backup folder; subfolders are not
                ' searched.
                Dim backupFiles As IO.FileInfo() = dir.GetFiles()

                For Each f As IO.FileInfo In backupFiles

                    ' Only files whose names begin with the same 13-character prefix as
                    ' BackupFileName are candidates, and other files in the folder are never
                    ' touched. Left returns the whole name when it is shorter than 13 characters,
                    ' so short names simply fail the match.
                    If Left(f.Name, 13) = "Passwordstate" Then

                        If BackupExists(dtBackupStatus, f.Name) = True Then
                            Continue For
                        Else
                            Dim strFile As String = BackupFilePath.Text & "\" & f.Name

                            ' The existence check guards against the file disappearing between the
                            ' listing and the delete.
                            If File.Exists(strFile) Then
                                File.Delete(strFile)
                            End If

                        End If
                    End If
                Next

            End If

            If Not impersonationContext Is Nothing Then
                impersonationContext.Undo()
            End If

            cs_lib.UpdateUpgradeLogFile("Removing old backups completed.")

            ' This is registered even when the logon above failed, so the download step still
            ' follows.
            Dim sScript As String = "startDownload();"

            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", sScript.ToString, True)
        Catch ex As Exception
            RecordFailedBackup(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reports whether a file name equals the DBBackupName or WebBackupName of any row. Every row
    ''' is scanned even after a match, so the cost grows linearly with BackupsToKeep.
    ''' </summary>
    Function BackupExists(dataTable As DataTable, BackupFileName As String) As Boolean
        Dim bBackupExists As Boolean = False

        For Each dr As DataRow In dataTable.Rows
            If BackupFileName = dr("WebBackupName").ToString Or BackupFileName = dr("DBBackupName").ToString Then
                bBackupExists = True
            End If
        Next

        Return bBackupExists
    End Function

    ''' <summary>
    ''' Service stop step. It stops the Windows service named below while impersonating the backup
    ''' account, then hands on to the web backup with startBackup().
    ''' </summary>
    Protected Sub StopWindowsServiceButton_Click(sender As Object, e As EventArgs) Handles StopWindowsServiceButton.Click
        Dim cmdText As String = ""

        cs_lib.UpdateUpgradeLogFile("Stopping of the Passwordstate Windows Service started.")

        'Add the code to access uncshare with different user credentials
        Try
            ' Unlike the file steps, the split is inside the Try here, so a username without a
            ' backslash reaches the Catch below and is reported as an upgrade error.
            Dim domain, uname As String
            Dim userName As String = BackupUsername.Text
            Dim returnValue As Integer

            Dim domainAndUser() As String = userName.Split(CType("\", Char))
            domain = domainAndUser(0)
            uname = domainAndUser(1)

            Dim tokenHandle As New IntPtr(0)
            Dim impersonatedUser As WindowsIdentity = Nothing
            Dim impersonationContext As WindowsImpersonationContext = Nothing
            Dim serviceToStop As String = "Passwordstate Service"

            ' A network logon yields a token for this machine, so the ServiceController calls
            ' below are checked against the backup account's rights on the local service.
            returnValue = LogonUser(uname, domain, CStr(Session("BackupPassword")), LOGON32_LOGON_NETWORK, LOGON32_PROVIDER_DEFAULT, tokenHandle)

            If returnValue <> 0 Then
                impersonatedUser = New WindowsIdentity(tokenHandle)
                CloseHandle(tokenHandle)
                impersonationContext = impersonatedUser.Impersonate()
                'End of add

                StopWindowService(serviceToStop)
            Else
                ' When the logon fails, UpgradeError() is registered first, so the later
                ' startBackup() registration under the same key is not emitted. The completion log
                ' line is still written.
                UpgradeValid.Text = "There was an issue stopping the Passwordstate Windows Service."
                cs_lib.UpdateUpgradeLogFile("The following error occurred during preparing for an upgrade - " & UpgradeValid.Text)

                cmdText = "UpgradeError();"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", cmdText.ToString, True)
            End If

            If Not impersonationContext Is Nothing Then
                impersonationContext.Undo()
            End If

            cs_lib.UpdateUpgradeLogFile("Stopping of the Passwordstate Windows Service completed.")

            'Initiate Web Backup.
            cmdText = "startBackup();"

            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", cmdText.ToString, True)

        Catch ex As Exception
            ' The match relies on the exception text ServiceController raises when it cannot open
            ' the service. Any other error, including the stop timeout, falls through to the raw
            ' message, as does the same error on a runtime that words it differently.
            If ex.Message.IndexOf("Cannot open Passwordstate Service") <> -1 Then
                UpgradeValid.Text = "There was an error trying to stop the Passwordstate Windows Service. It's possible the account you've specified for Backups and Upgrades doesn't have the permissions to stop this Windows Service."
            Else
                UpgradeValid.Text = ex.Message.ToString & " - Method = StartWindowsServiceButton_Click"
            End If
            cs_lib.UpdateUpgradeLogFile("The following error occurred during preparing for an upgrade - " & UpgradeValid.Text)

            cmdText = "UpgradeError();"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", cmdText.ToString, True)
        End Try

    End Sub

    ''' <summary>
    ''' Download step. It clears the extraction folder, fetches the upgrade archive into the site's
    ''' upgrades folder unless a copy is already there, uses a proxy when one is configured, and
    ''' hands on to startExtraction().
    ''' </summary>
    Protected Sub DownloadButton_Click(sender As Object, e As EventArgs) Handles DownloadButton.Click
        Dim cmdText As String
        Dim strDirName As String
        ' Session("ProxyServer") is read outside the Try, so a missing value throws a
        ' NullReferenceException out of the handler.
        Dim proxyServer As String = Session("ProxyServer").ToString
        Dim proxyRequest As Object = Nothing

        strDirName = Server.MapPath("~")

        'Add the code to access uncshare with different user credentials
        Dim domain, uname As String
        Dim userName As String = BackupUsername.Text
        Dim returnValue As Integer

        Dim domainAndUser() As String = userName.Split(CType("\", Char))
        domain = domainAndUser(0)
        uname = domainAndUser(1)

        Dim tokenHandle As New IntPtr(0)
        Dim impersonatedUser As WindowsIdentity = Nothing
        Dim impersonationContext As WindowsImpersonationContext = Nothing

        cs_lib.UpdateUpgradeLogFile("Downloading of file passwordstate_upgrade.zip started.")

        Try
            returnValue = LogonUser(uname, domain, CStr(Session("BackupPassword")), LOGON32_LOGON_NEW_CREDENTIALS, LOGON32_PROVIDER_DEFAULT, tokenHandle)

            If returnValue <> 0 Then
                impersonatedUser = New WindowsIdentity(tokenHandle)
                CloseHandle(tokenHandle)
                impersonationContext = impersonatedUser.Impersonate
                'End of add

                'delete all files in /upgrades/passwordstate folder as older files sometimes cause issues when copying files. The process is robust
                'enough to only copy files that are newer.
                Dim filepath As String = strDirName & "\upgrades\passwordstate\"
                ' Emptying the folder while keeping the folder itself leaves a clean target for
                ' ExtractBuildButton_Click, because ZipFile.ExtractToDirectory throws when a file
                ' it would write already exists.
                DeleteFilesInFolder(filepath, False)

                If proxyServer <> "" Then
                    ' The second argument makes the proxy bypass local addresses.
                    ' UseDefaultCredentials sends the process's credentials to the proxy, but when
                    ' a proxy username is stored, the explicit NetworkCredential assigned next
                    ' replaces them.
                    proxyRequest = New WebProxy(proxyServer, True)
                    proxyRequest.UseDefaultCredentials = True


                    If Session("ProxyUserName").ToString <> "" Then
                        proxyRequest.Credentials = New NetworkCredential(Session("ProxyUserName").ToString, Session("ProxyPassword").ToString)
                    End If

                End If

                Dim Client As New WebClient()

                If proxyServer <> "" Then
                    Client.Proxy = proxyRequest
                End If

                'Download the build file, and extract. Note ZIP file must be extracted on the server
                'and not the share and it must be extracted to a folder called "passwordstate"
                'in the server path.
                Dim strZipName As String = ""

                ' An archive left from an earlier run is reused without checking its contents, and
                ' no download happens.
                If Not System.IO.File.Exists(strDirName & "\upgrades\passwordstate_upgrade.zip") Then
                    Dim strAddress As String = "https://www.cybenex.com.au/downloads/"
                    strZipName = "passwordstate_upgrade.zip"

                    ' DownloadFile writes the response synchronously to the target path, which was
                    ' just confirmed not to exist.
                    Client.DownloadFile(strAddress & strZipName, strDirName & "\upgrades\" & strZipName)

                    If Not System.IO.File.Exists(strDirName & "\upgrades\passwordstate_upgrade.zip") Then
                        UpgradeValid.Text = "The file 'passwordstate_upgrade.zip' does not exist in the /upgrades folder, so the upgrade cannot continue."
                        cs_lib.UpdateUpgradeLogFile("The following error occurred during preparing for an upgrade - " & UpgradeValid.Text)

                        cmdText = "UpgradeError();"
                        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", cmdText.ToString, True)
                    End If

                End If
            Else
                UpgradeValid.Text = "Authentication Failed = Please check if the Username and Password you have specified for Backups and Upgrades is correct."
                cs_lib.UpdateUpgradeLogFile("The following error occurred during preparing for an upgrade - " & UpgradeValid.Text)

                cmdText = "UpgradeError();"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", cmdText.ToString, True)
            End If

            ' Undo returns the thread to the process identity before the next step is registered.
            If Not impersonationContext Is Nothing Then
                impersonationContext.Undo()
            End If

            cs_lib.UpdateUpgradeLogFile("Downloading of file passwordstate_upgrade.zip completed.")

            'Extract the downloaded zipfile.
            cmdText = "startExtraction();"

            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", cmdText.ToString, True)
        Catch ex As Exception
            ' The branch matches one exact WebClient message text. Other download errors,
            ' including HTTP error responses whose text differs, take the generic branch.
            If ex.Message = "An exception occurred during a WebClient request." Then
                UpgradeValid.Text = "An issue has been detected downloading the latest build from CybeNex' web site. It's possible you may need to check or enable Proxy Server settings under the Administration -> System Settings area."
            Else
                UpgradeValid.Text = ex.Message.ToString & " - Method = DownloadButton_Click"
            End If
            cs_lib.UpdateUpgradeLogFile("The following error occurred during preparing for an upgrade - " & UpgradeValid.Text)

            ' Unlike the other steps, a download failure leaves the page through a redirect to the
            ' download error page instead of registering UpgradeError().
            Response.Redirect("/error/downloaderror.aspx", True)
        End Try


    End Sub

    ''' <summary>
    ''' Extraction step. It unpacks the downloaded archive into the site's upgrades folder while
    ''' impersonating, then hands on to CopyNewBuild() if the status is still "OK".
    ''' </summary>
    Protected Sub ExtractBuildButton_Click(sender As Object, e As EventArgs) Handles ExtractBuildButton.Click
        Dim cmdText As String = ""
        Dim strDirName As String = Server.MapPath("~")
        Dim strFilePath As String = strDirName & "\upgrades\passwordstate_upgrade.zip"
        ' Entries are extracted relative to upgrades\, so the copy step finds the build only if
        ' the archive's entries sit under the subfolder CopyNewBuildButton_Click reads from.
        Dim strOutputPath As String = strDirName & "\upgrades\"

        'Add the code to access uncshare with different user credentials
        Dim domain, uname As String
        Dim userName As String = BackupUsername.Text
        Dim returnValue As Integer

        Dim domainAndUser() As String = userName.Split(CType("\", Char))
        domain = domainAndUser(0)
        uname = domainAndUser(1)

        Dim tokenHandle As New IntPtr(0)
        Dim impersonatedUser As WindowsIdentity = Nothing
        Dim impersonationContext As WindowsImpersonationContext = Nothing

        cs_lib.UpdateUpgradeLogFile("Extracting of files in file passwordstate_upgrade.zip started.")

        Try
            returnValue = LogonUser(uname, domain, CStr(Session("BackupPassword")), LOGON32_LOGON_NEW_CREDENTIALS, LOGON32_PROVIDER_DEFAULT, tokenHandle)

            If returnValue <> 0 Then
                impersonatedUser = New WindowsIdentity(tokenHandle)
                CloseHandle(tokenHandle)
                impersonationContext = impersonatedUser.Impersonate
                'End of add

                ' Extract the passwordstate_upgrades.zip file here. If Build has been downlaoded.
                ZipFile.ExtractToDirectory(strFilePath, strOutputPath)
            Else
                UpgradeValid.Text = "Authentication Failed = Please check if the Username and Password you have specified for Backups and Upgrades is correct."
                cs_lib.UpdateUpgradeLogFile("The following error occurred during preparing for an upgrade - " & UpgradeValid.Text)

                cmdText = "UpgradeError();"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", cmdText.ToString, True)
            End If

            If Not impersonationContext Is Nothing Then
                impersonationContext.Undo()
            End If

            ' A failed logon above has already replaced "OK" with its message, so in that case
            ' CopyNewBuild() is not registered.
            If UpgradeValid.Text = "OK" Then

                cs_lib.UpdateUpgradeLogFile("Extracting of files in file passwordstate_upgrade.zip completed.")

                cmdText = "CopyNewBuild();"

                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", cmdText.ToString, True)
            End If

        Catch ex As Exception
            ' Undo is repeated here because an exception from ExtractToDirectory skips the Undo
            ' above.
            If Not impersonationContext Is Nothing Then
                impersonationContext.Undo()
            End If
            UpgradeValid.Text = ex.Message.ToString & " - Method = ExtractBuildButton_Click"
            cs_lib.UpdateUpgradeLogFile("The following error occurred during preparing for an upgrade - " & UpgradeValid.Text)

            cmdText = "UpgradeError();"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", cmdText.ToString, True)
        End Try

    End Sub

    ''' <summary>
    ''' Final step. It copies the extracted build over the live site, starts the Windows service,
    ''' deletes the archive and empties the extraction folder. Only when no error was recorded does
    ''' it clear the site-wide upgrade flag and register UpgradeComplete().
    ''' </summary>
    Protected Sub CopyNewBuildButton_Click(sender As Object, e As EventArgs) Handles CopyNewBuildButton.Click
        Dim cmdText, strOutputPath As String
        Dim strDirName As String = Server.MapPath("~")
        Dim strFilePath As String = strDirName & "\upgrades\passwordstate_upgrade.zip"

        'Copy files from passwordstate to passwordstate.
        strOutputPath = strDirName & "\upgrades\passwordstate\"

        cs_lib.UpdateUpgradeLogFile("Copying of new files started.")

        Try
            ' Now that we've extracted all the files, copy all the new files, but overwriting any existing files
            Dim fromDirStructure As New DirectoryInfo(strOutputPath)
            Dim toDirStructure As New DirectoryInfo(strDirName)

            ' CopyNewFiles reports its own errors through UpgradeValid rather than throwing, so
            ' the service start and cleanup below run even after a failed copy.
            CopyNewFiles(fromDirStructure, toDirStructure)

            cs_lib.UpdateUpgradeLogFile("Copying of new files completed.")

            ' The service is started only after the new files are in place. StartWindowsService
            ' also reports failure only through the status text.
            StartWindowsService()

            ' Finally, delete the extracted directory passwordstate_upgrade.zip etc
            DeleteFile(strFilePath)

            ' The archive and the extracted files are removed whether or not the copy succeeded,
            ' so a retry must download again.
            DeleteFilesInFolder(strOutputPath, False)

            ' Any helper above may have replaced "OK" with an error. In that case the upgrade flag
            ' stays set, and only that helper's UpgradeError() registration reaches the browser.
            If UpgradeValid.Text = "OK" Then

                Application("UpgradeInProgress") = False

                cs_lib.UpdateUpgradeLogFile("Preparing for upgrade has completed successfully.")

                cmdText = "UpgradeComplete();"

                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", cmdText.ToString, True)
            End If
        Catch ex As Exception
            UpgradeValid.Text = ex.Message.ToString & " - Method = CopyNewBuildButton_Click"
            cs_lib.UpdateUpgradeLogFile("The following error occurred during preparing for an upgrade - " & UpgradeValid.Text)

            cmdText = "UpgradeError();"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", cmdText.ToString, True)
        End Try


    End Sub

    ''' <summary>
    ''' Recursively copies every file and subfolder of source into target, overwriting existing
    ''' files, and each level logs on and impersonates on its own. For example, bin\a.dll under the
    ''' extraction folder goes to &lt;site root&gt;\bin\a.dll, and bin is created if needed.
    ''' </summary>
    Sub CopyNewFiles(source As DirectoryInfo, target As DirectoryInfo)

        'Add the code to access uncshare with different user credentials
        Dim domain, uname As String
        Dim userName As String = BackupUsername.Text
        Dim returnValue As Integer
        Dim strDirName As String = Server.MapPath("~")

        Dim domainAndUser() As String = userName.Split(CType("\", Char))
        domain = domainAndUser(0)
        uname = domainAndUser(1)

        Dim tokenHandle As New IntPtr(0)
        Dim impersonatedUser As WindowsIdentity = Nothing
        Dim impersonationContext As WindowsImpersonationContext = Nothing


        Try
            returnValue = LogonUser(uname, domain, CStr(Session("BackupPassword")), LOGON32_LOGON_NEW_CREDENTIALS, LOGON32_PROVIDER_DEFAULT, tokenHandle)

            If returnValue <> 0 Then
                impersonatedUser = New WindowsIdentity(tokenHandle)
                CloseHandle(tokenHandle)
                impersonationContext = impersonatedUser.Impersonate
                'End of add

                For Each fi As FileInfo In source.GetFiles()
                    ' CopyTo with overwrite True replaces files of the same name. Files that exist
                    ' only in the target are left in place.
                    fi.CopyTo(Path.Combine(target.ToString(), fi.Name), True)
                Next

                For Each diSourceSubDir As DirectoryInfo In source.GetDirectories()
                    ' CreateSubdirectory returns the existing folder when it is already there, so
                    ' repeated runs merge into existing folders.
                    Dim nextTargetSubDir As System.IO.DirectoryInfo = target.CreateSubdirectory(diSourceSubDir.Name)
                    ' The nested call has its own Try and its own impersonation. A failure in one
                    ' subfolder is reported there and copying of later sibling folders continues;
                    ' the nested Undo returns the thread to this level's impersonated identity.
                    CopyNewFiles(diSourceSubDir, nextTargetSubDir)
                Next
            Else
                UpgradeValid.Text = "Authentication Failed = Please check if the Username and Password you have specified for Backups and Upgrades is correct."
                cs_lib.UpdateUpgradeLogFile("The following error occurred during preparing for an upgrade - " & UpgradeValid.Text)

                Dim cmdText As String = "UpgradeError();"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", cmdText.ToString, True)
            End If

            If Not impersonationContext Is Nothing Then
                impersonationContext.Undo()
            End If
        Catch ex As Exception
            UpgradeValid.Text = ex.Message.ToString & " - Method = CopyNewFiles"
            cs_lib.UpdateUpgradeLogFile("The following error occurred during preparing for an upgrade - " & UpgradeValid.Text)

            Dim cmdText As String = "UpgradeError();"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", cmdText.ToString, True)
        End Try

    End Sub

    ''' <summary>
    ''' Empties FolderPath of files and subfolders while impersonating, and removes the folder
    ''' itself when DeleteFolderAsWell is True. A folder that does not exist is skipped without a
    ''' logon attempt or an error.
    ''' </summary>
    Sub DeleteFilesInFolder(FolderPath As String, DeleteFolderAsWell As Boolean)

        'Add the code to access uncshare with different user credentials
        Dim domain, uname As String
        Dim userName As String = BackupUsername.Text
        Dim returnValue As Integer

        Dim domainAndUser() As String = userName.Split(CType("\", Char))
        domain = domainAndUser(0)
        uname = domainAndUser(1)

        Dim tokenHandle As New IntPtr(0)
        Dim impersonatedUser As WindowsIdentity = Nothing
        Dim impersonationContext As WindowsImpersonationContext = Nothing

        Try

            If System.IO.Directory.Exists(FolderPath) Then

                returnValue = LogonUser(uname, domain, CStr(Session("BackupPassword")), LOGON32_LOGON_NEW_CREDENTIALS, LOGON32_PROVIDER_DEFAULT, tokenHandle)

                If returnValue <> 0 Then
                    impersonatedUser = New WindowsIdentity(tokenHandle)
                    CloseHandle(tokenHandle)
                    impersonationContext = impersonatedUser.Impersonate
                    'End of add

                    Dim dir As New IO.DirectoryInfo(FolderPath)

                    For Each fi As IO.FileInfo In dir.GetFiles()
                        ' FileInfo.Delete throws for read-only files. That ends the loop, and the
                        ' Catch reports it.
                        fi.Delete()
                    Next

                    For Each di As IO.DirectoryInfo In dir.GetDirectories()
                        ' Delete(True) removes each subfolder together with all its contents.
                        di.Delete(True)
                    Next

                    If DeleteFolderAsWell Then
                        If System.IO.Directory.Exists(FolderPath) Then
                            ' Directory.Delete without recursion succeeds here because the loops
                            ' above have already emptied the folder.
                            System.IO.Directory.Delete(FolderPath)
                        End If

                    End If
                Else
                    UpgradeValid.Text = "Authentication Failed = Please check if the Username and Password you have specified for Backups and Upgrades is correct."
                    cs_lib.UpdateUpgradeLogFile("The following error occurred during preparing for an upgrade - " & UpgradeValid.Text)

                    Dim cmdText As String = "UpgradeError();"
                    ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", cmdText.ToString, True)
                End If

                If Not impersonationContext Is Nothing Then
                    impersonationContext.Undo()
                End If
            End If
        Catch ex As Exception
            UpgradeValid.Text = ex.Message.ToString & " - Method = DeleteFilesInFolder"
            cs_lib.UpdateUpgradeLogFile("The following error occurred during preparing for an upgrade - " & UpgradeValid.Text)

            Dim cmdText As String = "UpgradeError();"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", cmdText.ToString, True)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes one file while impersonating. A path that does not exist is ignored, but the logon
    ''' still happens, and a failed logon is still reported as an error.
    ''' </summary>
    Sub DeleteFile(FilePath As String)

        'Add the code to access uncshare with different user credentials
        Dim domain, uname As String
        Dim userName As String = BackupUsername.Text
        Dim returnValue As Integer

        Dim domainAndUser() As String = userName.Split(CType("\", Char))
        domain = domainAndUser(0)
        uname = domainAndUser(1)

        Dim tokenHandle As New IntPtr(0)
        Dim impersonatedUser As WindowsIdentity = Nothing
        Dim impersonationContext As WindowsImpersonationContext = Nothing

        Try

            returnValue = LogonUser(uname, domain, CStr(Session("BackupPassword")), LOGON32_LOGON_NEW_CREDENTIALS, LOGON32_PROVIDER_DEFAULT, tokenHandle)

            If returnValue <> 0 Then
                impersonatedUser = New WindowsIdentity(tokenHandle)
                CloseHandle(tokenHandle)
                impersonationContext = impersonatedUser.Impersonate
                'End of add

                If System.IO.File.Exists(FilePath) Then
                    File.Delete(FilePath)
                End If

            Else
                UpgradeValid.Text = "Authentication Failed = Please check if the Username and Password you have specified for Backups and Upgrades is correct."
                cs_lib.UpdateUpgradeLogFile("The following error occurred during preparing for an upgrade - " & UpgradeValid.Text)

                Dim cmdText As String = "UpgradeError();"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", cmdText.ToString, True)
            End If

            If Not impersonationContext Is Nothing Then
                impersonationContext.Undo()
            End If
        Catch ex As Exception
            UpgradeValid.Text = ex.Message.ToString & " - Method = DeleteFile"
            cs_lib.UpdateUpgradeLogFile("The following error occurred during preparing for an upgrade - " & UpgradeValid.Text)

            Dim cmdText As String = "UpgradeError();"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", cmdText.ToString, True)
        End Try

    End Sub

    ''' <summary>
    ''' Starts the Windows service after the new build is copied, mirroring
    ''' StopWindowsServiceButton_Click: a network logon as the backup account, then
    ''' StartWindowService. Errors set the status and register UpgradeError() instead of throwing,
    ''' so CopyNewBuildButton_Click sees them only through UpgradeValid.
    ''' </summary>
    Sub StartWindowsService()
        Dim cmdText As String = ""

        cs_lib.UpdateUpgradeLogFile("Starting of the Passwordstate Windows Service started.")

        'Add the code to access uncshare with different user credentials
        Try
            Dim domain, uname As String
            Dim userName As String = BackupUsername.Text
            Dim returnValue As Integer

            Dim domainAndUser() As String = userName.Split(CType("\", Char))
            domain = domainAndUser(0)
            uname = domainAndUser(1)

            Dim tokenHandle As New IntPtr(0)
            Dim impersonatedUser As WindowsIdentity = Nothing
            Dim impersonationContext As WindowsImpersonationContext = Nothing
            Dim serviceToStop As String = "Passwordstate Service"

            ' As with stopping, a network logon is used so the service control call runs with the
            ' backup account's rights on this machine.
            returnValue = LogonUser(uname, domain, CStr(Session("BackupPassword")), LOGON32_LOGON_NETWORK, LOGON32_PROVIDER_DEFAULT, tokenHandle)

            If returnValue <> 0 Then
                impersonatedUser = New WindowsIdentity(tokenHandle)
                CloseHandle(tokenHandle)
                impersonationContext = impersonatedUser.Impersonate()
                'End of add

                StartWindowService(serviceToStop)
            Else
                UpgradeValid.Text = "There was an issue starting the Passwordstate Windows Service."
                cs_lib.UpdateUpgradeLogFile("The following error occurred during preparing for an upgrade - " & UpgradeValid.Text)

                cmdText = "UpgradeError();"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", cmdText.ToString, True)
            End If

            If Not impersonationContext Is Nothing Then
                impersonationContext.Undo()
            End If

            cs_lib.UpdateUpgradeLogFile("Starting of the Passwordstate Windows Service completed.")
        Catch ex As Exception
            If ex.Message.IndexOf("Cannot open Passwordstate Service") <> -1 Then
                UpgradeValid.Text = "There was an error trying to stop the Passwordstate Windows Service. It's possible the account you've specified for Backups and Upgrades doesn't have the permissions to stop this Windows Service."
            Else
                UpgradeValid.Text = ex.Message.ToString & " - Method = StartWindowsService"
            End If
            cs_lib.UpdateUpgradeLogFile("The following error occurred during preparing for an upgrade - " & UpgradeValid.Text)

            cmdText = "UpgradeError();"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", cmdText.ToString, True)
        End Try
    End Sub


    ''' <summary>
    ''' Issues a start request only when the service is neither running nor already starting, and
    ''' returns without waiting for it to reach Running. Reading Status throws
    ''' InvalidOperationException when no service with that name exists, and that reaches the
    ''' caller's Catch.
    ''' </summary>
    Private Sub StartWindowService(ByVal nameOfService As String)
        Dim controller As New ServiceController(nameOfService)
        If controller IsNot Nothing Then
            Try
                If controller.Status <> ServiceControllerStatus.Running AndAlso controller.Status <> ServiceControllerStatus.StartPending Then
                    controller.Start()
                End If
            Catch ex As Exception
                Throw
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Stops the service only when it is running and accepts stop requests; a service that is
    ''' already stopped or mid-transition is left alone. WaitForStatus blocks for up to 10 seconds
    ''' and throws System.ServiceProcess.TimeoutException if the service has not stopped by then,
    ''' which the caller reports as an error.
    ''' </summary>
    Private Sub StopWindowService(ByVal nameOfService As String)
        Dim controller As New ServiceController(nameOfService)
        If controller IsNot Nothing Then
            Try
                If controller.Status = ServiceControllerStatus.Running AndAlso controller.CanStop Then
                    controller.Stop()
                    controller.WaitForStatus(ServiceControllerStatus.Stopped, TimeSpan.FromSeconds(10))
                End If
            Catch ex As Exception
                Throw
            End Try
        End If
    End Sub

End Class
