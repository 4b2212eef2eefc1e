' Prepares the shared-password edit screen. On the first request it checks the session and the
' user's rights, sends view-only users to the view page, and may send the user off to give an
' access reason. It then loads the list, policy and strength settings from Session into the
' controls, fills the fields, and writes audit entries. Finally it disables saving when the user's
' rights, the Recycle Bin, admin navigation or a passive node require it. On postbacks it reloads
' the bad-password table and, for events other than cancel or save, restores the password boxes
' and restarts the client-side compliance check.
Imports System.IO
Imports System.Web.UI
Imports System.Security.Cryptography
Imports System.Web.HttpContext
Imports System.Runtime.Serialization.Formatters.Binary

Partial Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Gives typed access to the request's profile by casting Context.Profile to DefaultProfile.
    ''' </summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Gives typed access to the running application object by casting Context.ApplicationInstance
    ''' to the generated global_asax class.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

    ''' <summary>
    ''' Handles two cases: all setup and auditing run only on the first GET, while postbacks rely on
    ''' view state and only restore what view state cannot carry.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load


        ' Everything in this branch runs once per opening, so every audit entry below is written
        ' once per visit and not on each postback.
        If Page.IsPostBack = False Then

            ' The session check comes first and receives the URL exactly as requested, before any
            ' permission or record lookup is done.
            cs_lib.QuerySessionStatus(Page.Request.Url.OriginalString)

            QueryIfUserHasPermissions()

            ' Passing True to Redirect ends the response, so for a "V" user none of the loading or
            ' auditing below runs; the whole query string is forwarded, so the view page gets the
            ' same PasswordListID and PasswordID.
            If Session("Permission") = "V" Then
                Dim strParams As String = Request.QueryString.ToString
                Response.Redirect("/passwords/shared/viewpassword.aspx?" & strParams, True)
            End If


            ' CType turns a missing PasswordListID into 0, and a non-numeric value throws an
            ' InvalidCastException.
            Session("PasswordList") = cs_lib.ReturnPasswordListName(CType(Request.QueryString("PasswordListID"), Integer))

            QueryPasswordListOptions()
            ' The policy ID is read from Session, so it must already be set when this line runs;
            ' if it is missing, CType gives 0.
            QueryPasswordStrengthPolicy(CType(Session("PasswordStrengthPolicyID"), Integer))

            PopulateHiddenPasswordGeneratorFields()

            ' This redirect happens before any audit entry is written, so no open or view is
            ' recorded until the user returns with ReasonProvided=True, which is honoured once for
            ' the password it was asked for. The full query string is forwarded so the page can
            ' reload with the same record.
            If Session("ProvideAccessReason") = "True" AndAlso Not cs_lib.AccessReasonProvided() Then
                Response.Redirect("/passwords/shared/provideaccessreason2.aspx?NavBackTo=EditPassword&" & Request.QueryString.ToString, True)
            End If

            ' Buttons are right-aligned when the page is opened in view mode or from the expiry
            ' calendar view, and centred otherwise; Or evaluates both tests, which is harmless
            ' here.
            If Request.QueryString.Item("viewpassword") = "true" Or Request.QueryString.Item("nav") = "expcalendarview" Then
                ButtonsDiv.Style("text-align") = "right"
            Else
                ButtonsDiv.Style("text-align") = "center"
            End If

            If Session("BadPasswordStrengthIndicator") <> 5 Then
                QueryBadPasswords() 'Only check for bad password if Neutral or above is required.
            End If

            ' The strength control takes its policy limits from Session; any missing numeric entry
            ' becomes 0 and a missing Boolean becomes False through CType.
            PasswordStrength.CalculationWeightings = CType(Session("CalculationWeightings"), String)
            PasswordStrength.MinimumLowerCaseCharacters = CType(Session("MinimumLowerCaseCharacters"), Integer)
            PasswordStrength.MinimumNumericCharacters = CType(Session("MinimumNumericCharacters"), Integer)
            PasswordStrength.MinimumSymbolCharacters = CType(Session("MinimumSymbolCharacters"), Integer)
            PasswordStrength.MinimumUpperCaseCharacters = CType(Session("MinimumUpperCaseCharacters"), Integer)
            PasswordStrength.PreferredPasswordLength = CType(Session("PreferredPasswordLength"), Integer)
            PasswordStrength.RequiresUpperAndLowerCaseCharacters = CType(Session("RequiresUpperAndLowerCase"), Boolean)

            ' Only the strings "0" to "4" match, so any other compliance value leaves the image as
            ' the markup set it.
            Select Case Session("PasswordStrengthCompliance")
                Case "0"
                    PasswordComplianceStrengthImage.ImageUrl = "~/images/pstrength0_l.png"
                Case "1"
                    PasswordComplianceStrengthImage.ImageUrl = "~/images/pstrength1_l.png"
                Case "2"
                    PasswordComplianceStrengthImage.ImageUrl = "~/images/pstrength2_l.png"
                Case "3"
                    PasswordComplianceStrengthImage.ImageUrl = "~/images/pstrength3_l.png"
                Case "4"
                    PasswordComplianceStrengthImage.ImageUrl = "~/images/pstrength4_l.png"
            End Select

            ' ToString on a missing Session entry throws a NullReferenceException, and a string
            ' other than "True" or "False" makes CType throw, so these keys must be set before the
            ' page loads.
            If CType(Session("ComplianceMandatory").ToString, Boolean) Then
                ComplianceMandatoryImage.ImageUrl = "/images/enabled.png"
            Else
                ComplianceMandatoryImage.ImageUrl = "/images/disabled.png"
            End If
            If CType(Session("PreventBadPasswordUse").ToString, Boolean) Then
                PreventBadPasswordUseImage.ImageUrl = "/images/enabled.png"
            Else
                PreventBadPasswordUseImage.ImageUrl = "/images/disabled.png"
            End If

            ApplyColumnSettings()

            PopulateFields()

            ' When visibility is on, every password box becomes plain text, so the secret is on
            ' screen; for that reason a separate "Password Viewed" audit entry and subscriber
            ' notice are written in this branch.
            If Session("PasswordVisibility") = "True" Then

                GenericField1Password.TextMode = System.Web.UI.WebControls.TextBoxMode.SingleLine
                GenericField1VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField2Password.TextMode = System.Web.UI.WebControls.TextBoxMode.SingleLine
                GenericField2VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField3Password.TextMode = System.Web.UI.WebControls.TextBoxMode.SingleLine
                GenericField3VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField4Password.TextMode = System.Web.UI.WebControls.TextBoxMode.SingleLine
                GenericField4VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField5Password.TextMode = System.Web.UI.WebControls.TextBoxMode.SingleLine
                GenericField5VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField6Password.TextMode = System.Web.UI.WebControls.TextBoxMode.SingleLine
                GenericField6VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField7Password.TextMode = System.Web.UI.WebControls.TextBoxMode.SingleLine
                GenericField7VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField8Password.TextMode = System.Web.UI.WebControls.TextBoxMode.SingleLine
                GenericField8VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField9Password.TextMode = System.Web.UI.WebControls.TextBoxMode.SingleLine
                GenericField9VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField10Password.TextMode = System.Web.UI.WebControls.TextBoxMode.SingleLine
                GenericField10VisibilityButton.ImageUrl = "~/images/zoomout.png"

                Password.TextMode = System.Web.UI.WebControls.TextBoxMode.SingleLine
                ConfirmPassword.TextMode = System.Web.UI.WebControls.TextBoxMode.SingleLine
                VisibilityButton.ImageUrl = "~/images/zoomout.png"

                Dim strAuditAction As String = ""
                Dim ReversibleEncryptionAuditPart As String = ""
                Dim strTitle As String = Title_Field.Text
                Dim strDescription As String = Description.Text
                Dim strUsername As String = Username.Text
                Dim DetailsOfAddedPassword As String = ""

                ' The audit text names the user and record. For example, Title "Mail", Username
                ' "bob" and an empty Description give "...viewed the password for 'Mail' (List).
                ' (Title = Mail, Username = bob)."
                strAuditAction = Current.Session.Item("FirstName") & " " & Current.Session.Item("Surname") & " (" & Current.Session.Item("UserID") & ") viewed the password for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "

                DetailsOfAddedPassword = "(Title = " & strTitle
                If strUsername <> "" Then
                    DetailsOfAddedPassword = DetailsOfAddedPassword & ", Username = " & strUsername
                End If
                If strDescription <> "" Then
                    DetailsOfAddedPassword = DetailsOfAddedPassword & ", Description = " & strDescription
                End If
                strAuditAction = strAuditAction & DetailsOfAddedPassword & ")."

                ' The reason is appended with a closing period only if it lacks one. For example,
                ' "Reset request" becomes " Reason: Reset request." while "Done." stays as it is.
                If Session("AccessReason") <> "" Then
                    strAuditAction += " Reason: " & Session("AccessReason")
                    If Right(CType(Session("AccessReason"), String), 1) <> "." Then
                        strAuditAction = strAuditAction & "."
                    End If

                    ' Subscribers receive only the reason part, without the user and record prefix
                    ' that the audit text carries.
                    ReversibleEncryptionAuditPart = " Reason: " & Session("AccessReason")
                    If Right(CType(Session("AccessReason"), String), 1) <> "." Then
                        ReversibleEncryptionAuditPart = ReversibleEncryptionAuditPart & "."
                    End If
                End If

                ' The notice is sent before the audit entry is written. Both use the list and
                ' password IDs from the query string, so a non-numeric ID throws here.
                cs_lib.NotifySubscribers("Password Viewed", CType(Request.QueryString("PasswordListID"), Integer), CType(Session("PasswordList"), String), CType(Request.QueryString("PasswordID"), Integer), Title_Field.Text, ReversibleEncryptionAuditPart)

                cs_lib.AddAuditing("Password Viewed", strAuditAction, CType(Request.QueryString("PasswordListID"), Integer), CType(Request.QueryString("PasswordID"), Integer))

            Else

                GenericField1Password.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
                GenericField1VisibilityButton.ImageUrl = "~/images/zoomin.png"
                Password.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
                ConfirmPassword.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
                VisibilityButton.ImageUrl = "~/images/zoomin.png"

            End If

            ' The "Password Screen Opened" entry is written on every first load, whatever the
            ' visibility setting, so a visible open produces both a viewed entry and an opened
            ' entry.
            Dim strAccessReason As String = ""
            Dim strTitle2 As String = Title_Field.Text
            Dim strDescription2 As String = Description.Text
            Dim strUsername2 As String = Username.Text
            Dim DetailsOfReopen As String = ""

            strAccessReason = Current.Session.Item("FirstName") & " " & Current.Session.Item("Surname") & " (" & Current.Session.Item("UserID") & ") opened the Edit Password screen for password '" & Title_Field.Text & "' (" & Session("PasswordList") & ") - viewing the value of the password is possible on this screen. "

            DetailsOfReopen = "(Title = " & strTitle2
            If strUsername2 <> "" Then
                DetailsOfReopen = DetailsOfReopen & ", Username = " & strUsername2
            End If
            If strDescription2 <> "" Then
                DetailsOfReopen = DetailsOfReopen & ", Description = " & strDescription2
            End If
            ' Built the same way as the viewed entry: Title always, then Username and Description
            ' only when they are not empty.
            strAccessReason = strAccessReason & DetailsOfReopen & ")."

            If Session("AccessReason") <> "" Then
                strAccessReason += " Reason: " & Session("AccessReason")
                If Right(CType(Session("AccessReason"), String), 1) <> "." Then
                    strAccessReason = strAccessReason & "."
                End If
            End If

            ' This audit entry is written only after the access-reason redirect above has been
            ' passed, so it can include the reason from Session.
            cs_lib.AddAuditing("Password Screen Opened", strAccessReason, CType(Request.QueryString("PasswordListID"), Integer), CType(Request.QueryString("PasswordID"), Integer))

            ' Disabling a button also sets its click script to return false and applies the
            ' disabled style, so the link cannot post back from the client either.
            If Session("Permission") = "V" Then
                SaveButton.Enabled = False
                SaveButton.Attributes.Item("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"
                SaveButton.ToolTip = "You do not have the required permissions to make changes to this password record."
                SaveAndSyncButton.Enabled = False
                SaveAndSyncButton.Attributes.Item("OnClick") = "return false;"
                SaveAndSyncButton.CssClass = "LinkButton_Disabled"
                SaveAndSyncButton.ToolTip = "You do not have the required permissions to make changes to this password record."
            End If

            ' ModifyPermissions is split on ':' and its second part controls saving. For example,
            ' "True:False:True" gives tmpArray(1) = "False", which disables both save buttons. A
            ' value with fewer than two parts throws an IndexOutOfRangeException.
            If Session("Permission") = "M" Then
                Dim tmpArray() As String = CType(Session("ModifyPermissions").Split(New Char() {":"c}), String())
                If tmpArray(1) = "False" Then
                    SaveButton.Enabled = False
                    SaveButton.Attributes.Item("OnClick") = "return false;"
                    SaveButton.CssClass = "LinkButton_Disabled"
                    SaveButton.ToolTip = "You do not have the required permissions to make changes to this password record."
                    SaveAndSyncButton.Enabled = False
                    SaveAndSyncButton.Attributes.Item("OnClick") = "return false;"
                    SaveAndSyncButton.CssClass = "LinkButton_Disabled"
                    SaveAndSyncButton.ToolTip = "You do not have the required permissions to make changes to this password record."
                End If
            End If

            ' Only "A" users keep the expiry date picker when PreventExpiryDateModification is
            ' set; everyone else sees it disabled with an indicator image.
            If Session("Permission") <> "A" Then
                If Session("PreventExpiryDateModification") = True Then
                    Raddatepicker1.Enabled = False
                    DisabledExpiryDateImage.Visible = True
                End If
            End If

            ' The Recycle state comes from the query string rather than from Session, so it
            ' applies only when the link carries Permission=Recycle.
            If Request.QueryString("Permission") = "Recycle" Then
                SaveButton.Enabled = False
                SaveButton.Attributes.Item("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"
                SaveButton.ToolTip = "You cannot save changes to Password records in the Recycle Bin."
                SaveAndSyncButton.Enabled = False
                SaveAndSyncButton.Attributes.Item("OnClick") = "return false;"
                SaveAndSyncButton.CssClass = "LinkButton_Disabled"
                SaveAndSyncButton.ToolTip = "You do not have the required permissions to make changes to this password record."
            End If

            ' When the page is reached from administration, the password entry, confirmation and
            ' strength areas are hidden and saving is blocked.
            If Session("NavigatedFromAdministration") = "True" Then
                PasswordDiv.Visible = False
                ConfirmPasswordDiv.Visible = False
                PasswordStrengthDiv.Visible = False

                SaveButton.Enabled = False
                SaveButton.Attributes.Item("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"
                SaveAndSyncButton.Enabled = False
                SaveAndSyncButton.Attributes.Item("OnClick") = "return false;"
                SaveAndSyncButton.CssClass = "LinkButton_Disabled"
                SaveAndSyncButton.ToolTip = "You do not have the required permissions to make changes to this password record."
            End If

            ' A passive node blocks saving in the same way, whatever the user's permission.
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.Attributes.Item("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"
                SaveAndSyncButton.Enabled = False
                SaveAndSyncButton.Attributes.Item("OnClick") = "return false;"
                SaveAndSyncButton.CssClass = "LinkButton_Disabled"
                SaveAndSyncButton.ToolTip = "You do not have the required permissions to make changes to this password record."
            End If

            TreePath.Text = "(Tree Path = " & Session.Item("TreePath") & ")"

            ' Called last, after the title field has been filled, so it receives the loaded title
            ' along with the IDs and the list name.
            cs_lib.CheckIfOneTimeAccess(Request.QueryString("PasswordID"), Title_Field.Text, Request.QueryString("PasswordListID"), Session("PasswordList"))

        Else

            ' The save handlers check against the bad passwords, so the table is read on every postback.
            BadPasswordsDataTable = cs_lib.QueryBadPasswords("")

            ' postEventSourceID is the name of the hidden form field that holds the ID of the
            ' control that raised the postback.
            Dim EventTarget As String = Page.Request.Params.Get(postEventSourceID)

            ' Textboxes in Password mode do not render their text back to the client, so for
            ' postbacks such as the visibility toggle, the typed values are copied into the value
            ' attribute to keep them across the round trip; cancel and save postbacks are
            ' excluded.
            If Not (EventTarget = "CancelButton") And Not (EventTarget = "SaveButton") And Not (EventTarget = "SaveAndSyncButton") And Not (EventTarget = "StartSaveAndSync") Then

                Password.Attributes.Add("value", Password.Text)
                ConfirmPassword.Attributes.Add("value", ConfirmPassword.Text)

                ' CType throws if PasswordVisible holds anything other than a Boolean string. The
                ' strength display is rebuilt only when the password is shown.
                If CType(PasswordVisible.Text, Boolean) Then
                    ShowInitialPasswordStrength(Password.Text.ToString)
                End If

                If Session("NavigatedFromAdministration") <> "True" Then
                    Dim scriptString4 As String = "BeginPasswordCheckCompliance();"
                    ' The compliance check is restarted in the browser after each such postback,
                    ' except when the page was reached from administration, where the password
                    ' fields are hidden.
                    ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", scriptString4.ToString, True)
                End If
            End If

        End If

    End Sub

End Class
