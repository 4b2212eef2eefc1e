Imports Telerik.Web.UI

''' <summary>
''' Bulk permissions on the passwords of one Password List, opened from Administration's Password Lists
''' (PasswordListID, PasswordList). One user or security group is picked from the search results, and the
''' list's passwords are spread over the available, view and modify boxes. The Hidden_ boxes keep the
''' permissions as they were loaded, and Save grants or removes the difference, as
''' /passwords/shared/bulkpermissions.aspx does for Password Lists.
''' </summary>
Partial Public Class admin_passwords_bulkpermissionspasswords
    Inherits System.Web.UI.Page

    Protected WithEvents TitleLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents SearchTextBox As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents SearchButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents SearchForRadioButton As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents SearchResultsListBox As Global.Telerik.Web.UI.RadListBox
    Protected WithEvents AvailablePasswords As Global.Telerik.Web.UI.RadListBox
    Protected WithEvents GrantViewButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents RevokeViewButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents ViewPasswordsAccessListBox As Global.Telerik.Web.UI.RadListBox
    Protected WithEvents GrantModifyButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents RevokeModifyButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents ModifyPasswordsAccessListBox As Global.Telerik.Web.UI.RadListBox
    Protected WithEvents AccessNotes As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents StatusLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents Hidden_ViewPasswordsAccessListBox As Global.Telerik.Web.UI.RadListBox
    Protected WithEvents Hidden_ModifyPasswordsAccessListBox As Global.Telerik.Web.UI.RadListBox

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Page.IsPostBack = False Then
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            ' HTML-encoded because the list name comes straight from the query string and is shown
            ' as label text.
            TitleLabel.Text = HttpUtility.HtmlEncode(Request.QueryString("PasswordList"))
        End If
    End Sub

    ' As on the lists' page: "*" finds everyone, an empty box nothing.
    Protected Sub SearchButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles SearchButton.Click
        ' Cleared first, so even an empty search box leaves no stale results.
        SearchResultsListBox.Items.Clear()
        If SearchTextBox.Text = "" Then Exit Sub
        ' The search helpers get an empty string for *; any other text is passed as typed.
        Dim SearchText As String = If(SearchTextBox.Text = "*", "", SearchTextBox.Text)

        If SearchForRadioButton.SelectedValue = "User" Then
            For Each dtsRow As DataRow In cs_lib.SearchForUsers(SearchText, Session("RestrictUserSearchToCommonGroups")).Rows
                ' Text is the full name and Value the UserID, which later becomes the member key
                ' and the grant target.
                Dim lstItemUser As New RadListBoxItem(dtsRow("FirstName").ToString & " " & dtsRow("Surname").ToString, dtsRow("UserID").ToString)
                lstItemUser.ToolTip = lstItemUser.Text & " (" & dtsRow("UserID").ToString & ")"
                ' The MemberType attribute is what later code reads to tell users from groups,
                ' both in the key match and in Save.
                lstItemUser.Attributes.Add("MemberType", "User Account")
                SearchResultsListBox.Items.Add(lstItemUser)
            Next
        Else
            For Each dtsRow As DataRow In cs_lib.SearchForSecurityGroups(SearchText, Session("RestrictUserSearchToCommonGroups")).Rows
                Dim lstItemGroup As New RadListBoxItem(dtsRow("SecurityGroupName").ToString, dtsRow("SecurityGroupID").ToString)
                ' ADSecurityGroup is compared as the string True; any other value is labelled a
                ' local group.
                lstItemGroup.Attributes.Add("MemberType", If(dtsRow("ADSecurityGroup").ToString = "True", "Active Directory Security Group", "Local Security Group"))
                SearchResultsListBox.Items.Add(lstItemGroup)
            Next
        End If

        ' The status label is only written when nothing is found; a successful search leaves
        ' whatever status was shown before.
        If SearchResultsListBox.Items.Count = 0 Then
            StatusLabel.Text = If(SearchForRadioButton.SelectedValue = "User", "Status: No user details found", "Status: No Security Group found")
        End If
    End Sub

    Protected Sub SearchForRadioButton_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchForRadioButton.SelectedIndexChanged
        SearchResultsListBox.Items.Clear()
        ' Switching between users and groups drops the picked member, so the password boxes and
        ' their hidden baselines are emptied too.
        ClearPasswordBoxes()
    End Sub

    Sub ClearPasswordBoxes()
        ' The hidden boxes are cleared along with the visible ones, since a stale baseline would
        ' make Save remove or grant entries for the wrong member.
        For Each box As RadListBox In New RadListBox() {AvailablePasswords, ViewPasswordsAccessListBox, ModifyPasswordsAccessListBox, Hidden_ViewPasswordsAccessListBox, Hidden_ModifyPasswordsAccessListBox}
            box.Items.Clear()
        Next
    End Sub

    ' The chosen member's own permission on each password of the list; its copy in the hidden box keeps the PasswordsACLID.
    Protected Sub SearchResultsListBox_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles SearchResultsListBox.SelectedIndexChanged
        ClearPasswordBoxes()
        ' Builds the key that ACL rows are matched against: a user with UserID 42 gives 42|0, a
        ' security group with ID 7 gives |7.
        Dim Member As String = If(SearchResultsListBox.SelectedItem.Attributes("MemberType") = "User Account", SearchResultsListBox.SelectedValue & "|0", "|" & SearchResultsListBox.SelectedValue)

        For Each dtsRow As DataRow In cs_lib.QueryPasswords_Admin(Request.QueryString("PasswordListID")).Rows
            Dim lstItemPassword As New RadListBoxItem(dtsRow("Title").ToString, dtsRow("PasswordID").ToString)
            lstItemPassword.ToolTip = dtsRow("Description").ToString
            ' Each password starts as available and moves only if an ACL entry of the chosen
            ' member is found.
            Dim box As RadListBox = AvailablePasswords

            For Each dtsRowAccess As DataRow In cs_lib.QueryPasswordsACL(dtsRow("PasswordID").ToString).Rows
                ' The row's UserID and SecurityGroupID joined with | must equal the key: UserID 42
                ' with SecurityGroupID 0 matches user 42, and a null UserID becomes an empty
                ' string, giving |7 for group 7.
                If dtsRowAccess("UserID").ToString & "|" & dtsRowAccess("SecurityGroupID").ToString = Member Then
                    ' A separate item carries the PasswordsACLID for the hidden baseline, so the
                    ' visible item and the baseline entry are distinct objects.
                    Dim lstItemPassword2 As New RadListBoxItem(lstItemPassword.Text, lstItemPassword.Value)
                    lstItemPassword2.Attributes.Add("PasswordsACLID", dtsRowAccess("PasswordsACLID").ToString)
                    ' M means modify and any other permission value is treated as view; if several
                    ' entries match, each lands in a hidden box but the last one decides the
                    ' visible box.
                    If dtsRowAccess("Permissions").ToString = "M" Then
                        box = ModifyPasswordsAccessListBox
                        Hidden_ModifyPasswordsAccessListBox.Items.Add(lstItemPassword2)
                    Else
                        box = ViewPasswordsAccessListBox
                        Hidden_ViewPasswordsAccessListBox.Items.Add(lstItemPassword2)
                    End If
                End If
            Next

            ' Each password is added to exactly one visible box.
            box.Items.Add(lstItemPassword)
        Next
    End Sub

    ' Moving a password between boxes only changes the page; Save writes it.
    Sub MoveSelected(ByVal FromBox As RadListBox, ByVal ToBox As RadListBox)
        ' Works on whatever is selected in the source box; with nothing selected the target is
        ' only re-sorted.
        For Each item As RadListBoxItem In FromBox.SelectedItems
            ToBox.Items.Add(item)
        Next
        ToBox.SortItems()
        ' Cleared so the moved items do not stay selected in the target.
        ToBox.ClearSelection()
    End Sub

    Protected Sub GrantViewButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrantViewButton.Click
        ' There is no direct move between view and modify; a password changes level by being
        ' revoked to available and granted again.
        MoveSelected(AvailablePasswords, ViewPasswordsAccessListBox)
    End Sub

    Protected Sub GrantModifyButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrantModifyButton.Click
        MoveSelected(AvailablePasswords, ModifyPasswordsAccessListBox)
    End Sub

    Protected Sub RevokeViewButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RevokeViewButton.Click
        MoveSelected(ViewPasswordsAccessListBox, AvailablePasswords)
    End Sub

    Protected Sub RevokeModifyButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RevokeModifyButton.Click
        MoveSelected(ModifyPasswordsAccessListBox, AvailablePasswords)
    End Sub

    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        ' Leaves without saving, so any moves made since the last load are dropped.
        Response.Redirect("default.aspx")
    End Sub

    ' Removals first (a password moved from view to modify loses its old entry), then grants.
    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        ' Without a chosen member there is nothing to compare against, so nothing is saved.
        If SearchResultsListBox.SelectedItem Is Nothing Then Exit Sub
        Dim PasswordListID As String = Request.QueryString("PasswordListID")
        Dim PasswordList As String = Request.QueryString("PasswordList")
        Dim MemberType As String = SearchResultsListBox.SelectedItem.Attributes("MemberType")
        ' IsUser decides which of the user and group arguments is filled and which is passed
        ' empty.
        Dim IsUser As Boolean = (MemberType = "User Account")

        ' Each pair is baseline then current box: an entry in the baseline but no longer in the
        ' current box is removed using the PasswordsACLID stored on its hidden item.
        For Each pair As RadListBox() In {New RadListBox() {Hidden_ViewPasswordsAccessListBox, ViewPasswordsAccessListBox}, New RadListBox() {Hidden_ModifyPasswordsAccessListBox, ModifyPasswordsAccessListBox}}
            For Each item As RadListBoxItem In pair(0).Items
                If pair(1).FindItemByValue(item.Value) Is Nothing Then
                    ' The ACL is read before the change so the delta report can compare the
                    ' earlier permissions with the new ones.
                    Dim PreviousPermissions As DataTable = cs_lib.QueryPasswordsACL(item.Value)
                    cs_lib.RemovePasswordAccess(item.Attributes("PasswordsACLID"), item.Value, item.Text, PasswordListID, PasswordList, If(IsUser, SearchResultsListBox.SelectedValue, ""), If(IsUser, "", SearchResultsListBox.SelectedValue))
                    If Session("Delta Permissions Report") = True Then cs_lib.GenerateDeltaPermissionsReport(PasswordListID, item.Value, PasswordList, item.Text, PreviousPermissions, False)
                End If
            Next
        Next

        ' Each triple is current box, baseline box and permission letter. Example: a password
        ' loaded under view and moved to modify is removed by the view pass above, then granted M
        ' here because the hidden modify box lacks it.
        For Each pair As Object() In {New Object() {ViewPasswordsAccessListBox, Hidden_ViewPasswordsAccessListBox, "V"}, New Object() {ModifyPasswordsAccessListBox, Hidden_ModifyPasswordsAccessListBox, "M"}}
            For Each item As RadListBoxItem In CType(pair(0), RadListBox).Items
                If CType(pair(1), RadListBox).FindItemByValue(item.Value) Is Nothing Then
                    Dim PreviousPermissions As DataTable = cs_lib.QueryPasswordsACL(item.Value)
                    ' The group name is passed only for security groups, empty for users, and the
                    ' same notes text goes with every grant in this save.
                    cs_lib.GrantPasswordAccess(MemberType, SearchResultsListBox.SelectedValue, PasswordListID, item.Value, item.Text, PasswordList, If(IsUser, "", SearchResultsListBox.SelectedItem.Text), pair(2), "", False, AccessNotes.Text, False, False)
                    If Session("Delta Permissions Report") = True Then cs_lib.GenerateDeltaPermissionsReport(PasswordListID, item.Value, PasswordList, item.Text, PreviousPermissions, False)
                End If
            Next
        Next

        ' Loaded again, so the hidden boxes match what is now saved.
        SearchResultsListBox_SelectedIndexChanged(SearchResultsListBox, EventArgs.Empty)
        StatusLabel.Text = "Status: Permissions saved"
    End Sub

End Class
