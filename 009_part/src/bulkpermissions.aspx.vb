Imports Telerik.Web.UI

''' <summary>
''' Page behind the bulk permissions screen. One user or security group is picked from the search
''' results, and its password lists are spread over the available, view, modify and list-admin
''' boxes. The three Hidden_ boxes keep the permissions as they were loaded, and Save works from the
''' difference between each visible box and its hidden copy.
''' </summary>
Public Class passwords_shared_bulkpermissions
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip
    Protected WithEvents Label9 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents SearchTextBox As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents SearchButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents SearchForRadioButton As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents VertSpacingImage1 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents ViewDetailsButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents SearchResultsListBox As Global.Telerik.Web.UI.RadListBox
    Protected WithEvents RadAjaxPanel1 As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents AvailablePasswordLists As Global.Telerik.Web.UI.RadListBox
    Protected WithEvents RadAjaxPanel5 As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents GrantViewButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents RevokeViewButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents ViewPasswordsAccessListBox As Global.Telerik.Web.UI.RadListBox
    Protected WithEvents RadAjaxPanel2 As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents GrantModifyButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents RevokeModifyButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents ModifyPasswordsAccessListBox As Global.Telerik.Web.UI.RadListBox
    Protected WithEvents RadAjaxPanel3 As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents GrantListAdminButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents RevokeListAdminButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents ListAdminAccessListBox As Global.Telerik.Web.UI.RadListBox
    Protected WithEvents RadAjaxPanel4 As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Image5 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents AccessNotes As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents AccessPermissionsPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Global.Telerik.Web.UI.RadMultiPage
    Protected WithEvents StatusLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents loadingImage1 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadAjaxLoadingPanel1 As Global.Telerik.Web.UI.RadAjaxLoadingPanel
    Protected WithEvents loadingImage2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadAjaxLoadingPanel2 As Global.Telerik.Web.UI.RadAjaxLoadingPanel
    ''' <summary>
    ''' Baseline copy of the view permissions as loaded for the selected member. Only the load
    ''' routines fill it, and its items carry the PasswordListACLID that the revoke step needs.
    ''' </summary>
    Protected WithEvents Hidden_ViewPasswordsAccessListBox As Global.Telerik.Web.UI.RadListBox
    Protected WithEvents Hidden_ModifyPasswordsAccessListBox As Global.Telerik.Web.UI.RadListBox
    Protected WithEvents Hidden_ListAdminAccessListBox As Global.Telerik.Web.UI.RadListBox
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' Typed wrapper over Context.Profile so page code can use the default profile without casting.
    ''' </summary>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Typed wrapper over the application instance, cast to the site's global.asax class.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    ''' <summary>
    ''' The session check runs only on the first request. Postbacks from the list boxes and buttons
    ''' skip the database round trip.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        '
        ' should not be called if request = get
        '
        If Page.IsPostBack = False Then

            '
            ' poll database to ensure login session is valid
            '
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)

        End If      ' If Page.IsPostBack = False Then

    End Sub

    ''' <summary>
    ''' Old results are cleared before the search, so an empty search box leaves the results box
    ''' empty.
    ''' </summary>
    Protected Sub SearchButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles SearchButton.Click

        SearchResultsListBox.Items.Clear()


        ' Any value other than "User" is treated as a security group search.
        If SearchForRadioButton.SelectedValue = "User" Then
            QueryUserAccounts("SearchResultsListBox")

        Else
            '
            ' Query Security Groups
            '
            QuerySecurityGroups()

        End If      ' If SearchForRadioButton.SelectedValue = "User" Then

    End Sub

    ''' <summary>
    ''' Fills SearchResultsListBox with user accounts matching the search text. Only the argument
    ''' "SearchResultsListBox" sets the wildcard and adds items. Any other argument still runs the
    ''' query with an empty wildcard but shows nothing, and then only the status text can change.
    ''' </summary>
    Sub QueryUserAccounts(ByVal strSearchResultsListBox As String)
        Dim strWildCardDomainName As String = ""
        Dim strWildCardLastName As String = ""
        Dim dstUsers As DataTable = New DataTable

        ' Empty search text stops here, before any query, and leaves the status label unchanged.
        If SearchTextBox.Text = "" Then Exit Sub

        Dim blnReturnedUserRows As Boolean = False

        '
        ' query AD database
        '
        If strSearchResultsListBox = "SearchResultsListBox" Then
            ' "*" becomes an empty wildcard. Empty text has already exited above, so "*" is the
            ' only way to send an empty pattern to SearchForUsers.
            If SearchTextBox.Text = "*" Then
                strWildCardLastName = ""
            Else
                strWildCardLastName = SearchTextBox.Text
            End If
        End If

        ' The session flag is passed through as is, so each administrator's search restriction is
        ' applied inside SearchForUsers.
        dstUsers = cs_lib.SearchForUsers(strWildCardLastName, Session("RestrictUserSearchToCommonGroups"))
        '
        ' check if data has been returned
        '
        If dstUsers.Rows.Count = 0 Then
            '
            ' no data returned
            '

        Else
            '
            ' data has been returned
            '
            For Each dtsRow As DataRow In dstUsers.Rows

                blnReturnedUserRows = True

                Dim lstItemUser As Telerik.Web.UI.RadListBoxItem

                ' The item text is the display name, and the value is the UserID. The save
                ' routines pass SearchResultsListBox.SelectedValue, which is this UserID, as the
                ' member to grant or revoke.
                lstItemUser = New Telerik.Web.UI.RadListBoxItem(dtsRow("FirstName").ToString & " " & dtsRow("Surname").ToString, dtsRow("UserID").ToString)
                lstItemUser.ImageUrl = "~/images/useraccount_12x12.png"
                lstItemUser.ToolTip = dtsRow("FirstName").ToString & " " & dtsRow("Surname").ToString & " (" & dtsRow("UserID").ToString & ")"
                ' MemberType decides which branch the selection handler and every save loop take.
                ' The text must match "User Account" exactly.
                lstItemUser.Attributes.Add("MemberType", "User Account")

                If strSearchResultsListBox = "SearchResultsListBox" Then
                    SearchResultsListBox.Items.Add(lstItemUser)

                End If      ' If strSearchResultsListBox = "SearchResultsListBox" Then

            Next        ' For Each dtsRow As DataRow In dstUsers.Rows

        End If      ' If dstUsers.Rows.Count = 0 Then

        dstUsers.Dispose()


        ' The flag is set only inside the row loop, so it is false exactly when the query returned
        ' no rows.
        If blnReturnedUserRows = False Then

            StatusLabel.Text = "Status: No user details found"

        End If

    End Sub

    ''' <summary>
    ''' Fills SearchResultsListBox with security groups matching the search text. It applies the
    ''' same empty and "*" rules as the user search.
    ''' </summary>
    Sub QuerySecurityGroups()

        Dim strWildCardDomainName As String = ""
        Dim strWildCardGroupName As String = ""
        Dim dstGroups As DataTable = New DataTable

        If SearchTextBox.Text = "" Then Exit Sub

        Dim blnReturnedGroupRows As Boolean = False

        If SearchTextBox.Text = "*" Then
            strWildCardGroupName = ""
        Else
            strWildCardGroupName = SearchTextBox.Text
        End If

        ' The same session restriction flag as the user search is passed to the group query.
        dstGroups = cs_lib.SearchForSecurityGroups(strWildCardGroupName, Session("RestrictUserSearchToCommonGroups"))

        '
        ' check if data has been returned
        '
        If dstGroups.Rows.Count = 0 Then
            '
            ' no data returned
            '

        Else
            '
            ' data has been returned
            '

            For Each dtsRow As DataRow In dstGroups.Rows

                blnReturnedGroupRows = True

                Dim lstItemGroup As Telerik.Web.UI.RadListBoxItem
                ' For groups, the item value and the SecurityGroupID attribute hold the same ID.
                ' The selection handler reads the attribute, and the save routines read
                ' SelectedValue.
                lstItemGroup = New Telerik.Web.UI.RadListBoxItem(dtsRow("SecurityGroupName").ToString(), dtsRow("SecurityGroupID").ToString())

                ' A boolean column's ToString gives "True" or "False". Any other value, including
                ' DBNull, is treated as a local group.
                If dtsRow("ADSecurityGroup").ToString() = "True" Then

                    lstItemGroup.ImageUrl = "~/images/securitygroups_12x12.png"
                    lstItemGroup.ToolTip = "Active Directory Security Group"
                    ' This string must match the "Active Directory Security Group" case labels in
                    ' the save routines. If it does not, that member is neither granted nor
                    ' revoked.
                    lstItemGroup.Attributes.Add("MemberType", "Active Directory Security Group")
                    lstItemGroup.Attributes.Add("SecurityGroupID", dtsRow("SecurityGroupID"))

                Else

                    lstItemGroup.ImageUrl = "~/images/securitygroupslocal_12x12.png"
                    lstItemGroup.ToolTip = "Local Security Group"
                    ' This string must match the "Local Security Group" case labels in the save
                    ' routines.
                    lstItemGroup.Attributes.Add("MemberType", "Local Security Group")
                    lstItemGroup.Attributes.Add("SecurityGroupID", dtsRow("SecurityGroupID"))

                End If      ' If dtsRow("ADSecurityGroup").ToString() = "True" Then


                SearchResultsListBox.Items.Add(lstItemGroup)

            Next        ' For Each dtsRow As DataRow In dstGroups.Rows

        End If      ' If dstGroups.Rows.Count = 0 Then

        dstGroups.Dispose()

        If blnReturnedGroupRows = False Then
            StatusLabel.Text = "Status: No Security Group found"
        End If
    End Sub

    ''' <summary>
    ''' Moving a list into a box only changes the page. Nothing is written until Save compares the
    ''' boxes with their hidden copies.
    ''' </summary>
    Protected Sub GrantViewButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrantViewButton.Click

        '
        ' Loop through all Items in the AvailablePasswordLists Box
        '
        For i As Integer = AvailablePasswordLists.Items.Count - 1 To 0 Step -1

            If AvailablePasswordLists.Items(i).Selected = True Then
                ViewPasswordsAccessListBox.Items.Add(AvailablePasswordLists.SelectedItem)

            End If      ' If AvailablePasswordLists.Items(i).Selected = True Then

        Next        ' For i As Integer = AvailablePasswordLists.Items.Count - 1 To 0 Step -1

        '
        ' sort items in View Passwords list box
        '
        ViewPasswordsAccessListBox.SortItems()
        ViewPasswordsAccessListBox.ClearSelection()


    End Sub

    Protected Sub GrantModifyButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrantModifyButton.Click

        '
        ' Loop through all Items in the AvailablePasswordLists Box
        '
        For i As Integer = AvailablePasswordLists.Items.Count - 1 To 0 Step -1

            If AvailablePasswordLists.Items(i).Selected = True Then
                ModifyPasswordsAccessListBox.Items.Add(AvailablePasswordLists.SelectedItem)

            End If      ' If AvailablePasswordLists.Items(i).Selected = True Then

        Next        ' For i As Integer = AvailablePasswordLists.Items.Count - 1 To 0 Step -1

        '
        ' sort items in Modify Passwords list box
        '
        ModifyPasswordsAccessListBox.SortItems()
        ModifyPasswordsAccessListBox.ClearSelection()


    End Sub

    Protected Sub GrantListAdminButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrantListAdminButton.Click

        '
        ' Loop through all Items in the AvailablePasswordLists Box
        '
        For i As Integer = AvailablePasswordLists.Items.Count - 1 To 0 Step -1

            If AvailablePasswordLists.Items(i).Selected = True Then
                ListAdminAccessListBox.Items.Add(AvailablePasswordLists.SelectedItem)

            End If      ' If AvailablePasswordLists.Items(i).Selected = True Then

        Next        ' For i As Integer = AvailablePasswordLists.Items.Count - 1 To 0 Step -1

        '
        ' sort items in List Administration list box
        '
        ListAdminAccessListBox.SortItems()
        ListAdminAccessListBox.ClearSelection()


    End Sub
    ''' <summary>
    ''' Revoking only moves the list back to the available box on the page. The database revoke and
    ''' the reset suggestion happen at Save.
    ''' </summary>
    Protected Sub RevokeViewButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RevokeViewButton.Click

        '
        ' Loop through all Items in the ViewPasswordsAccessListBox
        '
        For i As Integer = ViewPasswordsAccessListBox.Items.Count - 1 To 0 Step -1

            If ViewPasswordsAccessListBox.Items(i).Selected = True Then

                AvailablePasswordLists.Items.Add(ViewPasswordsAccessListBox.SelectedItem)

            End If      ' If ViewPasswordsAccessListBox.Items(i).Selected = True Then

        Next        ' For i As Integer = ViewPasswordsAccessListBox.Items.Count - 1 To 0 Step -1

        '
        ' sort items in Available Password Lists list box
        '
        AvailablePasswordLists.SortItems()
        AvailablePasswordLists.ClearSelection()


    End Sub

    Protected Sub RevokeModifyButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RevokeModifyButton.Click

        '
        ' Loop through all Items in the ModifyPasswordsAccessListBox
        '
        For i As Integer = ModifyPasswordsAccessListBox.Items.Count - 1 To 0 Step -1

            If ModifyPasswordsAccessListBox.Items(i).Selected = True Then

                AvailablePasswordLists.Items.Add(ModifyPasswordsAccessListBox.SelectedItem)

            End If      ' If ModifyPasswordsAccessListBox.Items(i).Selected = True Then

        Next        ' For i As Integer = ModifyPasswordsAccessListBox.Items.Count - 1 To 0 Step -1

        '
        ' sort items in Available Password Lists list box
        '
        AvailablePasswordLists.SortItems()
        AvailablePasswordLists.ClearSelection()

    End Sub

    Protected Sub RevokeListAdminButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RevokeListAdminButton.Click

        '
        ' Loop through all Items in the ListAdminAccessListBox
        '
        For i As Integer = ListAdminAccessListBox.Items.Count - 1 To 0 Step -1

            If ListAdminAccessListBox.Items(i).Selected = True Then
                AvailablePasswordLists.Items.Add(ListAdminAccessListBox.SelectedItem)
            End If      ' If ListAdminAccessListBox.Items(i).Selected = True Then

        Next        ' For i As Integer = ListAdminAccessListBox.Items.Count - 1 To 0 Step -1

        '
        ' sort items in Available Password Lists list box
        '
        AvailablePasswordLists.SortItems()
        AvailablePasswordLists.ClearSelection()
    End Sub

    ''' <summary>
    ''' Save depends on an entry being selected in SearchResultsListBox. Its MemberType, value and
    ''' text identify the member whose access is changed.
    ''' </summary>
    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click

        If SearchResultsListBox.SelectedItem Is Nothing Then
            StatusLabel.Text = "Status: Select a user or security group before saving"
            Exit Sub
        End If

        SavePasswordListPermissions()

        '
        ' reload boxes and hidden baselines from the saved state
        '
        SearchResultsListBox_SelectedIndexChanged(SearchResultsListBox, System.EventArgs.Empty)

    End Sub

    ''' <summary>
    ''' Writes the difference between the visible boxes and the hidden baseline boxes. All revokes
    ''' run first, for view, then modify, then list admin, and all grants run after them. A list
    ''' moved from view to modify therefore loses its old ACL entry before the new one is added.
    ''' Lists that appear in both a box and its hidden copy are not touched.
    ''' </summary>
    Sub SavePasswordListPermissions()
        '
        ' revoke any existing access 
        '
        Dim strPreviousPasswordsACLID As String = ""
        Dim strPreviousModifyPasswordsACLID As String = ""
        ' This holds the ACL rows read before each change, for the delta report. It is reused for
        ' every list. When the report is off it stays the empty table created here.
        Dim dstPasswordListsACLPreviousValues As DataTable = New DataTable()

        '
        ' loop through existing password list acl to remove any 'View Passwords' access rights
        '
        For i As Integer = Hidden_ViewPasswordsAccessListBox.Items.Count - 1 To 0 Step -1


            '
            ' has this password list been found to have be removed from permissions list?
            '
            If ListBoxContains(ViewPasswordsAccessListBox, Hidden_ViewPasswordsAccessListBox.Items(i).Value) = False Then

                ' The ACL is read before RemoveListAccess runs, so the report can compare the
                ' state before the change with the state after it.
                If Session("Delta Permissions Report") = True Then

                    '
                    ' query existing permissions before they are changed (used later)
                    '
                    Dim strPasswordListID(0) As String
                    strPasswordListID(0) = Hidden_ViewPasswordsAccessListBox.Items(i).Value
                    dstPasswordListsACLPreviousValues = cs_lib.QueryPasswordListsACL(strPasswordListID)

                End If      ' If Session("Delta Permissions Report") = True Then


                ' Only the three MemberType strings set by the search routines are handled. Any
                ' other value skips the database call for this list.
                Select Case SearchResultsListBox.SelectedItem.Attributes("MemberType")

                    Case "User Account"
                        '
                        ' revoke all permissions for this user on this password list
                        '
                        Call cs_lib.RemoveListAccess(CStr(Hidden_ViewPasswordsAccessListBox.Items(i).Attributes("PasswordListACLID")), _
                                                                "User Account", SearchResultsListBox.SelectedValue, _
                                                                Hidden_ViewPasswordsAccessListBox.Items(i).Value, Hidden_ViewPasswordsAccessListBox.Items(i).Text, _
                                                                "", "V")

                        ' Every revoke is followed by a password reset suggestion for that list,
                        ' whatever the member type.
                        Call cs_lib.RecommendPasswordReset(Hidden_ViewPasswordsAccessListBox.Items(i).Value, "", _
                                                           Hidden_ViewPasswordsAccessListBox.Items(i).Text, "")


                    Case "Active Directory Security Group"
                        '
                        ' revoke all permissions for this group on this password list
                        '
                        Call cs_lib.RemoveListAccess(CStr(Hidden_ViewPasswordsAccessListBox.Items(i).Attributes("PasswordListACLID")), _
                                                                "Active Directory Security Group", SearchResultsListBox.SelectedValue, _
                                                                Hidden_ViewPasswordsAccessListBox.Items(i).Value, Hidden_ViewPasswordsAccessListBox.Items(i).Text, _
                                                                SearchResultsListBox.SelectedItem.Text, "M")

                        Call cs_lib.RecommendPasswordReset(Hidden_ViewPasswordsAccessListBox.Items(i).Value, "", _
                                                           Hidden_ViewPasswordsAccessListBox.Items(i).Text, "")


                    Case "Local Security Group"
                        '
                        ' revoke access of local security group
                        '
                        Call cs_lib.RemoveListAccess(CStr(Hidden_ViewPasswordsAccessListBox.Items(i).Attributes("PasswordListACLID")), _
                                                                "Local Security Group", SearchResultsListBox.SelectedValue, _
                                                                Hidden_ViewPasswordsAccessListBox.Items(i).Value, Hidden_ViewPasswordsAccessListBox.Items(i).Text, _
                                                                SearchResultsListBox.SelectedItem.Text, "A")

                        Call cs_lib.RecommendPasswordReset(Hidden_ViewPasswordsAccessListBox.Items(i).Value, "", _
                                                           Hidden_ViewPasswordsAccessListBox.Items(i).Text, "")


                End Select      ' Select Case SearchResultsListBox.SelectedItem.Attributes("MemberType")


                '
                ' generate delta permissions report
                '
                If Session("Delta Permissions Report") = True Then

                    ' The report runs after the change. The ACL rows captured above give it the
                    ' earlier state.
                    Call cs_lib.GenerateDeltaPermissionsReport(Hidden_ViewPasswordsAccessListBox.Items(i).Value, "", _
                                                               Hidden_ViewPasswordsAccessListBox.Items(i).Text, "", _
                                                               dstPasswordListsACLPreviousValues, False)

                End If      ' If Session("Delta Permissions Report") = True Then


            End If      ' If ListBoxContains(ViewPasswordsAccessListBox, Hidden_ViewPasswordsAccessListBox.Items(i).Value) = False Then


        Next        ' For i As Integer = Hidden_ViewPasswordsAccessListBox.Items.Count - 1 To 0 Step -1


        '
        ' loop through existing password list acl to remove any 'Modify Passwords' access rights
        '
        For i As Integer = Hidden_ModifyPasswordsAccessListBox.Items.Count - 1 To 0 Step -1


            ' Same rule as the view loop: a list missing from the visible modify box has had its
            ' modify access removed.
            If ListBoxContains(ModifyPasswordsAccessListBox, Hidden_ModifyPasswordsAccessListBox.Items(i).Value) = False Then

                If Session("Delta Permissions Report") = True Then

                    '
                    ' query existing permissions before they are changed (used later)
                    '
                    Dim strPasswordListID(0) As String
                    strPasswordListID(0) = Hidden_ModifyPasswordsAccessListBox.Items(i).Value
                    dstPasswordListsACLPreviousValues = cs_lib.QueryPasswordListsACL(strPasswordListID)

                End If      ' If Session("Delta Permissions Report") = True Then

                Select Case SearchResultsListBox.SelectedItem.Attributes("MemberType")

                    Case "User Account"
                        '
                        ' revoke all permissions for this user on this password list
                        '
                        Call cs_lib.RemoveListAccess(CStr(Hidden_ModifyPasswordsAccessListBox.Items(i).Attributes("PasswordListACLID")), _
                                                                "User Account", SearchResultsListBox.SelectedValue, _
                                                                Hidden_ModifyPasswordsAccessListBox.Items(i).Value, Hidden_ModifyPasswordsAccessListBox.Items(i).Text, _
                                                                "", "V")

                        Call cs_lib.RecommendPasswordReset(Hidden_ModifyPasswordsAccessListBox.Items(i).Value, "", _
                                                           Hidden_ModifyPasswordsAccessListBox.Items(i).Text, "")


                    Case "Active Directory Security Group"
                        '
                        ' revoke all permissions for this group on this password list
                        '
                        Call cs_lib.RemoveListAccess(CStr(Hidden_ModifyPasswordsAccessListBox.Items(i).Attributes("PasswordListACLID")), _
                                                                "Active Directory Security Group", SearchResultsListBox.SelectedValue, _
                                                                Hidden_ModifyPasswordsAccessListBox.Items(i).Value, Hidden_ModifyPasswordsAccessListBox.Items(i).Text, _
                                                                SearchResultsListBox.SelectedItem.Text, "M")

                        Call cs_lib.RecommendPasswordReset(Hidden_ModifyPasswordsAccessListBox.Items(i).Value, "", _
                                                           Hidden_ModifyPasswordsAccessListBox.Items(i).Text, "")


                    Case "Local Security Group"
                        '
                        ' revoke access of local security group
                        '
                        Call cs_lib.RemoveListAccess(CStr(Hidden_ModifyPasswordsAccessListBox.Items(i).Attributes("PasswordListACLID")), _
                                                                "Local Security Group", SearchResultsListBox.SelectedValue, _
                                                                Hidden_ModifyPasswordsAccessListBox.Items(i).Value, Hidden_ModifyPasswordsAccessListBox.Items(i).Text, _
                                                                SearchResultsListBox.SelectedItem.Text, "A")

                        Call cs_lib.RecommendPasswordReset(Hidden_ModifyPasswordsAccessListBox.Items(i).Value, "", _
                                                           Hidden_ModifyPasswordsAccessListBox.Items(i).Text, "")

                End Select      ' Select Case SearchResultsListBox.SelectedItem.Attributes("MemberType")

                '
                ' generate delta permissions report
                '
                If Session("Delta Permissions Report") = True Then

                    Call cs_lib.GenerateDeltaPermissionsReport(Hidden_ModifyPasswordsAccessListBox.Items(i).Value, "", _
                                                               Hidden_ModifyPasswordsAccessListBox.Items(i).Text, "", _
                                                               dstPasswordListsACLPreviousValues, False)

                End If      ' If Session("Delta Permissions Report") = True Then

            End If      ' If ListBoxContains(ModifyPasswordsAccessListBox, Hidden_ModifyPasswordsAccessListBox.Items(i).Value) = False Then

        Next            ' For i As Integer = Hidden_ModifyPasswordsAccessListBox.Items.Count - 1 To 0 Step -1


        '
        ' loop through existing password list acl to remove any 'List Administration' access rights
        '
        For i As Integer = Hidden_ListAdminAccessListBox.Items.Count - 1 To 0 Step -1

            ' Same rule for list administration: a list missing from the visible admin box has had
            ' its admin access removed.
            If ListBoxContains(ListAdminAccessListBox, Hidden_ListAdminAccessListBox.Items(i).Value) = False Then

                If Session("Delta Permissions Report") = True Then

                    '
                    ' query existing permissions before they are changed (used later)
                    '
                    Dim strPasswordListID(0) As String
                    strPasswordListID(0) = Hidden_ListAdminAccessListBox.Items(i).Value
                    dstPasswordListsACLPreviousValues = cs_lib.QueryPasswordListsACL(strPasswordListID)

                End If      ' If Session("Delta Permissions Report") = True Then

                Select Case SearchResultsListBox.SelectedItem.Attributes("MemberType")

                    Case "User Account"
                        '
                        ' revoke all permissions for this user on this password list
                        '
                        Call cs_lib.RemoveListAccess(CStr(Hidden_ListAdminAccessListBox.Items(i).Attributes("PasswordListACLID")), _
                                                                "User Account", SearchResultsListBox.SelectedValue, _
                                                                Hidden_ListAdminAccessListBox.Items(i).Value, Hidden_ListAdminAccessListBox.Items(i).Text, _
                                                                "", "V")

                        Call cs_lib.RecommendPasswordReset(Hidden_ListAdminAccessListBox.Items(i).Value, "", _
                                                           Hidden_ListAdminAccessListBox.Items(i).Text, "")


                    Case "Active Directory Security Group"
                        '
                        ' revoke all permissions for this group on this password list
                        '
                        Call cs_lib.RemoveListAccess(CStr(Hidden_ListAdminAccessListBox.Items(i).Attributes("PasswordListACLID")), _
                                                                "Active Directory Security Group", SearchResultsListBox.SelectedValue, _
                                                                Hidden_ListAdminAccessListBox.Items(i).Value, Hidden_ListAdminAccessListBox.Items(i).Text, _
                                                                SearchResultsListBox.SelectedItem.Text, "M")

                        Call cs_lib.RecommendPasswordReset(Hidden_ListAdminAccessListBox.Items(i).Value, "", _
                                                           Hidden_ListAdminAccessListBox.Items(i).Text, "")


                    Case "Local Security Group"
                        '
                        ' revoke access of local security group
                        '
                        Call cs_lib.RemoveListAccess(CStr(Hidden_ListAdminAccessListBox.Items(i).Attributes("PasswordListACLID")), _
                                                                "Local Security Group", SearchResultsListBox.SelectedValue, _
                                                                Hidden_ListAdminAccessListBox.Items(i).Value, Hidden_ListAdminAccessListBox.Items(i).Text, _
                                                                SearchResultsListBox.SelectedItem.Text, "A")

                        Call cs_lib.RecommendPasswordReset(Hidden_ListAdminAccessListBox.Items(i).Value, "", _
                                                           Hidden_ListAdminAccessListBox.Items(i).Text, "")


                End Select      ' Select Case SearchResultsListBox.SelectedItem.Attributes("MemberType")

                '
                ' generate delta permissions report
                '
                If Session("Delta Permissions Report") = True Then

                    Call cs_lib.GenerateDeltaPermissionsReport(Hidden_ListAdminAccessListBox.Items(i).Value, "", _
                                                               Hidden_ListAdminAccessListBox.Items(i).Text, "", _
                                                               dstPasswordListsACLPreviousValues, False)

                End If      ' If Session("Delta Permissions Report") = True Then

            End If      ' If ListBoxContains(ListAdminAccessListBox, Hidden_ListAdminAccessListBox.Items(i).Value) = False Then

        Next            ' For i As Integer = Hidden_ListAdminAccessListBox.Items.Count - 1 To 0 Step -1


        '
        ' loop through View Passwords list to see if these rows have to be added to the backend database
        '
        For i As Integer = ViewPasswordsAccessListBox.Items.Count - 1 To 0 Step -1

            ' A list in the visible box that is missing from the baseline is a new grant. Lists
            ' already in the baseline are skipped, so saving twice does not add a second entry
            ' while the baseline is unchanged.
            If ListBoxContains(Hidden_ViewPasswordsAccessListBox, ViewPasswordsAccessListBox.Items(i).Value) = False Then

                If Session("Delta Permissions Report") = True Then

                    '
                    ' query existing permissions before they are changed (used later)
                    '
                    Dim strPasswordListID(0) As String
                    strPasswordListID(0) = ViewPasswordsAccessListBox.Items(i).Value
                    dstPasswordListsACLPreviousValues = cs_lib.QueryPasswordListsACL(strPasswordListID)

                End If      ' If Session("Delta Permissions Report") = True Then

                Select Case SearchResultsListBox.SelectedItem.Attributes("MemberType")

                    Case "User Account"
                        ' The result of GrantListAccess is checked, but both branches are empty. True
                        ' means the access already existed and nothing was added, False that it was
                        ' just granted; either way the loop continues with the next list.
                        If cs_lib.GrantListAccess("User Account", SearchResultsListBox.SelectedValue, _
                               ViewPasswordsAccessListBox.Items(i).Value, ViewPasswordsAccessListBox.Items(i).Text, _
                               "", "V", strPreviousPasswordsACLID, AccessNotes.Text) = True Then
                            '
                            ' access already existed, nothing added
                            '
                        Else
                            '
                            ' access granted
                            '

                        End If      ' If cs_lib.GrantListAccess() = True Then

                    Case "Active Directory Security Group"
                        If cs_lib.GrantListAccess("Active Directory Security Group", SearchResultsListBox.SelectedValue, _
                               ViewPasswordsAccessListBox.Items(i).Value, ViewPasswordsAccessListBox.Items(i).Text, _
                               SearchResultsListBox.SelectedItem.Text, "V", strPreviousPasswordsACLID, AccessNotes.Text) = True Then
                            '
                            ' access already existed, nothing added
                            '
                        Else
                            '
                            ' access granted
                            '
                        End If      ' If cs_lib.GrantListAccess() = True Then

                    Case "Local Security Group"
                        If cs_lib.GrantListAccess("Local Security Group", SearchResultsListBox.SelectedValue, _
                               ViewPasswordsAccessListBox.Items(i).Value, ViewPasswordsAccessListBox.Items(i).Text, _
                               SearchResultsListBox.SelectedItem.Text, "V", strPreviousPasswordsACLID, AccessNotes.Text) = True Then
                            '
                            ' access already existed, nothing added
                            '

                        Else
                            '
                            ' access granted
                            '
                        End If      ' If cs_lib.GrantListAccess() = True Then

                End Select      ' Select Case SearchResultsListBox.SelectedItem.Attributes("MemberType")

                '
                ' generate delta permissions report
                '
                If Session("Delta Permissions Report") = True Then

                    Call cs_lib.GenerateDeltaPermissionsReport(ViewPasswordsAccessListBox.Items(i).Value, "", _
                                                               ViewPasswordsAccessListBox.Items(i).Text, "", _
                                                               dstPasswordListsACLPreviousValues, False)

                End If      ' If Session("Delta Permissions Report") = True Then

            End If  ' If ListBoxContains(Hidden_ViewPasswordsAccessListBox, ViewPasswordsAccessListBox.Items(i).Value) = False Then

        Next            ' For i As Integer = ViewPasswordsAccessListBox.Items.Count - 1 To 0 Step -1


        '
        ' loop through Modify Passwords list to see if these rows have to be added to the backend database
        '
        For i As Integer = ModifyPasswordsAccessListBox.Items.Count - 1 To 0 Step -1
            '
            ' only add if not present on the master listbox
            '
            If ListBoxContains(Hidden_ModifyPasswordsAccessListBox, ModifyPasswordsAccessListBox.Items(i).Value) = False Then

                If Session("Delta Permissions Report") = True Then

                    '
                    ' query existing permissions before they are changed (used later)
                    '
                    Dim strPasswordListID(0) As String
                    strPasswordListID(0) = ModifyPasswordsAccessListBox.Items(i).Value
                    dstPasswordListsACLPreviousValues = cs_lib.QueryPasswordListsACL(strPasswordListID)

                End If      ' If Session("Delta Permissions Report") = True Then

                Select Case SearchResultsListBox.SelectedItem.Attributes("MemberType")

                    Case "User Account"
                        ' Permission code "M" is used for grants from the modify box. The view
                        ' loop uses "V", and the admin loop uses "A".
                        If cs_lib.GrantListAccess("User Account", SearchResultsListBox.SelectedValue, _
                               ModifyPasswordsAccessListBox.Items(i).Value, ModifyPasswordsAccessListBox.Items(i).Text, _
                               "", "M", strPreviousPasswordsACLID, AccessNotes.Text) = True Then
                            '
                            ' access already existed, nothing added
                            '

                        Else
                            '
                            ' access granted
                            '
                        End If      ' If cs_lib.GrantListAccess() = True Then

                    Case "Active Directory Security Group"
                        If cs_lib.GrantListAccess("Active Directory Security Group", SearchResultsListBox.SelectedValue, _
                               ModifyPasswordsAccessListBox.Items(i).Value, ModifyPasswordsAccessListBox.Items(i).Text, _
                               SearchResultsListBox.SelectedItem.Text, "M", strPreviousPasswordsACLID, AccessNotes.Text) = True Then
                            '
                            ' access already existed, nothing added
                            '

                        Else
                            '
                            ' access granted
                            '
                        End If      ' If cs_lib.GrantListAccess() = True Then

                    Case "Local Security Group"
                        If cs_lib.GrantListAccess("Local Security Group", SearchResultsListBox.SelectedValue, _
                               ModifyPasswordsAccessListBox.Items(i).Value, ModifyPasswordsAccessListBox.Items(i).Text, _
                               SearchResultsListBox.SelectedItem.Text, "M", strPreviousPasswordsACLID, AccessNotes.Text) = True Then
                            '
                            ' access already existed, nothing added
                            '
                        Else
                            '
                            ' access granted
                            '
                        End If      ' If cs_lib.GrantListAccess() = True Then

                End Select      ' Select Case SearchResultsListBox.SelectedItem.Attributes("MemberType")

                '
                ' generate delta permissions report
                '
                If Session("Delta Permissions Report") = True Then

                    Call cs_lib.GenerateDeltaPermissionsReport(ModifyPasswordsAccessListBox.Items(i).Value, "", _
                                                               ModifyPasswordsAccessListBox.Items(i).Text, "", _
                                                               dstPasswordListsACLPreviousValues, False)

                End If      ' If Session("Delta Permissions Report") = True Then

            End If  ' If ListBoxContains(Hidden_ModifyPasswordsAccessListBox, ModifyPasswordsAccessListBox.Items(i).Value) = False Then


        Next            ' For i As Integer = ModifyPasswordsAccessListBox.Items.Count - 1 To 0 Step -1

        '
        ' loop through List Administration list to see if these rows have to be added to the backend database
        '
        For i As Integer = ListAdminAccessListBox.Items.Count - 1 To 0 Step -1

            ' In this loop the ACL is read for every item in the admin box before the baseline
            ' check. The result is used only when the item turns out to be a new grant.
            If Session("Delta Permissions Report") = True Then

                '
                ' query existing permissions before they are changed (used later)
                '
                Dim strPasswordListID(0) As String
                strPasswordListID(0) = ListAdminAccessListBox.Items(i).Value
                dstPasswordListsACLPreviousValues = cs_lib.QueryPasswordListsACL(strPasswordListID)

            End If      ' If Session("Delta Permissions Report") = True Then

            '
            ' only add if not present on the master listbox
            '
            If ListBoxContains(Hidden_ListAdminAccessListBox, ListAdminAccessListBox.Items(i).Value) = False Then

                Select Case SearchResultsListBox.SelectedItem.Attributes("MemberType")

                    Case "User Account"
                        If cs_lib.GrantListAccess("User Account", SearchResultsListBox.SelectedValue, _
                               ListAdminAccessListBox.Items(i).Value, ListAdminAccessListBox.Items(i).Text, _
                               "", "A", strPreviousPasswordsACLID, AccessNotes.Text) = True Then
                            '
                            ' access already existed, nothing added
                            '
                        Else
                            '
                            ' access granted
                            '
                        End If      ' If cs_lib.GrantListAccess() = True Then

                    Case "Active Directory Security Group"
                        If cs_lib.GrantListAccess("Active Directory Security Group", SearchResultsListBox.SelectedValue, _
                               ListAdminAccessListBox.Items(i).Value, ListAdminAccessListBox.Items(i).Text, _
                               SearchResultsListBox.SelectedItem.Text, "A", strPreviousPasswordsACLID, AccessNotes.Text) = True Then
                            '
                            ' access already existed, nothing added
                            '
                        Else
                            '
                            ' access granted
                            '
                        End If      ' If cs_lib.GrantListAccess() = True Then

                    Case "Local Security Group"
                        If cs_lib.GrantListAccess("Local Security Group", SearchResultsListBox.SelectedValue, _
                               ListAdminAccessListBox.Items(i).Value, ListAdminAccessListBox.Items(i).Text, _
                               SearchResultsListBox.SelectedItem.Text, "A", strPreviousPasswordsACLID, AccessNotes.Text) = True Then
                            '
                            ' access already existed, nothing added
                            '
                        Else
                            '
                            ' access granted
                            '
                        End If      ' If cs_lib.GrantListAccess() = True Then

                End Select      ' Select Case SearchResultsListBox.SelectedItem.Attributes("MemberType")

                '
                ' generate delta permissions report
                '
                If Session("Delta Permissions Report") = True Then

                    Call cs_lib.GenerateDeltaPermissionsReport(ListAdminAccessListBox.Items(i).Value, "", _
                                                               ListAdminAccessListBox.Items(i).Text, "", _
                                                               dstPasswordListsACLPreviousValues, False)

                End If      ' If Session("Delta Permissions Report") = True Then

            End If      ' If ListBoxContains(Hidden_ListAdminAccessListBox, ListAdminAccessListBox.Items(i).Value) = False Then

        Next            ' For i As Integer = ListAdminAccessListBox.Items.Count - 1 To 0 Step -1

        ' This drops only the reference to the last captured table. The tables returned by earlier
        ' calls are not disposed here.
        dstPasswordListsACLPreviousValues = Nothing

    End Sub

    ''' <summary>
    ''' Returns True if any item in the box has the given value. It scans every item without
    ''' stopping early, and an empty box gives False. Callers pass item Value strings, which are
    ''' converted to Integer here, so the values have to be numeric IDs.
    ''' </summary>
    Protected Function ListBoxContains(ByVal myRadListBox As RadListBox, ByVal intValue As Integer) As Boolean

        Dim blnFound As Boolean = False
        Dim loop1 As Integer

        For loop1 = 0 To myRadListBox.Items.Count - 1

            If myRadListBox.Items(loop1).Value = intValue Then
                blnFound = True
            End If      ' If myRadListBox.Items(loop1).Value = intValue Then

        Next        ' For loop1 = 0 To myRadListBox.Items.Count - 1


        ListBoxContains = blnFound

    End Function

    ''' <summary>
    ''' Switching between users and groups clears every box, including the hidden baselines. A Save
    ''' can then never compare one member's boxes with another member's baseline.
    ''' </summary>
    Protected Sub SearchForRadioButton_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchForRadioButton.SelectedIndexChanged
        '
        ' Clear all listboxes
        '
        SearchResultsListBox.Items.Clear()
        AvailablePasswordLists.Items.Clear()
        ViewPasswordsAccessListBox.Items.Clear()
        ModifyPasswordsAccessListBox.Items.Clear()
        ListAdminAccessListBox.Items.Clear()
        Hidden_ViewPasswordsAccessListBox.Items.Clear()
        Hidden_ModifyPasswordsAccessListBox.Items.Clear()
        Hidden_ListAdminAccessListBox.Items.Clear()


        '
        ' disable 'view details' button if User has been selected
        '
        If SearchForRadioButton.SelectedValue = "User" Then
            ViewDetailsButton.Enabled = False
            ViewDetailsButton.ImageUrl = "~/images/grey-view-members-16.png"
        Else
            ViewDetailsButton.Enabled = True
            ViewDetailsButton.ImageUrl = "~/images/black-view-members-16.png"

        End If      ' If SearchForRadioButton.SelectedValue = "User" Then

    End Sub

    ''' <summary>
    ''' Changing the selection reloads all boxes and baselines for the new member. Any unsaved moves
    ''' for the previous member are lost.
    ''' </summary>
    Protected Sub SearchResultsListBox_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles SearchResultsListBox.SelectedIndexChanged
        Select Case SearchResultsListBox.SelectedItem.Attributes("MemberType")
            Case "User Account"
                '
                ' query password lists for this user
                '
                QueryPasswordListAccessForUser(SearchResultsListBox.SelectedValue)
            ' Every MemberType other than "User Account" is routed to the group query using the
            ' SecurityGroupID attribute. Only group items set that attribute.
            Case Else
                '
                ' query password lists for this security group
                '
                QueryPasswordListAccessForSecurityGroup(SearchResultsListBox.SelectedItem.Attributes("SecurityGroupID"))
        End Select      ' Select Case SearchResultsListBox.SelectedItem.Attributes("MemberType")
    End Sub

    ''' <summary>
    ''' Loads the password lists that the logged-on user can administer and sorts them into boxes
    ''' for the selected user. A list with an access row goes into the view, modify or admin box and
    ''' into the matching hidden box. A list with no access row goes into the available box.
    ''' </summary>
    Sub QueryPasswordListAccessForUser(ByVal UserID As String)

        ' The visible boxes and the hidden baselines are cleared together, so the baseline always
        ' matches the member that was just loaded.
        AvailablePasswordLists.Items.Clear()
        ViewPasswordsAccessListBox.Items.Clear()
        ModifyPasswordsAccessListBox.Items.Clear()
        ListAdminAccessListBox.Items.Clear()
        Hidden_ViewPasswordsAccessListBox.Items.Clear()
        Hidden_ModifyPasswordsAccessListBox.Items.Clear()
        Hidden_ListAdminAccessListBox.Items.Clear()

        Dim strPasswordListsIDList As String = ""
        Dim strPasswordList As String = ""


        Dim dstPasswordLists As DataTable = New DataTable
        Dim dstPasswordListAccess As DataTable = New DataTable
        Dim blnReturnedPasswordListAccessRows As Boolean = False
        ' A single empty entry is passed as the list filter to QueryPasswordLists_BulkPermissions.
        Dim aryPasswordLists As String() = New String() {""}


        '
        ' query all password lists which logged-on user has access to
        '
        dstPasswordLists = cs_lib.QueryPasswordLists_BulkPermissions(aryPasswordLists)

        '
        ' query selected user's access
        '
        dstPasswordListAccess = cs_lib.QueryPasswordListAccessForUser(UserID)


        '
        ' check that data has been returned
        '
        If dstPasswordLists.Rows.Count = 0 Then
            '
            ' no data returned
            '

        Else
            '
            ' data has been returned
            '

            For Each dtsRow As DataRow In dstPasswordLists.Rows

                ' With no access rows at all, the flag stays false and every list goes to the
                ' available box.
                If dstPasswordListAccess.Rows.Count = 0 Then
                    '
                    ' password list has no recorded permissions
                    '

                Else
                    '
                    ' password list has permissions recorded
                    '

                    For Each dtsRowAccess As DataRow In dstPasswordListAccess.Rows

                        '
                        ' create treepath + passwordlist string
                        '
                        Dim strTreePathPasswordList As String = ""
                        ' A root tree path "\" is joined directly, so "\" and "Servers" give
                        ' "\Servers". Any other path gets " \ ", so "Infra" and "Servers" give
                        ' "Infra \ Servers".
                        If dtsRow("TreePath") = "\" Then
                            strTreePathPasswordList = dtsRow("TreePath") & dtsRow("PasswordList")
                        Else
                            strTreePathPasswordList = dtsRow("TreePath") & " \ " & dtsRow("PasswordList")
                        End If      ' If dtsRow("TreePath") = "\" Then

                        '
                        ' note: use two listbox rows with the same PLID; the second one keeps
                        '       the ACL ID of the existing permission
                        '
                        Dim lstItemPassword As Telerik.Web.UI.RadListBoxItem
                        lstItemPassword = New Telerik.Web.UI.RadListBoxItem(strTreePathPasswordList, dtsRow("PasswordListID").ToString())

                        Dim lstItemPassword2 As Telerik.Web.UI.RadListBoxItem
                        ' The second item goes to the hidden box. It alone carries the
                        ' PasswordListACLID that the revoke step passes to RemoveListAccess.
                        lstItemPassword2 = New Telerik.Web.UI.RadListBoxItem(strTreePathPasswordList, dtsRow("PasswordListID").ToString())

                        '
                        ' available permissions will contain those passwords that have no permissions assigned to the
                        ' view / modify lists AND the admin list
                        '
                        If dtsRow("PasswordListID").ToString() = dtsRowAccess("PasswordListID").ToString() Then

                            lstItemPassword.ToolTip = dtsRow("Description") & vbCr & "(Tree Path = " & dtsRow("TreePath") & ")"

                            '
                            ' determine if password list has lookup image set
                            '
                            If dtsRow("ImageFileName").ToString() = "" Then
                                lstItemPassword.ImageUrl = "~/images/bullet_key.png"

                            Else
                                ' This path is relative to the site root, not to the application,
                                ' unlike the "~/images" default.
                                lstItemPassword.ImageUrl = "/images/LookupImages/" & dtsRow("ImageFileName").ToString()

                            End If      ' If dtsRow("ImageFileName").ToString() = "" Then

                            '
                            ' set whether the password list is enabled for the listboxes
                            '
                            If dtsRow("TimeBasedAccessRequired") = True Or _
                               dtsRow("HandshakeApprovalRequired") = True Then

                                lstItemPassword.Enabled = False
                                lstItemPassword.BackColor = Drawing.Color.Transparent
                                lstItemPassword.ForeColor = Drawing.Color.DarkGray
                                lstItemPassword.ToolTip = "Due to mandatory settings for Time-Based Access or Handshake Approvals, " & _
                                                            "you cannot apply bulk permission updates to this Password List"

                            End If      ' If dtsRow("TimeBasedAccessRequired") = True Or _

                            ' The ACL ID is taken from the matching access row, so each hidden
                            ' item points to the exact entry that would be revoked.
                            lstItemPassword2.Attributes.Add("PasswordListACLID", dtsRowAccess("PasswordListACLID").ToString())

                            ' Any permission code other than "V", "M" or "A" matches none of these
                            ' branches. Such a list is not placed in a permission box, but because
                            ' the flag stays false it still ends up in the available box.
                            If dtsRowAccess("Permissions").ToString() = "V" Then
                                ViewPasswordsAccessListBox.Items.Add(lstItemPassword)
                                Hidden_ViewPasswordsAccessListBox.Items.Add(lstItemPassword2)
                                blnReturnedPasswordListAccessRows = True

                            End If      ' If dtsRowAccess("Permissions").ToString() = "V" Then

                            If dtsRowAccess("Permissions").ToString() = "M" Then
                                ModifyPasswordsAccessListBox.Items.Add(lstItemPassword)
                                Hidden_ModifyPasswordsAccessListBox.Items.Add(lstItemPassword2)
                                blnReturnedPasswordListAccessRows = True

                            End If      ' If dtsRowAccess("Permissions").ToString() = "M" Then

                            If dtsRowAccess("Permissions").ToString() = "A" Then
                                ListAdminAccessListBox.Items.Add(lstItemPassword)
                                Hidden_ListAdminAccessListBox.Items.Add(lstItemPassword2)

                                blnReturnedPasswordListAccessRows = True

                            End If      ' If dtsRowAccess("Permissions").ToString() = "A" Then

                        End If      ' If dtsRow("PasswordListID").ToString() = dtsRowAccess("PasswordListID").ToString() Then

                    Next        ' For Each dtsRowAccess As DataRow In dstPasswordListAccess.Rows

                End If      ' If dstPasswordListAccess.Rows.Count = 0 Then


                '
                ' has row been returned from access rights list?
                '
                If blnReturnedPasswordListAccessRows = False Then

                    '
                    ' no, so store password list as available
                    '
                    Dim strTreePathPasswordList As String = ""
                    If dtsRow("TreePath") = "\" Then
                        strTreePathPasswordList = dtsRow("TreePath") & dtsRow("PasswordList")
                    Else
                        strTreePathPasswordList = dtsRow("TreePath") & " \ " & dtsRow("PasswordList")
                    End If      ' If dtsRow("TreePath") = "\" Then

                    '
                    ' set icon image
                    '
                    Dim lstItemList As Telerik.Web.UI.RadListBoxItem
                    ' Available items get no PasswordListACLID attribute, because no ACL entry
                    ' exists for them yet.
                    lstItemList = New Telerik.Web.UI.RadListBoxItem(strTreePathPasswordList, dtsRow("PasswordListID").ToString())
                    lstItemList.ToolTip = dtsRow("Description") & vbCr & "(Tree Path = " & dtsRow("TreePath") & ")"

                    '
                    ' determine if password list has lookup image set
                    '
                    If dtsRow("ImageFileName").ToString() = "" Then
                        lstItemList.ImageUrl = "~/images/bullet_key.png"

                    Else
                        lstItemList.ImageUrl = "/images/LookupImages/" & dtsRow("ImageFileName").ToString()

                    End If      ' If dtsRow("ImageFileName").ToString() = "" Then

                    '
                    ' set whether the password list is enabled for the listboxes
                    '
                    If dtsRow("TimeBasedAccessRequired") = True Or _
                       dtsRow("HandshakeApprovalRequired") = True Then

                        lstItemList.Enabled = False
                        lstItemList.BackColor = Drawing.Color.Transparent
                        lstItemList.ForeColor = Drawing.Color.DarkGray
                        lstItemList.ToolTip = "Due to mandatory settings for Time-Based Access or Handshake Approvals, " & _
                                                "you cannot apply bulk permission updates to this Password List"

                    End If      ' If dtsRow("TimeBasedAccessRequired") = True Or _

                    AvailablePasswordLists.Items.Add(lstItemList)

                Else

                    ' The flag is reset for each list, so the next password list starts as having
                    ' no access.
                    blnReturnedPasswordListAccessRows = False

                End If      ' If blnReturnedPasswordListAccessRows = False Then

            Next        ' For Each dtsRow As DataRow In dstPasswordLists.Rows

        End If      ' If dstPasswordLists.Rows.Count = 0 Then

        ' The hidden boxes are not sorted. Save only looks up their values and never relies on
        ' their order.
        AvailablePasswordLists.SortItems()
        ViewPasswordsAccessListBox.SortItems()
        ModifyPasswordsAccessListBox.SortItems()
        ListAdminAccessListBox.SortItems()


        ' The tables are disposed only after every item has been built from their rows.
        dstPasswordListAccess.Dispose()
        dstPasswordLists.Dispose()


    End Sub


    ''' <summary>
    ''' This is the group version of QueryPasswordListAccessForUser. It places the lists the same
    ''' way, using access rows read for the SecurityGroupID. The ID comes from the item's attribute,
    ''' not from its value.
    ''' </summary>
    Sub QueryPasswordListAccessForSecurityGroup(ByVal SecurityGroupID As String)


        AvailablePasswordLists.Items.Clear()
        ViewPasswordsAccessListBox.Items.Clear()
        ModifyPasswordsAccessListBox.Items.Clear()
        ListAdminAccessListBox.Items.Clear()
        Hidden_ViewPasswordsAccessListBox.Items.Clear()
        Hidden_ModifyPasswordsAccessListBox.Items.Clear()
        Hidden_ListAdminAccessListBox.Items.Clear()

        Dim strPasswordListsIDList As String = ""
        Dim strPasswordList As String = ""

        Dim dstPasswordLists As DataTable = New DataTable
        Dim dstPasswordListAccess As DataTable = New DataTable
        Dim blnReturnedPasswordListAccessRows As Boolean = False
        Dim aryPasswordLists As String() = New String() {""}


        '
        ' query all password lists which logged-on user has access to
        '
        dstPasswordLists = cs_lib.QueryPasswordLists_BulkPermissions(aryPasswordLists)

        '
        ' query selected security group's access
        '
        dstPasswordListAccess = cs_lib.QueryPasswordListAccessForSecurityGroup(SecurityGroupID)


        '
        ' check that data has been returned
        '
        If dstPasswordLists.Rows.Count = 0 Then
            '
            ' no data returned
            '

        Else
            '
            ' data has been returned
            '

            For Each dtsRow As DataRow In dstPasswordLists.Rows

                If dstPasswordListAccess.Rows.Count = 0 Then
                    '
                    ' password list has no recorded permissions
                    '

                Else
                    '
                    ' password list has permissions recorded
                    '

                    For Each dtsRowAccess As DataRow In dstPasswordListAccess.Rows

                        '
                        ' create treepath + passwordlist string
                        '
                        Dim strTreePathPasswordList As String = ""
                        ' This builds the same display text as the user version. For example, "\"
                        ' and "Servers" give "\Servers".
                        If dtsRow("TreePath") = "\" Then
                            strTreePathPasswordList = dtsRow("TreePath") & dtsRow("PasswordList")
                        Else
                            strTreePathPasswordList = dtsRow("TreePath") & " \ " & dtsRow("PasswordList")
                        End If      ' If dtsRow("TreePath") = "\" Then

                        '
                        ' note: use two listbox rows with the same PLID; the second one keeps
                        '       the ACL ID of the existing permission
                        '
                        Dim lstItemPassword As Telerik.Web.UI.RadListBoxItem
                        lstItemPassword = New Telerik.Web.UI.RadListBoxItem(strTreePathPasswordList, dtsRow("PasswordListID").ToString())

                        Dim lstItemPassword2 As Telerik.Web.UI.RadListBoxItem
                        ' This baseline copy carries the group's ACL ID, which is used if the list
                        ' is later revoked at Save.
                        lstItemPassword2 = New Telerik.Web.UI.RadListBoxItem(strTreePathPasswordList, dtsRow("PasswordListID").ToString())

                        '
                        ' available permissions will contain those passwords that have no permissions assigned to the
                        ' view / modify lists AND the admin list
                        '
                        If dtsRow("PasswordListID").ToString() = dtsRowAccess("PasswordListID").ToString() Then

                            lstItemPassword.ToolTip = dtsRow("Description") & vbCr & "(Tree Path = " & dtsRow("TreePath") & ")"

                            '
                            ' determine if password list has lookup image set
                            '
                            If dtsRow("ImageFileName").ToString() = "" Then
                                lstItemPassword.ImageUrl = "~/images/bullet_key.png"

                            Else
                                lstItemPassword.ImageUrl = "/images/LookupImages/" & dtsRow("ImageFileName").ToString()

                            End If      ' If dtsRow("ImageFileName").ToString() = "" Then

                            '
                            ' set whether the password list is enabled for the listboxes
                            '
                            If dtsRow("TimeBasedAccessRequired") = True Or _
                               dtsRow("HandshakeApprovalRequired") = True Then

                                lstItemPassword.ToolTip = "Due to mandatory settings for Time-Based Access or Handshake Approvals, " & _
                                                            "you cannot apply bulk permission updates for this Password List"
                                lstItemPassword.Enabled = False
                                lstItemPassword.BackColor = Drawing.Color.Transparent
                                lstItemPassword.ForeColor = Drawing.Color.DarkGray

                            End If      ' If dtsRow("TimeBasedAccessRequired") = True Or _

                            lstItemPassword2.Attributes.Add("PasswordListACLID", dtsRowAccess("PasswordListACLID").ToString())

                            If dtsRowAccess("Permissions").ToString() = "V" Then
                                ViewPasswordsAccessListBox.Items.Add(lstItemPassword)
                                Hidden_ViewPasswordsAccessListBox.Items.Add(lstItemPassword2)
                                blnReturnedPasswordListAccessRows = True

                            End If      ' If dtsRowAccess("Permissions").ToString() = "V" Then

                            If dtsRowAccess("Permissions").ToString() = "M" Then
                                ModifyPasswordsAccessListBox.Items.Add(lstItemPassword)
                                Hidden_ModifyPasswordsAccessListBox.Items.Add(lstItemPassword2)
                                blnReturnedPasswordListAccessRows = True

                            End If      ' If dtsRowAccess("Permissions").ToString() = "M" Then

                            If dtsRowAccess("Permissions").ToString() = "A" Then
                                ListAdminAccessListBox.Items.Add(lstItemPassword)
                                Hidden_ListAdminAccessListBox.Items.Add(lstItemPassword2)

                                blnReturnedPasswordListAccessRows = True

                            End If      ' If dtsRowAccess("Permissions").ToString() = "A" Then

                        End If      ' If dtsRow("PasswordListID").ToString() = dtsRowAccess("PasswordListID").ToString() Then

                    Next        ' For Each dtsRowAccess As DataRow In dstPasswordListAccess.Rows

                End If      ' If dstPasswordListAccess.Rows.Count = 0 Then


                '
                ' has row been returned from access rights list?
                '
                If blnReturnedPasswordListAccessRows = False Then

                    '
                    ' no, so store password list as available
                    '
                    Dim strTreePathPasswordList As String = ""
                    If dtsRow("TreePath") = "\" Then
                        strTreePathPasswordList = dtsRow("TreePath") & dtsRow("PasswordList")
                    Else
                        strTreePathPasswordList = dtsRow("TreePath") & " \ " & dtsRow("PasswordList")
                    End If      ' If dtsRow("TreePath") = "\" Then

                    '
                    ' set icon image
                    '
                    Dim lstItemList As Telerik.Web.UI.RadListBoxItem
                    lstItemList = New Telerik.Web.UI.RadListBoxItem(strTreePathPasswordList, dtsRow("PasswordListID").ToString())
                    lstItemList.ToolTip = dtsRow("Description") & vbCr & "(Tree Path = " & dtsRow("TreePath") & ")"

                    '
                    ' determine if password list has lookup image set
                    '
                    If dtsRow("ImageFileName").ToString() = "" Then
                        lstItemList.ImageUrl = "~/images/bullet_key.png"

                    Else
                        lstItemList.ImageUrl = "/images/LookupImages/" & dtsRow("ImageFileName").ToString()

                    End If      ' If dtsRow("ImageFileName").ToString() = "" Then

                    '
                    ' set whether the password list is enabled for the listboxes
                    '
                    If dtsRow("TimeBasedAccessRequired") = True Or _
                       dtsRow("HandshakeApprovalRequired") = True Then

                        lstItemList.ToolTip = "Due to mandatory settings for Time-Based Access or Handshake Approvals, " & _
                                                "you cannot apply bulk permission updates for this Password List"
                        lstItemList.Enabled = False
                        lstItemList.BackColor = Drawing.Color.Transparent
                        lstItemList.ForeColor = Drawing.Color.DarkGray

                    End If      ' If dtsRow("TimeBasedAccessRequired") = True Or _

                    AvailablePasswordLists.Items.Add(lstItemList)

                Else

                    ' The flag is reset for each list, as in the user version.
                    blnReturnedPasswordListAccessRows = False

                End If      ' If blnReturnedPasswordListAccessRows = False Then

            Next        ' For Each dtsRow As DataRow In dstPasswordLists.Rows

        End If      ' If dstPasswordLists.Rows.Count = 0 Then

        AvailablePasswordLists.SortItems()
        ViewPasswordsAccessListBox.SortItems()
        ModifyPasswordsAccessListBox.SortItems()
        ListAdminAccessListBox.SortItems()


        dstPasswordListAccess.Dispose()
        dstPasswordLists.Dispose()


    End Sub

End Class
