' Loads one security group, picked by the SecurityGroupID query string value, into an edit form
' and writes the edited values back. On the first request only, Page_Load checks the session,
' fills the controls through PopulateFields, and hides or disables parts of the form based on the
' AccessViaInternet and PassiveNode session flags. SaveButton_Click checks the policy length,
' sends the form values to cs_lib.UpdateSecurityGroup, and returns to default.aspx.
' CancelButton_Click returns there without saving.
Imports cs_lib
Imports System.Data
Imports System.Data.SqlClient
Imports System.DirectoryServices
Imports Telerik.Web.UI

Public Class admin_securitygroups_editadsg
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadToolTipManager1 As Global.Telerik.Web.UI.RadToolTipManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip
    Protected WithEvents Label5 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents SecurityGroupName As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents ADDomain As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Description As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents SecurityGroupDetailsPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents SecondaryAuthentication As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents AuthenticationPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents UAPEnabled As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents UAPDescription As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents RadEditor1 As Global.Telerik.Web.UI.RadEditor
    Protected WithEvents UAPPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Global.Telerik.Web.UI.RadMultiPage
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents RequiredFieldValidator1 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Setup runs only on the first request, so a Save postback keeps the user's edits instead
        ' of reloading them from the database.
        If Not Page.IsPostBack Then
            'Halts page load if inactivity period exceeds timeout period
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            PopulateFields()
            Me.SecurityGroupName.Focus()

            If Session("AccessViaInternet") = True Then
                ' The tab is found by its caption text, so if the caption changes in markup the
                ' lookup returns Nothing and setting Visible throws.
                DirectCast(Me.RadTabStrip1.FindTabByText("Authentication Options"), ControlItem).Visible = False
            End If

            If Session("PassiveNode") = True Then
                'Disable button on page
                Me.SaveButton.Enabled = False
                ' Returning false from the client click stops the browser from posting back, and
                ' the CSS class makes the button look disabled.
                Me.SaveButton.Attributes("OnClick") = "return false;"
                Me.SaveButton.CssClass = "LinkButton_Disabled"
            End If
        End If
    End Sub

    Sub PopulateFields()

        Dim strValue As String = ""
        Dim dTable As New DataTable
        Dim drow As DataRow
        ' A one-element array holds the single ID passed to QuerySecurityGroups.
        Dim idArray(0) As String

        'populate array with criteria
        idArray(0) = Request.QueryString("SecurityGroupID")
        dTable = cs_lib.QuerySecurityGroups(idArray)

        ' A missing or unknown ID returns no rows, so the user goes to the not-found page instead
        ' of seeing an empty form.
        If dTable.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            ' Every row writes to the same controls, so if more than one row comes back, the last
            ' row's values are shown.
            For Each drow In dTable.Rows
                SecurityGroupName.Text = drow.Item("SecurityGroupName").ToString
                Description.Text = drow.Item("Description").ToString
                ADDomain.Text = drow.Item("ADDomainNetBIOS")
                SecondaryAuthentication.SelectedValue = drow.Item("SecondaryAuthentication")
                UAPEnabled.SelectedValue = drow.Item("UAPEnabled")
                UAPDescription.Text = drow.Item("UAPDescription").ToString
                RadEditor1.Content = drow.Item("UserAcceptancePolicy").ToString
            Next
        End If
        dTable.Dispose()
    End Sub

    Protected Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Response.Redirect("default.aspx")
    End Sub

    ''' <summary>
    ''' The ID is read again from the query string, so CInt throws here if it is missing or not
    ''' numeric.
    ''' </summary>
    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click

        'Check length of UAP
        If RadEditor1.Content.Length > 5000 Then
            ' The error page gets the field name and the 5000-character limit in its query string.
            ' Nothing is saved on this path.
            Response.Redirect("/error/fieldlengtherror.aspx?fieldname=User Acceptance Policy&length=5000")
        Else
            'Function returns a value to indicate success or failure but this value is not used in this script
            cs_lib.UpdateSecurityGroup(CInt(Request.QueryString("SecurityGroupID")), SecurityGroupName.Text, Description.Text, True, CInt(SecondaryAuthentication.SelectedValue), CBool(UAPEnabled.SelectedValue), UAPDescription.Text, RadEditor1.Content)

            Response.Redirect("default.aspx")
        End If
    End Sub
End Class
