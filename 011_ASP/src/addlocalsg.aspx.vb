Option Explicit On

Imports Telerik.Web.UI

Partial Public Class admin_securitygroups_addlocalsg
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        '//Protect Page
        Call QuerySessionStatus(Page.Request.Url.AbsolutePath)

        ' Defaults are set on first load only, so a postback keeps the user's selections.
        If Not Page.IsPostBack Then
            '//If using Form-based Authentication hide the authentication options tab
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                ' The tab is found by its visible text, so renaming the tab breaks this lookup.
                CType(RadTabStrip1.FindTabByText("Authentication Options"), Telerik.Web.UI.ControlItem).Visible = False
            End If

            '//If user is logged in from the Internet, hide secondary authentication tab
            If Session("AccessViaInternet") = True Then
                CType(RadTabStrip1.FindTabByText("Authentication Options"), Telerik.Web.UI.ControlItem).Visible = False
            End If

            SecondaryAuthentication.SelectedValue = -1
        End If

    End Sub

    Protected Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        'Cancel action.  Redirect to default security group page
        Response.Redirect("default.aspx")
    End Sub

    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        '//Check fields for capping
        Dim UAPlength As Integer = RadEditor1.Content.Length
        ' Content is the editor's HTML, so markup counts toward the 5000 characters.
        ' SaveAddButton_Click checks the same cap.
        If UAPlength > 5000 Then
            ' The redirect ends the request here, so nothing is saved when the policy is too long.
            Response.Redirect("/error/fieldlengtherror.aspx?fieldname=User Acceptance Policy&length=5000")
        Else
            Call AddSecurityGroup(SecurityGroupName.Text, Nothing, Description.Text, False, "", "", SecondaryAuthentication.SelectedValue, UAPEnabled.SelectedValue, UAPDescription.Text, RadEditor1.Content)

            '//Redirect to default page
            Response.Redirect("default.aspx")
        End If
    End Sub

    Protected Sub SaveAddButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveAddButton.Click

        '//Check fields for capping
        Dim UAPlength As Integer = RadEditor1.Content.Length
        If UAPlength > 5000 Then
            Response.Redirect("/error/fieldlengtherror.aspx?fieldname=User Acceptance Policy&length=5000")
        Else
            ' This is the same call as in SaveButton_Click and only the redirect target differs,
            ' so keep the arguments in step.
            Call AddSecurityGroup(SecurityGroupName.Text, Nothing, Description.Text, False, "", "", SecondaryAuthentication.SelectedValue, UAPEnabled.SelectedValue, UAPDescription.Text, RadEditor1.Content)

            '//Redirect to the add page
            Response.Redirect("addlocalsg.aspx")
        End If
    End Sub

End Class
