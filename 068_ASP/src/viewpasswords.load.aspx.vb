' Builds the password list view page on its first request and refreshes a little state on every
' postback. The first request runs a fixed sequence of setup calls, then narrows the available
' actions: buttons and menu items are switched off when the session records navigation from the
' administration area or a passive node, and a session setting picks which action toolbar shows.
' Populate_PasswordList_Combo_ScreenOptions fills the screen-options list box from the rows
' QueryPasswordListAccess returns. Postbacks only stamp the activity time and reload
' BadPasswordsDataTable, so that table is rebuilt on each request.
Imports Telerik.Web.UI
Imports System.io
Imports System.Data
Imports System.Data.SqlClient
Imports System.DirectoryServices
Imports System.Web.UI

Partial Class passwords_Shared_viewpasswords

    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The setup calls run only on the first request, in this order;
        ' QueryPasswordStrengthPolicy receives whatever Session("PasswordStrengthPolicyID") holds
        ' once the two calls before it have run.
        If Page.IsPostBack = False Then

            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ApplyPasswordListOptions()

            QueryPasswordStrengthPolicy(Session("PasswordStrengthPolicyID"))

            ApplyPasswordListCustomisations()

            ApplyScreenOptions()

            HideRecentAcvtivityGrid()

            LoadPasswordColumnCustomisations()

            Populate_PasswordList_Combo_ScreenOptions()

            PopulateHiddenPasswordGeneratorFields()

            QueryDeletedPasswordsCount()

            ' This table is reloaded on both branches of the postback test, so it is filled on
            ' every request.
            BadPasswordsDataTable = QueryBadPasswords("")

            ' With stickiness off, both the combo text and the stored search term are cleared, so
            ' an earlier search is not carried onto this page.
            If Session("EnableSearchStickiness") = False Then
                RadComboBox1.Text = ""
                Session("RadFilter_SearchTerm") = ""
            End If

            'Display different actions if a user is navigating from the administration area.
            If Session("NavigatedFromAdministration") = True Then
                ' Each button is disabled three ways: server side through Enabled, client side
                ' through an OnClick that returns false to cancel the click, and visually through
                ' the disabled CSS class.
                AddButton.Enabled = False
                AddButton.Attributes("OnClick") = "return false;"
                AddButton.CssClass = "LinkButton_Disabled"

                ImportButton.Enabled = False
                ImportButton.Attributes("OnClick") = "return false;"
                ImportButton.CssClass = "LinkButton_Disabled"
                ' The recycle bin item is found by its value, the others by their exact display
                ' text, so renaming an item's text breaks its lookup here.
                ListAdminActionsComboBox.FindItemByValue("RecycleBin").Enabled = False
                ListAdminActionsComboBox.FindItemByText("Bulk Update Passwords").Enabled = False
                ListAdminActionsComboBox.FindItemByText("Delete Password List").Enabled = False
                ListAdminActionsComboBox.FindItemByText("Save Password List as Template").Enabled = False
                SaveOptionsButton.Enabled = False
                SaveOptionsButton.Attributes("OnClick") = "return false;"
                SaveOptionsButton.CssClass = "LinkButton_Disabled"
                GridActionsComboBox.Enabled = False
                GridActionsComboBox2.Enabled = False
                GridActionsComboBox3.Enabled = False

                AddButton2.Enabled = False
                AddButton2.Attributes("OnClick") = "return false;"
                AddButton2.CssClass = "LinkButton_Disabled"
                ImportButton2.Enabled = False
                ImportButton2.Attributes("OnClick") = "return false;"
                ImportButton2.CssClass = "LinkButton_Disabled"
                ListAdminActionsComboBox2.FindItemByValue("RecycleBin").Enabled = False
                ListAdminActionsComboBox2.FindItemByText("Bulk Update Passwords").Enabled = False
                ListAdminActionsComboBox2.FindItemByText("Delete Password List").Enabled = False
                ListAdminActionsComboBox2.FindItemByText("Save Password List as Template").Enabled = False

            End If

            ' Example: "" or "1" shows only the first toolbar, "2" shows only the second, and any
            ' other value such as "3" shows both.
            If Session("ShowActionsToolbar").ToString = "" Or Session("ShowActionsToolbar").ToString = "1" Then
                ActionsToolbar.Visible = True
                ActionsToolbar2.Visible = False
            ElseIf Session("ShowActionsToolbar").ToString = "2" Then
                ActionsToolbar.Visible = False
                ActionsToolbar2.Visible = True
            Else
                ActionsToolbar.Visible = True
                ActionsToolbar2.Visible = True
            End If

            'Disable the synchronization report button for objects that are not associated with a Sync Report.
            If SyncReadyLabel.Visible = False Then
                ' SyncReadyLabel is read after every setup call above, so its visibility is
                ' whatever those calls left it at.
                ListAdminActionsComboBox.FindItemByText("AD Synchronization Report").Enabled = False
                ListAdminActionsComboBox.FindItemByText("AD Synchronization Report").ToolTip = "This Password List is not enabled for AD account synchronization"
                ListAdminActionsComboBox2.FindItemByText("AD Synchronization Report").Enabled = False
                ListAdminActionsComboBox2.FindItemByText("AD Synchronization Report").ToolTip = "This Password List is not enabled for AD account synchronization"
            End If

            'Disable certain actions while running in passive node.
            If Session("PassiveNode") = True Then
                ' This block can apply together with the administration block; both only ever
                ' disable, so the outcome is the same in either order. Unlike that block, it also
                ' disables "Edit Password List Details" and leaves the recycle bin item alone.
                AddButton.Enabled = False
                AddButton.Attributes("OnClick") = "return false;"
                AddButton.CssClass = "LinkButton_Disabled"

                AddButton2.Enabled = False
                AddButton2.Attributes("OnClick") = "return false;"
                AddButton2.CssClass = "LinkButton_Disabled"

                ImportButton.Enabled = False
                ImportButton.Attributes("OnClick") = "return false;"
                ImportButton.CssClass = "LinkButton_Disabled"

                ImportButton2.Enabled = False
                ImportButton2.Attributes("OnClick") = "return false;"
                ImportButton2.CssClass = "LinkButton_Disabled"

                GridActionsComboBox.Enabled = False
                GridActionsComboBox2.Enabled = False
                GridActionsComboBox3.Enabled = False

                SaveOptionsButton.Enabled = False
                SaveOptionsButton.Attributes("OnClick") = "return false;"
                SaveOptionsButton.CssClass = "LinkButton_Disabled"

                ListAdminActionsComboBox.FindItemByText("Bulk Update Passwords").Enabled = False
                ListAdminActionsComboBox.FindItemByText("Edit Password List Details").Enabled = False
                ListAdminActionsComboBox.FindItemByText("Delete Password List").Enabled = False
                ListAdminActionsComboBox.FindItemByText("Save Password List as Template").Enabled = False

                ListAdminActionsComboBox2.FindItemByText("Bulk Update Passwords").Enabled = False
                ListAdminActionsComboBox2.FindItemByText("Edit Password List Details").Enabled = False
                ListAdminActionsComboBox2.FindItemByText("Delete Password List").Enabled = False
                ListAdminActionsComboBox2.FindItemByText("Save Password List as Template").Enabled = False

            End If

        Else
            ' Postbacks skip the setup and only record the time of this request in the session.
            Session("LastActiveSessionTime") = DateTime.Now

            BadPasswordsDataTable = QueryBadPasswords("")
        End If

    End Sub

    ''' <summary>
    ''' Adds one checkable item per non-folder row from QueryPasswordListAccess, marks the list
    ''' named in the query string as fixed, then sorts the box.
    ''' </summary>
    Sub Populate_PasswordList_Combo_ScreenOptions()
        Dim ObjectAccessTable As DataTable
        ObjectAccessTable = QueryPasswordListAccess("")

        Dim i As Integer = 0
        For Each AccessRecord As DataRow In ObjectAccessTable.Rows
            ' Rows whose Folder value is "True" are skipped and do not advance i.
            If AccessRecord("Folder").ToString = "False" Then

                Dim listItem As RadListBoxItem = New RadListBoxItem()
                listItem.Text = AccessRecord("PasswordList")
                listItem.Value = AccessRecord("PasswordListID")
                listItem.ToolTip = AccessRecord("Description") & "<br>(Tree Path = " & AccessRecord("TreePath") & ")"

                ' Rows without an image file fall back to the default key bullet.
                If AccessRecord("ImageFileName").ToString = "" Then
                    listItem.ImageUrl = "~/images/bullet_key.png"

                Else
                    listItem.ImageUrl = "/images/LookupImages/" & AccessRecord("ImageFileName").ToString
                End If

                ' i counts only inserted items, so each insert appends at the end and Items(i) is
                ' the item just added. Example: with three rows where the second is a folder,
                ' items go in at 0 and 1 and i ends at 2.
                PasswordListsListBox.Items.Insert(i, listItem)
                ' The current list is checked and disabled so it always stays selected and the
                ' user cannot uncheck it.
                If AccessRecord("PasswordListID") = Request.QueryString("PasswordListID") Then
                    PasswordListsListBox.Items(i).Checked = True
                    PasswordListsListBox.Items(i).Enabled = False
                End If
                i = i + 1

            End If
        Next

        ' Sorting happens after the loop, so the indices used while inserting no longer match item
        ' positions afterwards.
        PasswordListsListBox.DataBind()
        PasswordListsListBox.SortItems()

    End Sub

End Class
