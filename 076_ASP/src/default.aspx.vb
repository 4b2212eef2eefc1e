' Runs the administrator audit screen: it filters audit records into a Telerik grid, exports them
' as CSV and can purge old records. Page_Load runs once per visit to fill the password list
' picker, set date culture and apply session flags. After that, QueryType switches which activity
' types are offered, and SearchButton, GridActionsComboBox and the purge picker all end in
' QueryAuditRecords. The grid itself asks for rows through RadGrid1_NeedDataSource. Filter text
' survives across rebinds in one session key, which LoadGridFilterState and PopulateFilterBoxes
' read and PopulateFilterBoxes clears.
Imports System.Web
Imports System.Web.Security
Imports System.Web.HttpRequest
Imports System.Data.SqlClient
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.IO
Imports System.Web.UI.WebControls
Imports System.Net.Mail
Imports System.Data
Imports System.Security.Cryptography
Imports System.Text
Imports System.DirectoryServices
Imports System.DirectoryServices.Protocols
Imports System.Web.Configuration
Imports System.Convert
Imports System.Globalization
Imports Telerik.Web.UI
Imports Telerik.Web.UI.Data

Partial Class admin_auditing_default
    Inherits System.Web.UI.Page


    ''' <summary>
    ''' Builds the screen on the first request only; on postbacks the combos and pickers keep their
    ''' state, so none of this reruns.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Page.IsPostBack = False Then

            Call QuerySessionStatus(Page.Request.Url.AbsolutePath) ' This is need to display the correct session status popups
            ' Saved layout is keyed by the screen name and the session's screen resolution, the
            ' same pair SaveGridSettings writes with.
            Call LoadGridSettings("AdminAuditing", Session("ScreenResolution"), RadGrid1) ' Load the users saved grid settings

            Session("NavigatedFromAdministration") = True

            ' Populate the Password Lists dropdown, skipping folders
            Dim listFilter As String() = {""}
            ' An array holding one empty string is passed as the filter; rows come back as a
            ' DataTable and are copied into combo items by hand below.
            Dim dt As DataTable = QueryPasswordLists_Admin(listFilter)
            ' Insertion starts at position 1, so PasswordListComboBox must already hold an item at
            ' position 0 when this runs; with an empty list the first Insert would be out of
            ' range.
            Dim itemIndex As Integer = 1

            For Each dr As DataRow In dt.Rows
                ' The Folder column is compared as text, so only rows whose value renders exactly
                ' as "False" become items and folder rows are skipped.
                If dr("Folder").ToString = "False" Then
                    Dim newItem As RadComboBoxItem = New RadComboBoxItem
                    newItem.Text = dr("PasswordList")
                    newItem.Value = dr("PasswordListID")
                    ' The tooltip carries an HTML line break, so the tree path shows on its own
                    ' line under the description.
                    newItem.ToolTip = dr("Description") & "<br>(Tree Path = " & dr("TreePath") & ")"
                    ' An empty image name falls back to the default key bullet; otherwise the file
                    ' is looked up in the lookup images folder.
                    If dr("ImageFileName").ToString = "" Then
                        newItem.ImageUrl = "/images/bullet_key.png"
                    Else
                        newItem.ImageUrl = "/images/LookupImages/" & dr("ImageFileName").ToString
                    End If
                    PasswordListComboBox.Items.Insert(itemIndex, newItem)
                    itemIndex = itemIndex + 1
                End If
            Next

            PasswordListComboBox.DataBind()
            ' Items are sorted after all inserts, so the insert order above does not decide what
            ' the user finally sees.
            PasswordListComboBox.SortItems()

            ' Only the end date gets a default; the begin picker starts empty and so adds no lower
            ' bound to the first search.
            EndDatePicker.SelectedDate = Now

            ' Set the date pickers culture
            If Session("UserCultureInfo").ToString <> "" Then
                ' A non-empty user culture wins; otherwise the session's default culture sets how
                ' both pickers show and parse dates.
                Dim userCulture As CultureInfo = New CultureInfo(Session("UserCultureInfo").ToString)
                BeginDatePicker.Culture = userCulture
                EndDatePicker.Culture = userCulture
            Else
                Dim defaultCulture As CultureInfo = New CultureInfo(Session("CultureInfo").ToString)
                BeginDatePicker.Culture = defaultCulture
                EndDatePicker.Culture = defaultCulture
            End If

            ' Only show the purge option if auditing purging is allowed
            If Session("AllowAuditPurging") = True Then
                ' Purge controls appear only when the session flag is True; any other value hides
                ' them.
                PurgeAuditingDiv.Visible = True
            Else
                PurgeAuditingDiv.Visible = False
            End If

            ' The array holds one path, which is handed to ValidateReferringPage.
            Dim pp As String() = {"/defaultshell.aspx"}
            Call ValidateReferringPage(pp)

            ' Control buttons is PasswordList is marked passive
            If Session("PassiveNode") = True Then
                ' For a passive node both changing grid actions: layout and purging are turned
                ' off, while searching and exporting stay available.
                GridActionsComboBox.Enabled = False
                PurgeAuditing.Enabled = False
            End If

        End If

    End Sub


    ''' <summary>
    ''' The chosen value is either "0" (show all rows), "Save" (keep the current page size) or a
    ''' page size as text; whichever it is gets passed to SaveGridSettings.
    ''' </summary>
    Protected Sub GridActionsComboBox_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox.SelectedIndexChanged

        Dim gridActionArg As String = GridActionsComboBox.SelectedValue

        ' "0" turns paging off and is saved as "0", so the saved setting stands for show all rows.
        If gridActionArg = "0" Then
            RadGrid1.AllowPaging = False
        ElseIf gridActionArg = "Save" Then
            ' "Save" leaves paging alone and stores the current PageSize instead, e.g. a page size
            ' of 20 is saved as "20".
            gridActionArg = RadGrid1.PageSize
        Else
            RadGrid1.AllowPaging = True
            ' Any other value is converted to an integer page size, e.g. "50" turns paging on with
            ' 50 rows per page.
            RadGrid1.PageSize = gridActionArg
        End If

        Call SaveGridSettings("AdminAuditing", Session("ScreenResolution"), RadGrid1, gridActionArg)

        ' Going back to the first page keeps the grid from pointing past the last page after the
        ' page size shrinks.
        RadGrid1.CurrentPageIndex = 0
        Call QueryAuditRecords()

        RadGrid1.Rebind()

        ' Resetting the selection makes the next choice of the same action raise
        ' SelectedIndexChanged again.
        GridActionsComboBox.SelectedValue = "Grid Layout Actions..." ' Reset the dropdownlist index

    End Sub


    ''' <summary>
    ''' Exports the rows that match the current filters as CSV written to the response stream.
    ''' </summary>
    Protected Sub ExportButton_Click(sender As Object, e As EventArgs) Handles ExportButton.Click

        Dim PasswordListID As String = ""
        Dim ActivityType As String = ""
        Dim BeginDate As Object = Nothing
        Dim EndDate As Object = Nothing

        PasswordListID = PasswordListComboBox.SelectedValue
        ActivityType = ActivityTypeComboBox.SelectedValue

        Dim IsAPIRequest As Boolean = False
        ' Dates are formatted as yyyy-MM-dd; an empty picker yields a null SelectedDate, which
        ' String.Format turns into an empty string.
        Dim dt As DataTable = QueryAuditing_Admin(PasswordListID, ActivityType, String.Format("{0:yyyy-MM-dd}", BeginDatePicker.SelectedDate), String.Format("{0:yyyy-MM-dd}", EndDatePicker.SelectedDate), QueryType.SelectedValue)
        Dim export As String = "G"
        Dim SecondSelectedValue As String = ""
        Dim ThirdSelectedValue As String = ""
        Dim FourthSelectedValue As String = ""
        Dim output As TextWriter = Response.Output
        Dim IsNumericValue As Boolean = True
        ' AuditID is left out of the exported columns.
        Dim removecolumns As String() = {"AuditID"}

        Call CreateCSVfile(IsAPIRequest, dt, export, SecondSelectedValue, ThirdSelectedValue, FourthSelectedValue, output, IsNumericValue, removecolumns)

    End Sub


    ''' <summary>
    ''' Telerik raises this whenever the grid needs rows, such as on paging, sorting or Rebind, so
    ''' the query is run again each time from the current filter controls.
    ''' </summary>
    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        Try
            Dim PasswordListID As String = ""
            Dim ActivityType As String = ""
            Dim BeginDate As Object = Nothing
            Dim EndDate As Object = Nothing

            PasswordListID = PasswordListComboBox.SelectedValue
            ActivityType = ActivityTypeComboBox.SelectedValue

            RadGrid1.DataSource = QueryAuditing_Admin(PasswordListID, ActivityType, String.Format("{0:yyyy-MM-dd}", BeginDatePicker.SelectedDate), String.Format("{0:yyyy-MM-dd}", EndDatePicker.SelectedDate), QueryType.SelectedValue)

            ' The AuditDate column format is rebuilt on each request from the session culture so
            ' dates show in that user's style.
            Dim tmcDate As GridBoundColumn = CType(RadGrid1.Columns.FindByUniqueName("AuditDate"), GridBoundColumn)

            If Session("UserCultureInfo").ToString <> "" Then
                Dim dfi As DateTimeFormatInfo = New CultureInfo(Session("UserCultureInfo").ToString, False).DateTimeFormat
                ' The short date and long time patterns are joined, e.g. en-US gives "{0:M/d/yyyy
                ' h:mm:ss tt}".
                tmcDate.DataFormatString = "{0:" + dfi.ShortDatePattern + " " + dfi.LongTimePattern + "}"
            Else
                Dim dfi As DateTimeFormatInfo = New CultureInfo(Session("CultureInfo").ToString, False).DateTimeFormat
                tmcDate.DataFormatString = "{0:" + dfi.ShortDatePattern + " " + dfi.LongTimePattern + "}"
            End If
        Catch ex As Exception
            ' Any failure in the query or formatting sends the user to the custom error page, with
            ' the message and full exception text URL-encoded in the query string.
            HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" + HttpContext.Current.Server.UrlEncode(ex.Message) + "&stacktrace=" + HttpContext.Current.Server.UrlEncode(ex.ToString))
        End Try

    End Sub


    ''' <summary>
    ''' Trims the grid's filter menu once, when the grid is created, so every column offers only the
    ''' listed filter functions.
    ''' </summary>
    Private Sub RadGrid1_Init(sender As Object, e As EventArgs) Handles RadGrid1.Init

        ' Need this section of code to remove uncessary filter items 
        With RadGrid1.FilterMenu

            Dim i As Integer = 0

            ' The index moves on only when an item is kept; after RemoveAt the next item slides
            ' into the same index. For example, with Contains, Between and EqualTo, Contains is
            ' kept at 0, Between is removed at 1, and EqualTo, now at 1, is kept.
            While i < .Items.Count

                If .Items(i).Text = "NoFilter" Or .Items(i).Text = "Contains" Or .Items(i).Text = "DoesNotContain" Or .Items(i).Text = "StartsWith" Or .Items(i).Text = "EndsWith" Or .Items(i).Text = "EqualTo" Or .Items(i).Text = "NotEqualTo" Or .Items(i).Text = "GreaterThan" Or .Items(i).Text = "LessThan" Or .Items(i).Text = "GreaterThanOrEqualTo" Or .Items(i).Text = "LessThanOrEqualTo" Then
                    i = i + 1 ' Leave this filter item, and move onto the next item in the collection
                Else
                    .Items.RemoveAt(i) ' Remove this filter item, and the rest of the items in the collection shuffle up automatically
                End If

            End While

        End With

    End Sub


    ''' <summary>
    ''' Saved filter text is written back into the filter boxes only after binding, because the
    ''' filtering row and its text boxes exist only once the grid has bound.
    ''' </summary>
    Protected Sub RadGrid1_DataBound(sender As Object, e As EventArgs) Handles RadGrid1.DataBound

        ' Load the grid filtering settings back into the grids filtering boxes
        If Session("GridFilter_SharedPasswords") <> "" Then
            Call PopulateFilterBoxes()
        End If

    End Sub


    ''' <summary>
    ''' Stores the grid's current filter expression under the session key that LoadGridFilterState
    ''' and PopulateFilterBoxes read.
    ''' </summary>
    Private Sub SaveGridFilterState()
        Session("GridFilter_SharedPasswords") = RadGrid1.MasterTableView.FilterExpression
    End Sub


    ''' <summary>
    ''' Reapplies a saved filter expression to the grid; an empty session value leaves the grid's
    ''' current filter as it is.
    ''' </summary>
    Private Sub LoadGridFilterState()
        If Session("GridFilter_SharedPasswords") <> "" Then
            RadGrid1.MasterTableView.FilterExpression = Session("GridFilter_SharedPasswords")
        End If
    End Sub


    ''' <summary>
    ''' Parses the saved filter expression back into per-column values and writes each value into
    ''' its column's filter text box.
    ''' </summary>
    Private Sub PopulateFilterBoxes()

        Dim MTV As GridTableView = RadGrid1.MasterTableView
        ' Uses the first filtering row of the master table; the grid must show a filtering row or
        ' this index fails.
        Dim FilterItem As GridFilteringItem = TryCast(MTV.GetItems(GridItemType.FilteringItem)(0), GridFilteringItem)
        Dim expression As String = Session("GridFilter_SharedPasswords")
        ' Each AND-joined condition is handled on its own; empty pieces are dropped by the split
        ' options.
        Dim fields As String() = expression.Split(New String() {" AND "}, StringSplitOptions.RemoveEmptyEntries)

        For Each field As String In fields
            ' Group 1 takes the bracketed column name and group 2 the text between '% and %'. For
            ' example, "([Activity] LIKE '%Viewed%')" gives column "Activity" and value "Viewed";
            ' a condition that does not match gives two empty strings.
            Dim parts = System.Text.RegularExpressions.Regex.Match(field, "\[(.+)\] .* \'\%(.+)\%'")
            Dim column As String = parts.Groups(1).Value
            Dim value As String = parts.Groups(2).Value
            Dim _column As GridTemplateColumn = Nothing

            For Each col As GridColumn In RadGrid1.Columns
                If Not TypeOf col Is GridTemplateColumn Then
                    Continue For
                End If

                Dim templateCol As GridTemplateColumn = DirectCast(col, GridTemplateColumn)
                ' Only template columns are searched, and a column is found by its DataField;
                ' conditions on other column types are skipped by the Nothing check below.
                If column.Equals(templateCol.DataField) Then
                    _column = templateCol
                    Exit For
                End If
            Next

            If _column Is Nothing Then
                Continue For
            End If

            ' The cell is looked up by the column's UniqueName, and its first control must be a
            ' TextBox or DirectCast throws.
            Dim _cellItem As TableCell = FilterItem(_column.UniqueName)
            Dim _filterTextBox As TextBox = DirectCast(_cellItem.Controls(0), TextBox)
            _filterTextBox.Text = value

        Next

        ' Now that the filter text boxes are populated, reset the session variable
        Session("GridFilter_SharedPasswords") = ""

    End Sub


    ''' <summary>
    ''' Runs the audit query with whatever filters are currently set.
    ''' </summary>
    Protected Sub SearchButton_Click(sender As Object, e As EventArgs) Handles SearchButton.Click
        Call QueryAuditRecords()
    End Sub


    ''' <summary>
    ''' Reads the filter controls, runs the query, rebinds the grid and then reapplies any saved
    ''' filter expression.
    ''' </summary>
    Sub QueryAuditRecords()

        Dim PasswordListID As String = ""
        Dim ActivityType As String = ""
        Dim BeginDate As Object = Nothing
        Dim EndDate As Object = Nothing

        PasswordListID = PasswordListComboBox.SelectedValue
        ActivityType = ActivityTypeComboBox.SelectedValue

        ' Convert date to a format that Sql can process against culture \ language 
        If BeginDatePicker.IsEmpty = False Then BeginDate = BeginDatePicker.SelectedDate.Value.Year.ToString + "-" + BeginDatePicker.SelectedDate.Value.Month.ToString + "-" + BeginDatePicker.SelectedDate.Value.Day.ToString
        ' Dates are built as year-month-day without zero padding, so a single-digit month or day
        ' stays one digit; an empty picker leaves the value Nothing.
        If EndDatePicker.IsEmpty = False Then EndDate = EndDatePicker.SelectedDate.Value.Year.ToString + "-" + EndDatePicker.SelectedDate.Value.Month.ToString + "-" + EndDatePicker.SelectedDate.Value.Day.ToString

        ' A QueryType value is passed along with the list, activity and dates.
        RadGrid1.DataSource = QueryAuditing_Admin(PasswordListID, ActivityType, BeginDate, EndDate, QueryType.SelectedValue)

        ' Rebind makes the grid ask for data again through RadGrid1_NeedDataSource, which reads
        ' the same controls.
        RadGrid1.Rebind()

        ' The saved filter is applied after the rebind, so it is set on the grid's current state.
        Call LoadGridFilterState()


    End Sub


    ''' <summary>
    ''' Rebuilds the activity type list to match the chosen query type; any value other than
    ''' "Security Administrator Activities" gets the password list activities.
    ''' </summary>
    Protected Sub QueryType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles QueryType.SelectedIndexChanged

        If QueryType.SelectedValue = "Security Administrator Activities" Then

            ' Security administrator activities are not tied to a password list, so the list
            ' picker is locked and set back to its first item below.
            PasswordListComboBox.Enabled = False

            ActivityTypeComboBox.Items.Clear()

            ' The placeholder has an empty value; the query receives an empty string whenever the
            ' user has not picked an activity.
            Dim newItem101 As RadComboBoxItem = New RadComboBoxItem
            newItem101.Text = "- Select Activity Type -"
            newItem101.Value = ""
            newItem101.Font.Italic = True
            ActivityTypeComboBox.Items.Insert(0, newItem101)

            Dim newItem As RadComboBoxItem = New RadComboBoxItem
            newItem.Text = "All Passwords Exported"
            newItem.Value = "All Passwords Exported"
            ActivityTypeComboBox.Items.Insert(1, newItem)

            Dim newItem100 As RadComboBoxItem = New RadComboBoxItem
            newItem100.Text = "Audit Records Purged"
            newItem100.Value = "Audit Records Purged"
            ActivityTypeComboBox.Items.Insert(2, newItem100)

            Dim newItem1 As RadComboBoxItem = New RadComboBoxItem
            newItem1.Text = "Email Sent"
            newItem1.Value = "Email Sent"
            ActivityTypeComboBox.Items.Insert(3, newItem1)

            Dim newItem102 As RadComboBoxItem = New RadComboBoxItem
            newItem102.Text = "Email Template Enabled"
            newItem102.Value = "Email Template Enabled"
            ActivityTypeComboBox.Items.Insert(4, newItem102)

            Dim newItem103 As RadComboBoxItem = New RadComboBoxItem
            newItem103.Text = "Email Template Disabled"
            newItem103.Value = "Email Template Disabled"
            ActivityTypeComboBox.Items.Insert(5, newItem103)

            Dim newItem104 As RadComboBoxItem = New RadComboBoxItem
            newItem104.Text = "Email Template Updated"
            newItem104.Value = "Email Template Updated"
            ActivityTypeComboBox.Items.Insert(6, newItem104)

            Dim newItem2 As RadComboBoxItem = New RadComboBoxItem
            newItem2.Text = "Emergency Access Event"
            newItem2.Value = "Emergency Access Event"
            ActivityTypeComboBox.Items.Insert(7, newItem2)

            Dim newItem3 As RadComboBoxItem = New RadComboBoxItem
            newItem3.Text = "Login Attempt Failed"
            newItem3.Value = "Login Attempt Failed"
            ActivityTypeComboBox.Items.Insert(8, newItem3)

            Dim newItem10 As RadComboBoxItem = New RadComboBoxItem
            newItem10.Text = "Login Attempt Succeeded"
            newItem10.Value = "Login Attempt Succeeded"
            ActivityTypeComboBox.Items.Insert(9, newItem10)

            Dim newItem4 As RadComboBoxItem = New RadComboBoxItem
            newItem4.Text = "Reporting"
            newItem4.Value = "Reporting"
            ActivityTypeComboBox.Items.Insert(10, newItem4)

            Dim newItem5 As RadComboBoxItem = New RadComboBoxItem
            newItem5.Text = "Security Administrator Added"
            newItem5.Value = "Security Administrator Added"
            ActivityTypeComboBox.Items.Insert(11, newItem5)

            Dim newItem6 As RadComboBoxItem = New RadComboBoxItem
            newItem6.Text = "Security Administrator Removed"
            newItem6.Value = "Security Administrator Removed"
            ActivityTypeComboBox.Items.Insert(12, newItem6)

            Dim newItem7 As RadComboBoxItem = New RadComboBoxItem
            newItem7.Text = "Security Administrator Role Updated"
            newItem7.Value = "Security Administrator Role Updated"
            ActivityTypeComboBox.Items.Insert(13, newItem7)

            Dim newItem8 As RadComboBoxItem = New RadComboBoxItem
            newItem8.Text = "Security Group Added"
            newItem8.Value = "Security Group Added"
            ActivityTypeComboBox.Items.Insert(14, newItem8)

            Dim newItem105 As RadComboBoxItem = New RadComboBoxItem
            newItem105.Text = "Security Group Updated"
            newItem105.Value = "Security Group Updated"
            ActivityTypeComboBox.Items.Insert(15, newItem105)

            Dim newItem106 As RadComboBoxItem = New RadComboBoxItem
            newItem106.Text = "Security Group Deleted"
            newItem106.Value = "Security Group Deleted"
            ActivityTypeComboBox.Items.Insert(16, newItem106)

            Dim newItem9 As RadComboBoxItem = New RadComboBoxItem
            newItem9.Text = "Tab Authentication"
            newItem9.Value = "Tab Authentication"
            ActivityTypeComboBox.Items.Insert(17, newItem9)

            Dim newItem11 As RadComboBoxItem = New RadComboBoxItem
            newItem11.Text = "Template Access Granted"
            newItem11.Value = "Template Access Granted"
            ActivityTypeComboBox.Items.Insert(18, newItem11)

            Dim newItem12 As RadComboBoxItem = New RadComboBoxItem
            newItem12.Text = "Template Access Removed"
            newItem12.Value = "Template Access Removed"
            ActivityTypeComboBox.Items.Insert(19, newItem12)

            Dim newItem13 As RadComboBoxItem = New RadComboBoxItem
            newItem13.Text = "Template Access Updated"
            newItem13.Value = "Template Access Updated"
            ActivityTypeComboBox.Items.Insert(20, newItem13)

            Dim newItem14 As RadComboBoxItem = New RadComboBoxItem
            newItem14.Text = "Template Added"
            newItem14.Value = "Template Added"
            ActivityTypeComboBox.Items.Insert(21, newItem14)

            Dim newItem15 As RadComboBoxItem = New RadComboBoxItem
            newItem15.Text = "Template Deleted"
            newItem15.Value = "Template Deleted"
            ActivityTypeComboBox.Items.Insert(22, newItem15)

            Dim newItem16 As RadComboBoxItem = New RadComboBoxItem
            newItem16.Text = "Template Updated"
            newItem16.Value = "Template Updated"
            ActivityTypeComboBox.Items.Insert(23, newItem16)

            Dim newItem18 As RadComboBoxItem = New RadComboBoxItem
            newItem18.Text = "User Accounts Exported"
            newItem18.Value = "User Accounts Exported"
            ActivityTypeComboBox.Items.Insert(24, newItem18)

            Dim newItem120 As RadComboBoxItem = New RadComboBoxItem
            newItem120.Text = "User Account Disabled"
            newItem120.Value = "User Account Disabled"
            ActivityTypeComboBox.Items.Insert(25, newItem120)

            Dim newItem121 As RadComboBoxItem = New RadComboBoxItem
            newItem121.Text = "User Account Enabled"
            newItem121.Value = "User Account Enabled"
            ActivityTypeComboBox.Items.Insert(26, newItem121)

            Dim newItem17 As RadComboBoxItem = New RadComboBoxItem
            newItem17.Text = "User Account Updated"
            newItem17.Value = "User Account Updated"
            ActivityTypeComboBox.Items.Insert(27, newItem17)

            Dim newItem19 As RadComboBoxItem = New RadComboBoxItem
            newItem19.Text = "User Account Added"
            newItem19.Value = "User Account Added"
            ActivityTypeComboBox.Items.Insert(28, newItem19)

            Dim newItem20 As RadComboBoxItem = New RadComboBoxItem
            newItem20.Text = "User Account Added to Security Group"
            newItem20.Value = "User Account Added to Security Group"
            ActivityTypeComboBox.Items.Insert(29, newItem20)

            Dim newItem21 As RadComboBoxItem = New RadComboBoxItem
            newItem21.Text = "User Account Deleted"
            newItem21.Value = "User Account Deleted"
            ActivityTypeComboBox.Items.Insert(30, newItem21)

            Dim newItem22 As RadComboBoxItem = New RadComboBoxItem
            newItem22.Text = "User Removed From Security Group"
            newItem22.Value = "User Removed From Security Group"
            ActivityTypeComboBox.Items.Insert(31, newItem22)

            ' Set the combobox dropdown to the "Select Activity Type..." option
            PasswordListComboBox.SelectedIndex = 0
            ' Both combos go back to position 0, so a filter picked under the previous query type
            ' is not carried over.
            ActivityTypeComboBox.SelectedIndex = 0

        Else

            ' Password list activities can be narrowed to one list again, so the picker is
            ' re-enabled.
            PasswordListComboBox.Enabled = True

            ActivityTypeComboBox.Items.Clear()

            ' Inserts use consecutive positions from 0, so each one adds to the end; a new entry
            ' needs its own next position for the list to stay in this order.
            Dim newItem101 As RadComboBoxItem = New RadComboBoxItem
            newItem101.Text = "- Select Activity Type -"
            newItem101.Value = ""
            newItem101.Font.Italic = True
            ActivityTypeComboBox.Items.Insert(0, newItem101)

            Dim newItem As RadComboBoxItem = New RadComboBoxItem
            newItem.Text = "Access Granted"
            newItem.Value = "Access Granted"
            ActivityTypeComboBox.Items.Insert(1, newItem)

            Dim newItem100 As RadComboBoxItem = New RadComboBoxItem
            newItem100.Text = "Access Removed"
            newItem100.Value = "Access Removed"
            ActivityTypeComboBox.Items.Insert(2, newItem100)

            Dim newItem101B As RadComboBoxItem = New RadComboBoxItem
            newItem101B.Text = "Access Updated"
            newItem101B.Value = "Access Updated"
            ActivityTypeComboBox.Items.Insert(3, newItem101B)

            Dim newItem4B As RadComboBoxItem = New RadComboBoxItem
            newItem4B.Text = "Document Deleted"
            newItem4B.Value = "Document Deleted"
            ActivityTypeComboBox.Items.Insert(4, newItem4B)

            Dim newItem4C As RadComboBoxItem = New RadComboBoxItem
            newItem4C.Text = "Document Updated"
            newItem4C.Value = "Document Updated"
            ActivityTypeComboBox.Items.Insert(5, newItem4C)

            Dim newItem4A As RadComboBoxItem = New RadComboBoxItem
            newItem4A.Text = "Document Uploaded"
            newItem4A.Value = "Document Uploaded"
            ActivityTypeComboBox.Items.Insert(6, newItem4A)

            Dim newItem3 As RadComboBoxItem = New RadComboBoxItem
            newItem3.Text = "Document Viewed"
            newItem3.Value = "Document Viewed"
            ActivityTypeComboBox.Items.Insert(7, newItem3)

            Dim newItem14A As RadComboBoxItem = New RadComboBoxItem
            newItem14A.Text = "Handshake Approval Requested"
            newItem14A.Value = "Handshake Approval Requested"
            ActivityTypeComboBox.Items.Insert(8, newItem14A)

            Dim newItem13 As RadComboBoxItem = New RadComboBoxItem
            newItem13.Text = "Password Added"
            newItem13.Value = "Password Added"
            ActivityTypeComboBox.Items.Insert(9, newItem13)

            Dim newItem11 As RadComboBoxItem = New RadComboBoxItem
            newItem11.Text = "Password Copied to Clipboard"
            newItem11.Value = "Password Copied to Clipboard"
            ActivityTypeComboBox.Items.Insert(10, newItem11)

            Dim newItem9 As RadComboBoxItem = New RadComboBoxItem
            newItem9.Text = "Password Deleted"
            newItem9.Value = "Password Deleted"
            ActivityTypeComboBox.Items.Insert(11, newItem9)

            Dim newItem8 As RadComboBoxItem = New RadComboBoxItem
            newItem8.Text = "Password History Exported"
            newItem8.Value = "Password History Exported"
            ActivityTypeComboBox.Items.Insert(12, newItem8)

            Dim newItem6 As RadComboBoxItem = New RadComboBoxItem
            newItem6.Text = "Password List Added"
            newItem6.Value = "Password List Added"
            ActivityTypeComboBox.Items.Insert(13, newItem6)

            Dim newItem6A As RadComboBoxItem = New RadComboBoxItem
            newItem6A.Text = "Password List Authentication"
            newItem6A.Value = "Password List Authentication"
            ActivityTypeComboBox.Items.Insert(14, newItem6A)

            Dim newItem4D As RadComboBoxItem = New RadComboBoxItem
            newItem4D.Text = "Password List Deleted " 'This needs the extra space
            newItem4D.Value = "Password List Deleted " 'This needs the extra space
            ActivityTypeComboBox.Items.Insert(15, newItem4D)

            Dim newItem1A As RadComboBoxItem = New RadComboBoxItem
            newItem1A.Text = "Password List Updated"
            newItem1A.Value = "Password List Updated"
            ActivityTypeComboBox.Items.Insert(16, newItem1A)

            Dim newItem7B As RadComboBoxItem = New RadComboBoxItem
            newItem7B.Text = "Password Restored"
            newItem7B.Value = "Password Restored"
            ActivityTypeComboBox.Items.Insert(17, newItem7B)

            Dim newItem7D As RadComboBoxItem = New RadComboBoxItem
            newItem7D.Text = "Password Screen Opened"
            newItem7D.Value = "Password Screen Opened"
            ActivityTypeComboBox.Items.Insert(18, newItem7D)

            Dim newItem7 As RadComboBoxItem = New RadComboBoxItem
            newItem7.Text = "Password Updated"
            newItem7.Value = "Password Updated"
            ActivityTypeComboBox.Items.Insert(19, newItem7)

            Dim newItem5 As RadComboBoxItem = New RadComboBoxItem
            newItem5.Text = "Password Viewed"
            newItem5.Value = "Password Viewed"
            ActivityTypeComboBox.Items.Insert(20, newItem5)

            Dim newItem10B As RadComboBoxItem = New RadComboBoxItem
            newItem10B.Text = "Passwords Exported"
            newItem10B.Value = "Passwords Exported"
            ActivityTypeComboBox.Items.Insert(21, newItem10B)

            Dim newItem7A As RadComboBoxItem = New RadComboBoxItem
            newItem7A.Text = "UserName Copied to Clipboard"
            newItem7A.Value = "UserName Copied to Clipboard"
            ActivityTypeComboBox.Items.Insert(22, newItem7A)

            Dim newItem4 As RadComboBoxItem = New RadComboBoxItem
            newItem4.Text = "Windows Account Synchronization"
            newItem4.Value = "Windows Account Synchronization"
            ActivityTypeComboBox.Items.Insert(23, newItem4)

            ' Set the combobox dropdown to the "Select Activity Type..." option
            PasswordListComboBox.SelectedIndex = 0
            ActivityTypeComboBox.SelectedIndex = 0

        End If

    End Sub


    ''' <summary>
    ''' Exports every audit record as CSV, ignoring the screen's filters, with the same CSV options
    ''' as ExportButton_Click.
    ''' </summary>
    Protected Sub ExportAllButton_Click(sender As Object, e As EventArgs) Handles ExportAllButton.Click

        Dim IsAPIRequest As Boolean = False
        ' The table comes from ExportAllAuditRecords with no filter arguments.
        Dim dt As DataTable = ExportAllAuditRecords()
        Dim export As String = "G"
        Dim SecondSelectedValue As String = ""
        Dim ThirdSelectedValue As String = ""
        Dim FourthSelectedValue As String = ""
        Dim output As TextWriter = Response.Output
        Dim IsNumericValue As Boolean = True
        Dim removecolumns As String() = {"AuditID"}

        Call CreateCSVfile(IsAPIRequest, dt, export, SecondSelectedValue, ThirdSelectedValue, FourthSelectedValue, output, IsNumericValue, removecolumns)

    End Sub


    ''' <summary>
    ''' Purges records by the chosen age code, records that purge as a new audit entry and then
    ''' refreshes the grid.
    ''' </summary>
    Protected Sub PurgeAuditing_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles PurgeAuditing.SelectedIndexChanged

        Dim purgeAuditText As String = ""
        Dim purgeAuditValue As String = ""

        purgeAuditValue = PurgeAuditing.SelectedValue

        ' The purge runs before the description is built, so the new audit entry written below is
        ' not affected by the purge it describes.
        Call PurgeAuditRecords(purgeAuditValue)

        ' Codes map to age limits: "0" is everything, "1" is over 3 months, "2" over 6 months, "3"
        ' over 1 year, "4" over 2 years and "5" over 3 years. Any other code leaves the
        ' description empty.
        If purgeAuditValue = "0" Then
            purgeAuditText = "purged all audit records from Passwordstate."
        ElseIf purgeAuditValue = "1" Then
            purgeAuditText = "purged all audit records greater than 3 months old from Passwordstate."
        ElseIf purgeAuditValue = "2" Then
            purgeAuditText = "purged all audit records greater than 6 months old from Passwordstate."
        ElseIf purgeAuditValue = "3" Then
            purgeAuditText = "purged all audit records greater than 1 year old from Passwordstate."
        ElseIf purgeAuditValue = "4" Then
            purgeAuditText = "purged all audit records greater than 2 years old from Passwordstate."
        ElseIf purgeAuditValue = "5" Then
            purgeAuditText = "purged all audit records greater than 3 years old from Passwordstate."
        End If

        ' The entry reads as the user's first name, surname and user ID followed by the chosen
        ' description, e.g. code "2" ends in the 6 months text.
        Call AddAuditing("Audit Records Purged", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") " & purgeAuditText, 0, 0)

        ' Requerying shows the grid as it is after the purge, including the new purge entry.
        Call QueryAuditRecords()

    End Sub


End Class
