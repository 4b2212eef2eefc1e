' Code-behind for a page that lists the passwords in one password list, chosen by the
' PasswordListID query-string value, in one Telerik grid (RadGrid1), with a second grid (RadGrid2)
' of recent audit activity and optional strength charts. Each grid's NeedDataSource handler calls
' its Get_ method, which picks the data query, applies a culture-specific date format and restores
' saved filter and search state. Display settings (page sizes, headers, footers, filters, charts,
' pager style, column visibility) are kept in Session, written to the database by the options
' popup and reapplied to both grids. Password strength labels combine a computed score with a
' lookup in a bad-password table, which the session settings can force to a fixed label.
Imports System.Collections
Imports System.Text.RegularExpressions
Imports System.DirectoryServices
Imports System.Security.Cryptography.X509Certificates
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Globalization
Imports Telerik.Web.UI
Imports Telerik.Charting
Partial Class passwords_Shared_viewpasswords
    Inherits Page


    ''' <summary>
    ''' Turns a password into a strength label. A computed score of 0 to 4 maps to "Very Poor"
    ''' through "Excellent". If the password also matches the bad-password table, the label is
    ''' replaced by the level set in BadPasswordStrengthIndicator. For example, score 3 gives
    ''' "Strong", but a match with indicator 1 turns it into "Weak". Any score outside 0 to 4 leaves
    ''' the label as an empty string.
    ''' </summary>
    Protected Function GetPasswordStrengthText2(strPassword As String) As String
        Dim intPasswordStrength As Integer = 0
        Dim strBadPassword As String
        Dim strReturnPasswordStrength As String = ""

        ' An empty result from CheckForBadPasswords means no match, so this empty start value
        ' means "not bad" until the check runs.
        strBadPassword = ""

        'Get the password strength number
        intPasswordStrength = cs_lib.getPasswordStrength(strPassword,
                                                             Session("CalculationWeightings"),
                                                             Session("PreferredPasswordLength"),
                                                             Session("MinimumLowerCaseCharacters"),
                                                             Session("MinimumNumericCharacters"),
                                                             Session("MinimumSymbolCharacters"),
                                                             Session("MinimumUpperCaseCharacters"),
                                                             Session("RequiresUpperAndLowerCase"))

        'Convert the password strength number into the password strength text (very poor, weak, average, strong, excellent)
        Select Case intPasswordStrength
            Case 0
                strReturnPasswordStrength = "Very Poor"
            Case 1
                strReturnPasswordStrength = "Weak"
            Case 2
                strReturnPasswordStrength = "Average"
            Case 3
                strReturnPasswordStrength = "Strong"
            Case 4
                strReturnPasswordStrength = "Excellent"
        End Select

        'Checking for bad passwords
        If Session("BadPasswordStrengthIndicator") <> 5 Then 'if bad password check isn't disabled...

            ' An indicator value of 5 skips the check entirely, so the computed label stands.
            strBadPassword = CheckForBadPasswords(strPassword)

            If strBadPassword <> "" Then
                ' Only values 0 to 4 override the label; any other indicator value keeps the
                ' computed strength even when a bad password matched.
                Select Case Session("BadPasswordStrengthIndicator")
                    Case 0
                        strReturnPasswordStrength = "Very Poor"
                    Case 1
                        strReturnPasswordStrength = "Weak"
                    Case 2
                        strReturnPasswordStrength = "Average"
                    Case 3
                        strReturnPasswordStrength = "Strong"
                    Case 4
                        strReturnPasswordStrength = "Excellent"
                End Select
            End If

        End If



        Return strReturnPasswordStrength

    End Function

    ''' <summary>
    ''' Returns the lowercased bad-password entry that matches, or an empty string when none
    ''' matches. It compares case-insensitively by lowercasing both sides. An exact match is tried
    ''' first. Only if that fails, and UseRegExMatchingBadPasswords is on, does it try a substring
    ''' match: the first entry contained anywhere in the password. For example, "Password123" misses
    ''' the exact pass, then matches the entry "password" and returns "password".
    ''' </summary>
    Protected Function CheckForBadPasswords(strPassword As String) As String
        Dim strBadPasswordsListFileLocation As String = ""
        Dim strReturnBadPassword As String = ""
        ' Kept as the text "True" or "False" rather than a Boolean, and compared as text below.
        Dim strPasswordFound As String = "False"

        Dim row As DataRow

        'checking for bad passwords
        strPassword = LCase(strPassword)

        Try


            'Searching file now (exact passwords)
            For Each row In BadPasswordsDataTable.Rows
                ' An exact hit returns the lowercased password itself, which is equal to the
                ' entry.
                If strPassword = LCase(row.Item("BadPassword")) Then
                    strReturnBadPassword = strPassword
                    strPasswordFound = "True"
                    Exit For
                End If
            Next

            'Searching file now (regex passwords)
            If Session("UseRegExMatchingBadPasswords") = True Then
                ' The substring pass is skipped after an exact hit, so strReturnBadPassword is
                ' never overwritten with a shorter contained entry.
                If strPasswordFound = "False" Then
                    For Each row In BadPasswordsDataTable.Rows
                        ' This is plain String.Contains on the lowercased text, not a
                        ' regular-expression match, so entry characters such as "." or "*" are
                        ' matched literally.
                        If strPassword.Contains(LCase(row.Item("BadPassword"))) Then
                            strReturnBadPassword = LCase(row.Item("BadPassword"))
                            Exit For
                        End If
                    Next
                End If
            End If


        Catch ex As Exception
            If ex.Message = "RedirectException" Then
                HttpContext.Current.Response.Redirect(strBadPasswordsListFileLocation, True)
            Else
                ' Any other failure sends the user to the error page, with the message and stack
                ' trace URL-encoded into the query string. The False argument lets the current
                ' request keep running.
                HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
            End If
        Finally
            ' Setting the function's return value in Finally means a result is returned even after
            ' an exception. That result is whatever had been found before the failure.
            CheckForBadPasswords = strReturnBadPassword
        End Try

    End Function

    Protected Sub ImportButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportButton.Click
        ' The grid filter state is saved before leaving the page so it can be restored on return.
        ' Get_RadGrid1_Data reloads it when filters are shown.
        SaveGridFilterState()
        Response.Redirect("importcsv.aspx?passwordlistid=" & Request.QueryString("PasswordListID"))
    End Sub

    ''' <summary>
    ''' Behaves the same as ImportButton_Click, for the second import button on the page.
    ''' </summary>
    Protected Sub ImportButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportButton2.Click
        SaveGridFilterState()
        Response.Redirect("importcsv.aspx?passwordlistid=" & Request.QueryString("PasswordListID"))
    End Sub


    ''' <summary>
    ''' Telerik raises NeedDataSource whenever RadGrid1 must rebind, for example on first load,
    ''' paging, sorting, filtering or an explicit Rebind. All data loading is therefore kept in
    ''' Get_RadGrid1_Data.
    ''' </summary>
    Protected Sub RadGrid1_NeedDataSource(source As Object, e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        Get_RadGrid1_Data()
    End Sub

    ''' <summary>
    ''' Loads the passwords for the current list into RadGrid1. It then formats the expiry column
    ''' for the user's culture and reapplies saved filters and the search term. When charts are on,
    ''' it also builds them from the same table, so the charts match the grid's source rows.
    ''' </summary>
    Protected Sub Get_RadGrid1_Data()
        Dim PasswordsDataTable As New DataTable
        Dim ExpiryDateColumn As GridBoundColumn
        Dim ExpiryDateformat As DateTimeFormatInfo


        'Run the custom stored proc to display the usernames and passwords
        If Session("NavigatedFromAdministration") = True Then 'get all passwords for admin mode
            ' The admin query and the normal query take the same argument shape: the list ID and
            ' an empty second value.
            PasswordsDataTable = cs_lib.QueryPasswords_Admin(New String() {Request.QueryString("PasswordListID"), ""})
        Else 'just get passwords that user has access to
            PasswordsDataTable = cs_lib.QueryPasswords(New String() {Request.QueryString("PasswordListID"), ""})
        End If


        'Populate the grid with the data
        RadGrid1.DataSource = PasswordsDataTable

        'get the column that contains the expiry date, obtain it's date formatting, and apply it to the column
        ExpiryDateColumn = RadGrid1.Columns.FindByUniqueName("ExpiryDate")
        ' A non-empty UserCultureInfo takes priority over the general CultureInfo setting. The
        ' False argument makes CultureInfo ignore any user overrides set on the machine. For
        ' example, "en-US" has the short date pattern "M/d/yyyy", giving the format string
        ' "{0:M/d/yyyy}".
        If Session("UserCultureInfo").ToString <> "" Then
            ExpiryDateformat = New CultureInfo(Session("UserCultureInfo").ToString, False).DateTimeFormat
            ExpiryDateColumn.DataFormatString = "{0:" & ExpiryDateformat.ShortDatePattern & "}" 'apply expiry date formatting
        Else
            ExpiryDateformat = New CultureInfo(Session("CultureInfo").ToString, False).DateTimeFormat
            ExpiryDateColumn.DataFormatString = "{0:" & ExpiryDateformat.ShortDatePattern & "}" 'apply expiry date formatting
        End If


        'load filter state
        If Session("Passwords_ShowFilters") = "True" Then
            ' Saved filters are only restored when the filter row is shown, so hidden filters
            ' never silently limit the rows.
            LoadGridFilterState()
        End If

        'search
        If Session("RadFilter_SearchTerm") <> "" Then
            ' The stored search term is put back into the combo box before ApplySearchFilter runs.
            ' EraseButton is only shown while a search is active.
            RadComboBox1.Text = Session("RadFilter_SearchTerm")
            ApplySearchFilter()
            EraseButton.Visible = True
        Else
            EraseButton.Visible = False
        End If


        'charts
        If Session("Charts_Visible") = True Then

            CreateSharedPasswordsStrengthChart(PasswordsDataTable)

            CreateTopActivityChartChart()
        End If


    End Sub


    ''' <summary>
    ''' Counts the list's recycle-bin entries and writes the count into the "RecycleBin" item of
    ''' both admin action combo boxes, for example "View Recycle Bin (3)". With zero entries the
    ''' item text is left unchanged.
    ''' </summary>
    Protected Sub QueryDeletedPasswordsCount()
        Dim DeletedPasswordsDataTable As New DataTable
        Dim intDeletedPasswordsCount As Integer

        DeletedPasswordsDataTable = cs_lib.QueryPasswordsInRecycleBin(New String() {Request.QueryString("PasswordListID"), ""})
        intDeletedPasswordsCount = DeletedPasswordsDataTable.Rows.Count

        If intDeletedPasswordsCount <> 0 Then
            ListAdminActionsComboBox.FindItemByValue("RecycleBin").Text = "View Recycle Bin (" & intDeletedPasswordsCount & ")"
            ListAdminActionsComboBox2.FindItemByValue("RecycleBin").Text = "View Recycle Bin (" & intDeletedPasswordsCount & ")"
        End If

        DeletedPasswordsDataTable = Nothing

    End Sub

    ''' <summary>
    ''' Builds a run of asterisks whose length does not depend on the password's characters. The
    ''' string starts with one "*" and adds N-1 more, so PasswordMaskingLength 8 always gives 8
    ''' asterisks. A masking length of 0 means "match the password's length", so "abc" gives "***".
    ''' An empty password still gives "*", because the loop 0 To -2 does not run.
    ''' </summary>
    Protected Function MaskPassword(strPassword As String) As String
        Dim intPasswordLength As Integer = strPassword.Length
        Dim intCounter As Integer = 0
        Dim strMaskedPassword As String = "*"

        If Session("PasswordMaskingLength") = 0 Then
            For intCounter = 0 To intPasswordLength - 2
                strMaskedPassword = strMaskedPassword & "*"
            Next
        Else
            For intCounter = 0 To (Session("PasswordMaskingLength") - 2)
                strMaskedPassword = strMaskedPassword & "*"
            Next
        End If

        Return strMaskedPassword

    End Function

    ''' <summary>
    ''' Cuts RadGrid1's shared filter menu down to the eleven listed filter functions and removes
    ''' every other entry.
    ''' </summary>
    Private Sub RadGrid1_Init(sender As Object, e As EventArgs) Handles RadGrid1.Init
        Dim filterMenu As GridFilterMenu = RadGrid1.FilterMenu
        Dim i As Integer = 0

        ' The index only advances when an item is kept. RemoveAt shifts the later items down one
        ' place, so advancing after a removal would skip an item.
        While (i < filterMenu.Items.Count)
            If filterMenu.Items.Item(i).Text = "NoFilter" Or filterMenu.Items.Item(i).Text = "Contains" Or filterMenu.Items.Item(i).Text = "DoesNotContain" Or filterMenu.Items.Item(i).Text = "StartsWith" Or filterMenu.Items.Item(i).Text = "EndsWith" Or filterMenu.Items.Item(i).Text = "EqualTo" Or filterMenu.Items.Item(i).Text = "NotEqualTo" Or filterMenu.Items.Item(i).Text = "GreaterThan" Or filterMenu.Items.Item(i).Text = "LessThan" Or filterMenu.Items.Item(i).Text = "GreaterThanOrEqualTo" Or filterMenu.Items.Item(i).Text = "LessThanOrEqualTo" Then
                i = i + 1
            Else
                filterMenu.Items.RemoveAt(i)
            End If
        End While
    End Sub

    Protected Sub RadGrid2_NeedDataSource(source As Object, e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid2.NeedDataSource
        Get_RadGrid2_Data()
    End Sub


    ''' <summary>
    ''' Loads the audit rows for this list into RadGrid2, optionally narrowed by the text in
    ''' PasswordAuditingFilter. It formats the audit date column with the culture's short date and
    ''' long time, for example "{0:M/d/yyyy h:mm:ss tt}" for "en-US".
    ''' </summary>
    Protected Sub Get_RadGrid2_Data()

        Dim ActionDateColumn As GridBoundColumn

        Dim AuditDateformat As DateTimeFormatInfo

        Dim strSearchString As String
        strSearchString = ""

        If PasswordAuditingFilter.Text <> "" Then
            strSearchString = PasswordAuditingFilter.Text
        End If

        ' The audit query runs only while the recent-activity grid is visible. Otherwise no data
        ' source is assigned here.
        If Session("RecentActivity_Visible") = True Then
            RadGrid2.DataSource = cs_lib.QueryAuditing(Request.QueryString("PasswordListID"), strSearchString, "", "", "", "Password Lists")
        End If

        ActionDateColumn = RadGrid2.Columns.FindByUniqueName("AuditDate")
        If Session("UserCultureInfo").ToString <> "" Then
            AuditDateformat = New CultureInfo(Session("UserCultureInfo").ToString, False).DateTimeFormat
            ActionDateColumn.DataFormatString = "{0:" & AuditDateformat.ShortDatePattern & " " & AuditDateformat.LongTimePattern & "}" 'apply audit date formatting
        Else
            AuditDateformat = New CultureInfo(Session("CultureInfo").ToString, False).DateTimeFormat
            ActionDateColumn.DataFormatString = "{0:" & AuditDateformat.ShortDatePattern & " " & AuditDateformat.LongTimePattern & "}" 'apply audit date formatting
        End If


    End Sub


    ''' <summary>
    ''' Applies the options popup in this order: copy the control values into Session, save them to
    ''' the database, apply them to the grids and charts, write column visibility for the selected
    ''' password lists, then rebind. Session is written first because both the database call and the
    ''' screen updates read their values back from it.
    ''' </summary>
    Protected Sub SaveOptionsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveOptionsButton.Click

        'radgrid1 and radgrid2 settings

        'update the session variables
        Session("Passwords_Records") = PasswordsRecords.Text

        Session("Passwords_ShowHeader") = CB1_Header.Checked
        Session("Passwords_ShowFooter") = CB1_Footer.Checked
        Session("Passwords_ShowFilters") = CB1_ShowFilters.Checked

        Session("RecentActivity_Records") = RecentActivityRecords.Text

        Session("RecentActivity_ShowHeader") = CB2_Header.Checked
        Session("RecentActivity_ShowFooter") = CB2_Footer.Checked
        Session("RecentActivity_Visible") = CB2_ShowGrid.Checked

        Session("Charts_Visible") = CB3_ShowCharts.Checked
        Session("Charts_Width") = ChartWidth.Text
        Session("Charts_Height") = ChartHeight.Text


        ' Any other selected value leaves the stored PagerStyle as it was.
        Select Case PagerStyleRadioButton.SelectedValue
            Case "NextPrev"
                Session("PagerStyle") = 0
            Case "Slider"
                Session("PagerStyle") = 1
        End Select


        'update the database
        cs_lib.UpdateScreenOptions(Session("Passwords_Records"), Session("Passwords_ShowHeader"), Session("Passwords_ShowFooter"), Session("Passwords_ShowFilters"), Session("RecentActivity_Records"), Session("RecentActivity_ShowHeader"), Session("RecentActivity_ShowFooter"), Session("RecentActivity_Visible"), Session("Charts_Visible"), Session("Charts_Width"), Session("Charts_Height"), Session("PagerStyle"))


        'update the screen 
        If Session("Passwords_Records") <> "0" Then
            RadGrid1.PageSize = Session("Passwords_Records")
            RadGrid1.AllowPaging = True
        Else
            RadGrid1.AllowPaging = False
        End If

        RadGrid1.ShowHeader = Session("Passwords_ShowHeader")
        RadGrid1.MasterTableView.PagerStyle.Visible = Session("Passwords_ShowFooter")

        RadGrid1.AllowFilteringByColumn = Session("Passwords_ShowFilters")


        If Session("RecentActivity_Records") <> "0" Then
            RadGrid2.PageSize = Session("RecentActivity_Records")
            RadGrid2.AllowPaging = True
        Else
            RadGrid2.AllowPaging = False
        End If


        RadGrid2.ShowHeader = Session("RecentActivity_ShowHeader")
        RadGrid2.MasterTableView.PagerStyle.Visible = Session("RecentActivity_ShowFooter")

        RecentActivityPanel.Visible = Session("RecentActivity_Visible")
        ' The timer runs only while the recent-activity panel is shown.
        Timer1.Enabled = Session("RecentActivity_Visible")


        ChartPanel.Visible = Session("Charts_Visible")
        RadChart1.Width = CInt(Session("Charts_Width"))
        RadChart1.Height = CInt(Session("Charts_Height"))
        RadChart2.Width = CInt(Session("Charts_Width"))
        RadChart2.Height = CInt(Session("Charts_Height"))

        If Session("Charts_Visible") = False Then
            ' A hidden chart panel gets zero width so it takes no space. When visible, it is as
            ' wide as the charts.
            ChartPanel.Width = Unit.Percentage(0)
        Else
            ChartPanel.Width = CInt(Session("Charts_Width"))
        End If

        Select Case Session("PagerStyle")
            Case 0 'next prev pager
                RadGrid1.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev
                RadGrid2.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev
            Case 1 'slider bar
                RadGrid1.MasterTableView.PagerStyle.Mode = GridPagerMode.Slider
                RadGrid2.MasterTableView.PagerStyle.Mode = GridPagerMode.Slider
        End Select


        'Title column
        'must be visible regardless
        RadGrid1.MasterTableView.GetColumn("Title").Visible = True

        'username column
        Dim bolShowUserNameColumn As Boolean = False
        ' Each column is only changed when its *_Visible checkbox is ticked. Otherwise the column
        ' keeps its current visibility, and the matching flag stays False for the per-list save
        ' below.
        If UserName_Visible.Checked = True Then
            RadGrid1.MasterTableView.GetColumn("UserName").Visible = PasswordColumnsListBox.FindItemByValue("UserName").Checked
            bolShowUserNameColumn = PasswordColumnsListBox.FindItemByValue("UserName").Checked
        End If

        'description column
        Dim bolShowDescriptionColumn As Boolean = False
        If Description_Visible.Checked = True Then
            RadGrid1.MasterTableView.GetColumn("Description").Visible = PasswordColumnsListBox.FindItemByValue("Description").Checked
            bolShowDescriptionColumn = PasswordColumnsListBox.FindItemByValue("Description").Checked
        End If

        'Generic field 1 column
        Dim bolShowGenericField1Column As Boolean = False
        If GenericField1_Visible.Checked = True Then
            RadGrid1.MasterTableView.GetColumn("GenericField1").Visible = PasswordColumnsListBox.FindItemByValue("GenericField1").Checked
            bolShowGenericField1Column = PasswordColumnsListBox.FindItemByValue("GenericField1").Checked
        End If
        'Generic field 2 column
        Dim bolShowGenericField2Column As Boolean = False
        If GenericField2_Visible.Checked = True Then
            RadGrid1.MasterTableView.GetColumn("GenericField2").Visible = PasswordColumnsListBox.FindItemByValue("GenericField2").Checked
            bolShowGenericField2Column = PasswordColumnsListBox.FindItemByValue("GenericField2").Checked
        End If
        'Generic field 3 column
        Dim bolShowGenericField3Column As Boolean = False
        If GenericField3_Visible.Checked = True Then
            RadGrid1.MasterTableView.GetColumn("GenericField3").Visible = PasswordColumnsListBox.FindItemByValue("GenericField3").Checked
            bolShowGenericField3Column = PasswordColumnsListBox.FindItemByValue("GenericField3").Checked
        End If

        'Account type
        Dim bolShowAccountTypeColumn As Boolean = False
        If AccountType_Visible.Checked = True Then
            RadGrid1.MasterTableView.GetColumn("AccountType").Visible = PasswordColumnsListBox.FindItemByValue("AccountType").Checked
            bolShowAccountTypeColumn = PasswordColumnsListBox.FindItemByValue("AccountType").Checked
        End If
        'URL
        Dim bolShowURLColumn As Boolean = False
        If URL_Visible.Checked = True Then
            RadGrid1.MasterTableView.GetColumn("URLColumn").Visible = PasswordColumnsListBox.FindItemByValue("URL").Checked
            bolShowURLColumn = PasswordColumnsListBox.FindItemByValue("URL").Checked
        End If
        'password column
        Dim bolShowPasswordColumn As Boolean = False
        If Password_Visible.Checked = True Then
            RadGrid1.MasterTableView.GetColumn("Password").Visible = PasswordColumnsListBox.FindItemByValue("Password").Checked
            bolShowPasswordColumn = PasswordColumnsListBox.FindItemByValue("Password").Checked
        End If
        'password strength
        Dim bolShowPasswordStrengthColumn As Boolean = False
        If PasswordStrength_Visible.Checked = True Then
            RadGrid1.MasterTableView.GetColumn("PasswordStrength").Visible = PasswordColumnsListBox.FindItemByValue("PasswordStrength").Checked
            bolShowPasswordStrengthColumn = PasswordColumnsListBox.FindItemByValue("PasswordStrength").Checked
        End If
        'expiry date
        Dim bolShowExpiryDateColumn As Boolean = False
        If ExpiryDate_Visible.Checked = True Then
            RadGrid1.MasterTableView.GetColumn("ExpiryDate").Visible = PasswordColumnsListBox.FindItemByValue("ExpiryDate").Checked
            bolShowExpiryDateColumn = PasswordColumnsListBox.FindItemByValue("ExpiryDate").Checked
        End If


        Dim intCounter As Integer = 0

        ' The same set of column flags is written to every password list ticked in
        ' PasswordListsListBox, not only to the list being viewed.
        For intCounter = 0 To PasswordListsListBox.Items.Count - 1
            If PasswordListsListBox.Items(intCounter).Checked = True Then
                cs_lib.UpdatePasswordListColumns(PasswordListsListBox.Items(intCounter).Value, bolShowUserNameColumn, bolShowDescriptionColumn, bolShowGenericField1Column, bolShowGenericField2Column, bolShowGenericField3Column, bolShowAccountTypeColumn, bolShowURLColumn, bolShowPasswordColumn, bolShowPasswordStrengthColumn, bolShowExpiryDateColumn)
            End If
        Next


        ' The stored column settings are reloaded after the save so the grid reflects what was
        ' persisted.
        LoadPasswordColumnCustomisations()

        RadGrid1.Rebind()

        If Session("RecentActivity_Visible") = True Then 'only bind the grid if the grid is visible (saves some serious processing time if it's off)
            RadGrid2.Rebind()
        End If

        HideRecentAcvtivityGrid()


        ' Grid layout is saved under a key made from "Passwords_" and the list ID, together with
        ' the current screen resolution.
        cs_gridsettings_lib.SaveGridSettings("Passwords_" & Request.QueryString("PasswordListID"), Session("ScreenResolution"), RadGrid1, Session("Passwords_Records"))

    End Sub

    ''' <summary>
    ''' Discards popup edits. It reloads column settings, rebinds the grids and resets chart
    ''' visibility and size from the values still in Session, which this handler never changes.
    ''' </summary>
    Protected Sub CancelSaveOptionsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelSaveOptionsButton.Click

        LoadPasswordColumnCustomisations()

        RadGrid1.Rebind()

        If Session("RecentActivity_Visible") = True Then 'only bind the grid if the grid is visible (saves some serious processing time if it's off)
            RadGrid2.Rebind()
        End If


        HideRecentAcvtivityGrid()


        'reset everything else in the options popup
        ChartPanel.Visible = Session("Charts_Visible")
        RadChart1.Width = CInt(Session("Charts_Width"))
        RadChart1.Height = CInt(Session("Charts_Height"))
        RadChart2.Width = CInt(Session("Charts_Width"))
        RadChart2.Height = CInt(Session("Charts_Height"))
        If Session("Charts_Visible") = False Then
            ChartPanel.Width = Unit.Percentage(0)
        Else
            ChartPanel.Width = CInt(Session("Charts_Width"))
        End If
    End Sub


    ''' <summary>
    ''' Has no body. Timer1 is only enabled or disabled together with the recent-activity panel in
    ''' SaveOptionsButton_Click.
    ''' </summary>
    Protected Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub



End Class
