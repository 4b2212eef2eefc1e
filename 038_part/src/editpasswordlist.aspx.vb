' Edits the settings of the password list named by the PasswordListID query string. On the first
' load, Page_Load passes the request path to QuerySessionStatus, then requires every access row
' for the list to carry permission "A". It then loads the lookup data and has PopulateFields copy
' the stored list row into the form controls. The session key NavigatedFromAdministration chooses
' the _Admin query variants in both methods. Cancel returns to viewpasswords.aspx without saving
' anything.
Imports Telerik.Web.UI

Partial Class passwords_shared_editpasswordlist
    Inherits System.Web.UI.Page

#Region "Page Events"

    ''' <summary>
    ''' Shadows the base Profile so page code gets Context.Profile already cast to DefaultProfile.
    ''' </summary>
    Protected Shadows ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Gives the running application object typed as the site's global_asax class, so its members
    ''' need no cast.
    ''' </summary>
    Protected Shadows ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

    Protected Sub Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Everything runs only on the first request; postbacks keep control state, so the fields
        ' are not reloaded over the user's edits.
        If Not Page.IsPostBack Then

            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            Dim oPasswordResults As New DataTable
            ' The session flag is compared with the string "True"; any other value, including a
            ' missing key, takes the non-admin query.
            If Session("NavigatedFromAdministration") = "True" Then
                oPasswordResults = QueryPasswordListAccess_Admin(New String() {Request.QueryString("PasswordListID")})
            Else
                oPasswordResults = QueryPasswordListAccess(New String() {Request.QueryString("PasswordListID")})
            End If
            ' Response.Redirect with only a URL ends the response, so after a redirect none of the
            ' later setup runs.
            If oPasswordResults.Rows.Count = 0 Then
                Response.Redirect("/error/recordnotfound.aspx?FunctionCall=Page_Load")
            Else
                For Each oRow As DataRow In oPasswordResults.Rows
                    ' Permission "A" is needed on every returned row; a single row with any other
                    ' value sends the user to the insufficient-permissions page.
                    If oRow("Permissions") <> "A" Then Response.Redirect("/error/insufficientpermissions.aspx")
                Next
            End If

            ' The strength policies and generators are loaded before PopulateFields, which then
            ' selects values such as PasswordStrengthComboBox.SelectedValue from the stored row.
            QueryPasswordStrengthPolicies()
            QueryPasswordGenerators()
            PopulateFields()
            PasswordList.Focus()
            ApplyPasswordListColumnSettings(Request.QueryString("PasswordListID"), "", True)
            Populate_PasswordList_Combos()
            Populate_PasswordListTemplates_Combo()
            DetermineIfLinkedToTemplate()

            ' Only the authentication choice that matches the site's current login mode stays
            ' visible. With forms login, the Active Directory item is hidden, and otherwise the
            ' forms item is hidden.
            If System.Web.HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                DirectCast(AuthenticationType.Items.FindItemByText("Use Active Directory Authentication"), ControlItem).Visible = False
            Else
                DirectCast(AuthenticationType.Items.FindItemByText("Use Forms Based Authentication"), ControlItem).Visible = False
            End If

        End If

    End Sub

    Protected Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        ' The list ID and the list name kept in the session are URL-encoded, so names with spaces
        ' or ampersands survive in the query string.
        Response.Redirect("viewpasswords.aspx?RefreshTree=True&passwordlistid=" & Server.UrlEncode(Request.QueryString("PasswordListID")) & "&passwordlist=" & Server.UrlEncode(CStr(Session("PasswordList"))))
    End Sub

    ''' <summary>
    ''' Reads the list through the same admin or user query switch as Page_Load and writes each
    ''' stored column into its control. If no row comes back, it redirects to the record-not-found
    ''' page.
    ''' </summary>
    Public Sub PopulateFields()

        Dim oData As New DataTable
        oData = If(Session("NavigatedFromAdministration") = "True", QueryPasswordLists_Admin(New String() {Request.QueryString("PasswordListID")}), QueryPasswordLists(New String() {Request.QueryString("PasswordListID")}))

        If oData.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=PopulateFields")
        Else
            For Each row As DataRow In oData.Rows

                PasswordList.Text = row("PasswordList").ToString
                Description.Text = row("Description").ToString
                RadEditor1.Content = row("Guide").ToString
                APIKey.Text = row("APIKey").ToString

                ' AuthorisedAPICalls holds six colon-separated flags in a fixed order. For
                ' example, "True:False:True:False:False:False" checks only RetrievePasswords and
                ' AddPasswords.
                Dim arrAuthorisedAPICalls() As String = row("AuthorisedAPICalls").Split(New Char() {":"c})
                API_RetrievePasswords.Checked = CBool(arrAuthorisedAPICalls(0))
                API_UpdatePasswords.Checked = CBool(arrAuthorisedAPICalls(1))
                API_AddPasswords.Checked = CBool(arrAuthorisedAPICalls(2))
                API_RetrieveHistory.Checked = CBool(arrAuthorisedAPICalls(3))
                API_ReturnBlankPasswords.Checked = CBool(arrAuthorisedAPICalls(4))
                API_ReturnBlankPasswordsGenericFields.Checked = CBool(arrAuthorisedAPICalls(5))

                PopulateImageComboBox(row("ImageFileName").ToString)
                PasswordStrengthComboBox.SelectedValue = CStr(row("PasswordStrengthPolicyID"))
                AllowExport.Checked = CBool(row("AllowExport"))
                TimeBasedAccessRequired.Checked = CBool(row("TimeBasedAccessRequired"))
                HandshakeApprovalRequired.Checked = CBool(row("HandshakeApprovalRequired"))
                CodePage.SelectedValue = row("CodePage").ToString

                ' Type "1" shows the password box, and type "0" turns per-session authentication
                ' off and disables it. Any other type leaves the password hidden but lets the
                ' stored per-session flag show.
                AuthenticationType.SelectedValue = row("AuthenticationType").ToString
                If AuthenticationType.SelectedValue = "1" Then
                    AuthPassword.Style("Display") = "block"
                    ' The stored authentication password stays in the session, not in the page. A
                    ' save with the field left empty keeps it.
                    Session("AuthenticationPassword" & Request.QueryString("PasswordListID")) = row("AuthenticationPassword").ToString
                Else
                    AuthPassword.Style("Display") = "none"
                End If
                If AuthenticationType.SelectedValue = "0" Then
                    AuthenticationPerSession.Enabled = False
                    AuthenticationPerSession.Checked = False
                Else
                    AuthenticationPerSession.Enabled = True
                    AuthenticationPerSession.Checked = CBool(row("AuthenticationPerSession"))
                End If
                PreventExpiryDateModification.Checked = CBool(row("PreventExpiryDateModification"))

                ' A stored 0 means the reset option is off; the box then shows 0 and is disabled
                ' until the option is ticked. Any other number, such as 30, ticks the option and
                ' shows that number.
                If row("ResetExpiryDate") = 0 Then
                    ExpiryDateResetOption.Checked = False
                    ResetExpiryDate.Enabled = False
                    ResetExpiryDate.Text = 0
                Else
                    ExpiryDateResetOption.Checked = True
                    ResetExpiryDate.Enabled = True
                    ResetExpiryDate.Text = CStr(row("ResetExpiryDate"))
                End If

                ' SetExpiryDate follows the same rule: 0 means off and disabled, and any other
                ' value is shown and editable.
                If row("SetExpiryDate") = 0 Then
                    SetExpiryDateOption.Checked = False
                    SetExpiryDate.Enabled = False
                    SetExpiryDate.Text = 0
                Else
                    SetExpiryDateOption.Checked = True
                    SetExpiryDate.Enabled = True
                    SetExpiryDate.Text = CStr(row("SetExpiryDate"))
                End If

                PreventDragDrop.Checked = CBool(row("PreventDragDrop"))
                PreventBadPasswordUse.Checked = CBool(row("PreventBadPasswordUse"))
                ProvideAccessReason.Checked = CBool(row("ProvideAccessReason"))

                ' When the session says Active Directory actions are not allowed, the box is
                ' cleared and locked whatever the list stored.
                If Session("AllowADActions") = False Then
                    ShowActiveDirectoryActions.Enabled = False
                    ShowActiveDirectoryActions.Checked = False
                    ShowActiveDirectoryActions.ToolTip = "This option has been disabled by your Security Administrator(s)"
                Else
                    ShowActiveDirectoryActions.Enabled = True
                    ShowActiveDirectoryActions.Checked = CBool(row("ShowActiveDirectoryActions"))
                End If

                AutoGenerateExpiredPassword.Checked = CBool(row("AutoGenerateExpiredPassword"))

                ' AutoGenerateExpiredTime is stored as hour and minute joined by a colon. For
                ' example, "02:30" selects hour "02" and minute "30".
                Dim arrResetTime() As String = row("AutoGenerateExpiredTime").Split(New Char() {":"c})
                AG_HourRadComboBox.SelectedValue = arrResetTime(0)
                AG_MinuteRadComboBox.SelectedValue = arrResetTime(1)
                AutoGenerateAddDays.Text = row("AutoGenerateAddDays")
                AutoGenerateUnlockAD.Checked = CBool(row("AutoGenerateUnlockAD"))

                ' Two colon-separated flags set the first two items of the email alert list, in
                ' that order.
                Dim arrAutoGeneratePasswords() As String = row("AutoGenerateEmailAlerts").Split(New Char() {":"c})
                AutoGenerateEmailAlerts.Items(0).Selected = CBool(arrAutoGeneratePasswords(0))
                AutoGenerateEmailAlerts.Items(1).Selected = CBool(arrAutoGeneratePasswords(1))

                ' A stored "0" means reuse prevention is off. The box then shows 5, so ticking the
                ' option starts from that count.
                If row("PreventPasswordReuse").ToString <> "0" Then
                    PreventPasswordReuseCheckBox.Checked = True
                    PreventPasswordReuse.Text = row("PreventPasswordReuse").ToString
                    PreventPasswordReuse.Enabled = True
                Else
                    PreventPasswordReuseCheckBox.Checked = False
                    PreventPasswordReuse.Text = "5"
                    PreventPasswordReuse.Enabled = False
                End If

                ' A private list may have export forced off by the session setting. It also always
                ' has time-based access and handshake approval cleared and locked.
                If row("PrivatePasswordList") = True Then
                    If Session("ExportPrivatePasswordLists") = False Then
                        AllowExport.Checked = False
                        AllowExport.Enabled = False
                        AllowExportImage.ToolTip = "This option has been disabled by the Security Administrators of Passwordstate"
                    End If
                    MarkAsPrivateDiv.Visible = True
                    PrivatePasswordList.Checked = True
                    PrivatePasswordList.Enabled = False
                    TimeBasedAccessRequired.Checked = False
                    TimeBasedAccessRequired.Enabled = False
                    HandshakeApprovalRequired.Checked = False
                    HandshakeApprovalRequired.Enabled = False
                Else
                    ' The private flag is disabled in both branches, so a list's private status
                    ' cannot be changed from this page.
                    PrivatePasswordList.Checked = False
                    PrivatePasswordList.Enabled = False
                    MarkAsPrivateDiv.Visible = True
                End If

            Next
        End If

        ' The table is disposed once all of its rows have been copied into the controls.
        oData.Dispose()

    End Sub

#End Region

End Class
