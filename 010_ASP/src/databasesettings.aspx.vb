' Drives the database step of a setup wizard: it confirms the wizard is at the "Database Settings"
' stage, lets the user test a SQL Server name, instance and login, and then builds the database. A
' test resolves the host name by DNS and redirects to an error page if the target catalog already
' answers a SystemSettings query. Otherwise it runs a small test script against master and enables
' Next. Next writes a freshly generated service-account password into the account SQL script and
' web.config, runs the create, table, data and account scripts in order, saves the admin
' connection details and advances the stage. Every database call builds its OLE DB connection
' string from the same text boxes, and the session's PassiveNode flag selects the
' high-availability account script and skips the default data.
Imports System
Imports System.IO
Imports System.Web
Imports System.Web.Mail
Imports System.Web.UI
Imports System.Web.Security
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Web.Configuration
Imports System.DirectoryServices
Imports System.Runtime.InteropServices
Imports Telerik
Imports Telerik.Web.UI

''' <summary>
''' Implementing IRequiresSessionState makes Session available, which the stage checks and every
''' PassiveNode branch read.
''' </summary>
Public Class setup_databasesettings
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadToolTipManager1 As Global.Telerik.Web.UI.RadToolTipManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton1 As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents ConnectionFailureReasons As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents SQLServerVersion As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents HintButton As Global.System.Web.UI.WebControls.Image
    Protected WithEvents DatabaseServerName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Image3 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents InstanceName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents SQLLoginName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Image4 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Password As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents DatabaseConnectivityTested As Global.System.Web.UI.WebControls.CheckBoxList
    Protected WithEvents StatusLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents TestConnectionButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents NextButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents RequiredFieldValidator1 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator2 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator3 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents CustomValidator1 As Global.System.Web.UI.WebControls.CustomValidator
    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property


    ''' <summary>
    ''' Guards the page on first load and, on postbacks, keeps the password field filled so later
    ''' clicks still have the credentials.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then

            cs_lib.Read_SetupStage()
            cs_lib.Read_HighAvailabilityOption()

            ' Any other stage sends the user back to the stage router; Redirect with one argument
            ' ends the response, so the focus call is skipped.
            If Session("SetupStage") <> "Database Settings" Then
                Response.Redirect("/setup/setupstage.aspx")
            End If

            DatabaseServerName.Focus()
        Else
            ' Writing the posted text back as the rendered value attribute keeps the password in
            ' the box across the test-then-Next round trips, since BuildOleDbConnectionString and
            ' Setup_SaveSetupPermissions both read Password.Text.
            Password.Attributes.Add("value", Password.Text)
        End If

    End Sub


    ''' <summary>
    ''' Builds the database with the credentials the user tested, then moves the wizard to its next
    ''' stage.
    ''' </summary>
    Protected Sub NextButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NextButton.Click
        cs_lib.Read_SetupStage()
        ' The stage is checked again on the click itself, not only on first load, so a stale page
        ' cannot rerun the build once the stage has moved on.
        If Session("SetupStage") <> "Database Settings" Then
            Response.Redirect("/setup/setupstage.aspx")
        End If
        ' ModifyScriptFiles must come first: it writes the generated login and password into the
        ' account script that ApplyDBScripts runs last. If it throws, the rethrow stops this
        ' handler before any script runs.
        ModifyScriptFiles()
        ApplyDBScripts()

        Dim strServerName As String = ""
        ' For server "SQL01" and instance "PROD" this gives "SQL01\PROD"; with no instance it is
        ' just "SQL01". The same rule is repeated in ModifyScriptFiles, ExecuteDBScript and
        ' CheckIfDBExists.
        If InstanceName.Text <> "" Then
            strServerName = DatabaseServerName.Text & "\" & InstanceName.Text
        Else
            strServerName = DatabaseServerName.Text
        End If

        ' Reached only if every script ran, because ExecuteDBScript lets SQL errors propagate and
        ' nothing here catches them.
        cs_lib.Setup_SaveSetupPermissions(strServerName, SQLLoginName.Text, Password.Text)

        ' A primary node goes on to registration; a passive node finishes setup here.
        If Session("PassiveNode") = False Then
            cs_lib.Write_SetupStage("Registration Details")
            Response.Redirect("registrationdetails.aspx")
        Else
            cs_lib.Write_SetupStage("Setup Complete")
            Response.Redirect("setupcomplete_ha.aspx")
        End If
    End Sub


    ''' <summary>
    ''' Runs the connection test only after the host name resolves, so a bad name gets the DNS
    ''' message rather than a database error.
    ''' </summary>
    Protected Sub TestConnectionButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TestConnectionButton.Click
        If QueryDBServerIPAddress() = True Then 'QueryDBServerIPAddress will return false and display an error message on screen if it cannot resolve an IP address from the supplied server name
            TestDatabaseConnection()
        End If
    End Sub


    ''' <summary>
    ''' Puts one generated password into both the SQL script that creates the service login and
    ''' web.config, so the application later connects as the account the script creates.
    ''' </summary>
    Sub ModifyScriptFiles()
        Try
            Dim FileName As String
            Dim MyStreamReader As StreamReader
            Dim MyStreamReader1 As StreamReader
            Dim FileContents As String
            Dim NewContents As String
            Dim SQLLoginName As String = "passwordstate5_user"
            Dim SQLPassword As String = ""

            ' Generated once per call and used for both files, which keeps the login's password
            ' and the connection string in step.
            SQLPassword = RandomPassword.Generate(True, False, 12, 12, True, True, True, True, False, True, "-_", False, "", 1, 8, "P", "D")

            FileName = ""
            FileContents = ""
            NewContents = ""

            ' The passive-node choice here must match the one in ApplyDBScripts, which executes
            ' whichever file this writes.
            If Session("PassiveNode") = True Then
                FileName = Server.MapPath("/setup/scripts/create_sql_account_ha_v5.6.sql")
            Else
                FileName = Server.MapPath("/setup/scripts/create_sql_account_v5.6.sql")
            End If

            ' Read in the appropriate SQL for SQL account creation. Add SQL account and password
            MyStreamReader = File.OpenText(FileName)
            FileContents = MyStreamReader.ReadToEnd
            ' Each placeholder is replaced everywhere it occurs. Once rewritten, a file no longer
            ' holds the placeholders, so a later call finds nothing to replace and leaves the
            ' earlier values in place.
            NewContents = FileContents.Replace("[SQLLOGINNAME]", SQLLoginName)
            NewContents = NewContents.Replace("[PASSWORD]", SQLPassword)

            MyStreamReader.Close()
            MyStreamReader.Dispose()

            If Session("PassiveNode") = True Then
                ' WriteTextFile maps the path itself, so the virtual path is passed rather than
                ' the FileName already mapped above.
                WriteTextFile("/setup/scripts/create_sql_account_ha_v5.6.sql", NewContents)
            Else
                WriteTextFile("/setup/scripts/create_sql_account_v5.6.sql", NewContents)
            End If

            ' Now modify the Web.config file to have the SQL account, password and ServerName details in it
            FileName = Server.MapPath("/web.config")
            MyStreamReader1 = File.OpenText(FileName)
            FileContents = MyStreamReader1.ReadToEnd

            Dim DeployServerName As String = ""
            If InstanceName.Text <> "" Then
                DeployServerName = DatabaseServerName.Text & "\" & InstanceName.Text
            Else
                DeployServerName = DatabaseServerName.Text
            End If

            ' web.config gets the same login name and password as the script, plus the server name
            ' built the same way as in NextButton_Click.
            NewContents = FileContents.Replace("[SQLLOGINNAME]", SQLLoginName)
            NewContents = NewContents.Replace("[PASSWORD]", SQLPassword)
            ' Only the server name is XML-escaped, for example "a&b" becomes "a&amp;b", so that
            ' characters such as & or < in it cannot break web.config.
            NewContents = NewContents.Replace("[SERVERNAME]", System.Security.SecurityElement.Escape(DeployServerName))

            MyStreamReader1.Close()
            MyStreamReader1.Dispose()

            WriteTextFile("/web.config", NewContents)

        Catch ex As Exception
            ' The exception is rethrown, so NextButton_Click does not go on to ApplyDBScripts.
            StatusLabel.Text = ex.Message
            Throw
        End Try

    End Sub


    ''' <summary>
    ''' Maps a virtual path and writes the text, creating the file or overwriting any existing
    ''' content; Using closes the writer even if the write fails.
    ''' </summary>
    Sub WriteTextFile(ByVal strFileNameAndPath As String, ByVal strContents As String)
        Dim FileName As String = Server.MapPath(strFileNameAndPath)
        Using WriteTextToFile As StreamWriter = File.CreateText(FileName)
            WriteTextToFile.Write(strContents)
            WriteTextToFile.Flush()
        End Using
    End Sub


    ''' <summary>
    ''' Returns True only when the server name is non-empty and DNS resolves it; on failure it sets
    ''' StatusLabel and returns False.
    ''' </summary>
    Function QueryDBServerIPAddress() As Boolean
        Dim ipaddresses As String = ""
        Dim ValidServerName As Boolean = False

        Try
            If DatabaseServerName.Text <> "" Then

                System.Threading.Thread.Sleep(1000)

                ' Get the IP Addresses for that server
                Dim HostName As String = DatabaseServerName.Text

                ' Remove any reference to a custom SQL port number (ie. just get the name of the server)
                Dim ArrayPosition As Integer = 0
                ' A custom port follows a comma; for "db01,1433" IndexOf returns 4 and Left gives
                ' "db01", which is what DNS can look up.
                ArrayPosition = HostName.IndexOf(",")

                If ArrayPosition <> -1 Then
                    HostName = Left(HostName, ArrayPosition)
                End If

                System.Net.Dns.GetHostEntry(HostName)
                ' GetHostEntry throws when the name cannot be resolved, which lands in the Catch
                ' and leaves ValidServerName False.
                Dim DNSEntry As System.Net.IPHostEntry = System.Net.Dns.GetHostEntry(HostName)
                Dim IpAddressList As System.Net.IPAddress() = DNSEntry.AddressList

                For Each IPAddress As System.Net.IPAddress In IpAddressList
                    ipaddresses += IPAddress.ToString()
                Next

                ' Set only after the lookup succeeded; any exception above skips it.
                ValidServerName = True
            Else
                StatusLabel.Text = "Please specify a server host name"
            End If
        Catch ex As Exception
            StatusLabel.Text = "Could not query the server's IP Address. Please check the server name again."
        End Try

        QueryDBServerIPAddress = ValidServerName
    End Function


    ''' <summary>
    ''' Enables Next only when the existing-database check passes and a test script runs against the
    ''' server with the entered credentials.
    ''' </summary>
    Sub TestDatabaseConnection()
        Dim FileName As String = ""
        Dim DeploySQLServerName As String = ""
        Dim FQDN As String = ""

        Try
            ' First, try and check if the Passwordstate 5 database exists already and if it does, redirect to the DBExists.aspx page
            CheckIfDBExists()

            ' If we get this far the DB doesnt exist, so we'll try and secretly get connected to the DB and run a very simple SQL Script Just to test the connection settings
            System.Threading.Thread.Sleep(1000)
            Dim MyStreamReader As StreamReader
            FileName = Server.MapPath("/setup/scripts/create_testdatabase.sql")
            MyStreamReader = File.OpenText(FileName)
            Dim DBScript As String = MyStreamReader.ReadToEnd
            MyStreamReader.Close()
            MyStreamReader.Dispose()
            ' Runs against master through ExecuteDBScript, so success proves that the server,
            ' instance, login and password all work.
            ExecuteDBScript(DBScript)

            StatusLabel.Text = "Connection Okay"
            ' True converts to the string "True", so the list item with that value becomes
            ' selected and marks the connection as tested.
            DatabaseConnectivityTested.SelectedValue = True
            NextButton.Enabled = True

        Catch ex As Exception
            ' Catches any failure here, whether reading the script file or running it, and leaves
            ' Next in whatever state it was already in.
            StatusLabel.Text = "Connection error to the database - please see help instructions above."
        End Try
    End Sub


    ''' <summary>
    ''' Runs the setup scripts in a fixed order, so each one can rely on what the earlier ones
    ''' created: database, then tables, then data, then the login.
    ''' </summary>
    Sub ApplyDBScripts()
        Dim MyStreamReader As StreamReader

        ' First create the BLANK Database
        Dim FileName As String = Server.MapPath("/setup/scripts/create_database_v5.6.sql")
        MyStreamReader = File.OpenText(FileName)
        Dim DBScript As String = MyStreamReader.ReadToEnd
        MyStreamReader.Close()
        MyStreamReader.Dispose()
        ' Each script opens its own connection. An error is not caught here, so the remaining
        ' scripts are skipped and the exception reaches NextButton_Click.
        ExecuteDBScript(DBScript)

        ' Now Create all the Tables for the Passwordstate Database
        FileName = Server.MapPath("/setup/scripts/create_tables_v5.6.sql")
        MyStreamReader = File.OpenText(FileName)
        DBScript = MyStreamReader.ReadToEnd
        MyStreamReader.Close()
        MyStreamReader.Dispose()
        ExecuteDBScript(DBScript)

        ' A passive node gets the database and tables but none of the default rows or word lists.
        If Session("PassiveNode") = False Then
            ' Now insert all the default data required for Passwordstate
            FileName = Server.MapPath("/setup/scripts/insert_data_v5.6.sql")
            MyStreamReader = File.OpenText(FileName)
            DBScript = MyStreamReader.ReadToEnd
            MyStreamReader.Close()
            MyStreamReader.Dispose()
            ExecuteDBScript(DBScript)

            ' The ten word-list files run in numeric order, one ExecuteDBScript call each.
            FileName = Server.MapPath("/setup/scripts/insert_data_words1_v5.6.sql")
            MyStreamReader = File.OpenText(FileName)
            DBScript = MyStreamReader.ReadToEnd
            MyStreamReader.Close()
            MyStreamReader.Dispose()
            ExecuteDBScript(DBScript)

            FileName = Server.MapPath("/setup/scripts/insert_data_words2_v5.6.sql")
            MyStreamReader = File.OpenText(FileName)
            DBScript = MyStreamReader.ReadToEnd
            MyStreamReader.Close()
            MyStreamReader.Dispose()
            ExecuteDBScript(DBScript)

            FileName = Server.MapPath("/setup/scripts/insert_data_words3_v5.6.sql")
            MyStreamReader = File.OpenText(FileName)
            DBScript = MyStreamReader.ReadToEnd
            MyStreamReader.Close()
            MyStreamReader.Dispose()
            ExecuteDBScript(DBScript)

            FileName = Server.MapPath("/setup/scripts/insert_data_words4_v5.6.sql")
            MyStreamReader = File.OpenText(FileName)
            DBScript = MyStreamReader.ReadToEnd
            MyStreamReader.Close()
            MyStreamReader.Dispose()
            ExecuteDBScript(DBScript)

            FileName = Server.MapPath("/setup/scripts/insert_data_words5_v5.6.sql")
            MyStreamReader = File.OpenText(FileName)
            DBScript = MyStreamReader.ReadToEnd
            MyStreamReader.Close()
            MyStreamReader.Dispose()
            ExecuteDBScript(DBScript)

            FileName = Server.MapPath("/setup/scripts/insert_data_words6_v5.6.sql")
            MyStreamReader = File.OpenText(FileName)
            DBScript = MyStreamReader.ReadToEnd
            MyStreamReader.Close()
            MyStreamReader.Dispose()
            ExecuteDBScript(DBScript)

            FileName = Server.MapPath("/setup/scripts/insert_data_words7_v5.6.sql")
            MyStreamReader = File.OpenText(FileName)
            DBScript = MyStreamReader.ReadToEnd
            MyStreamReader.Close()
            MyStreamReader.Dispose()
            ExecuteDBScript(DBScript)

            FileName = Server.MapPath("/setup/scripts/insert_data_words8_v5.6.sql")
            MyStreamReader = File.OpenText(FileName)
            DBScript = MyStreamReader.ReadToEnd
            MyStreamReader.Close()
            MyStreamReader.Dispose()
            ExecuteDBScript(DBScript)

            FileName = Server.MapPath("/setup/scripts/insert_data_words9_v5.6.sql")
            MyStreamReader = File.OpenText(FileName)
            DBScript = MyStreamReader.ReadToEnd
            MyStreamReader.Close()
            MyStreamReader.Dispose()
            ExecuteDBScript(DBScript)

            FileName = Server.MapPath("/setup/scripts/insert_data_words10_v5.6.sql")
            MyStreamReader = File.OpenText(FileName)
            DBScript = MyStreamReader.ReadToEnd
            MyStreamReader.Close()
            MyStreamReader.Dispose()
            ExecuteDBScript(DBScript)
        End If

        ' Now create the SQL Service account to access the database
        If Session("PassiveNode") = True Then
            ' Runs last, after the database and tables exist; this is the file ModifyScriptFiles
            ' filled with the generated login and password.
            FileName = Server.MapPath("/setup/scripts/create_sql_account_ha_v5.6.sql")
        Else
            FileName = Server.MapPath("/setup/scripts/create_sql_account_v5.6.sql")
        End If
        MyStreamReader = File.OpenText(FileName)
        DBScript = MyStreamReader.ReadToEnd
        MyStreamReader.Close()
        MyStreamReader.Dispose()
        ExecuteDBScript(DBScript)
    End Sub

    ''' <summary>
    ''' Executes a whole script text as one command in the master catalog, using the credentials
    ''' typed on the page.
    ''' </summary>
    Sub ExecuteDBScript(ByVal strSQLScript As String)

        Dim ConnectString As String = ""
        If InstanceName.Text <> "" Then
            ConnectString = DatabaseServerName.Text & "\" & InstanceName.Text
        Else
            ConnectString = DatabaseServerName.Text
        End If

        ' The catalog is master because the target database may not exist yet; scripts that need
        ' it must select it themselves.
        Dim ASPNETDBConnString As String = BuildOleDbConnectionString(ConnectString, "master")
        Dim oleSQLConnection As New OleDb.OleDbConnection(ASPNETDBConnString)
        Dim oleDBScript As OleDb.OleDbCommand = Nothing
        Try
            oleSQLConnection.Open()

            oleDBScript = New OleDb.OleDbCommand(strSQLScript, oleSQLConnection)
            ' The full file text is sent as a single command, so any error in it throws out of
            ' this method.
            oleDBScript.ExecuteNonQuery()
        Finally
            If oleDBScript IsNot Nothing Then oleDBScript.Dispose()
            ' Disposing the connection closes it, whether the command succeeded or threw.
            oleSQLConnection.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Redirects to the database-exists error page if the target catalog can be opened and its
    ''' SystemSettings table returns a row; every other outcome returns quietly.
    ''' </summary>
    Sub CheckIfDBExists()
        ' Attempt to connect to the passwordstate5 database with the user provided credentials, to check if it already exists
        Dim strSQLScript As String = ""
        Dim ConnectString As String
        Dim strRedirectUrl As String = ""
        ConnectString = ""
        Dim oleSQLConnection As OleDb.OleDbConnection = Nothing
        Dim oleCmdRegister As OleDb.OleDbCommand = Nothing
        Dim oleDR As OleDbDataReader = Nothing

        ' Now try and connect to the ASPNETDB provider
        Try
            If InstanceName.Text <> "" Then
                ConnectString = DatabaseServerName.Text & "\" & InstanceName.Text
            Else
                ConnectString = DatabaseServerName.Text
            End If

            ' Connects straight to the fixed target catalog rather than master; if that catalog
            ' does not exist, Open throws, and the Catch below treats it as "not installed".
            Dim ASPNETDBConnString As String = BuildOleDbConnectionString(ConnectString, "passwordstate5")
            oleSQLConnection = New OleDb.OleDbConnection(ASPNETDBConnString)
            oleSQLConnection.Open()

            strSQLScript = "SELECT BuildNo FROM [SystemSettings]"

            ' Check if a copy of Passwordstate 5.x is already installed here
            oleCmdRegister = New OleDb.OleDbCommand(strSQLScript, oleSQLConnection)
            oleDR = oleCmdRegister.ExecuteReader()

            ' Any row in SystemSettings counts as an existing installation, whatever BuildNo
            ' holds.
            If (oleDR.HasRows = True) Then
                strRedirectUrl = "/error/dbexists.aspx"
                ' The exception only carries control to the Catch, which recognises it by this
                ' exact message.
                Throw New ApplicationException("RedirectException")
            End If

            ' Clean up...
            oleDR.Dispose()
            oleCmdRegister.Dispose()
            oleSQLConnection.Dispose()

        Catch ex As Exception
            ' Any other exception, such as a failed login or a missing catalog or table, is
            ' swallowed, so TestDatabaseConnection goes on to its own test script.
            If ex.Message = "RedirectException" Then
                ' Passing True ends the response, so nothing else is rendered for this request.
                HttpContext.Current.Response.Redirect(strRedirectUrl, True)
            End If
        Finally
            ' Disposes whatever was created on any path; objects already disposed after a normal
            ' run are disposed again, which these classes allow.
            If oleDR IsNot Nothing Then oleDR.Dispose()
            If oleCmdRegister IsNot Nothing Then oleCmdRegister.Dispose()
            If oleSQLConnection IsNot Nothing Then oleSQLConnection.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Builds every OLE DB connection string on the page from the login and password text boxes;
    ''' using the builder instead of concatenation quotes values such as a password containing ";".
    ''' </summary>
    Private Function BuildOleDbConnectionString(ByVal strDataSource As String, ByVal strCatalog As String) As String
        Dim Builder As New OleDbConnectionStringBuilder()
        Builder.Provider = "SQLOLEDB"
        Builder.DataSource = strDataSource
        Builder("Initial Catalog") = strCatalog
        ' With PersistSecurityInfo True, the password stays readable in the connection's
        ' ConnectionString after Open.
        Builder.PersistSecurityInfo = True
        Builder("User ID") = SQLLoginName.Text
        Builder("Password") = Password.Text
        Return Builder.ConnectionString
    End Function

End Class
