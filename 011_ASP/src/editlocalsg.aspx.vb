' Edit page for one local security group. On first load it reads the group named by the
' SecurityGroupID query value into the form. It hides the authentication tab for forms-based or
' internet sessions and disables saving on a passive node. Saving checks the policy length, writes
' every field back through UpdateSecurityGroup and returns to default.aspx. Cancel just returns.
Imports Telerik.Web.UI

Partial Class admin_securitygroups_editlocalsg
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Fields are filled only on the first request, so a postback keeps the user's edits
        ' instead of reloading the stored values.
        If Page.IsPostBack = False Then
            QuerySessionStatus(Page.Request.Url.AbsolutePath)
            PopulateFields()
            SecurityGroupName.Focus()

            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                CType(RadTabStrip1.FindTabByText("Authentication Options"), ControlItem).Visible = False
            End If

            If Session("AccessViaInternet") = True Then
                CType(RadTabStrip1.FindTabByText("Authentication Options"), ControlItem).Visible = False
            End If

            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                ' Besides disabling the button, the client click handler returns false, which
                ' cancels the postback.
                SaveButton.Attributes("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"
            End If

        End If

    End Sub

    Sub PopulateFields()
        Dim strErrorString As String = ""
        Dim objDataTable As New DataTable
        Dim objDataRow As DataRow

        Dim strArguments(0) As String
        strArguments(0) = Request.QueryString("SecurityGroupID")
        objDataTable = QuerySecurityGroups(strArguments)

        ' With no matching row the user is sent to the not-found page. If several rows came back,
        ' each overwrites the fields, so the last row's values are shown.
        If objDataTable.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            For Each objDataRow In objDataTable.Rows
                SecurityGroupName.Text = objDataRow("SecurityGroupName").ToString
                Description.Text = objDataRow("Description").ToString
                SecondaryAuthentication.SelectedValue = objDataRow("SecondaryAuthentication")
                UAPEnabled.SelectedValue = objDataRow("UAPEnabled")
                UAPDescription.Text = objDataRow("UAPDescription").ToString
                RadEditor1.Content = objDataRow("UserAcceptancePolicy").ToString
            Next
        End If

        objDataTable.Dispose()

    End Sub

    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Response.Redirect("default.aspx")
    End Sub

    Protected Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click

        ' A policy of 5001 characters redirects to the error page without saving, and the edits
        ' are lost; 5000 characters is still saved.
        If RadEditor1.Content.Length > 5000 Then
            Response.Redirect("/error/fieldlengtherror.aspx?fieldname=User Acceptance Policy&length=5000")
        Else
            UpdateSecurityGroup(Request.QueryString("SecurityGroupID"), SecurityGroupName.Text, Description.Text, False, SecondaryAuthentication.SelectedValue, UAPEnabled.SelectedValue, UAPDescription.Text, RadEditor1.Content)

            Response.Redirect("default.aspx")
        End If

    End Sub

End Class
