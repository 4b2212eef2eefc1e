Partial Public Class setup_createadminaccountforms
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Fields bound to the page's markup controls; WithEvents lets Handles clauses, such as the one
    ''' on NextButton_Click, attach to their events.
    ''' </summary>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadToolTipManager1 As Global.Telerik.Web.UI.RadToolTipManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Label5 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents UserID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents FirstName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label3 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Surname As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label4 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents EmailAddress As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label6 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Password As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents ConfirmPassword As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents NextButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents RequiredFieldValidator1 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator2 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator3 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents Password_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents CompareValidator1 As Global.System.Web.UI.WebControls.CompareValidator
    Protected WithEvents CompareValidator2 As Global.System.Web.UI.WebControls.CompareValidator
    Protected WithEvents EmailValidate As Global.System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The stage check and focus run only on the first GET; postbacks skip them, so
        ' NextButton_Click repeats the check itself.
        If Me.Page.IsPostBack = False Then

            ' Runs before the stage test below, which compares Session("SetupStage") against the
            ' expected stage name.
            cs_lib.Read_SetupStage()
            cs_lib.Read_HighAvailabilityOption()

            ' Any other stage, including a missing session value, sends the browser to the stage
            ' page; Response.Redirect ends the response, so the focus call is not reached.
            If Session("SetupStage") <> "Create Admin Account" Then
                Response.Redirect("/setup/setupstage.aspx")
            End If

            UserID.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Adds the first user and moves setup to its final stage, but only while the stage is still
    ''' "Create Admin Account".
    ''' </summary>
    Protected Sub NextButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NextButton.Click

        cs_lib.Read_SetupStage()
        ' Repeated here because a postback bypasses the Page_Load check, so a stale form posted
        ' after setup has moved on is turned away before any user is added.
        If Session("SetupStage") <> "Create Admin Account" Then
            Response.Redirect("/setup/setupstage.aspx")
        End If
        ' Forms-based sign-in: the first administrator signs in with the UserID and password typed here
        cs_lib.Setup_AddFirstUser(LCase(UserID.Text), FirstName.Text, Surname.Text, EmailAddress.Text, Password.Text)
        ' Written after the user is added; once the stage is "Setup Complete", both checks on this
        ' page redirect away, so the form cannot add another first user.
        cs_lib.Write_SetupStage("Setup Complete")

        Response.Redirect("/setup/setupcomplete.aspx")

    End Sub

End Class
