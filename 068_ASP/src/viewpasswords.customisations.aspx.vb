' Configures the passwords page's two Telerik grids, its column chooser list and its options
' controls from stored settings, and builds the grid's quick-search filter.
' ApplyPasswordListCustomisations reads list-level field settings for the PasswordListID in the
' query string. It uses them to show or hide grid columns, set the field checkboxes, rename the
' generic fields and prune the column chooser. LoadPasswordColumnCustomisations then reads column
' settings for the same list and ticks chooser items, guarding each lookup with those checkboxes,
' so it has to run after the first method. ApplyScreenOptions copies paging, header, footer,
' filter and chart values held in Session onto the grids, charts and option controls, and
' ApplySearchFilter turns the combo box text into an OR filter on the passwords grid.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports System.Net.Dns
Imports System.Data.OleDb
Imports System.DirectoryServices
Imports System.Management
Imports Telerik.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web
Imports System.Web.Security.AntiXss
Imports System.Net.Security
Imports System.Net.WebClient
Imports System.Security.Principal
Imports Microsoft.IdentityModel.Claims

Partial Class passwords_Shared_viewpasswords
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Sets up the passwords grid for the list given by the PasswordListID query string value. With
    ''' no customisation row, fixed defaults apply. Otherwise each row's _Visible flags drive the
    ''' grid columns, the field checkboxes and the column chooser, and its _Label values rename the
    ''' generic fields. If several rows come back, each overwrites the previous one, so the final
    ''' row's flags win, but chooser items removed while handling an earlier row stay removed.
    ''' </summary>
    Public Sub ApplyPasswordListCustomisations()
        Dim MyFunction As String = ""

        Dim MyDataTable As New DataTable
        Dim MyDataRow As DataRow

        ' Saved layouts are keyed per list by prefixing the list ID, so each password list
        ' restores its own grid settings, while the recent activity grid uses one shared key. Both
        ' are looked up for the session's screen resolution.
        cs_gridsettings_lib.LoadGridSettings("Passwords_" & Request.QueryString("PasswordListID"), Session("ScreenResolution"), RadGrid1)
        cs_gridsettings_lib.LoadGridSettings("RecentActivity", Session("ScreenResolution"), RadGrid2)

        ' Only the values 0 and 1 are handled here; any other PagerStyle value leaves both pager
        ' modes as the loaded layout set them.
        Select Case Session("PagerStyle")
            Case 0
                RadGrid1.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev
                RadGrid2.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev
            Case 1
                RadGrid1.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrevNumericAndAdvanced
                RadGrid2.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrevNumericAndAdvanced
        End Select

        ' Returns the list-level field settings; an empty table means the list has no saved
        ' customisation and the defaults below are used.
        MyDataTable = cs_lib.QueryPasswordListCustomisations(Request.QueryString("PasswordListID"))

        If MyDataTable.Rows.Count = 0 Then

            ' Default layout: title, user name, description, password, strength and expiry are
            ' shown, while the three generic fields, account type and URL are hidden.
            RadGrid1.MasterTableView.GetColumn("Title").Visible = True
            RadGrid1.MasterTableView.GetColumn("UserName").Visible = True
            RadGrid1.MasterTableView.GetColumn("Description").Visible = True
            RadGrid1.MasterTableView.GetColumn("GenericField1").Visible = False
            RadGrid1.MasterTableView.GetColumn("GenericField2").Visible = False
            RadGrid1.MasterTableView.GetColumn("GenericField3").Visible = False
            RadGrid1.MasterTableView.GetColumn("AccountType").Visible = False
            RadGrid1.MasterTableView.GetColumn("URLColumn").Visible = False
            RadGrid1.MasterTableView.GetColumn("Password").Visible = True
            RadGrid1.MasterTableView.GetColumn("PasswordStrength").Visible = True
            RadGrid1.MasterTableView.GetColumn("ExpiryDate").Visible = True

            ' Notes visibility is recorded in Session rather than set on a RadGrid1 column.
            Session("Notes_Visible") = True

            ' Fields hidden by default are taken out of the column chooser so they are not offered
            ' there; the chooser item value is URL even though the grid column is named URLColumn.
            PasswordColumnsListBox.Items.Remove(PasswordColumnsListBox.FindItemByValue("GenericField1"))
            PasswordColumnsListBox.Items.Remove(PasswordColumnsListBox.FindItemByValue("GenericField2"))
            PasswordColumnsListBox.Items.Remove(PasswordColumnsListBox.FindItemByValue("GenericField3"))
            PasswordColumnsListBox.Items.Remove(PasswordColumnsListBox.FindItemByValue("AccountType"))
            PasswordColumnsListBox.Items.Remove(PasswordColumnsListBox.FindItemByValue("URL"))

            ' The field checkboxes mirror the defaults. LoadPasswordColumnCustomisations and the
            ' sync test at the end read these Checked values, so they must be set even when no row
            ' exists.
            UserName_Visible.Checked = True
            Description_Visible.Checked = True
            GenericField1_Visible.Checked = False
            GenericField2_Visible.Checked = False
            GenericField3_Visible.Checked = False
            AccountType_Visible.Checked = False
            URL_Visible.Checked = False
            Password_Visible.Checked = True
            PasswordStrength_Visible.Checked = True
            ExpiryDate_Visible.Checked = True
            Notes_Visible.Checked = True

        Else

            For Each MyDataRow In MyDataTable.Rows

                ' Each stored flag is assigned straight to Checked and to column Visible, relying
                ' on late-bound conversion of the row values to Boolean.
                UserName_Visible.Checked = MyDataRow("UserName_Visible")
                Description_Visible.Checked = MyDataRow("Description_Visible")
                GenericField1_Visible.Checked = MyDataRow("GenericField1_Visible")
                GenericField2_Visible.Checked = MyDataRow("GenericField2_Visible")
                GenericField3_Visible.Checked = MyDataRow("GenericField3_Visible")
                AccountType_Visible.Checked = MyDataRow("AccountType_Visible")
                URL_Visible.Checked = MyDataRow("URL_Visible")
                Password_Visible.Checked = MyDataRow("Password_Visible")
                PasswordStrength_Visible.Checked = MyDataRow("PasswordStrength_Visible")
                ExpiryDate_Visible.Checked = MyDataRow("ExpiryDate_Visible")
                Notes_Visible.Checked = MyDataRow("Notes_Visible")

                'Adjust for Title
                RadGrid1.MasterTableView.GetColumn("Title").Visible = True

                ' Title is always shown; the other columns follow the list's flags, with the URL
                ' flag driving the grid column named URLColumn.
                RadGrid1.MasterTableView.GetColumn("UserName").Visible = MyDataRow("UserName_Visible")
                RadGrid1.MasterTableView.GetColumn("Description").Visible = MyDataRow("Description_Visible")
                RadGrid1.MasterTableView.GetColumn("GenericField1").Visible = MyDataRow("GenericField1_Visible")
                RadGrid1.MasterTableView.GetColumn("GenericField2").Visible = MyDataRow("GenericField2_Visible")
                RadGrid1.MasterTableView.GetColumn("GenericField3").Visible = MyDataRow("GenericField3_Visible")
                RadGrid1.MasterTableView.GetColumn("AccountType").Visible = MyDataRow("AccountType_Visible")
                RadGrid1.MasterTableView.GetColumn("URLColumn").Visible = MyDataRow("URL_Visible")
                RadGrid1.MasterTableView.GetColumn("Password").Visible = MyDataRow("Password_Visible")
                RadGrid1.MasterTableView.GetColumn("PasswordStrength").Visible = MyDataRow("PasswordStrength_Visible")
                RadGrid1.MasterTableView.GetColumn("ExpiryDate").Visible = MyDataRow("ExpiryDate_Visible")

                Session("Notes_Visible") = (MyDataRow("Notes_Visible"))

                'Now reshape the grid based on the respective _Label values
                If MyDataRow("GenericField1_Label").ToString = "" Then
                    ' An empty label, which also covers DBNull because its ToString is empty,
                    ' keeps the stock header. A non-empty label renames the grid header, the
                    ' chooser item and the label control together.
                    RadGrid1.MasterTableView.GetColumn("GenericField1").HeaderText = "Generic Field 1"
                Else
                    RadGrid1.MasterTableView.GetColumn("GenericField1").HeaderText = MyDataRow("GenericField1_Label")
                    ' The chooser item is cast to ControlItem to set its Text. The label control
                    ' text set next is what the sync test at the end compares against.
                    CType(PasswordColumnsListBox.FindItemByValue("GenericField1"), ControlItem).Text = MyDataRow("GenericField1_Label")
                    GenericField1_Label.Text = MyDataRow("GenericField1_Label")
                End If
                If MyDataRow("GenericField2_Label").ToString = "" Then
                    RadGrid1.MasterTableView.GetColumn("GenericField2").HeaderText = "Generic Field 2"
                Else
                    RadGrid1.MasterTableView.GetColumn("GenericField2").HeaderText = MyDataRow("GenericField2_Label")
                    CType(PasswordColumnsListBox.FindItemByValue("GenericField2"), ControlItem).Text = MyDataRow("GenericField2_Label")
                    GenericField2_Label.Text = MyDataRow("GenericField2_Label")
                End If
                If MyDataRow("GenericField3_Label").ToString = "" Then
                    RadGrid1.MasterTableView.GetColumn("GenericField3").HeaderText = "Generic Field 3"
                Else
                    RadGrid1.MasterTableView.GetColumn("GenericField3").HeaderText = MyDataRow("GenericField3_Label")
                    CType(PasswordColumnsListBox.FindItemByValue("GenericField3"), ControlItem).Text = MyDataRow("GenericField3_Label")
                    GenericField3_Label.Text = MyDataRow("GenericField3_Label")
                End If

                ' Unlike the default branch, any disabled field can be pruned here, including user
                ' name, description, password, strength and expiry. A disabled generic field still
                ' gets its custom label applied above before its chooser item is removed.
                If Not UserName_Visible.Checked Then
                    PasswordColumnsListBox.Items.Remove(PasswordColumnsListBox.FindItemByValue("UserName"))
                End If
                If Not Description_Visible.Checked Then
                    PasswordColumnsListBox.Items.Remove(PasswordColumnsListBox.FindItemByValue("Description"))
                End If
                If Not GenericField1_Visible.Checked Then
                    PasswordColumnsListBox.Items.Remove(PasswordColumnsListBox.FindItemByValue("GenericField1"))
                End If
                If Not GenericField2_Visible.Checked Then
                    PasswordColumnsListBox.Items.Remove(PasswordColumnsListBox.FindItemByValue("GenericField2"))
                End If
                If Not GenericField3_Visible.Checked Then
                    PasswordColumnsListBox.Items.Remove(PasswordColumnsListBox.FindItemByValue("GenericField3"))
                End If
                If Not AccountType_Visible.Checked Then
                    PasswordColumnsListBox.Items.Remove(PasswordColumnsListBox.FindItemByValue("AccountType"))
                End If
                If Not URL_Visible.Checked Then
                    PasswordColumnsListBox.Items.Remove(PasswordColumnsListBox.FindItemByValue("URL"))
                End If
                If Not Password_Visible.Checked Then
                    PasswordColumnsListBox.Items.Remove(PasswordColumnsListBox.FindItemByValue("Password"))
                End If
                If Not PasswordStrength_Visible.Checked Then
                    PasswordColumnsListBox.Items.Remove(PasswordColumnsListBox.FindItemByValue("PasswordStrength"))
                End If
                If Not ExpiryDate_Visible.Checked Then
                    PasswordColumnsListBox.Items.Remove(PasswordColumnsListBox.FindItemByValue("ExpiryDate"))
                End If

            Next

        End If

        ' The sync indicator shows only when user name and account type are both enabled and at
        ' least one enabled generic field is labelled domain or host, compared case-insensitively
        ' through LCase. And binds tighter than Or, so each label test is paired with its own
        ' field's checkbox. Example: UserName and AccountType checked, with GenericField2 labelled
        ' Domain Or Host and checked, gives True even if the other generic fields are unchecked.
        If UserName_Visible.Checked And AccountType_Visible.Checked And (LCase(GenericField1_Label.Text) = "domain or host" And GenericField1_Visible.Checked Or LCase(GenericField2_Label.Text) = "domain or host" And GenericField2_Visible.Checked Or LCase(GenericField3_Label.Text) = "domain or host" And GenericField3_Visible.Checked) Then
            'Show Sync image
            SyncReadyImage.Visible = True
            SyncReadyLabel.Visible = True
        Else
            SyncReadyImage.Visible = False
            SyncReadyLabel.Visible = False
        End If

        ' All values have been copied out of the table by this point, so it is disposed.
        MyDataTable.Dispose()

    End Sub

    ''' <summary>
    ''' Ticks the column chooser items to match which columns are shown. Every item lookup is
    ''' guarded by the matching field checkbox, because ApplyPasswordListCustomisations removes
    ''' chooser items for disabled fields and FindItemByValue then finds nothing to set Checked on.
    ''' For the same reason this method has to run after that one.
    ''' </summary>
    Public Sub LoadPasswordColumnCustomisations()
        Dim MyFunction As String = ""

        Dim MyDataTable As New DataTable
        Dim MyDataRow As DataRow


        ' Column display settings for the same list; an empty table means none are saved.
        MyDataTable = cs_lib.QueryPasswordListColumns(Request.QueryString("PasswordListID"))

        If MyDataTable.Rows.Count = 0 Then

            If UserName_Visible.Checked Then
                ' With no saved column settings, each chooser tick copies the grid column's
                ' current visibility, as left by the list customisation or the loaded grid layout.
                PasswordColumnsListBox.FindItemByValue("UserName").Checked = RadGrid1.MasterTableView.GetColumn("UserName").Visible
            End If
            If Description_Visible.Checked Then
                PasswordColumnsListBox.FindItemByValue("Description").Checked = RadGrid1.MasterTableView.GetColumn("Description").Visible
            End If
            If GenericField1_Visible.Checked Then
                PasswordColumnsListBox.FindItemByValue("GenericField1").Checked = RadGrid1.MasterTableView.GetColumn("GenericField1").Visible
            End If
            If GenericField2_Visible.Checked Then
                PasswordColumnsListBox.FindItemByValue("GenericField2").Checked = RadGrid1.MasterTableView.GetColumn("GenericField2").Visible
            End If
            If GenericField3_Visible.Checked Then
                PasswordColumnsListBox.FindItemByValue("GenericField3").Checked = RadGrid1.MasterTableView.GetColumn("GenericField3").Visible
            End If
            If AccountType_Visible.Checked Then
                PasswordColumnsListBox.FindItemByValue("AccountType").Checked = RadGrid1.MasterTableView.GetColumn("AccountType").Visible
            End If
            If URL_Visible.Checked Then
                PasswordColumnsListBox.FindItemByValue("URL").Checked = RadGrid1.MasterTableView.GetColumn("URLColumn").Visible
            End If
            If Password_Visible.Checked Then
                PasswordColumnsListBox.FindItemByValue("Password").Checked = RadGrid1.MasterTableView.GetColumn("Password").Visible
            End If
            If PasswordStrength_Visible.Checked Then
                PasswordColumnsListBox.FindItemByValue("PasswordStrength").Checked = RadGrid1.MasterTableView.GetColumn("PasswordStrength").Visible
            End If
            If ExpiryDate_Visible.Checked Then
                PasswordColumnsListBox.FindItemByValue("ExpiryDate").Checked = RadGrid1.MasterTableView.GetColumn("ExpiryDate").Visible
            End If

        Else

            ' As in the list customisation, every row is applied in turn, so the last row's values
            ' are the ones left in place.
            For Each MyDataRow In MyDataTable.Rows

                'Adjust for Title
                RadGrid1.MasterTableView.GetColumn("Title").Visible = True

                ' Saved settings set grid visibility for every column whether or not the field is
                ' enabled at list level; only the chooser updates below are limited to enabled
                ' fields.
                RadGrid1.MasterTableView.GetColumn("UserName").Visible = MyDataRow("UserName_Visible")
                RadGrid1.MasterTableView.GetColumn("Description").Visible = MyDataRow("Description_Visible")
                RadGrid1.MasterTableView.GetColumn("GenericField1").Visible = MyDataRow("GenericField1_Visible")
                RadGrid1.MasterTableView.GetColumn("GenericField2").Visible = MyDataRow("GenericField2_Visible")
                RadGrid1.MasterTableView.GetColumn("GenericField3").Visible = MyDataRow("GenericField3_Visible")
                RadGrid1.MasterTableView.GetColumn("AccountType").Visible = MyDataRow("AccountType_Visible")
                RadGrid1.MasterTableView.GetColumn("URLColumn").Visible = MyDataRow("URL_Visible")
                RadGrid1.MasterTableView.GetColumn("Password").Visible = MyDataRow("Password_Visible")
                RadGrid1.MasterTableView.GetColumn("PasswordStrength").Visible = MyDataRow("PasswordStrength_Visible")
                RadGrid1.MasterTableView.GetColumn("ExpiryDate").Visible = MyDataRow("ExpiryDate_Visible")

                ' Chooser items exist only for enabled fields, hence the Checked guard before each
                ' lookup.
                If UserName_Visible.Checked Then
                    PasswordColumnsListBox.FindItemByValue("UserName").Checked = MyDataRow("UserName_Visible")
                End If
                If Description_Visible.Checked Then
                    PasswordColumnsListBox.FindItemByValue("Description").Checked = MyDataRow("Description_Visible")
                End If
                If GenericField1_Visible.Checked Then
                    PasswordColumnsListBox.FindItemByValue("GenericField1").Checked = MyDataRow("GenericField1_Visible")
                End If
                If GenericField2_Visible.Checked Then
                    PasswordColumnsListBox.FindItemByValue("GenericField2").Checked = MyDataRow("GenericField2_Visible")
                End If
                If GenericField3_Visible.Checked Then
                    PasswordColumnsListBox.FindItemByValue("GenericField3").Checked = MyDataRow("GenericField3_Visible")
                End If
                If AccountType_Visible.Checked Then
                    PasswordColumnsListBox.FindItemByValue("AccountType").Checked = MyDataRow("AccountType_Visible")
                End If
                If URL_Visible.Checked Then
                    PasswordColumnsListBox.FindItemByValue("URL").Checked = MyDataRow("URL_Visible")
                End If
                If Password_Visible.Checked Then
                    PasswordColumnsListBox.FindItemByValue("Password").Checked = MyDataRow("Password_Visible")
                End If
                If PasswordStrength_Visible.Checked Then
                    PasswordColumnsListBox.FindItemByValue("PasswordStrength").Checked = MyDataRow("PasswordStrength_Visible")
                End If
                If ExpiryDate_Visible.Checked Then
                    PasswordColumnsListBox.FindItemByValue("ExpiryDate").Checked = MyDataRow("ExpiryDate_Visible")
                End If

            Next

        End If

        MyDataTable.Dispose()

    End Sub

    ''' <summary>
    ''' Pushes the per-session display options onto the grids and charts, and writes the same values
    ''' into the option controls that edit them, so those controls show the settings in force.
    ''' </summary>
    Public Sub ApplyScreenOptions()

        ' PagerStyle 0 or 1 selects the matching radio button; any other value leaves the
        ' selection unchanged.
        Select Case Session("PagerStyle")
            Case 0
                PagerStyleRadioButton.SelectedIndex = 0
            Case 1
                PagerStyleRadioButton.SelectedIndex = 1
        End Select

        ' A record count of "0" turns paging off; any other value becomes the page size, so "25"
        ' gives 25 rows per page. Both the comparison and the assignment rely on late-bound
        ' conversion of the Session value.
        If Session("Passwords_Records") <> "0" Then
            RadGrid1.PageSize = Session("Passwords_Records")
            RadGrid1.AllowPaging = True
        Else
            RadGrid1.AllowPaging = False
        End If
        ' Header, pager footer and filter row visibility come from Session booleans, and the same
        ' values are written back to the option checkboxes.
        RadGrid1.ShowHeader = Session("Passwords_ShowHeader")
        RadGrid1.MasterTableView.PagerStyle.Visible = Session("Passwords_ShowFooter")
        RadGrid1.AllowFilteringByColumn = Session("Passwords_ShowFilters")
        CB1_Header.Checked = Session("Passwords_ShowHeader")
        CB1_Footer.Checked = Session("Passwords_ShowFooter")
        CB1_ShowFilters.Checked = Session("Passwords_ShowFilters")
        PasswordsRecords.Text = Session("Passwords_Records")


        ' When recent activity is shown, its grid layout is reloaded. When it is hidden, Timer1 is
        ' switched off instead, and the grid's other options below are still applied either way.
        If Session("RecentActivity_Visible") = True Then
            cs_gridsettings_lib.LoadGridSettings("RecentActivity", Session("ScreenResolution"), RadGrid2)
        Else
            Timer1.Enabled = False
        End If

        ' Recent activity paging follows the same rule: "0" disables paging, and any other value
        ' is the page size.
        If Session("RecentActivity_Records") <> "0" Then
            RadGrid2.PageSize = Session("RecentActivity_Records")
            RadGrid2.AllowPaging = True
        Else
            RadGrid2.AllowPaging = False
        End If
        RadGrid2.ShowHeader = Session("RecentActivity_ShowHeader")
        RadGrid2.MasterTableView.PagerStyle.Visible = Session("RecentActivity_ShowFooter")
        CB2_Header.Checked = Session("RecentActivity_ShowHeader")
        CB2_Footer.Checked = Session("RecentActivity_ShowFooter")
        CB2_ShowGrid.Checked = Session("RecentActivity_Visible")
        RecentActivityRecords.Text = Session("RecentActivity_Records")

        ' A hidden chart panel is also given zero percent width. A shown panel takes Charts_Width,
        ' converted with CInt so the integer becomes a pixel Unit.
        ChartPanel.Visible = Session("Charts_Visible")
        If Session("Charts_Visible") = False Then
            ChartPanel.Width = Unit.Percentage(0)
        Else
            ChartPanel.Width = CInt(Session("Charts_Width"))
        End If
        ' Both charts get the Session width and height whether or not the panel is visible.
        RadChart1.Width = CInt(Session("Charts_Width"))
        RadChart1.Height = CInt(Session("Charts_Height"))
        RadChart2.Width = CInt(Session("Charts_Width"))
        RadChart2.Height = CInt(Session("Charts_Height"))
        CB3_ShowCharts.Checked = Session("Charts_Visible")
        ChartWidth.Text = Session("Charts_Width")
        ChartHeight.Text = Session("Charts_Height")

    End Sub

    ''' <summary>
    ''' Builds a free-text search over the passwords grid. The combo box text is split on spaces,
    ''' and for each word a contains test is added on each of eight fields. The root group uses Or,
    ''' so a row matches when any field contains any word. Example: "mail admin" gives two words and
    ''' 16 contains expressions, and a row whose Notes contain admin is kept.
    ''' </summary>
    Public Sub ApplySearchFilter()

        Dim MyString As String = RadComboBox1.Text.ToString
        ' Splitting on the single space character only; each piece between spaces becomes its own
        ' search term.
        Dim SearchItems() As String = MyString.Split(New Char() {CChar(" ")})
        Dim DataFilter As New RadFilterSqlQueryProvider         'DIM and SET to use RadFilter
        Dim SearchItemsLoopIndex As Int32                       'DIM the string tokens


        'Set up the RadFilter for the Default search mechanism
        RadFilter1.RootGroup.GroupOperation = RadFilterGroupOperation.Or

        'Search Title Filter
        Dim Multiple_Title_Filter As RadFilterContainsFilterExpression
        ' The loop index runs from 1 to Length, so the array is read at index minus one. Each
        ' expression is added to the root group before its Value is set; since the group holds
        ' that same object, the value set afterwards is what gets processed.
        For SearchItemsLoopIndex = 1 To SearchItems.Length
            Dim Title_Expression_Name As String = "expression" & SearchItemsLoopIndex.ToString
            Multiple_Title_Filter = New RadFilterContainsFilterExpression("Title")
            RadFilter1.RootGroup.AddExpression(Multiple_Title_Filter)
            Multiple_Title_Filter.Value = SearchItems(SearchItemsLoopIndex - 1).ToString
        Next

        'Search Username Filter
        Dim Multiple_UserName_Filter As RadFilterContainsFilterExpression
        For SearchItemsLoopIndex = 1 To SearchItems.Length
            Dim UserName_Expression_Name As String = "expression" & SearchItemsLoopIndex.ToString
            Multiple_UserName_Filter = New RadFilterContainsFilterExpression("UserName")
            RadFilter1.RootGroup.AddExpression(Multiple_UserName_Filter)
            Multiple_UserName_Filter.Value = SearchItems(SearchItemsLoopIndex - 1).ToString
        Next

        'Description Filter
        Dim Multiple_Description_Filter As RadFilterContainsFilterExpression
        For SearchItemsLoopIndex = 1 To SearchItems.Length
            Dim Description_Expression_Name As String = "expression" & SearchItemsLoopIndex.ToString
            Multiple_Description_Filter = New RadFilterContainsFilterExpression("Description")
            RadFilter1.RootGroup.AddExpression(Multiple_Description_Filter)
            Multiple_Description_Filter.Value = SearchItems(SearchItemsLoopIndex - 1).ToString
        Next

        'Generic Field 1 Filter
        Dim Multiple_GenericField1_Filter As RadFilterContainsFilterExpression
        ' Generic fields are searched by their data field names, whatever custom header labels
        ' this list gives them.
        For SearchItemsLoopIndex = 1 To SearchItems.Length
            Dim GenericField1_Expression_Name As String = "expression" & SearchItemsLoopIndex.ToString
            Multiple_GenericField1_Filter = New RadFilterContainsFilterExpression("GenericField1")
            RadFilter1.RootGroup.AddExpression(Multiple_GenericField1_Filter)
            Multiple_GenericField1_Filter.Value = SearchItems(SearchItemsLoopIndex - 1).ToString
        Next

        'Generic Field 2 Filter
        Dim Multiple_GenericField2_Filter As RadFilterContainsFilterExpression
        For SearchItemsLoopIndex = 1 To SearchItems.Length
            Dim GenericField2_Expression_Name As String = "expression" & SearchItemsLoopIndex.ToString
            Multiple_GenericField2_Filter = New RadFilterContainsFilterExpression("GenericField2")
            RadFilter1.RootGroup.AddExpression(Multiple_GenericField2_Filter)
            Multiple_GenericField2_Filter.Value = SearchItems(SearchItemsLoopIndex - 1).ToString
        Next

        'Generic Field 3 Filter
        Dim Multiple_GenericField3_Filter As RadFilterContainsFilterExpression
        For SearchItemsLoopIndex = 1 To SearchItems.Length
            Dim GenericField3_Expression_Name As String = "expression" & SearchItemsLoopIndex.ToString
            Multiple_GenericField3_Filter = New RadFilterContainsFilterExpression("GenericField3")
            RadFilter1.RootGroup.AddExpression(Multiple_GenericField3_Filter)
            Multiple_GenericField3_Filter.Value = SearchItems(SearchItemsLoopIndex - 1).ToString
        Next

        'Notes Filter
        Dim Multiple_Notes_Filter As RadFilterContainsFilterExpression
        For SearchItemsLoopIndex = 1 To SearchItems.Length
            Dim Notes_Expression_Name As String = "expression" & SearchItemsLoopIndex.ToString
            Multiple_Notes_Filter = New RadFilterContainsFilterExpression("Notes")
            RadFilter1.RootGroup.AddExpression(Multiple_Notes_Filter)
            Multiple_Notes_Filter.Value = SearchItems(SearchItemsLoopIndex - 1).ToString
        Next

        'URL Filter
        Dim Multiple_URL_Filter As RadFilterContainsFilterExpression
        For SearchItemsLoopIndex = 1 To SearchItems.Length
            Dim URL_Expression_Name As String = "expression" & SearchItemsLoopIndex.ToString
            ' The URL search names the data field URL, whereas the grid column toggled elsewhere
            ' on this page is named URLColumn.
            Multiple_URL_Filter = New RadFilterContainsFilterExpression("URL")
            RadFilter1.RootGroup.AddExpression(Multiple_URL_Filter)
            Multiple_URL_Filter.Value = SearchItems(SearchItemsLoopIndex - 1).ToString
        Next

        'Now process the filters - the logic refers to what has been entered on the screen with nested per search item
        DataFilter.ProcessGroup(RadFilter1.RootGroup)
        ' ProcessGroup turns the OR group into a SQL-style condition string, which becomes the
        ' master table's filter expression. Clearing the group afterwards matters because
        ' AddExpression appends, so without it a later search would also OR in the previous words.
        RadGrid1.MasterTableView.FilterExpression = DataFilter.Result

        'Remove all expression so the next time all node may be filtered if necessary
        RadFilter1.RootGroup.Expressions.Clear()

    End Sub

End Class
