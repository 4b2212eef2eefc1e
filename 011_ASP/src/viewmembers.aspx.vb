Imports Telerik.Web.UI
Imports System.Web
Imports System.Configuration
Imports System.Data.OleDb

Partial Class admin_securitygroups_viewmembers
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Setup runs only on the first request. Later postbacks from the row menu, the combo box or
    ''' the buttons skip session checks, grid settings and label setup.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then

            ' Checks to see if the Session is valid or not
            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ' Load Grid Settings
            LoadGridSettings("ViewMembers", Session("ScreenResolution"), RadGrid1)

            ' If Security Group is a AD Group, then de-activate the 'Add Member' Button
            If Request.QueryString("ADSecurityGroup") = True Then
                ' Reached when the ADSecurityGroup query value converts to Boolean True, such as
                ' "True". Membership of such groups is not edited here, so the button is disabled
                ' and the tooltip gives the reason.
                AddMemberButton.Enabled = False
                AddMemberButton.ToolTip = "Members are automatically synchonized with Active Directory Security Groups"
            End If

            ' Sets the label on the page to the correct Security Group Name.
            SecurityGroupLabel.Text = Server.HtmlEncode(Request.QueryString("SecurityGroupName").ToString)

            ' If the system is operating in DR Mode, disable actions on the Administration Section Page.
            If Session("PassiveNode") = True Then
                ' In DR mode the grid actions combo and the Add button are disabled here, and each
                ' row's Delete item is disabled in RadGrid1_ItemDataBound. Returning false from
                ' OnClick also stops the client click from posting back, and the CSS class gives
                ' the disabled look.
                GridActionsComboBox.Enabled = False
                AddMemberButton.Enabled = False
                AddMemberButton.Attributes.Item("OnClick") = "return false;"
                AddMemberButton.CssClass = "LinkButton_Disabled"
            End If

        End If

    End Sub


    Protected Sub AddMemberButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddMemberButton.Click
        ' Forwards the three group values to addmember.aspx under lower-case keys. Each value is
        ' URL-encoded so names containing spaces or "&" arrive intact.
        Response.Redirect("addmember.aspx?securitygroupid=" & Server.UrlEncode(Request.QueryString("SecurityGroupID")) & "&securitygroupname=" & Server.UrlEncode(Request.QueryString("SecurityGroupName")) & "&adsecuritygroup=" & Server.UrlEncode(Request.QueryString("ADSecurityGroup")))
    End Sub


    ''' <summary>
    ''' The clicked item's Value was packed in RadGrid1_ItemDataBound as UserID¿FirstName¿Surname.
    ''' After the split, index 0 is the UserID and indexes 1 and 2 are the name parts. Example:
    ''' "42¿Ann¿Lee" gives UserID "42" and display name "Ann Lee".
    ''' </summary>
    Protected Sub RadMenu1_ItemClick(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadMenuEventArgs)
        ' Get the RadMenuItem that was clicked
        Dim menuItem As Telerik.Web.UI.RadMenuItem = e.Item

        ' Get the Value of the Menu Item
        Dim menuItemValue As String = menuItem.Value.ToString

        ' Split the Value of the Menu Items
        Dim menuitems As String() = menuItemValue.Split("¿")

        ' Get the text of the menu Item
        Dim menuItemText As String = e.Item.Text

        ' Dispatches on the visible item text, which must match the "Delete" text that
        ' RadGrid1_ItemDataBound looks up with FindItemByText.
        Select Case menuItemText
            Case "Delete"

                ' Removes the selected user from the Security Group
                RemoveUserFromSecurityGroup(Request.QueryString("SecurityGroupID"), Request.QueryString("SecurityGroupName"), menuitems(1) & " " & menuitems(2), menuitems(0))
                ' After the member is removed, every password list the group holds ACL rights to
                ' is flagged for a password change.
                SendPasswordResetReminder(Request.QueryString("SecurityGroupID"))

                'Rebind the grid and update the page
                RadGrid1.Rebind()

        End Select
    End Sub

    ''' <summary>
    ''' Calls RecommendPasswordReset once for each distinct password list granted to the given group
    ''' through PasswordListsACL. Errors redirect the response, and the Finally block disposes the
    ''' reader, command and connection.
    ''' </summary>
    Sub SendPasswordResetReminder(ByVal SecurityGroupID As String)
        Dim Sql As String
        Dim strSqlWhere As String
        Dim m_oErrorCommand As OleDbCommand = Nothing
        Dim m_oErrorConnection As OleDbConnection = Nothing
        Dim dr As OleDbDataReader = Nothing
        Dim intRadGridCurrentPageIndex As Integer
        Dim strAction As String = ""
        Sql = ""
        strSqlWhere = ""
        intRadGridCurrentPageIndex = 0

        Try

            ' The SQLOLEDB provider name is prepended to the configured connection string.
            m_oErrorConnection = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            m_oErrorCommand = New OleDbCommand(Sql, m_oErrorConnection)
            m_oErrorConnection.Open()

            ' DISTINCT collapses rows repeated by the membership join, so each list is flagged
            ' once.
            Sql = "SELECT DISTINCT PasswordListsACL.PasswordListID, PasswordLists.PasswordList "
            Sql += "FROM [SecurityGroupsMembership] "
            Sql += "INNER JOIN [PasswordListsACL] ON SecurityGroupsMembership.SecurityGroupID = PasswordListsACL.SecurityGroupID "
            Sql += "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = PasswordListsACL.PasswordListID "
            ' OLE DB binds "?" placeholders by position, so the order parameters are added
            ' matters, not the name passed to AddWithValue.
            Sql += "WHERE (SecurityGroupsMembership.SecurityGroupID = ?) "

            m_oErrorCommand = New OleDbCommand(Sql, m_oErrorConnection)
            m_oErrorCommand.Parameters.AddWithValue("SecurityGroupID", SecurityGroupID)
            dr = m_oErrorCommand.ExecuteReader()

            ' An empty result means the group has no list permissions, and nothing is flagged.
            If dr.HasRows Then

                While dr.Read = True

                    ' Recommend a Password Change
                    RecommendPasswordReset(dr.Item("PasswordListID"), "", dr.Item("PasswordList"), "")

                End While

            End If

        Catch ex As Exception

            ' A "RedirectException" message redirects to strAction and ends the response. Any
            ' other error goes to the custom error page with its message and stack trace
            ' URL-encoded.
            If ex.Message = "RedirectException" Then

                HttpContext.Current.Response.Redirect(strAction, True)

            Else

                ' Passing False does not end the response here, so control returns to
                ' RadMenu1_ItemClick and its Rebind still runs.
                HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)

            End If

        Finally

            ' Each object is checked for Nothing because an exception can occur before it is
            ' assigned.
            If dr IsNot Nothing Then dr.Dispose()
            If m_oErrorCommand IsNot Nothing Then m_oErrorCommand.Dispose()
            If m_oErrorConnection IsNot Nothing Then m_oErrorConnection.Dispose()

        End Try

    End Sub

    ''' <summary>
    ''' Only data rows pass the type check; header, footer and filter items are skipped. Each data
    ''' row's Delete item gets the key fields that RadMenu1_ItemClick later splits.
    ''' </summary>
    Protected Sub RadGrid1_ItemDataBound(ByVal sender As Object, ByVal e As Telerik.Web.UI.GridItemEventArgs) Handles RadGrid1.ItemDataBound

        If TypeOf e.Item Is GridDataItem Then

            Dim dataItem As GridDataItem = DirectCast(e.Item, GridDataItem)

            Dim radMenu1 As RadMenu = DirectCast(e.Item.FindControl("RadMenu1"), RadMenu)

            ' Gets the UserID, FirstName and Surname from each row in the DataItem
            Dim UserID As String = dataItem.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("UserID").ToString()
            ' FirstName and Surname, like UserID, are read from the table view's data key values
            ' and must be declared as data keys there.
            Dim FirstName As String = dataItem.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("FirstName").ToString()
            Dim Surname As String = dataItem.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Surname").ToString()

            ' Set MenuItem value for each request of the Grid
            Dim MenuItemValue As String = UserID & "¿" & FirstName & "¿" & Surname

            ' Set the menu item value based on the UserID
            radMenu1.FindItemByText("Delete").Value = MenuItemValue

            ' Matches the DR-mode lockdown in Page_Load at row level.
            If Session("PassiveNode") = True Then
                radMenu1.FindItemByText("Delete").Enabled = False
            End If

        End If

    End Sub

    ''' <summary>
    ''' The selected value is "0" to show all rows with paging off, "Save" to persist the current
    ''' page size, or a row count such as "50" to page at that size. In every case the grid returns
    ''' to page one and rebinds.
    ''' </summary>
    Protected Sub GridActionsComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox.SelectedIndexChanged

        Dim intNumberOfRows As String = GridActionsComboBox.SelectedValue

        If intNumberOfRows = "0" Then

            RadGrid1.AllowPaging = False

        Else

            If intNumberOfRows = "Save" Then

                ' The Integer PageSize is converted into the String variable, so 25 becomes "25",
                ' the same textual form the other branches pass to SaveGridSettings.
                intNumberOfRows = RadGrid1.PageSize

            Else

                RadGrid1.AllowPaging = True
                RadGrid1.PageSize = CInt(intNumberOfRows)

            End If

        End If

        ' Save Grid Settings
        SaveGridSettings("ViewMembers", Session("ScreenResolution"), RadGrid1, intNumberOfRows)

        ' Reset the current page index
        RadGrid1.CurrentPageIndex = 0
        ' Rebind the Grid
        RadGrid1.Rebind()

        ' Selects the first index in the Grid Combo Box
        GridActionsComboBox.SelectedValue = "Grid Layout Actions..."

    End Sub


    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource

        ' Rebind, paging, sorting and filtering raise this event, so the grid re-queries
        ' membership for the group ID in the query string each time.
        RadGrid1.DataSource = QuerySecurityGroupMembership(Request.QueryString("SecurityGroupID"))

    End Sub


    ''' <summary>
    ''' Keeps only the listed filter functions. The index advances only when an item is kept,
    ''' because RemoveAt shifts later items down. Removing item 3 makes the old item 4 the new item
    ''' 3, which is checked next.
    ''' </summary>
    Private Sub RadGrid1_Init(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadGrid1.Init

        Dim filterMenu As GridFilterMenu = RadGrid1.FilterMenu
        Dim i As Integer = 0

        While i < filterMenu.Items.Count
            If filterMenu.Items(i).Text = "NoFilter" Or _
                filterMenu.Items(i).Text = "Contains" Or _
                filterMenu.Items(i).Text = "DoesNotContain" Or _
                 filterMenu.Items(i).Text = "StartsWith" Or _
                filterMenu.Items(i).Text = "EndsWith" Or _
                filterMenu.Items(i).Text = "EqualTo" Or _
                 filterMenu.Items(i).Text = "NotEqualTo" Or _
                filterMenu.Items(i).Text = "GreaterThan" Or _
                filterMenu.Items(i).Text = "LessThan" Or _
                 filterMenu.Items(i).Text = "GreaterThanOrEqualTo" Or _
                filterMenu.Items(i).Text = "LessThanOrEqualTo" Then
                i = i + 1
            Else
                filterMenu.Items.RemoveAt(i)
            End If

        End While

    End Sub

    Protected Sub ReturnButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReturnButton.Click
        ' Relative URL, so it resolves within this page's folder.
        Response.Redirect("default.aspx")
    End Sub

End Class
