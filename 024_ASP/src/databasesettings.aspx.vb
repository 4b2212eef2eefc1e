Imports System.Data.OleDb
Imports System.IO

Partial Class setup_databasesettings
    Inherits System.Web.UI.Page

    Private blnScriptFilesFailed As Boolean = False

    ''' <summary>
    ''' Runs on every request, on first load and on postback alike. Read_SetupStage is called before
    ''' Session("SetupStage") is checked, and any stage other than "Database Settings" sends the
    ''' user to the setup stage page, so this screen is only usable at that point of the setup
    ''' sequence.
    ''' </summary>
    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            Read_SetupStage()
            ' Read_HighAvailabilityOption is called only on first load. Later handlers branch on
            ' Session("PassiveNode"), so that value has to survive from this first request through
            ' every postback.
            Read_HighAvailabilityOption()

            If Session("SetupStage") <> "Database Settings" Then
                Response.Redirect("/setup/setupstage.aspx")
            End If

            DatabaseServerName.Focus()
        Else
            Read_SetupStage()

            If Session("SetupStage") <> "Database Settings" Then
                Response.Redirect("/setup/setupstage.aspx")
            End If

            ' The entered password is written back as the value attribute so the field is shown
            ' filled again after a postback, for example between Test Connection and Next.
            ' Password-mode text boxes otherwise render empty.
            Password.Attributes.Add("value", Password.Text)
        End If
    End Sub

    ''' <summary>
    ''' Builds an OLE DB connection string for the SQLOLEDB provider with SQL authentication, using
    ''' the login and password typed on this page. For example, server "db01\SQLEXPRESS" and catalog
    ''' "master" give Provider=SQLOLEDB, Data Source=db01\SQLEXPRESS, Initial Catalog=master, plus
    ''' User ID and Password. ExecuteDBScript always passes "master"; CheckIfDBExists passes the
    ''' application catalog.
    ''' </summary>
    Private Function BuildConnectionString(ByVal strServerName As String, ByVal strCatalog As String) As String
        Dim builder As New OleDbConnectionStringBuilder()
        builder.Provider = "SQLOLEDB"
        builder.DataSource = strServerName
        builder("Initial Catalog") = strCatalog
        builder.PersistSecurityInfo = True
        builder("User ID") = SQLLoginName.Text
        builder("Password") = Password.Text
        Return builder.ConnectionString
    End Function

    ''' <summary>
    ''' Order matters: first the script and web.config templates are rewritten, then every script is
    ''' run, then the admin credentials are saved, and only then is the setup stage advanced. If
    ''' ModifyScriptFiles fails, the method returns before anything touches the server. Exceptions
    ''' from ApplyDBScripts are not caught here, so the stage stays unchanged.
    ''' </summary>
    Protected Sub NextButton_Click(sender As Object, e As EventArgs) Handles NextButton.Click
        DebugLog.Text = String.Empty
        ' This second assignment replaces the first, so each click starts a fresh log.
        DebugLog.Text = "Starting creation of database..." + vbCr

        DebugLog.Text = DebugLog.Text + "Starting execution of ModifyScriptFiles()..." + vbCr
        ModifyScriptFiles()
        ' Set inside ModifyScriptFiles' catch block. Because ASP.NET creates a new page object per
        ' request, the flag starts at False on each click.
        If blnScriptFilesFailed Then
            Exit Sub
        End If
        DebugLog.Text = DebugLog.Text + "Finished execution of ModifyScriptFiles()..." + vbCr

        ' Apply all scripts to the database server in one go
        DebugLog.Text = DebugLog.Text + "Starting execution of ApplyDBScripts()..." + vbCr
        ' A failing script throws out of this handler, so the lines below run only when every
        ' script has executed.
        ApplyDBScripts()
        DebugLog.Text = DebugLog.Text + "Finished execution of ApplyDBScripts()..." + vbCr

        ' Save the database server name, so that the web.config file can either be modified or the web.config file
        ' assigned to the passive node is updated with the database server name
        Dim DBServerName As String = String.Empty

        ' A named instance is joined with a backslash, e.g. host "SQL01" and instance "SQLEXPRESS"
        ' give "SQL01\SQLEXPRESS"; a blank instance uses the host alone. ModifyScriptFiles,
        ' ExecuteDBScript and CheckIfDBExists build the name the same way, so all four must stay
        ' in step.
        If InstanceName.Text <> String.Empty Then
            DBServerName = DatabaseServerName.Text + "\" + InstanceName.Text
        Else
            DBServerName = DatabaseServerName.Text
        End If

        ' Saves the login typed on the page, not the generated account that ModifyScriptFiles
        ' wrote into web.config.
        Setup_SaveSetupPermissions(DBServerName, SQLLoginName.Text, Password.Text)

        ' Write out the setup stage to the registry
        If Session("PassiveNode") = False Then
            Write_SetupStage("Registration Details")
            Response.Redirect("registrationdetails.aspx")

        ' But if we are doing a setup for the passive node, we can just go to the setup complete page
        Else
            ' A passive node skips the registration step and jumps straight to completion, because
            ' its database work already left out the seed data.
            Write_SetupStage("Setup Complete")
            Response.Redirect("setupcomplete_ha.aspx")
        End If
    End Sub

    ''' <summary>
    ''' Runs a DNS check first, and attempts the test database only if the host name resolved. Only
    ''' a successful test run enables NextButton.
    ''' </summary>
    Protected Sub TestConnectionButton_Click(sender As Object, e As EventArgs) Handles TestConnectionButton.Click
        DebugLog.Text = String.Empty
        DebugLog.Text = "Resolving host name of database server..." + vbCr

        If QueryDBServerIPAddress() Then
            TestDatabaseConnection()
        End If
    End Sub

    ''' <summary>
    ''' Generates a random password for a fixed login name. It substitutes both into the SQL account
    ''' script template and into web.config, so the account the script creates matches the
    ''' credentials in the application's connection string. The templates are overwritten in place,
    ''' which removes the placeholders. A later call therefore finds no tokens, and both files keep
    ''' the values from the first run.
    ''' </summary>
    Public Sub ModifyScriptFiles()
        Try
            Dim SQLLoginName As String = "passwordstate_user"
            Dim Password As String = String.Empty
            ' Generate a random password
            Password = RandomPassword.Generate(True, False, 20, 20, True, True, True, False, False, True, "!$#%!$#%", False, String.Empty, 1, 8, "P", "D")

            Dim filePath As String = String.Empty

            Dim strInputText As String = String.Empty
            Dim strOutputText As String = String.Empty

            ' Modify the script to create the SQL Login
            If Session("PassiveNode") = True Then
                ' The passive-node variant of the account script is chosen by the same session
                ' flag that ApplyDBScripts uses to pick which file to execute. Both checks must
                ' agree, or the executed script will still contain placeholders.
                filePath = Server.MapPath("/setup/scripts/create_sql_account_ha.sql")
            Else
                filePath = Server.MapPath("/setup/scripts/create_sql_account.sql")
            End If

            ' Open a text file for reading, then write the contents of the text file to a String object
            Dim fileReader As StreamReader = System.IO.File.OpenText(filePath)
            strInputText = fileReader.ReadToEnd()

            ' Now do the token replacements
            strOutputText = strInputText.Replace("[SQLLOGINNAME]", SQLLoginName)
            strOutputText = strOutputText.Replace("[PASSWORD]", Password)

            ' The reader must be closed before WriteTextFile recreates the same file.
            ' File.CreateText needs write access, which the still-open read handle would block.
            fileReader.Close()
            fileReader.Dispose()

            If Session("PassiveNode") = True Then
                WriteTextFile("/setup/scripts/create_sql_account_ha.sql", strOutputText)
            Else
                WriteTextFile("/setup/scripts/create_sql_account.sql", strOutputText)
            End If

            ' Modify the web.config file with a new database connection string
            filePath = Server.MapPath("/web.config")
            Dim fileReader2 As StreamReader = System.IO.File.OpenText(filePath)
            strInputText = fileReader2.ReadToEnd()

            Dim ServerName As String = String.Empty

            If InstanceName.Text <> String.Empty Then
                ServerName = DatabaseServerName.Text + "\" + InstanceName.Text
            Else
                ServerName = DatabaseServerName.Text
            End If

            strOutputText = strInputText.Replace("[SQLLOGINNAME]", SQLLoginName)
            strOutputText = strOutputText.Replace("[PASSWORD]", Password)
            strOutputText = strOutputText.Replace("[SERVERNAME]", ServerName)

            fileReader2.Close()
            fileReader2.Dispose()

            WriteTextFile("/web.config", strOutputText)
        Catch ex As Exception
            ' Any read or write failure lands here and sets the flag that makes NextButton_Click
            ' stop. If the failure comes after the account script was already rewritten, that file
            ' has its tokens replaced while web.config still holds its placeholders.
            blnScriptFilesFailed = True
            StatusLabel.Text = ex.Message

            DebugLog.Text = DebugLog.Text + ex.Message

            RadAjaxManager1.Alert("An error has occurred testing the login credentials you specified. Please either check the help documentation on this screen, or look on the 'Database Creation Log' tab for error details.")
        End Try
    End Sub

    ''' <summary>
    ''' Creates or overwrites the file at the given virtual path with the full contents. Any error
    ''' is appended to DebugLog and rethrown, so the caller's catch block (in ModifyScriptFiles)
    ''' still sees it.
    ''' </summary>
    Public Sub WriteTextFile(strFileNameAndPath As String, strContents As String)
        Try
            Dim filePath As String = Server.MapPath(strFileNameAndPath)

            Using writer As System.IO.StreamWriter = System.IO.File.CreateText(filePath)
                writer.Write(strContents)
                writer.Flush()
            End Using
        Catch ex As Exception
            DebugLog.Text = DebugLog.Text + ex.Message
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when a server name was entered and the DNS lookup did not throw. The
    ''' collected addresses do not affect the result. An empty name sets a status message and
    ''' returns False without any lookup.
    ''' </summary>
    Public Function QueryDBServerIPAddress() As Boolean
        Dim strIPAddress As String = String.Empty
        Dim blnIPWasResolved As Boolean = False

        Try
            If DatabaseServerName.Text <> String.Empty Then
                ' We do the sleep to allow the UI to update, otherwise the Ajax update panel isn't properly refreshed
                System.Threading.Thread.Sleep(1000)

                ' Strip off any port number if it exists - we know assume it does not have a port number
                Dim DBServerName As String = DatabaseServerName.Text
                Dim intIndex As Integer = 0
                ' Drops a port suffix before the lookup, e.g. "db01,1433" becomes "db01". A name
                ' without a comma is left unchanged.
                intIndex = DBServerName.IndexOf(",")
                If intIndex <> -1 Then
                    DBServerName = Left(DBServerName, intIndex)
                End If

                System.Net.Dns.GetHostEntry(DBServerName)

                ' Resolve the hostname to its IP Address
                Dim ipEntries As System.Net.IPHostEntry = System.Net.Dns.GetHostEntry(DBServerName)
                Dim ipAddreses() As System.Net.IPAddress = ipEntries.AddressList

                ' Loop through the returned IP Address (if any)
                Dim currentIPAddress As System.Net.IPAddress
                For Each currentIPAddress In ipAddreses
                    strIPAddress = strIPAddress + currentIPAddress.ToString()
                Next

                blnIPWasResolved = True
            Else
                StatusLabel.Text = "Please specify a server host name"
            End If
        Catch ex As Exception
            ' DNS failures such as an unknown host end up here. The user sees the message, and the
            ' exception text goes to the log tab.
            StatusLabel.Text = "Could not query the server's IP Address. Please check the server name again."

            DebugLog.Text = DebugLog.Text + ex.Message

            RadAjaxManager1.Alert("An error has occurred testing the login credentials you specified. Please either check the help documentation on this screen, or look on the 'Database Creation Log' tab for error details.")
        End Try

        Return blnIPWasResolved
    End Function

    ''' <summary>
    ''' Executes create_testdatabase.sql against master with the entered credentials. This proves
    ''' both connectivity and the rights needed to create a database. On success the page records
    ''' that the connection was tested and enables NextButton.
    ''' </summary>
    Public Sub TestDatabaseConnection()
        Dim strDBServerName As String = String.Empty
        Dim strInputText As String = String.Empty
        Dim strOutputText As String = String.Empty

        Dim filePath As String = Server.MapPath("/setup/scripts/create_testdatabase.sql")
        ' The file is opened outside the Try block, so a missing script file throws straight out
        ' of this method and out of TestConnectionButton_Click.
        Dim fileReader As StreamReader = System.IO.File.OpenText(filePath)

        Try
            strOutputText = fileReader.ReadToEnd()
            fileReader.Close()
            fileReader.Dispose()

            DebugLog.Text = DebugLog.Text + "Executing creation of temporary database..." + vbCr

            ExecuteDBScript(strOutputText)

            DebugLog.Text = DebugLog.Text + "Finished creation of temporary database..." + vbCr

            DebugLog.Text = DebugLog.Text + "Test Connection successfully finished." + vbCr

            StatusLabel.Text = "Connection Okay"

            ' Assigning the Boolean converts it to the string "True" for the selection.
            DatabaseConnectivityTested.SelectedValue = True

            NextButton.Enabled = True
        Catch ex As Exception
            ' When the failure came from ExecuteDBScript, the reader is already closed; closing or
            ' disposing it again does not throw.
            fileReader.Close()
            fileReader.Dispose()

            DebugLog.Text = DebugLog.Text + ex.Message

            StatusLabel.Text = "Connection error to the database - please see help instructions above."

            RadAjaxManager1.Alert("An error has occurred testing the login credentials you specified. Please either check the help documentation on this screen, or look on the 'Database Creation Log' tab for error details.")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the scripts in a fixed order, each on its own connection to master: database, tables,
    ''' then (on the active node only) the base data and ten word-list scripts, and finally the
    ''' account script that ModifyScriptFiles rewrote earlier in the same click. A passive node
    ''' creates only the database, the tables and its account. Nothing is caught here, so the first
    ''' failing script stops the rest and leaves the earlier ones applied.
    ''' </summary>
    Public Sub ApplyDBScripts()
        Dim filePath As String = String.Empty
        Dim fileReader As StreamReader
        Dim strInputText As String = String.Empty

        DebugLog.Text = DebugLog.Text + "Executing script /setup/scripts/create_database.sql..." + vbCr
        filePath = Server.MapPath("/setup/scripts/create_database.sql")
        fileReader = System.IO.File.OpenText(filePath)
        strInputText = fileReader.ReadToEnd()
        fileReader.Close()
        fileReader.Dispose()
        ExecuteDBScript(strInputText)

        DebugLog.Text = DebugLog.Text + "Executing script /setup/scripts/create_tables.sql..." + vbCr
        filePath = Server.MapPath("/setup/scripts/create_tables.sql")
        fileReader = System.IO.File.OpenText(filePath)
        strInputText = fileReader.ReadToEnd()
        fileReader.Close()
        fileReader.Dispose()
        ExecuteDBScript(strInputText)

        ' Seed data is loaded only when this is not a passive node.
        If Session("PassiveNode") = False Then
            DebugLog.Text = DebugLog.Text + "Executing script /setup/scripts/insert_data.sql..." + vbCr
            filePath = Server.MapPath("/setup/scripts/insert_data.sql")
            fileReader = System.IO.File.OpenText(filePath)
            strInputText = fileReader.ReadToEnd()
            fileReader.Close()
            fileReader.Dispose()
            ExecuteDBScript(strInputText)

            DebugLog.Text = DebugLog.Text + "Executing script /setup/scripts/insert_data_words1.sql..." + vbCr
            filePath = Server.MapPath("/setup/scripts/insert_data_words1.sql")
            fileReader = System.IO.File.OpenText(filePath)
            strInputText = fileReader.ReadToEnd()
            fileReader.Close()
            fileReader.Dispose()
            ExecuteDBScript(strInputText)

            DebugLog.Text = DebugLog.Text + "Executing script /setup/scripts/insert_data_words2.sql..." + vbCr
            filePath = Server.MapPath("/setup/scripts/insert_data_words2.sql")
            fileReader = System.IO.File.OpenText(filePath)
            strInputText = fileReader.ReadToEnd()
            fileReader.Close()
            fileReader.Dispose()
            ExecuteDBScript(strInputText)

            DebugLog.Text = DebugLog.Text + "Executing script /setup/scripts/insert_data_words3.sql..." + vbCr
            filePath = Server.MapPath("/setup/scripts/insert_data_words3.sql")
            fileReader = System.IO.File.OpenText(filePath)
            strInputText = fileReader.ReadToEnd()
            fileReader.Close()
            fileReader.Dispose()
            ExecuteDBScript(strInputText)

            DebugLog.Text = DebugLog.Text + "Executing script /setup/scripts/insert_data_words4.sql..." + vbCr
            filePath = Server.MapPath("/setup/scripts/insert_data_words4.sql")
            fileReader = System.IO.File.OpenText(filePath)
            strInputText = fileReader.ReadToEnd()
            fileReader.Close()
            fileReader.Dispose()
            ExecuteDBScript(strInputText)

            DebugLog.Text = DebugLog.Text + "Executing script /setup/scripts/insert_data_words5.sql..." + vbCr
            filePath = Server.MapPath("/setup/scripts/insert_data_words5.sql")
            fileReader = System.IO.File.OpenText(filePath)
            strInputText = fileReader.ReadToEnd()
            fileReader.Close()
            fileReader.Dispose()
            ExecuteDBScript(strInputText)

            DebugLog.Text = DebugLog.Text + "Executing script /setup/scripts/insert_data_words6.sql..." + vbCr
            filePath = Server.MapPath("/setup/scripts/insert_data_words6.sql")
            fileReader = System.IO.File.OpenText(filePath)
            strInputText = fileReader.ReadToEnd()
            fileReader.Close()
            fileReader.Dispose()
            ExecuteDBScript(strInputText)

            DebugLog.Text = DebugLog.Text + "Executing script /setup/scripts/insert_data_words7.sql..." + vbCr
            filePath = Server.MapPath("/setup/scripts/insert_data_words7.sql")
            fileReader = System.IO.File.OpenText(filePath)
            strInputText = fileReader.ReadToEnd()
            fileReader.Close()
            fileReader.Dispose()
            ExecuteDBScript(strInputText)

            DebugLog.Text = DebugLog.Text + "Executing script /setup/scripts/insert_data_words8.sql..." + vbCr
            filePath = Server.MapPath("/setup/scripts/insert_data_words8.sql")
            fileReader = System.IO.File.OpenText(filePath)
            strInputText = fileReader.ReadToEnd()
            fileReader.Close()
            fileReader.Dispose()
            ExecuteDBScript(strInputText)

            DebugLog.Text = DebugLog.Text + "Executing script /setup/scripts/insert_data_words9.sql..." + vbCr
            filePath = Server.MapPath("/setup/scripts/insert_data_words9.sql")
            fileReader = System.IO.File.OpenText(filePath)
            strInputText = fileReader.ReadToEnd()
            fileReader.Close()
            fileReader.Dispose()
            ExecuteDBScript(strInputText)

            DebugLog.Text = DebugLog.Text + "Executing script /setup/scripts/insert_data_words10.sql..." + vbCr
            filePath = Server.MapPath("/setup/scripts/insert_data_words10.sql")
            fileReader = System.IO.File.OpenText(filePath)
            strInputText = fileReader.ReadToEnd()
            fileReader.Close()
            fileReader.Dispose()
            ExecuteDBScript(strInputText)
        End If

        ' The account script runs last, after the database and tables exist. It now contains the
        ' generated login and password that were also written into web.config.
        If Session("PassiveNode") = True Then
            DebugLog.Text = DebugLog.Text + "Executing script /setup/scripts/create_sql_account_ha.sql..." + vbCr
            filePath = Server.MapPath("/setup/scripts/create_sql_account_ha.sql")
        Else
            DebugLog.Text = DebugLog.Text + "Executing script /setup/scripts/create_sql_account.sql..." + vbCr
            filePath = Server.MapPath("/setup/scripts/create_sql_account.sql")
        End If


        fileReader = System.IO.File.OpenText(filePath)
        strInputText = fileReader.ReadToEnd()
        fileReader.Close()
        fileReader.Dispose()
        ExecuteDBScript(strInputText)
    End Sub

    ''' <summary>
    ''' Opens a fresh connection to master with the entered credentials and sends the whole script
    ''' text as a single command. The Finally block disposes the command and the connection whether
    ''' or not execution fails, and the exception itself still reaches the caller.
    ''' </summary>
    Public Sub ExecuteDBScript(ByVal strSQLScript As String)
        Dim strDBServerName As String = String.Empty

        If InstanceName.Text <> String.Empty Then
            strDBServerName = DatabaseServerName.Text + "\" + InstanceName.Text
        Else
            strDBServerName = DatabaseServerName.Text
        End If

        ' The connection always starts in the master database, whichever database the script
        ' targets.
        Dim svrConnectionString As New OleDbConnection(BuildConnectionString(strDBServerName, "master"))

        Dim command As OleDbCommand = Nothing

        Try
            svrConnectionString.Open()
            command = New OleDbCommand(strSQLScript, svrConnectionString)
            command.ExecuteNonQuery()
        Finally
            If command IsNot Nothing Then
                command.Dispose()
            End If
            svrConnectionString.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Checks for an existing installation by connecting to the application catalog and reading the
    ''' SystemSettings table. If that table returns any row, the user is redirected to an error
    ''' page. Leaving the Using block is done by throwing an exception with a marker message and
    ''' redirecting from the catch. Any other exception, such as a missing catalog or a failed
    ''' login, is ignored, and the method returns as if no database exists.
    ''' </summary>
    Public Sub CheckIfDBExists()
        Dim cmdText As String = String.Empty
        Dim strRedirectPage As String = String.Empty
        Dim DBServerName As String = String.Empty

        Try
            If InstanceName.Text <> String.Empty Then
                DBServerName = DatabaseServerName.Text + "\" + InstanceName.Text
            Else
                DBServerName = DatabaseServerName.Text
            End If

            Using svrConnectionString As New OleDbConnection(BuildConnectionString(DBServerName, "passwordstate"))
                svrConnectionString.Open()

                cmdText = "SELECT BuildNo FROM [SystemSettings]"

                Dim command As New OleDbCommand(cmdText, svrConnectionString)
                ' Only HasRows is checked; the BuildNo values themselves are never read.
                Dim dbReader = command.ExecuteReader

                If dbReader.HasRows Then
                    strRedirectPage = "/error/dbexists.aspx"

                    ' The reader and command are disposed by hand before the throw, because the
                    ' Using block covers only the connection.
                    dbReader.Dispose()
                    command.Dispose()

                    Throw New ApplicationException("RedirectException")
                End If

                dbReader.Dispose()
                command.Dispose()
            End Using
        Catch ex As Exception
            ' Matches the marker text thrown above exactly. Changing either string disables the
            ' redirect, and the existing-database case is then silently ignored.
            If ex.Message = "RedirectException" Then
                System.Web.HttpContext.Current.Response.Redirect(strRedirectPage, True)
            End If
        End Try
    End Sub

End Class
