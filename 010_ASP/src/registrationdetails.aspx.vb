Partial Public Class setup_registrationdetails
    Inherits System.Web.UI.Page

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadToolTipManager1 As Global.Telerik.Web.UI.RadToolTipManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Label2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label5 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents RegistrationName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents NoLicenses As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label3 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents RegistrationKey As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents NextButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents RequiredFieldValidator1 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator2 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' On first load only, so postbacks from the Next button skip the stage check.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Page.IsPostBack = False Then

            ' Both are read before the check below, which relies on Session SetupStage being
            ' current.
            cs_lib.Read_SetupStage()
            cs_lib.Read_HighAvailabilityOption()

            ' Any stage other than Registration Details sends the user to setupstage.aspx, so this
            ' page only proceeds at that step of setup.
            If Session("SetupStage") <> "Registration Details" Then
                Response.Redirect("/setup/setupstage.aspx")
            End If

            RegistrationName.Focus()

        End If
    End Sub

    ' The licence details are kept as typed; the key is checked where the program runs
    ' (ValidateLicenseKeys, the licence counts), and no key validates.
    Protected Sub NextButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NextButton.Click

        ' The Using blocks dispose the command and connection even if the update throws.
        Using oleDbConnection As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            oleDbConnection.Open()
            ' Only the Client Access Licenses row is updated; if no such row exists, nothing
            ' changes and the flow still moves on.
            Using oleDbCommand As New OleDb.OleDbCommand("UPDATE [Licenses] SET RegistrationName = ?, NoLicenses = ?, RegistrationKey = ? WHERE LicenseType = 'Client Access Licenses'", oleDbConnection)
                oleDbCommand.Parameters.AddWithValue("RegistrationName", RegistrationName.Text)
                ' Val reads leading digits, so 25 users gives 25 and empty or non-numeric text
                ' gives 0; CInt then rounds any fraction, e.g. 2.5 to 2.
                oleDbCommand.Parameters.AddWithValue("NoLicenses", CInt(Val(NoLicenses.Text)))
                oleDbCommand.Parameters.AddWithValue("RegistrationKey", RegistrationKey.Text)
                oleDbCommand.ExecuteNonQuery()
            End Using
        End Using

        ' The stage is advanced only after the update has run, so an exception there leaves setup
        ' at this step.
        cs_lib.Write_SetupStage("System Settings")
        Response.Redirect("/setup/systemsettings.aspx")

    End Sub

End Class
