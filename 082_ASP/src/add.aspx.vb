Imports Telerik.Web.UI

' Makes a user or a security group a security administrator with the roles ticked, as edit.aspx edits them.
Partial Public Class admin_securityadmins_add
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Finds users or security groups by name and, on Save, records the selected one as a security
    ''' administrator with the roles ticked in RolesListBox. A search fills SearchResultsListBox
    ''' with display text and the ID to store, leaving out current administrators. SaveButton_Click
    ''' passes the kind from SearchForRadioButton, that ID and that text to
    ''' UpdateSecurityAdministratorRole with an empty SecurityAdminID, which makes it insert a new
    ''' row. The role positions in RolesListBox must match the argument order of that call, and
    ''' removing item 11 for forms sign-in on the first load shifts every later position down by
    ''' one.
    ''' </summary>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents SearchForRadioButton As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents SearchTextBox As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents SearchButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents SearchResultsListBox As Global.Telerik.Web.UI.RadListBox
    Protected WithEvents RolesListBox As Global.Telerik.Web.UI.RadListBox
    Protected WithEvents StatusLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents SearchResultsValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            QuerySessionStatus(Page.Request.Url.AbsolutePath)
            SearchTextBox.Focus()
            ' as edit.aspx: no Active Directory Domains role when signing in with forms
            If Session("FormsBasedAuthentication") = True Then RolesListBox.Items(11).Remove()
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.Attributes("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"
            End If
        End If
    End Sub

    ' Switching between users and groups clears the results, so the chosen one is of the kind selected.
    Protected Sub SearchForRadioButton_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchForRadioButton.SelectedIndexChanged
        SearchResultsListBox.Items.Clear()
    End Sub

    ' "*" finds all. Users: value UserID; security groups: value SecurityGroupID. Those who are security
    ' administrators already are left out: edit.aspx changes their roles.
    Protected Sub SearchButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles SearchButton.Click
        SearchResultsListBox.Items.Clear()
        StatusLabel.Text = ""
        ' A lone "*" becomes an empty search, which the LIKE pattern "%%" turns into a match on
        ' every name; any other text, such as "adm", is searched as "%adm%".
        Dim strSearch As String = If(SearchTextBox.Text = "*", "", SearchTextBox.Text)
        ' Current administrators are loaded once per search. A user row there has an empty
        ' SecurityGroupID and a group row an empty UserID, so each kind of result is compared only
        ' with its own column.
        Dim admins = QuerySecurityAdmins("", "").Rows.Cast(Of DataRow)
        If SearchForRadioButton.SelectedValue = "User" Then
            For Each dr As DataRow In SearchForUsers(strSearch, False).Rows
                If admins.Any(Function(a) a("UserID").ToString = dr("UserID").ToString) Then Continue For
                ' Shown as "FirstName Surname (UserID)"; the UserID alone is the value Save
                ' stores.
                SearchResultsListBox.Items.Add(New RadListBoxItem(dr("FirstName") & " " & dr("Surname") & " (" & dr("UserID") & ")", dr("UserID").ToString))
            Next
        Else
            For Each dr As DataRow In SearchForSecurityGroups(strSearch, False).Rows
                If admins.Any(Function(a) a("SecurityGroupID").ToString = dr("SecurityGroupID").ToString) Then Continue For
                SearchResultsListBox.Items.Add(New RadListBoxItem(dr("SecurityGroupName").ToString, dr("SecurityGroupID").ToString))
            Next
        End If
        ' The status also appears when every match was already an administrator and so was
        ' skipped.
        If SearchResultsListBox.Items.Count = 0 Then StatusLabel.Text = "Status: No user or security group found"
    End Sub

    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Response.Redirect("default.aspx")
    End Sub

    ' The roles go in as edit.aspx saves them: in forms mode item 11 is System Settings and Active Directory Domains is False.
    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        ' Stops when any validator on the page fails, before SelectedItem is read.
        If Not Page.IsValid Then Exit Sub
        Dim r As RadListBoxItemCollection = RolesListBox.Items
        Dim chosen As RadListBoxItem = SearchResultsListBox.SelectedItem
        If Session("FormsBasedAuthentication") = True Then
            ' With forms sign-in item 11 was removed on the first load, so the list has 14 items.
            ' Indexes 0 to 10 feed the roles from UserAccounts to PasswordGenerator, the fixed
            ' False fills Role_ADDomains, and items 11 to 13 feed SystemSettings, EmergencyAccess
            ' and Licensing.
            UpdateSecurityAdministratorRole("", SearchForRadioButton.SelectedValue, chosen.Value, chosen.Text, r(0).Checked, r(1).Checked, r(2).Checked, r(3).Checked, r(4).Checked, r(5).Checked, r(6).Checked, r(7).Checked, r(8).Checked, r(9).Checked, r(10).Checked, False, r(11).Checked, r(12).Checked, r(13).Checked)
        Else
            ' With Windows sign-in all 15 items remain, so items 0 to 14 line up one to one with
            ' the 15 role arguments and item 11 is Active Directory Domains.
            UpdateSecurityAdministratorRole("", SearchForRadioButton.SelectedValue, chosen.Value, chosen.Text, r(0).Checked, r(1).Checked, r(2).Checked, r(3).Checked, r(4).Checked, r(5).Checked, r(6).Checked, r(7).Checked, r(8).Checked, r(9).Checked, r(10).Checked, r(11).Checked, r(12).Checked, r(13).Checked, r(14).Checked)
        End If
        Response.Redirect("default.aspx")
    End Sub

End Class
