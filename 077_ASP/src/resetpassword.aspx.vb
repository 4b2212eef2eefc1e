Imports System.Data.SqlClient
Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Web.UI.WebControls


Partial Class preferences_resetpassword

    Inherits MyBasePage

    ' Saves the new login password of the signed-in (forms-based) user; the rest of the account stays as stored.
    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click

        If Page.IsValid Then

            Dim Result_UserList As DataTable = QueryUser(New String(0) {LCase(Session("UserID"))})

            If Result_UserList.Rows.Count > 0 Then
                Dim dr As DataRow = Result_UserList.Rows(0)
                UpdateUserAccountForms(dr("UserID"), dr("FirstName"), dr("Surname"), dr("EmailAddress"), Password.Text, dr("CultureInfo"), dr("NotifyExpiringPasswords"), dr("ExpiringPasswordsFrequency"), dr("PasswordVisibility"), dr("AutoGeneratePasswords"), dr("ShowActionsToolbar"), dr("AuthenticationOptionMandatory"), dr("ReceiveDailyAuditReport"), dr("DefaultPasswordListTemplate"), dr("TabsToSecure"), dr("TabsAuthenticationType"), dr("TabsPassword"), dr("EnableSearchStickiness"), dr("SecondaryAuthentication"))
            End If

            Result_UserList.Dispose()

            ' Back to the home page, as Cancel does.
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ShowPopup", "top.document.location.href='/';", True)

        End If

    End Sub

End Class
