Imports System.DirectoryServices
Imports Telerik.Web.UI

''' <summary>
''' Finds user accounts in an Active Directory domain of ADDomains and adds the chosen ones, if the
''' Client Access Licenses allow that many more.
''' </summary>
Partial Public Class admin_users_importad
    Inherits System.Web.UI.Page

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents UserName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents ADDomainComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents SearchButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents UsersListBox As Global.Telerik.Web.UI.RadListBox
    Protected WithEvents StatusLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton

    ''' <summary>
    ''' The domain list is built and the session checked only on the first request, not again on
    ''' each postback such as a search or save.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            Dim strNetBIOS As String = ""
            Dim dtDomains As DataTable = QueryADDomains(New String() {""})
            ' With no domain rows the redirect ends the response, so the combo box is never left
            ' empty.
            If dtDomains.Rows.Count = 0 Then Response.Redirect("/error/recordnotfound.aspx?FunctionCall=QueryADDomains")
            ' Text is the LDAP path the search binds to, Value the NetBIOS name of the new UserIDs.
            For Each dr As DataRow In dtDomains.Rows
                ADDomainComboBox.Items.Add(New RadComboBoxItem(dr("ADDomainLDAP"), dr("ADDomainNetBIOS")))
                ' If several rows are flagged as default, the last one read is the one that gets
                ' selected.
                If dr("DefaultDomain") = True Then strNetBIOS = dr("ADDomainNetBIOS")
            Next
            ' FindItemByValue gives Nothing when no default was flagged or its name isn't in the
            ' list; IndexOf then returns -1 and Math.Max turns that into 0, so the first domain is
            ' chosen. A default found at position 2 stays 2.
            ADDomainComboBox.SelectedIndex = Math.Max(0, ADDomainComboBox.Items.IndexOf(ADDomainComboBox.Items.FindItemByValue(strNetBIOS)))

            ' On a passive node the save link is disabled on the server and in the browser, where
            ' returning false cancels the click.
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.Attributes("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"
            End If
        End If
    End Sub

    ' Lists the domain's users whose account name or name holds the text typed; each item's value is
    ' sAMAccountName¿givenName¿sn¿mail.
    Protected Sub SearchButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        ' Each search replaces the earlier results, so items checked before it are lost.
        UsersListBox.Items.Clear()
        Try
            Dim searcher As New DirectorySearcher(New DirectoryEntry("LDAP://" & ADDomainComboBox.SelectedItem.Text))
            ' A non-zero PageSize makes FindAll page through the results, so more entries than one
            ' server reply allows can be returned.
            searcher.PageSize = 1000
            ' no text: every user
            Dim strMatch As String = "*" & If(UserName.Text = "", "", EscapeLdapFilterValue(UserName.Text) & "*")
            ' The category and class terms limit results to user objects for people, and either
            ' the account name or cn may match.
            searcher.Filter = "(&(objectCategory=person)(objectClass=user)(|(sAMAccountName=" & strMatch & ")(cn=" & strMatch & ")))"

            For Each result As SearchResult In searcher.FindAll()
                ' A property the entry lacks becomes an empty string, so Details always has four
                ' entries in the order SaveButton_Click splits on.
                Dim Details As String() = New String() {"sAMAccountName", "givenName", "sn", "mail"}.Select(Function(p) If(result.Properties(p).Count > 0, result.Properties(p)(0).ToString, "")).ToArray
                Dim strFullName As String = Trim(Details(1) & " " & Details(2))
                ' Given name Ann, surname Lee and account alee show as "Ann Lee (alee)"; with no
                ' names it shows just "alee".
                UsersListBox.Items.Add(New RadListBoxItem(If(strFullName = "", Details(0), strFullName & " (" & Details(0) & ")"), String.Join("¿", Details)))
            Next
            StatusLabel.Text = If(UsersListBox.Items.Count = 0, "Status: User not found", "Status: Records found")
        Catch ex As Exception
            ' Any failure, such as a bind or search error, sends the user to the AD error page
            ' with the chosen LDAP path and NetBIOS name.
            Response.Redirect("/error/aderror.aspx?domainname=" & ADDomainComboBox.SelectedItem.Text & "&netbiosname=" & ADDomainComboBox.SelectedValue)
        End Try
    End Sub

    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Dim NewUsers As New List(Of String())
        For Each item As RadListBoxItem In UsersListBox.Items
            Dim Details As String() = item.Value.Split("¿"c)
            ' NetBIOS name CORP and account ALee become corp\alee, the form passed to both
            ' QueryUser and AddNewADUser.
            Details(0) = LCase(ADDomainComboBox.SelectedValue & "\" & Details(0))
            ' AndAlso skips the database lookup for unchecked items.
            If item.Checked AndAlso QueryUser(Details(0)).Rows.Count = 0 Then NewUsers.Add(Details)
        Next

        If NewUsers.Count = 0 Then
            StatusLabel.Text = "Status: Please choose users who are not in the system yet"
        ElseIf CheckLicenseCountForCSVImport(NewUsers.Count) Then
            For Each Details As String() In NewUsers
                AddNewADUser(Details(0), Details(1), Details(2), Details(3), "")
            Next
            Response.Redirect("default.aspx")
        Else
            RadAjaxManager1.Alert("You do not have sufficient Client Access Licenses to add the required number of user accounts. \n \nAdditional licenses can be purchased if you wish to add more Active Directory accounts.")
        End If
    End Sub

    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Response.Redirect("default.aspx")
    End Sub

    ' Each filter special character as a backslash and two hex digits, so the text matches literally.
    Private Shared Function EscapeLdapFilterValue(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            ' Each character is escaped on its own, so a*b becomes a\2ab, ( becomes \28, ) becomes
            ' \29, a backslash becomes \5c and a null character \00.
            If "\*()".Contains(c) OrElse c = ChrW(0) Then sb.Append("\" & AscW(c).ToString("x2")) Else sb.Append(c)
        Next
        Return sb.ToString()
    End Function

End Class
