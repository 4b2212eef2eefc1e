' cs_lib: build number, upgrade log and the per-build database updates.
Imports System.IO
Imports System.Xml

Partial Public Module cs_lib

    ' Records the build the database is now at, in SystemSettings and in the session.
    Public Sub UpdateBuildNo(ByVal Version As String, ByVal BuildNo As String)
        ' Opens its own connection rather than going through ExecuteCoreSql. The UPDATE has no
        ' WHERE clause, so every SystemSettings row takes the new Version and BuildNo.
        Using oleDbConnection As New System.Data.OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            oleDbConnection.Open()
            ' OleDb binds the "?" markers by position, not by name, so the two AddWithValue calls
            ' must stay in the same order as the SET list.
            Using oleDbCommand As New System.Data.OleDb.OleDbCommand("UPDATE [SystemSettings] SET Version = ?, BuildNo = ?", oleDbConnection)
                oleDbCommand.Parameters.AddWithValue("Version", Version)
                oleDbCommand.Parameters.AddWithValue("BuildNo", BuildNo)
                oleDbCommand.ExecuteNonQuery()
            End Using
        End Using
        ' The session values change only after ExecuteNonQuery returns. If the database update
        ' throws, the session keeps the build it had before.
        HttpContext.Current.Session("Version") = Version
        HttpContext.Current.Session("BuildNo") = BuildNo
    End Sub

    ' Appends a line to /setup/logs/UpgradeLog.txt, in the form setup/buildupdate's PrepareLogFile starts it.
    Public Sub UpdateUpgradeLogFile(ByVal LogText As String)
        ' "/setup/logs/" is resolved from the site root, whereas the web.config paths use "~",
        ' which is the application root.
        Dim strFolder As String = HttpContext.Current.Server.MapPath("/setup/logs/")
        ' CreateDirectory does nothing when the folder already exists, so the first line logged on
        ' a fresh install still finds its folder.
        Directory.CreateDirectory(strFolder)
        ' The True argument opens the file for appending and creates it on the first write.
        ' Because the Using closes the file after each line, lines from successive upgrades
        ' accumulate in the one file.
        Using oStream As New StreamWriter(Path.Combine(strFolder, "UpgradeLog.txt"), True)
            ' CStr(Now()) formats the timestamp in the current culture, so the date layout in the
            ' log follows the server's culture settings.
            oStream.WriteLine(CStr(Now()) & " - " & LogText)
        End Using
    End Sub

    ' The web.config entry the upgrade sets: <compilation tempDirectory=... batch="false" debug="false">,
    ' with this machine's temporary folder in place of C:\TEMP.
    Public Sub BuildUpdate_ApplyWebConfigChanges()
        ' The hold must come before Save and ReloadWebConfig after it. Saving without the hold
        ' would let the change to the file end this request before the remaining upgrade steps
        ' run.
        HoldWebConfigReload()
        Dim strFileName As String = HttpContext.Current.Server.MapPath("~/web.config")
        Dim doc As New XmlDocument
        ' Keeping the whitespace makes Save rewrite the file with its original layout, with only
        ' the three attributes changed.
        doc.PreserveWhitespace = True
        doc.Load(strFileName)
        ' If web.config has no compilation element under system.web, SelectSingleNode returns
        ' Nothing and SetAttribute throws before anything is saved.
        Dim compilation As XmlElement = CType(doc.SelectSingleNode("/configuration/system.web/compilation"), XmlElement)
        ' GetTempPath returns a path ending in a directory separator.
        compilation.SetAttribute("tempDirectory", Path.GetTempPath())
        compilation.SetAttribute("batch", "false")
        compilation.SetAttribute("debug", "false")
        ' Save overwrites web.config in place.
        doc.Save(strFileName)
        ReloadWebConfig()
    End Sub

    ' The per-build updates. The setup scripts create the database at build 5606 (insert_data_v5.6.sql),
    ' and nothing in the code records what schema or data change any of these builds brought, so each
    ' routine only logs its completion, as the upgrade pages log the builds that have no routine.
    Public Sub Apply_Build_5100_Updates()
        ' Each of these routines can throw only if UpdateUpgradeLogFile fails to write the log.
        UpdateUpgradeLogFile("Build 5100 completed successfully.")
    End Sub

    Public Sub Apply_Build_5102_Updates()
        UpdateUpgradeLogFile("Build 5102 completed successfully.")
    End Sub

    Public Sub Apply_Build_5110_Updates()
        UpdateUpgradeLogFile("Build 5110 completed successfully.")
    End Sub

    Public Sub Apply_Build_5115_Updates()
        UpdateUpgradeLogFile("Build 5115 completed successfully.")
    End Sub

    Public Sub Apply_Build_5116_Updates()
        UpdateUpgradeLogFile("Build 5116 completed successfully.")
    End Sub

    Public Sub Apply_Build_5118_Updates()
        UpdateUpgradeLogFile("Build 5118 completed successfully.")
    End Sub

    Public Sub Apply_Build_5137_Updates()
        UpdateUpgradeLogFile("Build 5137 completed successfully.")
    End Sub

    Public Sub Apply_Build_5200_Updates()
        UpdateUpgradeLogFile("Build 5200 completed successfully.")
    End Sub

    Public Sub Apply_Build_5300_Updates()
        UpdateUpgradeLogFile("Build 5300 completed successfully.")
    End Sub

    ''' <summary>
    ''' From build 5400 on, the routine names lack the Apply_ prefix, so callers must use each name
    ''' exactly as it is written.
    ''' </summary>
    Public Sub Build_5400_Updates()
        UpdateUpgradeLogFile("Build 5400 completed successfully.")
    End Sub

    Public Sub Build_5401_Updates()
        UpdateUpgradeLogFile("Build 5401 completed successfully.")
    End Sub

    Public Sub Build_5402_Updates()
        UpdateUpgradeLogFile("Build 5402 completed successfully.")
    End Sub

    Public Sub Build_5416_Updates()
        UpdateUpgradeLogFile("Build 5416 completed successfully.")
    End Sub

    Public Sub Build_5426_Updates()
        UpdateUpgradeLogFile("Build 5426 completed successfully.")
    End Sub

    Public Sub Build_5458_Updates()
        UpdateUpgradeLogFile("Build 5458 completed successfully.")
    End Sub

    Public Sub Build_5462_Updates()
        UpdateUpgradeLogFile("Build 5462 completed successfully.")
    End Sub

    Public Sub Build_5500_Updates()
        UpdateUpgradeLogFile("Build 5500 completed successfully.")
    End Sub

    Public Sub Build_5532_Updates()
        UpdateUpgradeLogFile("Build 5532 completed successfully.")
    End Sub

    Public Sub Build_5547_Updates()
        UpdateUpgradeLogFile("Build 5547 completed successfully.")
    End Sub

    Public Sub Build_5556_Updates()
        UpdateUpgradeLogFile("Build 5556 completed successfully.")
    End Sub

    Public Sub Build_5570_Updates()
        UpdateUpgradeLogFile("Build 5570 completed successfully.")
    End Sub

    Public Sub Build_5581_Updates()
        UpdateUpgradeLogFile("Build 5581 completed successfully.")
    End Sub

    Public Sub Build_5595_Updates()
        UpdateUpgradeLogFile("Build 5595 completed successfully.")
    End Sub

    Public Sub Build_5603_Updates()
        UpdateUpgradeLogFile("Build 5603 completed successfully.")
    End Sub

    Public Sub Build_5617_Updates()
        UpdateUpgradeLogFile("Build 5617 completed successfully.")
    End Sub

    Public Sub Build_5623_Updates()
        UpdateUpgradeLogFile("Build 5623 completed successfully.")
    End Sub

    ''' <summary>
    ''' This build number is above 5606, the build the setup scripts create the database at, so
    ''' fresh installs also reach this routine.
    ''' </summary>
    Public Sub Build_6000_Updates()
        UpdateUpgradeLogFile("Build 6000 completed successfully.")
    End Sub

    Public Sub Build_6057_Updates()
        UpdateUpgradeLogFile("Build 6057 completed successfully.")
    End Sub

    ''' <summary>
    ''' Like the others, this routine leaves the database unchanged; recording the new build is left
    ''' to UpdateBuildNo.
    ''' </summary>
    Public Sub Build_6080_Updates()
        UpdateUpgradeLogFile("Build 6080 completed successfully.")
    End Sub

End Module
