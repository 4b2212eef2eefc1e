' Lets a user search accounts, gather chosen accounts in a pending list, and add them all to the
' security group named in the query string. On first load the session is checked and the search
' box is seeded with "*". A search fills SearchResultsListBox from cs_lib.SearchForUsers. The add
' and remove buttons move entries between the two list boxes, which carry the state across
' postbacks. Save and Cancel both return to viewmembers.aspx with the same three query values.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.DirectoryServices
Imports System.IO.File
Imports System.Web
Imports System.Web.Security
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Partial Class admin_securitygroups_addmember
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then

            Call cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            SearchTextBox.Text = "*"

            SearchTextBox.Focus()

        End If
    End Sub

    Protected Sub SearchButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles SearchButton.Click
        ' Only the results list is cleared, so entries already in NewMembersListBox survive a new
        ' search.
        SearchResultsListBox.Items.Clear()

        QueryUserAccounts()
    End Sub

    Protected Sub CancelButton_Click(sender As Object, e As System.EventArgs) Handles CancelButton.Click
        Response.Redirect("viewmembers.aspx?securitygroupid=" & HttpUtility.UrlEncode(Request.QueryString("SecurityGroupID")) & "&securitygroupname=" & HttpUtility.UrlEncode(Request.QueryString("SecurityGroupName")) & "&adsecuritygroup=" & HttpUtility.UrlEncode(Request.QueryString("ADSecurityGroup")))

    End Sub

    Sub QueryUserAccounts()
        Dim AccountValue As String = ""
        Dim AccountDisplay As String = ""
        Dim TempTable As New DataTable
        Dim RecordsFound As Boolean = False

        If SearchTextBox.Text <> "" Then
            ' The default "*" becomes an empty search term. An empty box skips the search entirely
            ' and leaves StatusLabel as it was.
            If SearchTextBox.Text = "*" Then
                AccountDisplay = ""
            Else
                AccountDisplay = SearchTextBox.Text
            End If

            TempTable = cs_lib.SearchForUsers(AccountDisplay, False)

            If TempTable.Rows.Count = 0 Then
                'NO RECORDS FOUND
            Else
                'RECORDS FOUND
                For Each dr As DataRow In TempTable.Rows
                    RecordsFound = True
                    ' The text is "FirstName Surname" and the value is UserID. SaveButton_Click
                    ' later passes exactly these two to AddUserToSecurityGroup.
                    Dim item As New RadListBoxItem(dr("FirstName").ToString & " " & dr("Surname").ToString, dr("UserID").ToString)
                    item.ImageUrl = "~/images/useraccount_12x12.png"
                    item.ToolTip = dr("FirstName").ToString & " " & dr("Surname").ToString & " (" & dr("UserID").ToString & ")"
                    SearchResultsListBox.Items.Add(item)
                Next
            End If

            'CLOSE OUT DATATABLE
            TempTable.Dispose()

            ' The status is set when nothing was found and cleared when results were listed.
            If RecordsFound = False Then
                StatusLabel.Text = "Status: No user details found"
            Else
                StatusLabel.Text = ""
            End If
        End If
    End Sub

    Protected Sub AddUserButton_Click(sender As Object, e As System.EventArgs) Handles AddUserButton.Click
        For index = SearchResultsListBox.Items.Count - 1 To 0 Step -1
            If SearchResultsListBox.Items(index).Selected = True Then
                NewMembersListBox.Items.Add(SearchResultsListBox.SelectedItem)
            End If
        Next

        'SORT ITEMS
        NewMembersListBox.SortItems()
        ' Sorting keeps the pending list alphabetical by display text. Clearing the selection
        ' leaves nothing highlighted after the move.
        NewMembersListBox.ClearSelection()
    End Sub

    Protected Sub RemoveUserButton_Click(sender As Object, e As System.EventArgs) Handles RemoveUserButton.Click
        For index = NewMembersListBox.Items.Count - 1 To 0 Step -1
            If NewMembersListBox.Items(index).Selected = True Then
                SearchResultsListBox.Items.Add(NewMembersListBox.SelectedItem)
            End If
        Next

        'SORT ITEMS
        SearchResultsListBox.SortItems()
        ' Mirrors AddUserButton_Click in the other direction, returning entries to the sorted
        ' results list.
        SearchResultsListBox.ClearSelection()
    End Sub

    Protected Sub SaveButton_Click(sender As Object, e As System.EventArgs) Handles SaveButton.Click

        Dim index As Integer
        'Insert in reverse order so that the order is preserved in the WFC
        For index = NewMembersListBox.Items.Count - 1 To 0 Step -1
            ' The group ID is cast from the query string to Integer on each pass. Each call gets
            ' one pending item's display text and UserID.
            Call cs_lib.AddUserToSecurityGroup(CType(Request.QueryString("SecurityGroupID"), Integer), Request.QueryString("SecurityGroupName"), NewMembersListBox.Items(index).Text, NewMembersListBox.Items(index).Value)
        Next
        ' Same target as Cancel. Each query value is URL-encoded, so a group name containing
        ' spaces or "&" reaches viewmembers.aspx intact.
        Response.Redirect("viewmembers.aspx?securitygroupid=" & HttpUtility.UrlEncode(Request.QueryString("SecurityGroupID")) & "&securitygroupname=" & HttpUtility.UrlEncode(Request.QueryString("SecurityGroupName")) & "&adsecuritygroup=" & HttpUtility.UrlEncode(Request.QueryString("ADSecurityGroup")))

    End Sub

End Class
