Imports System.Diagnostics

''' <summary>What the tests share: the database of the running site and form values.</summary>
Public Module Db

    ''' <summary>Runs SQL through the mariadb client as the setup login; returns its output (tab-separated, no headers).</summary>
    Public Function Sql(ByVal statement As String) As String
        Dim p = Process.Start(New ProcessStartInfo("mariadb", "-h " & Installed.DbServer & " -u sa -pSetupAdmin1 -N -B passwordstate5 -e """ & statement.Replace("""", "\""") & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim result = p.StandardOutput.ReadToEnd().Trim()
        p.WaitForExit()
        Return result
    End Function

    ''' <summary>A new password list, the setup's administrator its list administrator, with the given list settings; its ID.</summary>
    Public Function NewList(ByVal name As String, Optional ByVal settings As String = "") As String
        Installed.Ensure()
        Sql("INSERT INTO PasswordLists (PasswordList, Description, TreePath) VALUES ('" & name & "', 'test list', '\\" & name & "')")
        Dim id = Sql("SELECT MAX(PasswordListID) FROM PasswordLists WHERE PasswordList = '" & name & "'")
        If settings <> "" Then Sql("UPDATE PasswordLists SET " & settings & " WHERE PasswordListID = " & id)
        Sql("INSERT INTO PasswordListsACL (PasswordListID, UserID, Permissions) VALUES (" & id & ", '" & Installed.AdminUserID & "', 'A')")
        For Each table In {"PasswordListColumnSettings", "PasswordListColumns", "PasswordListCustomisations"}
            Sql("INSERT INTO " & table & " (PasswordListID) VALUES (" & id & ")")
        Next
        Return id
    End Function

    ''' <summary>Form values from name, value pairs.</summary>
    Public Function Form(ByVal ParamArray pairs() As String) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String)
        For i = 0 To pairs.Length - 1 Step 2
            d(pairs(i)) = pairs(i + 1)
        Next
        Return d
    End Function

    ''' <summary>Where the local mail server keeps each message it receives (out/mail of this checkout).</summary>
    Public Function MailFolder() As String
        Dim d = New IO.DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While Not IO.File.Exists(IO.Path.Combine(d.FullName, "start.sh"))
            d = d.Parent
        End While
        Return IO.Path.Combine(d.FullName, "out", "mail")
    End Function

End Module
