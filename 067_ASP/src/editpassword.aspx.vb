' Serves the page for editing one stored password record, chosen by the PasswordListID and
' PasswordID query-string values. The first load checks the user's access and copies the list,
' strength-policy and generator settings from cs_lib queries into Session. It then lays out the
' fields, fills them from the record and writes audit entries; later postbacks read those Session
' values back. Saving runs a fixed chain: a bad-password check, then CheckPasswordReuseSettings,
' CheckMandatoryCompliance and SavePassword, and each step may stop with an alert. SavePassword
' can first set the same password on a Windows domain or local account through
' System.DirectoryServices, and saves only if that succeeds. Viewing, copying and synchronising
' the password each add an audit entry that carries any access reason held in Session.
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Common
Imports System.DirectoryServices
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web
Imports Telerik.Web.UI
Imports System.Threading
Imports System.Configuration
Imports System.Net.Mail
Imports System.Runtime.InteropServices
Imports System.Web.Security
Imports System.Text.RegularExpressions
Imports System.IO
Imports System.Collections.Generic
Imports System.Globalization

Partial Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Each request gets a new, empty table. It holds rows only in a request that loads the bad
    ''' passwords, which on this page is the first load, the ImageComboBox postback and the save checks.
    ''' </summary>
    Private BadPasswordsDataTable As New DataTable

    ''' <summary>
    ''' Runs on every request. The first load does all checks and setup in a fixed order, and each
    ''' Response.Redirect(url) or Redirect(url, True) on that path ends the request, so nothing
    ''' after it runs. A postback does work here only when the account-type combo box raised it,
    ''' re-applying the password values and the strength checks.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim strAuditDescription As String
        Dim strAuditDescriptionOrig As String
        Dim strViewedMessageTitle, strViewedMessageDescription, strViewedMessageUsername As String
        Dim strViewedDetails As String = ""

        If Page.IsPostBack = False Then

            ' These two cs_lib calls run before any record data is read; ValidateReferringPage is
            ' given the single page path allowed to lead here.
            cs_lib.QuerySessionStatus(Page.Request.Url.OriginalString)
            cs_lib.ValidateReferringPage(New String() {"/passwords/shared/viewpasswords.aspx"})

            ' Sets Session("Permission") from the ACL rows for PasswordID, or redirects to an
            ' error page when there are none; every permission test below reads that value.
            QueryIfUserHasPermissions()

            ' A user with only "V" is sent to the read-only page with the same query string, and
            ' the True argument ends this request.
            If Session("Permission") = "V" Then
                Response.Redirect("/passwords/shared/viewpassword.aspx?" & Request.QueryString.ToString, True)
            End If

            ' QueryPasswordListOptions overwrites this value with the PasswordList column whenever
            ' it finds a row.
            Session("PasswordList") = cs_lib.ReturnPasswordListName(Request.QueryString.Item("PasswordListID"))

            ' Order matters: this call fills Session with PasswordStrengthPolicyID,
            ' PasswordGeneratorID, ProvideAccessReason and the other list settings that the next
            ' two calls and the reason check read.
            QueryPasswordListOptions()
            ' The policy ID held in Session is converted to Integer by the parameter. The call
            ' fills the strength rules that the PasswordStrength control,
            ' ShowInitialPasswordStrength and CheckMandatoryCompliance read.
            QueryPasswordStrengthPolicy(Session.Item("PasswordStrengthPolicyID"))
            ' Needs PasswordGeneratorID, which QueryPasswordListOptions has just stored.
            PopulateHiddenPasswordGeneratorFields()

            ' This runs after QueryPasswordListOptions, which sets ProvideAccessReason, and before
            ' any audit entry is written. The page continues only when the reason page has taken a
            ' reason for this password (cs_lib.AccessReasonProvided). Otherwise the whole current
            ' query string is passed on to the reason page.
            If Session.Item("ProvideAccessReason") = "True" AndAlso Not cs_lib.AccessReasonProvided() Then
                Response.Redirect("/passwords/shared/provideaccessreason2.aspx?NavBackTo=EditPassword&" & Request.QueryString.ToString, True)
            End If

            ' The view and expiry-calendar entry points are also the cases where Cancel and Save
            ' return to viewpasswords.aspx instead of closing the window, so they get a different
            ' button alignment.
            If Request.QueryString.Item("viewpassword") = "true" Or Request.QueryString.Item("nav") = "expcalendarview" Then
                ButtonsDiv.Style.Item("text-align") = "right"
            Else
                ButtonsDiv.Style.Item("text-align") = "center"
            End If

            ' Fills the hidden BadPasswords text unless the session value is 5. The same test
            ' guards the ImageComboBox postback and both save handlers.
            If Session("BadPasswordStrengthIndicator") <> 5 Then
                'Calling the Return Bad Passwords Stored Procedure
                QueryBadPasswords()
            End If

            ' Copies the rules loaded by QueryPasswordStrengthPolicy onto the PasswordStrength
            ' control. ShowInitialPasswordStrength and CheckMandatoryCompliance pass the same
            ' Session values to cs_lib.getPasswordStrength, so all three agree.
            PasswordStrength.CalculationWeightings = Session("CalculationWeightings")
            PasswordStrength.MinimumLowerCaseCharacters = Session("MinimumLowerCaseCharacters")
            PasswordStrength.MinimumNumericCharacters = Session("MinimumNumericCharacters")
            PasswordStrength.MinimumSymbolCharacters = Session("MinimumSymbolCharacters")
            PasswordStrength.MinimumUpperCaseCharacters = Session("MinimumUpperCaseCharacters")
            PasswordStrength.PreferredPasswordLength = Session("PreferredPasswordLength")
            PasswordStrength.RequiresUpperAndLowerCaseCharacters = Session("RequiresUpperAndLowerCase")

            ' The required level is a string from "0" to "4", and level "3", for example, shows
            ' pstrength3_l.png. Any other value leaves the image URL unset.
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

            ' The session value is turned into text, and VB converts "True" or "False" back to
            ' Boolean for the If; PreventBadPasswordUse below is read the same way.
            If Session("ComplianceMandatory").ToString Then
                ComplianceMandatoryImage.ImageUrl = "/images/enabled.png"
            Else
                ComplianceMandatoryImage.ImageUrl = "/images/disabled.png"
            End If

            If Session("PreventBadPasswordUse").ToString Then
                PreventBadPasswordUseImage.ImageUrl = "/images/enabled.png"
            Else
                PreventBadPasswordUseImage.ImageUrl = "/images/disabled.png"
            End If

            ' Must run before PopulateFields. QueryAccountTypes, called from there, reads the
            ' generic field labels and div visibility set here. PopulateFields reads
            ' PasswordVisible.Text and adds 10 to the RadMultiPage1 height set here.
            ApplyFieldCustomisations()
            PopulateFields()

            ' When the session asks for the password to be shown at once, both boxes render as
            ' plain text. A "Password Viewed" notification and audit entry are then written ahead
            ' of the "Password Screen Opened" entry below.
            If Session("PasswordVisibility") = True Then
                Password.TextMode = TextBoxMode.SingleLine
                ConfirmPassword.TextMode = TextBoxMode.SingleLine
                VisibilityButton.ImageUrl = "~/images/zoomout.png"

                'Update Audit Log to show Password is being displayed.
                strViewedMessageTitle = Title_Field.Text
                strViewedMessageDescription = Description.Text
                strViewedMessageUsername = Username.Text
                strViewedDetails = ""

                ' Built from first name, surname and user ID, then the title and list, then a
                ' bracket with Title and any non-empty Username and Description. For title
                ' "Router", username "admin", an empty description and reason "Maintenance", the
                ' tail reads "(Title = Router, Username = admin). Reason: Maintenance."
                strViewedDetails = System.Web.HttpContext.Current.Session.Item("FirstName") & " " & System.Web.HttpContext.Current.Session.Item("Surname") & " (" & System.Web.HttpContext.Current.Session.Item("UserID") & ") viewed the password for '" & Title_Field.Text & "' (" & Session.Item("PasswordList") & "). "
                strViewedMessageTitle = "(Title = " & strViewedMessageTitle
                If strViewedMessageUsername <> "" Then
                    strViewedMessageTitle = strViewedMessageTitle & ", Username = " & strViewedMessageUsername
                End If
                If strViewedMessageDescription <> "" Then
                    strViewedMessageTitle = strViewedMessageTitle & ", Description = " & strViewedMessageDescription
                End If
                strViewedDetails = strViewedDetails & strViewedMessageTitle & ")."
                If Session.Item("AccessReason") <> "" Then
                    strViewedDetails += " Reason: " & Session.Item("AccessReason")
                    ' Right takes the last character, so a reason that already ends in a period
                    ' doesn't get a second one.
                    If Right(Session.Item("AccessReason"), 1) <> "." Then strViewedDetails = strViewedDetails + "."
                End If

                cs_lib.NotifySubscribers("Password Viewed", Request.QueryString.Item("PasswordListID"), Session.Item("PasswordList"), Request.QueryString.Item("PasswordID"), Title_Field.Text)
                cs_lib.AddAuditing("Password Viewed", strViewedDetails, Request.QueryString.Item("PasswordListID"), Request.QueryString.Item("PasswordID"))
            Else
                Password.TextMode = TextBoxMode.Password
                ConfirmPassword.TextMode = TextBoxMode.Password
                VisibilityButton.ImageUrl = "~/images/zoomin.png"
            End If

            strAuditDescriptionOrig = ""
            strViewedMessageTitle = Title_Field.Text
            strViewedMessageDescription = Description.Text
            strViewedMessageUsername = Username.Text
            strViewedDetails = ""
            ' The screen-opened entry is written on every first load, whether or not a view entry
            ' was written. It uses the same bracketed details and reason suffix.
            strAuditDescriptionOrig = System.Web.HttpContext.Current.Session.Item("FirstName") & " " & System.Web.HttpContext.Current.Session.Item("Surname") & " (" & System.Web.HttpContext.Current.Session.Item("UserID") & ") opened the Edit Password screen for password '" & Title_Field.Text & "' (" & Session.Item("PasswordList") & ") - viewing the value of the password is possible on this screen. "
            strViewedDetails = "(Title = " & strViewedMessageTitle
            If strViewedMessageUsername <> "" Then
                strViewedDetails = strViewedDetails & ", Username = " & strViewedMessageUsername
            End If
            If strViewedMessageDescription <> "" Then
                strViewedDetails = strViewedDetails & ", Description = " & strViewedMessageDescription
            End If
            strAuditDescriptionOrig = strAuditDescriptionOrig & strViewedDetails & ")."
            If Session.Item("AccessReason") <> "" Then
                strAuditDescriptionOrig += " Reason: " & Session.Item("AccessReason")
                If Right(Session.Item("AccessReason"), 1) <> "." Then strAuditDescriptionOrig = strAuditDescriptionOrig + "."
            End If
            cs_lib.AddAuditing("Password Screen Opened", strAuditDescriptionOrig, Request.QueryString.Item("PasswordListID"), Request.QueryString.Item("PasswordID"))

            ' Disabling a button here also sets its client onclick to return false and a disabled
            ' style, so it neither posts back nor looks active. The blocks below repeat this
            ' pattern for other reasons.
            If Session.Item("Permission") = "V" Then
                SaveButton.Enabled = False
                SaveButton.Attributes("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"
                SaveButton.ToolTip = "You do not have the required permissions to make changes to this password record."
                SaveAndSyncButton.Enabled = False
                SaveAndSyncButton.Attributes("OnClick") = "return false;"
                SaveAndSyncButton.CssClass = "LinkButton_Disabled"
                SaveAndSyncButton.ToolTip = "You do not have the required permissions to make changes to this password record."
            End If

            ' For "M" users, ModifyPermissions must hold at least two colon-separated parts, and
            ' only the second is read. In "x:False:y" the second part is "False", which blocks
            ' saving.
            If Session("Permission") = "M" Then
                'Check if user has permissions to save changes to existing password records.
                Dim permissionArray As String()
                permissionArray = Session("ModifyPermissions").Split(New Char() {":"c})
                If permissionArray(1) = "False" Then
                    SaveButton.Enabled = False
                    SaveButton.Attributes("OnClick") = "return false;"
                    SaveButton.CssClass = "LinkButton_Disabled"
                    SaveButton.ToolTip = "You do not have the required permissions to make changes to this password record."
                    SaveAndSyncButton.Enabled = False
                    SaveAndSyncButton.Attributes("OnClick") = "return false;"
                    SaveAndSyncButton.CssClass = "LinkButton_Disabled"
                    SaveAndSyncButton.ToolTip = "You do not have the required permissions to make changes to this password record."
                End If
            End If

            ' Every permission except "A" is subject to the list's PreventExpiryDateModification
            ' setting, which QueryPasswordListOptions stored.
            If Session.Item("Permission") <> "A" Then
                If Session.Item("PreventExpiryDateModification") = True Then
                    Raddatepicker1.Enabled = False
                    DisabledExpiryDateImage.Visible = True
                End If
            End If

            ' A record opened from the recycle bin carries Permission=Recycle in the query string
            ' and can't be saved.
            If Request.QueryString.Item("Permission") = "Recycle" Then
                SaveButton.Enabled = False
                SaveButton.Attributes("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"
                SaveButton.ToolTip = "You cannot save changes to Password records in the Recycle Bin."
                SaveAndSyncButton.Enabled = False
                SaveAndSyncButton.Attributes("OnClick") = "return false;"
                SaveAndSyncButton.CssClass = "LinkButton_Disabled"
                SaveAndSyncButton.ToolTip = "You do not have the required permissions to make changes to this password record."
            End If

            If Session("NavigatedFromAdministration") = True Then
                'Hide Password, ConfirmPassword and Password Strength fields - no matter what the settings are - as the Administration user cannot set this value.
                PasswordDiv.Visible = False
                ConfirmPasswordDiv.Visible = False
                PasswordStrengthDiv.Visible = False
                SaveButton.Enabled = False
                SaveButton.Attributes("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"
                SaveAndSyncButton.Enabled = False
                SaveAndSyncButton.Attributes("OnClick") = "return false;"
                SaveAndSyncButton.CssClass = "LinkButton_Disabled"
                SaveAndSyncButton.ToolTip = "You do not have the required permissions to make changes to this password record."
            End If

            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.Attributes("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"
                SaveAndSyncButton.Enabled = False
                SaveAndSyncButton.Attributes("OnClick") = "return false;"
                SaveAndSyncButton.CssClass = "LinkButton_Disabled"
                SaveAndSyncButton.ToolTip = "You do not have the required permissions to make changes to this password record."
            End If

            ' TreePath comes from the list row read by QueryPasswordListOptions.
            TreePath.Text = "(Tree Path = " & Session("TreePath") & ")"

            ' Runs last, once Title_Field and Session("PasswordList") hold the record's values.
            cs_lib.CheckIfOneTimeAccess(Request.QueryString.Item("PasswordID"), Title_Field.Text, Request.QueryString.Item("PasswordListID"), Session.Item("PasswordList"))

        Else
            'ImageComboBox.SelectedIndexChanged - when postback is triggered, this event fires before Password Fields have their width properties updated.
            'For some reason, Attributes.Add is removing any applied Width property on the Textboxes.
            'Therefore, we have to add the width property to the password field again after postback triggers.
            'This is applicable to a Postback only, as the code below does not run on initial page load at any time.
            Select Case Request.Params(postEventSourceID)

                Case "ImageComboBox"
                    ' A Password-mode text box doesn't render its Text, so the posted values are
                    ' copied into the value attribute to survive this round trip.
                    Password.Attributes.Add("value", Password.Text)
                    ConfirmPassword.Attributes.Add("value", ConfirmPassword.Text)

                    ' The bad-password list is queried again on this postback, under the same
                    ' session test as the first load.
                    If Session("BadPasswordStrengthIndicator") <> 5 Then
                        'Calling the Return Bad Passwords Stored Procedure
                        QueryBadPasswords()
                    End If

                    ' PasswordVisible.Text holds "True" or "False" from ApplyFieldCustomisations
                    ' and is converted to Boolean here; a hidden password field gets no strength
                    ' image.
                    If PasswordVisible.Text Then
                        ShowInitialPasswordStrength(Password.Text.ToString)
                    End If

                    ' Administration views hide the password fields, so the client compliance
                    ' check is started only for other views.
                    If Not Session("NavigatedFromAdministration") = True Then
                        Dim strScriptCheckCompliance As String = "BeginPasswordCheckCompliance();"
                        ScriptManager.RegisterStartupScript(Me, Page.GetType(), "CloseWindow", strScriptCheckCompliance.ToString, True)
                    End If
            End Select

        End If

    End Sub

    ''' <summary>
    ''' Loads the settings of the list named by PasswordListID and stores them in Session for the
    ''' rest of the page, using the admin query when the page was reached from administration. An
    ''' empty result redirects to the not-found page and ends the request. With several rows, each
    ''' one overwrites the same keys, so the last row's values stand.
    ''' </summary>
    Public Sub QueryPasswordListOptions()

        Dim strPermissions As String = "G"
        Dim dt As New DataTable

        If Session("NavigatedFromAdministration") = True Then
            dt = cs_lib.QueryPasswordListAccess_Admin(New String() {Request.QueryString.Item("PasswordListID")})
        Else
            dt = cs_lib.QueryPasswordListAccess(New String() {Request.QueryString.Item("PasswordListID")})
        End If

        If dt.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            Dim dr As DataRow

            For Each dr In dt.Rows

                strPermissions = dr.Item("Permissions")

                ' The guest values are kept only when the row grants "G" and the session allows
                ' guests to create passwords. Any other row clears the four guest keys to Nothing.
                If strPermissions = "G" And Session.Item("GuestCanCreatePasswords") = True Then

                    Session.Item("ApplyGuestPermissions") = True
                    Session.Item("GuestPermissionsSecurityGropID") = dr.Item("SecurityGroupID").ToString
                    Session.Item("ADSecurityGroup") = dr.Item("ADSecurityGroup").ToString()
                    Session.Item("SecurityGroupName") = dr.Item("SecurityGroupName").ToString()

                Else

                    Session.Item("ApplyGuestPermissions") = False
                    Session.Item("GuestPermissionsSecurityGropID") = Nothing
                    Session.Item("ADSecurityGroup") = Nothing
                    Session.Item("SecurityGroupName") = Nothing

                End If

                'Add PasswordList Permissions to Session state variable, for author checking exceptions
                Session.Item("PasswordListPermissions") = strPermissions
                'Used for Audit Logging and Notification Service
                Session.Item("PrivatePasswordList") = dr.Item("PrivatePasswordList").ToString()
                Session.Item("PasswordList") = dr.Item("PasswordList")
                ' Page_Load reads this ID and the generator ID for its next calls, which is why
                ' this method must run first.
                Session.Item("PasswordStrengthPolicyID") = dr.Item("PasswordStrengthPolicyID")
                Session.Item("PasswordGeneratorID") = dr.Item("PasswordGeneratorID").ToString()
                Session.Item("PasswordListCodePage") = dr.Item("CodePage").ToString()
                Session.Item("PreventPasswordReuse") = dr.Item("PreventPasswordReuse").ToString()
                ' Stored as returned. Page_Load compares these with True, and PopulateFields and
                ' SavePassword compare ResetExpiryDate with 0.
                Session.Item("PreventExpiryDateModification") = dr.Item("PreventExpiryDateModification")
                Session.Item("ResetExpiryDate") = dr.Item("ResetExpiryDate")
                Session.Item("PreventBadPasswordUse") = dr.Item("PreventBadPasswordUse")
                ' Page_Load checks this right after this method returns, to decide whether to
                ' redirect to the access-reason page.
                Session.Item("ProvideAccessReason") = dr.Item("ProvideAccessReason")
                Session.Item("TreePath") = dr.Item("TreePath")

            Next

        End If

        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Copies the nine strength-policy columns for the given ID into Session. The PasswordStrength
    ''' setup, ShowInitialPasswordStrength and CheckMandatoryCompliance read them from there. No row
    ''' redirects to the not-found page; with several rows the last row wins.
    ''' </summary>
    Public Sub QueryPasswordStrengthPolicy(ByVal PasswordStrengthPolicyID As Integer)

        Dim strPermissions As String = ""
        Dim dt As New DataTable
        ' The Integer is converted back to text to fill the string array argument.
        dt = cs_lib.QueryPasswordStrengthPolicy(New String() {PasswordStrengthPolicyID})

        If dt.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            Dim dr As DataRow

            For Each dr In dt.Rows

                Session("MinimumLowerCaseCharacters") = dr.Item("MinimumLowerCaseCharacters")
                Session("MinimumUpperCaseCharacters") = dr.Item("MinimumUpperCaseCharacters")
                Session("MinimumNumericCharacters") = dr.Item("MinimumNumericCharacters")
                Session("MinimumSymbolCharacters") = dr.Item("MinimumSymbolCharacters")
                Session("PreferredPasswordLength") = dr.Item("PreferredPasswordLength")
                Session("RequiresUpperAndLowerCase") = dr.Item("RequiresUpperAndLowerCase")
                Session("CalculationWeightings") = dr.Item("CalculationWeightings")
                Session("PasswordStrengthCompliance") = dr.Item("PasswordStrengthCompliance")
                Session("ComplianceMandatory") = dr.Item("ComplianceMandatory")

            Next
        End If

        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Fills the form from the record chosen by PasswordListID and PasswordID, or redirects to the
    ''' not-found page when there is none. It also sets OriginalPassword, which the save path
    ''' compares with the typed password to tell whether the password changed.
    ''' </summary>
    Private Sub PopulateFields()

        Dim dt As New DataTable
        dt = cs_lib.QueryPassword(New String() {Request.QueryString.Item("PasswordListID"), Request.QueryString.Item("PasswordID")})

        If dt.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            Dim dr As DataRow
            Dim strpstrengthscript As String

            For Each dr In dt.Rows

                Title_Field.Text = dr.Item("Title").ToString
                Username.Text = dr.Item("UserName").ToString
                Description.Text = dr.Item("Description").ToString
                GenericField1.Text = dr.Item("GenericField1").ToString
                GenericField2.Text = dr.Item("GenericField2").ToString
                GenericField3.Text = dr.Item("GenericField3").ToString
                ' Builds the account-type list and selects the record's type. This relies on the
                ' labels and visibility already set by ApplyFieldCustomisations.
                QueryAccountTypes(dr.Item("AccountTypeID").ToString)
                URL.Text = dr.Item("URL").ToString
                ' The password boxes may be in Password mode, which doesn't render Text, so the
                ' stored value goes into the value attribute instead.
                Password.Attributes.Add("value", dr.Item("Password").ToString)
                ConfirmPassword.Attributes.Add("value", dr.Item("Password").ToString)

                RadEditor1.Content = dr.Item("Notes").ToString

                AllowExport.Checked = dr.Item("AllowExport")

                Raddatepicker1.DbSelectedDate = dr.Item("ExpiryDate")

                ' The note shows only for a record that already has an expiry date, in a list
                ' whose ResetExpiryDate isn't 0. With ResetExpiryDate 90 it reads "Current Date +
                ' 90 days", matching the reset that SavePassword applies.
                If dr.Item("ExpiryDate").ToString <> "" And Session("ResetExpiryDate") <> 0 Then
                    ExpiryDateUpdateLabel.InnerHtml = "Note: Expiry Date will be updated to Current Date + " & Session("ResetExpiryDate") & " days if Password field is updated."
                    ExpiryDateUpdateLabel.Visible = True
                    ' RadMultiPage1.Height was set by ApplyFieldCustomisations, so the extra 10 is
                    ' added to that total.
                    RadMultiPage1.Height = RadMultiPage1.Height.Value + 10 'if the Expiry Date Update Note is visible, increase the height a little bit
                End If

                ' The copy control reads the password from this attribute.
                ' GeneratePasswordButton_Click replaces it with each generated value.
                CopyClipboard.Attributes("PasswordValue") = dr.Item("Password").ToString

                ' Kept for comparison. CheckPasswordReuseSettings, StartSaveAndSync_Click and
                ' SavePassword treat the password as changed only when Password.Text differs from
                ' this.
                OriginalPassword.Text = dr.Item("Password")

                ' The user's own culture is used when set; an empty value falls back to the
                ' general CultureInfo session value. A name the CultureInfo constructor doesn't
                ' recognise makes it throw.
                If Session("UserCultureInfo").ToString <> "" Then
                    Dim userCulture As New System.Globalization.CultureInfo(Session("UserCultureInfo").ToString)
                    Raddatepicker1.Culture = userCulture
                Else
                    Dim userCulture As New System.Globalization.CultureInfo(Session("CultureInfo").ToString)
                    Raddatepicker1.Culture = userCulture
                End If

                LinkID.Text = dr.Item("LinkID").ToString

                ' Starts the client-side compliance check after the page loads, except in
                ' administration views.
                If Not Session("NavigatedFromAdministration") = True Then
                    strpstrengthscript = "BeginPasswordCheckCompliance();"
                    ScriptManager.RegisterStartupScript(Me, Page.GetType(), "CloseWindow", strpstrengthscript.ToString, True)
                End If

                ' The initial strength image is worked out only when the password field is shown.
                If PasswordVisible.Text Then
                    ShowInitialPasswordStrength(dr.Item("Password").ToString)
                End If

            Next
        End If

        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Reads the ACL rows for PasswordID and stores the Permissions value of the last row in
    ''' Session("Permission"). With no rows the user is redirected: to insufficientpermissions.aspx
    ''' when ViewPassword is present and converts to True, and otherwise to
    ''' insufficientpermissions2.aspx.
    ''' </summary>
    Private Sub QueryIfUserHasPermissions()

        Dim dt As New DataTable
        dt = cs_lib.QueryPasswordsACLForUser(New String() {Request.QueryString.Item("PasswordID")})

        If dt.Rows.Count = 0 Then
            If Not Request.QueryString.Item("ViewPassword") Is Nothing Then
                ' The query-string text is converted to Boolean for this comparison, so "true" and
                ' "True" both match.
                If Request.QueryString.Item("ViewPassword") = True Then
                    Response.Redirect("/error/insufficientpermissions.aspx")
                Else
                    Response.Redirect("/error/insufficientpermissions2.aspx")
                End If
            Else
                Response.Redirect("/error/insufficientpermissions2.aspx")
            End If
        Else
            Dim dr As DataRow

            For Each dr In dt.Rows

                Session.Item("Permission") = dr.Item("Permissions")

            Next
        End If

        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Fills ImageComboBox with every account type after its first item and selects the one whose
    ''' ID equals strAccountTypeID. It also finds which generic field holds the domain or host. The
    ''' check and save-and-sync controls show only for a Windows type with a visible username, a
    ''' visible account type and a known host field. Any exception redirects to the error page
    ''' without ending the request, and the table is disposed either way.
    ''' </summary>
    Private Sub QueryAccountTypes(ByVal strAccountTypeID As String)

        'Populating DataTables
        Dim strCurrentAccountTypeKey As String = ""
        Dim strWindowsSync As String = ""
        Dim dt As New DataTable
        Dim i As Integer = 1 'Starting Position should be 1. We set the '-' entry in this position. We need to start directly after that.
        Dim lock As Boolean = False

        Try

            ' Every row this call returns becomes one combo box item.
            dt = cs_lib.QueryAccountTypes(New String() {""})

            'Populating ComboBox
            Dim cmbItem As RadComboBoxItem
            Dim dr As DataRow

            For Each dr In dt.Rows
                cmbItem = New RadComboBoxItem
                cmbItem.Text = dr.Item("AccountType")
                cmbItem.Value = dr.Item("AccountTypeID")
                ' The image file name is appended to the lookup images folder. For the selected
                ' item this URL is also shown in NodeImage.
                cmbItem.ImageUrl = "/images/LookupImages/" & dr.Item("ImageFileName").ToString

                'This if condition is checking if the AccountTypeID matches the AccountTypeID assigned to the password itself, and making it the selected item. 
                If strAccountTypeID = dr.Item("AccountTypeID").ToString Then
                    cmbItem.Selected = True
                    ' A selected type narrows the box to 285 so that NodeImage fits beside it;
                    ' ImageComboBox_SelectedIndexChanged uses the same widths.
                    ImageComboBox.Width = "285"
                    NodeImage.ImageUrl = cmbItem.ImageUrl
                    NodeImage.Visible = True
                    strCurrentAccountTypeKey = dr.Item("AccountType").ToString
                End If

                ' The first visible generic field whose lower-cased label is "domain or host"
                ' wins, tested in the order 1, 2, 3. The test repeats for each row with the same
                ' result. If no account-type rows come back, DomainorHostField keeps whatever
                ' value it had.
                If LCase(GenericField1Label.Text) = "domain or host" And GenericField1Div.Visible = True Then
                    DomainorHostField.Value = "GenericField1"
                Else
                    If LCase(GenericField2Label.Text) = "domain or host" And GenericField2Div.Visible = True Then
                        DomainorHostField.Value = "GenericField2"
                    Else
                        If LCase(GenericField3Label.Text) = "domain or host" And GenericField3Div.Visible = True Then
                            DomainorHostField.Value = "GenericField3"
                        End If
                    End If
                End If

                ' Inserting at i, which grows by one per row, keeps the rows in query order after
                ' the first item; rows A and B land at positions 1 and 2.
                ImageComboBox.Items.Insert(i, cmbItem)
                i = i + 1
            Next

            ' All five conditions must hold. Account type ID "0" never shows the sync controls,
            ' even if its name is "Windows".
            If strCurrentAccountTypeKey = "Windows" And Not strAccountTypeID = "0" And UserNameDiv.Visible = True And AccountTypeDiv.Visible = True And Not DomainorHostField.Value = "" Then
                CheckPasswordButton.Visible = True
                SaveAndSyncButton.Visible = True
                SaveAndSyncDivider.Visible = True
                SyncEnabledDiv.Visible = True
                SyncEnabledImage.Visible = True
            Else
                CheckPasswordButton.Visible = False
                SaveAndSyncButton.Visible = False
                SaveAndSyncDivider.Visible = False
                SyncEnabledDiv.Visible = False
                SyncEnabledImage.Visible = False
            End If

        Catch errExc As Exception
            ' False keeps the request running, so the Finally still disposes the table and control
            ' returns to PopulateFields.
            HttpContext.Current.Response.Redirect("/error/customerror.aspx", False)
        Finally
            dt.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Shows, hides and marks as required each form field according to the list's customisation
    ''' row, and adds up a page height from the visible fields. Without a row, a fixed default
    ''' layout applies and the height ends at the 300 minimum. The height goes to RadMultiPage1 and,
    ''' when the Notes tab shows, to the Notes page and its editor.
    ''' </summary>
    Public Sub ApplyFieldCustomisations()

        'Populating DataTables
        Dim intFieldHeightValue As Integer = 0
        Dim intFieldHeight As Integer = 35 'Used for calculating Page Height
        Dim dt As DataTable = New DataTable

        dt = cs_lib.QueryPasswordListCustomisations(Request.QueryString.Item("PasswordListID"))

        If dt.Rows.Count = 0 Then
            'Use Default Password List Settings

            'Populating Title Field Parameters in Password Details Tab
            TitleDiv.Visible = True

            'Populating Passwords Fields
            UserNameDiv.Visible = True
            ' UsernameVisible and PasswordVisible hold "True" or "False" as text; other methods
            ' convert them back to Boolean.
            UsernameVisible.Text = True
            UserName_Required.Visible = False
            UserName_RequiredFieldValidator.Enabled = False

            DescriptionDiv.Visible = True
            Description_Required.Visible = False
            Description_RequiredFieldValidator.Enabled = False

            GenericField1Div.Visible = False
            GenericField1_Required.Visible = False
            GenericField1_RequiredFieldValidator.Enabled = False

            GenericField2Div.Visible = False
            GenericField2_Required.Visible = False
            GenericField2_RequiredFieldValidator.Enabled = False

            GenericField3Div.Visible = False
            GenericField3_Required.Visible = False
            GenericField3_RequiredFieldValidator.Enabled = False

            AccountTypeDiv.Visible = False
            AccountType_Required.Visible = False
            AccountType_RequiredFieldValidator.Enabled = False

            URLDiv.Visible = True
            URL_Required.Visible = False
            URL_RequiredFieldValidator.Enabled = False

            PasswordDiv.Visible = True
            PasswordVisible.Text = True
            Password_Required.Visible = False
            Password_RequiredFieldValidator.Enabled = False
            ' With no customisation row, the password and confirm boxes aren't compared.
            CompareValidator1.Enabled = False

            ConfirmPasswordDiv.Visible = True
            ConfirmPassword_Required.Visible = False
            ConfirmPassword_RequiredFieldValidator.Enabled = False

            PasswordStrengthDiv.Visible = True

            ExpiryDateDiv.Visible = True
            ExpiryDate_Required.Visible = False
            ExpiryDate_RequiredFieldValidator.Enabled = False

            NotesDiv.Visible = True
            Notes_Required.Visible = False
            Notes_RequiredFieldValidator.Enabled = False

        Else

            'Used for showing or hiding Field Names, and setting Generic Field Labels
            Dim dr As DataRow

            For Each dr In dt.Rows

                'Populating Title Field Parameters in Password Details Tab
                TitleDiv.Visible = True
                ' Each row restarts the total at 115 (35 plus 80), so with several rows only the
                ' last row's total is kept.
                intFieldHeightValue = intFieldHeight + 80 'This one is set higher, as it includes the function buttons etc.

                'Populating Data Fields
                UserNameDiv.Visible = dr.Item("UserName_Visible")
                UsernameVisible.Text = dr.Item("UserName_Visible")
                UserName_Required.Visible = dr.Item("UserName_Required")
                UserName_RequiredFieldValidator.Enabled = dr.Item("UserName_Required")
                If dr.Item("UserName_Visible") = True Then
                    intFieldHeightValue = intFieldHeightValue + intFieldHeight
                End If

                DescriptionDiv.Visible = dr.Item("Description_Visible")
                Description_Required.Visible = dr.Item("Description_Required")
                Description_RequiredFieldValidator.Enabled = dr.Item("Description_Required")
                If dr.Item("Description_Visible") = True Then
                    intFieldHeightValue = intFieldHeightValue + intFieldHeight
                End If

                GenericField1Div.Visible = dr.Item("GenericField1_Visible")
                GenericField1_Required.Visible = dr.Item("GenericField1_Required")
                GenericField1_RequiredFieldValidator.Enabled = dr.Item("GenericField1_Required")
                If dr.Item("GenericField1_Visible") = True Then
                    intFieldHeightValue = intFieldHeightValue + intFieldHeight
                End If

                GenericField2Div.Visible = dr.Item("GenericField2_Visible")
                GenericField2_Required.Visible = dr.Item("GenericField2_Required")
                GenericField2_RequiredFieldValidator.Enabled = dr.Item("GenericField2_Required")
                If dr.Item("GenericField2_Visible") = True Then
                    intFieldHeightValue = intFieldHeightValue + intFieldHeight
                End If

                GenericField3Div.Visible = dr.Item("GenericField3_Visible")
                GenericField3_Required.Visible = dr.Item("GenericField3_Required")
                GenericField3_RequiredFieldValidator.Enabled = dr.Item("GenericField3_Required")
                If dr.Item("GenericField3_Visible") = True Then
                    intFieldHeightValue = intFieldHeightValue + intFieldHeight
                End If

                AccountTypeDiv.Visible = dr.Item("AccountType_Visible")
                AccountType_Required.Visible = dr.Item("AccountType_Required")
                ' The account-type validator is enabled only when the field is both visible and
                ' required, so a hidden combo box can't block the form.
                If dr.Item("AccountType_Visible") = True Then
                    AccountType_RequiredFieldValidator.Enabled = dr.Item("AccountType_Required")
                Else
                    AccountType_RequiredFieldValidator.Enabled = False
                End If
                If dr.Item("AccountType_Visible") = True Then
                    intFieldHeightValue = intFieldHeightValue + intFieldHeight
                End If

                URLDiv.Visible = dr.Item("URL_Visible")
                URL_Required.Visible = dr.Item("URL_Required")
                URL_RequiredFieldValidator.Enabled = dr.Item("URL_Required")
                If dr.Item("URL_Visible") = True Then
                    intFieldHeightValue = intFieldHeightValue + intFieldHeight
                End If

                'Populating Passwords Fields
                PasswordDiv.Visible = dr.Item("Password_Visible")
                PasswordVisible.Text = dr.Item("Password_Visible")
                Password_Required.Visible = dr.Item("Password_Required")
                Password_RequiredFieldValidator.Enabled = dr.Item("Password_Required")
                ' The password/confirm comparison runs exactly when the password is visible.
                CompareValidator1.Enabled = dr.Item("Password_Visible")

                ConfirmPasswordDiv.Visible = dr.Item("Password_Visible")
                ConfirmPassword_Required.Visible = dr.Item("Password_Required")
                ConfirmPassword_RequiredFieldValidator.Enabled = dr.Item("Password_Required")

                If dr.Item("Password_Visible") = True Then
                    ' Password and confirm together add 120. With username, description, URL,
                    ' expiry and password visible, the total is 115 + 4 × 35 + 120 = 375.
                    intFieldHeightValue = intFieldHeightValue + 120
                Else
                    PasswordStrengthDiv.Visible = False
                    PasswordComplianceStrengthDiv.Visible = False
                    StrengthStatusDiv.Visible = False
                    line1.Visible = False
                    line2.Visible = False
                End If

                ' This runs after the Password_Visible block and sets PasswordStrengthDiv and
                ' PasswordComplianceStrengthDiv again, keeping them off whenever the password is hidden.
                If dr.Item("PasswordStrength_Visible") = False OrElse dr.Item("Password_Visible") = False Then
                    PasswordStrengthDiv.Visible = False
                    PasswordComplianceStrengthDiv.Visible = False
                    PasswordStrengthVisible.Text = False
                    ' The status label drops "Strength" when the strength meter is hidden.
                    StrengthStatus.Text = "Status:&nbsp;"
                Else
                    PasswordStrengthDiv.Visible = True
                    PasswordComplianceStrengthDiv.Visible = True
                    PasswordStrengthVisible.Text = True
                    StrengthStatus.Text = "Strength Status:&nbsp;"
                End If

                ExpiryDateDiv.Visible = dr.Item("ExpiryDate_Visible")
                ExpiryDate_Required.Visible = dr.Item("ExpiryDate_Required")
                ExpiryDate_RequiredFieldValidator.Enabled = dr.Item("ExpiryDate_Required")
                If dr.Item("ExpiryDate_Visible") = True Then
                    intFieldHeightValue = intFieldHeightValue + intFieldHeight
                End If

                NotesDiv.Visible = dr.Item("Notes_Visible")
                ' The Notes tab follows Notes_Visible, and the height code below checks this tab
                ' before sizing the Notes page.
                RadTabStrip1.FindTabByText("Notes").Visible = dr.Item("Notes_Visible")
                Notes_Required.Visible = dr.Item("Notes_Required")
                Notes_RequiredFieldValidator.Enabled = dr.Item("Notes_Required")

                'Populating Generic Fields Labels
                If dr.Item("GenericField1_Label").ToString = "" Then
                    GenericField1Label.Text = "Generic Field 1"
                Else
                    GenericField1Label.Text = dr.Item("GenericField1_Label")
                    GenericField1_RequiredFieldValidator.ErrorMessage = dr.Item("GenericField1_Label") & " is a required field"
                End If

                If dr.Item("GenericField2_Label").ToString = "" Then
                    GenericField2Label.Text = "Generic Field 2"
                Else
                    GenericField2Label.Text = dr.Item("GenericField2_Label")
                    GenericField2_RequiredFieldValidator.ErrorMessage = dr.Item("GenericField2_Label") & " is a required field"
                End If

                If dr.Item("GenericField3_Label").ToString = "" Then
                    GenericField3Label.Text = "Generic Field 3"
                Else
                    GenericField3Label.Text = dr.Item("GenericField3_Label")
                    GenericField3_RequiredFieldValidator.ErrorMessage = dr.Item("GenericField3_Label") & " is a required field"
                End If

            Next

        End If

        'Setting Minimum Page Height
        If intFieldHeightValue < 300 Then
            ' A total of 220 is raised to 300. The default path never adds to the total, so it
            ' always ends at 300.
            intFieldHeightValue = 300
        End If

        'If notes field is visible, set the height for the Notes Page View
        If RadTabStrip1.FindTabByText("Notes").Visible = True Then
            RadMultiPage1.FindPageViewByID("NotesPage").Height = intFieldHeightValue
            ' The editor is 40 smaller than its page view, so a total of 375 gives an editor
            ' height of 335.
            RadEditor1.Height = intFieldHeightValue - 40
        End If

        'Setting Password Div Height Values
        RadMultiPage1.Height = intFieldHeightValue

        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Scores the password with the session's policy rules through cs_lib.getPasswordStrength and
    ''' shows the matching image, pstrength0 to pstrength4. A score outside 0 to 4 leaves the image
    ''' URL empty.
    ''' </summary>
    Public Sub ShowInitialPasswordStrength(ByVal MyPassword As String)

        Dim strPasswordStrength As Integer = 0
        Dim strPasswordStrengthImageURL As String = ""
        strPasswordStrength = cs_lib.getPasswordStrength(MyPassword, Session("CalculationWeightings"), Session("PreferredPasswordLength"), Session("MinimumLowerCaseCharacters"), Session("MinimumNumericCharacters"), Session("MinimumSymbolCharacters"), Session("MinimumUpperCaseCharacters"), Session("RequiresUpperAndLowerCase"))

        Select Case strPasswordStrength
            Case 0
                strPasswordStrengthImageURL = "/images/pstrength0_l.png"
            Case 1
                strPasswordStrengthImageURL = "/images/pstrength1_l.png"
            Case 2
                strPasswordStrengthImageURL = "/images/pstrength2_l.png"
            Case 3
                strPasswordStrengthImageURL = "/images/pstrength3_l.png"
            Case 4
                strPasswordStrengthImageURL = "/images/pstrength4_l.png"
        End Select

        MainPasswordStrengthImage.ImageUrl = strPasswordStrengthImageURL

    End Sub

    ''' <summary>
    ''' Runs after Page_Load's postback branch. It resizes the combo box and icon for the new
    ''' selection and finds the domain-or-host field the same way QueryAccountTypes does. The
    ''' Windows sync controls show only when the selected item's text is "Windows" and the username,
    ''' account type and host field are all available.
    ''' </summary>
    Protected Sub ImageComboBox_SelectedIndexChanged(ByVal o As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles ImageComboBox.SelectedIndexChanged

        ' "-" is the empty choice: the box widens to 307 to take the space of the hidden icon.
        If ImageComboBox.SelectedValue = "-" Then
            ImageComboBox.Width = "307"
            NodeImage.Visible = False
        Else
            ImageComboBox.Width = "285"
            NodeImage.ImageUrl = ImageComboBox.SelectedItem.ImageUrl
            NodeImage.Visible = True
        End If

        If LCase(GenericField1Label.Text) = "domain or host" And GenericField1Div.Visible = True Then
            DomainorHostField.Value = "GenericField1"
        Else
            If LCase(GenericField2Label.Text) = "domain or host" And GenericField2Div.Visible = True Then
                DomainorHostField.Value = "GenericField2"
            Else
                If LCase(GenericField3Label.Text) = "domain or host" And GenericField3Div.Visible = True Then
                    DomainorHostField.Value = "GenericField3"
                End If
            End If
        End If

        ' Unlike QueryAccountTypes, this test uses the item text alone and doesn't compare the ID
        ' with "0".
        If ImageComboBox.SelectedItem.Text = "Windows" And UserNameDiv.Visible = True And AccountTypeDiv.Visible = True And Not DomainorHostField.Value = "" Then
            CheckPasswordButton.Visible = True
            SaveAndSyncButton.Visible = True
            SaveAndSyncDivider.Visible = True
            SyncEnabledDiv.Visible = True
            SyncEnabledImage.Visible = True
        Else
            CheckPasswordButton.Visible = False
            SaveAndSyncButton.Visible = False
            SaveAndSyncDivider.Visible = False
            SyncEnabledDiv.Visible = False
            SyncEnabledImage.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Clears the session access reason. It then returns to the list page for the view and calendar
    ''' entry points, or closes the dialog through the client Close_Window function.
    ''' </summary>
    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click

        Session.Item("AccessReason") = Nothing

        If Request.QueryString.Item("viewpassword") = "true" Or Request.QueryString.Item("nav") = "expcalendarview" Then
            Response.Redirect("viewpasswords.aspx?passwordlistid=" & Request.QueryString.Item("PasswordListID"))
        Else
            Dim strScript As String = "Close_Window();"
            ScriptManager.RegisterStartupScript(Me, Page.GetType(), "CloseWindow", strScript.ToString, True)
        End If

    End Sub

    ''' <summary>
    ''' Saves without account synchronisation. When the list prevents bad passwords and the session
    ''' value isn't 5, the typed password is checked against a freshly queried bad-password table. A
    ''' match alerts and stops; otherwise the chain continues with CheckPasswordReuseSettings.
    ''' </summary>
    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click

        If Session("PreventBadPasswordUse") = True And Not Session("BadPasswordStrengthIndicator") = 5 Then
            'Checking for Bad Passwords
            Dim badpassword As String
            ' A non-empty string from CheckForBadPasswords counts as a match.
            BadPasswordsDataTable = cs_lib.QueryBadPasswords(New String() {""})
            badpassword = cs_lib.CheckForBadPasswords(Password.Text, BadPasswordsDataTable)
            If badpassword <> "" Then
                RadAjaxManager1.Alert("A 'Bad Password' has been detected, and settings for this Password List are preventing you from saving the record. Please specify a different password.")
            Else
                CheckPasswordReuseSettings(False)
            End If
        Else
            CheckPasswordReuseSettings(False)
        End If

    End Sub

    ''' <summary>
    ''' Runs the same checks as SaveButton_Click, but asks for synchronisation only when the typed
    ''' password differs from OriginalPassword, since an unchanged password has nothing to push to
    ''' Windows.
    ''' </summary>
    Protected Sub StartSaveAndSync_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartSaveAndSync.Click

        ' Checked on the server: when SaveAndSyncButton's Enabled flag is False, a post from
        ' StartSaveAndSync only resets the progress image to the spacer and saves nothing.
        If SaveAndSyncButton.Enabled = False Then
            SaveAndSyncImage.ImageUrl = "~/images/spacer.gif"
            Exit Sub
        End If

        'Checking for Bad Passwords
        If Session("PreventBadPasswordUse") = True And Not Session("BadPasswordStrengthIndicator") = 5 Then

            Dim badpassword As String
            BadPasswordsDataTable = cs_lib.QueryBadPasswords(New String() {""})
            badpassword = cs_lib.CheckForBadPasswords(Password.Text, BadPasswordsDataTable)

            If badpassword <> "" Then
                SaveAndSyncImage.ImageUrl = "~/images/spacer.gif"
                RadAjaxManager1.Alert("A 'Bad Password' has been detected, and settings for this Password List are preventing you from saving the record. Please specify a different password.")
            Else

                If Not Password.Text = OriginalPassword.Text Then
                    CheckPasswordReuseSettings(True)
                Else
                    CheckPasswordReuseSettings(False)
                End If

            End If

        Else

            If Not Password.Text = OriginalPassword.Text Then
                CheckPasswordReuseSettings(True)
            Else
                CheckPasswordReuseSettings(False)
            End If

        End If

    End Sub

    ''' <summary>
    ''' First step of the save chain. Reuse is checked only when the password field is shown, the
    ''' password has changed and the list's PreventPasswordReuse isn't "0". In every other case
    ''' control goes straight to CheckMandatoryCompliance with the same sync flag.
    ''' </summary>
    Public Sub CheckPasswordReuseSettings(ByVal SyncPasswordChanges As Boolean)

        Dim PasswordHistoryIndicator As Integer = 0

        If PasswordVisible.Text = True Then
            If Not Password.Text = OriginalPassword.Text Then 'Only check for Password Reuse if the Password value has actually been changed.
                If Not Session("PreventPasswordReuse") = "0" Then 'Not Set to '0' or 'Never'. We are only Prevent Password Reuse if this option is set.
                    PasswordHistoryIndicator = cs_lib.OldPasswordMatch(Session("PreventPasswordReuse").ToString, Request.QueryString.Item("PasswordID"), Password.Text)
                    ' A result from cs_lib.OldPasswordMatch between 1 and one less than the
                    ' setting blocks the save, and the difference is the number of changes still
                    ' needed. With setting 5 and result 3, the alert asks for 2 more changes; with
                    ' result 4 it uses the singular '1' message. Zero, or a value at or above the
                    ' setting, lets the save go on.
                    If PasswordHistoryIndicator < Session("PreventPasswordReuse") And PasswordHistoryIndicator > 0 Then
                        If Session("PreventPasswordReuse") - PasswordHistoryIndicator = 1 Then
                            RadAjaxManager1.Alert("A Password Reuse setting of '" & Session("PreventPasswordReuse").ToString & "' is preventing you from using this Password again until '1' more change is made to the Password value.")
                        Else
                            RadAjaxManager1.Alert("A Password Reuse setting of '" & Session("PreventPasswordReuse").ToString & "' is preventing you from using this Password again until '" & Session("PreventPasswordReuse") - PasswordHistoryIndicator & "' more changes are made to the Password value.")
                        End If
                    Else
                        CheckMandatoryCompliance(SyncPasswordChanges)
                    End If
                Else
                    CheckMandatoryCompliance(SyncPasswordChanges)
                End If
            Else
                CheckMandatoryCompliance(SyncPasswordChanges)
            End If
        Else
            CheckMandatoryCompliance(SyncPasswordChanges)
        End If

    End Sub

    ''' <summary>
    ''' Second step of the save chain. When compliance is mandatory and the password shows, a score
    ''' below the required level, or BadPasswordFound reading "True", stops the save. It then shows
    ''' the score's image, alerts with the required level's name and restarts the client compliance
    ''' check; otherwise SavePassword runs.
    ''' </summary>
    Public Sub CheckMandatoryCompliance(ByVal SyncPasswordChanges As Boolean)

        ' Line breaks are removed from the notes whatever the outcome, so the editor shows the
        ' notes without them even when the save is rejected.
        RadEditor1.Content = RadEditor1.Content.Replace(vbLf, "").Replace(vbCr, "")

        Dim PasswordStrengthIndicator As Integer = 0
        Dim PasswordStrengthImage As String = ""
        Dim PasswordStrengthTextCompliance As String = ""
        Dim PasswordStrengthCompliance As Integer = 0

        ' ComplianceMandatory is compared as text with True, which VB converts, so "True" matches.
        If Session("ComplianceMandatory").ToString = True And PasswordVisible.Text = True Then
            PasswordStrengthIndicator = cs_lib.getPasswordStrength(Password.Text, Session("CalculationWeightings"), Session("PreferredPasswordLength"), Session("MinimumLowerCaseCharacters"), Session("MinimumNumericCharacters"), Session("MinimumSymbolCharacters"), Session("MinimumUpperCaseCharacters"), Session("RequiresUpperAndLowerCase"))
            PasswordStrengthCompliance = Session("PasswordStrengthCompliance")
            ' Example: required level 3 and score 2 show pstrength2_l.png, and the alert names
            ' "Strong".
            If PasswordStrengthIndicator < PasswordStrengthCompliance Or BadPasswordFound.Text = "True" Then
                Select Case PasswordStrengthIndicator
                    Case 0
                        PasswordStrengthImage = "/images/pstrength0_l.png"
                    Case 1
                        PasswordStrengthImage = "/images/pstrength1_l.png"
                    Case 2
                        PasswordStrengthImage = "/images/pstrength2_l.png"
                    Case 3
                        PasswordStrengthImage = "/images/pstrength3_l.png"
                    Case 4
                        PasswordStrengthImage = "/images/pstrength4_l.png"
                End Select
                Select Case PasswordStrengthCompliance
                    Case 0
                        PasswordStrengthTextCompliance = "Very Poor"
                    Case 1
                        PasswordStrengthTextCompliance = "Poor"
                    Case 2
                        PasswordStrengthTextCompliance = "Average"
                    Case 3
                        PasswordStrengthTextCompliance = "Strong"
                    Case 4
                        PasswordStrengthTextCompliance = "Excellent"
                End Select
                MainPasswordStrengthImage.ImageUrl = PasswordStrengthImage
                RadAjaxManager1.Alert("Mandatory Password Strength Compliance of '" & PasswordStrengthTextCompliance & "' has not met. Please use a stronger Password.")
                Dim strScriptCheckCompliance As String = "BeginPasswordCheckCompliance();"
                ScriptManager.RegisterStartupScript(Me, Page.GetType(), "ComplianceCheck", strScriptCheckCompliance.ToString, True)
            Else
                SavePassword(SyncPasswordChanges)
            End If
        Else
            SavePassword(SyncPasswordChanges)
        End If
    End Sub

    ''' <summary>
    ''' Last step of the save chain. When the password has changed and sync was asked for, it first
    ''' sets the password on the Windows account through SynchronizeAccount, and stops if that fails
    ''' or the host value is blank. It then writes this record, or every record sharing its LinkID,
    ''' through cs_lib.UpdatePassword, clears the access reason and leaves the page. Any exception
    ''' redirects to the error page without ending the request.
    ''' </summary>
    Private Sub SavePassword(ByVal SyncPasswordChanges As Boolean)

        Dim strAuditDescription As String
        Dim strAuditDescriptionOrig As String
        Dim strDomainorHost As String
        Dim strOriginalAuditTitle As String
        Dim strOriginalAuditDescription As String
        Dim strOriginalAuditUsername As String
        Dim GoodToGo As Boolean
        GoodToGo = True

        Try

            If Not OriginalPassword.Text = Password.Text Then
                If SyncPasswordChanges = True Then
                    strDomainorHost = ""
                    ' With no domain-or-host field known, sync is skipped and GoodToGo stays True,
                    ' so the save still goes ahead.
                    If Not DomainorHostField.Value = "" Then
                        Select Case DomainorHostField.Value
                            Case "GenericField1"
                                strDomainorHost = GenericField1.Text
                            Case "GenericField2"
                                strDomainorHost = GenericField2.Text
                            Case "GenericField3"
                                strDomainorHost = GenericField3.Text
                        End Select

                        If strDomainorHost = "" Then
                            RadAjaxManager1.Alert("Domain or Host field cannot be blank.")
                            GoodToGo = False
                        Else
                            ' cs_lib.QueryIfADDomain chooses between the LDAP domain path and the
                            ' WinNT local path of SynchronizeAccount.
                            If cs_lib.QueryIfADDomain(strDomainorHost) = True Then
                                GoodToGo = SynchronizeAccount("Domain", strDomainorHost)
                            Else
                                GoodToGo = SynchronizeAccount("Local", strDomainorHost)
                            End If
                        End If
                    End If
                End If
                If GoodToGo = True Then
                    ' Reached only for a changed password. When the record's access is set to
                    ' expire on a change, access is removed and a reset is recommended through
                    ' cs_lib.
                    If cs_lib.QueryAccessExpiresOnPasswordChange(Request.QueryString.Item("PasswordID")) = True Then
                        cs_lib.RemovePasswordAccess("", Request.QueryString.Item("PasswordID"), Title_Field.Text, Request.QueryString.Item("PasswordListID"), Session("PasswordList"), "", "")
                        cs_lib.RecommendPasswordReset(Request.QueryString.Item("PasswordListID"), Request.QueryString.Item("PasswordID"), Session("PasswordList"), Title_Field.Text)
                    End If
                    ' An existing expiry date moves to today plus ResetExpiryDate days, so a
                    ' setting of 90 gives a date 90 days from today. No date, or a setting of 0,
                    ' leaves the date as chosen in the picker.
                    If Raddatepicker1.DbSelectedDate <> Nothing And Session.Item("ResetExpiryDate") <> 0 Then
                        Raddatepicker1.DbSelectedDate = Now.Date.AddDays(Session.Item("ResetExpiryDate"))
                    End If
                End If
            End If

            If GoodToGo = True Then
                ' A non-empty LinkID marks a linked record. Every record with that LinkID, in any
                ' list, receives the same field values, each under its own list name and ID;
                ' without one, only this record is updated.
                If Not LinkID.Text = "" Then
                    Dim strQuery As String = ""
                    Dim strBuffer As String = ""
                    Dim [cInt] As Integer = 0
                    ' The configured connection string gets a Provider entry in front, which
                    ' OleDbConnection needs.
                    Dim conn As OleDbConnection = New OleDbConnection("Provider=SQLOLEDB;" & System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    Dim cmd As OleDbCommand = New OleDbCommand(strQuery, conn)
                    Dim dr As OleDbDataReader = Nothing

                    Try
                        conn.Open()
                        strQuery = "SELECT Passwords.PasswordID, Passwords.Title, PasswordLists.PasswordList, Passwords.PasswordListID "
                        strQuery = strQuery & "FROM [Passwords] "
                        strQuery = strQuery & "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                        ' OleDb binds ? placeholders by position, so the parameter name given
                        ' below plays no part in matching it.
                        strQuery = strQuery & "WHERE (Passwords.LinkID = ?)"
                        cmd = New OleDbCommand(strQuery, conn)
                        cmd.Parameters.AddWithValue("LinkID", LinkID.Text)
                        dr = cmd.ExecuteReader()

                        If dr.HasRows Then
                            While dr.Read
                                ' An account type of "-" or an empty value is saved as 0.
                                If Not ImageComboBox.SelectedValue = "-" And Not ImageComboBox.SelectedValue = "" Then  'Update to new AccountTypeID, if a new AccountTypeID is selected.
                                    ' Left keeps the first 8000 characters, so 9000 characters of
                                    ' notes save as 8000 and shorter notes save whole.
                                    cs_lib.UpdatePassword(dr("PasswordID"), Title_Field.Text, Username.Text, Description.Text, GenericField1.Text, GenericField2.Text, GenericField3.Text, ImageComboBox.SelectedValue, Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, AllowExport.Checked, dr("PasswordList"), dr("PasswordListID"), True)
                                Else
                                    cs_lib.UpdatePassword(dr("PasswordID"), Title_Field.Text, Username.Text, Description.Text, GenericField1.Text, GenericField2.Text, GenericField3.Text, 0, Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, AllowExport.Checked, dr("PasswordList"), dr("PasswordListID"), True)
                                End If
                            End While
                        End If
                    Finally
                        ' The reader, command and connection are released even if an update
                        ' throws.
                        If dr IsNot Nothing Then dr.Dispose()
                        cmd.Dispose()
                        conn.Dispose()
                    End Try

                Else
                    If Not ImageComboBox.SelectedValue = "-" And Not ImageComboBox.SelectedValue = "" Then  'Update to new AccountTypeID, if a new AccountTypeID is selected.

                        cs_lib.UpdatePassword(Request.QueryString.Item("PasswordID"), Title_Field.Text, Username.Text, Description.Text, GenericField1.Text, GenericField2.Text, GenericField3.Text, ImageComboBox.SelectedValue, Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, AllowExport.Checked, Session.Item("PasswordList"), Request.QueryString.Item("PasswordListID"), True)

                    Else

                        cs_lib.UpdatePassword(Request.QueryString.Item("PasswordID"), Title_Field.Text, Username.Text, Description.Text, GenericField1.Text, GenericField2.Text, GenericField3.Text, 0, Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, AllowExport.Checked, Session.Item("PasswordList"), Request.QueryString.Item("PasswordListID"), True)

                    End If
                End If

                ' Clearing the reason after a save keeps it out of later audit texts built in this
                ' session.
                Session.Item("AccessReason") = Nothing

                If Request.QueryString.Item("viewpassword") = "true" Or Request.QueryString.Item("nav") = "expcalendarview" Then
                    ' False lets the request complete normally instead of ending it here.
                    Response.Redirect("viewpasswords.aspx?passwordlistid=" & Request.QueryString.Item("PasswordListID"), False)
                Else
                    ' Close_Window gets 'True' after a save, while CancelButton_Click calls it
                    ' with no argument.
                    Dim strScript As String = "Close_Window('True');"
                    ScriptManager.RegisterStartupScript(Me, Page.GetType(), "CloseWindow", strScript.ToString, True)
                End If

            End If

        Catch errExc As Exception
            HttpContext.Current.Response.Redirect("/error/customerror.aspx", False)
        End Try

    End Sub

    ''' <summary>
    ''' Toggles both password boxes between hidden and plain text, copying the current values into
    ''' the value attribute each time because Password mode doesn't render Text. Only a switch to
    ''' plain text writes a "Password Viewed" audit entry and notifies subscribers. Both directions
    ''' restart the client compliance check.
    ''' </summary>
    Protected Sub VisibilityButton_Click(sender As Object, e As ImageClickEventArgs) Handles VisibilityButton.Click

        Dim strAuditDescription As String
        Dim strScriptCheckCompliance As String

        'Update Audit Log to show Password is being displayed.
        Dim strViewedMessageTitle As String
        Dim strViewedMessageDescription As String
        Dim strViewedMessageUsername As String
        Dim strViewedDetails As String = ""

        strViewedMessageTitle = Title_Field.Text
        strViewedMessageDescription = Description.Text
        strViewedMessageUsername = Username.Text
        strViewedDetails = ""

        If Password.TextMode = TextBoxMode.SingleLine Then

            Password.TextMode = TextBoxMode.Password
            ConfirmPassword.TextMode = TextBoxMode.Password
            VisibilityButton.ImageUrl = "~/images/zoomin.png"

            Password.Attributes.Add("value", Password.Text)
            ConfirmPassword.Attributes.Add("value", ConfirmPassword.Text)

            Password.Focus()
        Else

            Password.TextMode = TextBoxMode.SingleLine
            ConfirmPassword.TextMode = TextBoxMode.SingleLine
            VisibilityButton.ImageUrl = "~/images/zoomout.png"

            Password.Attributes.Add("value", Password.Text)
            ConfirmPassword.Attributes.Add("value", ConfirmPassword.Text)

            strAuditDescription = ""

            ' Same wording and reason suffix as the view entry in Page_Load.
            strAuditDescription = System.Web.HttpContext.Current.Session.Item("FirstName") & " " & System.Web.HttpContext.Current.Session.Item("Surname") & " (" & System.Web.HttpContext.Current.Session.Item("UserID") & ") viewed the password for '" & Title_Field.Text & "' (" & Session.Item("PasswordList") & "). "
            strViewedDetails = "(Title = " & strViewedMessageTitle
            If strViewedMessageUsername <> "" Then
                strViewedDetails = strViewedDetails & ", Username = " & strViewedMessageUsername
            End If
            If strViewedMessageDescription <> "" Then
                strViewedDetails = strViewedDetails & ", Description = " & strViewedMessageDescription
            End If
            strAuditDescription = strAuditDescription & strViewedDetails & ")."
            If Session.Item("AccessReason") <> "" Then
                strAuditDescription += " Reason: " & Session.Item("AccessReason")
                If Right(Session.Item("AccessReason"), 1) <> "." Then strAuditDescription = strAuditDescription + "."
            End If

            cs_lib.NotifySubscribers("Password Viewed", Request.QueryString.Item("PasswordListID"), Me.Session("PasswordList"), Request.QueryString.Item("PasswordID"), Title_Field.Text)
            cs_lib.AddAuditing("Password Viewed", strAuditDescription, Request.QueryString.Item("PasswordListID"), Request.QueryString.Item("PasswordID"))

            Password.Focus()

        End If

        strScriptCheckCompliance = "BeginPasswordCheckCompliance();"
        ScriptManager.RegisterStartupScript(Me, Page.GetType(), "ComplianceCheck", strScriptCheckCompliance.ToString, True)

    End Sub

    ''' <summary>
    ''' On the first load, copies the list's password generator options into hidden form controls.
    ''' GeneratePasswordButton_Click then reads them on a later postback without querying again. No
    ''' row redirects to the not-found page.
    ''' </summary>
    Private Sub PopulateHiddenPasswordGeneratorFields()

        Dim dt As New DataTable
        dt = cs_lib.QueryPasswordGeneratorOptions(Session.Item("PasswordGeneratorID").ToString)

        If dt.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            Dim dr As DataRow

            For Each dr In dt.Rows

                PG_IncludeAlphaSpecial.Checked = dr.Item("PG_IncludeAlphaSpecial")
                PG_IncludeWordPhrases.Checked = dr.Item("PG_IncludeWordPhrases")
                MinLength.Text = dr.Item("PG_MinLength").ToString
                MaxLength.Text = dr.Item("PG_MaxLength").ToString
                ' Checked is given text such as "True", which VB converts to Boolean.
                LowerCaseChars.Checked = dr.Item("PG_LowerCaseChars").ToString
                UpperCaseChars.Checked = dr.Item("PG_UpperCaseChars").ToString
                NumberChars.Checked = dr.Item("PG_NumericChars").ToString
                IncludeHigherAlphaRatio.Checked = dr.Item("PG_HigherAlphaRatio").ToString
                IncludeAmbiguousChars.Checked = dr.Item("PG_AmbiguousChars").ToString
                IncludeSpecialChars.Checked = dr.Item("PG_SpecialChars").ToString
                SpecialChars.Text = dr.Item("PG_SpecialCharsText").ToString
                IncludeBrackets.Checked = dr.Item("PG_BracketChars").ToString
                BracketChars.Text = dr.Item("PG_BracketCharsText").ToString
                PG_NumberOfWords.Text = dr.Item("PG_NumberOfWords").ToString()
                PG_MaximumWordLength.Text = dr.Item("PG_MaximumWordLength").ToString()
                PG_PrefixAppendWords.Text = dr.Item("PG_PrefixAppendWords").ToString()
                PG_SeparateWordsWith.Text = dr.Item("PG_SeparateWordsWith").ToString()

            Next
        End If

        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Makes a password with RandomPassword.Generate from the hidden generator options and puts it
    ''' into both boxes and the copy control, then restarts the client compliance check. Nothing is
    ''' saved until a save button is used.
    ''' </summary>
    Protected Sub GeneratePasswordButton_Click(sender As Object, e As ImageClickEventArgs) Handles GeneratePasswordButton.Click

        Dim strScriptCheckCompliance As String
        Dim GeneratedPassword As String = ""
        GeneratedPassword = RandomPassword.Generate(PG_IncludeAlphaSpecial.Checked, PG_IncludeWordPhrases.Checked, MinLength.Text, MaxLength.Text, LowerCaseChars.Checked, UpperCaseChars.Checked, NumberChars.Checked, IncludeHigherAlphaRatio.Checked, IncludeAmbiguousChars.Checked, IncludeSpecialChars.Checked, SpecialChars.Text, IncludeBrackets.Checked, BracketChars.Text, PG_NumberOfWords.Text, PG_MaximumWordLength.Text, PG_PrefixAppendWords.Text, PG_SeparateWordsWith.Text)

        ' Plain-text boxes take the value through Text. Password-mode boxes don't render Text, so
        ' the value attribute is set instead.
        If Password.TextMode = TextBoxMode.SingleLine Then

            Password.Text = GeneratedPassword
            ConfirmPassword.Text = GeneratedPassword
            CopyClipboard.Attributes("PasswordValue") = GeneratedPassword
            Password.Focus()

        Else

            Password.Attributes.Add("value", GeneratedPassword)
            ConfirmPassword.Attributes.Add("value", GeneratedPassword)
            CopyClipboard.Attributes("PasswordValue") = GeneratedPassword
            Password.Focus()

        End If

        strScriptCheckCompliance = "BeginPasswordCheckCompliance();"
        ScriptManager.RegisterStartupScript(Me, Page.GetType(), "ComplianceCheck", strScriptCheckCompliance.ToString, True)

    End Sub

    ''' <summary>
    ''' Writes an audit entry when the client reports a copy to the clipboard, then asks the top
    ''' window to clear the clipboard through initiateClipboardClear.
    ''' </summary>
    Protected Sub AddAuditLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddAuditLink.Click

        Dim strClearClipboard As String
        Dim strAddAuditMessage As String = ""
        Dim strAuditDescription As String = ""
        Dim strMessageArray() As String
        Dim strFieldName As String = ""
        Dim strMessageTitle As String
        Dim strMessageDescription As String
        Dim strMessageUsername As String
        Dim strAuditDetails As String = ""

        strMessageTitle = Title_Field.Text
        strMessageDescription = Description.Text
        strMessageUsername = Username.Text
        strAuditDetails = ""
        ' hiddenPasswordField holds parts separated by "¿", and only the first part, the field
        ' name, is used. "Password" logs a password copy and notifies subscribers. Any other name,
        ' an empty one included, is logged as a UserName copy without a notification.
        strMessageArray = hiddenPasswordField.Value.ToString.Split("¿")
        strFieldName = strMessageArray(0)

        If strFieldName = "Password" Then
            strAddAuditMessage = "Password Copied to Clipboard"
            strAuditDescription = System.Web.HttpContext.Current.Session.Item("FirstName") & " " & System.Web.HttpContext.Current.Session.Item("Surname") & " (" & System.Web.HttpContext.Current.Session.Item("UserID") & ") copied the password for '" & Title_Field.Text & "' (" & Session.Item("PasswordList") & ") to the clipboard. "
            strAuditDetails = "(Title = " & strMessageTitle
            If strMessageUsername <> "" Then
                strAuditDetails = strAuditDetails & ", Username = " & strMessageUsername
            End If
            If strMessageDescription <> "" Then
                strAuditDetails = strAuditDetails & ", Description = " & strMessageDescription
            End If
            strAuditDescription = strAuditDescription & strAuditDetails & ")."
            cs_lib.NotifySubscribers("Password Copied To Clipboard", Request.QueryString.Item("PasswordListID"), Me.Session("PasswordList"), Request.QueryString.Item("PasswordID"), Title_Field.Text)
        Else
            strAddAuditMessage = "UserName Copied to Clipboard"
            strAuditDescription = System.Web.HttpContext.Current.Session.Item("FirstName") & " " & System.Web.HttpContext.Current.Session.Item("Surname") & " (" & System.Web.HttpContext.Current.Session.Item("UserID") & ") copied the UserName for '" & Title_Field.Text & "' (" & Session.Item("PasswordList") & ") to the clipboard. "
            strAuditDetails = "(Title = " & strMessageTitle
            If strMessageUsername <> "" Then
                strAuditDetails = strAuditDetails & ", Username = " & strMessageUsername
            End If
            If strMessageDescription <> "" Then
                strAuditDetails = strAuditDetails & ", Description = " & strMessageDescription
            End If
            strAuditDescription = strAuditDescription & strAuditDetails & ")."
        End If

        ' The access reason is appended the same way as in the other audit texts.
        If Session.Item("AccessReason") <> "" Then
            strAuditDescription += " Reason: " & Session.Item("AccessReason")
            If Right(Session.Item("AccessReason"), 1) <> "." Then strAuditDescription = strAuditDescription + "."
        End If

        cs_lib.AddAuditing(strAddAuditMessage, strAuditDescription, Request.QueryString.Item("PasswordListID"), Request.QueryString.Item("PasswordID"))

        strClearClipboard = "top.initiateClipboardClear();"
        ScriptManager.RegisterStartupScript(Me, Page.GetType(), "ClearClipboard", strClearClipboard.ToString, True)

    End Sub

    ''' <summary>
    ''' Loads the bad-password rows into BadPasswordsDataTable and, through the loop below, into the
    ''' hidden BadPasswords text. Page_Load calls it on the first load and on the ImageComboBox
    ''' postback.
    ''' </summary>
    Public Sub QueryBadPasswords()

        Dim MyPassword As String = ""

        BadPasswordsDataTable = cs_lib.QueryBadPasswords(New String() {""})

        If BadPasswordsDataTable.Rows.Count = 0 Then
        Else
            Dim dr As DataRow

            BadPasswords.Text = ""
            For Each dr In BadPasswordsDataTable.Rows
                ' Each entry, the last included, is followed by "¿", so "abc" and "def" give
                ' "abc¿def¿". The text is rebuilt from the rows. An empty result leaves it
                ' unchanged.
                BadPasswords.Text += dr.Item("BadPassword") + "¿"
            Next
        End If

    End Sub

    ''' <summary>
    ''' Finds the domain-or-host value the same way SavePassword does and checks the typed username
    ''' and password against it through AuthenticateAccount. When no host field is known, nothing
    ''' happens; an empty host value is passed on as it stands.
    ''' </summary>
    Protected Sub QueryADButton_Click(sender As Object, e As EventArgs) Handles QueryADButton.Click

        Dim strDomainorHost As String = ""

        If Not DomainorHostField.Value = "" Then
            Select Case DomainorHostField.Value
                Case "GenericField1"
                    strDomainorHost = GenericField1.Text
                Case "GenericField2"
                    strDomainorHost = GenericField2.Text
                Case "GenericField3"
                    strDomainorHost = GenericField3.Text
            End Select

            If cs_lib.QueryIfADDomain(strDomainorHost) = True Then
                AuthenticateAccount("Domain", strDomainorHost)
            Else
                AuthenticateAccount("Local", strDomainorHost)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Checks whether a domain (LDAP path) or a local Windows machine (WinNT path) accepts the
    ''' typed username and password, binding with those same credentials. The result is shown
    ''' through the check button's image and the client ShowVerifyStatus function. Any exception
    ''' counts as not valid.
    ''' </summary>
    Public Sub AuthenticateAccount(ByVal DomainOrLocal As String, ByVal DomainorHost As String)

        Dim IsAccountValid As Boolean
        Dim PrincipalContextSource As String = ""
        Dim PrincipalContextIdentity As String = ""
        Dim PrincipalContextUsername As String = ""
        Dim entry As DirectoryEntry = Nothing
        Dim searcher As DirectorySearcher = Nothing
        Dim user As Global.System.DirectoryServices.DirectoryEntry = Nothing
        IsAccountValid = False

        Try
            If DomainOrLocal = "Domain" Then
                PrincipalContextSource = "LDAP://"
            Else
                PrincipalContextSource = "WinNT://"
            End If
            ' Host and username are joined by a backslash and lower-cased, so host "CORP" and user
            ' "Admin" give corp\admin.
            PrincipalContextIdentity = LCase(DomainorHost & "\" & Username.Text)
            PrincipalContextUsername = Username.Text

            ' DirectoryEntry binds on first use, so wrong credentials surface at the search or
            ' lookup below and end in the Catch.
            entry = New DirectoryEntry(PrincipalContextSource & DomainorHost, PrincipalContextIdentity, Password.Text, AuthenticationTypes.Secure)

            If DomainOrLocal = "Domain" Then
                searcher = New DirectorySearcher(entry)
                ' The username is escaped before it goes into the filter, so characters such as *
                ' or ( are matched as plain characters.
                searcher.Filter = "(SAMAccountName=" & EscapeLdapFilterValue(Username.Text) & ")"
                Dim res As Global.System.DirectoryServices.SearchResult
                searcher.PropertiesToLoad.Add("cn")
                ' The account counts as valid when a search run under these credentials finds it.
                res = searcher.FindOne
                If res Is Nothing Then
                    IsAccountValid = False
                Else
                    IsAccountValid = True
                End If
                res = Nothing
                searcher.Dispose()
                searcher = Nothing
            Else
                Dim isEntityThere As Global.System.DirectoryServices.DirectoryEntries = entry.Children()
                ' On a local machine, the account is looked up by name among the children of the
                ' WinNT entry.
                user = isEntityThere.Find(PrincipalContextUsername)
                If Not user.Username = "" Then
                    IsAccountValid = True
                Else
                    IsAccountValid = False
                End If
                user.Close()
                user = Nothing
                isEntityThere = Nothing
            End If

            entry.Close()
            entry = Nothing

        Catch ex As Exception
            IsAccountValid = False
        Finally
            If user IsNot Nothing Then user.Close()
            If searcher IsNot Nothing Then searcher.Dispose()
            If entry IsNot Nothing Then entry.Close()
        End Try

        If IsAccountValid = True Then
            CheckPasswordButton.ImageUrl = "~/images/checkpassword_ok.png"
            Dim strScript As String = "ShowVerifyStatus('Username and Password matches');"
            ScriptManager.RegisterStartupScript(Me, Page.GetType(), "ShowMessage", strScript.ToString, True)
        Else
            CheckPasswordButton.ImageUrl = "~/images/checkpassword_error.png"
            Dim strScript As String = "ShowVerifyStatus('Account not found, or Username/Password do not match');"
            ScriptManager.RegisterStartupScript(Me, Page.GetType(), "ShowMessage", strScript.ToString, True)
        End If

    End Sub

    ''' <summary>
    ''' Sets the Windows account's password to the typed password, binding with the stored
    ''' synchronisation account rather than the user's credentials. On success it writes a "Windows
    ''' Account Synchronization" audit entry and returns True. On any exception it alerts the
    ''' exception message and returns False. SavePassword saves the record only when this returns
    ''' True.
    ''' </summary>
    Public Function SynchronizeAccount(ByVal DomainOrLocal As String, ByVal DomainorHost As String) As Boolean

        Dim PrincipalContextSource As String = ""
        Dim PrincipalContextIdentity As String = ""
        Dim PrincipalContextUsername As String = ""
        Dim IsAccountValid As Boolean = False
        Dim WindowsSyncUsername As String = ""
        Dim WindowsSyncPassword As String = ""
        Dim entry As DirectoryEntry = Nothing
        Dim searcher As DirectorySearcher = Nothing
        Dim yo As DirectoryEntry = Nothing
        Dim user As Global.System.DirectoryServices.DirectoryEntry = Nothing

        Try
            Dim dt As DataTable
            Dim dr As DataRow
            dt = New DataTable
            dt = cs_lib.QueryWindowsSyncAccountDetails()

            ' With several rows, the last one supplies the credentials; with none, both stay
            ' empty.
            For Each dr In dt.Rows
                WindowsSyncUsername = dr.Item("WindowsSyncUserID").ToString
                WindowsSyncPassword = dr.Item("WindowsSyncPassword").ToString
            Next
            dt.Dispose()

            If DomainOrLocal = "Domain" Then
                PrincipalContextSource = "LDAP://"
            Else
                PrincipalContextSource = "WinNT://"
            End If

            PrincipalContextIdentity = LCase(DomainorHost & "\" & Username.Text)
            PrincipalContextUsername = Username.Text

            entry = New DirectoryEntry(PrincipalContextSource & DomainorHost, WindowsSyncUsername, WindowsSyncPassword, AuthenticationTypes.Secure)

            If DomainOrLocal = "Domain" Then
                searcher = New DirectorySearcher(entry)
                searcher.Filter = "(SAMAccountName=" & EscapeLdapFilterValue(Username.Text) & ")"
                Dim res As Global.System.DirectoryServices.SearchResult
                searcher.PropertiesToLoad.Add("cn")
                res = searcher.FindOne
                ' FindOne returns Nothing when no account matches; GetDirectoryEntry then throws,
                ' and the Catch reports the failure.
                yo = res.GetDirectoryEntry()
                yo.AuthenticationType = AuthenticationTypes.Secure
                Dim passParms(0) As Object
                passParms(0) = Password.Text
                ' SetPassword is invoked with the typed password as its only argument, and
                ' IsAccountValid is set only after it returns.
                yo.Invoke("SetPassword", passParms)
                IsAccountValid = True
                Dim strAuditMessage As String = ""
                strAuditMessage = System.Web.HttpContext.Current.Session.Item("FirstName") & " " & System.Web.HttpContext.Current.Session.Item("Surname") & " (" & System.Web.HttpContext.Current.Session.Item("UserID") & ") synchronized the password for '" & Title_Field.Text & "' (" & Session.Item("PasswordList") & ") with the Active Directory domain '" & DomainorHost & "'."
                cs_lib.AddAuditing("Windows Account Synchronization", strAuditMessage, Request.QueryString.Item("PasswordListID"), Request.QueryString.Item("PasswordID"))
                yo.Close()
                yo = Nothing
                res = Nothing
                searcher.Dispose()
                searcher = Nothing
            Else
                Dim isEntityThere As Global.System.DirectoryServices.DirectoryEntries = entry.Children
                user = isEntityThere.Find(PrincipalContextUsername)
                ' The test is on the typed username: an empty one skips SetPassword and returns
                ' False.
                If Not PrincipalContextUsername = "" Then
                    user.AuthenticationType = AuthenticationTypes.Secure
                    Dim passParms(0) As Object
                    passParms(0) = Password.Text
                    user.Invoke("SetPassword", passParms)
                    IsAccountValid = True
                    Dim strAuditMessage As String = ""
                    strAuditMessage = System.Web.HttpContext.Current.Session.Item("FirstName") & " " & System.Web.HttpContext.Current.Session.Item("Surname") & " (" & System.Web.HttpContext.Current.Session.Item("UserID") & ") synchronized the password for '" & Title_Field.Text & "' (" & Session.Item("PasswordList") & ") with the Local Windows Server '" & DomainorHost & "'."
                    cs_lib.AddAuditing("Windows Account Synchronization", strAuditMessage, Request.QueryString.Item("PasswordListID"), Request.QueryString.Item("PasswordID"))
                Else
                    IsAccountValid = False
                End If

                user.Close()
                user = Nothing
                isEntityThere = Nothing
            End If

            entry.Close()
            entry = Nothing
            WindowsSyncUsername = Nothing
            WindowsSyncPassword = Nothing


        Catch ex As Exception
            IsAccountValid = False
            WindowsSyncUsername = Nothing
            WindowsSyncPassword = Nothing
            Dim strError As String
            strError = ex.Message
            RadAjaxManager1.Alert(strError)
        Finally
            If yo IsNot Nothing Then yo.Close()
            If user IsNot Nothing Then user.Close()
            If searcher IsNot Nothing Then searcher.Dispose()
            If entry IsNot Nothing Then entry.Dispose()
        End Try

        ' The progress image is reset whatever the outcome. A failure also shows an error through
        ' ShowVerifyStatus, in addition to any alert from the Catch.
        SaveAndSyncImage.ImageUrl = "~/images/spacer.gif"

        If IsAccountValid = False Then
            Dim strScript As String = "ShowVerifyStatus('Error - Check fields, Windows account policy settings or System Settings');"
            ScriptManager.RegisterStartupScript(Me, Page.GetType(), "ShowMessage", strScript.ToString, True)
        End If

        SynchronizeAccount = IsAccountValid

    End Function

    ''' <summary>
    ''' Escapes a value for use inside an LDAP search filter. The backslash is replaced first, so
    ''' the backslashes added by the later replacements aren't escaped again; "a*b" becomes a\2ab,
    ''' and Nothing becomes an empty string.
    ''' </summary>
    Private Function EscapeLdapFilterValue(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("\", "\5c").Replace("*", "\2a").Replace("(", "\28").Replace(")", "\29").Replace(vbNullChar, "\00")
    End Function

End Class
