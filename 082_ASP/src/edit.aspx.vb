Imports System.Web.HttpContext

Partial Class admin_securityadmins_edit
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then

            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            PopulateFields()

            If Current.Session("FormsBasedAuthentication") = True Then

                'ONLY REMOVE THIS ITEM FROM THE LISTBOX IF WE ARE NOT LOGGING ON TO A NODE OR ANALYSE
                'So this option must always be false on a node

                RolesListBox.Items(11).Remove()

            End If

            ' The record's own user, not the address, tells an administrator's own record
            If Session("UserID") = QuerySecurityAdmins(Request.QueryString("SecurityAdminID"), "").Rows(0)("UserID").ToString Then

                OwnRecordLabel.Visible = True
                SaveButton.Enabled = False
                SaveButton.Attributes("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"

            End If

            If Session("PassiveNode") = True Then

                SaveButton.Enabled = False
                SaveButton.Attributes("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"

            End If
        End If

    End Sub

    Protected Sub CancelButton_Click(sender As Object, e As System.EventArgs) Handles CancelButton.Click

        Response.Redirect("default.aspx")

    End Sub

    Sub PopulateFields()


        Dim MyDataRow As DataRow
        Dim SearchText As String = ""
        Dim MyDataTable As New DataTable

        MyDataTable = QuerySecurityAdmins(Request.QueryString("SecurityAdminID"), "")

        If MyDataTable.Rows.Count = 0 Then

            'THE USER ACCOUNTS HAVE BEEN DELETED FROM UNDER THE CURRENT USER
            'OR THE URL HAS BEEN MANUALLY EDITED

            Response.Redirect("/error/recordnotfound.aspx")

        Else

            For Each MyDataRow In MyDataTable.Rows

                UserSGLabel.Text = MyDataRow("UserSecurityGroup").ToString

                RolesListBox.Items(0).Checked = MyDataRow("Role_UserAccounts")
                RolesListBox.Items(1).Checked = MyDataRow("Role_SecurityAdministrators")
                RolesListBox.Items(2).Checked = MyDataRow("Role_SecurityGroups")
                RolesListBox.Items(3).Checked = MyDataRow("Role_PasswordLists")
                RolesListBox.Items(4).Checked = MyDataRow("Role_Reporting")
                RolesListBox.Items(5).Checked = MyDataRow("Role_ExportPasswords")
                RolesListBox.Items(6).Checked = MyDataRow("Role_Auditing")
                RolesListBox.Items(7).Checked = MyDataRow("Role_EmailTemplates")
                RolesListBox.Items(8).Checked = MyDataRow("Role_PasswordStrengthPolicy")
                RolesListBox.Items(9).Checked = MyDataRow("Role_BadPasswords")
                RolesListBox.Items(10).Checked = MyDataRow("Role_PasswordGenerator")
                RolesListBox.Items(11).Checked = MyDataRow("Role_ADDomains")
                RolesListBox.Items(12).Checked = MyDataRow("Role_SystemSettings")
                RolesListBox.Items(13).Checked = MyDataRow("Role_EmergencyAccess")
                RolesListBox.Items(14).Checked = MyDataRow("Role_Licensing")

            Next

        End If

        MyDataTable.Dispose()

    End Sub

    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click


        If Current.Session("FormsBasedAuthentication") = True Then

            'THIS VERSION EXCLUDES THE ROLE_ADDomains setting

            'Note : Role_SecurityAdministrators and Role_SystemSettings settings are excluded from being inserted as part of the stored procedure
            'This is because on nodes these variables cannot be explicitly true.
            'For example : Normal Admin users cannot manage security administrators and therefore it is not necessary to include this field

            UpdateSecurityAdministratorRole(Request.QueryString("SecurityAdminID"), Request.QueryString("UserSGType"), Request.QueryString("UserSGID"), Request.QueryString("UserOrSecurityGroupName"), RolesListBox.Items(0).Checked, RolesListBox.Items(1).Checked, RolesListBox.Items(2).Checked, RolesListBox.Items(3).Checked, RolesListBox.Items(4).Checked, RolesListBox.Items(5).Checked, RolesListBox.Items(6).Checked, RolesListBox.Items(7).Checked, RolesListBox.Items(8).Checked, RolesListBox.Items(9).Checked, RolesListBox.Items(10).Checked, False, RolesListBox.Items(11).Checked, RolesListBox.Items(12).Checked, RolesListBox.Items(13).Checked)

        Else

            UpdateSecurityAdministratorRole(Request.QueryString("SecurityAdminID"), Request.QueryString("UserSGType"), Request.QueryString("UserSGID"), Request.QueryString("UserOrSecurityGroupName"), RolesListBox.Items(0).Checked, RolesListBox.Items(1).Checked, RolesListBox.Items(2).Checked, RolesListBox.Items(3).Checked, RolesListBox.Items(4).Checked, RolesListBox.Items(5).Checked, RolesListBox.Items(6).Checked, RolesListBox.Items(7).Checked, RolesListBox.Items(8).Checked, RolesListBox.Items(9).Checked, RolesListBox.Items(10).Checked, RolesListBox.Items(11).Checked, RolesListBox.Items(12).Checked, RolesListBox.Items(13).Checked, RolesListBox.Items(14).Checked)

        End If


        Response.Redirect("default.aspx")


    End Sub

End Class
