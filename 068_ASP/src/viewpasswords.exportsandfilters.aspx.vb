Imports System.Data
Imports System.Data.SqlClient
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.IO
Imports cs_lib
Imports Telerik.Web.UI
Imports Telerik.Charting.Styles
Imports Telerik.Charting
Imports System.Text.RegularExpressions

Partial Class passwords_Shared_viewpasswords
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Maps the chosen admin action to a page. Each navigating action first calls
    ''' SaveGridFilterState so the grid filter and search text sit in session for later restoring.
    ''' Response.Redirect with one argument ends the current response, so nothing after it runs. The
    ''' list ID from the query string is appended to the target URL unchanged.
    ''' </summary>
    Protected Sub ListAdminActionsComboBox_SelectedIndexChanged(ByVal o As Object, ByVal e As RadComboBoxSelectedIndexChangedEventArgs) Handles ListAdminActionsComboBox.SelectedIndexChanged
        Dim selectedAction As String = ListAdminActionsComboBox.SelectedItem.Value

        Select Case selectedAction
            Case "Edit"
                SaveGridFilterState()
                Response.Redirect("editpasswordlist.aspx?passwordlistid=" & Request.QueryString("PasswordListID"))
            Case "RecycleBin"
                SaveGridFilterState()
                Response.Redirect("recyclebin.aspx?passwordlistid=" & Request.QueryString("PasswordListID"))
            Case "Permissions"
                SaveGridFilterState()
                Response.Redirect("viewpasswordlistpermissions.aspx?passwordlistid=" & Request.QueryString("PasswordListID"))
            ' Visual Basic Case clauses never fall through, so these five export values do nothing
            ' in this handler; they neither redirect nor reach the BulkUpdate branch below.
            Case "ExportPermissions"
            Case "EnumeratedPermissions"
            Case "ExportPasswordStrength"
            Case "Export"
            Case "ExportHistory"
            Case "BulkUpdate"
                SaveGridFilterState()
                Response.Redirect("bulkupdate.aspx?passwordlistid=" & Request.QueryString("PasswordListID"))
            ' Delete is the only action that saves no filter state and does no redirect. It passes
            ' the query-string ID and the list name held in session to the library, and this
            ' handler then simply returns.
            Case "Delete"
                cs_lib.DeletePasswordList(Request.QueryString("PasswordListID"), Session("PasswordList"))

        End Select
    End Sub




    ''' <summary>
    ''' Carries the same value-to-page mapping as the handler above, line for line, so an action
    ''' added to one combo box also needs adding here to behave the same from both.
    ''' </summary>
    Protected Sub ListAdminActionsComboBox2_SelectedIndexChanged(ByVal o As Object, ByVal e As RadComboBoxSelectedIndexChangedEventArgs) Handles ListAdminActionsComboBox2.SelectedIndexChanged
        Dim selectedAction As String = ListAdminActionsComboBox2.SelectedItem.Value

        Select Case selectedAction
            Case "Edit"
                SaveGridFilterState()
                Response.Redirect("editpasswordlist.aspx?passwordlistid=" & Request.QueryString("PasswordListID"))
            Case "RecycleBin"
                SaveGridFilterState()
                Response.Redirect("recyclebin.aspx?passwordlistid=" & Request.QueryString("PasswordListID"))
            Case "Permissions"
                SaveGridFilterState()
                Response.Redirect("viewpasswordlistpermissions.aspx?passwordlistid=" & Request.QueryString("PasswordListID"))
            ' These export values fall into empty Case clauses and do nothing here, as in the
            ' first handler.
            Case "ExportPermissions"
            Case "EnumeratedPermissions"
            Case "ExportPasswordStrength"
            Case "Export"
            Case "ExportHistory"
            Case "BulkUpdate"
                SaveGridFilterState()
                Response.Redirect("bulkupdate.aspx?passwordlistid=" & Request.QueryString("PasswordListID"))
            Case "Delete"
                cs_lib.DeletePasswordList(Request.QueryString("PasswordListID"), Session("PasswordList"))

        End Select
    End Sub

    ''' <summary>
    ''' Builds the list of column names to drop from the password CSV, records an audit entry,
    ''' optionally sends an alert, then writes the CSV straight into Response.Output, so the file
    ''' becomes the body of this postback's reply.
    ''' </summary>
    Protected Sub ExportButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportButton.Click
        Session("ReportRunning") = True
        Dim i As Integer = 0
        ' The array starts with one empty slot. Each unchecked box fills slot i and then grows the
        ' array by one, so after these lines there is always one trailing empty entry. For
        ' example, with only UserName and Password unchecked it holds {"UserName","Password",""}.
        Dim fieldstoignore(0) As String
        If UserName_Visible.Checked = False Then fieldstoignore(i) = "UserName" : i += 1 : ReDim Preserve fieldstoignore(i)
        If Description_Visible.Checked = False Then fieldstoignore(i) = "Description" : i += 1 : ReDim Preserve fieldstoignore(i)
        If GenericField1_Visible.Checked = False Then fieldstoignore(i) = "GenericField1" : i += 1 : ReDim Preserve fieldstoignore(i)
        If GenericField2_Visible.Checked = False Then fieldstoignore(i) = "GenericField2" : i += 1 : ReDim Preserve fieldstoignore(i)
        If GenericField3_Visible.Checked = False Then fieldstoignore(i) = "GenericField3" : i += 1 : ReDim Preserve fieldstoignore(i)
        If AccountType_Visible.Checked = False Then fieldstoignore(i) = "AccountType" : i += 1 : ReDim Preserve fieldstoignore(i)
        ' Notes visibility comes from session rather than a checkbox. The session value's text is
        ' compared with False, so a stored "False" adds Notes to the ignored columns. A missing
        ' session value makes ToString throw.
        If Session("Notes_Visible").ToString() = False Then fieldstoignore(i) = "Notes" : i += 1 : ReDim Preserve fieldstoignore(i)
        If URL_Visible.Checked = False Then fieldstoignore(i) = "URL" : i += 1 : ReDim Preserve fieldstoignore(i)
        If Password_Visible.Checked = False Then fieldstoignore(i) = "Password" : i += 1 : ReDim Preserve fieldstoignore(i)
        If ExpiryDate_Visible.Checked = False Then fieldstoignore(i) = "ExpiryDate" : i += 1 : ReDim Preserve fieldstoignore(i)
        ' These columns are dropped whatever the checkboxes say. Each line grows the array past
        ' its current upper bound, so the first fixed name lands after the trailing empty slot. In
        ' the example above, PasswordID goes in at index 3 and the array ends with
        ' PrivatePasswordList at index 14.
        ReDim Preserve fieldstoignore(UBound(fieldstoignore) + 1) : fieldstoignore(UBound(fieldstoignore)) = "PasswordID"
        ReDim Preserve fieldstoignore(UBound(fieldstoignore) + 1) : fieldstoignore(UBound(fieldstoignore)) = "ImageFileName"
        ReDim Preserve fieldstoignore(UBound(fieldstoignore) + 1) : fieldstoignore(UBound(fieldstoignore)) = "PasswordListID"
        ReDim Preserve fieldstoignore(UBound(fieldstoignore) + 1) : fieldstoignore(UBound(fieldstoignore)) = "UserID"
        ReDim Preserve fieldstoignore(UBound(fieldstoignore) + 1) : fieldstoignore(UBound(fieldstoignore)) = "Permissions"
        ReDim Preserve fieldstoignore(UBound(fieldstoignore) + 1) : fieldstoignore(UBound(fieldstoignore)) = "FavoritePassword"
        ReDim Preserve fieldstoignore(UBound(fieldstoignore) + 1) : fieldstoignore(UBound(fieldstoignore)) = "History"
        ReDim Preserve fieldstoignore(UBound(fieldstoignore) + 1) : fieldstoignore(UBound(fieldstoignore)) = "IndividualPermissions"
        ReDim Preserve fieldstoignore(UBound(fieldstoignore) + 1) : fieldstoignore(UBound(fieldstoignore)) = "DocumentCount"
        ReDim Preserve fieldstoignore(UBound(fieldstoignore) + 1) : fieldstoignore(UBound(fieldstoignore)) = "AllowExport"
        ReDim Preserve fieldstoignore(UBound(fieldstoignore) + 1) : fieldstoignore(UBound(fieldstoignore)) = "LinkID"
        ReDim Preserve fieldstoignore(UBound(fieldstoignore) + 1) : fieldstoignore(UBound(fieldstoignore)) = "PrivatePasswordList"

        ' The audit entry is written before the data is queried, so it is recorded even if the
        ' query or CSV output later fails. It carries the list ID from the query string, whereas
        ' the two permission reports below pass 0.
        AddAuditing("Passwords Exported", System.Web.HttpContext.Current.Session("FirstName") & " " & System.Web.HttpContext.Current.Session("Surname") & " (" & System.Web.HttpContext.Current.Session("UserID") & ") exported all the Passwords for Password List '" & Session("PasswordList") & "' to a csv file.", Request.QueryString("PasswordListID"), 0)
        ' The alert is sent only when the session setting is neither empty nor "0". Visual Basic
        ' And does not short-circuit, so both comparisons always run.
        If (Session("AlertExportedPasswords").ToString() <> "" And Session("AlertExportedPasswords").ToString() <> "0") Then AlertPasswordsExported(Session("PasswordList"), Request.QueryString("PasswordListID"))

        ' The query gets a two-element array: the list ID first, then an empty second term.
        Dim searchTerms(1) As String
        searchTerms(0) = Request.QueryString("PasswordListID")
        searchTerms(1) = ""

        Dim dt As DataTable

        dt = cs_lib.QueryPasswords(searchTerms)

        CreateCSVfileForPasswordExport(dt, GenericField1_Label.Text, GenericField2_Label.Text, GenericField3_Label.Text, Response.Output, True, fieldstoignore)

    End Sub

    ''' <summary>
    ''' Same visibility logic as the password export, but the data comes from the password history
    ''' query. There are no fixed hidden columns here, so the array is only the unchecked names plus
    ''' the trailing empty slot.
    ''' </summary>
    Protected Sub ExportHistoryButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportHistoryButton.Click

        Session("ReportRunning") = True
        Dim i As Integer = 0
        Dim fieldstoignore(0) As String
        If UserName_Visible.Checked = False Then fieldstoignore(i) = "UserName" : i += 1 : ReDim Preserve fieldstoignore(i)
        If Description_Visible.Checked = False Then fieldstoignore(i) = "Description" : i += 1 : ReDim Preserve fieldstoignore(i)
        If GenericField1_Visible.Checked = False Then fieldstoignore(i) = "GenericField1" : i += 1 : ReDim Preserve fieldstoignore(i)
        If GenericField2_Visible.Checked = False Then fieldstoignore(i) = "GenericField2" : i += 1 : ReDim Preserve fieldstoignore(i)
        If GenericField3_Visible.Checked = False Then fieldstoignore(i) = "GenericField3" : i += 1 : ReDim Preserve fieldstoignore(i)
        ' Account Type and Expiry Date are spelled with spaces here, unlike the plain export, so
        ' these names must match the columns of the history result for the filter to apply.
        If AccountType_Visible.Checked = False Then fieldstoignore(i) = "Account Type" : i += 1 : ReDim Preserve fieldstoignore(i)
        If Session("Notes_Visible").ToString() = False Then fieldstoignore(i) = "Notes" : i += 1 : ReDim Preserve fieldstoignore(i)
        If URL_Visible.Checked = False Then fieldstoignore(i) = "URL" : i += 1 : ReDim Preserve fieldstoignore(i)
        If Password_Visible.Checked = False Then fieldstoignore(i) = "Password" : i += 1 : ReDim Preserve fieldstoignore(i)
        If ExpiryDate_Visible.Checked = False Then fieldstoignore(i) = "Expiry Date" : i += 1 : ReDim Preserve fieldstoignore(i)

        AddAuditing("Password History Exported", System.Web.HttpContext.Current.Session("FirstName") & " " & System.Web.HttpContext.Current.Session("Surname") & " (" & System.Web.HttpContext.Current.Session("UserID") & ") exported the Password History for Password List '" & Session("PasswordList") & "' to a csv file.", Request.QueryString("PasswordListID"), 0)
        CreateCSVfile(True, QueryPasswordHistoryForExport(Request.QueryString("PasswordListID")), "G", GenericField1_Label.Text, GenericField2_Label.Text, GenericField3_Label.Text, Response.Output, True, fieldstoignore)

    End Sub

    ''' <summary>
    ''' The permissions report drops no columns. The ignore list is a single empty string, and the
    ''' audit call passes 0 for both IDs instead of the list ID.
    ''' </summary>
    Protected Sub ExportPermissionsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportPermissionsButton.Click

        Session("ReportRunning") = True
        AddAuditing("Reporting", System.Web.HttpContext.Current.Session("FirstName") & " " & System.Web.HttpContext.Current.Session("Surname") & " (" & System.Web.HttpContext.Current.Session("UserID") & ") exported Password List Permissions Report for Password List '" & Session("PasswordList") & "' to a csv file.", 0, 0)

        CreateCSVfile(True, ExportPermissionsReport(Request.QueryString("PasswordListID"), True), "g", "", "", "", Response.Output, True, New String() {""})


    End Sub

    Protected Sub EnumeratedPermissionsButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EnumeratedPermissionsButton.Click
        Session("ReportRunning") = True
        AddAuditing("Reporting", System.Web.HttpContext.Current.Session("FirstName") & " " & System.Web.HttpContext.Current.Session("Surname") & " (" & System.Web.HttpContext.Current.Session("UserID") & ") exported Enumerated Password Permissions Report for Password List '" & Session("PasswordList") & "' to a csv file.", 0, 0)

        ' Split on a string with no comma gives a one-element array, so only PasswordID is left
        ' out of the enumerated report. The first argument is False here, where the other CSV
        ' calls pass True.
        CreateCSVfile(False, ExportEnumeratedPasswordsPermissionsReport(Request.QueryString("PasswordListID")), "g", "", "", "", Response.Output, True, Split("PasswordID", ","))
    End Sub


    ''' <summary>
    ''' The filter boxes are refilled only when a saved filter exists and filters are shown.
    ''' PopulateFilterBoxes then clears the saved expression, so later DataBound events on the same
    ''' session skip this step.
    ''' </summary>
    Protected Sub RadGrid1_DataBound(ByVal sender As Object, ByVal e As EventArgs) Handles RadGrid1.DataBound
        If Session("GridFilter_Passwords") <> "" And Session("Passwords_ShowFilters") = "True" Then
            PopulateFilterBoxes()
        End If
    End Sub

    ''' <summary>
    ''' Called before every redirect in the action handlers, so the filter expression and free-text
    ''' search survive leaving the page through session.
    ''' </summary>
    Private Sub SaveGridFilterState()
        Session("GridFilter_Passwords") = RadGrid1.MasterTableView.FilterExpression
        Session("RadFilter_SearchTerm") = RadComboBox1.Text
    End Sub

    ''' <summary>
    ''' Uses the same condition as RadGrid1_DataBound. It puts back both the grid's filter
    ''' expression and the search box text, but not the text in the filter boxes, which
    ''' PopulateFilterBoxes fills in.
    ''' </summary>
    Private Sub LoadGridFilterState()
        If Session("GridFilter_Passwords") <> "" And Session("Passwords_ShowFilters") = "True" Then
            RadGrid1.MasterTableView.FilterExpression = Session("GridFilter_Passwords")
            RadComboBox1.Text = Session("RadFilter_SearchTerm")
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the text in the grid's filter row from the saved expression. Only the first
    ''' filtering item is used.
    ''' </summary>
    Private Sub PopulateFilterBoxes()
        Dim masterTable As GridTableView = RadGrid1.MasterTableView
        Dim item As Telerik.Web.UI.GridFilteringItem = TryCast(masterTable.GetItems(GridItemType.FilteringItem)(0), Telerik.Web.UI.GridFilteringItem)

        Dim expression As String = Session("GridFilter_Passwords")
        ' Splits on " AND ". For example, "[UserName] LIKE '%bob%' AND [URL] LIKE '%site%'"
        ' becomes two terms.
        Dim terms As String() = expression.Split(New String() {" AND "}, System.StringSplitOptions.RemoveEmptyEntries)

        For Each term As String In terms
            ' Group 1 takes the bracketed column name and group 2 the text between the percent
            ' signs. "[UserName] LIKE '%bob%'" gives field UserName and value bob. A term that
            ' does not fit this pattern gives empty groups.
            Dim m As Match = Regex.Match(term, "\[(.+)\] .* \'\%(.+)\%'")

            Dim field As String = m.Groups(1).Value
            Dim filterValue As String = m.Groups(2).Value

            Dim column As GridTemplateColumn = Nothing
            ' Only template columns are searched, matched by exact, case-sensitive DataField. A
            ' field with no matching column leaves column as Nothing and the term is skipped.
            For Each gridColumn As GridColumn In RadGrid1.Columns
                If Not TypeOf (gridColumn) Is GridTemplateColumn Then
                    Continue For
                End If
                Dim templateColumn As GridTemplateColumn = DirectCast(gridColumn, GridTemplateColumn)

                If field.Equals(templateColumn.DataField) Then
                    column = templateColumn
                    Exit For
                End If
            Next

            If column Is Nothing Then
                Continue For
            End If

            ' The cell is found by the column's UniqueName, not its DataField. Its first control
            ' must be a TextBox, or CType throws InvalidCastException.
            Dim tc As TableCell = item(column.UniqueName)

            Dim textBox As TextBox = CType(tc.Controls(0), TextBox)
            textBox.Text = filterValue
        Next

        ' Clearing the saved expression makes this a one-time restore, because RadGrid1_DataBound
        ' checks for a non-empty value before calling again.
        Session("GridFilter_Passwords") = ""

    End Sub


    ''' <summary>
    ''' The search text is stored right after ApplySearchFilter runs, and Rebind comes last, so the
    ''' grid reloads only once the search is in place. The erase button is shown after any text
    ''' change.
    ''' </summary>
    Protected Sub RadComboBox1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadComboBox1.TextChanged
        ApplySearchFilter()
        Session("RadFilter_SearchTerm") = RadComboBox1.Text

        EraseButton.Visible = True

        RadGrid1.Rebind()
    End Sub

    ''' <summary>
    ''' Scores each row's password with the settings held in session, counts the rows per strength
    ''' level 0 to 4, and plots each level's share of the total as a pie slice.
    ''' </summary>
    Protected Sub CreateSharedPasswordsStrengthChart(ByVal dataTable As DataTable)
        Dim veryPoorPercentage As Double = 0
        Dim averagePercentage As Double = 0
        Dim excellentPercentage As Double = 0
        Dim poorPercentage As Double = 0
        Dim strongPercentage As Double = 0
        Dim veryPoorCount As Integer = 0
        Dim averageCount As Integer = 0
        Dim excellentCount As Integer = 0
        Dim poorCount As Integer = 0
        Dim strongCount As Integer = 0
        Dim totalCount As Integer = 0
        Dim passwordStrength As Integer = 0


        If dataTable.Rows.Count > 0 Then
            For Each row As DataRow In dataTable.Rows
                passwordStrength = cs_lib.getPasswordStrength(row("Password").ToString(), Session("CalculationWeightings"), Session("PreferredPasswordLength"), Session("MinimumLowerCaseCharacters"), Session("MinimumNumericCharacters"), Session("MinimumSymbolCharacters"), Session("MinimumUpperCaseCharacters"), Session("RequiresUpperAndLowerCase"))
                ' A score outside 0 to 4 matches no Case, so it adds to no count and is left out
                ' of totalCount and every percentage.
                Select Case passwordStrength
                    Case 0
                        veryPoorCount = veryPoorCount + 1
                    Case 1
                        poorCount = poorCount + 1
                    Case 2
                        averageCount = averageCount + 1
                    Case 3
                        strongCount = strongCount + 1
                    Case 4
                        excellentCount = excellentCount + 1
                End Select
                ' The total and all five percentages are recalculated on every row, and only the
                ' values after the last row are used. For scores 0, 2, 2 and 4, the total is 4,
                ' giving Very Poor 25, Average 50 and Excellent 25, with Weak and Strong at 0.
                totalCount = veryPoorCount + poorCount + averageCount + strongCount + excellentCount

                veryPoorPercentage = (veryPoorCount / totalCount * 100)
                poorPercentage = (poorCount / totalCount * 100)
                averagePercentage = (averageCount / totalCount * 100)
                strongPercentage = (strongCount / totalCount * 100)
                excellentPercentage = (excellentCount / totalCount * 100)

            Next
        End If

        ' Bind the data to the pie chart
        RadChart1.Series.ClearItems()
        Dim series1 As New ChartSeries()
        series1.Name = "Shared Passwords Strength"
        series1.Appearance.LegendDisplayMode = ChartSeriesLegendDisplayMode.ItemLabels
        series1.Type = ChartSeriesType.Pie
        series1.DefaultLabelValue = "#%"


        ' Levels with a zero share get no slice, so the legend lists only the levels present. In
        ' the example above, Weak and Strong are left out.
        If veryPoorPercentage <> 0 Then
            Dim chartItemVeryPoor As New Telerik.Charting.ChartSeriesItem()
            chartItemVeryPoor.Name = "Very Poor"
            chartItemVeryPoor.ActiveRegion.Tooltip = "Very Poor"
            chartItemVeryPoor.YValue = veryPoorPercentage
            series1.AddItem(chartItemVeryPoor)
        End If

        If poorPercentage <> 0 Then
            Dim chartItemPoor As New Telerik.Charting.ChartSeriesItem()
            ' Score 1 is labelled Weak, not Poor, on both the slice and its tooltip.
            chartItemPoor.Name = "Weak"
            chartItemPoor.ActiveRegion.Tooltip = "Weak"
            chartItemPoor.YValue = poorPercentage
            series1.AddItem(chartItemPoor)
        End If

        If averagePercentage <> 0 Then
            Dim chartItemAverage As New Telerik.Charting.ChartSeriesItem()
            chartItemAverage.Name = "Average"
            chartItemAverage.ActiveRegion.Tooltip = "Average"
            chartItemAverage.YValue = averagePercentage
            series1.AddItem(chartItemAverage)
        End If

        If strongPercentage <> 0 Then
            Dim chartItemStrong As New Telerik.Charting.ChartSeriesItem()
            chartItemStrong.Name = "Strong"
            chartItemStrong.ActiveRegion.Tooltip = "Strong"
            chartItemStrong.YValue = strongPercentage
            series1.AddItem(chartItemStrong)
        End If

        If excellentPercentage <> 0 Then
            Dim chartItemExcellent As New Telerik.Charting.ChartSeriesItem()
            chartItemExcellent.Name = "Excellent"
            chartItemExcellent.ActiveRegion.Tooltip = "Excellent"
            chartItemExcellent.YValue = excellentPercentage
            series1.AddItem(chartItemExcellent)
        End If

        RadChart1.Series.Add(series1)
        RadChart1.AutoLayout = True

        ' With an empty table every percentage stays 0 and no slice is added, so the chart shows
        ' this message instead of a pie.
        CType(RadChart1.PlotArea.EmptySeriesMessage, Telerik.Charting.ChartBaseLabel).TextBlock.Text = "No data to display"
        RadChart1.DataBind()

    End Sub

End Class
