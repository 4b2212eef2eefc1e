Imports System.DirectoryServices
Imports System.Data
Imports System.Drawing
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports Telerik.Charting

Partial Class passwords_Shared_viewpasswords
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Builds a pie chart of audit counts per person for this list, with one slice per row returned
    ''' by QueryTopActivity.
    ''' </summary>
    Protected Sub CreateTopActivityChartChart()
        'create ActivitiesChart (Managers side bar)

        Dim rc As New DataTable
        Dim QueryArray(0) As String
        QueryArray(0) = Request.QueryString("PasswordListID")
        rc = cs_lib.QueryTopActivity(QueryArray)


        ' Clearing first stops slices from earlier builds adding up when this runs again.
        Me.RadChart2.Series.ClearItems()

        Dim serie1 As New ChartSeries()
        serie1.Appearance.LegendDisplayMode = ChartSeriesLegendDisplayMode.ItemLabels
        serie1.Type = ChartSeriesType.Pie
        Dim i As Integer = 0
        ' Six colours are used in turn. The seventh slice starts again at purple.
        Dim colors As Color() = {Color.Purple, Color.LightSkyBlue, _
            Color.PowderBlue, Color.Honeydew, Color.Green, Color.GreenYellow}


        If rc.Rows.Count > 0 Then

            For Each TheRecord As DataRow In rc.Rows

                Dim item As New ChartSeriesItem()
                ' Interlocked.Increment returns the new value, so subtracting 1 gives 0, 1, 2, and
                ' so on. Taken mod 6, row k gets colours(k mod 6).
                item.Appearance.FillStyle.MainColor = colors((System.Threading.Interlocked.Increment(i) - 1) Mod colors.Length)

                ' Slices are labelled by first name only. The tooltip adds the surname,
                ' HTML-encoded.
                item.Name = TheRecord("FirstName")

                ' Picks singular or plural wording. A count of 1 gives "1 audit event by …", and 3
                ' gives "3 audit events by …".
                If TheRecord("ActivityCount") = 1 Then
                    item.ActiveRegion.Tooltip = TheRecord("ActivityCount") & " audit event by " & HttpUtility.HtmlEncode(TheRecord("FirstName").ToString()) & " " & HttpUtility.HtmlEncode(TheRecord("Surname").ToString())
                Else
                    item.ActiveRegion.Tooltip = TheRecord("ActivityCount") & " audit events by " & HttpUtility.HtmlEncode(TheRecord("FirstName").ToString()) & " " & HttpUtility.HtmlEncode(TheRecord("Surname").ToString())
                End If

                item.YValue = TheRecord("ActivityCount")


                serie1.AddItem(item)
            Next


        End If
        ' The series is added even with no rows, so the chart binds to an empty pie instead of
        ' keeping old slices.
        Me.RadChart2.Series.Add(serie1)
        RadChart2.DataBind()

    End Sub

    Protected Sub SearchButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles SearchButton.Click
        ApplySearchFilter()
        ' Storing the term in the session keeps the search for later requests, and the erase
        ' button appears only while a search is active.
        Session("RadFilter_SearchTerm") = RadComboBox1.Text
        EraseButton.Visible = True
        RadGrid1.Rebind()
    End Sub


    'On rebuind, don't resort or group anything.
    Protected Sub RadAjaxManager1_AjaxRequest(ByVal sender As Object, ByVal e As Telerik.Web.UI.AjaxRequestEventArgs) Handles RadAjaxManager1.AjaxRequest
        ' Clearing sort and group expressions makes the ajax refresh show the grid in its plain
        ' order.
        RadGrid1.MasterTableView.SortExpressions.Clear()
        RadGrid1.MasterTableView.GroupByExpressions.Clear()


        RadGrid1.Rebind()
        RadGrid2.Rebind()

    End Sub


    Protected Sub RadGrid1_PreRender(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadGrid1.PreRender
        ' Checked at every render. The session text "True" compares equal to True through
        ' conversion, so the Password column is hidden after coming from Administration.
        If Session("NavigatedFromAdministration") = True Then
            RadGrid1.MasterTableView.GetColumn("Password").Visible = False
        End If
    End Sub

    Sub PopulateHiddenPasswordGeneratorFields()
        'this Sub populates the hidden form fields:
        Dim dr As DataRow
        Dim dt As New DataTable

        ' The generator options come from the PasswordGeneratorID session value, and a missing
        ' option row ends on record-not-found.
        dt = cs_lib.QueryPasswordGeneratorOptions(Session("PasswordGeneratorID"))

        If dt.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            For Each dr In dt.Rows

                PG_IncludeAlphaSpecial.Checked = dr("PG_IncludeAlphaSpecial")
                PG_IncludeWordPhrases.Checked = dr("PG_IncludeWordPhrases")

                MinLength.Text = dr("PG_MinLength").ToString
                MaxLength.Text = dr("PG_MaxLength").ToString

                ' The text "True" or "False" converts implicitly to Boolean; an empty value would
                ' throw an invalid-cast error.
                LowerCaseChars.Checked = dr("PG_LowerCaseChars").ToString
                UpperCaseChars.Checked = dr("PG_UpperCaseChars").ToString
                NumberChars.Checked = dr("PG_NumericChars").ToString
                IncludeHigherAlphaRatio.Checked = dr("PG_HigherAlphaRatio").ToString
                IncludeAmbiguousChars.Checked = dr("PG_AmbiguousChars").ToString
                IncludeSpecialChars.Checked = dr("PG_SpecialChars").ToString
                SpecialChars.Text = dr("PG_SpecialCharsText").ToString
                IncludeBrackets.Checked = dr("PG_BracketChars").ToString
                BracketChars.Text = dr("PG_BracketCharsText").ToString

                PG_NumberOfWords.Text = dr("PG_NumberOfWords").ToString
                PG_MaximumWordLength.Text = dr("PG_MaximumWordLength").ToString
                PG_PrefixAppendWords.Text = dr("PG_PrefixAppendWords").ToString
                PG_SeparateWordsWith.Text = dr("PG_SeparateWordsWith").ToString

            Next
        End If
        dt.Dispose()

    End Sub


    Protected Sub GeneratePasswordButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GeneratePasswordButton.Click
        Dim Counter As Integer
        Counter = 0

        Dim PN As String = ""
        Dim BP As String = ""
        Dim GenPass As String = ""
        Dim PasNew As String = ""
        Dim TempPass As String = ""

        'clear any existing search text:
        RadComboBox1.Text = ""
        ' The bad-password list is loaded into the page field before the generator runs and the
        ' check below.
        BadPasswordsDataTable = cs_lib.QueryBadPasswords("")

        'Password Generator
        GenPass = RandomPassword.Generate( _
            PG_IncludeAlphaSpecial.Checked, PG_IncludeWordPhrases.Checked, CInt(MinLength.Text), CInt(MaxLength.Text), _
            LowerCaseChars.Checked, UpperCaseChars.Checked, NumberChars.Checked, IncludeHigherAlphaRatio.Checked, IncludeAmbiguousChars.Checked, _
            IncludeSpecialChars.Checked, SpecialChars.Text, _
            IncludeBrackets.Checked, BracketChars.Text, _
            CInt(PG_NumberOfWords.Text), CInt(PG_MaximumWordLength.Text), PG_PrefixAppendWords.Text, PG_SeparateWordsWith.Text _
            )


        ' Any indicator value other than 5 checks the generated password against the bad-password
        ' list. A value of 5 returns it unchecked.
        If Session("BadPasswordStrengthIndicator") <> 5 Then
            'check the generated password against the bad passwords list:
            BP = CheckForBadPasswords(GenPass)
            ' A non-empty result marks a match. The message then replaces the password in the
            ' search box, so a rejected password is never shown.
            If BP <> "" Then
                PasNew = "Generated Password deemed as bad - try again."
            Else
                PasNew = GenPass
            End If

        Else
            'otherwise, just return the generated password
            PasNew = GenPass
        End If


        ' The search box now holds a generated password rather than a search, so the stored term
        ' is cleared and the erase button is hidden.
        Session("RadFilter_SearchTerm") = ""
        EraseButton.Visible = False
        RadComboBox1.Text = PasNew
    End Sub

    Protected Sub ExportPasswordStrengthButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExportPasswordStrengthButton.Click
        ' ReportRunning is set before the CSV is written to the response.
        Session("ReportRunning") = True


        ' The export is audited with list and password IDs of 0, before the file is produced.
        cs_lib.AddAuditing("Reporting", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") exported Password Strength Report for Password List '" & Session("PasswordList") & "' to a csv file.", 0, 0)

        Dim b_CopySQLDataTable As Boolean = True
        Dim dt_SQLDataTable As DataTable = cs_lib.PasswordStrengthReport(Request.QueryString("PasswordListID"))
        Dim SortOrder1 As String = "d"
        Dim TextString1 As String = ""
        Dim TextString2 As String = ""
        Dim TextString3 As String = ""
        Dim HTMLToBrowserOutput As System.IO.TextWriter = Response.Output
        Dim TextWriterOpen As Boolean = True
        ' The two ID columns are dropped from the CSV, so the report shows only readable fields.
        Dim ColumnsToRemove As String() = {"PasswordID", "PasswordListID"}

        cs_lib.CreateCSVfile(b_CopySQLDataTable, dt_SQLDataTable, SortOrder1, TextString1, TextString2, TextString3, HTMLToBrowserOutput, TextWriterOpen, ColumnsToRemove)
    End Sub

    Sub HideRecentAcvtivityGrid()
        'the following code determines if the person logged in may see the Recent Activity grid:
        Dim FinalResult As Boolean = False

        ' With no rule set, the panel simply follows the user's own Recent Activity preference. A
        ' rule is five colon-separated booleans in this order: admin, manager, viewer, generator,
        ' auditor.
        If Session("ShowRecentActivityGridTo").ToString = "" Then
            RecentActivityPanel.Visible = Session("RecentActivity_Visible")
        Else
            Dim PwdListPer() As String = Session("ShowRecentActivityGridTo").Split(New Char() {":"c})
            ' For example, "True:False:False:False:True" shows the grid to list administrators and
            ' to users flagged UserIsAdministrator. Fewer than five parts throws an index error.
            Dim AdminYN As Boolean = PwdListPer(0)
            Dim ManagerYN As Boolean = PwdListPer(1)
            Dim ViewerYN As Boolean = PwdListPer(2)
            Dim GeneratorYN As Boolean = PwdListPer(3)
            Dim AuditorYN As Boolean = PwdListPer(4)

            ' Each flag allows one list permission code ("A", "M", "V" or "G"). Any single match
            ' is enough.
            If AdminYN = True And Session("PasswordListPermissions") = "A" Then FinalResult = True
            If ManagerYN = True And Session("PasswordListPermissions") = "M" Then FinalResult = True
            If ViewerYN = True And Session("PasswordListPermissions") = "V" Then FinalResult = True
            If GeneratorYN = True And Session("PasswordListPermissions") = "G" Then FinalResult = True
            'Auditors can see audits - so they can see the Recent Activity grid. 
            If AuditorYN = True And Session("UserIsAdministrator") = True Then FinalResult = True

            If FinalResult = True Then
                ' The tab is shown, and the panel is then set again to follow the user's
                ' preference. An allowed user can still hide it.
                RecentActivityPanel.Visible = True
                Dim mytab As ControlItem = RadTabStrip1.FindTabByText("Recent Activity Grid")
                mytab.Visible = True
                RecentActivityPanel.Visible = Session("RecentActivity_Visible")
            Else
                ' When nobody matches, both the panel and its tab are hidden, whatever the user's
                ' preference.
                RecentActivityPanel.Visible = False
                Dim mytab As ControlItem = RadTabStrip1.FindTabByText("Recent Activity Grid")
                mytab.Visible = False
            End If
        End If

    End Sub

    Protected Sub EraseButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles EraseButton.Click
        ' Clears the box and the stored term before ApplySearchFilter, so the filter is rebuilt
        ' with no search.
        RadComboBox1.Text = ""
        Session("RadFilter_SearchTerm") = ""
        ApplySearchFilter()
        EraseButton.Visible = False
        RadGrid1.Rebind()
    End Sub

    Protected Sub DocumentsButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DocumentsButton.Click
        'save the grid filter so that they don't lose the current searches:
        SaveGridFilterState()
        Response.Redirect("/passwords/documents/passwordlistdocuments.aspx?passwordlistid=" & Request.QueryString("PasswordListID"))
    End Sub
    Protected Sub DocumentsButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DocumentsButton2.Click
        'save the grid filter so that they don't lose the current searches:
        SaveGridFilterState()
        Response.Redirect("/passwords/documents/passwordlistdocuments.aspx?passwordlistid=" & Request.QueryString("PasswordListID"))
    End Sub
    ''' <summary>
    ''' Builds a CSV of every password in the list. Each row gets a status from checking its stored
    ''' username and password against the directory or the named machine.
    ''' </summary>
    Protected Sub ExportSyncReportButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExportSyncReportButton.Click
        Session("ReportRunning") = True
        Dim rc As New DataTable
        Dim IsValidSyncAccountObject As Boolean
        Dim dc_NewDataTable As New DataTable
        dc_NewDataTable.Columns.Add("PasswordList")
        dc_NewDataTable.Columns.Add("Title")
        dc_NewDataTable.Columns.Add("UserName")
        dc_NewDataTable.Columns.Add("DomainOrHost")
        dc_NewDataTable.Columns.Add("Description")
        dc_NewDataTable.Columns.Add("Status")

        Dim QueryArray(1) As String
        QueryArray(0) = Request.QueryString("PasswordListID")
        QueryArray(1) = ""

        rc = cs_lib.QueryPasswords(QueryArray)

        ' A list with no passwords ends on record-not-found, so no report and no audit entry are
        ' produced.
        If rc.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            For Each TheRecord As DataRow In rc.Rows
                Dim OK_ToSync As Boolean = False
                Dim DomainOrHost As String = ""
                Dim SyncResult As String = ""
                Dim IsWindowsIcon As Boolean = False

                'Determine if this is a windows icon enabled password list
                If LCase(TheRecord("ImageFileName")) = "windows.gif" Then
                    ' Only a list whose icon is windows.gif, compared in lower case, can be
                    ' checked.
                    IsWindowsIcon = True
                End If

                ' The first of generic fields 1 to 3 that is visible and labelled "Domain or Host"
                ' supplies the host. If fields 2 and 3 both qualify, field 2 is used.
                If GenericField1_Visible.Checked = True And GenericField1_Label.Text = "Domain or Host" Then
                    OK_ToSync = True
                    DomainOrHost = TheRecord("GenericField1")
                ElseIf GenericField2_Visible.Checked = True And GenericField2_Label.Text = "Domain or Host" Then
                    OK_ToSync = True
                    DomainOrHost = TheRecord("GenericField2")
                ElseIf GenericField3_Visible.Checked = True And GenericField3_Label.Text = "Domain or Host" Then
                    OK_ToSync = True
                    DomainOrHost = TheRecord("GenericField3")
                End If

                'if both true, let's go and check to see if account/password matches
                'Was the account auto imported (so does it have a domain or a host)
                If IsWindowsIcon = True And OK_ToSync = True Then
                    ' A name that QueryIfADDomain accepts is checked against the domain. Any other
                    ' name is treated as a local machine.
                    IsValidSyncAccountObject = cs_lib.QueryIfADDomain(DomainOrHost)
                    If IsValidSyncAccountObject = True Then
                        ' The Boolean result is stored in a String as "True" or "False", which is
                        ' the text compared below.
                        SyncResult = AuthenticateAccount("Domain", DomainOrHost, TheRecord("Username").ToString, TheRecord("Password").ToString)
                    Else
                        SyncResult = AuthenticateAccount("Local", DomainOrHost, TheRecord("Username").ToString, TheRecord("Password").ToString)
                    End If

                    If SyncResult = "True" Then
                        SyncResult = "Username and Password matches"
                    Else
                        SyncResult = "Account not found, or Username/Password do not match"
                    End If
                Else
                    SyncResult = "Record not ready for authenticating"
                End If

                ' Every password gets a row, including ones that were not checked. For those,
                ' DomainOrHost may be empty.
                dc_NewDataTable.Rows.Add(Session("PasswordList"), TheRecord("Title"), TheRecord("UserName"), DomainOrHost, TheRecord("Description"), SyncResult)

            Next
        End If

        ' The audit entry is written after all the checks but before the CSV goes out.
        cs_lib.AddAuditing("Reporting", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") exported AD Synchronization Report for Password List '" & Session("PasswordList") & "' to a csv file.", 0, 0)

        Dim b_CopySQLDataTable As Boolean = True
        Dim dt_SQLDataTable As DataTable = dc_NewDataTable
        Dim SortOrder1 As String = "g"
        Dim TextString1 As String = ""
        Dim TextString2 As String = ""
        Dim TextString3 As String = ""
        Dim HTMLToBrowserOutput As System.IO.TextWriter = Response.Output
        Dim TextWriterOpen As Boolean = True
        Dim ColumnsToRemove As String() = {""}

        cs_lib.CreateCSVfile(b_CopySQLDataTable, dt_SQLDataTable, SortOrder1, TextString1, TextString2, TextString3, HTMLToBrowserOutput, TextWriterOpen, ColumnsToRemove)
    End Sub

    ''' <summary>
    ''' Returns True when the account can be found while binding with the given credentials. A
    ''' failed bind, a missing account or any other error returns False.
    ''' </summary>
    Public Function AuthenticateAccount(ByVal DomainOrLocal As String, ByVal DomainorHost As String, ByVal Username As String, ByVal Password As String) As Boolean
        Dim LDap_Path As String = ""
        Dim LDAP_Username As String = ""
        Dim FinalResult As Boolean = False
        Dim LDap_Domain As String = ""
        Dim Entry As System.DirectoryServices.DirectoryEntry = Nothing
        Dim Search As System.DirectoryServices.DirectorySearcher = Nothing

        'Set the ldap path to the correct authentication source
        Try
            'if using domain
            If DomainOrLocal = "Domain" Then
                LDap_Path = "LDAP://"
            Else
                LDap_Path = "WinNT://"
            End If

            LDAP_Username = LCase(DomainorHost & "\" & Username)

            Dim myStrUsername As String = Username
            ' Binds with the stored username and password using Secure authentication, over LDAP
            ' for a domain or WinNT for a local machine.
            Entry = New System.DirectoryServices.DirectoryEntry(LDap_Path & DomainorHost, LDAP_Username, Password, System.DirectoryServices.AuthenticationTypes.Secure)

            If DomainOrLocal = "Domain" Then
                'Bind to the native AdsObject to force authentication.
                Dim Results As System.DirectoryServices.SearchResult

                'escape the characters that have a meaning in an LDAP filter
                Dim SafeUsername As String = If(Username, "").Replace("\", "\5c").Replace("*", "\2a").Replace("(", "\28").Replace(")", "\29").Replace(ChrW(0), "\00")

                Search = New System.DirectoryServices.DirectorySearcher(Entry)
                ' The escaped name makes special characters match literally; for example, "a*b"
                ' becomes "a\2ab".
                Search.Filter = "(SAMAccountName=" & SafeUsername & ")"
                Search.PropertiesToLoad.Add("cn")
                ' FindOne forces the bind. Wrong credentials throw here and are caught, so the
                ' result is False.
                Results = Search.FindOne()

                If Results Is Nothing Then
                    FinalResult = False
                Else
                    FinalResult = True
                End If
                'and close up the entries
                Results = Nothing
                Search.Dispose()
                Search = Nothing
            Else
                'for local machine check:
                Dim myDirectoryEntry As System.DirectoryServices.DirectoryEntry
                Dim myDirectoryEntries As System.DirectoryServices.DirectoryEntries
                myDirectoryEntries = Entry.Children
                ' Find throws when the machine has no such user. The Catch block then returns
                ' False.
                myDirectoryEntry = myDirectoryEntries.Find(myStrUsername)

                If myDirectoryEntry.Username <> "" Then
                    FinalResult = True
                Else
                    FinalResult = False
                End If

                'and close up the entries
                myDirectoryEntry.Close()
                myDirectoryEntry = Nothing
                myDirectoryEntries = Nothing
            End If

            'and finally close the entry.
            Entry.Close()
            ' Setting Entry to Nothing after closing stops Finally from closing it again. Finally
            ' closes it only when an exception skipped this line.
            Entry = Nothing

        Catch ex As Exception
            FinalResult = False
        Finally
            ' Search is already Nothing after a normal domain check, so it is disposed here only
            ' after an exception.
            If Search IsNot Nothing Then Search.Dispose()
            If Entry IsNot Nothing Then Entry.Close()
        End Try


        Return FinalResult
    End Function

    Protected Sub ClearFilterButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ClearFilterButton.Click
        'clear the Password Auditing Filter and the Date Filter Selector
        ClearFilterButton.Visible = False
        ' An empty filter makes Get_RadGrid2_Data reload recent activity for every record again.
        PasswordAuditingFilter.Text = ""
        Get_RadGrid2_Data()
        RadGrid2.Rebind()
    End Sub


    Protected Sub GetValueButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GetValueButton.Click
        Dim dr As DataRow
        Dim Script As String = ""

        Dim PW As String = ""
        Dim tempDT As New DataTable
        Dim QueryArray(1) As String

        QueryArray(0) = Request.QueryString("PasswordListID")
        QueryArray(1) = PasswordID.Text
        ' Reads the one password whose ID the browser placed in the PasswordID text box, within
        ' the list from the query string.
        tempDT = cs_lib.QueryPassword(QueryArray)

        If tempDT.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            ' Each row overwrites PW, so with several rows the last row's password is used.
            For Each dr In tempDT.Rows
                PW = dr("Password").ToString
            Next
        End If

        TheValue.Text = PW

        tempDT = Nothing
        Script = "showHidePassword();"

        ' The registered script runs showHidePassword in the browser after the response, once
        ' TheValue holds the password.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "showHidePassword", Script.ToString, True)
    End Sub

End Class
