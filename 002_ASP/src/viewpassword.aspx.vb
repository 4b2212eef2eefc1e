' Shows one stored password entry from a password list, masks or reveals its value, and writes
' audit entries when it is opened, viewed or copied. On the first request Page_Load runs the
' session and referrer checks in cs_lib, then loads the user's access, the list options and the
' strength policy into Session, lays out the visible fields and fills them from the password
' record. Later postbacks do not re-query the record: they reload the bad-password list, re-rate
' strength and restart the client compliance script. Session is the shared state:
' QueryPasswordListOptions and QueryPasswordStrengthPolicy write keys that Page_Load,
' ShowInitialPasswordStrength and the audit texts read. The raw password and username sit in
' OriginalPassword and OriginalUsername, and the Password label holds either the raw value or
' MaskPassword's asterisks. VisibilityButton_Click and AddAuditLink_Click handle the reveal and
' clipboard postbacks, and both can add entries through cs_lib.AddAuditing.
Imports System.Web
Imports System.Web.UI

Public Class passwords_shared_viewpassword
    Inherits System.Web.UI.Page

    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadToolTipManager1 As Global.Telerik.Web.UI.RadToolTipManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents TreePath As Global.System.Web.UI.WebControls.Label
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip
    Protected WithEvents Label7 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Title_Field As Global.System.Web.UI.WebControls.Label
    Protected WithEvents TitleDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label9 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Username As Global.System.Web.UI.WebControls.Label
    Protected WithEvents CopyClipboard2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents d_clip_container2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents UserNameDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label10 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Description As Global.System.Web.UI.WebControls.Label
    Protected WithEvents DescriptionDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label14 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents NodeImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents AccountType As Global.System.Web.UI.WebControls.Label
    Protected WithEvents AccountTypeDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField1Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField1Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField2Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField2Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField3Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField3 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField3Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label16 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents URL As Global.System.Web.UI.WebControls.Label
    Protected WithEvents URLDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label18 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents ExpiryDate As Global.System.Web.UI.WebControls.Label
    Protected WithEvents ExpiryDateDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents line1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label17 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Password As Global.System.Web.UI.WebControls.Label
    Protected WithEvents CopyClipboard As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents d_clip_container As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents VisibilityButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents BadPasswordImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents BadPasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents MainPasswordStrengthImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents PasswordStrengthDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label12 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PasswordComplianceStrengthImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents PasswordComplianceStrengthDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents BadPasswordLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents StrengthStatusDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents line2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents AllowExport As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents AllowExportDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ComplianceMandatoryImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Label13 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PreventBadPasswordUseImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Label3 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PasswordDetailsPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents RadEditor1 As Global.Telerik.Web.UI.RadEditor
    Protected WithEvents NotesDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents NotesPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Global.Telerik.Web.UI.RadMultiPage
    Protected WithEvents CloseButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents ButtonsDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadAjaxPanel1 As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents PG_IncludeAlphaSpecial As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents PG_IncludeWordPhrases As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents MinLength As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents MaxLength As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents LowerCaseChars As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents UpperCaseChars As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents NumberChars As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents IncludeHigherAlphaRatio As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents IncludeAmbiguousChars As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents IncludeSpecialChars As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents SpecialChars As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents IncludeBrackets As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents BracketChars As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PG_NumberOfWords As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PG_MaximumWordLength As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PG_PrefixAppendWords As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PG_SeparateWordsWith As Global.System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' Holds the unmasked password written by PopulateFields; the show/hide toggle compares the
    ''' Password label against it, and strength is rated from it because the label may hold
    ''' asterisks.
    ''' </summary>
    Protected WithEvents OriginalPassword As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents OriginalUsername As Global.System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' Receives every bad password followed by the ¿ separator from QueryBadPasswords.
    ''' </summary>
    Protected WithEvents BadPasswords As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents BadPasswordFound As Global.System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' PasswordVisible, UsernameVisible and PasswordStrengthVisible carry "True" or "False" text
    ''' set in ApplyFieldCustomisations; PasswordVisible.Text is used directly as a Boolean
    ''' condition, so it must hold text VB can convert, and the postback branch relies on it still
    ''' holding what the first request set.
    ''' </summary>
    Protected WithEvents PasswordVisible As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents UsernameVisible As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PasswordStrengthVisible As Global.System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' Read in AddAuditLink_Click, where the part before the first ¿ decides whether a password
    ''' copy or a username copy is audited.
    ''' </summary>
    Protected WithEvents hiddenPasswordField As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents hidingClass As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    ''' <summary>
    ''' Set by QueryAccountTypes to the name of the first visible generic field whose label reads
    ''' "domain or host".
    ''' </summary>
    Protected WithEvents DomainorHostField As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents AddAuditLink As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' A new empty table exists at the start of every request; QueryBadPasswords replaces it with
    ''' the query result.
    ''' </summary>
    Dim BadPasswordsDataTable As New DataTable

    ''' <summary>
    ''' The first-request steps are ordered. QueryPasswordStrengthPolicy takes the policy ID that
    ''' QueryPasswordListOptions has just stored in Session. ApplyFieldCustomisations must run
    ''' before PopulateFields, because PopulateFields and QueryAccountTypes read
    ''' PasswordVisible.Text, the generic field labels and their Div visibility set there. The audit
    ''' texts read Title_Field, Username and Description only after PopulateFields has filled them.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            ' The page URL and the single allowed referring page go to cs_lib before any data is
            ' read, so those checks come ahead of every query below.
            Call cs_lib.QuerySessionStatus(Me.Page.Request.Url.OriginalString)
            cs_lib.ValidateReferringPage(New String() {"/passwords/shared/viewpasswords.aspx"})
            ' When the user has no ACL row for this PasswordID, QueryIfUserHasPermissions calls
            ' Response.Redirect with its default end-of-response, so nothing below runs.
            Call QueryIfUserHasPermissions()
            ' Set from the list ID here, then overwritten with the row's PasswordList value in
            ' QueryPasswordListOptions, so the later audit texts use the row value.
            Session("PasswordList") = cs_lib.ReturnPasswordListName(Request.QueryString("PasswordListID"))
            Call QueryPasswordListOptions()
            Call QueryPasswordStrengthPolicy(Session("PasswordStrengthPolicyID"))
            ' Redirect with True ends the request here, so none of the audit entries below are
            ' written until the user comes back with ReasonProvided=True from the prompt asked
            ' for this password.
            If Session("ProvideAccessReason") = "True" AndAlso Not cs_lib.AccessReasonProvided() Then
                Response.Redirect("/passwords/shared/provideaccessreason2.aspx?" & Request.QueryString.ToString, True)
            End If

            ' Uses the same test as CloseButton_Click, which redirects back to the list for these
            ' two entry routes. The value comparison is case-sensitive, so only a lowercase "true"
            ' matches.
            If Request.QueryString("viewpassword") = "true" Or Request.QueryString("nav") = "expcalendarview" Then
                Me.ButtonsDiv.Style("text-align") = "right"
            Else
                Me.ButtonsDiv.Style("text-align") = "center"
            End If

            ' An indicator of 5 skips loading bad passwords; any other value loads them, including
            ' a missing key, which VB compares as 0.
            If Session("BadPasswordStrengthIndicator") <> 5 Then
                Call QueryBadPasswords()
            End If

            ' Only levels 0 to 4 map to an image; any other value leaves ImageUrl as the markup
            ' set it.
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

            ' The string form is used as the If condition, so VB converts it to Boolean; the
            ' stored value must therefore read as True/False or as a number.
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

            ' Customisations set field visibility and the label texts that PopulateFields and
            ' QueryAccountTypes depend on, so this call must stay first.
            Call ApplyFieldCustomisations()
            Call PopulateFields()

            ' When PasswordVisibility is on, the password is shown at once, and the page notifies
            ' subscribers and writes a "Password Viewed" entry with the same text that
            ' VisibilityButton_Click builds on reveal.
            If Session("PasswordVisibility") = True Then
                Password.Text = OriginalPassword.Text
                VisibilityButton.ImageUrl = "~/images/zoomout.png"

                Dim strAuditDetails As String = ""
                ' These labels were HTML-encoded by PopulateFields for display, so decoding gives
                ' back the raw text for the log; a title A&B shows as A&amp;B and is logged as
                ' A&B.
                Dim LogTitle As String = HttpUtility.HtmlDecode(Title_Field.Text)
                Dim LogDescription As String = HttpUtility.HtmlDecode(Description.Text)
                Dim LogUsername As String = HttpUtility.HtmlDecode(Username.Text)
                Dim strTitlesString As String = ""

                ' Trace with title Mail, username jo, empty description, list Team and reason
                ' "checked by phone": FIRST SURNAME (ID) viewed the password for 'Mail' (Team).
                ' (Title = Mail, Username = jo). Reason: checked by phone.
                strAuditDetails = CType(HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password for '" & LogTitle & "' (" & Session("PasswordList") & "). ", String)

                strTitlesString = "(Title = " & LogTitle
                If LogUsername <> "" Then
                    ' Username and Description are added only when non-empty, so the parenthesised
                    ' part never carries empty entries.
                    strTitlesString &= ", Username = " & LogUsername
                End If
                If LogDescription <> "" Then
                    strTitlesString &= ", Description = " & LogDescription
                End If
                strAuditDetails &= strTitlesString & ")."

                ' A missing reason compares equal to "" in VB, so no Reason text is added when the
                ' key is unset.
                If Session("AccessReason") <> "" Then
                    strAuditDetails += " Reason: " & Session("AccessReason")
                    ' The period is added only when the reason does not already end with one, so
                    ' "checked." is not doubled.
                    If Right(Session("AccessReason"), 1) <> "." Then strAuditDetails &= "."
                End If

                Call cs_lib.NotifySubscribers("Password Viewed", Request.QueryString("PasswordListID"), Session("PasswordList"), Request.QueryString("PasswordID"), LogTitle)
                Call cs_lib.AddAuditing("Password Viewed", strAuditDetails, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
            Else
                Password.Text = MaskPassword(OriginalPassword.Text)
                VisibilityButton.ImageUrl = "~/images/zoomin.png"
            End If

            ' This second entry is written on every first request, whether or not the password was
            ' shown, and records that the screen allows viewing the value.
            Dim strAuditDetails2 As String = ""
            Dim LogTitle2 As String = HttpUtility.HtmlDecode(Title_Field.Text)
            Dim LogDescription2 As String = HttpUtility.HtmlDecode(Description.Text)
            Dim LogUsername2 As String = HttpUtility.HtmlDecode(Username.Text)
            Dim strTitlesString2 As String = ""

            strAuditDetails2 = CType(HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") opened the View Password screen for password '" & LogTitle2 & "' (" & Session("PasswordList") & ") - viewing the value of the password is possible on this screen. ", String)

            strTitlesString2 = "(Title = " & LogTitle2
            If LogUsername2 <> "" Then
                strTitlesString2 &= ", Username = " & LogUsername2
            End If
            If LogDescription2 <> "" Then
                strTitlesString2 &= ", Description = " & LogDescription2
            End If
            strAuditDetails2 &= strTitlesString2 & ")."

            If Session("AccessReason") <> "" Then
                strAuditDetails2 += " Reason: " & Session("AccessReason")
                If Right(Session("AccessReason"), 1) <> "." Then strAuditDetails2 &= "."
            End If

            Call cs_lib.AddAuditing("Password Screen Opened", strAuditDetails2, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))

            ' When the page is reached from administration, the password and strength rows are
            ' hidden after the audit entries are written, overriding the list customisations.
            If Session("NavigatedFromAdministration") = True Then
                PasswordDiv.Visible = False
                PasswordStrengthDiv.Visible = False
            End If

            ' TreePath comes from the list row and is HTML-encoded before it goes into the label.
            TreePath.Text = "(Tree Path = " & HttpUtility.HtmlEncode(Session("TreePath")) & ")"

            ' The one-time-access call comes last, after every audit entry for this opening, and
            ' receives the decoded title along with the password and list IDs and the list name.
            Call cs_lib.CheckIfOneTimeAccess(Request.QueryString("PasswordID"), HttpUtility.HtmlDecode(Title_Field.Text), Request.QueryString("PasswordListID"), Session("PasswordList"))
        Else
            ' The postback branch does not re-read the password record; it relies on the controls
            ' still holding what the first request put in them.
            If Session("BadPasswordStrengthIndicator") <> 5 Then
                Call QueryBadPasswords()
            End If

            'Capture the Password Strength of password to be displayed
            If PasswordVisible.Text Then
                ' Strength is rated from OriginalPassword, not the Password label, because the
                ' label may hold asterisks.
                Call ShowInitialPasswordStrength(OriginalPassword.Text.ToString)
            End If

            Dim ComplianceJS As String = "BeginPasswordCheckCompliance();"
            ' The type and key are the same as in VisibilityButton_Click; ScriptManager ignores a
            ' second registration with the same type and key, so the script is emitted once per
            ' response.
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ComplianceCheck", ComplianceJS.ToString, True)
        End If
    End Sub

    ''' <summary>
    ''' Reads the user's access row for the list and copies its options into Session. The
    ''' administration variant is used when NavigatedFromAdministration is True, and an empty result
    ''' sends the user to the record-not-found page. Every row overwrites the same keys, so with
    ''' several rows the last one wins.
    ''' </summary>
    Sub QueryPasswordListOptions()
        Dim strPermission As String = ""
        Dim PermissionType As String = "G"

        Dim dTable As New DataTable

        If Session("NavigatedFromAdministration") = True Then
            ' Both queries take the list ID as a one-element string array.
            dTable = cs_lib.QueryPasswordListAccess_Admin(New String() {Request.QueryString("PasswordListID")})
        Else
            dTable = cs_lib.QueryPasswordListAccess(New String() {Request.QueryString("PasswordListID")})
        End If

        If dTable.Rows.Count = 0 Then
            ' The default Redirect ends the response, so nothing after it, including the Dispose,
            ' runs for an unknown list.
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            For Each dRow As DataRow In dTable.Rows
                PermissionType = CType(dRow("Permissions"), String)
                ' The guest keys are set only for a G permission when guests may create passwords;
                ' otherwise they are cleared to Nothing, so values left by an earlier list in the
                ' same session do not carry over.
                If PermissionType = "G" And Session("GuestCanCreatePasswords") = True Then
                    Session("ApplyGuestPermissions") = True
                    Session("GuestPermissionsSecurityGropID") = CType(dRow("SecurityGroupID").ToString, String)
                    Session("ADSecurityGroup") = CType(dRow("ADSecurityGroup").ToString, String)
                    Session("SecurityGroupName") = CType(dRow("SecurityGroupName").ToString, String)
                Else
                    Session("ApplyGuestPermissions") = False
                    Session("GuestPermissionsSecurityGropID") = Nothing
                    Session("ADSecurityGroup") = Nothing
                    Session("SecurityGroupName") = Nothing
                End If
                Session("PasswordListPermissions") = PermissionType
                Session("PrivatePasswordList") = CType(dRow("PrivatePasswordList").ToString, String)
                Session("PasswordList") = dRow("PasswordList")
                ' Stored as the raw column value; Page_Load passes it to the Integer parameter of
                ' QueryPasswordStrengthPolicy, where VB converts it.
                Session("PasswordStrengthPolicyID") = dRow("PasswordStrengthPolicyID")
                Session("PasswordGeneratorID") = CType(dRow("PasswordGeneratorID").ToString, String)
                Session("PasswordListCodePage") = CType(dRow("CodePage").ToString, String)
                Session("PreventPasswordReuse") = CType(dRow("PreventPasswordReuse").ToString, String)
                Session("PreventExpiryDateModification") = dRow("PreventExpiryDateModification")
                Session("ResetExpiryDate") = dRow("ResetExpiryDate")
                Session("PreventBadPasswordUse") = dRow("PreventBadPasswordUse")
                ' Page_Load compares this value with the string "True" to decide on the
                ' access-reason redirect.
                Session("ProvideAccessReason") = dRow("ProvideAccessReason")
                Session("TreePath") = dRow("TreePath")
            Next
        End If

        dTable.Dispose()
    End Sub

    ''' <summary>
    ''' Copies the policy limits into Session. ShowInitialPasswordStrength passes the minimums,
    ''' preferred length, weightings and case rule to the strength check, and Page_Load reads the
    ''' compliance level and mandatory flag. A missing policy ID arrives here as 0.
    ''' </summary>
    Sub QueryPasswordStrengthPolicy(ByVal PasswordStrengthPolicyID As Integer)
        Dim PermissionType As String = ""
        Dim dTable As New DataTable

        Dim xArray(0) As String
        xArray(0) = CStr(PasswordStrengthPolicyID)
        ' The policy ID goes to the query as a one-element string array.
        dTable = cs_lib.QueryPasswordStrengthPolicy(xArray)
        If dTable.Rows.Count = 0 Then
            ' No matching policy sends the user to the record-not-found page, ending the response
            ' before the Dispose.
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            For Each dRow As DataRow In dTable.Rows
                Session("MinimumLowerCaseCharacters") = dRow("MinimumLowerCaseCharacters")
                Session("MinimumUpperCaseCharacters") = dRow("MinimumUpperCaseCharacters")
                Session("MinimumNumericCharacters") = dRow("MinimumNumericCharacters")
                Session("MinimumSymbolCharacters") = dRow("MinimumSymbolCharacters")
                Session("PreferredPasswordLength") = dRow("PreferredPasswordLength")
                Session("RequiresUpperAndLowerCase") = dRow("RequiresUpperAndLowerCase")
                Session("CalculationWeightings") = dRow("CalculationWeightings")
                Session("PasswordStrengthCompliance") = dRow("PasswordStrengthCompliance")
                Session("ComplianceMandatory") = dRow("ComplianceMandatory")
            Next
        End If

        dTable.Dispose()
    End Sub

    ''' <summary>
    ''' Reads the password record by list and password ID. Display labels get HTML-encoded text,
    ''' while OriginalUsername, OriginalPassword, the Password value attribute and the CopyClipboard
    ''' PasswordValue attribute keep the raw text. No matching record redirects to the
    ''' record-not-found page.
    ''' </summary>
    Private Sub PopulateFields()
        Dim dTable As New DataTable

        dTable = cs_lib.QueryPassword(New String() {Request.QueryString("PasswordListID"), Request.QueryString("PasswordID")})
        If dTable.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            For Each dRow As DataRow In dTable.Rows
                Title_Field.Text = HttpUtility.HtmlEncode(dRow("Title").ToString)
                Username.Text = HttpUtility.HtmlEncode(dRow("UserName").ToString)
                OriginalUsername.Text = dRow("Username").ToString

                ' The username copy container is hidden when there is no username; the password
                ' copy container is not hidden here.
                If dRow("Username").ToString = "" Then
                    d_clip_container2.Visible = False
                End If

                Description.Text = HttpUtility.HtmlEncode(dRow("Description").ToString)
                GenericField1.Text = HttpUtility.HtmlEncode(dRow("GenericField1").ToString)
                GenericField2.Text = HttpUtility.HtmlEncode(dRow("GenericField2").ToString)
                GenericField3.Text = HttpUtility.HtmlEncode(dRow("GenericField3").ToString)

                ' QueryAccountTypes also sets DomainorHostField from the generic labels, which is
                ' why ApplyFieldCustomisations has to run before this method.
                Call QueryAccountTypes(dRow("AccountTypeID").ToString)

                URL.Text = HttpUtility.HtmlEncode(dRow("URL").ToString)
                Password.Attributes.Add("value", dRow("Password").ToString)
                ' Notes go into the editor as stored, without HTML encoding.
                RadEditor1.Content = dRow("Notes").ToString
                AllowExport.Checked = CType(dRow("AllowExport"), Boolean)
                CopyClipboard.Attributes("PasswordValue") = dRow("Password").ToString

                OriginalPassword.Text = CType(dRow("Password"), String)
                ' A null expiry date gives "" from ToString, so the ExpiryDate label keeps its
                ' markup text.
                If dRow("ExpiryDate").ToString <> "" Then
                    Dim xDateTime As DateTime
                    xDateTime = CType(dRow("ExpiryDate"), DateTime)

                    ' The user's culture takes precedence over the site culture, and "d" gives
                    ' that culture's short date pattern; a culture name .NET does not recognise
                    ' makes the CultureInfo constructor throw.
                    If Session("UserCultureInfo").ToString <> "" Then
                        Dim uciFormat As New System.Globalization.CultureInfo(Session("UserCultureInfo").ToString)
                        ExpiryDate.Text = CType(xDateTime.ToString("d", uciFormat), String)
                    Else
                        Dim ciFormat As New System.Globalization.CultureInfo(Session("CultureInfo").ToString)
                        ExpiryDate.Text = CType(xDateTime.ToString("d", ciFormat), String)
                    End If
                End If

                'Capture the Password Strength of password to be displayed
                If Session("NavigatedFromAdministration") <> True Then
                    ' The compliance script runs only when the page was not reached from
                    ' administration, where the password rows are hidden anyway.
                    Dim ComplianceJS As String = "BeginPasswordCheckCompliance();"
                    ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", ComplianceJS.ToString, True)
                End If

                ' Strength is rated only when the customisations left the password row visible.
                If PasswordVisible.Text Then
                    Call ShowInitialPasswordStrength(dRow("Password").ToString)
                End If
            Next
        End If

        dTable.Dispose()
    End Sub

    ''' <summary>
    ''' Looks up the user's ACL rows for this PasswordID. With none, the ViewPassword query value
    ''' picks the error page: a true value goes to insufficientpermissions, while false or a missing
    ''' value goes to insufficientpermissions2. Otherwise each row overwrites Session("Permission"),
    ''' so the last row wins.
    ''' </summary>
    Private Sub QueryIfUserHasPermissions()
        Dim dTable As New DataTable
        dTable = cs_lib.QueryPasswordsACLForUser(New String() {Request.QueryString("PasswordID")})
        If dTable.Rows.Count = 0 Then
            If Request.QueryString("ViewPassword") IsNot Nothing Then
                ' CType converts the query text to Boolean, so "true" and "True" both match; text
                ' that is neither Boolean nor numeric throws.
                If CType(Request.QueryString("ViewPassword"), Boolean) = True Then
                    Response.Redirect("/error/insufficientpermissions.aspx")
                Else
                    Response.Redirect("/error/insufficientpermissions2.aspx")
                End If
            Else
                Response.Redirect("/error/insufficientpermissions2.aspx")
            End If
        Else
            For Each dRow As DataRow In dTable.Rows
                Session("Permission") = dRow("Permissions")
            Next
        End If

        dTable.Dispose()
    End Sub

    ''' <summary>
    ''' Scans the returned account types and takes the label text and lookup image from the row
    ''' whose AccountTypeID matches the password's. It also records which visible generic field is
    ''' labelled as the domain or host.
    ''' </summary>
    Private Sub QueryAccountTypes(ByVal strAccountTypeID As String)
        Dim useSessionLanguage As Boolean = False
        Dim dTable As New DataTable
        Dim strAccountType As String = ""

        Dim PositionIDMod As Integer = 1

        Try
            Dim xArray(0) As String
            xArray(0) = ""
            dTable = cs_lib.QueryAccountTypes(xArray)
            For Each dRow As DataRow In dTable.Rows
                'For each table row returned (represents an account type)....
                If strAccountTypeID = dRow("AccountTypeID").ToString Then
                    'If the account type ID returned in the query matches that of the account type ID assigned to the current password,
                    'populate the account type and image for that account type.
                    AccountType.Text = HttpUtility.HtmlEncode(dRow("AccountType").ToString)
                    NodeImage.ImageUrl = "/images/LookupImages/" & dRow("ImageFileName").ToString
                    NodeImage.Visible = True
                    strAccountType = dRow("AccountType")
                End If

                ' The label is lowercased and compared with a literal that includes the ":&nbsp;"
                ' suffix ApplyFieldCustomisations appends, so a custom label "Domain or Host"
                ' matches. Fields are tested in the order 1, 2, 3 and the first visible match
                ' wins; the test repeats for every row with the same result and never runs when no
                ' rows come back.
                If LCase(GenericField1Label.Text) = "domain or host:&nbsp;" And GenericField1Div.Visible = True Then
                    DomainorHostField.Value = "GenericField1"
                ElseIf LCase(GenericField2Label.Text) = "domain or host:&nbsp;" And GenericField2Div.Visible = True Then
                    DomainorHostField.Value = "GenericField2"
                ElseIf LCase(GenericField3Label.Text) = "domain or host:&nbsp;" And GenericField3Div.Visible = True Then
                    DomainorHostField.Value = "GenericField3"
                End If

                PositionIDMod += 1
            Next

        Catch ex As Exception
            ' Redirect with False does not end the response, so Finally still disposes the table
            ' and PopulateFields carries on. The message and stack trace are URL-encoded so they
            ' survive as query values.
            HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
        Finally
            dTable.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Sets which field rows are visible and sizes the multipage and notes editor from the count of
    ''' visible rows. Customised generic labels are written here in the exact form QueryAccountTypes
    ''' tests.
    ''' </summary>
    Sub ApplyFieldCustomisations()
        Dim PermissionType As String = ""

        Dim FieldHeights As Integer = 0
        Dim RowHeight As Integer = 35

        Dim dTable As New DataTable
        dTable = cs_lib.QueryPasswordListCustomisations(Request.QueryString("PasswordListID"))
        If dTable.Rows.Count = 0 Then
            'If no customisations have been defined for the password list, revert to default display options.
            TitleDiv.Visible = True

            UserNameDiv.Visible = True
            UsernameVisible.Text = True

            DescriptionDiv.Visible = True

            GenericField1Div.Visible = False
            GenericField2Div.Visible = False
            GenericField3Div.Visible = False
            AccountTypeDiv.Visible = False
            URLDiv.Visible = True
            PasswordDiv.Visible = True

            PasswordVisible.Text = True
            PasswordStrengthDiv.Visible = True

            ExpiryDateDiv.Visible = True
            NotesDiv.Visible = True
        Else
            For Each dRow As DataRow In dTable.Rows
                TitleDiv.Visible = True
                ' Reset for each row to the 115 base (35 + 80), so with several customisation rows
                ' only the last row's sum counts.
                FieldHeights = RowHeight + 80

                UserNameDiv.Visible = CType(dRow("UserName_Visible"), Boolean)
                UsernameVisible.Text = CType(dRow("UserName_Visible"), String)
                If dRow("UserName_Visible") = True Then
                    FieldHeights += RowHeight
                End If

                DescriptionDiv.Visible = CType(dRow("Description_Visible"), Boolean)
                If dRow("Description_Visible") = True Then
                    FieldHeights += RowHeight
                End If

                GenericField1Div.Visible = CType(dRow("GenericField1_Visible"), Boolean)
                If dRow("GenericField1_Visible") = True Then
                    FieldHeights += RowHeight
                End If

                GenericField2Div.Visible = CType(dRow("GenericField2_Visible"), Boolean)
                If dRow("GenericField2_Visible") = True Then
                    FieldHeights += RowHeight
                End If

                GenericField3Div.Visible = CType(dRow("GenericField3_Visible"), Boolean)
                If dRow("GenericField3_Visible") = True Then
                    FieldHeights += RowHeight
                End If

                AccountTypeDiv.Visible = CType(dRow("AccountType_Visible"), Boolean)
                If dRow("AccountType_Visible") = True Then
                    FieldHeights += RowHeight
                End If

                URLDiv.Visible = CType(dRow("URL_Visible"), Boolean)
                If dRow("URL_Visible") = True Then
                    FieldHeights += RowHeight
                End If

                ' A visible password row adds 80 rather than RowHeight.
                PasswordDiv.Visible = CType(dRow("Password_Visible"), Boolean)

                PasswordVisible.Text = CType(dRow("Password_Visible"), String)
                If dRow("Password_Visible") = True Then
                    FieldHeights += 80
                Else
                    'If password is not visible, then ensure that Password Strength is not visible.
                    PasswordStrengthDiv.Visible = False
                    PasswordComplianceStrengthDiv.Visible = False
                    StrengthStatusDiv.Visible = False
                    line1.Visible = False
                    line2.Visible = False
                End If

                ' Strength rows are shown only when both PasswordStrength_Visible and
                ' Password_Visible are True; OrElse skips the second test once the first is False.
                If dRow("PasswordStrength_Visible") = False OrElse dRow("Password_Visible") = False Then
                    PasswordStrengthDiv.Visible = False
                    PasswordComplianceStrengthDiv.Visible = False
                    PasswordStrengthVisible.Text = CType(False, String)
                Else
                    PasswordStrengthDiv.Visible = True
                    PasswordComplianceStrengthDiv.Visible = True
                    PasswordStrengthVisible.Text = CType(True, String)
                End If

                ExpiryDateDiv.Visible = CType(dRow("ExpiryDate_Visible"), Boolean)
                If dRow("ExpiryDate_Visible") = True Then
                    FieldHeights += RowHeight
                End If

                NotesDiv.Visible = CType(dRow("Notes_Visible"), Boolean)
                ' The tab is found by its text, so the Notes tab must keep the caption "Notes".
                RadTabStrip1.FindTabByText("Notes").Visible = CType(dRow("Notes_Visible"), Boolean)

                ' An empty custom label falls back to "Generic Field N:&nbsp;"; a custom label is
                ' HTML-encoded and given the same ":&nbsp;" suffix.
                If dRow("GenericField1_Label").ToString = "" Then
                    GenericField1Label.Text = "Generic Field 1:&nbsp;"
                Else
                    GenericField1Label.Text = CType(HttpUtility.HtmlEncode(dRow("GenericField1_Label").ToString) & ":&nbsp;", String)
                End If

                If dRow("GenericField2_Label").ToString = "" Then
                    GenericField2Label.Text = "Generic Field 2:&nbsp;"
                Else
                    GenericField2Label.Text = CType(HttpUtility.HtmlEncode(dRow("GenericField2_Label").ToString) & ":&nbsp;", String)
                End If

                If dRow("GenericField3_Label").ToString = "" Then
                    GenericField3Label.Text = "Generic Field 3:&nbsp;"
                Else
                    GenericField3Label.Text = CType(HttpUtility.HtmlEncode(dRow("GenericField3_Label").ToString) & ":&nbsp;", String)
                End If

            Next
        End If

        ' With username, description, URL, expiry and password visible: 115 + 4 × 35 + 80 = 335,
        ' above the floor. With only the password visible: 115 + 80 = 195, raised to 300.
        If FieldHeights < 300 Then FieldHeights = 300

        If RadTabStrip1.FindTabByText("Notes").Visible = True Then
            RadMultiPage1.FindPageViewByID("NotesPage").Height = FieldHeights
            ' The editor is kept 40 shorter than its page view.
            RadEditor1.Height = FieldHeights - 40
        End If
        RadMultiPage1.Height = FieldHeights

        dTable.Dispose()
    End Sub

    ''' <summary>
    ''' Rates the password with cs_lib.getPasswordStrength, using the policy values
    ''' QueryPasswordStrengthPolicy stored in Session, and shows the matching image. A result
    ''' outside 0 to 4 leaves ImageLocation empty, which clears the image. It is called from
    ''' PopulateFields on the first request and from the postback branch of Page_Load.
    ''' </summary>
    Sub ShowInitialPasswordStrength(ByVal MyPassword As String)
        Dim PasswordStrengthIndicator As Integer = 0
        Dim ImageLocation As String = ""

        'Call function to determine the strength of password
        PasswordStrengthIndicator = cs_lib.getPasswordStrength(MyPassword, Session("CalculationWeightings"), Session("PreferredPasswordLength"), Session("MinimumLowerCaseCharacters"), Session("MinimumNumericCharacters"), Session("MinimumSymbolCharacters"), Session("MinimumUpperCaseCharacters"), Session("RequiresUpperAndLowerCase"))

        'if password evaluates to 0, set image to Password strength 0 etc..
        Select Case PasswordStrengthIndicator
            Case 0
                ImageLocation = "/images/pstrength0_l.png"
            Case 1
                ImageLocation = "/images/pstrength1_l.png"
            Case 2
                ImageLocation = "/images/pstrength2_l.png"
            Case 3
                ImageLocation = "/images/pstrength3_l.png"
            Case 4
                ImageLocation = "/images/pstrength4_l.png"
        End Select

        MainPasswordStrengthImage.ImageUrl = ImageLocation
    End Sub

    ''' <summary>
    ''' The access reason is cleared on close, so later audit texts in the same session do not carry
    ''' it.
    ''' </summary>
    Protected Sub CloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Session("AccessReason") = Nothing
        If Request.QueryString("viewpassword") = "true" Or Request.QueryString("nav") = "expcalendarview" Then
            ' For the list and expiry-calendar entry routes the user goes back to the list page
            ' with the same list ID.
            Response.Redirect("viewpasswords.aspx?passwordlistid=" & CType(Request.QueryString("PasswordListID"), String))
        Else
            ' Otherwise the client Close_Window function is run after the response loads.
            Dim CloseScript As String = "Close_Window();"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", CloseScript.ToString, True)
        End If
    End Sub

    ''' <summary>
    ''' Toggles between masked and shown, working out the current state from the label text instead
    ''' of a stored flag. Only a reveal is audited and notified; hiding writes no entry.
    ''' </summary>
    Protected Sub VisibilityButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles VisibilityButton.Click
        Dim strAuditDetails As String = ""
        Dim LogTitle As String = HttpUtility.HtmlDecode(Title_Field.Text)
        Dim LogDescription As String = HttpUtility.HtmlDecode(Description.Text)
        Dim LogUsername As String = HttpUtility.HtmlDecode(Username.Text)
        Dim strTitlesString As String = ""

        ' Equality with the raw password means the value is currently shown.
        If Password.Text = OriginalPassword.Text Then
            Password.Text = MaskPassword(OriginalPassword.Text)
            VisibilityButton.ImageUrl = "~/images/zoomin.png"
        Else
            Password.Text = OriginalPassword.Text
            VisibilityButton.ImageUrl = "~/images/zoomout.png"

            strAuditDetails = CType(HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password for '" & LogTitle & "' (" & Session("PasswordList") & "). ", String)

            strTitlesString = "(Title = " & LogTitle
            If LogUsername <> "" Then
                strTitlesString &= ", Username = " & LogUsername
            End If
            If LogDescription <> "" Then
                strTitlesString &= ", Description = " & LogDescription
            End If
            strAuditDetails &= strTitlesString & ")."

            If Session("AccessReason") <> "" Then
                strAuditDetails += " Reason: " & Session("AccessReason")
                If Right(Session("AccessReason"), 1) <> "." Then strAuditDetails &= "."
            End If

            Call cs_lib.NotifySubscribers("Password Viewed", Request.QueryString("PasswordListID"), Session("PasswordList"), Request.QueryString("PasswordID"), LogTitle)
            Call cs_lib.AddAuditing("Password Viewed", strAuditDetails, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
        End If

        'Restart Password Compliance Script as it gets uprooted from the HTML Page when the content is reloaded
        Dim CloseScript As String = "BeginPasswordCheckCompliance();"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ComplianceCheck", CloseScript.ToString, True)
    End Sub

    ''' <summary>
    ''' Returns asterisks: one per character of the password, or a fixed count when
    ''' PasswordMaskingLength is set, so that a fixed count hides the real length. For "abc" with no
    ''' fixed count, the loop runs 0 to 1 and adds two stars to the first, giving "***"; with a
    ''' fixed count of 8 any password gives eight stars.
    ''' </summary>
    Protected Function MaskPassword(ByVal strPassword As String) As String
        Dim intPasswordLength As Integer = (strPassword.Length)
        Dim strMaskedPassword As String = "*"
        Dim intPosition As Integer = 0

        ' A missing PasswordMaskingLength compares equal to 0 in VB, so the password length is
        ' used.
        If Session("PasswordMaskingLength") = 0 Then
            ' The loop stops at count minus 2 because the first star is already in the starting
            ' value; an empty password still gives one star, since 0 To -2 does not run.
            For intPosition = 0 To intPasswordLength - 2
                strMaskedPassword &= "*"
            Next
        Else
            For intPosition = 0 To Session("PasswordMaskingLength") - 2
                strMaskedPassword &= "*"
            Next
        End If

        Return strMaskedPassword
    End Function

    ''' <summary>
    ''' Audits a clipboard copy. The hidden field's text before the first ¿ selects the kind:
    ''' "Password¿..." logs a password copy and notifies subscribers, while anything else, including
    ''' an empty value, logs a username copy without a notification.
    ''' </summary>
    Protected Sub AddAuditLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddAuditLink.Click
        Dim strAuditTitle As String = ""
        Dim strAuditDetails As String = ""
        Dim LogTitle As String = HttpUtility.HtmlDecode(Title_Field.Text)
        Dim LogDescription2 As String = HttpUtility.HtmlDecode(Description.Text)
        Dim LogUsername2 As String = HttpUtility.HtmlDecode(Username.Text)
        Dim strTitlesString As String = ""

        Dim xArray() As String
        Dim DataValue As String = ""
        ' Split on a value with no ¿ returns the whole value as its single element, so xArray(0)
        ' always exists.
        xArray = hiddenPasswordField.Value.ToString.Split("¿"c)
        DataValue = xArray(0)

        If DataValue = "Password" Then
            strAuditTitle = "Password Copied to Clipboard"
            strAuditDetails = CType(HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") copied the password for '" & LogTitle & "' (" & Session("PasswordList") & ") to the clipboard. ", String)

            strTitlesString = "(Title = " & LogTitle
            If LogUsername2 <> "" Then
                strTitlesString &= ", Username = " & LogUsername2
            End If
            If LogDescription2 <> "" Then
                strTitlesString &= ", Description = " & LogDescription2
            End If
            strAuditDetails &= strTitlesString & ")."

            Call cs_lib.NotifySubscribers("Password Copied To Clipboard", Request.QueryString("PasswordListID"), Session("PasswordList"), Request.QueryString("PasswordID"), LogTitle)
        Else
            strAuditTitle = "UserName Copied to Clipboard"
            strAuditDetails = CType(HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") copied the UserName for '" & LogTitle & "' (" & Session("PasswordList") & ") to the clipboard. ", String)

            strTitlesString = "(Title = " & LogTitle
            If LogUsername2 <> "" Then
                strTitlesString &= ", Username = " & LogUsername2
            End If
            If LogDescription2 <> "" Then
                strTitlesString &= ", Description = " & LogDescription2
            End If
            strAuditDetails &= strTitlesString & ")."
        End If

        If Session("AccessReason") <> "" Then
            strAuditDetails += " Reason: " & Session("AccessReason")
            If Right(Session("AccessReason"), 1) <> "." Then strAuditDetails &= "."
        End If

        Call cs_lib.AddAuditing(strAuditTitle, strAuditDetails, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))

        ' Runs for both kinds of copy and calls the function on the top window, not on this page's
        ' frame.
        Dim ClearClipboardJS As String = "top.initiateClipboardClear();"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ClearClipboard", ClearClipboardJS.ToString, True)
    End Sub

    ''' <summary>
    ''' Appends each bad password and a ¿ separator to the BadPasswords text, so rows "abc" and
    ''' "123" add "abc¿123¿". Text already in the box is kept, and an empty result adds nothing.
    ''' </summary>
    Sub QueryBadPasswords()
        Dim LineFeeds As String = ""
        BadPasswordsDataTable = cs_lib.QueryBadPasswords(New String() {""})
        If BadPasswordsDataTable.Rows.Count = 0 Then
        Else
            For Each dRow As DataRow In BadPasswordsDataTable.Rows
                BadPasswords.Text += dRow("BadPassword") + "¿"
            Next
        End If
    End Sub
End Class
