' Serves an administration page that lists password lists in a Telerik RadGrid and sends the user
' on to pages for viewing, editing, adding and bulk-permission work. On the first load it checks
' session status, restores saved grid layout under the "PasswordsAdmin" key, checks the referring
' page and turns off adding in passive mode. The grid gets its rows through NeedDataSource, its
' filter menu is trimmed in Init, and its name filter box is focused in PreRender. Grid commands
' and menu items carry a list ID and a list name joined by ChrW(191), which the handlers split
' before redirecting. The layout combo box saves grid settings under the same key that is used
' when loading them.
Partial Class admin_sharedpasswords_default
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Setup runs only on the first request, because postbacks restore control state from view
        ' state.
        If Page.IsPostBack = False Then

            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            cs_gridsettings_lib.LoadGridSettings("PasswordsAdmin", Session("ScreenResolution"), RadGrid1)

            ' The shell page is the only accepted referrer.
            Dim ReferringPages(0) As String
            ReferringPages(0) = "/defaultshell.aspx"
            cs_lib.ValidateReferringPage(ReferringPages)

            If Session("UserID") = "Passwordstate\EmergencyAccess" Then
                Add_Div.visible = False
            End If

            ' Only allow users to add records when in Active mode. Never in Passive mode
            If Session("PassiveNode") = True Then
                GridActionsComboBox.enabled = False
                AddPasswordListButton.Enabled = False
                ' Setting Enabled to False alone still leaves a client click; returning false
                ' stops the postback in the browser, and the CSS class shows the disabled look.
                AddPasswordListButton.Attributes("OnClick") = "return false;"
                AddPasswordListButton.CssClass = "LinkButton_Disabled"
                BulkPermissionsButton.Enabled = False
                BulkPermissionsButton.Attributes("OnClick") = "return false;"
                BulkPermissionsButton.CssClass = "LinkButton_Disabled"
            End If

        End If

    End Sub

    Protected Sub RadMenu1_ItemClick(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadMenuEventArgs)

        Dim SelectedValue As String = e.Item.Value.ToString()
        Dim SplitValue As String()
        Dim Delimiters As Char() = New Char() {ChrW(191)}
        ' A value such as "12" & ChrW(191) & "Finance" splits to {"12", "Finance"}, and both
        ' branches below read index 1, so the value must contain the separator.
        SplitValue = SelectedValue.Split(Delimiters)
        Dim Text As String = e.item.Text

        ' The branch is picked by display text, so renaming a menu item stops its redirect.
        If Text = "Bulk Permissions for Individual Passwords" Then
            Response.Redirect("bulkpermissionspasswords.aspx?PasswordListID=" & SplitValue(0) & "&PasswordList=" & Server.UrlEncode(SplitValue(1)))
        ElseIf Text = "Edit Password List Details" Then
            Response.Redirect("/passwords/shared/editpasswordlist.aspx?PasswordListID=" & SplitValue(0))
        End If

    End Sub

    Protected Sub RadGrid1_ItemCommand(ByVal source As Object, ByVal e As Telerik.Web.UI.GridCommandEventArgs) Handles RadGrid1.ItemCommand

        If e.CommandName = "ViewPasswords" Then
            Dim SplitValue As String()
            Dim Delimiters As Char() = New Char() {ChrW(191)}
            SplitValue = e.CommandArgument.ToString.Split(Delimiters)
            ' This is set before the redirect because Response.Redirect ends the request.
            Session("NavigatedFromAdministration") = True
            Response.Redirect("/passwords/shared/viewpasswords.aspx?passwordlistid=" & SplitValue(0) & "&PasswordList=" & Server.UrlEncode(SplitValue(1)) & "&NavigatedFrom=Administration")
        End If

    End Sub

    Protected Sub RadGrid1_NeedDataSource(byval source as Object, byval e as Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        ' The grid calls this whenever it needs rows, including after Rebind, so the lists are
        ' queried again each time.
        RadGrid1.DataSource = cs_lib.QueryPasswordLists_Admin("")
    End Sub

    Private Sub RadGrid1_Init(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadGrid1.Init

        Dim theMenu As Telerik.Web.UI.GridFilterMenu = RadGrid1.FilterMenu
        Dim i As Integer = 0
        ' i advances only when an item is kept, because RemoveAt shifts the next item into slot i.
        ' With items A, B, C where B is not allowed, B is removed at i=1 and C is then checked at
        ' i=1.
        While i < theMenu.Items.Count

            If theMenu.Items(i).Text = "NoFilter" Or
               theMenu.Items(i).Text = "Contains" Or
               theMenu.Items(i).Text = "DoesNotContain" Or
               theMenu.Items(i).Text = "StartsWith" Or
               theMenu.Items(i).Text = "EndsWith" Or
               theMenu.Items(i).Text = "EqualTo" Or
               theMenu.Items(i).Text = "NotEqualTo" Or
               theMenu.Items(i).Text = "GreaterThan" Or
               theMenu.Items(i).Text = "LessThan" Or
               theMenu.Items(i).Text = "GreaterThanOrEqualTo" Or
               theMenu.Items(i).Text = "LessThanOrEqualTo" Then

                i = i + 1
            Else
                theMenu.Items.RemoveAt(i)
            End If

        End While

    End Sub

    Protected Sub GridActionsComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox.SelectedIndexChanged

        Dim Value As String = GridActionsComboBox.SelectedValue
        ' "0" turns paging off. "Save" keeps the current page size and stores it. Any other value,
        ' such as "50", is used as the page size.
        If Value = "0" Then
            RadGrid1.AllowPaging = False
        ElseIf Value = "Save" Then
            Value = RadGrid1.PageSize
        Else
            RadGrid1.AllowPaging = True
            RadGrid1.PageSize = Value
        End If

        cs_gridsettings_lib.SaveGridSettings("PasswordsAdmin", Session("ScreenResolution"), RadGrid1, Value)
        ' This returns to the first page so that a new page size cannot leave the index past the
        ' last page.
        RadGrid1.CurrentPageIndex = 0
        RadGrid1.Rebind()
        ' The combo box goes back to its prompt so that picking the same action again still fires
        ' this event.
        GridActionsComboBox.SelectedValue = "Grid Layout Actions..."

    End Sub

    Protected Sub AddPasswordListButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddPasswordListButton.Click
        Response.Redirect("/passwords/shared/addpasswordlist.aspx?NavFrom=AdminArea")
    End Sub

    Protected Sub BulkPermissionsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BulkPermissionsButton.Click
        Response.Redirect("bulkpermissions.aspx")
    End Sub

    Protected Sub RadGrid1_PreRender(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadGrid1.PreRender

        ' This expects a filtering row and a TextBox filter in the PasswordList column, so typing
        ' filters the grid at once.
        Dim filterItem As Telerik.Web.UI.GridFilteringItem = RadGrid1.MasterTableView.GetItems(Telerik.Web.UI.GridItemType.FilteringItem)(0)
        Dim filterTextBox As System.Web.UI.WebControls.TextBox = TryCast(filterItem("PasswordList").Controls(0), System.Web.UI.WebControls.TextBox)
        filterTextBox.Focus()

    End Sub

End Class
