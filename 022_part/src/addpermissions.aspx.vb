' Lets a list administrator add view, modify or list-admin permissions for users and security
' groups on a password list or on a single password. The same page also approves a pending access
' request. Page_Load checks the session, applies the list's policy flags through
' SetPasswordListOptions and the caller's rights through CheckListAdminPermissions, then shows
' either the normal panel or the access-request panel; the rights check runs again on every
' postback. Search handlers fill result lists with items tagged by a MemberType attribute, and the
' Grant and Revoke buttons move items between the results and the three access lists. The save
' methods walk those lists and use MemberType to build each grant or handshake call, while the
' query string values PasswordListID, PasswordID and AccessRequestID steer every step and the list
' name and title travel in session.
Imports System.Data.SqlClient
Imports System.Data
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.IO
Imports cs_lib
Imports Microsoft.VisualBasic
Imports System.Math
Imports Telerik.Web.UI
Imports System.Globalization

Partial Class passwords_Shared_addpermissions
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Builds the page only on the first request; on postbacks it repeats just the list admin
    ''' check. It relies on the controls keeping their enabled options, prefilled access lists and
    ''' date culture across postbacks rather than setting them again.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Page.IsPostBack = False Then

            ' Called with the page's own path before any other session value is read further down.
            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ' Runs before any access request is preloaded, so a list that demands time-based
            ' access or handshake approval already has its first radio options disabled when the
            ' page first renders.
            SetPasswordListOptions()

            'Reset necessary session variables
            Session("PasswordList") = ReturnPasswordListName(Request.QueryString("PasswordListID"))
            ' Title is only overwritten when the query string supplies one, so a title left in
            ' session by an earlier page survives a URL without it. Both the description text and
            ' the password-level save read Session("Title").
            If Request.QueryString("Title") <> "" Then
                Session("Title") = Request.QueryString("Title")
            End If

            'Check user has sufficient permissions to grant access to the secrets
            CheckListAdminPermissions()

            ' A non-empty AccessRequestID switches the page into approval mode. The normal panel
            ' is hidden and ProcessAccessRequest preloads the requesting user into the access list
            ' for the requested permission.
            If Request.QueryString("AccessRequestID") <> "" Then
                'Disable controls on grant tab handshakes page, could be updated to add a group to both handshakes, however
                'the processing of an access request will still only import as a single permission so we'll avoid users adding wrongly
                NormalProcessing.Visible = False
                AccessRequestProcessing.Visible = True
                ProcessAccessRequest()

                ' In approval mode a PasswordID of "0" stands for a list-level request. Any other
                ' value disables the list admin controls and shows the password-only options for
                ' expiry on password change and one-time access.
                If Request.QueryString("PasswordID") <> "0" Then
                    Me.GrantListAdminButton.Enabled = False
                    Me.RevokeListAdminButton.Enabled = False
                    Me.ListAdminAccessListBox.Enabled = False
                    Me.OnPasswordChangeFieldSet.Visible = True
                    Me.OneTimeAccessFieldset.Visible = True
                Else
                    Me.OnPasswordChangeFieldSet.Visible = False
                    Me.OneTimeAccessFieldset.Visible = False
                End If
            Else
                NormalProcessing.Visible = True
                AccessRequestProcessing.Visible = False

                ' In normal mode any non-empty PasswordID means a single password. List admin
                ' can't be granted on a password, and SavePasswordPermissions accordingly saves
                ' only the view and modify lists.
                If Request.QueryString("PasswordID") <> "" Then
                    Me.GrantListAdminButton.Enabled = False
                    Me.RevokeListAdminButton.Enabled = False
                    Me.ListAdminAccessListBox.Enabled = False
                    Me.OnPasswordChangeFieldSet.Visible = True
                    Me.OneTimeAccessFieldset.Visible = True
                Else
                    Me.OnPasswordChangeFieldSet.Visible = False
                    Me.OneTimeAccessFieldset.Visible = False
                End If
            End If

            'Initialise controls to the expected Culture format for DateTime entry
            If Session("UserCultureInfo").ToString <> "" Then

                ' The date picker takes the user's own culture when one is set in session,
                ' otherwise the group culture. This decides the format in which a typed Expires At
                ' date is read. The time picker is not given a culture here.
                Dim UserCultureInfo As New System.Globalization.CultureInfo(Session("UserCultureInfo").ToString)
                Me.TBA_Expires_At_Date.Culture = UserCultureInfo
            Else
                Dim GroupCultureInfo As New System.Globalization.CultureInfo(Session("CultureInfo").ToString)
                Me.TBA_Expires_At_Date.Culture = GroupCultureInfo
            End If

            'Send enduring description details based on the navagation method, and if the password is for a password list or password
            If Request.QueryString("AccessRequestID") <> "" Then

                ' Both an empty PasswordID and "0" count as a list-level request in this text. The
                ' list name and title are HTML-encoded because they are inserted into label markup
                ' together with literal tags.
                If Request.QueryString("PasswordID") = "" Or Request.QueryString("PasswordID") = "0" Then
                    Me.DescriptionLabel.Text = "You have a pending Access Request to the <strong>'" & HttpUtility.HtmlEncode(Session("PasswordList")) & "'</strong> Password List. Please review the detail below and action accordingly.<br /><br />"
                Else
                    Me.DescriptionLabel.Text = "You have a pending Access Request to the <strong>'" & HttpUtility.HtmlEncode(Session("Title")) & " (" & HttpUtility.HtmlEncode(Session("PasswordList")) & ")" & "'</strong> Password. Please review the detail below and action accordingly.<br /><br />"
                End If

            Else
                ' Same list-or-password split as the approval text above, worded for a fresh
                ' grant.
                If Request.QueryString("PasswordID") = "" Or Request.QueryString("PasswordID") = "0" Then
                    Me.DescriptionLabel.Text = "To grant additional permissions to the <strong>'" & HttpUtility.HtmlEncode(Session("PasswordList")) & "'</strong> Password List, simply click on the three <strong>Tabs</strong> below to specify appropriate permissions and/or settings.<br /><br />"
                Else
                    Me.DescriptionLabel.Text = "To grant additional permissions to the <strong>'" & HttpUtility.HtmlEncode(Session("Title")) & " (" & HttpUtility.HtmlEncode(Session("PasswordList")) & ")" & "'</strong> Password, simply click on the three <strong>Tabs</strong> below to specify appropriate permissions and/or settings.<br /><br />"
                End If
            End If

        Else

            'Check user has sufficient permissions to grant access to the secrets
            CheckListAdminPermissions()

        End If

    End Sub

    ''' <summary>
    ''' Looks up the caller's access to the list in PasswordListID, using the admin query variant
    ''' when the user came from administration. The caller is sent away unless every returned row
    ''' carries permission "A". Response.Redirect with a single argument ends the response, so
    ''' nothing after a redirect in Page_Load or in a postback handler runs.
    ''' </summary>
    Private Sub CheckListAdminPermissions()

        Dim dt As New DataTable

        ' NavigatedFromAdministration is compared as the text "True". The same test picks the
        ' admin query variants in SetPasswordListOptions and turns off the user search restriction
        ' in the search methods.
        If Session("NavigatedFromAdministration") = "True" Then
            dt = QueryPasswordListAccess_Admin(New String() {Request.QueryString("PasswordListID")})
        Else
            dt = QueryPasswordListAccess(New String() {Request.QueryString("PasswordListID")})
        End If

        Dim dRows As DataRow

        ' No access rows at all lead to the record-not-found page rather than the permissions
        ' page.
        If dt.Rows.Count = 0 Then

            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=Page_Load")

        Else

            ' When more than one row comes back, a single row whose Permissions isn't "A" is
            ' enough to trigger the redirect, so mixed entries count as insufficient.
            For Each dRows In dt.Rows
                If dRows.Item("Permissions") <> "A" Then
                    Response.Redirect("/error/insufficientpermissions.aspx")
                End If
            Next

        End If

        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Applies the list's policy flags to the expiry and countdown radio lists. When
    ''' TimeBasedAccessRequired is true, the first time option is disabled and the second is
    ''' selected, with its day, hour and minute boxes enabled. When HandshakeApprovalRequired is
    ''' true, the first countdown option is disabled and the second is selected, with its minute and
    ''' second boxes enabled. An empty result leaves both lists as declared.
    ''' </summary>
    Public Sub SetPasswordListOptions()

        Dim dt As New DataTable

        ' Picks the admin or the ordinary list query with the same NavigatedFromAdministration
        ' test used elsewhere on the page.
        dt = If(Session("NavigatedFromAdministration") = "True", QueryPasswordLists_Admin(New String() {Request.QueryString("PasswordListID")}), QueryPasswordLists(New String() {Request.QueryString("PasswordListID")}))

        If dt.Rows.Count = 0 Then

        Else
            Dim dRows As DataRow

            For Each dRows In dt.Rows
                ' Deselecting item 0 before selecting item 1 matters, because otherwise the radio
                ' list could report two selected items and SelectedValue would return the first
                ' one.
                If dRows.Item("TimeBasedAccessRequired") = True Then
                    Me.TimeBasedRadioList.Items(0).Enabled = False
                    Me.TimeBasedRadioList.Items(0).Selected = False
                    Me.TimeBasedRadioList.Items(1).Selected = True
                    Me.TBA_Expires_In_Days.Enabled = True
                    Me.TBA_Expires_In_Hours.Enabled = True
                    Me.TBA_Expires_In_Minutes.Enabled = True
                End If
                If dRows.Item("HandshakeApprovalRequired") = True Then
                    Me.CountdownTimerRadioList.Items(0).Enabled = False
                    Me.CountdownTimerRadioList.Items(0).Selected = False
                    Me.CountdownTimerRadioList.Items(1).Selected = True
                    Me.HA_Counter_Expires_In_Minutes.Enabled = True
                    Me.HA_Counter_Expires_In_Seconds.Enabled = True
                End If
            Next

        End If

        dt.Dispose()

    End Sub

    ''' <summary>
    ''' The search mode chooses between a user lookup and a group lookup. The results list is
    ''' cleared first, so each search replaces the previous results instead of adding to them.
    ''' </summary>
    Protected Sub SearchButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles SearchButton.Click
        Me.SearchResultsListBox.Items.Clear()

        If Me.SearchForRadioButton.SelectedValue = "User" Then
            QueryUserAccounts("SearchResultsListBox")
        Else
            QuerySecurityGroups()
        End If

    End Sub

    ''' <summary>
    ''' The two extra search boxes fill SearchResultsListBox1 and SearchResultsListBox2. Their
    ''' selected items are passed as a pair to AddHandshakeApprovalRequest when the countdown option
    ''' is saved. These searches only look for users.
    ''' </summary>
    Protected Sub SearchButton1_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles SearchButton1.Click
        Me.SearchResultsListBox1.Items.Clear()

        QueryUserAccounts("SearchResultsListBox1")

    End Sub

    Protected Sub SearchButton2_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles SearchButton2.Click
        Me.SearchResultsListBox2.Items.Clear()

        QueryUserAccounts("SearchResultsListBox2")

    End Sub

    ''' <summary>
    ''' Returns to the permissions page without saving anything. Only an empty PasswordID goes to
    ''' the list page. The password page is given the list ID and password ID, the list name from
    ''' session, and NavFrom and PasswordFolderID from the query string.
    ''' </summary>
    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click

        If Request.QueryString("PasswordID") = "" Then
            Response.Redirect("viewpasswordlistpermissions.aspx?PasswordListID=" & Request.QueryString("PasswordListID"))
        Else
            Response.Redirect("viewpasswordpermissions.aspx?PasswordListID=" & Request.QueryString("PasswordListID") & "&PasswordID=" & Request.QueryString("PasswordID") & "&PasswordList=" & Session("PasswordList") & "&NavFrom=" & Request.QueryString("NavFrom") & "&PasswordFolderID=" & Request.QueryString("PasswordFolderID"))
        End If

    End Sub


    ''' <summary>
    ''' Fills one of the three result lists with users that match the text of its paired search box.
    ''' The list is chosen by the name passed in as a string, so callers must use one of the three
    ''' exact control names. An empty box skips the search and leaves the status label unchanged,
    ''' while a lone "*" is sent to SearchForUsers as an empty term.
    ''' </summary>
    Public Sub QueryUserAccounts(ByVal strSearchResultsListBox As String)

        Dim strSearchText As String = Me.SearchTextBox.Text
        If strSearchResultsListBox = "SearchResultsListBox1" Then
            strSearchText = Me.SearchTextBox1.Text
        ElseIf strSearchResultsListBox = "SearchResultsListBox2" Then
            strSearchText = Me.SearchTextBox2.Text
        End If

        If strSearchText = "" Then
        Else
            Dim strAttributeFilter As String = ""
            Dim strSearchLDAP As String = ""

            Dim dt As New DataTable

            Dim boolRecordReturned As Boolean = False

            ' Each of the three blocks maps the same way: "*" becomes the empty string, and any
            ' other text is passed through as typed.
            If strSearchResultsListBox = "SearchResultsListBox" Then
                If Me.SearchTextBox.Text = "*" Then
                    strSearchLDAP = ""
                Else
                    strSearchLDAP = Me.SearchTextBox.Text
                End If
            End If

            If strSearchResultsListBox = "SearchResultsListBox1" Then
                If Me.SearchTextBox1.Text = "*" Then
                    strSearchLDAP = ""
                Else
                    strSearchLDAP = Me.SearchTextBox1.Text
                End If
            End If

            If strSearchResultsListBox = "SearchResultsListBox2" Then
                If Me.SearchTextBox2.Text = "*" Then
                    strSearchLDAP = ""
                Else
                    strSearchLDAP = Me.SearchTextBox2.Text
                End If
            End If

            ' From administration the search is never restricted. Otherwise
            ' Session("RestrictUserSearchToCommonGroups") is handed to SearchForUsers as the
            ' restriction flag.
            If Session("NavigatedFromAdministration") = "True" Then
                dt = SearchForUsers(strSearchLDAP, False)
            Else
                dt = SearchForUsers(strSearchLDAP, Session("RestrictUserSearchToCommonGroups"))
            End If

            'Check a record was returned okay
            Dim dRows As DataRow

            If dt.Rows.Count = 0 Then
                ' No records found
            Else
                For Each dRows In dt.Rows

                    boolRecordReturned = True

                    ' The item text is "FirstName Surname", the value is the UserID, and the
                    ' tooltip adds the ID in brackets. The save methods switch on the "User
                    ' Account" MemberType attribute and skip items that lack a recognised
                    ' MemberType.
                    Dim LBI As New RadListBoxItem(dRows.Item("FirstName").ToString + " " + dRows.Item("Surname").ToString, dRows.Item("UserID").ToString)
                    LBI.ImageUrl = "~/images/useraccount_12x12.png"
                    LBI.ToolTip = dRows.Item("FirstName").ToString + " " + dRows.Item("Surname").ToString + " (" + dRows.Item("UserID").ToString + ")"
                    LBI.Attributes.Add("MemberType", "User Account")

                    ' The target list is chosen again by name, and any name other than the first
                    ' two lands in SearchResultsListBox2.
                    If strSearchResultsListBox = "SearchResultsListBox" Then
                        SearchResultsListBox.Items.Add(LBI)
                    ElseIf strSearchResultsListBox = "SearchResultsListBox1" Then
                        SearchResultsListBox1.Items.Add(LBI)
                    Else
                        SearchResultsListBox2.Items.Add(LBI)
                    End If
                Next
            End If

            dt.Dispose()

            ' Only a search with no results writes to StatusLabel. A successful search leaves any
            ' earlier "not found" text in place.
            If boolRecordReturned = False Then
                StatusLabel.Text = "Status: No user details found"
            End If

        End If

    End Sub

    ''' <summary>
    ''' Works like QueryUserAccounts but always reads the main search box and fills the main result
    ''' list. A group item's text is the group name, its SecurityGroupID is kept in an attribute,
    ''' and MemberType separates Active Directory groups from local ones. The save methods pass that
    ''' distinction on as the member type of each grant.
    ''' </summary>
    Public Sub QuerySecurityGroups()

        If Me.SearchTextBox.Text = "" Then
        Else
            Dim strAttributeFilter As String = ""
            Dim strSearchLDAP As String = ""

            Dim dt As New DataTable

            Dim boolRecordReturned As Boolean = False

            ' As with user search, "*" is sent as an empty search term.
            If Me.SearchTextBox.Text = "*" Then
                strSearchLDAP = ""
            Else
                strSearchLDAP = Me.SearchTextBox.Text
            End If

            ' Uses the same admin versus restricted split as the user search, with the same
            ' session flag.
            If Session("NavigatedFromAdministration") = "True" Then
                dt = SearchForSecurityGroups(strSearchLDAP, False)
            Else
                dt = SearchForSecurityGroups(strSearchLDAP, Session("RestrictUserSearchToCommonGroups"))
            End If

            'Check a record was returned okay
            Dim dRows As DataRow

            If dt.Rows.Count = 0 Then
                ' No records found
            Else
                For Each dRows In dt.Rows

                    boolRecordReturned = True

                    Dim LBI As New RadListBoxItem(dRows.Item("SecurityGroupName").ToString)
                    ' ADSecurityGroup is compared through ToString against "True", so any other
                    ' value, including DBNull (which gives an empty string), makes the item a
                    ' local group.
                    If dRows.Item("ADSecurityGroup").ToString = "True" Then
                        LBI.ImageUrl = "~/images/securitygroups_12x12.png"
                        LBI.ToolTip = "Active Directory Security Group"
                        LBI.Attributes.Add("MemberType", "Active Directory Security Group")
                        LBI.Attributes.Add("SecurityGroupID", dRows.Item("SecurityGroupID"))
                    Else
                        LBI.ImageUrl = "~/images/securitygroupslocal_12x12.png"
                        LBI.ToolTip = "Local Security Group"
                        LBI.Attributes.Add("MemberType", "Local Security Group")
                        LBI.Attributes.Add("SecurityGroupID", dRows.Item("SecurityGroupID"))
                    End If

                    SearchResultsListBox.Items.Add(LBI)
                Next
            End If

            dt.Dispose()

            If boolRecordReturned = False Then
                StatusLabel.Text = "Status: No Security Group found"
            End If

        End If

    End Sub

    ''' <summary>
    ''' Adds search results marked as selected to the view list. The save methods grant that list
    ''' with permission code "V". The list is then sorted and its selection cleared, so the next
    ''' grant starts from an unselected list.
    ''' </summary>
    Protected Sub GrantViewButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrantViewButton.Click

        For i As Integer = Me.SearchResultsListBox.Items.Count - 1 To 0 Step -1
            If Me.SearchResultsListBox.Items(i).Selected Then
                Me.ViewPasswordsAccessListBox.Items.Add(Me.SearchResultsListBox.SelectedItem)
            End If
        Next

        Me.ViewPasswordsAccessListBox.SortItems()
        Me.ViewPasswordsAccessListBox.ClearSelection()

    End Sub

    ''' <summary>
    ''' Same as the view grant, but the target is the modify list, which is saved with code "M".
    ''' </summary>
    Protected Sub GrantModifyButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrantModifyButton.Click

        For i As Integer = Me.SearchResultsListBox.Items.Count - 1 To 0 Step -1
            If Me.SearchResultsListBox.Items(i).Selected Then
                Me.ModifyPasswordsAccessListBox.Items.Add(Me.SearchResultsListBox.SelectedItem)
            End If
        Next

        Me.ModifyPasswordsAccessListBox.SortItems()
        Me.ModifyPasswordsAccessListBox.ClearSelection()

    End Sub

    ''' <summary>
    ''' Same as the view grant, but the target is the list admin list, which is saved with code "A".
    ''' Page_Load disables this button when a single password is being edited.
    ''' </summary>
    Protected Sub GrantListAdminButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrantListAdminButton.Click

        For i As Integer = Me.SearchResultsListBox.Items.Count - 1 To 0 Step -1
            If Me.SearchResultsListBox.Items(i).Selected Then
                Me.ListAdminAccessListBox.Items.Add(Me.SearchResultsListBox.SelectedItem)
            End If
        Next

        Me.ListAdminAccessListBox.SortItems()
        Me.ListAdminAccessListBox.ClearSelection()

    End Sub

    ''' <summary>
    ''' Adds the selected view entries to the search results, then sorts the results and clears
    ''' their selection.
    ''' </summary>
    Protected Sub RevokeViewButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RevokeViewButton.Click

        For i As Integer = Me.ViewPasswordsAccessListBox.Items.Count - 1 To 0 Step -1
            If Me.ViewPasswordsAccessListBox.Items(i).Selected Then
                Me.SearchResultsListBox.Items.Add(Me.ViewPasswordsAccessListBox.SelectedItem)
            End If
        Next

        Me.SearchResultsListBox.SortItems()
        Me.SearchResultsListBox.ClearSelection()

    End Sub

    ''' <summary>
    ''' Modify-list counterpart of RevokeViewButton_Click.
    ''' </summary>
    Protected Sub RevokeModifyButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RevokeModifyButton.Click

        For i As Integer = Me.ModifyPasswordsAccessListBox.Items.Count - 1 To 0 Step -1
            If Me.ModifyPasswordsAccessListBox.Items(i).Selected Then
                Me.SearchResultsListBox.Items.Add(Me.ModifyPasswordsAccessListBox.SelectedItem)
            End If
        Next

        Me.SearchResultsListBox.SortItems()
        Me.SearchResultsListBox.ClearSelection()

    End Sub

    ''' <summary>
    ''' List-admin counterpart of RevokeViewButton_Click.
    ''' </summary>
    Protected Sub RevokeListAdminButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RevokeListAdminButton.Click

        For i As Integer = Me.ListAdminAccessListBox.Items.Count - 1 To 0 Step -1
            If Me.ListAdminAccessListBox.Items(i).Selected Then
                Me.SearchResultsListBox.Items.Add(Me.ListAdminAccessListBox.SelectedItem)
            End If
        Next

        Me.SearchResultsListBox.SortItems()
        Me.SearchResultsListBox.ClearSelection()

    End Sub

    ''' <summary>
    ''' An empty PasswordID saves at list level, and any other value saves at password level. If the
    ''' expiry validators fail during the save, the handler stops before redirecting, so the page
    ''' shows again with the validator messages.
    ''' </summary>
    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click

        If Request.QueryString("PasswordID") = "" Then
            SavePasswordListPermissions()
            If Not Page.IsValid Then Exit Sub
            Response.Redirect("viewpasswordlistpermissions.aspx?passwordlistid=" & Request.QueryString("PasswordListID"))
        Else
            SavePasswordPermissions()
            If Not Page.IsValid Then Exit Sub
            ' The list name travels to the next page from session, alongside the navigation
            ' context from the query string.
            Response.Redirect("viewpasswordpermissions.aspx?PasswordListID=" & Request.QueryString("PasswordListID") & "&PasswordID=" & Request.QueryString("PasswordID") & "&PasswordList=" & Session("PasswordList") & "&NavFrom=" & Request.QueryString("NavFrom") & "&PasswordFolderID=" & Request.QueryString("PasswordFolderID"))
        End If

    End Sub

    ''' <summary>
    ''' Approval handler for an access request. The list name is read again from the database before
    ''' saving, because both save methods pass Session("PasswordList") into every grant.
    ''' </summary>
    Protected Sub SaveButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton2.Click

        'Reload the passwords name again whilst we're processing, just in case the Admin changed it in Admin
        Session("PasswordList") = ReturnPasswordListName(Request.QueryString("PasswordListID"))

        ' Uses the same "" or "0" test as Page_Load's approval branch to choose the list-level
        ' save.
        If Request.QueryString("PasswordID") = "" Or Request.QueryString("PasswordID") = "0" Then
            SavePasswordListPermissions()
        Else
            SavePasswordPermissions()
        End If
        ' A failed validation leaves the access request in place and the page on screen. Deletion
        ' and redirect only happen after a save that got past validation.
        If Not Page.IsValid Then Exit Sub

        'Delete the Access Request, just to ensure the user is not presented with the same matter
        'if they browse back again
        DeleteAccessRequest(Request.QueryString("AccessRequestID"), False, "")

        ' NavFromEmail is passed on unchanged so the completion page knows how the user arrived.
        Response.Redirect("accessrequestcompleted2.aspx?NavFromEmail=" & Request.QueryString("NavFromEmail"))
    End Sub

    ''' <summary>
    ''' Turns the three access lists into list-level permissions. The expiry choice becomes text in
    ''' strDateTime, which stays empty for Never. The countdown choice then picks the path:
    ''' YesCountdownTimer files one AddHandshakeApprovalRequest per member instead of granting,
    ''' while every other value, including NoCountdownTimer, grants at once through GrantListAccess.
    ''' Callers check Page.IsValid afterwards, because an invalid Expires In returns early before
    ''' anything is written.
    ''' </summary>
    Public Sub SavePasswordListPermissions()

        'Session reload required on first receipt from secret details, ancillary pages will refine the session value as required
        If Request.QueryString("Title") <> "" Then
            Session("Title") = Request.QueryString("Title")
        End If

        Dim strTimeBasedRadioListOption As String = Me.TimeBasedRadioList.SelectedValue
        Dim strCountdownTimerRadioListOption As String = Me.CountdownTimerRadioList.SelectedValue
        Dim strDateTime As String = ""
        Dim strAccessRequest As String = ""

        ' The three Expires In validators are only switched on for that option, so the day, hour
        ' and minute boxes aren't checked when another mode is chosen.
        Select Case strTimeBasedRadioListOption
            Case "Expires_Never"
                Me.Validator_TBA_Expires_In_Days.Enabled = False
                Me.Validator_TBA_Expires_In_Hours.Enabled = False
                Me.Validator_TBA_Expires_In_Minutes.Enabled = False
            Case "Expires_In"
                Me.Validator_TBA_Expires_In_Days.Enabled = True
                Me.Validator_TBA_Expires_In_Hours.Enabled = True
                Me.Validator_TBA_Expires_In_Minutes.Enabled = True
                ' Validation runs here, after the validators are enabled, so the boxes are checked
                ' before CType converts them. An invalid page returns before any permission is
                ' written.
                Page.Validate()
                If Not Page.IsValid Then Exit Sub
                ' Counting starts from Now, the server's local clock. Assigning the Date to a
                ' String stores it as text in the current thread culture, and that text is what
                ' the grant and handshake calls receive. With all three boxes at 0 the expiry
                ' equals the moment of saving.
                strDateTime = DateAdd("d", CType(Me.TBA_Expires_In_Days.Text, Integer), Now)
                strDateTime = DateAdd("h", CType(Me.TBA_Expires_In_Hours.Text, Integer), strDateTime)
                strDateTime = DateAdd("n", CType(Me.TBA_Expires_In_Minutes.Text, Integer), strDateTime)
            Case "Expires_At"
                Me.Validator_TBA_Expires_In_Days.Enabled = False
                Me.Validator_TBA_Expires_In_Hours.Enabled = False
                Me.Validator_TBA_Expires_In_Minutes.Enabled = False
                ' Joins the picked date with the hour and minute from the time picker and zero
                ' seconds, then parses the text back into a Date. GetValueOrDefault makes an empty
                ' time picker count as midnight, giving hour 0 and minute 0. The minute isn't
                ' padded, so a time of 9:05 is written as "9:5:00" before parsing.
                strDateTime = CType(Me.TBA_Expires_At_Date.SelectedDate & " " & Hour(Me.TBA_Expires_At_Time.SelectedDate.GetValueOrDefault()) & ":" & Minute(Me.TBA_Expires_At_Time.SelectedDate.GetValueOrDefault()) & ":00", Date)
        End Select

        ' The three adds run in order: days, then hours, then minutes, each added to the result of
        ' the one before. "n" is the VB interval for minutes, because "m" means months. Example:
        ' at 10:00 with 1 day, 2 hours and 30 minutes, the expiry is 12:30 the next day. Each box
        ' must hold a whole number: the validators enabled above refuse anything else before it is converted.
        Select Case strCountdownTimerRadioListOption
            ' Only NoHandshake and YesCountdownTimer change the countdown validators.
            ' NoCountdownTimer leaves them in whatever state they already had.
            Case "NoHandshake"
                Me.Validator_HA_Counter_Expires_In_Minutes.Enabled = False
                Me.Validator_HA_Counter_Expires_In_Seconds.Enabled = False
            Case "YesCountdownTimer"
                Me.Validator_HA_Counter_Expires_In_Minutes.Enabled = True
                Me.Validator_HA_Counter_Expires_In_Seconds.Enabled = True
        End Select

        'Countdown approval based password list permissions
        If Me.CountdownTimerRadioList.SelectedValue = "YesCountdownTimer" Then

            'Iterate through the view listbox
            For i As Integer = Me.ViewPasswordsAccessListBox.Items.Count - 1 To 0 Step -1
                ' Files one handshake request with code "V" for each member. User accounts fill
                ' the user ID and name arguments and leave the group ones empty, and groups do the
                ' reverse, using the SecurityGroupID attribute and the item value. Both approver
                ' lists must have a selected item, because SelectedItem.Text is read on every
                ' call. The list-level call passes empty password ID and title and False for the
                ' password-only flags.
                Select Case Me.ViewPasswordsAccessListBox.Items(i).Attributes.Item("MemberType")
                    Case "User Account"
                        ' The countdown minutes and seconds are passed as the raw text of their
                        ' boxes, which CountdownTimerRadioList_SelectedIndexChanged sets to 0 for
                        ' the no-timer choices.
                        AddHandshakeApprovalRequest("User Account", Request.QueryString("PasswordListID"), Session("PasswordList"), "", "", "V", SearchResultsListBox1.SelectedValue, SearchResultsListBox1.SelectedItem.Text, SearchResultsListBox2.SelectedValue, SearchResultsListBox2.SelectedItem.Text, HA_Counter_Expires_In_Minutes.Text, HA_Counter_Expires_In_Seconds.Text, Me.ViewPasswordsAccessListBox.Items(i).Value, Me.ViewPasswordsAccessListBox.Items(i).Text, "", "", strDateTime, False, AccessNotes.Text, False, False)
                    Case "Active Directory Security Group"
                        AddHandshakeApprovalRequest("Active Directory Security Group", Request.QueryString("PasswordListID"), Session("PasswordList"), "", "", "V", SearchResultsListBox1.SelectedValue, SearchResultsListBox1.SelectedItem.Text, SearchResultsListBox2.SelectedValue, SearchResultsListBox2.SelectedItem.Text, HA_Counter_Expires_In_Minutes.Text, HA_Counter_Expires_In_Seconds.Text, "", "", Me.ViewPasswordsAccessListBox.Items(i).Attributes.Item("SecurityGroupID"), Me.ViewPasswordsAccessListBox.Items(i).Value, strDateTime, False, AccessNotes.Text, False, False)
                    Case "Local Security Group"
                        AddHandshakeApprovalRequest("Local Security Group", Request.QueryString("PasswordListID"), Session("PasswordList"), "", "", "V", SearchResultsListBox1.SelectedValue, SearchResultsListBox1.SelectedItem.Text, SearchResultsListBox2.SelectedValue, SearchResultsListBox2.SelectedItem.Text, HA_Counter_Expires_In_Minutes.Text, HA_Counter_Expires_In_Seconds.Text, "", "", Me.ViewPasswordsAccessListBox.Items(i).Attributes.Item("SecurityGroupID"), Me.ViewPasswordsAccessListBox.Items(i).Value, strDateTime, False, AccessNotes.Text, False, False)
                End Select
            Next

            'Iterate through the modify listbox
            For i As Integer = Me.ModifyPasswordsAccessListBox.Items.Count - 1 To 0 Step -1
                ' Same arguments as the view loop, but with permission code "M".
                Select Case Me.ModifyPasswordsAccessListBox.Items(i).Attributes.Item("MemberType")
                    Case "User Account"
                        AddHandshakeApprovalRequest("User Account", Request.QueryString("PasswordListID"), Session("PasswordList"), "", "", "M", SearchResultsListBox1.SelectedValue, SearchResultsListBox1.SelectedItem.Text, SearchResultsListBox2.SelectedValue, SearchResultsListBox2.SelectedItem.Text, HA_Counter_Expires_In_Minutes.Text, HA_Counter_Expires_In_Seconds.Text, Me.ModifyPasswordsAccessListBox.Items(i).Value, Me.ModifyPasswordsAccessListBox.Items(i).Text, "", "", strDateTime, False, AccessNotes.Text, False, False)
                    Case "Active Directory Security Group"
                        AddHandshakeApprovalRequest("Active Directory Security Group", Request.QueryString("PasswordListID"), Session("PasswordList"), "", "", "M", SearchResultsListBox1.SelectedValue, SearchResultsListBox1.SelectedItem.Text, SearchResultsListBox2.SelectedValue, SearchResultsListBox2.SelectedItem.Text, HA_Counter_Expires_In_Minutes.Text, HA_Counter_Expires_In_Seconds.Text, "", "", Me.ModifyPasswordsAccessListBox.Items(i).Attributes.Item("SecurityGroupID"), Me.ModifyPasswordsAccessListBox.Items(i).Value, strDateTime, False, AccessNotes.Text, False, False)
                    Case "Local Security Group"
                        AddHandshakeApprovalRequest("Local Security Group", Request.QueryString("PasswordListID"), Session("PasswordList"), "", "", "M", SearchResultsListBox1.SelectedValue, SearchResultsListBox1.SelectedItem.Text, SearchResultsListBox2.SelectedValue, SearchResultsListBox2.SelectedItem.Text, HA_Counter_Expires_In_Minutes.Text, HA_Counter_Expires_In_Seconds.Text, "", "", Me.ModifyPasswordsAccessListBox.Items(i).Attributes.Item("SecurityGroupID"), Me.ModifyPasswordsAccessListBox.Items(i).Value, strDateTime, False, AccessNotes.Text, False, False)
                End Select
            Next

            'Iterate through the list admin listbox
            For i As Integer = Me.ListAdminAccessListBox.Items.Count - 1 To 0 Step -1
                ' Same arguments again, but with code "A"; only the list-level save has this third
                ' loop.
                Select Case Me.ListAdminAccessListBox.Items(i).Attributes.Item("MemberType")
                    Case "User Account"
                        AddHandshakeApprovalRequest("User Account", Request.QueryString("PasswordListID"), Session("PasswordList"), "", "", "A", SearchResultsListBox1.SelectedValue, SearchResultsListBox1.SelectedItem.Text, SearchResultsListBox2.SelectedValue, SearchResultsListBox2.SelectedItem.Text, HA_Counter_Expires_In_Minutes.Text, HA_Counter_Expires_In_Seconds.Text, Me.ListAdminAccessListBox.Items(i).Value, Me.ListAdminAccessListBox.Items(i).Text, "", "", strDateTime, False, AccessNotes.Text, False, False)
                    Case "Active Directory Security Group"
                        AddHandshakeApprovalRequest("Active Directory Security Group", Request.QueryString("PasswordListID"), Session("PasswordList"), "", "", "A", SearchResultsListBox1.SelectedValue, SearchResultsListBox1.SelectedItem.Text, SearchResultsListBox2.SelectedValue, SearchResultsListBox2.SelectedItem.Text, HA_Counter_Expires_In_Minutes.Text, HA_Counter_Expires_In_Seconds.Text, "", "", Me.ListAdminAccessListBox.Items(i).Attributes.Item("SecurityGroupID"), Me.ListAdminAccessListBox.Items(i).Value, strDateTime, False, AccessNotes.Text, False, False)
                    Case "Local Security Group"
                        AddHandshakeApprovalRequest("Local Security Group", Request.QueryString("PasswordListID"), Session("PasswordList"), "", "", "A", SearchResultsListBox1.SelectedValue, SearchResultsListBox1.SelectedItem.Text, SearchResultsListBox2.SelectedValue, SearchResultsListBox2.SelectedItem.Text, HA_Counter_Expires_In_Minutes.Text, HA_Counter_Expires_In_Seconds.Text, "", "", Me.ListAdminAccessListBox.Items(i).Attributes.Item("SecurityGroupID"), Me.ListAdminAccessListBox.Items(i).Value, strDateTime, False, AccessNotes.Text, False, False)
                End Select
            Next

            'Standard process for saving permissions to the secret
        Else
            ' dt remains an empty table unless the delta report is on. When it is on, the table is
            ' filled before any grant is written, so GenerateDeltaPermissionsReport receives the
            ' state as it was before this save.
            Dim dt As New DataTable
            If Session("Delta Permissions Report") = True Then
                'Load for comparison later rather than query duplicate DB reads within loop
                dt = QueryPasswordListsACL(New String() {Request.QueryString("PasswordListID")})
            End If

            ' Collects the members for which GrantListAccess returns True. The message built below
            ' treats True as meaning that access already existed and the request was not
            ' processed.
            Dim strAccessExistsAlert As String = ""

            'Iterate through the Grant Enabled listbox
            For i As Integer = Me.ViewPasswordsAccessListBox.Items.Count - 1 To 0 Step -1

                ' Users are granted by UserID with an empty group name. Groups are granted by
                ' their SecurityGroupID attribute, with the item value passed as the group name.
                Select Case Me.ViewPasswordsAccessListBox.Items(i).Attributes.Item("MemberType")
                    Case "User Account"
                        If GrantListAccess("User Account", Me.ViewPasswordsAccessListBox.Items(i).Value, Request.QueryString("PasswordListID"), Session("PasswordList"), "", "V", strDateTime, AccessNotes.Text) = True Then
                            strAccessExistsAlert &= "User: " & Me.ViewPasswordsAccessListBox.Items(i).Text & "<br />"
                        End If
                    Case "Active Directory Security Group"
                        If GrantListAccess("Active Directory Security Group", Me.ViewPasswordsAccessListBox.Items(i).Attributes.Item("SecurityGroupID"), Request.QueryString("PasswordListID"), Session("PasswordList"), Me.ViewPasswordsAccessListBox.Items(i).Value, "V", strDateTime, AccessNotes.Text) = True Then
                            strAccessExistsAlert &= "Active Directory Security Group: " & Me.ViewPasswordsAccessListBox.Items(i).Text & "<br />"
                        End If
                    Case "Local Security Group"
                        If GrantListAccess("Local Security Group", Me.ViewPasswordsAccessListBox.Items(i).Attributes.Item("SecurityGroupID"), Request.QueryString("PasswordListID"), Session("PasswordList"), Me.ViewPasswordsAccessListBox.Items(i).Value, "V", strDateTime, AccessNotes.Text) = True Then
                            strAccessExistsAlert &= "Local Security Group: " & Me.ViewPasswordsAccessListBox.Items(i).Text & "<br />"
                        End If
                End Select
            Next

            'Iterate through the Grant Enabled listbox
            For i As Integer = Me.ModifyPasswordsAccessListBox.Items.Count - 1 To 0 Step -1
                ' Same three member types as the view loop, but with code "M".
                Select Case Me.ModifyPasswordsAccessListBox.Items(i).Attributes.Item("MemberType")
                    Case "User Account"
                        If GrantListAccess("User Account", Me.ModifyPasswordsAccessListBox.Items(i).Value, Request.QueryString("PasswordListID"), Session("PasswordList"), "", "M", strDateTime, AccessNotes.Text) = True Then
                            strAccessExistsAlert &= "User: " & Me.ModifyPasswordsAccessListBox.Items(i).Text & "<br />"
                        End If
                    Case "Active Directory Security Group"
                        If GrantListAccess("Active Directory Security Group", Me.ModifyPasswordsAccessListBox.Items(i).Attributes.Item("SecurityGroupID"), Request.QueryString("PasswordListID"), Session("PasswordList"), Me.ModifyPasswordsAccessListBox.Items(i).Value, "M", strDateTime, AccessNotes.Text) = True Then
                            strAccessExistsAlert &= "Active Directory Security Group: " & Me.ModifyPasswordsAccessListBox.Items(i).Text & "<br />"
                        End If
                    Case "Local Security Group"
                        If GrantListAccess("Local Security Group", Me.ModifyPasswordsAccessListBox.Items(i).Attributes.Item("SecurityGroupID"), Request.QueryString("PasswordListID"), Session("PasswordList"), Me.ModifyPasswordsAccessListBox.Items(i).Value, "M", strDateTime, AccessNotes.Text) = True Then
                            strAccessExistsAlert &= "Local Security Group: " & Me.ModifyPasswordsAccessListBox.Items(i).Text & "<br />"
                        End If
                End Select
            Next

            'Iterate through the Grant Enabled listbox
            For i As Integer = Me.ListAdminAccessListBox.Items.Count - 1 To 0 Step -1
                ' Same three member types again, but with code "A".
                Select Case Me.ListAdminAccessListBox.Items(i).Attributes.Item("MemberType")
                    Case "User Account"
                        If GrantListAccess("User Account", Me.ListAdminAccessListBox.Items(i).Value, Request.QueryString("PasswordListID"), Session("PasswordList"), "", "A", strDateTime, AccessNotes.Text) = True Then
                            strAccessExistsAlert &= "User: " & Me.ListAdminAccessListBox.Items(i).Text & "<br />"
                        End If
                    Case "Active Directory Security Group"
                        If GrantListAccess("Active Directory Security Group", Me.ListAdminAccessListBox.Items(i).Attributes.Item("SecurityGroupID"), Request.QueryString("PasswordListID"), Session("PasswordList"), Me.ListAdminAccessListBox.Items(i).Value, "A", strDateTime, AccessNotes.Text) = True Then
                            strAccessExistsAlert &= "Active Directory Security Group: " & Me.ListAdminAccessListBox.Items(i).Text & "<br />"
                        End If
                    Case "Local Security Group"
                        If GrantListAccess("Local Security Group", Me.ListAdminAccessListBox.Items(i).Attributes.Item("SecurityGroupID"), Request.QueryString("PasswordListID"), Session("PasswordList"), Me.ListAdminAccessListBox.Items(i).Value, "A", strDateTime, AccessNotes.Text) = True Then
                            strAccessExistsAlert &= "Local Security Group: " & Me.ListAdminAccessListBox.Items(i).Text & "<br />"
                        End If
                End Select
            Next

            If Session("Delta Permissions Report") = True Then
                ' Runs once after all three loops, with an empty password ID and title, which
                ' makes it a list-level report.
                Call GenerateDeltaPermissionsReport(Request.QueryString("PasswordListID"), "", Session("PasswordList"), "", dt, False)
            End If

            ' When every grant went through, nothing is stored. Otherwise the message goes into
            ' Session("AccessExistsAlert"), and the save handlers redirect straight after this
            ' method returns.
            If strAccessExistsAlert = "" Then
            Else
                Dim strMessage As String = ""

                strMessage = "Please be aware the following requests for access were not processed as access already exists for the Password List: <br /><br />"
                strMessage &= strAccessExistsAlert
                strMessage &= "<br />Please modify existing access instead of trying to add new access."

                Session("AccessExistsAlert") = strMessage

            End If

        End If


    End Sub

    ''' <summary>
    ''' Password-level counterpart of SavePasswordListPermissions, with the same expiry and
    ''' countdown handling. Every call also carries PasswordID, Session("Title") and the
    ''' expire-on-change, one-time and reset checkboxes. Only the view and modify lists are
    ''' processed. Grants go through GrantPasswordAccess, and the delta snapshot comes from
    ''' QueryPasswordsACL for the password.
    ''' </summary>
    Public Sub SavePasswordPermissions()

        'Session reload required on first receipt from secret details, ancillary pages will refine the session value as required
        If Request.QueryString("Title") <> "" Then
            Session("Title") = Request.QueryString("Title")
        End If

        Dim strTimeBasedRadioListOption As String = Me.TimeBasedRadioList.SelectedValue
        Dim strCountdownTimerRadioListOption As String = Me.CountdownTimerRadioList.SelectedValue
        Dim strDateTime As String = ""
        Dim strAccessRequest As String = ""

        Select Case strTimeBasedRadioListOption
            Case "Expires_Never"
                Me.Validator_TBA_Expires_In_Days.Enabled = False
                Me.Validator_TBA_Expires_In_Hours.Enabled = False
                Me.Validator_TBA_Expires_In_Minutes.Enabled = False
            Case "Expires_In"
                Me.Validator_TBA_Expires_In_Days.Enabled = True
                Me.Validator_TBA_Expires_In_Hours.Enabled = True
                Me.Validator_TBA_Expires_In_Minutes.Enabled = True
                ' As in the list save, validation runs only for Expires In and stops the save
                ' before any conversion or write.
                Page.Validate()
                If Not Page.IsValid Then Exit Sub
                ' Same day, hour and minute arithmetic as the list save; the two copies must be
                ' changed together to keep list and password expiries alike.
                strDateTime = DateAdd("d", CType(Me.TBA_Expires_In_Days.Text, Integer), Now)
                strDateTime = DateAdd("h", CType(Me.TBA_Expires_In_Hours.Text, Integer), strDateTime)
                strDateTime = DateAdd("n", CType(Me.TBA_Expires_In_Minutes.Text, Integer), strDateTime)
            Case "Expires_At"
                Me.Validator_TBA_Expires_In_Days.Enabled = False
                Me.Validator_TBA_Expires_In_Hours.Enabled = False
                Me.Validator_TBA_Expires_In_Minutes.Enabled = False
                ' Same date and time join as the list save, including midnight for an empty time
                ' picker.
                strDateTime = CType(Me.TBA_Expires_At_Date.SelectedDate & " " & Hour(Me.TBA_Expires_At_Time.SelectedDate.GetValueOrDefault()) & ":" & Minute(Me.TBA_Expires_At_Time.SelectedDate.GetValueOrDefault()) & ":00", Date)
        End Select

        Select Case strCountdownTimerRadioListOption
            Case "NoHandshake"
                Me.Validator_HA_Counter_Expires_In_Minutes.Enabled = False
                Me.Validator_HA_Counter_Expires_In_Seconds.Enabled = False
            Case "YesCountdownTimer"
                Me.Validator_HA_Counter_Expires_In_Minutes.Enabled = True
                Me.Validator_HA_Counter_Expires_In_Seconds.Enabled = True
        End Select


        'Countdown approval based password permissions
        If Me.CountdownTimerRadioList.SelectedValue = "YesCountdownTimer" Then

            'Iterate through the view listbox
            For i As Integer = Me.ViewPasswordsAccessListBox.Items.Count - 1 To 0 Step -1
                ' Handshake requests for a password carry the password ID and title after the list
                ' name, and the three password-only flags at the end.
                Select Case Me.ViewPasswordsAccessListBox.Items(i).Attributes.Item("MemberType")
                    Case "User Account"
                        AddHandshakeApprovalRequest("User Account", Request.QueryString("PasswordListID"), Session("PasswordList"), Request.QueryString("PasswordID"), Session("Title"), "V", SearchResultsListBox1.SelectedValue, SearchResultsListBox1.SelectedItem.Text, SearchResultsListBox2.SelectedValue, SearchResultsListBox2.SelectedItem.Text, HA_Counter_Expires_In_Minutes.Text, HA_Counter_Expires_In_Seconds.Text, Me.ViewPasswordsAccessListBox.Items(i).Value, Me.ViewPasswordsAccessListBox.Items(i).Text, "", "", strDateTime, TBA_AccessExpiresOnPasswordChange.Checked, AccessNotes.Text, OneTimeAccess.Checked, ResetPasswordOneTimeAccess.Checked)
                    Case "Active Directory Security Group"
                        AddHandshakeApprovalRequest("Active Directory Security Group", Request.QueryString("PasswordListID"), Session("PasswordList"), Request.QueryString("PasswordID"), Session("Title"), "V", SearchResultsListBox1.SelectedValue, SearchResultsListBox1.SelectedItem.Text, SearchResultsListBox2.SelectedValue, SearchResultsListBox2.SelectedItem.Text, HA_Counter_Expires_In_Minutes.Text, HA_Counter_Expires_In_Seconds.Text, "", "", Me.ViewPasswordsAccessListBox.Items(i).Attributes.Item("SecurityGroupID"), Me.ViewPasswordsAccessListBox.Items(i).Value, strDateTime, TBA_AccessExpiresOnPasswordChange.Checked, AccessNotes.Text, OneTimeAccess.Checked, ResetPasswordOneTimeAccess.Checked)
                    Case "Local Security Group"
                        AddHandshakeApprovalRequest("Local Security Group", Request.QueryString("PasswordListID"), Session("PasswordList"), Request.QueryString("PasswordID"), Session("Title"), "V", SearchResultsListBox1.SelectedValue, SearchResultsListBox1.SelectedItem.Text, SearchResultsListBox2.SelectedValue, SearchResultsListBox2.SelectedItem.Text, HA_Counter_Expires_In_Minutes.Text, HA_Counter_Expires_In_Seconds.Text, "", "", Me.ViewPasswordsAccessListBox.Items(i).Attributes.Item("SecurityGroupID"), Me.ViewPasswordsAccessListBox.Items(i).Value, strDateTime, TBA_AccessExpiresOnPasswordChange.Checked, AccessNotes.Text, OneTimeAccess.Checked, ResetPasswordOneTimeAccess.Checked)
                End Select
            Next

            'Iterate through the modify listbox
            For i As Integer = Me.ModifyPasswordsAccessListBox.Items.Count - 1 To 0 Step -1
                ' Same arguments as the view loop, with code "M".
                Select Case Me.ModifyPasswordsAccessListBox.Items(i).Attributes.Item("MemberType")
                    Case "User Account"
                        AddHandshakeApprovalRequest("User Account", Request.QueryString("PasswordListID"), Session("PasswordList"), Request.QueryString("PasswordID"), Session("Title"), "M", SearchResultsListBox1.SelectedValue, SearchResultsListBox1.SelectedItem.Text, SearchResultsListBox2.SelectedValue, SearchResultsListBox2.SelectedItem.Text, HA_Counter_Expires_In_Minutes.Text, HA_Counter_Expires_In_Seconds.Text, Me.ModifyPasswordsAccessListBox.Items(i).Value, Me.ModifyPasswordsAccessListBox.Items(i).Text, "", "", strDateTime, TBA_AccessExpiresOnPasswordChange.Checked, AccessNotes.Text, OneTimeAccess.Checked, ResetPasswordOneTimeAccess.Checked)
                    Case "Active Directory Security Group"
                        AddHandshakeApprovalRequest("Active Directory Security Group", Request.QueryString("PasswordListID"), Session("PasswordList"), Request.QueryString("PasswordID"), Session("Title"), "M", SearchResultsListBox1.SelectedValue, SearchResultsListBox1.SelectedItem.Text, SearchResultsListBox2.SelectedValue, SearchResultsListBox2.SelectedItem.Text, HA_Counter_Expires_In_Minutes.Text, HA_Counter_Expires_In_Seconds.Text, "", "", Me.ModifyPasswordsAccessListBox.Items(i).Attributes.Item("SecurityGroupID"), Me.ModifyPasswordsAccessListBox.Items(i).Value, strDateTime, TBA_AccessExpiresOnPasswordChange.Checked, AccessNotes.Text, OneTimeAccess.Checked, ResetPasswordOneTimeAccess.Checked)
                    Case "Local Security Group"
                        AddHandshakeApprovalRequest("Local Security Group", Request.QueryString("PasswordListID"), Session("PasswordList"), Request.QueryString("PasswordID"), Session("Title"), "M", SearchResultsListBox1.SelectedValue, SearchResultsListBox1.SelectedItem.Text, SearchResultsListBox2.SelectedValue, SearchResultsListBox2.SelectedItem.Text, HA_Counter_Expires_In_Minutes.Text, HA_Counter_Expires_In_Seconds.Text, "", "", Me.ModifyPasswordsAccessListBox.Items(i).Attributes.Item("SecurityGroupID"), Me.ModifyPasswordsAccessListBox.Items(i).Value, strDateTime, TBA_AccessExpiresOnPasswordChange.Checked, AccessNotes.Text, OneTimeAccess.Checked, ResetPasswordOneTimeAccess.Checked)
                End Select
            Next

            'Standard process for saving permissions to the secret
        Else

            Dim dt As New DataTable

            If Session("Delta Permissions Report") = True Then
                'Load for comparison later rather than query duplicate DB reads within loop
                dt = QueryPasswordsACL(New String() {Request.QueryString("PasswordID")})
            End If

            Dim strAccessExistsAlert As String = ""

            'Iterate through the Grant listbox
            For i As Integer = Me.ViewPasswordsAccessListBox.Items.Count - 1 To 0 Step -1
                ' GrantPasswordAccess takes the title before the list name, unlike
                ' AddHandshakeApprovalRequest, where the list name comes first. A True return adds
                ' the member to the already-exists alert.
                Select Case Me.ViewPasswordsAccessListBox.Items(i).Attributes.Item("MemberType")
                    Case "User Account"
                        If GrantPasswordAccess("User Account", Me.ViewPasswordsAccessListBox.Items(i).Value, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"), Session("Title"), Session("PasswordList"), "", "V", strDateTime, TBA_AccessExpiresOnPasswordChange.Checked, AccessNotes.Text, OneTimeAccess.Checked, ResetPasswordOneTimeAccess.Checked) = True Then
                            strAccessExistsAlert &= "User: " & Me.ViewPasswordsAccessListBox.Items(i).Text & "<br />"
                        End If
                    Case "Active Directory Security Group"
                        If GrantPasswordAccess("Active Directory Security Group", Me.ViewPasswordsAccessListBox.Items(i).Attributes.Item("SecurityGroupID"), Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"), Session("Title"), Session("PasswordList"), Me.ViewPasswordsAccessListBox.Items(i).Value, "V", strDateTime, TBA_AccessExpiresOnPasswordChange.Checked, AccessNotes.Text, OneTimeAccess.Checked, ResetPasswordOneTimeAccess.Checked) = True Then
                            strAccessExistsAlert &= "Active Directory Security Group: " & Me.ViewPasswordsAccessListBox.Items(i).Text & "<br />"
                        End If
                    Case "Local Security Group"
                        If GrantPasswordAccess("Local Security Group", Me.ViewPasswordsAccessListBox.Items(i).Attributes.Item("SecurityGroupID"), Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"), Session("Title"), Session("PasswordList"), Me.ViewPasswordsAccessListBox.Items(i).Value, "V", strDateTime, TBA_AccessExpiresOnPasswordChange.Checked, AccessNotes.Text, OneTimeAccess.Checked, ResetPasswordOneTimeAccess.Checked) = True Then
                            strAccessExistsAlert &= "Local Security Group: " & Me.ViewPasswordsAccessListBox.Items(i).Text & "<br />"
                        End If
                End Select
            Next

            'Iterate through the Grant Enabled listbox
            For i As Integer = Me.ModifyPasswordsAccessListBox.Items.Count - 1 To 0 Step -1
                ' Same three member types as the view loop, but with code "M".
                Select Case Me.ModifyPasswordsAccessListBox.Items(i).Attributes.Item("MemberType")
                    Case "User Account"
                        If GrantPasswordAccess("User Account", Me.ModifyPasswordsAccessListBox.Items(i).Value, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"), Session("Title"), Session("PasswordList"), "", "M", strDateTime, TBA_AccessExpiresOnPasswordChange.Checked, AccessNotes.Text, OneTimeAccess.Checked, ResetPasswordOneTimeAccess.Checked) = True Then
                            strAccessExistsAlert &= "User: " & Me.ModifyPasswordsAccessListBox.Items(i).Text & "<br />"
                        End If
                    Case "Active Directory Security Group"
                        If GrantPasswordAccess("Active Directory Security Group", Me.ModifyPasswordsAccessListBox.Items(i).Attributes.Item("SecurityGroupID"), Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"), Session("Title"), Session("PasswordList"), Me.ModifyPasswordsAccessListBox.Items(i).Value, "M", strDateTime, TBA_AccessExpiresOnPasswordChange.Checked, AccessNotes.Text, OneTimeAccess.Checked, ResetPasswordOneTimeAccess.Checked) = True Then
                            strAccessExistsAlert &= "Active Directory Security Group: " & Me.ModifyPasswordsAccessListBox.Items(i).Text & "<br />"
                        End If
                    Case "Local Security Group"
                        If GrantPasswordAccess("Local Security Group", Me.ModifyPasswordsAccessListBox.Items(i).Attributes.Item("SecurityGroupID"), Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"), Session("Title"), Session("PasswordList"), Me.ModifyPasswordsAccessListBox.Items(i).Value, "M", strDateTime, TBA_AccessExpiresOnPasswordChange.Checked, AccessNotes.Text, OneTimeAccess.Checked, ResetPasswordOneTimeAccess.Checked) = True Then
                            strAccessExistsAlert &= "Local Security Group: " & Me.ModifyPasswordsAccessListBox.Items(i).Text & "<br />"
                        End If
                End Select
            Next

            If Session("Delta Permissions Report") = True Then
                ' Password-level report call; it gets both IDs, the list name and the title
                ' together with the snapshot taken before the grants.
                Call GenerateDeltaPermissionsReport(Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"), Session("PasswordList"), Session("Title"), dt, False)
            End If

            ' Same alert handling as the list save, stored in Session("AccessExistsAlert") for
            ' after the redirect.
            If strAccessExistsAlert = "" Then
            Else
                Dim strMessage As String = ""

                strMessage = "Please be aware the following requests for access were not processed as access already exists for the Password List: <br /><br />"
                strMessage &= strAccessExistsAlert
                strMessage &= "<br />Please modify existing access instead of trying to add new access."

                Session("AccessExistsAlert") = strMessage

            End If

        End If

    End Sub

    ''' <summary>
    ''' Switching between user and group search clears the results. The view-details button is
    ''' enabled only for group search, and its icon changes to match.
    ''' </summary>
    Protected Sub SearchForRadioButton_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchForRadioButton.SelectedIndexChanged
        Me.SearchResultsListBox.Items.Clear()

        If Me.SearchForRadioButton.SelectedValue = "User" Then
            Me.ViewDetailsButton.Enabled = False
            Me.ViewDetailsButton.ImageUrl = "~/images/grey-view-members-16.png"
        Else
            Me.ViewDetailsButton.Enabled = True
            Me.ViewDetailsButton.ImageUrl = "~/images/black-view-members-16.png"
        End If

    End Sub

    ''' <summary>
    ''' Enables the inputs for the chosen expiry mode and resets the others. Never zeroes the day,
    ''' hour and minute boxes and clears both pickers. Expires In clears only the pickers and keeps
    ''' the typed numbers. Expires At zeroes the three boxes.
    ''' </summary>
    Protected Sub TimeBasedRadioList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimeBasedRadioList.SelectedIndexChanged

        Dim strRadioListValue As String = Me.TimeBasedRadioList.SelectedValue

        Select Case strRadioListValue
            Case "Expires_Never"
                Me.TBA_Expires_In_Days.Enabled = False
                Me.TBA_Expires_In_Hours.Enabled = False
                Me.TBA_Expires_In_Minutes.Enabled = False
                Me.TBA_Expires_At_Date.Enabled = False
                Me.TBA_Expires_At_Time.Enabled = False
                'Expires In Parameters
                Me.TBA_Expires_In_Days.Text = 0
                Me.TBA_Expires_In_Hours.Text = 0
                Me.TBA_Expires_In_Minutes.Text = 0
                'Expires At Parameters
                Me.TBA_Expires_At_Date.Clear()
                Me.TBA_Expires_At_Time.Clear()
            Case "Expires_In"
                Me.TBA_Expires_In_Days.Enabled = True
                Me.TBA_Expires_In_Hours.Enabled = True
                Me.TBA_Expires_In_Minutes.Enabled = True
                Me.TBA_Expires_At_Date.Enabled = False
                Me.TBA_Expires_At_Time.Enabled = False
                'Expires At Parameters
                Me.TBA_Expires_At_Date.Clear()
                Me.TBA_Expires_At_Time.Clear()
            Case "Expires_At"
                Me.TBA_Expires_In_Days.Enabled = False
                Me.TBA_Expires_In_Hours.Enabled = False
                Me.TBA_Expires_In_Minutes.Enabled = False
                Me.TBA_Expires_At_Date.Enabled = True
                Me.TBA_Expires_At_Time.Enabled = True
                'Expires In Parameters
                Me.TBA_Expires_In_Days.Text = 0
                Me.TBA_Expires_In_Hours.Text = 0
                Me.TBA_Expires_In_Minutes.Text = 0
        End Select

    End Sub

    ''' <summary>
    ''' Enables the countdown boxes only for YesCountdownTimer. Both no-timer choices disable the
    ''' minute and second boxes and set them back to 0, so values typed earlier don't carry over.
    ''' </summary>
    Protected Sub CountdownTimerRadioList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CountdownTimerRadioList.SelectedIndexChanged

        Dim strRadioListValue As String = Me.CountdownTimerRadioList.SelectedValue

        Select Case strRadioListValue
            Case "NoHandshake"
                Me.HA_Counter_Expires_In_Minutes.Enabled = False
                Me.HA_Counter_Expires_In_Seconds.Enabled = False
                Me.HA_Counter_Expires_In_Minutes.Text = 0
                Me.HA_Counter_Expires_In_Seconds.Text = 0
            Case "NoCountdownTimer"
                Me.HA_Counter_Expires_In_Minutes.Enabled = False
                Me.HA_Counter_Expires_In_Seconds.Enabled = False
                Me.HA_Counter_Expires_In_Minutes.Text = 0
                Me.HA_Counter_Expires_In_Seconds.Text = 0
            Case "YesCountdownTimer"
                Me.HA_Counter_Expires_In_Minutes.Enabled = True
                Me.HA_Counter_Expires_In_Seconds.Enabled = True
        End Select

    End Sub

    ''' <summary>
    ''' Preloads the requesting user from session into the access list that matches
    ''' Session("Permissions"), which is "V", "M" or "A". Any other code adds nothing and leaves all
    ''' three lists empty. The item is tagged "User Account", so the save methods grant it by
    ''' Session("Requesting_UserID").
    ''' </summary>
    Public Sub ProcessAccessRequest()

        Dim LBI As New RadListBoxItem(Session("Requesting_Username"), Session("Requesting_UserID"))
        LBI.ImageUrl = "~/images/useraccount_12x12.png"
        LBI.ToolTip = Session("Requesting_Username") & " (" & Session("Requesting_UserID") & ")"
        LBI.Attributes.Add("MemberType", "User Account")

        Select Case Session("Permissions")
            Case "V"
                Me.ViewPasswordsAccessListBox.Items.Add(LBI)
            Case "M"
                Me.ModifyPasswordsAccessListBox.Items.Add(LBI)
            Case "A"
                Me.ListAdminAccessListBox.Items.Add(LBI)
        End Select

    End Sub

    ''' <summary>
    ''' Refreshes the list name in session, then hands over to the denial page with the request ID
    ''' and the NavFromEmail flag. Nothing is saved or deleted here.
    ''' </summary>
    Protected Sub DenyRequestButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DenyRequestButton.Click

        Session("PasswordList") = ReturnPasswordListName(Request.QueryString("PasswordListID"))

        Response.Redirect("accessrequestdenied.aspx?AccessRequestID=" & Request.QueryString("AccessRequestID") & "&NavFromEmail=" & Request.QueryString("NavFromEmail"))

    End Sub

    ''' <summary>
    ''' The reset option can only be used together with one-time access. Unchecking one-time access
    ''' also unchecks and disables reset, so the pair of flags passed to GrantPasswordAccess and
    ''' AddHandshakeApprovalRequest never has reset set without one-time access through this page.
    ''' </summary>
    Protected Sub OneTimeAccess_CheckedChanged(sender As Object, e As EventArgs) Handles OneTimeAccess.CheckedChanged
        If Me.OneTimeAccess.Checked Then
            Me.ResetPasswordOneTimeAccess.Enabled = True
        Else
            Me.ResetPasswordOneTimeAccess.Checked = False
            Me.ResetPasswordOneTimeAccess.Enabled = False
        End If
    End Sub
End Class
