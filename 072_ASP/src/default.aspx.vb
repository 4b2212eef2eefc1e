Imports System.Drawing
Imports System.Globalization
Imports System.Data.OleDb
Imports System.Web
Imports System.Web.UI
Imports Telerik.Web.UI

Partial Class passwords_shared_default
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Table of disallowed passwords that CheckForBadPasswords scans row by row. Page fields do not
    ''' survive between requests, so Page_Load reloads this table on both the first request and
    ''' every postback, and GeneratePasswordButton_Click reloads it again before it checks a new
    ''' password.
    ''' </summary>
    Dim BadPasswordsDataTable As DataTable = New DataTable()
    ''' <summary>
    ''' IDs of the password lists whose passwords the grids, the favorites and the statistics chart
    ''' draw from. It starts with one slot and is rebuilt on every request in Page_Load, so it must
    ''' be filled there before NeedDataSource or DisplayStatistics reads it.
    ''' </summary>
    Dim PasswordListsToSearch(0) As String
    ''' <summary>
    ''' Index of the next free slot in PasswordListsToSearch. After each append it equals the number
    ''' of IDs stored, and the array is always one element longer than this count, so the last slot
    ''' is left as Nothing.
    ''' </summary>
    Dim PasswordListCounter As Integer = 0  

    ''' <summary>
    ''' Runs before the postback event handlers and before the grids ask for data. It therefore
    ''' rebuilds the per-request state (the list IDs to search and the bad password table) that
    ''' those later steps depend on, and on a first visit it also applies the user's saved screen
    ''' options.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
    
       ' On a first visit the page sets up controls from session settings. On a postback most
       ' control state comes back from view state, so the Else branch only rebuilds what is not
       ' kept, such as the fields and the chart.
       If (Not Page.IsPostBack) Then

            ' Check the user is logged into Passwordstate #
            QuerySessionStatus(Page.Request.Url.AbsolutePath)   

            ' With a PasswordListID in the query string, the search covers that list and every
            ' list nested under it. Without one, the array stays at a single empty slot and the
            ' folder options button is hidden.
            If Request.QueryString("PasswordListID") <> "" Then

                ' The chosen list goes into the first slot before the tree walk, so the chosen
                ' list comes first and its descendants follow in depth-first order.
                PasswordListsToSearch(PasswordListCounter) = Request.QueryString("PasswordListID")
                PasswordListsToSearch(PasswordListCounter) = Request.QueryString("PasswordListID")
                PasswordListCounter += 1
                ' ReDim Preserve keeps the stored IDs and grows the array by one. For example,
                ' after list 5 is added the array is {"5", Nothing}, ready for WalkNavigationTree
                ' to write the next ID at index 1.
                ReDim Preserve PasswordListsToSearch(PasswordListCounter)

                WalkNavigationTree(CInt(Request.QueryString("PasswordListID")))
                ' Runs after the walk so the list IDs are in place. It may redirect to the
                ' not-found page if the user has no access to this list.
                ApplyFolderPermissionSettings()
            Else
                FolderOptionsButton.Visible = False
            End If

            ' Session values 0 and 1 select the next/previous pager and the slider pager. Any
            ' other value leaves the pager mode the grid markup sets.
            Dim strPagerStyle = Session("PagerStyle")
            If strPagerStyle = 0 Then
                RadGrid1.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev
                RadGrid2.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev

            ElseIf strPagerStyle = 1 Then
                RadGrid1.MasterTableView.PagerStyle.Mode = GridPagerMode.Slider
                RadGrid2.MasterTableView.PagerStyle.Mode = GridPagerMode.Slider
            End If

            ' Loaded with an empty argument before the grids bind, because the strength functions
            ' they call during binding use CheckForBadPasswords.
            BadPasswordsDataTable = QueryBadPasswords("")

            ' Applies page size, pager style, chart colours and chart visibility from the session,
            ' repeating the pager choice above and also setting the radio button.
            ApplyScreenCustomisations()
            PopulateHiddenPasswordGeneratorFields()
            ' Loads policy 1 into the session values that GetPasswordStrengthText2 reads. If no
            ' policy row comes back, this redirects to the not-found page.
            QueryPasswordStrengthPolicy(1)

            ' The setting is compared as the string "True", so a stored Boolean True and the text
            ' "True" both hide the favorites grid. The search results area then takes the full
            ' width.
            If Session("HideFavoritePasswords").ToString = "True" Then
                RadGrid2.Visible = False
                Favorites_Div.Visible = False
                SearchResults_Div.Style("width") = "100%"
                HideFavoritePasswords.Checked = True
                FavoritePasswordsColumns.Enabled = False
            End If

            ' Runs after the hide-favorites check, because QueryHomePageColumns reads that same
            ' session flag to decide whether to set up the favorites grid columns.
            QueryHomePageColumns()

            ' Search Term Stickiness Code 
            If Session("EnableSearchStickiness") = False Then
                ' With stickiness off, the remembered term is cleared here, so
                ' RadGrid1_NeedDataSource finds an empty session term and lists everything.
                RadComboBox1.Text = ""
                Session("RadFilter_SearchTerm") = ""
            End If

            If Session("Statistics_Visible") = True Then
                ' The chart width follows the screen width passed in the query string, less 50
                ' pixels for margin. For example, screenwidth=1280 gives a 1230-pixel chart.
                RadChart1.Width = CInt(Request.QueryString("screenwidth")) - 50
                DisplayStatistics()
            End If

            ' # Very important - never want to save changes on a Passive Folder
            If Session("PassiveNode") = True Then
                SaveOptionsButton.Enabled = False
                ' Making OnClick return false also stops the browser from posting back. Disabling
                ' the control alone leaves the server side unwilling to act, but the client script
                ' blocks the click as well.
                SaveOptionsButton.Attributes("OnClick") = "return false;"
                SaveOptionsButton.CssClass = "LinkButton_Disabled"
            End If
            
        Else

            ' The chart is built from code and not restored from view state, so it is drawn again
            ' on every postback when it is switched on.
            If Session("Statistics_Visible") = True Then
                RadChart1.Width = CInt(Request.QueryString("screenwidth")) - 50
                DisplayStatistics()
            End If

            ' The last-activity time is updated only on postbacks, meaning each user action inside
            ' the page counts as activity.
            Session("LastActiveSessionTime") = DateTime.Now

            ' Same reload as on the first visit. CheckForBadPasswords needs the table during this
            ' request's binding and event handling.
            BadPasswordsDataTable = QueryBadPasswords("")

            ' Postbacks rebuild the search list array the same way as the first visit, because the
            ' field starts again at one empty slot on every request.
            If Request.QueryString("PasswordListID") <> "" Then

                PasswordListsToSearch(PasswordListCounter) = Request.QueryString("PasswordListID")
                PasswordListsToSearch(PasswordListCounter) = Request.QueryString("PasswordListID")
                PasswordListCounter += 1
                ReDim Preserve PasswordListsToSearch(PasswordListCounter)

                WalkNavigationTree(CInt(Request.QueryString("PasswordListID")))
                ApplyFolderPermissionSettings()
            Else
                FolderOptionsButton.Visible = False
            End If

        End If

    End Sub

    ''' <summary>
    ''' Walks down the tree of lists below the given ID, depth first, appending to
    ''' PasswordListsToSearch. Only rows whose Folder value is 0 are appended, but the walk recurses
    ''' into every child, so lists nested inside folders are still found. The starting ID itself is
    ''' not appended here; Page_Load adds it first.
    ''' </summary>
    Sub WalkNavigationTree(ByVal PasswordListID As Integer)

        Dim dt As DataTable = New DataTable()
        dt = QueryNestedNodes(PasswordListID)

        ' No child rows ends the recursion for this branch.
        If dt.Rows.Count = 0 Then
        Else

            For Each dr As DataRow In dt.Rows
                ' For example, if list 5 holds folder 6, and folder 6 holds list 7, the walk skips
                ' 6 but still descends into it, so the array ends as {"5", "7", Nothing}.
                If dr("Folder") = 0 Then
                    PasswordListsToSearch(PasswordListCounter) = dr("PasswordListID")
                    PasswordListCounter += 1
                    ReDim Preserve PasswordListsToSearch(PasswordListCounter)
                End If
                ' Recursion happens for folders and lists alike. The order is a parent, then its
                ' whole subtree, then its next sibling.
                WalkNavigationTree(CInt(dr("PasswordListID")))
            Next
        End If
        dt.Dispose()
    End Sub

    ''' <summary>
    ''' Decides whether the folder options button stays visible for the list in the query string.
    ''' The user needs the "A" permission on that list. If no access row exists, the feature check
    ''' decides between redirecting away and letting the page show without the button.
    ''' </summary>
    Sub ApplyFolderPermissionSettings()       

        Dim strAccessType As String = ""
        Dim AllSecurityAdministrators As String = "G"

        ' Get Current Users Access to current Password List
        Dim dt As DataTable = New DataTable()
        dt = QueryPasswordListAccess(Request.QueryString("PasswordListID"))

        ' No access row means the user has no direct rights on this list. Only users granted the
        ' "Toggle All Password Lists Visibility" feature may stay, and even then strAccessType
        ' remains empty, so the button is hidden.
        If dt.Rows.Count = 0 Then
            If Not QueryFeaturesAccess("Toggle All Password Lists Visibility") Then
                Response.Redirect("/error/recordnotfound.aspx")
            End If
        Else
            ' If several rows come back, the last row's Permissions value wins.
            For Each dr As DataRow In dt.Rows
                strAccessType = dr("Permissions")
            Next
        End If

        ' Any value other than "A" hides the folder options button. This includes "M", "V" and the
        ' empty string.
        If strAccessType <> "A" Then
            FolderOptionsButton.Visible = False
        End If

        dt.Dispose()
    End Sub

    ''' <summary>
    ''' Copies the strength policy's minimum character counts, preferred length and weightings into
    ''' the session. GetPasswordStrengthText2 reads them from there, so this must run before the
    ''' grids bind on the first request.
    ''' </summary>
    Sub QueryPasswordStrengthPolicy(ByVal PasswordStrengthPolicyID As Integer)

        Dim Title As String = ""
        Dim dt As DataTable = New DataTable()
        dt = cs_lib.QueryPasswordStrengthPolicy(PasswordStrengthPolicyID)

        ' A missing policy is treated as a broken setup, and the user is sent to the not-found
        ' page.
        If dt.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            ' Each row overwrites the same session keys, so with several rows the last one is the
            ' one that stays.
            For Each dr As DataRow In dt.Rows
                Session("MinimumLowerCaseCharacters") = dr("MinimumLowerCaseCharacters")
                Session("MinimumUpperCaseCharacters") = dr("MinimumUpperCaseCharacters")
                Session("MinimumNumericCharacters") = dr("MinimumNumericCharacters")
                Session("MinimumSymbolCharacters") = dr("MinimumSymbolCharacters")
                Session("PreferredPasswordLength") = dr("PreferredPasswordLength")
                Session("RequiresUpperAndLowerCase") = dr("RequiresUpperAndLowerCase")
                Session("CalculationWeightings") = dr("CalculationWeightings")
            Next
        End If
        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Sets which columns each grid shows and ticks the matching entries in its column chooser,
    ''' from stored settings: "S" for the search results grid and "F" for the favorites grid. The
    ''' Title column is always forced visible. The favorites settings are only read when favorites
    ''' are not hidden.
    ''' </summary>
    Sub QueryHomePageColumns()

        Dim dt As DataTable 
        dt = New DataTable()
        dt = cs_lib.QueryHomePageColumns("S")

        ' With no stored row for "S", the grid keeps the column visibility from its markup.
        If dt.Rows.Count = 0 Then
           
        Else

            For Each dr As DataRow In dt.Rows

                ' Grid columns are looked up by their unique names. Note that the URL column's
                ' unique name is "URLColumn", while its chooser item value is "URL".
                RadGrid1.MasterTableView.GetColumn("Title").Visible = True
                RadGrid1.MasterTableView.GetColumn("UserName").Visible = dr("UserName_Visible")
                RadGrid1.MasterTableView.GetColumn("Description").Visible = dr("Description_Visible")
                RadGrid1.MasterTableView.GetColumn("GenericField1").Visible = dr("GenericField1_Visible")
                RadGrid1.MasterTableView.GetColumn("GenericField2").Visible = dr("GenericField2_Visible")
                RadGrid1.MasterTableView.GetColumn("GenericField3").Visible = dr("GenericField3_Visible")
                RadGrid1.MasterTableView.GetColumn("AccountType").Visible = dr("AccountType_Visible")
                RadGrid1.MasterTableView.GetColumn("URLColumn").Visible = dr("URL_Visible")
                RadGrid1.MasterTableView.GetColumn("Password").Visible = dr("Password_Visible")
                RadGrid1.MasterTableView.GetColumn("PasswordStrength").Visible = dr("PasswordStrength_Visible")
                RadGrid1.MasterTableView.GetColumn("ExpiryDate").Visible = dr("ExpiryDate_Visible")

                ' The chooser checkboxes mirror the grid, so that SaveOptionsButton_Click can read
                ' them back and store the user's choice.
                SearchResultsColumns.FindItemByValue("UserName").Checked = dr("UserName_Visible")
                SearchResultsColumns.FindItemByValue("Description").Checked = dr("Description_Visible")
                SearchResultsColumns.FindItemByValue("GenericField1").Checked = dr("GenericField1_Visible")
                SearchResultsColumns.FindItemByValue("GenericField2").Checked = dr("GenericField2_Visible")
                SearchResultsColumns.FindItemByValue("GenericField3").Checked = dr("GenericField3_Visible")

                SearchResultsColumns.FindItemByValue("AccountType").Checked = dr("AccountType_Visible")
                SearchResultsColumns.FindItemByValue("URL").Checked = dr("URL_Visible")
                SearchResultsColumns.FindItemByValue("Password").Checked = dr("Password_Visible")
                SearchResultsColumns.FindItemByValue("PasswordStrength").Checked = dr("PasswordStrength_Visible")
                SearchResultsColumns.FindItemByValue("ExpiryDate").Checked = dr("ExpiryDate_Visible")

            Next

        End If

        ' Uses the same string comparison as Page_Load. When favorites are hidden, the favorites
        ' grid and its chooser are left untouched.
        If Session("HideFavoritePasswords").ToString <> "True" Then
            dt = cs_lib.QueryHomePageColumns("F")

            If dt.Rows.Count = 0 Then
            Else


                For Each dr As DataRow In dt.Rows

                    RadGrid2.MasterTableView.GetColumn("Title").Visible = True
                    RadGrid2.MasterTableView.GetColumn("UserName").Visible = dr("UserName_Visible")
                    RadGrid2.MasterTableView.GetColumn("Description").Visible = dr("Description_Visible")
                    RadGrid2.MasterTableView.GetColumn("GenericField1").Visible = dr("GenericField1_Visible")
                    RadGrid2.MasterTableView.GetColumn("GenericField2").Visible = dr("GenericField2_Visible")
                    RadGrid2.MasterTableView.GetColumn("GenericField3").Visible = dr("GenericField3_Visible")
                    RadGrid2.MasterTableView.GetColumn("AccountType").Visible = dr("AccountType_Visible")
                    RadGrid2.MasterTableView.GetColumn("URLColumn").Visible = dr("URL_Visible")
                    ' In the favorites grid the password column's unique name is "Password2",
                    ' while the chooser item value is still "Password". The two names must be kept
                    ' in step separately.
                    RadGrid2.MasterTableView.GetColumn("Password2").Visible = dr("Password_Visible")
                    RadGrid2.MasterTableView.GetColumn("PasswordStrength").Visible = dr("PasswordStrength_Visible")
                    RadGrid2.MasterTableView.GetColumn("ExpiryDate").Visible = dr("ExpiryDate_Visible")

                    FavoritePasswordsColumns.FindItemByValue("UserName").Checked = dr("UserName_Visible")
                    FavoritePasswordsColumns.FindItemByValue("Description").Checked = dr("Description_Visible")
                    FavoritePasswordsColumns.FindItemByValue("GenericField1").Checked = dr("GenericField1_Visible")
                    FavoritePasswordsColumns.FindItemByValue("GenericField2").Checked = dr("GenericField2_Visible")
                    FavoritePasswordsColumns.FindItemByValue("GenericField3").Checked = dr("GenericField3_Visible")

                    FavoritePasswordsColumns.FindItemByValue("AccountType").Checked = dr("AccountType_Visible")
                    FavoritePasswordsColumns.FindItemByValue("URL").Checked = dr("URL_Visible")
                    FavoritePasswordsColumns.FindItemByValue("Password").Checked = dr("Password_Visible")
                    FavoritePasswordsColumns.FindItemByValue("PasswordStrength").Checked = dr("PasswordStrength_Visible")
                    FavoritePasswordsColumns.FindItemByValue("ExpiryDate").Checked = dr("ExpiryDate_Visible")

                Next

            End If
        End If

        dt.Dispose()
    End Sub

    ''' <summary>
    ''' Supplies RadGrid1 with the search results across PasswordListsToSearch, using the search
    ''' term kept in the session when there is one. It also sets the expiry date column's format to
    ''' the short date pattern of the user's culture, falling back to the site culture.
    ''' </summary>
    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource

        ' Search stickiness: a remembered term is written back into the combo box, so paging or
        ' sorting keeps searching the same term.
        If Session("RadFilter_SearchTerm") <> "" Then
            RadComboBox1.Text = Session("RadFilter_SearchTerm")
        End If

        Dim dt As DataTable = New DataTable()

        If RadComboBox1.Text = "" Then
            ' An empty box is sent to SearchAllPasswords as the single ¿ character rather than an
            ' empty string. The erase button is hidden because there is no term to clear.
            dt = SearchAllPasswords("¿", PasswordListsToSearch)   
            RadGrid1.DataSource = dt
            EraseButton.Visible = False
        Else
            dt = SearchAllPasswords(RadComboBox1.Text, PasswordListsToSearch) 
            RadGrid1.DataSource = dt
            EraseButton.Visible = True
        End If
        dt.Dispose()

        ' The column is cast to GridBoundColumn, so the ExpiryDate column must be a bound column
        ' in the grid markup.
        Dim dateColumn As GridBoundColumn = DirectCast(RadGrid1.Columns.FindByUniqueName("ExpiryDate"), GridBoundColumn)

        ' A user-specific culture name takes priority. An empty one falls back to the site-wide
        ' culture in Session("CultureInfo").
        If Session("UserCultureInfo").ToString <> "" Then
            Dim formatInfo As DateTimeFormatInfo = New CultureInfo(Session("UserCultureInfo").ToString, False).DateTimeFormat
            ' For example, the "en-GB" culture has the short date pattern dd/MM/yyyy, giving the
            ' format string "{0:dd/MM/yyyy}".
            dateColumn.DataFormatString= "{0:" & formatInfo.ShortDatePattern & "}" 
        Else
            Dim formatInfo As DateTimeFormatInfo = New CultureInfo(Session("CultureInfo").ToString, False).DateTimeFormat
            dateColumn.DataFormatString= "{0:" & formatInfo.ShortDatePattern & "}" 
        End If
        
    End Sub


    ''' <summary>
    ''' Supplies the favorites grid, filtered to the same list IDs as the search grid, and formats
    ''' its expiry dates the same way as RadGrid1_NeedDataSource.
    ''' </summary>
    Protected Sub RadGrid2_NeedDataSource(ByVal source As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid2.NeedDataSource

        Dim dt As DataTable = New DataTable()
        dt = QueryAllFavoritePasswords(PasswordListsToSearch)
        RadGrid2.DataSource = dt  
        dt.Dispose()

        Dim dateColumn As GridBoundColumn = DirectCast(RadGrid2.Columns.FindByUniqueName("ExpiryDate"), GridBoundColumn)

        If Session("UserCultureInfo").ToString <> "" Then
            Dim formatInfo As DateTimeFormatInfo = New CultureInfo(Session("UserCultureInfo").ToString, False).DateTimeFormat
            dateColumn.DataFormatString = "{0:" & formatInfo.ShortDatePattern & "}" 
        Else
            Dim formatInfo As DateTimeFormatInfo = New CultureInfo(Session("CultureInfo").ToString, False).DateTimeFormat
            dateColumn.DataFormatString = "{0:" & formatInfo.ShortDatePattern & "}" 
        End If

    End Sub


    ''' <summary>
    ''' Handles the row menu in the search results grid. Each item's Value is the nine-field string
    ''' built in RadGrid1_ItemDataBound: ID, title, list name, list ID, favorite flag, link ID,
    ''' permission, username, description, joined by ¿. Navigation items redirect; delete, favorite,
    ''' unlink and expire act on the data and then rebind both grids.
    ''' </summary>
    Protected Sub RadMenu1_ItemClick(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadMenuEventArgs)

        Dim MenuItemValue As String = e.Item.Value.ToString

        Dim Result() As String
        Dim strSplit As Char() = {"¿"c}
        ' Split positions follow the order in ItemDataBound. For example,
        ' "12¿Web¿Servers¿3¿False¿¿M¿admin¿" gives Result(0)="12", Result(3)="3", and an empty
        ' Result(5), meaning the password is not linked.
        Result = MenuItemValue.Split(strSplit)

        ' Stored for every click, before the branches below.
        Session("Description") = Result(1)

        ' Contains is used instead of an exact match because ItemDataBound appended a count to
        ' this item's text, for example "View Individual Password Permissions (2)". An exact
        ' Select Case would never match it.
        If (e.Item.Text.Contains("View Individual Password Permissions")) Then
            Session("Title") = Result(1)
            ' Response.Redirect with its default end-response behaviour stops the handler here, so
            ' the Select Case below is not reached.
            Response.Redirect("viewpasswordpermissions.aspx?passwordlistid=" & Result(3) & "&passwordid=" & Result(0) & "&NavFrom=PasswordsHome&PasswordList=" & HttpUtility.UrlEncode(Result(2)) & "&ScreenWidth=" & Request.QueryString("ScreenWidth"))
        End If
        ' Same reason as above: the text ends with the document count, such as "View Documents
        ' (3)".
        If (e.Item.Text.Contains("View Documents")) Then
            Response.Redirect("/passwords/documents/passworddocuments.aspx?passwordlistid=" & Result(3) & "&passwordid=" & Result(0) & "&title=" & HttpUtility.UrlEncode(Result(1)) & "&PasswordList=" & HttpUtility.UrlEncode(Result(2)) & "&LinkID=" & HttpUtility.UrlEncode(Result(5)) & "&Permission=" & Result(6))
        End If

        ' The remaining items keep their original text, so exact matches work for them.
        Select Case e.Item.Text

            ' Delete menu item 
            Case "Delete"
                ' The linked path needs both the session setting on and a non-empty link ID.
                ' Otherwise only the clicked password is moved to the recycle bin.
                If Session("SyncLinkedPasswordDeleteStatus") = True And Not result(5).ToString = "" Then
                    Dim PasswordList2 As String = ""
                    Dim sSQLCmd2 As String = ""
                    Dim PasswordListID2 As Integer = 0

                    ' The OleDb provider name is put in front of the configured connection string,
                    ' because this code uses the OleDb classes rather than the SQL client.
                    Dim objConn2 As New System.Data.OleDb.OleDbConnection("Provider=SQLOLEDB;" + System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    Dim objCmd2 As New System.Data.OleDb.OleDbCommand(sSQLCmd2, objConn2)

                    objConn2.Open()
                    Dim objDR2 As OleDbDataReader

                    sSQLCmd2 = "SELECT Passwords.PasswordID, Passwords.Title, PasswordLists.PasswordList, Passwords.PasswordListID, Passwords.Username, Passwords.Description "
                    sSQLCmd2 = sSQLCmd2 & "FROM [Passwords] "
                    sSQLCmd2 = sSQLCmd2 & "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                    ' The query finds every password sharing the link ID, which includes the
                    ' clicked one, so each copy is recycled in the loop below.
                    sSQLCmd2 = sSQLCmd2 & "WHERE (Passwords.LinkID = ?)"
                  
                    objCmd2 = New System.Data.OleDb.OleDbCommand(sSQLCmd2, objConn2)
                    ' OleDb binds the ? placeholders by position, not by name. The parameter name
                    ' here is only a label.
                    objCmd2.Parameters.AddWithValue("LinkID", result(5).ToString())
                    objDR2 = objCmd2.ExecuteReader()

                    ' Each linked row is recycled with its own list ID and list name, so copies in
                    ' other lists are handled with their own details.
                    If objDR2.HasRows Then
                        Do While objDR2.Read
                            MovePasswordRecycleBin(CInt(objDR2("PasswordID")), objDR2("Title"), objDR2("PasswordList"), CInt(objDR2("PasswordListID")), objDR2("Username"), objDR2("Description"))
                        Loop
                    End If

                    objDR2.Dispose()
                    objCmd2.Dispose()
                    objConn2.Dispose()

                Else
                    ' Uses split fields 0, 1, 2 and 3, plus 7 (username) and 8 (description).
                    MovePasswordRecycleBin(CInt(result(0)), result(1), result(2), CInt(result(3)), result(7), result(8))
                End If

                ' Both grids are rebound because the same password can show in the search results
                ' and in the favorites at once.
                RadGrid1.Rebind()
                RadGrid2.Rebind()
            
            ' Toggle FavoritePassword menu item
            Case "Toggle Favorite Status"
                ' Field 4 holds the current favorite flag as "True" or "False", and CBool turns it
                ' back into a Boolean for ToggleFavoriteStatus.
                ToggleFavoriteStatus(CInt(Result(0)), CBool(Result(4)))
                RadGrid1.Rebind()
                RadGrid2.Rebind()

            ' Unlink Password menu item
            Case "Unlink Password"
                ' Field 5 is the link ID. The menu item is only made visible when that ID is
                ' non-empty.
                UnlinkPassword(CInt(Result(0)), Result(5))
                RadGrid1.Rebind()
                RadGrid2.Rebind()

            ' Expire Password menu item
            Case "Expire Password Now"

                ' A linked password is expired in every list that shares its link ID. Otherwise
                ' only the clicked one is expired.
                If Not result(5).ToString = "" Then

                    Dim PasswordList2 As String = ""
                    Dim sSQLCmd2 As String = ""

                    Dim objConn2 As New System.Data.OleDb.OleDbConnection("Provider=SQLOLEDB;" + System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    Dim objCmd2 As New System.Data.OleDb.OleDbCommand(sSQLCmd2, objConn2)

                    objConn2.Open()
                    Dim objDR2 As OleDbDataReader

                    sSQLCmd2 = "SELECT Passwords.PasswordID, Passwords.Title, PasswordLists.PasswordList, Passwords.PasswordListID, Passwords.Username, Passwords.Description "
                    sSQLCmd2 = sSQLCmd2 & "FROM [Passwords] "
                    sSQLCmd2 = sSQLCmd2 & "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                    sSQLCmd2 = sSQLCmd2 & "WHERE (Passwords.LinkID = ?)"

                    objCmd2 = New System.Data.OleDb.OleDbCommand(sSQLCmd2, objConn2)
                    objCmd2.Parameters.AddWithValue("LinkID", result(5).ToString())
                    objDR2 = objCmd2.ExecuteReader()

                    If objDR2.HasRows Then
                        Do While objDR2.Read
                            ' Only the ID and list ID columns are needed to expire each linked
                            ' copy. The other selected columns are not read here.
                            ExpirePasswordNow(CInt(objDR2("PasswordID")), CInt(objDR2("PasswordListID")))
                        Loop
                    End If

                    objDR2.Dispose()
                    objCmd2.Dispose()
                    objConn2.Dispose()

                    RadGrid1.Rebind()
                    RadGrid2.Rebind()

                Else
                    ' Field 0 is the password ID and field 3 is its list ID.
                    ExpirePasswordNow(CInt(Result(0)), CInt(Result(3)))
                    RadGrid1.Rebind()
                    RadGrid2.Rebind()
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Handles the row menu in the favorites grid. It follows RadMenu1_ItemClick, except that its
    ''' permissions redirect carries no PasswordList or ScreenWidth parameters. Changes to the
    ''' shared behaviour have to be made in both handlers.
    ''' </summary>
    Protected Sub RadMenu2_ItemClick(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadMenuEventArgs)
        
        Dim MenuItemValue As String = e.Item.Value.ToString

        Dim Result() As String
        Dim strSplit As Char() = {"¿"c}
        Result = MenuItemValue.Split(strSplit)

        Session("Description") = Result(1)

        If (e.Item.Text.Contains("View Individual Password Permissions")) Then
            Session("Title") = Result(1)
            ' This redirect sends fewer query parameters than the search grid's version.
            Response.Redirect("viewpasswordpermissions.aspx?passwordlistid=" & Result(3) & "&passwordid=" & Result(0) & "&NavFrom=PasswordsHome")
        End If
        If (e.Item.Text.Contains("View Documents")) Then
            Response.Redirect("/passwords/documents/passworddocuments.aspx?passwordlistid=" & Result(3) & "&passwordid=" & Result(0) & "&title=" & HttpUtility.UrlEncode(Result(1)) & "&PasswordList=" & HttpUtility.UrlEncode(Result(2)) & "&LinkID=" & HttpUtility.UrlEncode(Result(5)) & "&Permission=" & Result(6))
        End If

        Select Case e.Item.Text

            ' Delete menu item 
            Case "Delete"
                ' Same linked-delete rule as in RadMenu1_ItemClick: the session setting must be on
                ' and the link ID must be non-empty.
                If Session("SyncLinkedPasswordDeleteStatus") = True And Not result(5).ToString = "" Then
                    Dim PasswordList2 As String = ""
                    Dim sSQLCmd2 As String = ""
                    Dim PasswordListID2 As Integer = 0

                    Dim objConn2 As New System.Data.OleDb.OleDbConnection("Provider=SQLOLEDB;" + System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    Dim objCmd2 As New System.Data.OleDb.OleDbCommand(sSQLCmd2, objConn2)

                    objConn2.Open()
                    Dim objDR2 As OleDbDataReader

                    sSQLCmd2 = "SELECT Passwords.PasswordID, Passwords.Title, PasswordLists.PasswordList, Passwords.PasswordListID, Passwords.Username, Passwords.Description "
                    sSQLCmd2 = sSQLCmd2 & "FROM [Passwords] "
                    sSQLCmd2 = sSQLCmd2 & "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                    sSQLCmd2 = sSQLCmd2 & "WHERE (Passwords.LinkID = ?)"

                    objCmd2 = New System.Data.OleDb.OleDbCommand(sSQLCmd2, objConn2)
                    objCmd2.Parameters.AddWithValue("LinkID", result(5).ToString())
                    objDR2 = objCmd2.ExecuteReader()

                    If objDR2.HasRows Then
                        Do While objDR2.Read
                            MovePasswordRecycleBin(CInt(objDR2("PasswordID")), objDR2("Title"), objDR2("PasswordList"), CInt(objDR2("PasswordListID")), objDR2("Username"), objDR2("Description"))
                        Loop
                    End If

                    objDR2.Dispose()
                    objCmd2.Dispose()
                    objConn2.Dispose()

                Else
                    ' The single-password path uses the same field positions as the search grid
                    ' handler.
                    MovePasswordRecycleBin(CInt(result(0)), result(1), result(2), CInt(result(3)), result(7), result(8))
                End If
                RadGrid1.Rebind()
                RadGrid2.Rebind()

            ' Toggle FavoritePassword menu item
            Case "Toggle Favorite Status"
                ' After toggling, the password may leave the favorites grid, which is why both
                ' grids are rebound.
                ToggleFavoriteStatus(CInt(Result(0)), CBool(Result(4)))
                RadGrid1.Rebind()
                RadGrid2.Rebind()

            ' Unlink Password menu item
            Case "Unlink Password"
                UnlinkPassword(CInt(Result(0)), Result(5))
                RadGrid1.Rebind()
                RadGrid2.Rebind()

            ' Expire Password menu item
            Case "Expire Password Now"
                ' Same linked-expiry rule as the search grid handler.
                If Not result(5).ToString = "" Then

                    Dim PasswordList2 As String = ""
                    Dim sSQLCmd2 As String = ""

                    Dim objConn2 As New System.Data.OleDb.OleDbConnection("Provider=SQLOLEDB;" + System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    Dim objCmd2 As New System.Data.OleDb.OleDbCommand(sSQLCmd2, objConn2)

                    objConn2.Open()
                    Dim objDR2 As OleDbDataReader

                    sSQLCmd2 = "SELECT Passwords.PasswordID, Passwords.Title, PasswordLists.PasswordList, Passwords.PasswordListID, Passwords.Username, Passwords.Description "
                    sSQLCmd2 = sSQLCmd2 & "FROM [Passwords] "
                    sSQLCmd2 = sSQLCmd2 & "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                    sSQLCmd2 = sSQLCmd2 & "WHERE (Passwords.LinkID = ?)"

                    objCmd2 = New System.Data.OleDb.OleDbCommand(sSQLCmd2, objConn2)
                    objCmd2.Parameters.AddWithValue("LinkID", result(5).ToString())
                    objDR2 = objCmd2.ExecuteReader()

                    If objDR2.HasRows Then
                        Do While objDR2.Read
                            ExpirePasswordNow(CInt(objDR2("PasswordID")), CInt(objDR2("PasswordListID")))
                        Loop
                    End If

                    objDR2.Dispose()
                    objCmd2.Dispose()
                    objConn2.Dispose()

                    RadGrid1.Rebind()
                    RadGrid2.Rebind()

                Else
                    ExpirePasswordNow(CInt(Result(0)), CInt(Result(3)))
                    RadGrid1.Rebind()
                    RadGrid2.Rebind()
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Opens the edit window for a row. CommandArgument carries four ¿-separated fields: password
    ''' ID, list ID, list name, permission. This is a different order from the menu value string.
    ''' </summary>
    Protected Sub RadGrid1_ItemCommand(ByVal source As Object, ByVal e As Telerik.Web.UI.GridCommandEventArgs) Handles RadGrid1.ItemCommand

        If e.CommandName = "EditPassword" Then

            Dim Result() As String

            Dim strSplit As Char() = {"¿"c}
            ' For example, "12¿3¿Servers¿M" gives ID 12, list 3, list name "Servers" and
            ' permission "M".
            Result = e.CommandArgument.ToString.Split(strSplit)

            Dim PasswordID As String
            Dim PasswordListID As String
            Dim PasswordList As String
            Dim Permission As String
            Dim script As String

            PasswordID = Result(0)
            PasswordListID = Result(1)
            PasswordList = Result(2)
            Permission = Result(3)
            Session("PasswordList") = Result(2)

            ' Only the ID, list ID and permission go into the URL. The list name travels in
            ' Session("PasswordList") instead.
            Dim AddEditPasswordURL As String = "/passwords/shared/editpassword.aspx?passwordid=" & Result(0) & "&passwordlistid=" & Result(1) & "&permission=" & Result(3) & "&NavFrom=PasswordsHome"

            ' The URL is placed inside a single-quoted JavaScript string, so a quote in any field
            ' would end that string early.
            script = "OpenAddEditPasswordWindow('" & AddEditPasswordURL & "');"
            ' The script runs in the browser when the response loads. The fixed key "OpenWindow"
            ' means only one such script is registered per request.
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", script.ToString(), True)

        End If

    End Sub

    ''' <summary>
    ''' Same as RadGrid1_ItemCommand, for the favorites grid.
    ''' </summary>
    Protected Sub RadGrid2_ItemCommand(ByVal source As Object, ByVal e As Telerik.Web.UI.GridCommandEventArgs) Handles RadGrid2.ItemCommand

        If e.CommandName = "EditPassword" Then

            Dim Result() As String

            Dim strSplit As Char() = {"¿"c}
            ' Uses the same four-field layout as the search grid's command argument.
            Result = e.CommandArgument.ToString.Split(strSplit)

            Dim PasswordID As String
            Dim PasswordListID As String
            Dim PasswordList As String
            Dim Permission As String
            Dim script As String

            PasswordID = Result(0)
            PasswordListID = Result(1)
            PasswordList = Result(2)
            Permission = Result(3)
            Session("PasswordList") = Result(2)

            Dim AddEditPasswordURL As String = "/passwords/shared/editpassword.aspx?passwordid=" & Result(0) & "&passwordlistid=" & Result(1) & "&permission=" & Result(3) & "&NavFrom=PasswordsHome"

            script = "OpenAddEditPasswordWindow('" & AddEditPasswordURL & "');"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", script.ToString(), True)

        End If

    End Sub

    ''' <summary>
    ''' Runs for each row as the search grid binds. It builds the nine-field ¿-joined value that
    ''' RadMenu1_ItemClick splits, stores it on every menu item, adds counts to three item texts,
    ''' marks near-expiry dates in red, and enables or disables items by the row's permission, link,
    ''' private-list flag and passive-node state.
    ''' </summary>
    Protected Sub RadGrid1_ItemDataBound(ByVal sender As Object, ByVal e As Telerik.Web.UI.GridItemEventArgs) Handles RadGrid1.ItemDataBound

        Try
            If TypeOf e.Item Is GridDataItem Then

                ' Each row has its own menu instance inside its template, found by control ID.
                Dim Menu As RadMenu = DirectCast(e.Item.FindControl("RadMenu1"), RadMenu)
                Dim Value1 As String = ""
                Dim Value2 As String = ""
                Dim Value3 As String = ""

                ' Every value comes from the row's DataKeyValues, so each of these fields must be
                ' listed in the grid's DataKeyNames.
                Dim PasswordID As String = DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("PasswordID").ToString
                Dim PasswordListID As String = DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("PasswordListID").ToString
                Dim PasswordList As String = DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("PasswordList").ToString
                Dim Title As String = DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("Title").ToString
                Dim Permissions As String = DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("Permissions").ToString
                ' The three counts are converted with CInt, so a null key value would raise an
                ' error and end up in the Catch below.
                Dim IntHistory As Integer = CInt(DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("History").ToString)
                Dim IntIndividualPermissions As Integer = CInt(DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("IndividualPermissions").ToString)
                Dim IntDocumentCount As Integer = CInt(DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("DocumentCount").ToString)
                Dim FavoritePassword As String = DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("FavoritePassword").ToString
                Dim LinkID As String = DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("LinkID").ToString
                Dim PrivatePasswordList As String = DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("PrivatePasswordList").ToString
                Dim Username As String = DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("Username").ToString
                Dim Description As String = DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("Description").ToString

                ' The field order here fixes the split positions used by RadMenu1_ItemClick, so
                ' the two must change together.
                Dim MenuItemValue As String = PasswordID & "¿" & Title & "¿" & PasswordList & "¿" & PasswordListID & "¿" & FavoritePassword & "¿" & LinkID & "¿" & Permissions & "¿" & Username & "¿" & Description

                ' The item's text becomes, for example, "View & Compare History of Changes (4)".
                ' After this, the item can only be found by its new text, held in Value1.
                Value1 = Menu.FindItemByText("View & Compare History of Changes").Text & " (" & IntHistory & ")"
                Menu.FindItemByText("View & Compare History of Changes").Text = Value1

                Value2 = Menu.FindItemByText("View Individual Password Permissions").Text & " (" & IntIndividualPermissions & ")"
                Menu.FindItemByText("View Individual Password Permissions").Text = Value2

                Menu.FindItemByText("Toggle Favorite Status").Value = MenuItemValue
                ' These lookups use Value1 and Value2 because the renaming above has already
                ' changed the texts. Swapping the order would make FindItemByText return Nothing.
                Menu.FindItemByText(Value1).Value = MenuItemValue
                Menu.FindItemByText(Value2).Value = MenuItemValue
                Menu.FindItemByText("Copy or Move to Different Password List").Value = MenuItemValue
                Menu.FindItemByText("View Linked Passwords").Value = MenuItemValue
                Menu.FindItemByText("Unlink Password").Value = MenuItemValue
                Menu.FindItemByText("Copy or Email Password Permalink").Value = MenuItemValue
                Menu.FindItemByText("Expire Password Now").Value = MenuItemValue

                ' Renamed the same way, and then found again through Value3 below.
                Value3 = Menu.FindItemByText("View Documents").Text & " (" & IntDocumentCount & ")"
                Menu.FindItemByText("View Documents").Text = Value3

                Menu.FindItemByText(Value3).Value = MenuItemValue
                Menu.FindItemByText("Delete").Value = MenuItemValue

                If TypeOf e.Item Is GridDataItem Then
                    Dim dataItem As GridDataItem = DirectCast(e.Item, GridDataItem)

                    ' Highlight dates in red if Password is expiring in the next 30 days
                    If dataItem("ExpiryDate").Text <> "&nbsp;" Then
                        ' The check is against one calendar month from now, not a fixed 30 days.
                        ' Dates already in the past are also coloured red. The text "&nbsp;" is
                        ' what an empty bound cell holds, so blank dates are skipped.
                        If ConvertDate(dataItem("ExpiryDate").Text, Session("UserCultureInfo").ToString) <= DateAdd("m", 1, Now) Then dataItem("ExpiryDate").ForeColor = Color.Red
                    End If
                End If


                ' "V" removes everything that changes the password or its permissions. "M" allows
                ' copy/move and delete unless the session modify flags forbid them. "A" enables
                ' everything the switch handles. Other codes leave the markup defaults.
                Select Case Permissions
                    Case "V"
                        Menu.FindItemByText(Value2).Enabled = False
                        Menu.FindItemByText("Copy or Move to Different Password List").Enabled = False
                        Menu.FindItemByText("Unlink Password").Enabled = False
                        Menu.FindItemByText("Delete").Enabled = False
                        Menu.FindItemByText("Expire Password Now").Enabled = False

                    ' For "M", the individual permissions item stays disabled, because only "A"
                    ' may manage permissions.
                    Case "M"
                        Menu.FindItemByText(Value2).Enabled = False
                        Menu.FindItemByText("Copy or Move to Different Password List").Enabled = True
                        Menu.FindItemByText("Delete").Enabled = True

                        ' Code to lock Delete or Move feature based on Folder/Password based permissions (or Global SuperUser credentials)
                        Dim modifyPermissions() As String = Session("ModifyPermissions").Split(New Char() {":"c})   ' r(0) = Allow modify "Permissions + Delete" Rights, r(1) = "Allow modify ability to Unlink Password", r(2) = "Allow modify ability to Copy or Move Password", r(3) = "Allow modify ability to Expire a Password"

                        ' Session("ModifyPermissions") is colon-separated. For example,
                        ' "True:False:True:True" disables unlinking (index 1) but keeps copy/move
                        ' and delete (index 2).
                        If modifyPermissions(1) = "False" Then Menu.FindItemByText("Unlink Password").Enabled = False

                        If modifyPermissions(2) = "False" Then

                            Menu.FindItemByText("Copy or Move to Different Password List").Enabled = False
                            Menu.FindItemByText("Delete").Enabled = False

                        End If

                    ' "A" turns these items back on in case the markup starts with them disabled.
                    Case "A"
                        Menu.FindItemByText(Value2).Enabled = True
                        Menu.FindItemByText("Copy or Move to Different Password List").Enabled = True
                        Menu.FindItemByText("Delete").Enabled = True
                End Select

                ' The link-related items are only made visible here, for rows that carry a link
                ' ID.
                If LinkID <> "" Then
                    Menu.FindItemByText("View Linked Passwords").Visible = True
                    Menu.FindItemByText("Unlink Password").Visible = True
                End If

                ' Disable the Permalink menu item for Private Password Lists
                If PrivatePasswordList = "True" Then
                    ' This check is applied after the permission switch, so it holds whatever the
                    ' permission level.
                    Menu.FindItemByText("Copy or Email Password Permalink").Enabled = False
                End If

                ' Disable some menu items for Passive Node
                If Session("PassiveNode") = True Then

                    ' This runs last, so on a passive node it overrides anything the permission
                    ' switch enabled.
                    Menu.FindItemByText("Toggle Favorite Status").Enabled = False
                    Menu.FindItemByText("Copy or Move to Different Password List").Enabled = False
                    Menu.FindItemByText("Unlink Password").Enabled = False
                    Menu.FindItemByText("Delete").Enabled = False
                    Menu.FindItemByText("Expire Password Now").Enabled = False

                End If

            End If
        Catch ex As Exception
            ' A failed date conversion goes to the dedicated date error page. Its message is
            ' recognised by the text it contains.
            If ex.Message.Contains("'Date' is not valid") Then
                Response.Redirect("/error/dateerror.aspx")
            Else
                ' Passing False keeps the current thread running, so binding of the remaining rows
                ' may still happen before the redirect takes effect.
                Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
            End If
            
        End Try

    End Sub

    ''' <summary>
    ''' Same row setup as RadGrid1_ItemDataBound, applied to the favorites grid and its RadMenu2.
    ''' The value string built here is the one RadMenu2_ItemClick splits.
    ''' </summary>
    Protected Sub RadGrid2_ItemDataBound(ByVal sender As Object, ByVal e As Telerik.Web.UI.GridItemEventArgs) Handles RadGrid2.ItemDataBound

        Try
            If TypeOf e.Item Is GridDataItem Then

                Dim Menu As RadMenu = DirectCast(e.Item.FindControl("RadMenu2"), RadMenu)
                Dim Value1 As String = ""
                Dim Value2 As String = ""
                Dim Value3 As String = ""

                Dim PasswordID As String = DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("PasswordID").ToString
                Dim PasswordListID As String = DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("PasswordListID").ToString
                Dim PasswordList As String = DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("PasswordList").ToString
                Dim Title As String = DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("Title").ToString
                Dim Permissions As String = DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("Permissions").ToString
                Dim IntHistory As Integer = CInt(DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("History").ToString)
                Dim IntIndividualPermissions As Integer = CInt(DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("IndividualPermissions").ToString)
                Dim IntDocumentCount As Integer = CInt(DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("DocumentCount").ToString)
                Dim FavoritePassword As String = DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("FavoritePassword").ToString
                Dim LinkID As String = DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("LinkID").ToString
                Dim PrivatePasswordList As String = DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("PrivatePasswordList").ToString
                Dim Username As String = DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("Username").ToString
                Dim Description As String = DirectCast(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex), System.Collections.Hashtable).Item("Description").ToString

                Dim MenuItemValue As String = PasswordID & "¿" & Title & "¿" & PasswordList & "¿" & PasswordListID & "¿" & FavoritePassword & "¿" & LinkID & "¿" & Permissions & "¿" & Username & "¿" & Description

                Value1 = Menu.FindItemByText("View & Compare History of Changes").Text & " (" & IntHistory & ")"
                Menu.FindItemByText("View & Compare History of Changes").Text = Value1

                Value2 = Menu.FindItemByText("View Individual Password Permissions").Text & " (" & IntIndividualPermissions & ")"
                Menu.FindItemByText("View Individual Password Permissions").Text = Value2

                Menu.FindItemByText("Toggle Favorite Status").Value = MenuItemValue
                Menu.FindItemByText(Value1).Value = MenuItemValue
                Menu.FindItemByText(Value2).Value = MenuItemValue
                Menu.FindItemByText("Copy or Move to Different Password List").Value = MenuItemValue
                Menu.FindItemByText("View Linked Passwords").Value = MenuItemValue
                Menu.FindItemByText("Unlink Password").Value = MenuItemValue
                Menu.FindItemByText("Copy or Email Password Permalink").Value = MenuItemValue
                Menu.FindItemByText("Expire Password Now").Value = MenuItemValue

                Value3 = Menu.FindItemByText("View Documents").Text & " (" & IntDocumentCount & ")"
                Menu.FindItemByText("View Documents").Text = Value3

                Menu.FindItemByText(Value3).Value = MenuItemValue
                Menu.FindItemByText("Delete").Value = MenuItemValue

                If TypeOf e.Item Is GridDataItem Then
                    Dim dataItem As GridDataItem = DirectCast(e.Item, GridDataItem)

                    ' Highlight dates in red if Password is expiring in the next 30 days
                    If dataItem("ExpiryDate").Text <> "&nbsp;" Then
                        If ConvertDate(dataItem("ExpiryDate").Text, Session("UserCultureInfo").ToString) <= DateAdd("m", 1, Now) Then dataItem("ExpiryDate").ForeColor = Color.Red
                    End If
                End If

                Select Case Permissions
                    Case "V"
                        Menu.FindItemByText(Value2).Enabled = False
                        Menu.FindItemByText("Copy or Move to Different Password List").Enabled = False
                        Menu.FindItemByText("Unlink Password").Enabled = False
                        Menu.FindItemByText("Delete").Enabled = False
                        Menu.FindItemByText("Expire Password Now").Enabled = False

                    Case "M"
                        Menu.FindItemByText(Value2).Enabled = False
                        Menu.FindItemByText("Copy or Move to Different Password List").Enabled = True
                        Menu.FindItemByText("Delete").Enabled = True

                        ' Code to lock Delete or Move feature based on Folder/Password based permissions (or Global SuperUser credentials)
                        Dim modifyPermissions() As String = Session("ModifyPermissions").Split(New Char() {":"c})   ' r(0) = Allow modify "Permissions + Delete" Rights, r(1) = "Allow modify ability to Unlink Password", r(2) = "Allow modify ability to Copy or Move Password", r(3) = "Allow modify ability to Expire a Password"

                        If modifyPermissions(1) = "False" Then Menu.FindItemByText("Unlink Password").Enabled = False

                        If modifyPermissions(2) = "False" Then

                            Menu.FindItemByText("Copy or Move to Different Password List").Enabled = False
                            Menu.FindItemByText("Delete").Enabled = False

                        End If

                    Case "A"
                        Menu.FindItemByText(Value2).Enabled = True
                        Menu.FindItemByText("Copy or Move to Different Password List").Enabled = True
                        Menu.FindItemByText("Delete").Enabled = True
                End Select

                If LinkID <> "" Then
                    Menu.FindItemByText("View Linked Passwords").Visible = True
                    Menu.FindItemByText("Unlink Password").Visible = True
                End If

                ' Disable the Permalink menu item for Private Password Lists
                If PrivatePasswordList = "True" Then
                    Menu.FindItemByText("Copy or Email Password Permalink").Enabled = False
                End If

                ' Disable some menu items for Passive Node
                If Session("PassiveNode") = True Then

                    Menu.FindItemByText("Toggle Favorite Status").Enabled = False
                    Menu.FindItemByText("Copy or Move to Different Password List").Enabled = False
                    Menu.FindItemByText("Unlink Password").Enabled = False
                    Menu.FindItemByText("Delete").Enabled = False
                    Menu.FindItemByText("Expire Password Now").Enabled = False

                End If

            End If
        Catch ex As Exception
            If ex.Message.Contains("'Date' is not valid") Then
                Response.Redirect("/error/dateerror.aspx")
            Else
                Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
            End If
            
        End Try

    End Sub


    ''' <summary>
    ''' Pushes the user's saved display options from the session into the controls and both grids:
    ''' record count, pager style, chart switch and chart colours.
    ''' </summary>
    Sub ApplyScreenCustomisations()

        Dim SearchCriteria As String = ""
        Dim dt As DataTable = New DataTable()

        ' The records setting is kept as text. The "0" comparison below depends on that.
        NumberOfRecords.Text = Session("HomePage_Records")
        Dim strPagerStyle = Session("PagerStyle")

        ' Also sets the pager radio button, so that SaveOptionsButton_Click reads back the current
        ' choice.
        If strPagerStyle = 0 Then
            RadGrid1.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev
            RadGrid2.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev
            PagerStyleRadioButton.SelectedIndex = 0
        ElseIf strPagerStyle = 1 Then
            RadGrid1.MasterTableView.PagerStyle.Mode = GridPagerMode.Slider
            RadGrid2.MasterTableView.PagerStyle.Mode = GridPagerMode.Slider
            PagerStyleRadioButton.SelectedIndex = 1
        End If

        ' "0" turns paging off, so every row shows on one page. Any other value is used as the
        ' page size; for example "25" gives 25 rows per page in both grids.
        If Session("HomePage_Records") <> "0" Then
            RadGrid1.PageSize = Session("HomePage_Records")
            RadGrid1.AllowPaging = True

            RadGrid2.PageSize = Session("HomePage_Records")
            RadGrid2.AllowPaging = True
        Else
            RadGrid1.AllowPaging = False
            RadGrid2.AllowPaging = False
        End If


        ' Session values are assigned directly to Boolean properties, relying on implicit
        ' conversion of the stored value.
        CB_ShowStatisticsChart.Checked = Session("Statistics_Visible")

        ' The combo box takes the background colour of its selected item, so the closed box shows
        ' the chosen colour.
        TopUsersComboBox.SelectedValue = Session("TopUsersColor")
        TopUsersComboBox.BackColor = TopUsersComboBox.SelectedItem.BackColor

        TopPasswordsComboBox.SelectedValue = Session("TopPasswordsColor")
        TopPasswordsComboBox.BackColor = TopPasswordsComboBox.SelectedItem.BackColor

        ' The chart and its surrounding section follow the same session flag.
        RadChart1.Visible = Session("Statistics_Visible")
        Statistics_Div.Visible = Session("Statistics_Visible")

    End Sub

    
    ''' <summary>
    ''' Called from the browser with the screen width as its argument. It resets sorting and
    ''' grouping on both grids before rebinding, and resizes and redraws the chart if it is shown.
    ''' </summary>
    Protected Sub RadAjaxManager1_AjaxRequest(sender As Object, e As AjaxRequestEventArgs) Handles RadAjaxManager1.AjaxRequest  

        ' Clearing the sort and group expressions first means the rebind returns rows in their
        ' default order.
        RadGrid1.MasterTableView.SortExpressions.Clear()
        RadGrid1.MasterTableView.GroupByExpressions.Clear()
        RadGrid1.Rebind()

        RadGrid2.MasterTableView.SortExpressions.Clear()
        RadGrid2.MasterTableView.GroupByExpressions.Clear()
        RadGrid2.Rebind()

        If Session("Statistics_Visible") = True Then
            ' e.Argument is the screen width. For example, 1500 gives a 1450-pixel chart.
            RadChart1.Width = CInt(e.Argument) - 50
            DisplayStatistics()
        End If

    End Sub

    ''' <summary>
    ''' Draws a 31-day bar chart, from 30 days ago to today, with one series for the most active
    ''' user each day and one for the most active password each day. Both series draw from the lists
    ''' in PasswordListsToSearch. The bar colours come from the two combo boxes. This code reuses
    ''' the chart's first two series, so the markup must define at least two.
    ''' </summary>
    Protected Sub DisplayStatistics()

        Dim dtTopUsers As DataTable = New DataTable()
        Dim dtTopPasswords As DataTable
        dtTopPasswords = New DataTable()

        ' Both queries are limited to the lists gathered in Page_Load. When no list is chosen, the
        ' array holds just one empty slot.
        dtTopUsers = QueryTopUserActivity30Days(PasswordListsToSearch)
        dtTopPasswords = QueryTopPasswords30Days(PasswordListsToSearch)

        ' The title names the current list through Session("PasswordList"), or says all lists when
        ' none is chosen.
        If Request.QueryString("PasswordListID") = "" Then
            RadChart1.ChartTitle.TextBlock.Text = "Most Active Users and Passwords - All Password Lists"
        Else
            RadChart1.ChartTitle.TextBlock.Text = "Most Active Users and Passwords - " & Session("PasswordList")
        End If

        ' Removes the items from earlier draws, so repeated calls in one request do not stack
        ' bars.
        RadChart1.Series.ClearItems()

        Dim strTopUsersColor As String = TopUsersComboBox.SelectedValue
        Dim strTopPasswordsColor As String = TopPasswordsComboBox.SelectedValue

        ' A combo value is an "r,g,b" text such as "137,189,202", which becomes the bar's main
        ' colour.
        Dim TopUsersMainColor() As String = strTopUsersColor.Split(","c)
        Dim TopPasswordsMainColor() As String = strTopPasswordsColor.Split(","c)
        Dim TopUsersSecondColor() As String = "".Split(","c)
        Dim TopPasswordsSecondColor() As String = "".Split(","c)

        ' Fixed RGB values for the second gradient colour, picked by the combo item's text name.
        Dim strBlue As String = "137,189,202"
        Dim strRed As String = "175,89,89"
        Dim strOrange As String = "203,124,80"
        Dim strGreen As String = "122,173,123"
        Dim strPink As String = "198,129,139"
        Dim strYellow As String = "223,189,102"

        ' The second colour is chosen by the item's text, while the main colour comes from its
        ' value.
        Select Case TopUsersComboBox.SelectedItem.Text
            Case "Blue"
                TopUsersSecondColor = strBlue.Split(","c)
            Case "Red"
                TopUsersSecondColor = strRed.Split(","c)
            Case "Orange"
                TopUsersSecondColor = strOrange.Split(","c)
            Case "Green"
                TopUsersSecondColor = strGreen.Split(","c)
            Case "Pink"
                TopUsersSecondColor = strPink.Split(","c)
            Case "Yellow"
                TopUsersSecondColor = strYellow.Split(","c)
        End Select

        Select Case TopPasswordsComboBox.SelectedItem.Text
            Case "Blue"
                TopPasswordsSecondColor = strBlue.Split(","c)
            Case "Red"
                TopPasswordsSecondColor = strRed.Split(","c)
            Case "Orange"
                TopPasswordsSecondColor = strOrange.Split(","c)
            Case "Green"
                TopPasswordsSecondColor = strGreen.Split(","c)
            Case "Pink"
                TopPasswordsSecondColor = strPink.Split(","c)
            Case "Yellow"
                TopPasswordsSecondColor = strYellow.Split(","c)
        End Select

        ' For example, "137,189,202" splits into 137, 189 and 202 for Color.FromArgb. Index 0 is
        ' the users series and index 1 is the passwords series.
        Dim MainColors() As Color = New Color() {Color.FromArgb(CInt(TopUsersMainColor(0)), CInt(TopUsersMainColor(1)), CInt(TopUsersMainColor(2))), Color.FromArgb(CInt(TopPasswordsMainColor(0)), CInt(TopPasswordsMainColor(1)), CInt(TopPasswordsMainColor(2)))}
        Dim SecondColors() As Color = New Color() {Color.FromArgb(CInt(TopUsersSecondColor(0)), CInt(TopUsersSecondColor(1)), CInt(TopUsersSecondColor(2))), Color.FromArgb(CInt(TopPasswordsSecondColor(0)), CInt(TopPasswordsSecondColor(1)), CInt(TopPasswordsSecondColor(2)))}

        ' Registering the palette and setting it by name applies the colour pairs to the series in
        ' order.
        Dim seriesPalette As New Telerik.Charting.Palette("seriesPalette", MainColors, SecondColors)
        RadChart1.CustomPalettes.Add(seriesPalette)
        RadChart1.SeriesPalette = "seriesPalette"

        ' A near-white gradient keeps the chart background plain.
        RadChart1.Appearance.FillStyle.MainColor = Color.FromArgb(252, 252, 252)
        RadChart1.Appearance.FillStyle.SecondColor = Color.FromArgb(252, 252, 252)
        RadChart1.Appearance.FillStyle.FillType = Telerik.Charting.Styles.FillType.Gradient

        Dim EndDate As Double = DateTime.Now.Date.ToOADate()
        Dim StartDate As Double = DateTime.Now.Date.AddDays(-30).ToOADate()
        ' The x axis runs over OLE automation date values from 30 days ago to today in steps of 1,
        ' which gives one tick per day.
        RadChart1.PlotArea.XAxis.AddRange(StartDate, EndDate, 1)

        Dim TopUsersSeries As New Telerik.Charting.ChartSeries()
        TopUsersSeries.Appearance.LegendDisplayMode = Telerik.Charting.ChartSeriesLegendDisplayMode.ItemLabels
        TopUsersSeries.Type = Telerik.Charting.ChartSeriesType.StackedBar
        TopUsersSeries.Appearance.FillStyle.FillType = Telerik.Charting.Styles.FillType.Gradient
        ' This replaces the newly built series with the chart's existing first series, so the
        ' appearance settings above do not apply to what is drawn.
        TopUsersSeries = RadChart1.Series(0)

        Dim TopPasswordsSeries As New Telerik.Charting.ChartSeries()
        TopPasswordsSeries.Appearance.LegendDisplayMode = Telerik.Charting.ChartSeriesLegendDisplayMode.ItemLabels
        TopPasswordsSeries.Type = Telerik.Charting.ChartSeriesType.StackedBar
        TopPasswordsSeries.Appearance.FillStyle.FillType = Telerik.Charting.Styles.FillType.Gradient
        ' The same happens for the second series, at index 1.
        TopPasswordsSeries = RadChart1.Series(1)

        Dim intCount As Integer = 0
        Dim intDay As Integer = 0

        ' Counting down from 30 to 0 adds items oldest first, so the bars line up with the axis
        ' from left to right.
        For intDay = 30 To 0 Step -1

            ' DateValue(Now) removes the time of day, so each AuditDate is a midnight value that
            ' can be compared with the date column.
            Dim AuditDate As Date = DateAdd("d", -intDay, DateValue(Now))
            Dim strAuditDate As String = ""

            ' The tooltip date uses the user's culture when one is set, and otherwise the site
            ' culture, the same as the grid date columns.
            If Session("UserCultureInfo").ToString <> "" Then
                Dim formatInfo As DateTimeFormatInfo = New CultureInfo(Session("UserCultureInfo").ToString, False).DateTimeFormat
                strAuditDate = String.Format("{0:" & formatInfo.ShortDatePattern & "}", AuditDate)
            Else
                Dim formatInfo As DateTimeFormatInfo = New CultureInfo(Session("CultureInfo").ToString, False).DateTimeFormat
                strAuditDate = String.Format("{0:" & formatInfo.ShortDatePattern & "}", AuditDate)
            End If

            Dim TopUsersItem As New Telerik.Charting.ChartSeriesItem()
            Dim TopPasswordsItem As New Telerik.Charting.ChartSeriesItem()

            ' A fresh view per day filters the whole table again. An item with no matching row is
            ' still added, with no value, to keep that day's slot.
            Dim dvTopUsers As New DataView(dtTopUsers)
            ' The date is put into the filter through its default string conversion. The table's
            ' AuditDate values must compare equal in that form.
            dvTopUsers.RowFilter = "AuditDate = '" & AuditDate & "'"

            ' If several rows match one day, each one overwrites the item, so the last row is the
            ' one shown.
            If dvTopUsers.Count > 0 Then
                For Each drv As DataRowView In dvTopUsers
                    ' Names and titles are HTML-encoded because the tooltip is rendered as markup,
                    ' with "<br>" as the line break.
                    TopUsersItem.YValue = drv("ActivityCount")
                    TopUsersItem.ActiveRegion.Tooltip = strAuditDate & "<br>" & drv("ActivityCount") & " audit events by " & HttpUtility.HtmlEncode(drv("FirstName").ToString()) & " " & HttpUtility.HtmlEncode(drv("Surname").ToString())
                Next
            End If

            Dim dvTopPasswords As New DataView(dtTopPasswords)
            dvTopPasswords.RowFilter = "AuditDate = '" & AuditDate & "'"

            If dvTopPasswords.Count > 0 Then
                For Each drv As DataRowView In dvTopPasswords
                    TopPasswordsItem.YValue = drv("ActivityCount")
                    TopPasswordsItem.ActiveRegion.Tooltip = strAuditDate & "<br>" & drv("ActivityCount") & " audit events for Password '" & HttpUtility.HtmlEncode(drv("Title").ToString()) & "' (" & HttpUtility.HtmlEncode(drv("PasswordList").ToString()) & ")"
                Next
            End If

            ' Exactly one item is added per day to each series, 31 in all.
            TopUsersSeries.AddItem(TopUsersItem)
            TopPasswordsSeries.AddItem(TopPasswordsItem)

        Next

        ' The Contains checks stop a series from being added twice, since both variables already
        ' point to series in the chart.
        If Not RadChart1.Series.Contains(TopUsersSeries) Then RadChart1.Series.Add(TopUsersSeries)
        If Not RadChart1.Series.Contains(TopPasswordsSeries) Then RadChart1.Series.Add(TopPasswordsSeries)
        ' The chart is bound after all items are in place.
        RadChart1.DataBind()

        dtTopUsers.Dispose()
        dtTopPasswords.Dispose()

    End Sub

    ''' <summary>
    ''' Records a clipboard copy sent by the browser through hiddenPasswordField. The field holds
    ''' seven ¿-separated values: type, title, description, password ID, list name, list ID,
    ''' username. A "Password" type also notifies subscribers, applies one-time access and refreshes
    ''' the grids; any other type is audited as a username copy.
    ''' </summary>
    Protected Sub AddAuditEvent(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Result() As String
        ' The layout read here differs from AddPasswordViewedEvent's, which expects the ID first,
        ' so the browser must fill the field to match whichever handler it triggers.
        Result = hiddenPasswordField.Value.ToString.Split("¿"c)

        Dim strType As String = Result(0)
        Dim strTitle As String = Result(1)
        Dim strDescription As String = Result(2)
        Dim strPasswordID As String = Result(3)
        Dim strPasswordList As String = Result(4)
        Dim strPasswordListID As String = Result(5)
        Dim strAuditType As String = ""
        Dim strAuditDescription As String = ""
        Dim strUserName As String = Result(6)
        Dim strAuditDetails As String = ""
        Dim script As String = ""

        Try

            ' Only the exact text "Password" counts as a password copy. Any other type is treated
            ' as a username copy.
            If strType = "Password" Then

                strAuditType = "Password Copied to Clipboard"
                ' The audit text names the acting user from the session. For example: "<FirstName>
                ' <Surname> (<UserID>) copied the password for 'Web' (Servers) to the clipboard. "
                strAuditDescription = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") copied the password for '" & strTitle & "' (" & strPasswordList & ") to the clipboard. "

                ' The details are added in parentheses. Empty username or description parts are
                ' left out, giving for example "(Title = Web, Username = admin)."
                strAuditDetails = "(Title = " & strTitle
                If strUserName <> "" Then
                    strAuditDetails = strAuditDetails & ", Username = " & strUserName
                End If
                If strDescription <> "" Then
                    strAuditDetails = strAuditDetails & ", Description = " & strDescription
                End If
                strAuditDescription = strAuditDescription & strAuditDetails & ")."

                NotifySubscribers("Password Copied To Clipboard", CInt(strPasswordListID), strPasswordList, CInt(strPasswordID), strTitle)
                ' A copy can use up one-time access, which is why both grids are rebound right
                ' after this.
                CheckIfOneTimeAccess(strPasswordID, strTitle, strPasswordListID, strPasswordList)

                ' Rebinding shows any change in the password's state straight away.
                RadGrid1.Rebind()
                RadGrid2.Rebind()
                FavoritesPanel.RaisePostBackEvent(DateTime.Now.ToString())

            Else

                ' Username copies are audited, but they send no notifications and do not touch
                ' one-time access.
                strAuditType = "UserName Copied to Clipboard"
                strAuditDescription = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") copied the UserName for '" & strTitle & "' (" & strPasswordList & ") to the clipboard. "

                strAuditDetails = "(Title = " & strTitle
                If strUserName <> "" Then
                    strAuditDetails = strAuditDetails & ", Username = " & strUserName
                End If
                If strDescription <> "" Then
                    strAuditDetails = strAuditDetails & ", Description = " & strDescription
                End If
                strAuditDescription = strAuditDescription & strAuditDetails & ")."

            End If

            ' The IDs are converted with CInt, so non-numeric fields throw and reach the Catch
            ' below before anything is audited.
            AddAuditing(strAuditType, strAuditDescription, CInt(strPasswordListID), CInt(strPasswordID))

            ' After either kind of copy, the browser is told to start clearing its clipboard.
            script = "top.initiateClipboardClear();"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ClearClipboard", script.ToString(), True)

            ' The chart is redrawn so the new audit event can show up in today's bar.
            If Session("Statistics_Visible") = True Then
                RadChart1.Width = CInt(Request.QueryString("screenwidth")) - 50
                DisplayStatistics()
            End If

        Catch ex As Exception
            HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
        End Try

    End Sub

    ''' <summary>
    ''' Records that a password was viewed. The hidden field layout is ID, title, then unused
    ''' positions 2 and 3, list name, list ID, username, description. It notifies subscribers,
    ''' writes the audit entry and refreshes the chart. Unlike AddAuditEvent, it has no error
    ''' handler.
    ''' </summary>
    Protected Sub AddPasswordViewedEvent(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Result() As String
        ' Here index 0 is the password ID, while in AddAuditEvent index 0 is the type.
        Result = hiddenPasswordField.Value.ToString.Split("¿"c)

        Dim strPasswordID As String = Result(0)
        Dim strTitle As String = Result(1)
        Dim strPasswordList As String = Result(4)
        Dim strPasswordListID As String = Result(5)
        Dim strDescription As String = Result(7)
        Dim strUserName As String = Result(6)
        Dim strAuditDescription As String = ""
        Dim strAuditDetails As String = ""

        ' Subscribers are notified before the audit entry is written.
        NotifySubscribers("Password Viewed", CInt(strPasswordListID), strPasswordList, CInt(strPasswordID), strTitle)

        strAuditDescription = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password for '" & strTitle & "' (" & strPasswordList & "). "

        strAuditDetails = "(Title = " & strTitle
        If strUserName <> "" Then
            strAuditDetails = strAuditDetails & ", Username = " & strUserName
        End If
        If strDescription <> "" Then
            strAuditDetails = strAuditDetails & ", Description = " & strDescription
        End If
        strAuditDescription = strAuditDescription & strAuditDetails & ")."

        ' The audit type and the notification both use "Password Viewed".
        AddAuditing("Password Viewed", strAuditDescription, CInt(strPasswordListID), CInt(strPasswordID))

        If Session("Statistics_Visible") = True Then
            RadChart1.Width = CInt(Request.QueryString("screenwidth")) - 50
            DisplayStatistics()
        End If

    End Sub

    ''' <summary>
    ''' Applies one-time access for the password in the hidden field, using the same layout as
    ''' AddPasswordViewedEvent, and refreshes both grids.
    ''' </summary>
    Protected Sub OneTimeAccessButton_Click(sender As Object, e As EventArgs) Handles OneTimeAccessButton.Click

        Dim Result() As String
        ' Fields 0, 1, 4 and 5 are the password ID, title, list name and list ID.
        Result = hiddenPasswordField.Value.ToString.Split("¿"c)

        Dim strPasswordID As String = Result(0)
        Dim strTitle As String = Result(1)
        Dim strPasswordList As String = Result(4)
        Dim strPasswordListID As String = Result(5)

        Try
            ' Does nothing when the first field holds the literal "Password", which is the type
            ' value AddAuditEvent puts in that position rather than an ID.
            If strPasswordID <> "Password" Then
                CheckIfOneTimeAccess(strPasswordID, strTitle, strPasswordListID, strPasswordList)
                RadGrid1.Rebind()
                RadGrid2.Rebind()
            End If
        Catch ex As Exception
            ' The error page receives the password and list details in its stacktrace parameter
            ' instead of the exception's stack trace.
            HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=PasswordID=" & strPasswordID & ", Title=" & strTitle & ", PasswordListID=" & Request.QueryString("PasswordListID") & ", PasswordList=" & Session("PasswordList"), False)
        End Try

    End Sub

    ''' <summary>
    ''' Builds a row of asterisks for display in place of a password. A PasswordMaskingLength of 0
    ''' matches the password's own length; any other value fixes the length.
    ''' </summary>
    Protected Function MaskPassword(ByVal strPassword As String) As String

        Dim intLength As Integer = strPassword.Length
        Dim i As Integer = 0
        Dim strMask As String = "*"

        ' For example, with a setting of 0 and the 8-character password "abcd1234", the loop runs
        ' for i = 0 to 6 and adds 7 stars to the starting one, giving 8. An empty password still
        ' gives one star, because the loop does not run.
        If Session("PasswordMaskingLength") = 0 Then
            For i = 0 To intLength - 2
                strMask = strMask & "*"
            Next
        Else
            ' For a fixed length of 12, the loop runs 11 times after the first star, so every
            ' password shows as exactly 12 stars.
            For i = 0 To Session("PasswordMaskingLength") - 2
                strMask = strMask & "*"
            Next
        End If

        Return strMask

    End Function

    ''' <summary>
    ''' Stores the typed term in the session, so RadGrid1_NeedDataSource uses it on this rebind and
    ''' on later visits. Only the search grid is rebound, because favorites do not depend on the
    ''' term.
    ''' </summary>
    Protected Sub RadComboBox1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadComboBox1.TextChanged
        Session("RadFilter_SearchTerm") = CStr(Me.RadComboBox1.Text)
        EraseButton.Visible = True
        RadGrid1.Rebind()
    End Sub

    ''' <summary>
    ''' Does the same as RadComboBox1_TextChanged, for users who click the search button instead.
    ''' </summary>
    Protected Sub SearchButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles SearchButton.Click
        Session("RadFilter_SearchTerm") = CStr(Me.RadComboBox1.Text)
        EraseButton.Visible = True
        RadGrid1.Rebind()
    End Sub

    ''' <summary>
    ''' Turns the combo box text into an OR filter over eight fields (Title, UserName, Description,
    ''' the three generic fields, Notes and URL), with one contains-expression per word for each
    ''' field. The filter is converted to a SQL expression for the search grid and then removed from
    ''' the filter control.
    ''' </summary>
    Sub ApplySearchFilter()

        Dim SearchItem As String = RadComboBox1.Text.ToString()
        ' Words are split on single spaces. For example, "web prod" becomes two words and so 16
        ' expressions, and a row matches if any of the eight fields contains either word.
        Dim parts As String() = SearchItem.Split(New [Char]() {" "c})

        ' build RadFilter Filter now
        Dim provider As RadFilterSqlQueryProvider = Nothing

        ' The root group is set to OR, so that every added expression widens the match rather than
        ' narrowing it.
        RadFilter1.RootGroup.GroupOperation = RadFilterGroupOperation.[Or]

        For i As Integer = 1 To parts.Length
            Dim expressionName As String = "expression" + i.ToString()
            ' Build RadFilter Filter now
            Dim containsFilterExpression2 As New RadFilterContainsFilterExpression("Title")
            RadFilter1.RootGroup.AddExpression(containsFilterExpression2)
            ' The value is set after the expression is added to the group. Both steps must happen
            ' before ProcessGroup reads the tree.
            containsFilterExpression2.Value = parts(i - 1).ToString()
        Next

        For i As Integer = 1 To parts.Length
            Dim expressionName As String = "expression" + i.ToString()
            ' Build RadFilter Filter now
            Dim containsFilterExpression As New RadFilterContainsFilterExpression("UserName")
            RadFilter1.RootGroup.AddExpression(containsFilterExpression)
            containsFilterExpression.Value = parts(i - 1).ToString()
        Next

        For i As Integer = 1 To parts.Length
            Dim expressionName As String = "expression" + i.ToString()
            ' Build RadFilter Filter now
            Dim containsFilterExpression1 As New RadFilterContainsFilterExpression("Description")
            RadFilter1.RootGroup.AddExpression(containsFilterExpression1)
            containsFilterExpression1.Value = parts(i - 1).ToString()
        Next

        For i As Integer = 1 To parts.Length
            Dim expressionName As String = "expression" + i.ToString()
            ' Build RadFilter Filter now
            Dim containsFilterExpression1 As New RadFilterContainsFilterExpression("GenericField1")
            RadFilter1.RootGroup.AddExpression(containsFilterExpression1)
            containsFilterExpression1.Value = parts(i - 1).ToString()
        Next

        For i As Integer = 1 To parts.Length
            Dim expressionName As String = "expression" + i.ToString()
            ' Build RadFilter Filter now
            Dim containsFilterExpression1 As New RadFilterContainsFilterExpression("GenericField2")
            RadFilter1.RootGroup.AddExpression(containsFilterExpression1)
            containsFilterExpression1.Value = parts(i - 1).ToString()
        Next

        For i As Integer = 1 To parts.Length
            Dim expressionName As String = "expression" + i.ToString()
            ' Build RadFilter Filter now
            Dim containsFilterExpression1 As New RadFilterContainsFilterExpression("GenericField3")
            RadFilter1.RootGroup.AddExpression(containsFilterExpression1)
            containsFilterExpression1.Value = parts(i - 1).ToString()
        Next

        For i As Integer = 1 To parts.Length
            Dim expressionName As String = "expression" + i.ToString()
            ' Build RadFilter Filter now
            Dim containsFilterExpression1 As New RadFilterContainsFilterExpression("Notes")
            RadFilter1.RootGroup.AddExpression(containsFilterExpression1)
            containsFilterExpression1.Value = parts(i - 1).ToString()
        Next

        For i As Integer = 1 To parts.Length
            Dim expressionName As String = "expression" + i.ToString()
            ' Build RadFilter Filter now
            Dim containsFilterExpression1 As New RadFilterContainsFilterExpression("URL")
            RadFilter1.RootGroup.AddExpression(containsFilterExpression1)
            containsFilterExpression1.Value = parts(i - 1).ToString()
        Next


        ' now query the Database
        provider = New RadFilterSqlQueryProvider()
        ' The provider walks the group and builds the SQL WHERE text that the grid then applies.
        provider.ProcessGroup(RadFilter1.RootGroup)
        ' The expression is set on the master table view, so only RadGrid1 is filtered.
        RadGrid1.MasterTableView.FilterExpression = provider.Result
        ' now clear the filter expression after we've built the SQL Filter Expression - so they magically disappear
        RadFilter1.RootGroup.Expressions.Clear()

    End Sub

    ''' <summary>
    ''' Saves the options panel: it writes every choice to the session and to storage, then applies
    ''' them straight away to the grids, the favorites layout and the chart, so the user sees the
    ''' result without reloading.
    ''' </summary>
    Protected Sub SaveOptionsButton_Click(sender As Object, e As EventArgs) Handles SaveOptionsButton.Click  

        ' Kept as text. Elsewhere, "0" means paging is off.
        Session("HomePage_Records") = NumberOfRecords.Text

        ' The radio values "NextPrev" and "Slider" become the 0 and 1 codes that Page_Load and
        ' ApplyScreenCustomisations understand.
        Select Case PagerStyleRadioButton.SelectedValue
            Case "NextPrev"
                Session("PagerStyle") = 0
            Case "Slider"
                Session("PagerStyle") = 1
        End Select

        Session("Statistics_Visible") = CB_ShowStatisticsChart.Checked

        Session("TopUsersColor") = TopUsersComboBox.SelectedValue
        Session("TopPasswordsColor") = TopPasswordsComboBox.SelectedValue
        TopUsersComboBox.BackColor = TopUsersComboBox.SelectedItem.BackColor
        TopPasswordsComboBox.BackColor = TopPasswordsComboBox.SelectedItem.BackColor

        ' The screen options are stored as the values now in the session, so storage and session
        ' cannot drift apart.
        UpdateHomePageScreenOptions(Session("HomePage_Records"), Session("PagerStyle"), Session("Statistics_Visible"), Session("TopUsersColor"), Session("TopPasswordsColor"))

        ' Update Search Results Columns screen options
        UpdateHomePageColumns("S", SearchResultsColumns.FindItemByValue("UserName").Checked, SearchResultsColumns.FindItemByValue("Description").Checked, SearchResultsColumns.FindItemByValue("GenericField1").Checked, SearchResultsColumns.FindItemByValue("GenericField2").Checked, SearchResultsColumns.FindItemByValue("GenericField3").Checked, SearchResultsColumns.FindItemByValue("AccountType").Checked, SearchResultsColumns.FindItemByValue("URL").Checked, SearchResultsColumns.FindItemByValue("Password").Checked, SearchResultsColumns.FindItemByValue("PasswordStrength").Checked, SearchResultsColumns.FindItemByValue("ExpiryDate").Checked)
        ' Update Favorite Passwords Columns screen options
        UpdateHomePageColumns("F", FavoritePasswordsColumns.FindItemByValue("UserName").Checked, FavoritePasswordsColumns.FindItemByValue("Description").Checked, FavoritePasswordsColumns.FindItemByValue("GenericField1").Checked, FavoritePasswordsColumns.FindItemByValue("GenericField2").Checked, FavoritePasswordsColumns.FindItemByValue("GenericField3").Checked, FavoritePasswordsColumns.FindItemByValue("AccountType").Checked, FavoritePasswordsColumns.FindItemByValue("URL").Checked, FavoritePasswordsColumns.FindItemByValue("Password").Checked, FavoritePasswordsColumns.FindItemByValue("PasswordStrength").Checked, FavoritePasswordsColumns.FindItemByValue("ExpiryDate").Checked)

        ' Stored first, then copied into the session, so the layout check below and later page
        ' loads see the same value.
        UpdateHideFavoritePasswords(HideFavoritePasswords.Checked)
        Session("HideFavoritePasswords") = HideFavoritePasswords.Checked

        ' Favorites hidden: the search grid takes the full width. Shown: the two grids sit side by
        ' side at 49% each.
        If Session("HideFavoritePasswords").ToString = "True" Then

            RadGrid2.Visible = False
            Favorites_Div.Visible = False
            SearchResults_Div.Style("width") = "100%"

            HideFavoritePasswords.Checked = True
            FavoritePasswordsColumns.Enabled = False

        Else

            RadGrid2.Visible = True
            Favorites_Div.Visible = True
            ' With favorites shown again, the search results area goes back to 49% width.
            SearchResults_Div.Style("width") = "49%"

            HideFavoritePasswords.Checked = False
            FavoritePasswordsColumns.Enabled = True

        End If

        ' Reloads the column settings just saved, which also sets up the favorites grid if it was
        ' turned back on.
        QueryHomePageColumns()

        ' The same paging rule as ApplyScreenCustomisations: "0" turns paging off, and any other
        ' value is the page size.
        If Session("HomePage_Records") <> "0" Then
            RadGrid1.PageSize = Session("HomePage_Records")
            RadGrid1.AllowPaging = True

            RadGrid2.PageSize = Session("HomePage_Records")
            RadGrid2.AllowPaging = True
        Else
            RadGrid1.AllowPaging = False
            RadGrid2.AllowPaging = False
        End If

        Select Case Session("PagerStyle")
            Case 0
                RadGrid1.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev
                RadGrid2.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev
            Case 1
                RadGrid1.MasterTableView.PagerStyle.Mode = GridPagerMode.Slider
                RadGrid2.MasterTableView.PagerStyle.Mode = GridPagerMode.Slider
        End Select

        ' ChartPanel is switched here as well as the chart and its section, because the chart may
        ' have been hidden on an earlier request.
        If Session("Statistics_Visible") = True Then

            RadChart1.Width = CInt(Request.QueryString("screenwidth")) - 50

            RadChart1.Visible = True
            ChartPanel.Visible = True
            Statistics_Div.Visible = True
            DisplayStatistics()

        Else

            RadChart1.Visible = False
            ChartPanel.Visible = False
            Statistics_Div.Visible = False

        End If

        RadGrid1.Rebind()
        RadGrid2.Rebind()

    End Sub

    ''' <summary>
    ''' Closing the options without saving brings back the visibility the session still holds and
    ''' rebinds, leaving the stored settings unchanged.
    ''' </summary>
    Protected Sub CancelSaveOptionsButton_Click(sender As Object, e As EventArgs) Handles CancelSaveOptionsButton.Click  

        ' The chart is redrawn because it is built in code and is not kept between requests.
        If Session("Statistics_Visible") = True Then
            DisplayStatistics()
            RadChart1.Visible = True
            ChartPanel.Visible = True
            Statistics_Div.Visible = True
        Else
            RadChart1.Visible = False
            ChartPanel.Visible = False
            Statistics_Div.Visible = False
        End If

        RadGrid1.Rebind()
        RadGrid2.Rebind()

    End Sub

    ''' <summary>
    ''' Loads the default password generator options, set "0", into the page's generator controls.
    ''' GeneratePasswordButton_Click later passes those control values to the generator.
    ''' </summary>
    Sub PopulateHiddenPasswordGeneratorFields()

        Dim dt As DataTable = New DataTable()
        dt = QueryPasswordGeneratorOptions("0")

        ' Missing generator options send the user to the not-found page.
        If dt.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else

            For Each dr As DataRow In dt.Rows

                ' The Boolean columns are assigned directly, relying on implicit conversion from
                ' the data value.
                PG_IncludeAlphaSpecial.Checked = dr("PG_IncludeAlphaSpecial")
                PG_IncludeWordPhrases.Checked = dr("PG_IncludeWordPhrases")
                MinLength.Text = dr("PG_MinLength").ToString
                MaxLength.Text = dr("PG_MaxLength").ToString
                ' These go through ToString, so the "True" or "False" text is converted back to a
                ' Boolean on assignment.
                LowerCaseChars.Checked = dr("PG_LowerCaseChars").ToString
                UpperCaseChars.Checked = dr("PG_UpperCaseChars").ToString
                NumberChars.Checked = dr("PG_NumericChars").ToString
                IncludeHigherAlphaRatio.checked = dr("PG_HigherAlphaRatio").ToString
                IncludeAmbiguousChars.checked = dr("PG_AmbiguousChars").ToString
                IncludeSpecialChars.Checked = dr("PG_SpecialChars").ToString
                SpecialChars.Text = dr("PG_SpecialCharsText").ToString
                IncludeBrackets.checked = dr("PG_BracketChars").ToString
                BracketChars.Text = dr("PG_BracketCharsText").ToString
                PG_NumberOfWords.Text = dr("PG_NumberOfWords").ToString
                PG_MaximumWordLength.Text = dr("PG_MaximumWordLength").ToString
                PG_PrefixAppendWords.Text = dr("PG_PrefixAppendWords").ToString
                PG_SeparateWordsWith.Text = dr("PG_SeparateWordsWith").ToString

            Next

        End If
        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Generates a password with the options held in the generator controls and places it in the
    ''' search combo box. If the bad password check is on and the result matches the bad list, a
    ''' retry message appears in the box instead.
    ''' </summary>
    Protected Sub GeneratePasswordButton_Click(sender As Object, e As ImageClickEventArgs) Handles GeneratePasswordButton.Click  

        Dim result As Integer = 0
        Dim strPasswordStrength As String = ""
        Dim strCheckForBadPasswords As String = ""
        Dim strReturnedPassword As String = ""
        Dim strNewPassword As String = ""

        ' The box is cleared first, so the generated value replaces any search term.
        RadComboBox1.Text = ""
        ' The bad list is reloaded so the check below uses the current entries.
        BadPasswordsDataTable = QueryBadPasswords("")

        ' Generate the new password using the Global Secured Password Generator
        strReturnedPassword = RandomPassword.Generate(PG_IncludeAlphaSpecial.Checked, PG_IncludeWordPhrases.Checked, MinLength.Text, MaxLength.Text, LowerCaseChars.Checked, UpperCaseChars.Checked, NumberChars.Checked, IncludeHigherAlphaRatio.checked, IncludeAmbiguousChars.checked, IncludeSpecialChars.Checked, SpecialChars.Text, IncludeBrackets.checked, BracketChars.Text, PG_NumberOfWords.Text, PG_MaximumWordLength.Text, PG_PrefixAppendWords.Text, PG_SeparateWordsWith.Text)

        ' A BadPasswordStrengthIndicator of 5 turns the bad password check off, and the generated
        ' value is shown unchecked.
        If Session("BadPasswordStrengthIndicator") <> 5 Then

            strCheckForBadPasswords = CheckForBadPasswords(strReturnedPassword)

            ' A non-empty result from CheckForBadPasswords means a match, either exact or by
            ' substring.
            If strCheckForBadPasswords <> "" Then
                strNewPassword = "Generated Password deemed as bad - try again."
            Else
                strNewPassword = strReturnedPassword
            End If

        Else
            strNewPassword = strReturnedPassword
        End If

        ' Clearing the stored term and hiding the erase button keep the generated text from being
        ' treated as a search on the next rebind.
        Session("RadFilter_SearchTerm") = ""
        EraseButton.Visible = False
        ' The generated password, or the retry message, is shown in the search combo box.
        RadComboBox1.Text = strNewPassword

    End Sub

    ''' <summary>
    ''' Disables the favorites column chooser while the hide box is ticked. Nothing is stored until
    ''' SaveOptionsButton_Click runs.
    ''' </summary>
    Protected Sub HideFavoritePasswords_CheckedChanged(sender As Object, e As EventArgs) Handles HideFavoritePasswords.CheckedChanged

        If HideFavoritePasswords.Checked = True Then
            FavoritePasswordsColumns.Enabled = False     
        Else
            FavoritePasswordsColumns.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Picks a strength bar image for a row's password from the policy values bound with that row.
    ''' A bad password match replaces the computed level with the level in
    ''' Session("BadPasswordStrengthIndicator").
    ''' </summary>
    Protected Function GetPasswordStrengthImage(ByVal strPassword As String, ByVal MinimumLowerCaseCharacters As String, ByVal MinimumNumericCharacters As String, ByVal MinimumSymbolCharacters As String, ByVal MinimumUpperCaseCharacters As String, ByVal PreferredPasswordLength As String, ByVal RequiresUpperAndLowerCase As String, ByVal CalculationWeightings As String) As String

        Dim result As Integer = 0
        Dim strReturnedImage As String = ""
        Dim strCheckForBadPasswords As String = ""

        ' The arguments are passed in getPasswordStrength's own order, which differs from this
        ' function's parameter order, so calls must not be reordered to match.
        result = getPasswordStrength(strPassword, CalculationWeightings, PreferredPasswordLength, MinimumLowerCaseCharacters, MinimumNumericCharacters, MinimumSymbolCharacters, MinimumUpperCaseCharacters, RequiresUpperAndLowerCase)

        ' Levels 0 to 4 map to pstrength0_l.png through pstrength4_l.png. Any other result returns
        ' an empty string.
        Select Case result

            Case 0
                strReturnedImage = "/images/pstrength0_l.png"
            Case 1
                strReturnedImage = "/images/pstrength1_l.png"
            Case 2
                strReturnedImage = "/images/pstrength2_l.png"
            Case 3
                strReturnedImage = "/images/pstrength3_l.png"
            Case 4
                strReturnedImage = "/images/pstrength4_l.png"

        End Select

        ' A value of 5 turns the override off. Any other value both turns it on and sets the level
        ' to show.
        If Session("BadPasswordStrengthIndicator") <> 5 Then

            strCheckForBadPasswords = CheckForBadPasswords(strPassword)

            If strCheckForBadPasswords <> "" Then

                ' For example, a computed level of 4 with a bad match and an indicator of 1 shows
                ' pstrength1_l.png.
                result = CInt(Session("BadPasswordStrengthIndicator"))
                Select Case result
                    Case 0
                        strReturnedImage = "/images/pstrength0_l.png"
                    Case 1
                        strReturnedImage = "/images/pstrength1_l.png"
                    Case 2
                        strReturnedImage = "/images/pstrength2_l.png"
                    Case 3
                        strReturnedImage = "/images/pstrength3_l.png"
                    Case 4
                        strReturnedImage = "/images/pstrength4_l.png"
                End Select

            End If

        End If

        Return strReturnedImage

    End Function

    ''' <summary>
    ''' Returns a strength label for a row's password, from the policy values bound with that row. A
    ''' bad password match replaces the label with bold HTML that names the matched entry.
    ''' </summary>
    Protected Function GetPasswordStrengthText(ByVal strPassword As String, ByVal MinimumLowerCaseCharacters As String, ByVal MinimumNumericCharacters As String, ByVal MinimumSymbolCharacters As String, ByVal MinimumUpperCaseCharacters As String, ByVal PreferredPasswordLength As String, ByVal RequiresUpperAndLowerCase As String, ByVal CalculationWeightings As String) As String

        Dim result As Integer = 0
        Dim strReturnedText As String = ""
        Dim strCheckForBadPasswords As String = ""

        result = getPasswordStrength(strPassword, CalculationWeightings, PreferredPasswordLength, MinimumLowerCaseCharacters, MinimumNumericCharacters, MinimumSymbolCharacters, MinimumUpperCaseCharacters, RequiresUpperAndLowerCase)

        Select Case result

            Case 0
                strReturnedText = "Very Poor"
            Case 1
                strReturnedText = "Weak"
            Case 2
                strReturnedText = "Average"
            Case 3
                strReturnedText = "Strong"
            Case 4
                strReturnedText = "Excellent"

        End Select

        ' The check is skipped entirely when the indicator is 5.
        If Session("BadPasswordStrengthIndicator") <> 5 Then
            strCheckForBadPasswords = CheckForBadPasswords(strPassword)

            If strCheckForBadPasswords <> "" Then
                ' The matched text is inserted into HTML as is. For example, a match on "password"
                ' gives "<b>Bad Password</b> match against <b>'password'</b> ...".
                strReturnedText = "<b>Bad Password</b> match against <b>'" & strCheckForBadPasswords & "'</b> as set by your Security Administrators"
            End If
        End If

        Return strReturnedText

    End Function

    ''' <summary>
    ''' Returns a strength label using the policy that QueryPasswordStrengthPolicy placed in the
    ''' session. On a bad match it returns the label for the indicator level rather than the HTML
    ''' message.
    ''' </summary>
    Protected Function GetPasswordStrengthText2(ByVal strPassword As String) As String

        Dim result As Integer = 0
        Dim strReturnedText As String = ""
        Dim strCheckForBadPasswords As String = ""

        ' These session values must already be loaded. Page_Load does this on the first request,
        ' before binding.
        result = getPasswordStrength(strPassword, Session("CalculationWeightings"), Session("PreferredPasswordLength"), Session("MinimumLowerCaseCharacters"), Session("MinimumNumericCharacters"), Session("MinimumSymbolCharacters"), Session("MinimumUpperCaseCharacters"), Session("RequiresUpperAndLowerCase"))

        Select Case result

            Case 0
                strReturnedText = "Very Poor"
            Case 1
                strReturnedText = "Weak"
            Case 2
                strReturnedText = "Average"
            Case 3
                strReturnedText = "Strong"
            Case 4
                strReturnedText = "Excellent"

        End Select

        If Session("BadPasswordStrengthIndicator") <> 5 Then
            strCheckForBadPasswords = CheckForBadPasswords(strPassword)

            If strCheckForBadPasswords <> "" Then

                ' For example, indicator 2 gives "Average", whatever strength was computed.
                Select Case Session("BadPasswordStrengthIndicator")
                    Case 0
                        strReturnedText = "Very Poor"
                    Case 1
                        strReturnedText = "Weak"
                    Case 2
                        strReturnedText = "Average"
                    Case 3
                        strReturnedText = "Strong"
                    Case 4
                        strReturnedText = "Excellent"
                End Select

            End If

        End If

        Return strReturnedText

    End Function

    ''' <summary>
    ''' Checks a password against BadPasswordsDataTable, ignoring case. It returns the lowercased
    ''' password on an exact match; when the substring setting is on, it returns the first bad entry
    ''' the password contains; otherwise it returns an empty string.
    ''' </summary>
    Protected Function CheckForBadPasswords(ByVal strPassword As String) As String

        Dim strNavigateTo As String = ""
        Dim strReturnText As String = ""
        Dim strMatch As String = "False"

        ' Both sides are lowercased, so "Summer2024" and "summer2024" count as equal.
        strPassword = LCase(strPassword)

        Try
            ' The exact pass runs first and stops at the first match.
            For Each dr As DataRow In BadPasswordsDataTable.Rows
                If strPassword = LCase(dr("BadPassword")) Then
                    strReturnText = strPassword
                    strMatch = "True"
                    Exit For
                End If
            Next

            ' Only runs when the exact pass found nothing. Despite the setting's name, this uses
            ' plain substring containment rather than regular expressions.
            If Session("UseRegExMatchingBadPasswords") = True AndAlso strMatch = "False" Then
                For Each dr As DataRow In BadPasswordsDataTable.Rows
                    ' For example, the entry "Summer" and the password "MySummer1" give
                    ' "mysummer1", which contains "summer", so "summer" is returned.
                    If strPassword.contains(LCase(dr("BadPassword"))) Then
                        strReturnText = LCase(dr("BadPassword"))
                        Exit For
                    End If
                Next 
            End If

        Catch ex As Exception
            ' An exception whose message is "RedirectException" sends the user to strNavigateTo.
            ' Any other error goes to the custom error page without ending the response.
            If ex.Message = "RedirectException" Then
                Response.Redirect(strNavigateTo, True)
            Else
                Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
            End If
        Finally
            ' Because the return value is set in Finally, the function returns whatever it found,
            ' even after an error redirect.
            CheckForBadPasswords = strReturnText
        End Try

    End Function

    Protected Sub FolderOptionsButton_Click(sender As Object, e As ImageClickEventArgs) Handles FolderOptionsButton.Click

        Session("NavigatedFrom") = "" ' Clear Session variable from Searches
        ' The folder page receives the same list ID and screen width that this page was given.
        Response.Redirect("editfolder.aspx?PasswordListID=" & Request.QueryString("PasswordListID") & "&ScreenWidth=" & Request.QueryString("ScreenWidth"))

    End Sub

    ''' <summary>
    ''' Clears the search term from the box and the session, and shows everything in the search grid
    ''' again.
    ''' </summary>
    Protected Sub EraseButton_Click(sender As Object, e As ImageClickEventArgs) Handles EraseButton.Click  

        Session("RadFilter_SearchTerm") = ""
        RadComboBox1.Text = ""
        EraseButton.Visible = False
        RadGrid1.Rebind()
        
    End Sub

    ''' <summary>
    ''' Fetches a password's stored value for display. The list comes from hiddenPasswordField and
    ''' the ID from the PasswordID text box. The value goes into TheValue, and the browser script
    ''' showHidePassword is then run.
    ''' </summary>
    Protected Sub GetValueButton_Click(sender As Object, e As EventArgs) Handles GetValueButton.Click  

        Dim dt As DataTable = New DataTable()
        Dim script As String = ""
        Dim PasswordName As String = ""
        Dim PasswordList As String = ""

        Dim Result() As String
        Dim strSplit As Char() = {"¿"c}
        ' Field 5 is read into PasswordList. In the hidden field layouts read by the other
        ' handlers, that position holds the list ID.
        Result = hiddenPasswordField.Value.ToString.Split(strSplit)
        PasswordList = Result(5)

        ' The lookup pairs that field with the ID typed or set in the PasswordID text box, not
        ' with a field from the split.
        dt = QueryPassword(PasswordList, PasswordID.Text)

        If dt.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            ' If several rows come back, the last row's Password value is the one shown.
            For Each dr As DataRow In dt.Rows
                PasswordName = dr("Password").ToString
            Next
        End If

        ' The fetched value is put into the TheValue control for the browser script to use.
        TheValue.Text = PasswordName
        dt = Nothing
        
        ' Registered under its own key, so it does not clash with the other startup scripts on
        ' this page.
        script = "showHidePassword();"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "showHidePassword", script.ToString(), True)

    End Sub

End Class
