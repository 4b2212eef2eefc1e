Imports System.Data.OleDb
Imports Telerik.Web.UI

''' <summary>
''' Adds a Password List template (no PasswordListTemplateID) or, through passwords_templates_edit,
''' edits one: name, authentication, password reuse, expiry date reset/set, strength policy and
''' generator. A user's templates are his own (UserID); shared ones are edited from Administration.
''' </summary>
Partial Public Class passwords_templates_add
    Inherits System.Web.UI.Page

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents PasswordList As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents AuthenticationType As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents AuthenticationPerSession As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents PreventPasswordReuseCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents PreventPasswordReuse As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents ExpiryDateResetOption As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents ResetExpiryDate As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents SetExpiryDateOption As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents SetExpiryDate As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PasswordStrengthComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents PasswordGeneratorComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ' Policies and generators fill the combo boxes before any saved template is loaded, so
            ' the saved IDs below have items to select.
            For Each ps As DataRow In cs_lib.QueryPasswordStrengthPolicy(New String() {""}).Rows
                PasswordStrengthComboBox.Items.Add(New RadComboBoxItem(ps("PolicyName").ToString, ps("PasswordStrengthPolicyID").ToString))
            Next
            ' Value 0 stands for the user's personal options; it is saved as 0 and reselected when
            ' a template holds 0.
            PasswordGeneratorComboBox.Items.Add(New RadComboBoxItem("User's Personal Options", "0"))
            For Each pg As DataRow In cs_lib.QueryPasswordGenerators(New String() {""}).Rows
                PasswordGeneratorComboBox.Items.Add(New RadComboBoxItem(pg("GeneratorName").ToString, pg("PasswordGeneratorID").ToString))
            Next

            If Request.QueryString("PasswordListTemplateID") <> "" Then
                Dim dt As DataTable
                ' From Administration a template is looked up by its ID alone; otherwise the
                ' lookup also gets the user's ID.
                If Session("NavigatedFromAdministration") = True Then
                    dt = cs_lib.QueryAllPasswordListTemplates(New String() {Request.QueryString("PasswordListTemplateID")})
                Else
                    dt = cs_lib.QueryPasswordListTemplates(New String() {Request.QueryString("PasswordListTemplateID"), Session("UserID")})
                End If
                ' An empty result goes to the record-not-found page before any field is read.
                If dt.Rows.Count = 0 Then Response.Redirect("/error/recordnotfound.aspx")
                Dim row As DataRow = dt.Rows(0)
                PasswordList.Text = row("PasswordList").ToString
                AuthenticationType.SelectedValue = row("AuthenticationType").ToString
                ' Assigned directly from the row, so the column must hold a value that converts to
                ' Boolean.
                AuthenticationPerSession.Checked = row("AuthenticationPerSession")
                ' A stored 0 means the option is off: the checkbox is ticked only for a non-zero
                ' value, and the textbox shows the number either way.
                PreventPasswordReuseCheckBox.Checked = row("PreventPasswordReuse") <> 0
                PreventPasswordReuse.Text = row("PreventPasswordReuse").ToString
                ExpiryDateResetOption.Checked = row("ResetExpiryDate") <> 0
                ResetExpiryDate.Text = row("ResetExpiryDate").ToString
                SetExpiryDateOption.Checked = row("SetExpiryDate") <> 0
                SetExpiryDate.Text = row("SetExpiryDate").ToString
                PasswordStrengthComboBox.SelectedValue = row("PasswordStrengthPolicyID").ToString
                PasswordGeneratorComboBox.SelectedValue = row("PasswordGeneratorID").ToString
            End If
        End If
    End Sub

    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        ' Order matters: these eight values fill the first eight placeholders of either statement.
        ' An unticked option saves 0, and Val turns text like 5 days into 5 and empty text into 0.
        Dim values As Object() = {PasswordList.Text, CInt(Val(AuthenticationType.SelectedValue)), AuthenticationPerSession.Checked,
            If(PreventPasswordReuseCheckBox.Checked, CInt(Val(PreventPasswordReuse.Text)), 0), If(ExpiryDateResetOption.Checked, CInt(Val(ResetExpiryDate.Text)), 0),
            If(SetExpiryDateOption.Checked, CInt(Val(SetExpiryDate.Text)), 0), CInt(Val(PasswordStrengthComboBox.SelectedValue)), CInt(Val(PasswordGeneratorComboBox.SelectedValue))}
        Dim id As String = Request.QueryString("PasswordListTemplateID")

        Dim objConnection As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        objConnection.Open()
        Dim objCommand As OleDbCommand
        ' No template ID in the query string means a new template; otherwise the existing one is
        ' updated.
        If id = "" Then
            objCommand = New OleDbCommand("INSERT INTO [PasswordListTemplates] (PasswordList, AuthenticationType, AuthenticationPerSession, PreventPasswordReuse, ResetExpiryDate, SetExpiryDate, PasswordStrengthPolicyID, PasswordGeneratorID, UserID) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)", objConnection)
        Else
            objCommand = New OleDbCommand("UPDATE [PasswordListTemplates] SET PasswordList = ?, AuthenticationType = ?, AuthenticationPerSession = ?, PreventPasswordReuse = ?, ResetExpiryDate = ?, SetExpiryDate = ?, PasswordStrengthPolicyID = ?, PasswordGeneratorID = ? WHERE PasswordListTemplateID = ? AND (UserID = ? OR ?)", objConnection)
        End If
        For Each value As Object In values
            ' Names are ignored for OLE DB ? placeholders, so empty names are used and position
            ' alone binds each value.
            objCommand.Parameters.AddWithValue("", value)
        Next
        ' For an update the template ID fills the ninth placeholder, UserID the tenth and the
        ' Administration flag the eleventh; for an insert UserID fills the ninth, for 9 values in
        ' all.
        If id <> "" Then objCommand.Parameters.AddWithValue("@PasswordListTemplateID", id)
        objCommand.Parameters.AddWithValue("@UserID", Session("UserID"))
        ' The Administration flag is the last value, placed in the WHERE clause beside the UserID
        ' test.
        If id <> "" Then objCommand.Parameters.AddWithValue("@Administration", Session("NavigatedFromAdministration") = True)
        objCommand.ExecuteNonQuery()
        ' For a new template the ID is fetched after the insert so the redirect can open it.
        If id = "" Then id = New OleDbCommand("SELECT LAST_INSERT_ID()", objConnection).ExecuteScalar().ToString
        objCommand.Dispose()
        objConnection.Dispose()

        ' The query string, not id, decides the audit wording, because id has already been filled
        ' in for new templates.
        cs_lib.AddAuditing(If(Request.QueryString("PasswordListTemplateID") = "", "Template Added", "Template Updated"), "Password List Template '" & PasswordList.Text & "' was saved.", 0, 0)
        ' Both paths end on the edit page for the template just saved.
        Response.Redirect("edit.aspx?PasswordListTemplateID=" & id)
    End Sub

End Class
