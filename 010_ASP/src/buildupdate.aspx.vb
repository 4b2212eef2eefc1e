' Runs a web page that upgrades the application's database from its stored build to the newest
' one. On the first request the page shows the current and proposed versions, checks that
' web.config can be rewritten, and checks the license records. Either check can redirect away.
' Clicking the button only changes the UI and enables a timer. The timer's tick does the work: it
' starts the upgrade log, reads the stored build into Session, runs each pending build step in
' ascending order, and turns the button into a way back to the site. The button's caption carries
' the page's state between postbacks.
Imports System.Data.OleDb
Imports System.configuration.configurationmanager
Imports System.IO

Public Class setup_buildupdate
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    ''' <summary>
    ''' Stays disabled until the button click enables it, and its first tick carries out the whole
    ''' upgrade.
    ''' </summary>
    Protected WithEvents Timer1 As Global.System.Web.UI.Timer
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents CurrentBuildLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents ProposedBuildLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents StatusLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents ProgressImage As Global.System.Web.UI.WebControls.Image
    ''' <summary>
    ''' Its caption is read back in the click handler to tell a first click apart from the click
    ''' made after completion.
    ''' </summary>
    Protected WithEvents BeginUpgradeButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm


    ''' <summary>
    ''' The checks run only on the first request, so the postbacks from the button and the timer
    ''' skip them. A Session value that is missing prints as empty text in the labels.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            CurrentBuildLabel.Text = "Version " & Session("Version") & " (Build " & Session("BuildNo") & ")"
            ProposedBuildLabel.Text = "Version " & Session("ProposedVersion") & " (Build " & Session("ProposedBuildNo") & ")"

            ' The file-permission test runs before the license check, so an unwritable web.config
            ' redirects before any license is read.
            TestFilePermissions()
            CheckValidAnnualSupportLicense()
        End If
    End Sub


    Protected Sub BeginUpgradeButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BeginUpgradeButton.Click
        ' Only the exact caption "Begin Upgrade" starts the upgrade. After Timer1_Tick changes the
        ' caption, any click falls to the Else branch and leaves for the site root.
        If BeginUpgradeButton.Text = "Begin Upgrade" Then
            ProgressImage.Visible = True
            StatusLabel.Text = "Status: Upgrade in progress. Please wait..."
            BeginUpgradeButton.Text = "Please Wait..."
            BeginUpgradeButton.Enabled = False
            ' Enabling the timer moves the upgrade to a later request, so this response can first
            ' show the wait message and progress image. Disabling the button stops a second start.
            Timer1.Enabled = True
        Else
            Response.Redirect("/")
        End If
    End Sub


    ''' <summary>
    ''' Asks SQL Server which roles the application's database user holds, and sends the browser to
    ''' a role-update page when db_owner is not among them.
    ''' </summary>
    Public Sub CheckDatabaseRole()
        Dim strRedirectURL As String = ""
        Dim blnFound As Boolean = False

        Try
            ' Talk with the database
            Dim oleDbConnection As New OleDbConnection("Provider=SQLOLEDB;" & connectionStrings("PasswordstateConnectionString").ConnectionString)
            Using oleDbConnection
                oleDbConnection.Open()

                Dim oleDbDataReader As OleDbDataReader
                Dim Sql As String
                Dim oleDbCommand As OleDbCommand

                ' sp_helpuser returns one row per role membership of the named user.
                Sql = "sp_helpuser 'passwordstate5_user'"
                oleDbCommand = New OleDbCommand(Sql, oleDbConnection)
                Using oleDbCommand
                    oleDbDataReader = oleDbCommand.ExecuteReader()
                    Using oleDbDataReader
                        If oleDbDataReader.HasRows Then
                            Do While oleDbDataReader.Read
                                ' The second column's name tells which result layout came back:
                                ' one that labels roles RoleName, or one that labels them
                                ' GroupName. In either layout, any db_owner row sets the flag.
                                If oleDbDataReader.GetName(1) = "RoleName" Then
                                    If oleDbDataReader("RoleName") = "db_owner" Then
                                        blnFound = True
                                    End If
                                Else
                                    ' old, and probably can be removed after this upgrade
                                    If oleDbDataReader("GroupName") = "db_owner" Then
                                        blnFound = True
                                    End If
                                End If
                            Loop
                        End If
                    End Using
                End Using
            End Using

            If blnFound = False Then
                ' Passing False queues the redirect without ending the response, so this method
                ' returns normally.
                Response.Redirect("dbroleupdaterequired.aspx", False)
            End If
        Catch ex As exception
            If ex.Message = "RedirectException" then
                Response.Redirect(strRedirectURL, True)
            Else
                ' Any other failure, such as a connection or query error, goes to the error page
                ' with the message and stack trace URL-encoded into the query string.
                Response.Redirect("/error/customerror.aspx?ErrorCode=" & Server.UrlEncode(ex.Message) & "&stacktrace=" & Server.UrlEncode(ex.StackTrace), False)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Installations whose Client Access Licenses row has a count of 5 or 10 skip the support
    ''' check. For any other count, every Annual Support row must carry an expiry date later than
    ''' now. Example: NoLicenses 25 with SupportExpires set to yesterday redirects to the expired
    ''' page.
    ''' </summary>
    Public Sub CheckValidAnnualSupportLicense()
        Dim thisData As New DataTable
        Dim thisData1 As DataTable

        thisData1 = New DataTable
        thisData = QueryLicenses("Client Access Licenses")

        ' Having no Client Access Licenses rows at all is treated as a not-found error.
        If thisData.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            For Each dr As DataRow In thisData.Rows
                ' The text is compared as a number here, so only a count of 5 or 10 skips the
                ' support query.
                If dr("NoLicenses").ToString = 5 Or dr("NoLicenses").ToString = 10 Then
                    ' Do Nothing
                Else
                    thisData1 = QueryLicenses("Annual Support")

                    For Each dr1 As DataRow In thisData1.Rows
                        If thisData1.Rows.Count = 0 Then
                            Response.Redirect("/error/recordnotfound.aspx")
                        Else
                            ' An empty expiry is tested first because CDate throws on an empty
                            ' string. A DBNull value also gives empty text here, and both count as
                            ' expired.
                            If dr1("SupportExpires").ToString = "" Then
                                ' Redirect without a second argument ends the response, so no
                                ' later rows are examined.
                                Response.Redirect("/error/annualsupportexpired.aspx")
                            ElseIf CDate(dr1("SupportExpires")) < Now() Then
                                Response.Redirect("/error/annualsupportexpired.aspx")
                            End If
                        End If
                    Next
                End If
            Next
        End If
        thisData.Dispose()
    End Sub


    ''' <summary>
    ''' Reads the stored version, build number and initialisation vector into Session, then runs
    ''' every step whose target build is above the stored build, lowest first. Each gate compares
    ''' against the build read once at the start, so once one step runs, all later ones run too.
    ''' UpdateBuildNo after each step records progress up to the last completed step.
    ''' </summary>
    Public Sub CheckForBuildUpdates()
        Dim oleDbConnection As OleDbConnection
        Dim oleDbDataReader As OleDbDataReader
        Dim oleDbCommand As OleDbCommand
        Dim strSql As String = ""

        ' Get the current Build NUmber from the SystemSettings table
        oleDbConnection = New OleDbConnection("Provider=SQLOLEDB;" & connectionStrings("PasswordstateConnectionString").ConnectionString)
        Using oleDbConnection
            oleDbConnection.Open()
            ' If several rows come back, the last one wins. If none come back, Session keeps
            ' whatever it held before.
            strSql = "SELECT Version, BuildNo, InitialisationVector FROM [SystemSettings]"
            oleDbCommand = New OleDbCommand(strSql, oleDbConnection)
            Using oleDbCommand
                oleDbDataReader = oleDbCommand.ExecuteReader
                Using oleDbDataReader
                    If oleDbDataReader.HasRows Then
                        Do While oleDbDataReader.Read
                            Context.Session("Version") = oleDbDataReader("Version")
                            Context.Session("BuildNo") = oleDbDataReader("BuildNo")
                            Context.Session("InitialisationVector") = oleDbDataReader("InitialisationVector")
                        Loop
                    End If
                End Using
            End Using
        End Using

        Dim strPreviousScriptCalled As String = ""
        Dim intInterval As Integer = 0
        ' Trace: a stored build of 5556 skips every gate up to 5556 and runs 5565, 5570, 5581,
        ' 5595, 5603 and 5606 in that order. A stored build of 5606 or higher runs nothing.
        Dim intCurrentBuildNumber As Integer = CInt(Context.Session("BuildNo"))

        ' Run specific SQL Upgrade Scripts for different Build Numbers

        ' Passwordstate 5.1
        If intCurrentBuildNumber < 5100 Then
            Apply_Build_5100_Updates()
            UpdateBuildNo("5.1", "5100")
        End If

        If intCurrentBuildNumber < 5102 Then
            Apply_Build_5102_Updates()
            UpdateBuildNo("5.1", "5102")
        End If

        If intCurrentBuildNumber < 5110 Then
            Apply_Build_5110_Updates()
            UpdateBuildNo("5.1", "5110")
        End If

        If intCurrentBuildNumber < 5115 Then
            Apply_Build_5115_Updates()
            UpdateBuildNo("5.1", "5115")
        End If

        If intCurrentBuildNumber < 5116 Then
            Apply_Build_5116_Updates()
            UpdateBuildNo("5.1", "5116")
        End If

        If intCurrentBuildNumber < 5118 Then
            Apply_Build_5118_Updates()
            UpdateBuildNo("5.1", "5118")
        End If

        If intCurrentBuildNumber < 5137 Then
            Apply_Build_5137_Updates()
            UpdateBuildNo("5.1", "5137")
        End If


        ' Passwordstate 5.2 release
        If intCurrentBuildNumber < 5200 Then
            Apply_Build_5200_Updates()
            UpdateBuildNo("5.2", "5200")
        End If

        ' This build calls no update routine; it only records a completion message and raises the
        ' stored build number.
        If intCurrentBuildNumber < 5203 Then
            UpdateUpgradeLogFile("Build 5203 completed successfully.")
            UpdateBuildNo("5.2", "5203")
        End If

        If intCurrentBuildNumber < 5210 Then
            UpdateUpgradeLogFile("Build 5210 completed successfully.")
            UpdateBuildNo("5.2", "5210")
        End If


        ' Passwordstate 5.3
        If intCurrentBuildNumber < 5300 Then
            Apply_Build_5300_Updates()
            UpdateBuildNo("5.3", "5300")
        End If

        ' Passwordstate 5.3.2 Update
        If intCurrentBuildNumber < 5302 Then
            UpdateUpgradeLogFile("Build 5302 completed successfully.")
            UpdateBuildNo("5.3", "5302")
        End If


        ' Passwordstate 5.4
        If intCurrentBuildNumber < 5400 Then
            Build_5400_Updates()
            UpdateBuildNo("5.4", "5400")
        End If

        If intCurrentBuildNumber < 5401 Then
            Build_5401_Updates()
            UpdateBuildNo("5.4", "5401")
        End If

        If intCurrentBuildNumber < 5402 Then
            Build_5402_Updates()
            UpdateBuildNo("5.4", "5402")
        End If


        If intCurrentBuildNumber < 5410 Then
            UpdateUpgradeLogFile("Build 5410 completed successfully.")
            UpdateBuildNo("5.4", "5410")
        End If

        If intCurrentBuildNumber < 5416 Then
            Build_5416_Updates()
            UpdateBuildNo("5.4", "5416")
        End If

        If intCurrentBuildNumber < 5421 Then
            UpdateUpgradeLogFile("Build 5421 completed successfully.")
            UpdateBuildNo("5.4", "5421")
        End If

        If intCurrentBuildNumber < 5426 Then
            Build_5426_Updates()
            UpdateBuildNo("5.4", "5426")
        End If

        If intCurrentBuildNumber < 5458 Then
            Build_5458_Updates()
            UpdateBuildNo("5.4", "5458")
        End If

        If intCurrentBuildNumber < 5462 Then
            Build_5462_Updates()
            UpdateBuildNo("5.4", "5462")
        End If

        If intCurrentBuildNumber < 5465 Then
            UpdateUpgradeLogFile("Build 5465 completed successfully.")
            UpdateBuildNo("5.4", "5465")
        End If

        If intCurrentBuildNumber < 5470 Then
            UpdateUpgradeLogFile("Build 5470 completed successfully.")
            UpdateBuildNo("5.4", "5470")
        End If


        ' Passwordstate 5.5
        If intCurrentBuildNumber < 5500 Then
            Build_5500_Updates()
            UpdateBuildNo("5.5", "5500")
        End If

        If intCurrentBuildNumber < 5508 Then
            UpdateUpgradeLogFile("Build 5508 completed successfully.")
            UpdateBuildNo("5.5", "5508")
        End If

        If intCurrentBuildNumber < 5510 Then
            UpdateUpgradeLogFile("Build 5510 completed successfully.")
            UpdateBuildNo("5.5", "5510")
        End If

        If intCurrentBuildNumber < 5532 Then
            Build_5532_Updates()
            UpdateBuildNo("5.5", "5532")
        End If


        If intCurrentBuildNumber < 5547 Then
            Build_5547_Updates()
            UpdateBuildNo("5.5", "5547")
        End If

        If intCurrentBuildNumber < 5556 Then
            Build_5556_Updates()
            UpdateBuildNo("5.5", "5556")
        End If

        If intCurrentBuildNumber < 5565 Then
            UpdateUpgradeLogFile("Build 5565 completed successfully.")
            UpdateBuildNo("5.5", "5565")

        End If

        If intCurrentBuildNumber < 5570 Then
            Build_5570_Updates()
            UpdateBuildNo("5.5", "5570")
        End If

        If intCurrentBuildNumber < 5581 Then
            Build_5581_Updates()
            UpdateBuildNo("5.5", "5581")
        End If

        If intCurrentBuildNumber < 5595 Then
            Build_5595_Updates()
            UpdateBuildNo("5.5", "5595")
        End If


        ' Passwordstate 5.6
        If intCurrentBuildNumber < 5603 Then
            Build_5603_Updates()
            UpdateBuildNo("5.6", "5603")
        End If

        ' A new build belongs after this block with a higher threshold, because the gates assume
        ' ascending order.
        If intCurrentBuildNumber < 5606 Then
            UpdateUpgradeLogFile("Build 5606 completed successfully.")
            UpdateBuildNo("5.6", "5606")
        End If

    End Sub


    'Test to confirm NTFS Permissions are correct before we attmempt to update the web.config file during the upgrade
    Public Sub TestFilePermissions()
        ' Reads web.config in full and writes the identical text back. The file ends unchanged,
        ' but the upgrade cannot start unless the process has both read and write rights on it.
        Try
            Dim strPath As String
            Dim strFileName As String = Server.MapPath("/web.config")
            Dim strFileContents As String

            ' Create an instance of StreamReader to read from a file.
            Dim sr As StreamReader = File.OpenText(strFileName)

            strPath = sr.ReadToEnd
            strFileContents = strPath
            sr.Close()
            sr.Dispose()

            cs_lib.HoldWebConfigReload() ' Mono would reload the site on this write, cutting this page short
            WriteTextFile("/web.config", strFileContents)

            Exit Sub

        Catch ex As Exception
            ' A failure while opening or reading the file, or in the reload hold, sends the user
            ' to the permissions error page and ends the response.
            Response.Redirect("/error/ntfserrorbuildupdate.aspx", True)
        End Try
    End Sub


    ''' <summary>
    ''' Takes a site-relative path, maps it to disk, and replaces any existing file with the given
    ''' text, since File.CreateText truncates rather than appends.
    ''' </summary>
    Public Sub WriteTextFile(strFileNameAndPath As String, strContents As String)
        'Used to create and write a text file to the file system
        Try
            Dim strFileName As String = Server.MapPath(strFileNameAndPath)

            'Create a File Stream
            Dim sw As StreamWriter = File.CreateText(strFileName)

            'Write the File Contents
            sw.Write(strContents)

            sw.Flush()
            sw.Close()

        Catch ex As Exception
            ' Any failure, such as a missing folder or denied access, redirects to the NTFS
            ' permissions page instead of throwing to the caller.
            Response.Redirect("/error/ntfspermissions.aspx")
        End Try
    End Sub


    ''' <summary>
    ''' Appends a start line to UpgradeLog.txt, creating the file if it is absent, so entries from
    ''' earlier upgrades are kept. The logs folder must already exist, because StreamWriter does not
    ''' create directories, and the timestamp uses the server culture's date format.
    ''' </summary>
    Public Sub PrepareLogFile()
        Dim strFile = Server.MapPath("/setup/logs/") & "UpgradeLog.txt"
        Using oStream = New StreamWriter(strFile, True)
            oStream.WriteLine(CStr(Now()) & " - Passwordstate upgrade started.")
        End Using
    End Sub


    ''' <summary>
    ''' Runs the whole upgrade inside one tick request, then switches the page to its completed
    ''' state.
    ''' </summary>
    Protected Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' 600000 milliseconds is ten minutes, long enough that no second tick starts while this
        ' long request is still running.
        Timer1.Interval = 600000 ' set the time so that ticks only occur once

        PrepareLogFile()

        ' An exception from the update steps leaves this handler, so the completion text and log
        ' line below are reached only when every step returns.
        CheckForBuildUpdates()

        StatusLabel.Text = "Status: &nbsp;Upgrade Completed Successfully."
        StatusLabel.Visible = True

        ProgressImage.Visible = False

        BeginUpgradeButton.Enabled = True
        ' This caption no longer matches the start caption, so the next click takes the Else
        ' branch in BeginUpgradeButton_Click and goes to the site root.
        BeginUpgradeButton.Text = "Start Passwordstate"

        UpdateUpgradeLogFile("Passwordstate upgrade completed successfully.")

        ' Disabling the timer stops any further ticks once the page has reached its finished
        ' state.
        Timer1.Enabled = False
    End Sub

End Class
