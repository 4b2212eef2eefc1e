' Lets an administrator add a user account. The first load checks the session status and fills the
' locale list. It then uses the session flag "FormsBasedAuthentication" to show either the
' password-based form or the domain form, and only the domain form loads the domain list. Both
' save handlers read the same flag to choose between creating a forms user and a domain user.
' After saving, they redirect to the list page or back to a blank add page.
Imports System.Web
Imports Telerik.Web.UI

Partial Public Class admin_users_add
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then

            cs_lib.QuerySessionStatus(Me.Page.Request.Url.AbsolutePath)

            UserID.Focus()
            PopulateLocaleCombobox()

            ' This flag also sets whether a password is required, and the save handlers test it
            ' again, so the shown panel and the creation call stay in step.
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                AD_UI1.Visible = False
                AD_UI2.Visible = True
                Password_RequiredFieldValidator.Enabled = True
            Else
                AD_UI1.Visible = True
                AD_UI2.Visible = False
                QueryADDomains()
                Password_RequiredFieldValidator.Enabled = False
            End If
        End If
    End Sub

    Protected Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Response.Redirect("default.aspx")
    End Sub

    Sub PopulateLocaleCombobox()
        Dim sysDefault As Integer = 0
        Dim ArrayCultureInfo = System.Globalization.CultureInfo.GetCultures(System.Globalization.CultureTypes.SpecificCultures Or System.Globalization.CultureTypes.InstalledWin32Cultures)

        For Each ci As System.Globalization.CultureInfo In ArrayCultureInfo
            Dim item As New RadComboBoxItem()
            item.Text = ci.DisplayName & " - " & ci.DateTimeFormat.ShortDatePattern
            item.Value = ci.Name

            ' Each culture goes in at the next index, so the list simply grows in order; the sort
            ' below sets the final order anyway.
            LocaleComboBox.Items.Insert(sysDefault, item)
            sysDefault = sysDefault + 1
        Next

        ' Sorting happens before the two fixed items are added, so they stay at the top: the
        ' system default at index 0, the separator at 1, and the cultures from 2.
        LocaleComboBox.Items.Sort()

        Dim sysDefaultItem As New RadComboBoxItem()
        sysDefaultItem.Text = "Use System Wide Locale Setting"
        ' An empty value is what gets saved when the user keeps the system-wide locale.
        sysDefaultItem.Value = ""
        LocaleComboBox.Items.Insert(0, sysDefaultItem)

        Dim separatorItem As New RadComboBoxItem()
        separatorItem.Text = ""
        separatorItem.IsSeparator = True
        LocaleComboBox.Items.Insert(1, separatorItem)
    End Sub

    Sub QueryADDomains()

        Dim ADDomainNetBIOS As String = ""
        Dim dt As DataTable = New DataTable
        Dim DefaultDomainComboBoxValue As String = ""
        Dim rowForADDomains As DataRow
        Dim l_string_name_array(0) As String
        l_string_name_array(0) = ""

        dt = cs_lib.QueryADDomains(l_string_name_array)

        If dt.Rows.Count() = 0 Then
            ' With no domain rows the page cannot offer a domain, so it leaves for the error page.
            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=QueryADDomains")
        Else
            For Each rowForADDomains In dt.Rows()
                ADDomainComboBox.Items.Add(New Telerik.Web.UI.RadComboBoxItem(rowForADDomains("ADDomainNetBIOS"), rowForADDomains("ADDomainNetBIOS")))
                ' The flag is compared as the text "True", and a later matching row overrides an
                ' earlier one.
                If rowForADDomains("DefaultDomain") = "True" Then
                    DefaultDomainComboBoxValue = rowForADDomains("ADDomainNetBIOS")
                End If
            Next
        End If
        dt.Dispose()

        ADDomainComboBox.SelectedIndex = ADDomainComboBox.Items.IndexOf(ADDomainComboBox.Items.FindItemByValue(DefaultDomainComboBoxValue))

    End Sub

    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        If HttpContext.Current.Session("FormsBasedAuthentication") = True Then

            cs_lib.AddNewFormsUser(LCase(UserID.Text), FirstName.Text, Surname.Text, EmailAddress.Text, Password.Text, LocaleComboBox.SelectedValue)
        Else

            ' The account name is built as domain backslash user ID and lowercased, so "CORP" and
            ' "JSmith" give "corp\jsmith". No password is passed here.
            cs_lib.AddNewADUser(LCase(ADDomainComboBox.SelectedValue & "\" & UserID.Text), FirstName.Text, Surname.Text, EmailAddress.Text, LocaleComboBox.SelectedValue)

        End If

        Response.Redirect("default.aspx")
    End Sub

    Protected Sub SaveAddButton_Click(sender As Object, e As EventArgs) Handles SaveAddButton.Click
        If HttpContext.Current.Session("FormsBasedAuthentication") = True Then

            cs_lib.AddNewFormsUser(LCase(UserID.Text), FirstName.Text, Surname.Text, EmailAddress.Text, Password.Text, LocaleComboBox.SelectedValue)
        Else

            cs_lib.AddNewADUser(LCase(ADDomainComboBox.SelectedValue & "\" & UserID.Text), FirstName.Text, Surname.Text, EmailAddress.Text, LocaleComboBox.SelectedValue)

        End If

        ' Returning to add.aspx gives a fresh, empty form for the next user.
        Response.Redirect("add.aspx")
    End Sub

End Class
