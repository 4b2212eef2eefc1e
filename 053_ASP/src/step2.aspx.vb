' Runs a step-by-step upgrade from a web page, one build step per button click. On the first
' request it shows the current and proposed build from session state. It then checks that the
' configured database login holds db_owner and that licensing still permits support, copies the
' current build into UpgradeBuildNo, and sets the application-wide UpgradeInProgress flag. Each
' UpgradeButton click compares that build with ascending thresholds, applies the single step that
' matches, refreshes UpgradeBuildNo from the session and registers client script for the next
' step. Once the build is 6080 or more, the click deletes obsolete files under an impersonated
' network identity, calls BuildUpdate_ApplyWebConfigChanges, clears the flag and signals
' completion to the browser.
Imports System.Security.Permissions
Imports Microsoft.Win32
Imports System.IO
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Security.Principal
Imports System.Runtime.InteropServices
Imports System.Threading

Partial Public Class upgrades_step2
    Inherits System.Web.UI.Page

    ' New code for Impersonating ntAuthenticationProcessing
    Public Const LOGON32_LOGON_INTERACTIVE As Integer = 2
    ''' <summary>
    ''' Win32 logon-type values for LogonUser's dwLogonType; of these, RemoveOldFiles uses only
    ''' LOGON32_LOGON_NEW_CREDENTIALS.
    ''' </summary>
    Public Const LOGON32_LOGON_NETWORK As Integer = 3
    Public Const LOGON32_LOGON_BATCH As Integer = 4
    Public Const LOGON32_LOGON_SERVICE As Integer = 5
    Public Const LOGON32_LOGON_UNLOCK As Integer = 7
    Public Const LOGON32_LOGON_NETWORK_CLEARTEXT As Integer = 8
    Public Const LOGON32_LOGON_NEW_CREDENTIALS As Integer = 9

    ''' <summary>
    ''' Win32 logon-provider values for LogonUser's dwLogonProvider; RemoveOldFiles passes
    ''' LOGON32_PROVIDER_DEFAULT.
    ''' </summary>
    Public Const LOGON32_PROVIDER_DEFAULT As Integer = 0
    Public Const LOGON32_PROVIDER_WINNT35 As Integer = 1
    Public Const LOGON32_PROVIDER_WINNT40 As Integer = 2
    Public Const LOGON32_PROVIDER_WINNT50 As Integer = 3

    ''' <summary>
    ''' Win32 LogonUser returns nonzero on success and writes a token handle into phToken;
    ''' SetLastError lets Marshal.GetLastWin32Error report the cause of a zero result.
    ''' </summary>
    <DllImport("advapi32.DLL", EntryPoint:="LogonUser", SetLastError:=True)>
    Public Shared Function LogonUser(lpszUsername As String, lpszDomain As String, lpszPassword As String, dwLogonType As Integer, dwLogonProvider As Integer, ByRef phToken As IntPtr) As Integer
    End Function

    ''' <summary>
    ''' Releases the token handle that LogonUser returned; RemoveOldFiles calls it in its Finally
    ''' block once a token exists.
    ''' </summary>
    <DllImport("kernel32.dll", SetLastError:=True)>
    Private Shared Function CloseHandle(hObject As IntPtr) As Boolean
    End Function
    ' End New Code for Impersonating ntAuthenticationProcessing

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The checks and the flag run only on the first GET, so the postbacks from each upgrade
        ' click don't repeat them or reset UpgradeInProgress.
        If Not Page.IsPostBack Then

            ' Session values are concatenated as they stand, so a missing session entry leaves a
            ' blank version or build in the label.
            CurrentBuildLabel.Text = "Version " & Session("Version") & " (Build " & Session("BuildNo") & ")"
            ProposedBuildLabel.Text = "Version " & Session("ProposedVersion") & " (Build " & Session("ProposedBuildNo") & ")"

            ' The role check runs before the licence check; its redirect doesn't end the request,
            ' so the licence check still follows in the same request.
            CheckDatabaseRole()
            CheckValidAnnualSupportLicense()

            ' CInt normalises the session value before it goes into UpgradeBuildNo, which the
            ' click handler parses back. An absent session value gives CInt(Nothing) = 0, so the
            ' first click would then start at the 5100 step.
            UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))
            ' The flag lives in Application state, so every session sees it; only the final Case
            ' Else of UpgradeButton_Click sets it back to False.
            Application("UpgradeInProgress") = True
            
        End If

    End Sub
    
    ''' <summary>
    ''' Decides whether the connection string's SQL login is db_owner in its database, by running
    ''' sp_helpuser and scanning every role row returned. It redirects to a role-update page when no
    ''' row grants db_owner.
    ''' </summary>
    Sub CheckDatabaseRole()

        Dim strRedirectToPage As String = ""
        Dim isDbOwnerForPasswordState As Boolean = False

        Try
      
            ' The configured SQL Server connection string gets the SQLOLEDB provider prefixed so
            ' OleDb can open it; the same configuration entry is parsed again below to get the
            ' login name.
            Using conn As New System.Data.OleDb.OleDbConnection("Provider=SQLOLEDB;" & System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                conn.Open()
						
                dim conStringBuilder as new System.Data.SqlClient.SqlConnectionStringBuilder
                conStringBuilder.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString

                Dim Datasource As String = conStringBuilder.DataSource
                Dim InitialCatalog As String = conStringBuilder.InitialCatalog
						
                ' UserID is the User ID keyword of the connection string;
                ' SqlConnectionStringBuilder returns an empty string when the keyword is absent.
                Dim UserID As String = conStringBuilder.UserID
		
                ' sp_helpuser with @name_in_db returns one row for each role membership of that
                ' database user, so the loop below sees every role the login holds.
                Dim selectUserRolesQuery As String = "sp_helpuser"
                Using selectUserRolesCmd As New System.Data.OleDb.OleDbCommand(selectUserRolesQuery, conn)
                    selectUserRolesCmd.CommandType = CommandType.StoredProcedure
                    selectUserRolesCmd.Parameters.AddWithValue("@name_in_db", UserID)
                    Using reader As System.Data.OleDb.OleDbDataReader = selectUserRolesCmd.ExecuteReader()
                        If reader.HasRows Then
                            While reader.Read
                                ' The result shape differs by server: the second column is named
                                ' either RoleName or GroupName. Reading that column name picks
                                ' which field holds the role, so one query serves both shapes.
                                If reader.GetName(1) = "RoleName" Then

                                    ' We are checking user role on SQL Server 2012
                                    If reader("RoleName") = "db_owner" Then
                                        isDbOwnerForPasswordState = True
                                    End If
                                Else
                                    ' We are checking user role on SQL Server 2005 or 2008
                                    If reader("GroupName") = "db_owner" Then
                                        isDbOwnerForPasswordState = True
                                    End If
                                End If
                            End While
                        End If
                    End Using
                End Using
            End Using

            ' A single db_owner row anywhere in the results is enough. Redirect with False doesn't
            ' end the response, so execution returns to Page_Load afterwards.
            If isDbOwnerForPasswordState = False Then
                Response.Redirect("/error/dbroleupdaterequired.aspx", False)
            End If


        Catch ex As Exception
            ' Exceptions other than the RedirectException message go to the generic error page.
            ' Message and stack trace are each URL-encoded so that spaces, ampersands and line
            ' breaks stay inside their query values.
            If ex.Message = "RedirectException" Then
                Response.Redirect(strRedirectToPage, True)
            Else
                ' we have a generic error, so pass the current error message and stack trace onto the generic Error page
                Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
            End If
        End Try

    End Sub
    
    ''' <summary>
    ''' Requires at least one Client Access Licenses row. For each such row whose NoLicenses is not
    ''' 5 or 10, it also requires Annual Support rows with a readable expiry date later than Now,
    ''' and redirects to an error page otherwise.
    ''' </summary>
    Public Sub CheckValidAnnualSupportLicense()
       
        ' Arguments built from Nothing carry no sort expression; the same instance is reused for
        ' every Select call below.
        Dim select_args As DataSourceSelectArguments = New DataSourceSelectArguments(Nothing)
        Dim view As DataView = Nothing
        Dim dtNotExpired As DataTable
        Dim dtExpired As DataTable

        Dim ObjSqlDataSource As SqlDataSource
        Dim strSqlStatement As String = ""

        ' Columns added by name alone are String-typed, so every copied value, including
        ' SupportExpires, is stored as text and is converted back with CDate further down.
        dtExpired = New DataTable()
        dtExpired.Columns.Add("LicenseID")
        dtExpired.Columns.Add("LicenseType")
        dtExpired.Columns.Add("RegistrationName")
        dtExpired.Columns.Add("NoLicenses")
        dtExpired.Columns.Add("SupportExpires")
        dtExpired.Columns.Add("RegistrationKey")

        dtNotExpired = New DataTable()
        dtNotExpired.Columns.Add("LicenseID")
        dtNotExpired.Columns.Add("LicenseType")
        dtNotExpired.Columns.Add("RegistrationName")
        dtNotExpired.Columns.Add("NoLicenses")
        dtNotExpired.Columns.Add("SupportExpires")
        dtNotExpired.Columns.Add("RegistrationKey")

        ' With its default DataSet mode, SqlDataSource.Select returns a DataView, which the CType
        ' casts below rely on.
        ObjSqlDataSource = New SqlDataSource()
        ObjSqlDataSource.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString

        ' The filter is a fixed literal with no user input.
        strSqlStatement = "SELECT * FROM [Licenses] "
        strSqlStatement = strSqlStatement & "WHERE LicenseType = 'Client Access Licenses'"

        ObjSqlDataSource.SelectCommand = strSqlStatement
        view = CType(ObjSqlDataSource.Select(select_args), DataView)

        For Each drv As DataRowView In view
            dtExpired.Rows.Add(drv("LicenseID"), drv("LicenseType"), drv("RegistrationName").ToString(), drv("NoLicenses").ToString(), drv("SupportExpires"), drv("RegistrationKey").ToString())
        Next

        ' Redirect without the endResponse argument ends the request with a ThreadAbortException,
        ' so none of the code below runs in that case.
        If dtExpired.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=CheckValidAnnualSupportLicense_Client_Access_Licenses")

        Else

            For Each dr As DataRow In dtExpired.Rows

                ' Comparing a String with a Double converts the string to Double, so "5", "5.0"
                ' and "10" skip the support check. "25" goes on to the Annual Support query, and
                ' non-numeric text throws InvalidCastException.
                If dr("NoLicenses").ToString() = 5.0 Or dr("NoLicenses").ToString() = 10.0 Then
                    ' No licensing required
                Else

                    ' The Annual Support query is rerun for each client licence row that reaches
                    ' this branch.
                    strSqlStatement = "SELECT * FROM [Licenses] "
                    strSqlStatement = strSqlStatement & "WHERE LicenseType = 'Annual Support'"

                    ObjSqlDataSource.SelectCommand = strSqlStatement
                    view = CType(ObjSqlDataSource.Select(select_args), DataView)

                    For Each drv As DataRowView In view
                        ' dtNotExpired is never cleared, so a second qualifying client row appends
                        ' another full copy of the annual support rows; the date checks repeat
                        ' with the same outcome.
                        dtNotExpired.Rows.Add(drv("LicenseID"), drv("LicenseType"), drv("RegistrationName").ToString(), drv("NoLicenses").ToString(), drv("SupportExpires"), drv("RegistrationKey").ToString())
                    Next

                    '// we can have multiple annual support renewal licenses, so will need to check to see if at least one is still valid. If more than one is valid thenw e just need to check against the first record
                    If dtNotExpired.Rows.Count = 0 Then
                        Response.Redirect("/error/annualsupportexpired.aspx")
                    Else
                        ' Each row is tested in turn, and the first blank or past date redirects
                        ' and ends the request. The method returns normally only if every row
                        ' holds a date later than Now. Example: with one row a year ahead and
                        ' another a day before Now, the second row redirects.
                        For Each dr2 As DataRow In dtNotExpired.Rows
                            If dtNotExpired.Rows.Count = 0 Then
                                Response.Redirect("/error/recordnotfound.aspx?FunctionCall=CheckValidAnnualSupportLicense_Annual_Support")

                            ElseIf dr2("SupportExpires").ToString() = "" Then
                                Response.Redirect("/error/annualsupportexpired.aspx")

                            ElseIf (CDate(dr2("SupportExpires")) < Now()) Then
                                Response.Redirect("/error/annualsupportexpired.aspx")

                            End If
                        Next
                    End If
                End If
            Next

        End If

        ' Both tables were created here and are not used after this point.
        dtExpired.Dispose()
        dtNotExpired.Dispose()
        
    End Sub
    
    ''' <summary>
    ''' Parses the build held in UpgradeBuildNo and applies the one step that follows it. It then
    ''' refreshes UpgradeBuildNo and registers NextUpgradeStep() to run when the response loads, so
    ''' each postback advances the build by exactly one step.
    ''' </summary>
    Protected Sub UpgradeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpgradeButton.Click

        ' Upgrade Procedures here 

        Dim intCurrentBuild As Integer
        ' CType on UpgradeBuildNo.Text throws InvalidCastException if the text is not a whole
        ' number.
        Dim javascript As String

        ' Get the CurrentBuild Number
        intCurrentBuild = CType(UpgradeBuildNo.Text, Integer)
				

        '  Insert code below this line to start the first round of upgrades from your current Build No 

        ' Put a wait for 500 milliseconds to stop the timing of updating the Upgrade Progress control with the new status.
        System.Threading.Thread.Sleep(500)

        ' Start your Select statement at the current build number and work up
        Select Case intCurrentBuild

            ' Case clauses are tested top to bottom and only the first true one runs. Example:
            ' build 5115 fails < 5100, < 5102, < 5110 and < 5115, then matches < 5116, so only the
            ' 5116 step runs on this click.
            Case < 5100
                UpdateUpgradeLogFile("Build 5100 Upgrade Started.")
                Apply_Build_5100_Updates()
                ' Version and build are passed as strings. The next line reloads the build from
                ' the session, so the following click starts from whatever the session holds after
                ' UpdateBuildNo.
                UpdateBuildNo("5.1", "5100")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))
												
            Case < 5102
                UpdateUpgradeLogFile("Build 5102 Upgrade Started.")
                Apply_Build_5102_Updates()
                UpdateBuildNo("5.1", "5102")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5110
                UpdateUpgradeLogFile("Build 5110 Upgrade Started.")
                Apply_Build_5110_Updates()
                UpdateBuildNo("5.1", "5110")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5115
                UpdateUpgradeLogFile("Build 5115 Upgrade Started.")
                Apply_Build_5115_Updates()
                UpdateBuildNo("5.1", "5115")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5116
                UpdateUpgradeLogFile("Build 5116 Upgrade Started.")
                Apply_Build_5116_Updates()
                UpdateBuildNo("5.1", "5116")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5118
                UpdateUpgradeLogFile("Build 5118 Upgrade Started.")
                Apply_Build_5118_Updates()
                UpdateBuildNo("5.1", "5118")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5137
                UpdateUpgradeLogFile("Build 5137 Upgrade Started.")
                Apply_Build_5137_Updates()
                UpdateBuildNo("5.1", "5137")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5200
                UpdateUpgradeLogFile("Build 5200 Upgrade Started.")
                Apply_Build_5200_Updates()
                UpdateBuildNo("5.2", "5200")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            ' Steps with no update routine only log start and completion and advance the build
            ' number, so the chain still passes through every build in order.
            Case < 5203
                UpdateUpgradeLogFile("Build 5203 Upgrade Started.")
                UpdateUpgradeLogFile("Build 5203 completed successfully.")
                UpdateBuildNo("5.2", "5203")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5210
                UpdateUpgradeLogFile("Build 5210 Upgrade Started.")
                UpdateUpgradeLogFile("Build 5210 completed successfully.")
                UpdateBuildNo("5.2", "5210")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5300
                UpdateUpgradeLogFile("Build 5300 Upgrade Started.")
                Apply_Build_5300_Updates()
                UpdateBuildNo("5.3", "5300")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5302
                UpdateUpgradeLogFile("Build 5302 Upgrade Started.")
                UpdateUpgradeLogFile("Build 5302 completed successfully.")
                UpdateBuildNo("5.3", "5302")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

 
            ' The step routines from here on are named Build_nnnn_Updates rather than
            ' Apply_Build_nnnn_Updates, but they fill the same place in the chain.
            Case < 5400
                UpdateUpgradeLogFile("Build 5400 Upgrade Started.")
                Build_5400_Updates()
                UpdateBuildNo("5.4", "5400")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5401
                UpdateUpgradeLogFile("Build 5401 Upgrade Started.")
                Build_5401_Updates()
                UpdateBuildNo("5.4", "5401")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5402
                UpdateUpgradeLogFile("Build 5402 Upgrade Started.")
                Build_5402_Updates()
                UpdateBuildNo("5.4", "5402")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5410
                UpdateUpgradeLogFile("Build 5410 Upgrade Started.")
                UpdateUpgradeLogFile("Build 5410 completed successfully.")
                UpdateBuildNo("5.4", "5410")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5416
                UpdateUpgradeLogFile("Build 5416 Upgrade Started.")
                Build_5416_Updates()
                UpdateBuildNo("5.4", "5416")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5421
                UpdateUpgradeLogFile("Build 5421 Upgrade Started.")
                UpdateUpgradeLogFile("Build 5421 completed successfully.")
                UpdateBuildNo("5.4", "5421")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5426
                UpdateUpgradeLogFile("Build 5426 Upgrade Started.")
                Build_5426_Updates()
                UpdateBuildNo("5.4", "5426")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5458
                UpdateUpgradeLogFile("Build 5458 Upgrade Started.")
                Build_5458_Updates()
                UpdateBuildNo("5.4", "5458")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5462
                UpdateUpgradeLogFile("Build 5462 Upgrade Started.")
                Build_5462_Updates()
                UpdateBuildNo("5.4", "5462")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5465
                UpdateUpgradeLogFile("Build 5465 Upgrade Started.")
                UpdateUpgradeLogFile("Build 5465 completed successfully.")
                UpdateBuildNo("5.4", "5465")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5470
                UpdateUpgradeLogFile("Build 5470 Upgrade Started.")
                UpdateUpgradeLogFile("Build 5470 completed successfully.")
                UpdateBuildNo("5.4", "5470")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5500
                UpdateUpgradeLogFile("Build 5500 Upgrade Started.")
                Build_5500_Updates()
                UpdateBuildNo("5.5", "5500")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5508
                UpdateUpgradeLogFile("Build 5508 Upgrade Started.")
                UpdateUpgradeLogFile("Build 5508 completed successfully.")
                UpdateBuildNo("5.5", "5508")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5510
                UpdateUpgradeLogFile("Build 5510 Upgrade Started.")
                UpdateUpgradeLogFile("Build 5510 completed successfully.")
                UpdateBuildNo("5.5", "5510")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5532
                UpdateUpgradeLogFile("Build 5532 Upgrade Started.")
                Build_5532_Updates()
                UpdateBuildNo("5.5", "5532")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5547
                UpdateUpgradeLogFile("Build 5547 Upgrade Started.")
                Build_5547_Updates()
                UpdateBuildNo("5.5", "5547")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5556
                UpdateUpgradeLogFile("Build 5556 Upgrade Started.")
                Build_5556_Updates()
                UpdateBuildNo("5.5", "5556")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5565
                UpdateUpgradeLogFile("Build 5565 Upgrade Started.")
                UpdateUpgradeLogFile("Build 5565 completed successfully.")
                UpdateBuildNo("5.5", "5565")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5570
                UpdateUpgradeLogFile("Build 5570 Upgrade Started.")
                Build_5570_Updates()
                UpdateBuildNo("5.5", "5570")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5581
                UpdateUpgradeLogFile("Build 5581 Upgrade Started.")
                Build_5581_Updates()
                UpdateBuildNo("5.5", "5581")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5595
                UpdateUpgradeLogFile("Build 5595 Upgrade Started.")
                Build_5595_Updates()
                UpdateBuildNo("5.5", "5595")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5603
                UpdateUpgradeLogFile("Build 5603 Upgrade Started.")
                Build_5603_Updates()
                UpdateBuildNo("5.6", "5603")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5606
                UpdateUpgradeLogFile("Build 5606 Upgrade Started.")
                UpdateUpgradeLogFile("Build 5606 completed successfully.")
                UpdateBuildNo("5.6", "5606")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5617
                UpdateUpgradeLogFile("Build 5617 Upgrade Started.")
                Build_5617_Updates()
                UpdateBuildNo("5.6", "5617")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5623
                UpdateUpgradeLogFile("Build 5623 Upgrade Started.")
                Build_5623_Updates()
                UpdateBuildNo("5.6", "5623")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5626
                UpdateUpgradeLogFile("Build 5626 Upgrade Started.")
                UpdateUpgradeLogFile("Build 5626 completed successfully.")
                UpdateBuildNo("5.6", "5626")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5635
                UpdateUpgradeLogFile("Build 5635 Upgrade Started.")
                UpdateUpgradeLogFile("Build 5635 completed successfully.")
                UpdateBuildNo("5.6", "5635")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5638
                UpdateUpgradeLogFile("Build 5638 Upgrade Started.")
                UpdateUpgradeLogFile("Build 5638 completed successfully.")
                UpdateBuildNo("5.6", "5638")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5644
                UpdateUpgradeLogFile("Build 5644 Upgrade Started.")
                UpdateUpgradeLogFile("Build 5644 completed successfully.")
                UpdateBuildNo("5.6", "5644")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 5650
                UpdateUpgradeLogFile("Build 5650 Upgrade Started.")
                UpdateUpgradeLogFile("Build 5650 completed successfully.")
                UpdateBuildNo("5.6", "5650")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            ' Build 6000 moves the version string to 6.0. Builds from 5650 up to 5999 all land
            ' here, so any build inside that gap jumps straight to 6000.
            Case < 6000
                UpdateUpgradeLogFile("Build 6000 Upgrade Started.")
                Build_6000_Updates()
                UpdateBuildNo("6.0", "6000")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 6030
                UpdateUpgradeLogFile("Build 6030 Upgrade Started.")
                UpdateUpgradeLogFile("Build 6030 completed successfully.")
                UpdateBuildNo("6.0", "6030")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 6057
                UpdateUpgradeLogFile("Build 6057 Upgrade Started.")
                Build_6057_Updates()
                UpdateBuildNo("6.0", "6057")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            Case < 6080
                UpdateUpgradeLogFile("Build 6080 Upgrade Started.")
                Build_6080_Updates()
                UpdateBuildNo("6.0", "6080")
                UpgradeBuildNo.Text = CStr(CInt(HttpContext.Current.Session("BuildNo")))

            ' Reached only when the build is 6080 or more, meaning every threshold is passed. This
            ' is the one branch that finishes the upgrade rather than applying a step.
            Case Else

                ' File removal runs before the web.config changes and before the flag is cleared,
                ' and RemoveOldFiles swallows its own errors.
                RemoveOldFiles()
								BuildUpdate_ApplyWebConfigChanges()
                ' Clearing the application-wide flag here is the only place it returns to False
                ' after Page_Load set it.
                Application("UpgradeInProgress") = False
                ' Registered under the same type and key as the NextUpgradeStep script below.
                ' ScriptManager keeps only the first registration for a type and key, so on this
                ' branch UpgradeComplete() runs and NextUpgradeStep() is dropped.
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", "UpgradeComplete();", True)

        End Select

        ' On every other branch this is the only startup script registered, so the browser is told
        ' to continue with the next step.
        javascript = "NextUpgradeStep();"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavascript", javascript.ToString, True)

    End Sub
    
    ''' <summary>
    ''' Maps a virtual path to a physical file and overwrites it with strContents, creating it if
    ''' needed. Any failure, including path mapping, sends the browser to the file-permissions error
    ''' page.
    ''' </summary>
    Sub WriteTextFile(ByVal strFileNameAndPath As String, ByVal strContents As String)

        Try
            Dim sw As StreamWriter
            Dim strOriginalString As String = Server.MapPath(strFileNameAndPath)

            ' File.CreateText truncates an existing file, so the previous contents are lost even
            ' if the Write that follows fails.
            sw = File.CreateText(strOriginalString)
            Try
                sw.Write(strContents)
                sw.Flush()
            Finally
                ' Close runs in the inner Finally so the file handle is released before the outer
                ' Catch redirects.
                sw.Close()
            End Try

        Catch ex As Exception     'If exception occurs
            ' we now need to check network permissions for the Application Pool Identity
            Response.Redirect("/error/ntfspermissions.aspx")
        End Try
    End Sub
    
    ''' <summary>
    ''' Deletes two files under the application root while impersonating the backup account stored
    ''' in the backup settings. Every error inside is swallowed, and the Finally block always
    ''' reverts impersonation and frees the token.
    ''' </summary>
    Sub RemoveOldFiles()

        ' New code to allow network authentication in Impersonation
        Dim domain As String
        Dim userName As String
        ' pToken starts as IntPtr.Zero, and the Finally block uses that to tell whether LogonUser
        ' ever produced a handle to close.
        Dim myPswd As String = ""
        Dim pToken As IntPtr = Nothing
        Dim newId As WindowsIdentity = Nothing
        Dim impersonatedUser As WindowsImpersonationContext = Nothing
				dim strCurrentIdentity as string = ""

        Try

            Dim backupSettings As DataTable = New DataTable()
            ' QueryBackupSettings supplies the BackupUsername and BackupPassword columns read
            ' below.
            backupSettings = QueryBackupSettings()

            ' A Redirect here raises ThreadAbortException inside the Try. The empty Catch can't
            ' stop it, since the runtime re-raises it after the Catch block, so the request still
            ' ends once the Finally block has run.
            If backupSettings.Rows.Count = 0 Then
                Response.Redirect("/error/recordnotfound.aspx?FunctionCall=PopulateHiddenFields")
            Else
                ' If several rows come back, the last row's username and password win.
                For Each dr As DataRow In backupSettings.Rows
                    strCurrentIdentity = dr("BackupUsername").ToString
                    myPswd = dr("BackupPassword").ToString
                Next
            End If

            backupSettings.Dispose()

            ' New code to allow network authentication in Impersonation
            Dim stringSplit As String() = strCurrentIdentity.Split(New Char() {"\"c})
            domain = stringSplit(0)
            userName = stringSplit(1)

            ' LOGON32_LOGON_NEW_CREDENTIALS yields a token whose supplied credentials are used
            ' only for outbound network access, while local access keeps the caller's identity. A
            ' zero result means logon failed, and the method then skips deletion without any
            ' report.
            If LogonUser(userName, domain, myPswd, LOGON32_LOGON_NEW_CREDENTIALS, LOGON32_PROVIDER_DEFAULT, pToken) <> 0 Then
                ' newId is your impersonated identity to do additional work here..
                newId = New WindowsIdentity(pToken)
                ' Impersonation lasts until Undo in the Finally block, so the deletes below run
                ' under the new token.
                impersonatedUser = newId.Impersonate()

                Dim strTargetPath As String = Server.MapPath("~")
                ' The trailing separator is added so that "App_Themes\stylesheet.css" joins as a
                ' child path of the root, not as part of the last folder name.
                If Not strTargetPath.EndsWith("\") Then strTargetPath &= "\"

                ' Each delete is guarded by an existence check, so a repeat run on an already
                ' cleaned folder does nothing.
                If File.Exists(strTargetPath & "App_Themes\stylesheet.css") Then
                    File.Delete(strTargetPath & "App_Themes\stylesheet.css")
                End If

                If File.Exists(strTargetPath & "mobile\comingsoon.txt") Then
                    File.Delete(strTargetPath & "mobile\comingsoon.txt")
                End If
            End If


        Catch ex As Exception
            ' do nothing
        Finally
            ' Cleanup runs in reverse order of acquisition: impersonation is reverted first, then
            ' the identity is disposed, then the raw token handle is closed.
            If impersonatedUser IsNot Nothing Then impersonatedUser.Undo()
            If newId IsNot Nothing Then newId.Dispose()
            If pToken <> IntPtr.Zero Then CloseHandle(pToken)
        End Try
        
    End Sub
    
End Class
