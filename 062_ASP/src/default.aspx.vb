' Runs the user accounts admin page. A Telerik grid lists the accounts returned by QueryUsers, and
' each row's context menu items carry that row's key fields packed into one value. Menu clicks,
' grid commands and buttons then act on those accounts or redirect to the add, edit and import
' pages. Grid paging and page size are loaded from and saved to stored settings keyed by
' "UserAccounts" and the session's screen resolution. Session values steer the page: PassiveNode
' disables the changing actions, FormsBasedAuthentication hides the AD control and picks the CSV
' import page, and UserCultureInfo or CultureInfo picks date formats.
Imports System.Security.Principal
Imports System.Security.Permissions
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.DirectoryServices
Imports System.DirectoryServices.Protocols
Imports Telerik.Web.UI                          'Telerik.Web.UI namespace.

Partial Public Class admin_users_default
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The setup runs on the first request only, so the grid settings, visibility and disabled
        ' states are set once and later postbacks keep them through view state.
        If Not Page.IsPostBack Then

            'Check that the page hasn't been injected into a Frameset
            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            'Load this page's grid settings
            LoadGridSettings("UserAccounts", Session("ScreenResolution"), RadGrid1)

            ' Under forms-based authentication, the Active Directory user control is hidden.
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then AD_UI1.Visible = False

            ' ParentPages lists the pages allowed to lead here, and ValidateReferringPage checks
            ' the request against this one-entry list.
            Dim ParentPages(0) As String
            ParentPages(0) = "/defaultshell.aspx"
            ValidateReferringPage(ParentPages)

            ' On a passive node, the add and import buttons are disabled server-side. Each also
            ' gets a client OnClick of "return false;" so a browser click raises no postback, and
            ' a disabled CSS class makes it look inactive.
            If Session("PassiveNode") = True Then
                GridActionsComboBox.Enabled = False

                AddButton.Enabled = False
                AddButton.Attributes("OnClick") = "return false;"
                AddButton.CssClass = "LinkButton_Disabled"

                ImportADButton.Enabled = False
                ImportADButton.Attributes("OnClick") = "return false;"
                ImportADButton.CssClass = "LinkButton_Disabled"

                ImportCSVButton.Enabled = False
                ImportCSVButton.Attributes("OnClick") = "return false;"
                ImportCSVButton.CssClass = "LinkButton_Disabled"
            End If

        End If

    End Sub

    ''' <summary>
    ''' Opens the add page only when CheckLicenseCount returns True; otherwise the request simply
    ''' finishes and the page is rendered again.
    ''' </summary>
    Protected Sub AddButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddButton.Click
        'Redirect to add page, if license allows
        If CheckLicenseCount() = True Then
            Response.Redirect("add.aspx")

        End If

    End Sub

    ''' <summary>
    ''' Menu item values are built in RadGrid1_ItemDataBound as
    ''' UserID¿FirstName¿Surname¿ExpiryDate¿ExpiryType. For example, "42¿Ann¿Lee¿...¿Disabled"
    ''' splits so that index 0 is "42", 1 is "Ann" and 2 is "Lee".
    ''' </summary>
    Protected Sub RadMenu1_ItemClick(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadMenuEventArgs)

        Dim UserIDsplit() As String = e.Item.Value.ToString.Split(New Char() {"¿"c})

        Select Case e.Item.Text
            ' Toggles the account's status, then rebinds so the grid shows the new status.
            Case "Toggle status - Enabled or Disabled"
                ToggleAccountStatus(UserIDsplit(0))
                RadGrid1.Rebind()

            Case "Reset Any Accepted UAPs For User"
                ResetAcceptedUAP("User", UserIDsplit(0))

            ' VB Case blocks do not fall through, so these two menu texts run no server code in
            ' this handler.
            Case "Report Historical Password Activity"
            Case "Report Password List and Folder Permissions"
            Case "Delete"

                ' Send the User a Password Reset Reminder
                SendPasswordResetReminder(UserIDsplit(0))
                ' SendPasswordResetReminder redirects when it catches an error. Stopping here
                ' means the account is not deleted after a failed reminder step.
                If Response.IsRequestBeingRedirected Then Exit Sub

                ' Delete the User Account
                DeleteUserAccount(UserIDsplit(0), UserIDsplit(1), UserIDsplit(2))

                ' The rebind drops the deleted account from the grid.
                RadGrid1.Rebind()
        End Select

    End Sub

    ''' <summary>
    ''' Calls RecommendPasswordReset for every password list, folders excluded, that the user can
    ''' reach. Access can come through a security group membership or through a direct user entry in
    ''' PasswordListsACL.
    ''' </summary>
    Public Sub SendPasswordResetReminder(ByVal UserID As String)

        Dim ReturnURL As String = ""
        Dim strSQL As String = ""
        Dim PasswordID As String = ""

        Dim RecursionLevel As Integer = 0

        Try

            ' The provider prefix is added in front of the configured connection string, and the
            ' Using block closes the connection even when an exception is thrown.
            Using conn As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                Dim comm As New OleDb.OleDbCommand(strSQL, conn)
                Dim dr As OleDb.OleDbDataReader

                conn.Open()

                strSQL = "SELECT PasswordListsACL.PasswordListID, PasswordLists.PasswordList "
                strSQL &= "FROM [SecurityGroupsMembership] "
                strSQL &= "INNER JOIN [PasswordListsACL] ON SecurityGroupsMembership.SecurityGroupID = PasswordListsACL.SecurityGroupID "
                strSQL &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = PasswordListsACL.PasswordListID "
                ' UNION drops any list the user reaches by both paths, so each list is recommended
                ' for reset once.
                strSQL &= "WHERE (SecurityGroupsMembership.UserID = ?) AND (PasswordLists.Folder = 0) "
                strSQL &= "UNION "
                strSQL &= "SELECT PasswordListsACL.PasswordListID, PasswordLists.PasswordList "
                strSQL &= "FROM [UserAccounts] "
                strSQL &= "INNER JOIN [PasswordListsACL] ON UserAccounts.UserID = PasswordListsACL.UserID "
                strSQL &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = PasswordListsACL.PasswordListID "
                strSQL &= "WHERE (UserAccounts.UserID = ?) AND (PasswordLists.Folder = 0)"

                comm = New OleDb.OleDbCommand(strSQL, conn)
                ' OleDb binds parameters by position, not by name, so the two identical entries
                ' fill the two ? placeholders in order.
                comm.Parameters.AddWithValue("UserID", UserID)
                comm.Parameters.AddWithValue("UserID", UserID)

                dr = comm.ExecuteReader()
                Using dr
                    If dr.HasRows = True Then
                        Do While dr.Read()
                            ' Each list's ID and name are passed to RecommendPasswordReset, with
                            ' empty strings in the other two arguments.
                            RecommendPasswordReset(CStr(dr.Item("PasswordListID")), "", CStr(dr.Item("PasswordList")), "")
                        Loop
                    End If
                End Using

                comm.Dispose()
            End Using


        Catch err As Exception

            If err.Message = "RedirectException" Then
                HttpContext.Current.Response.Redirect(ReturnURL, True)
            Else
                ' Errors are sent to the custom error page with the message and stack trace
                ' URL-encoded into the query string. endResponse is False, so the caller must
                ' check IsRequestBeingRedirected.
                HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(err.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(err.StackTrace), False)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Runs once per grid row as it is bound. Every row's menu items are loaded with the packed key
    ''' fields that RadMenu1_ItemClick splits later.
    ''' </summary>
    Protected Sub RadGrid1_ItemDataBound(ByVal sender As Object, ByVal e As Telerik.Web.UI.GridItemEventArgs) Handles RadGrid1.ItemDataBound

        'Render new User ToolTip for buttons
        If TypeOf e.Item Is GridDataItem Then

            Dim RadMenu1 As Telerik.Web.UI.RadMenu = CType(e.Item.FindControl("RadMenu1"), Telerik.Web.UI.RadMenu)

            Dim UserID As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("UserID").ToString()
            Dim FirstName As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("FirstName").ToString()
            Dim Surname As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Surname").ToString()
            Dim ExpiryDate As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("ExpiryDate").ToString()
            Dim ExpiryType As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("ExpiryType").ToString()
            ' The fields are joined with "¿", and the click handler splits on that same character.
            Dim MenuArguments As String = UserID & "¿" & FirstName & "¿" & Surname & "¿" & ExpiryDate & "¿" & ExpiryType

            RadMenu1.FindItemByText("Toggle status - Enabled or Disabled").Value = MenuArguments
            RadMenu1.FindItemByText("Set Expiry Date").Value = MenuArguments
            RadMenu1.FindItemByText("Reset Any Accepted UAPs For User").Value = MenuArguments
            RadMenu1.FindItemByText("Report Historical Password Activity").Value = MenuArguments
            RadMenu1.FindItemByText("Report Password List and Folder Permissions").Value = MenuArguments
            RadMenu1.FindItemByText("Delete").Value = MenuArguments

            ' Disable some options on the currently logged on user
            If HttpContext.Current.Session("UserID") = UserID Then
                RadMenu1.FindItemByText("Toggle status - Enabled or Disabled").Enabled = False
                RadMenu1.FindItemByText("Set Expiry Date").Enabled = False
                RadMenu1.FindItemByText("Delete").Enabled = False
            End If

            If TypeOf e.Item Is Telerik.Web.UI.GridDataItem Then
                'Cast the grid item object into a GridDataItem
                Dim dataItem As GridDataItem = CType(e.Item, GridDataItem)

                ' The expiry image tooltip is set only when the row has an ExpiryType. It reads
                ' "The users account will be <ExpiryType>" followed by the ExpiryDate, formatted
                ' with the user's chosen culture if one is set and the site culture otherwise.
                Dim ExpiresAtImage As Image = CType(dataItem("ExpiryType").FindControl("ExpiresAtImage"), Image)

                If dataItem.GetDataKeyValue("ExpiryType").ToString <> "" Then
                    If Session("UserCultureInfo").ToString <> "" Then    ' If present, use the User Interface Language selected
                        Dim sFormat As System.Globalization.DateTimeFormatInfo
                        sFormat = New System.Globalization.CultureInfo(Session("UserCultureInfo").ToString, False).DateTimeFormat
                        ' The date format is built from the culture's short date and short time
                        ' patterns. For en-US this gives "{0:M/d/yyyy h:mm tt}", so an expiry of 5
                        ' March 2030 at 14:00 shows as "3/5/2030 2:00 PM".
                        ExpiresAtImage.ToolTip = "The users account will be " & dataItem.GetDataKeyValue("ExpiryType").ToString & " <br />at " & String.Format("{0:" & sFormat.ShortDatePattern & " " & sFormat.ShortTimePattern & "}", CDate(dataItem.GetDataKeyValue("ExpiryDate")))
                    Else
                        Dim sFormat As System.Globalization.DateTimeFormatInfo
                        sFormat = New System.Globalization.CultureInfo(Session("CultureInfo").ToString, False).DateTimeFormat
                        ExpiresAtImage.ToolTip = "The users account will be " & dataItem.GetDataKeyValue("ExpiryType").ToString & " <br />at " & String.Format("{0:" & sFormat.ShortDatePattern & " " & sFormat.ShortTimePattern & "}", CDate(dataItem.GetDataKeyValue("ExpiryDate")))
                    End If
                End If
            End If

            ' On a passive node the changing menu items are disabled, while the two report items
            ' stay enabled.
            If Session("PassiveNode") = True Then
                RadMenu1.FindItemByText("Toggle status - Enabled or Disabled").Enabled = False
                RadMenu1.FindItemByText("Set Expiry Date").Enabled = False
                RadMenu1.FindItemByText("Reset Any Accepted UAPs For User").Enabled = False
                RadMenu1.FindItemByText("Delete").Enabled = False
            End If

        End If

    End Sub

    Protected Sub RadGrid1_ItemCommand(ByVal source As Object, ByVal e As Telerik.Web.UI.GridCommandEventArgs) Handles RadGrid1.ItemCommand

        Select Case e.CommandName
            Case "EditUser"
                ' The EditUser command's argument is placed in the userid query value of the edit
                ' page.
                Response.Redirect("edit.aspx?userid=" & e.CommandArgument)
        End Select

    End Sub

    ''' <summary>
    ''' A combo value of "0" turns paging off and shows all rows. "Save" leaves paging unchanged,
    ''' and any other value is a numeric page size, such as "50", which turns paging on.
    ''' </summary>
    Protected Sub GridActionsComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox.SelectedIndexChanged

        Select Case GridActionsComboBox.SelectedValue
            Case "0"
                RadGrid1.AllowPaging = False
            Case "Save"
            Case Else
                RadGrid1.AllowPaging = True
                RadGrid1.PageSize = GridActionsComboBox.SelectedValue
        End Select

        ' Get the current watermark
        Dim Watermark As String
        ' The watermark saved with the grid settings is the current page size when "Save" is
        ' chosen, and otherwise the selected combo value.
        If GridActionsComboBox.SelectedValue = "Save" Then
            Watermark = RadGrid1.PageSize
        Else
            Watermark = GridActionsComboBox.SelectedValue
        End If

        'Save this Pages Grid Settings
        SaveGridSettings("UserAccounts", Session("ScreenResolution"), RadGrid1, Watermark)

        ' The grid returns to the first page so the current page index stays in range after a page
        ' size change, for example page 5 of 10-row pages when switching to 100 rows.
        RadGrid1.CurrentPageIndex = 0
        RadGrid1.Rebind()

        ' The combo is set back to its prompt text, so choosing the same action again still raises
        ' SelectedIndexChanged.
        GridActionsComboBox.SelectedValue = "Grid Layout Actions..."

    End Sub

    Protected Sub ExportButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportButton.Click

        ' Add Auditing
        AddAuditing("User Accounts Exported", System.Web.HttpContext.Current.Session("FirstName") & " " & System.Web.HttpContext.Current.Session("Surname") & " (" & System.Web.HttpContext.Current.Session("UserID") & ") exported all user accounts to a csv file.", 0, 0)

        ' All accounts are exported, because the user filter array holds one empty string and no
        ' where clause is flagged as passed.
        Dim boolWhereClausePassed As Boolean = False

        Dim strUser(0) As String
        strUser(0) = ""
        Dim DataToReturn As DataTable = QueryUsers(strUser)

        Dim strSpacer(0) As String
        strSpacer(0) = ""
        ' The CSV is written straight into Response.Output.
        CreateCSVfile(boolWhereClausePassed, DataToReturn, "d", "", "", "", Response.Output, True, strSpacer)

    End Sub

    Protected Sub ImportADButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportADButton.Click
        'Redirect to add from Active Directory page, if license allows
        If CheckLicenseCount() = True Then
            Response.Redirect("importad.aspx")
        End If

    End Sub

    Protected Sub ImportCSVButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportCSVButton.Click
        'Redirect to add from CSV page
        If CheckLicenseCount() = True Then
            ' Forms-based authentication uses its own CSV import page.
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                Response.Redirect("importcsvforms.aspx")
            Else
                Response.Redirect("importcsv.aspx")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs whenever the grid needs data, such as after Rebind or a page or sort change, so the
    ''' account list is queried fresh each time.
    ''' </summary>
    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        Dim strUser(0) As String
        strUser(0) = ""
        RadGrid1.DataSource = QueryUsers(strUser)

        Dim CreatedItem As Telerik.Web.UI.GridBoundColumn = CType(RadGrid1.Columns.FindByUniqueName("DateCreated"), Telerik.Web.UI.GridBoundColumn)

        ' The DateCreated column format follows the same culture choice as the expiry tooltip,
        ' preferring UserCultureInfo and falling back to CultureInfo.
        If Session("UserCultureInfo").ToString <> "" Then    ' If present, use the User Interface Language selected
            Dim sFormat As System.Globalization.DateTimeFormatInfo = New System.Globalization.CultureInfo(Session("UserCultureInfo").ToString, False).DateTimeFormat
            CreatedItem.DataFormatString = "{0:" & sFormat.ShortDatePattern & " " & sFormat.ShortTimePattern & "}"
        Else
            Dim sFormat As System.Globalization.DateTimeFormatInfo = New System.Globalization.CultureInfo(Session("CultureInfo").ToString, False).DateTimeFormat
            CreatedItem.DataFormatString = "{0:" & sFormat.ShortDatePattern & " " & sFormat.ShortTimePattern & "}"
        End If

    End Sub

    ' Give Grid Filter Context Menu a baseline reference for coding a apply filter button
    Private Sub RadGrid1_Init(ByVal sender As Object, ByVal e As EventArgs) Handles RadGrid1.Init

        Dim menu As GridFilterMenu = RadGrid1.FilterMenu
        Dim i As Integer = 0

        ' i only advances when an item is kept, because RemoveAt shifts the later items down one
        ' place. For example, with [NoFilter, Between, Contains], Between is removed at index 1,
        ' and Contains then moves to index 1 and is checked next.
        While i < menu.Items.Count

            If menu.Items(i).Text = "NoFilter" Or menu.Items(i).Text = "Contains" Or menu.Items(i).Text = "DoesNotContain" Or menu.Items(i).Text = "StartsWith" Or menu.Items(i).Text = "EndsWith" Or menu.Items(i).Text = "EqualTo" Or menu.Items(i).Text = "NotEqualTo" Or menu.Items(i).Text = "GreaterThan" Or menu.Items(i).Text = "LessThan" Or menu.Items(i).Text = "GreaterThanOrEqualTo" Or menu.Items(i).Text = "LessThanOrEqualTo" Then
                i += 1
            Else
                menu.Items.RemoveAt(i)
            End If

        End While

    End Sub

    Protected Sub RadAjaxManager1_AjaxRequest(ByVal sender As Object, ByVal e As Telerik.Web.UI.AjaxRequestEventArgs) Handles RadAjaxManager1.AjaxRequest

        ' Reset sort Expressions
        RadGrid1.MasterTableView.SortExpressions.Clear()
        ' Sorting and grouping are both cleared before the rebind, so the grid returns to its
        ' default order.
        RadGrid1.MasterTableView.GroupByExpressions.Clear()
        RadGrid1.Rebind()

    End Sub

    Protected Sub RadGrid1_PreRender(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadGrid1.PreRender

        ' Set Focus of the UserID filter box
        Dim filterRow As GridFilteringItem = CType(RadGrid1.MasterTableView.GetItems(GridItemType.FilteringItem)(0), GridFilteringItem)
        Dim UserIDTextBox As TextBox = TryCast(TryCast(filterRow("UserID").Controls(0), TextBox), TextBox)
        UserIDTextBox.Focus()

        ' Loop through the Grid.GetItems, Searching for Items of type Nested View
        For Each insChild As GridNestedViewItem In RadGrid1.MasterTableView.GetItems(GridItemType.NestedView)
            ' Find Child Grid's Hidden Label
            Dim cItemLabel As Label = CType(insChild.FindControl("Label1"), Label)

            ' If Hidden Label Text is Empty
            If cItemLabel.Text = "" Then
                ' Target "+" Sign in Hierarchy Column by Referring Parent Item in the Grid
                Dim insParent As GridDataItem = insChild.ParentItem
                ' Get Parent Grid's Cell Collection
                Dim cl As TableCell = insParent("ExpandColumn")
                ' Clear the Cell to disable "+" Sign
                cl.Controls.Clear()
            End If
        Next

    End Sub

    ''' <summary>
    ''' Exports the historical password activity for the value held in the page's UserID control,
    ''' after writing an audit record.
    ''' </summary>
    Protected Sub ExportPasswordActivityButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportPasswordActivityButton.Click

        ' Add Auditing
        AddAuditing("Reporting", System.Web.HttpContext.Current.Session("FirstName") & " " & System.Web.HttpContext.Current.Session("Surname") & " (" & System.Web.HttpContext.Current.Session("UserID") & ") exported all Historical Password Activity Report to a csv file.", 0, 0)

        Dim boolWhereClausePassed As Boolean = False

        Dim strUser(0) As String
        strUser(0) = UserID.Value

        Dim DataToReturn As DataTable = QueryHistoricalPasswordActivity(strUser)

        Dim strSpacer(0) As String
        strSpacer(0) = ""
        CreateCSVfile(boolWhereClausePassed, DataToReturn, "g", "", "", "", Response.Output, True, strSpacer)

    End Sub

    Protected Sub ExportPasswordListPermissionsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportPasswordListPermissionsButton.Click

        ' Add Auditing
        AddAuditing("Reporting", System.Web.HttpContext.Current.Session("FirstName") & " " & System.Web.HttpContext.Current.Session("Surname") & " (" & System.Web.HttpContext.Current.Session("UserID") & ") exported all Password List and Folder Permissions Report to a csv file.", 0, 0)

        Dim boolWhereClausePassed As Boolean = False

        ' The permissions report is built for the value in the page's UserID control and written
        ' to the response as CSV.
        Dim DataToReturn As DataTable = ExportUsersPermissionsReport(UserID.Value)

        Dim strSpacer(0) As String
        strSpacer(0) = ""
        CreateCSVfile(boolWhereClausePassed, DataToReturn, "g", "", "", "", Response.Output, True, strSpacer)

    End Sub

End Class
