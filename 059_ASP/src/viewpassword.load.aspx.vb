Imports System.Web
Imports System.Web.UI

Partial Public Class passwords_shared_viewpassword
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Everything that audits or notifies runs only on the first load, so postbacks never add a
    ''' second "Password Viewed" or "Password Screen Opened" entry.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim MessageBody As String
        Dim PasswordPublished As String
        Dim PasswordTitle As String
        Dim strAudit As String
        Dim extrainfo As String
        Dim fulldetail As String

        If Page.IsPostBack = False Then
            ' This runs before any Session value is read on this request.
            cs_lib.QuerySessionStatus(Page.Request.Url.OriginalString)
            QueryIfUserHasPermissions()
            Session("PasswordList") = cs_lib.ReturnPasswordListName(Request.QueryString("PasswordListID"))
            ' This must run before the next two lines, because it fills
            ' Session("PasswordStrengthPolicyID") and Session("ProvideAccessReason"), which they
            ' read.
            QueryPasswordListOptions()
            QueryPasswordStrengthPolicy(Session("PasswordStrengthPolicyID"))
            ' Every request on a list that requires reasons is prompted. The ReasonProvided flag in
            ' the query string stops the reason page from sending the user straight back here again,
            ' and it is only honoured once per prompt for the password it was asked for.
            If Session("ProvideAccessReason") = "True" AndAlso Not cs_lib.AccessReasonProvided() Then
                ' The redirect ends the response, so no field is filled, shown or audited until a
                ' reason has been given. The whole query string is passed on so the list and
                ' password IDs survive the round trip.
                Response.Redirect("/passwords/shared/provideaccessreason2.aspx?NavBackTo=ViewPassword&" & Request.QueryString.ToString, True)
            End If

            If Request.QueryString("viewpassword") = "true" Or Request.QueryString("nav") = "expcalendarview" Then
                ButtonsDiv.Style("text-align") = "right"
            Else
                ButtonsDiv.Style("text-align") = "center"
            End If

            'Capture the bad password list - only do so for those who can't view the password details
            'If the user can see the password detail screen, it is because either:
            '   1. They have logged into the Administrator account
            '   2. They added this password to the list (and therefore have add and edit privileges (and potentially meet points 3 and 4))
            '   3. They have been granted explicit view privileges to the password list and therefore should not be prompted
            '   4. They have been granted explicit add, edit or amend and administer privileges to the password list and therefore should not be prompted
            '   5. If they rely on Security Group access to get access to this screen, the restricted screen mode in the permissions section will prevent
            '      a check being done during an update of the password details. This is because Security Group based access means the user can
            '      perceivably view the password detail screen and it's not possible to tell if they should or shouldn't view the password detail screen
            '      other than looking at the restricted screen setting

            If Session("BadPasswordStrengthIndicator") <> 5 Then
                ' The same test runs on every postback, so the bad password list is loaded on
                ' every request unless the indicator is 5.
                QueryBadPasswords()
            End If

            'Apply a password compliance image on the screen
            Select Case Session("PasswordStrengthCompliance")
                ' Only the values "0" to "4" set an image. Any other value leaves the image as the
                ' markup declares it.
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

            'Apply a compliance mandatory image
            If Session("ComplianceMandatory").toString then
                ' The session value is turned into text and then into a Boolean. A missing value
                ' throws on ToString. Text that is neither "True"/"False" nor a number throws an
                ' InvalidCastException.
                ComplianceMandatoryImage.ImageUrl = "/images/enabled.png"
            Else
                ComplianceMandatoryImage.ImageUrl = "/images/disabled.png"
            End If

            'Apply a prevent bad password use image
            If Session("PreventBadPasswordUse").toString then
                ' This follows the same conversion rule as the compliance flag above.
                PreventBadPasswordUseImage.ImageUrl = "/images/enabled.png"
            Else
                PreventBadPasswordUseImage.ImageUrl = "/images/disabled.png"
            End If

            ApplyColumnSettings()

            PopulateFields()
            ' The Original* text boxes hold the plain values, and the labels only ever get an
            ' encoded copy or a mask. Viewing is audited and subscribers are notified only in this
            ' branch, not when the fields are masked.
            If Session("PasswordVisibility") = True Then
                GenericField1Password.Text = HttpUtility.HtmlEncode(OriginalGenericField1Password.Text)
                GenericField1VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField2Password.Text = HttpUtility.HtmlEncode(OriginalGenericField2Password.Text)
                GenericField2VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField3Password.Text = HttpUtility.HtmlEncode(OriginalGenericField3Password.Text)
                GenericField3VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField4Password.Text = HttpUtility.HtmlEncode(OriginalGenericField4Password.Text)
                GenericField4VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField5Password.Text = HttpUtility.HtmlEncode(OriginalGenericField5Password.Text)
                GenericField5VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField6Password.Text = HttpUtility.HtmlEncode(OriginalGenericField6Password.Text)
                GenericField6VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField7Password.Text = HttpUtility.HtmlEncode(OriginalGenericField7Password.Text)
                GenericField7VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField8Password.Text = HttpUtility.HtmlEncode(OriginalGenericField8Password.Text)
                GenericField8VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField9Password.Text = HttpUtility.HtmlEncode(OriginalGenericField9Password.Text)
                GenericField9VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField10Password.Text = HttpUtility.HtmlEncode(OriginalGenericField10Password.Text)
                GenericField10VisibilityButton.ImageUrl = "~/images/zoomout.png"
                Password.Text = HttpUtility.HtmlEncode(OriginalPassword.Text)
                VisibilityButton.ImageUrl = "~/images/zoomout.png"

                Dim AccessReason As String

                fulldetail = ""
                AccessReason = ""

                Dim detailTitle As String
                Dim detailDescription As String
                Dim detailUsername As String

                detailTitle = HttpUtility.HtmlDecode(Title_Field.Text)
                detailDescription = HttpUtility.HtmlDecode(Description.Text)
                detailUsername = HttpUtility.HtmlDecode(Username.Text)

                extrainfo = ""

                'The full detail should always be logged in the Audit table (to encourage reasons to be provided for access)
                fulldetail = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") &
                             " (" & HttpContext.Current.Session("UserID") & ") viewed the password for '" & HttpUtility.HtmlDecode(Title_Field.Text) & "' (" & Session("PasswordList") & "). "

                'When logging View events, exclude the Password (as this is in a Genericfield or the Password field and the log may be reviewed by people who shouldn't be able to view the password)
                extrainfo = "(Title = " & detailTitle

                ' Empty parts are left out. For example, Title "Mail" and Username "svc" with no
                ' description give "(Title = Mail, Username = svc)".
                If detailUsername <> "" Then
                    extrainfo = extrainfo & ", Username = " & detailUsername
                End If
                If detailDescription <> "" Then
                    extrainfo = extrainfo & ", Description = " & detailDescription
                End If

                ' The password itself is never added to this text. Only Title, Username and
                ' Description are logged.
                fulldetail = fulldetail & extrainfo & ")."

                If Session("AccessReason") <> "" Then
                    'The full detail should always be logged in the Audit table (to encourage reasons to be provided for access)
                    fulldetail += " Reason: " & Session("AccessReason")
                    ' A full stop is added only if the reason lacks one. "Audit check" becomes "
                    ' Reason: Audit check.", while "Audit check." stays as it is.
                    If Right(Session("AccessReason"), 1) <> "." Then
                        fulldetail += "."
                    End If

                    ' This separate copy goes to the notification, and it stays "" when no reason
                    ' was given.
                    AccessReason = " Reason: " & Session("AccessReason")
                    If Right(Session("AccessReason"), 1) <> "." Then
                        AccessReason += "."
                    End If
                End If

                'Send an email to alert that the password was viewed
                cs_lib.NotifySubscribers("Password Viewed", Request.QueryString("PasswordListID"), Session("PasswordList"), Request.QueryString("PasswordID"), Title_Field.Text, AccessReason)
                ' This entry is written before the "Password Screen Opened" entry below, so a
                ' visible view logs two rows in that order.
                cs_lib.AddAuditing("Password Viewed", fulldetail, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
            Else
                ' A masked first load sends neither a notification nor a "Password Viewed" audit
                ' entry.
                GenericField1Password.Text = MaskPassword(OriginalGenericField1Password.Text)
                GenericField1VisibilityButton.ImageUrl = "~/images/zoomin.png"
                GenericField2Password.Text = MaskPassword(OriginalGenericField2Password.Text)
                GenericField2VisibilityButton.ImageUrl = "~/images/zoomin.png"
                GenericField3Password.Text = MaskPassword(OriginalGenericField3Password.Text)
                GenericField3VisibilityButton.ImageUrl = "~/images/zoomin.png"
                GenericField4Password.Text = MaskPassword(OriginalGenericField4Password.Text)
                GenericField4VisibilityButton.ImageUrl = "~/images/zoomin.png"
                GenericField5Password.Text = MaskPassword(OriginalGenericField5Password.Text)
                GenericField5VisibilityButton.ImageUrl = "~/images/zoomin.png"
                GenericField6Password.Text = MaskPassword(OriginalGenericField6Password.Text)
                GenericField6VisibilityButton.ImageUrl = "~/images/zoomin.png"
                GenericField7Password.Text = MaskPassword(OriginalGenericField7Password.Text)
                GenericField7VisibilityButton.ImageUrl = "~/images/zoomin.png"
                GenericField8Password.Text = MaskPassword(OriginalGenericField8Password.Text)
                GenericField8VisibilityButton.ImageUrl = "~/images/zoomin.png"
                GenericField9Password.Text = MaskPassword(OriginalGenericField9Password.Text)
                GenericField9VisibilityButton.ImageUrl = "~/images/zoomin.png"
                GenericField10Password.Text = MaskPassword(OriginalGenericField10Password.Text)
                GenericField10VisibilityButton.ImageUrl = "~/images/zoomin.png"
                Password.Text = MaskPassword(OriginalPassword.Text)
                VisibilityButton.ImageUrl = "~/images/zoomin.png"
            End If

            strAudit = ""
            PasswordTitle = Title_Field.Text
            MessageBody = Description.Text
            PasswordPublished = Username.Text
            extrainfo = ""

            ' This entry is written on every first load, whether the fields are masked or visible.
            strAudit = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") &
                       " (" & HttpContext.Current.Session("UserID") & ") opened the View Password screen for password '" & Title_Field.Text & "' (" & Session("PasswordList") & ") - viewing the value of the password is possible on this screen. "
            extrainfo = "(Title = " & PasswordTitle
            If PasswordPublished <> "" Then
                extrainfo = extrainfo & ", Username = " & PasswordPublished
            End If

            If MessageBody <> "" Then
                extrainfo = extrainfo & ", Description = " & MessageBody
            End If

            strAudit = strAudit & extrainfo & ")."

            ' This uses the same full stop rule as the viewed entry above.
            If Session("AccessReason") <> "" Then
                strAudit += " Reason: " & Session("AccessReason")
                If Right(Session("AccessReason"), 1) <> "." Then
                    strAudit += "."
                End If
            End If

            cs_lib.AddAuditing("Password Screen Opened", strAudit, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))

            'If the user has navigated from the Admin area, make the password invisible
            If Session("NavigatedFromAdministration") = "True" Then
                ' Only the password and strength areas are hidden, and only on first load.
                ' Postbacks keep whatever visibility the page state holds.
                PasswordDiv.Visible = False
                PasswordStrengthDiv.Visible = False
            End If

            'Populate the Tree Path field
            TreePath.Text = "(Tree Path = " & Session("TreePath") & ")"

            'Check if the user is on a One Time Access permission, if so, decrement the use count afterwards
            cs_lib.CheckIfOneTimeAccess(Request.QueryString("PasswordID"), Title_Field.Text, Request.QueryString("PasswordListID"), Session("PasswordList"))
        Else

            'Each postback - fetch the current list of bad passwords if the "BadPasswordStrengthIndicator" is not set to Warn
            If Session("BadPasswordStrengthIndicator") <> 5 Then
                ' This must be repeated here because the first load branch does not run on
                ' postbacks.
                QueryBadPasswords()
            End If

            'If the password is visible, reapply the strength result
            If PasswordVisible.Text Then
                ' PasswordVisible.Text is converted to a Boolean, so it must hold "True", "False"
                ' or a number. An empty text throws an InvalidCastException.
                ShowInitialPasswordStrength(OriginalPassword.Text.ToString)
            End If

            Dim strScript As String

            strScript = "BeginPasswordCheckCompliance();"
            ' A startup script is sent only with the response that registers it, so it has to be
            ' registered again on every postback. The key "ComplianceCheck" stops it being added
            ' twice in one request.
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ComplianceCheck", strScript.ToString, True)
        End If
    End Sub

    ''' <summary>
    ''' This loads the user's access to the list in the query string and copies the list's options
    ''' into Session for this page and the pages that follow.
    ''' </summary>
    Public Sub QueryPasswordListOptions()
        Dim dTable As DataTable
        Dim DataRowRetrieve As DataRow
        Dim Permissions As String
        Dim cmdText As String

        ' This default is always replaced when rows are returned. With no rows the page redirects
        ' before it is used.
        Permissions = "G"
        cmdText = ""

        dTable = New Datatable

        'Check if coming from Administration, because the restricted screen setting is ignored
        If Session("NavigatedFromAdministration") = "True" Then
            ' The admin query is used whenever the user came from Administration, and Page_Load
            ' then hides the password area for the same flag.
            dTable = cs_lib.QueryPasswordListAccess_Admin(New String() {Request.QueryString("PasswordListID")})
        Else
            dTable = cs_lib.QueryPasswordListAccess(New String() {Request.QueryString("PasswordListID")})
        End If

        If dTable.Rows.Count = 0 Then
            ' The redirect ends the response, so the loop and the Dispose below do not run.
            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=QueryPasswordListOptions")
        Else
            ' Every row overwrites every session value, so the last row decides the permission and
            ' all the options. The query order therefore decides which permission is kept.
            For Each DataRowRetrieve In dTable.Rows
                'The aim here is to capture the highest permission the user has on the password list
                Permissions = DataRowRetrieve("Permissions")

                'If the user has Guest Permissions, fetch the Security Group ID and the AD Security Group from which their access is being drawn
                If Permissions = "G" And Session("GuestCanCreatePasswords") = True Then

                    'The highest permission that the guest has got is 'Create' (because the guest can't edit their own passwords or explicit passwords). This can be interrogated using the flag "ApplyGuestPermissions"
                    Session("ApplyGuestPermissions") = True

                    Session("GuestPermissionsSecurityGropID") = DataRowRetrieve("SecurityGroupID").ToString
                    Session("ADSecurityGroup") = DataRowRetrieve("ADSecurityGroup").ToString
                    Session("SecurityGroupName") = DataRowRetrieve("SecurityGroupName").ToString
                Else
                    ' These are cleared on purpose, so guest group details from a list viewed
                    ' earlier in the session do not carry over to this one.
                    Session("ApplyGuestPermissions") = False
                    Session("GuestPermissionsSecurityGropID") = Nothing
                    Session("ADSecurityGroup") = Nothing
                    Session("SecurityGroupName") = Nothing
                End If

                Session("PasswordListPermissions") = Permissions

                Session("PrivatePasswordList") = DataRowRetrieve("PrivatePasswordList").ToString
                ' This replaces the name set in Page_Load just before this call.
                Session("PasswordList") = DataRowRetrieve("PasswordList")

                ' This is not turned into text. Page_Load passes it into an Integer parameter, so
                ' a DBNull value throws on that conversion.
                Session("PasswordStrengthPolicyID") = DataRowRetrieve("PasswordStrengthPolicyID")
                Session("PasswordGeneratorID") = DataRowRetrieve("PasswordGeneratorID").ToString
                Session("PasswordListCodePage") = DataRowRetrieve("CodePage").ToString
                Session("PreventPasswordReuse") = DataRowRetrieve("PreventPasswordReuse").ToString
                Session("PreventExpiryDateModification") = DataRowRetrieve("PreventExpiryDateModification")
                Session("ResetExpiryDate") = DataRowRetrieve("ResetExpiryDate")
                Session("PreventBadPasswordUse") = DataRowRetrieve("PreventBadPasswordUse")
                Session("ProvideAccessReason") = DataRowRetrieve("ProvideAccessReason")
                Session("TreePath") = DataRowRetrieve("TreePath").ToString
            Next
        End If
        dTable.Dispose()
    End Sub

    ''' <summary>
    ''' This copies the strength policy's settings into Session. Page_Load then reads
    ''' PasswordStrengthCompliance and ComplianceMandatory from them to set the images.
    ''' </summary>
    Public Sub QueryPasswordStrengthPolicy(ByVal PasswordStrengthPolicyID As Integer)
        Dim cmdText As String
        Dim DataRowRetrieve As DataRow
        Dim dTable As DataTable

        cmdText = ""
        dTable = New DataTable

        ' The Integer ID is turned into text to fill the String array.
        dTable = cs_lib.QueryPasswordStrengthPolicy(New String() {PasswordStrengthPolicyID})

        If dTable.Rows.Count = 0 Then
            ' As in QueryPasswordListOptions, the redirect ends the response, so an unknown policy
            ' ID stops the page.
            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=QueryPasswordStrengthPolicy")
        Else
            ' If more than one row is returned, the last row's values are the ones kept.
            For Each DataRowRetrieve In dTable.Rows
                Session("MinimumLowerCaseCharacters") = DataRowRetrieve("MinimumLowerCaseCharacters")
                Session("MinimumUpperCaseCharacters") = DataRowRetrieve("MinimumUpperCaseCharacters")
                Session("MinimumNumericCharacters") = DataRowRetrieve("MinimumNumericCharacters")
                Session("MinimumSymbolCharacters") = DataRowRetrieve("MinimumSymbolCharacters")
                Session("PreferredPasswordLength") = DataRowRetrieve("PreferredPasswordLength")
                Session("RequiresUpperAndLowerCase") = DataRowRetrieve("RequiresUpperAndLowerCase")
                Session("CalculationWeightings") = DataRowRetrieve("CalculationWeightings")
                Session("PasswordStrengthCompliance") = DataRowRetrieve("PasswordStrengthCompliance")
                Session("ComplianceMandatory") = DataRowRetrieve("ComplianceMandatory")
            Next
        End If
        dTable.Dispose()
    End Sub

End Class
