Imports System.Web
Imports System.Web.UI
Imports System.Web.HttpUtility
Imports System.Globalization
Imports System.Data.OleDb

Public Class passwords_Shared_viewhistory
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Each compared field is laid out as a set of controls: a caption label, a left value, a
    ''' middle marker image, a right value and a row container. The containers are what
    ''' ApplyFieldCustomisations shows or hides. The value pairs and marker images are what
    ''' PopulateFields, the highlight helpers and ResetHighlightedFields restyle.
    ''' </summary>
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadToolTipManager1 As Global.Telerik.Web.UI.RadToolTipManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents DateChanged1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents DateChanged2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents HeaderDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Image3 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents TopHorizLine As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ChangedByLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents ChangedBy1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents ChangedByImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents ChangedBy2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents ChangedByDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents TitleLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Title1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents TitleImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Title2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents TitleDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents UserNameLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents UserName1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents UserNameImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents UserName2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents UserNameDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents DescriptionLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Description1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents DescriptionImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Description2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents DescriptionDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField1Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField1_1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField1Image As Global.System.Web.UI.WebControls.Image
    Protected WithEvents GenericField1_2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField1Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField2Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField2_1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField2Image As Global.System.Web.UI.WebControls.Image
    Protected WithEvents GenericField2_2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField2Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField3Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField3_1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField3Image As Global.System.Web.UI.WebControls.Image
    Protected WithEvents GenericField3_2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField3Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents AccountTypeLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents AccountType1Image As Global.System.Web.UI.WebControls.Image
    Protected WithEvents AccountType1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents AccountTypeImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents AccountType2Image As Global.System.Web.UI.WebControls.Image
    Protected WithEvents AccountType2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents AccountTypeDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents URLLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents URL1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents URLImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents URL2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents URLDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents PasswordLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Password1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PasswordImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Password2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ExpiryDateLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents ExpiryDate1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents ExpiryDateImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents ExpiryDate2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents ExpiryDateDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents NotesLabel As Global.System.Web.UI.WebControls.Label
    ''' <summary>
    ''' The Notes values are generic HTML elements rather than Labels, so they are filled through
    ''' InnerHtml and styled through their Style collection. This is why they need HighlightField2
    ''' instead of HighlightField.
    ''' </summary>
    Protected WithEvents Notes1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents NotesImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Notes2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents NotesDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents BottomHorizLine As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents PreviousButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents NextButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents CloseButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents RadAjaxPanel1 As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    ''' <summary>
    ''' These two text boxes hold the PasswordHistoryID of the record shown on the left and on the
    ''' right. Their Text is posted back with the form, which lets PopulateFields work out which
    ''' neighbouring pair to fetch when Previous or Next is clicked.
    ''' </summary>
    Protected WithEvents LeftPasswordHistoryID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents RightPasswordHistoryID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' Typed accessor that casts the request's profile to DefaultProfile.
    ''' </summary>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Typed accessor that casts the running application object to the site's global application
    ''' class.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property


    ''' <summary>
    ''' Setup runs only on the first request; the Previous/Next postbacks skip it, so the checks and
    ''' the "Password Viewed" audit entry happen once per opening of the page. The order matters:
    ''' the permission and list queries fill Session values that the access-reason check reads, and
    ''' any of the redirects stops the request before fields are populated or the view is logged.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Page.IsPostBack = False Then

            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ValidateReferringPage({""})

            QueryIfUserHasPermissions()

            QueryPasswordListOptions()

            ' Session("ProvideAccessReason") was just set by QueryPasswordListOptions, so this
            ' check must stay after that call. Redirect with True ends the response, and the
            ' current query string is carried along so the reason page can send the user back with
            ' the same parameters.
            If Session("ProvideAccessReason") = "True" AndAlso Not cs_lib.AccessReasonProvided() Then
                Response.Redirect("/passwords/shared/provideaccessreason2.aspx?NavBackTo=ViewHistory&" & Request.QueryString.ToString(), True)
            End If

            ' On first load the left ID box is empty and no navigation is given, so PopulateFields
            ' asks for the starting pair of history records.
            PopulateFields("")

            ApplyFieldCustomisations()

            AddPasswordViewedEvent()

            ' When the page was opened from the passwords page, a startup script asks the
            ' top-level window to refresh its grid by calling its refreshPasswordsGrid function
            ' with an empty argument.
            If Request.QueryString("NavFrom") = "PasswordsPage" Then
                Dim strScript As String = "top.refreshPasswordsGrid('');"
                ScriptManager.RegisterStartupScript(Me, Me.GetType, "RefreshGrid", strScript.ToString(), True)
            End If

        End If

    End Sub


    ''' <summary>
    ''' Loads the settings of the password list named by the PasswordListID query value, using the
    ''' administration variant of the query when Session("NavigatedFromAdministration") is True. It
    ''' copies those settings into Session. No rows sends the user to the record-not-found page.
    ''' With several rows, each iteration overwrites the same keys, so the last row's values are the
    ''' ones that remain.
    ''' </summary>
    Public Sub QueryPasswordListOptions()

        Dim strPermission As String = "G"
        Dim myDataTable As New DataTable
        Dim myDataRow As DataRow

        If Session("NavigatedFromAdministration") = True Then
            myDataTable = QueryPasswordListAccess_Admin({Request.QueryString("PasswordListID")})
        Else
            myDataTable = QueryPasswordListAccess({Request.QueryString("PasswordListID")})
        End If

        If myDataTable.Rows.Count = 0 Then

            ' Response.Redirect with a single argument ends the response, so execution does not
            ' fall through to the loop below.
            Response.Redirect("/error/recordnotfound.aspx")

        Else

            For Each myDataRow In myDataTable.Rows

                strPermission = myDataRow("Permissions")

                'if the user is a guest and if the account has permission to create passwords
                If strPermission = "G" And Session("GuestCanCreatePasswords") = True Then
                    Session("ApplyGuestPermissions") = True
                    ' The Session key is spelled exactly as shown, and anything reading it must
                    ' use the same spelling.
                    Session("GuestPermissionsSecurityGropID") = myDataRow("SecurityGroupID").ToString()
                    Session("ADSecurityGroup") = myDataRow("ADSecurityGroup").ToString()
                    Session("SecurityGroupName") = myDataRow("SecurityGroupName").ToString()
                Else
                    Session("ApplyGuestPermissions") = False
                    Session("GuestPermissionsSecurityGropID") = Nothing
                    Session("ADSecurityGroup") = Nothing
                    Session("SecurityGroupName") = Nothing
                End If

                Session("PasswordListPermissions") = strPermission
                Session("PrivatePasswordList") = myDataRow("PrivatePasswordList").ToString
                Session("PasswordList") = myDataRow("PasswordList")
                Session("PasswordStrengthPolicyID") = myDataRow("PasswordStrengthPolicyID")
                Session("PasswordGeneratorID") = myDataRow("PasswordGeneratorID").ToString
                Session("PasswordListCodePage") = myDataRow("CodePage").ToString
                Session("PreventPasswordReuse") = myDataRow("PreventPasswordReuse").ToString
                Session("PreventExpiryDateModification") = myDataRow("PreventExpiryDateModification")
                Session("ResetExpiryDate") = myDataRow("ResetExpiryDate")
                Session("PreventBadPasswordUse") = myDataRow("PreventBadPasswordUse")
                ' Page_Load reads this value immediately after this method returns to decide
                ' whether an access reason must be collected first.
                Session("ProvideAccessReason") = myDataRow("ProvideAccessReason")
                Session("TreePath") = myDataRow("TreePath")

            Next

        End If

        myDataTable.Dispose()

    End Sub


    ''' <summary>
    ''' Fills the left and right columns with two history records of the password in the PasswordID
    ''' query value, then highlights every field that differs. The navigation argument is "", "Next"
    ''' or "Previous". Combined with the IDs posted in the two hidden boxes, it decides which record
    ''' ID is sent to CompareSharedPasswordHistory and which returned row goes on the left. It also
    ''' disables Previous or Next at the ends of the history.
    ''' </summary>
    Public Sub PopulateFields(ByVal strNavigation As String)

        Dim myDataTable As New DataTable
        Dim myDataRow As DataRow
        Dim strDateChanged As String
        Dim intCounter As Integer
        Dim strPasswordHistoryID, strPasswordHistoryIDForQuery, strNextLeftPasswordHistoryID, strNextRightPasswordValue, strImageURL As String
        Dim intShowRecord As Integer
        strImageURL = ""

        myDataTable = New DataTable

        strPasswordHistoryIDForQuery = ""

        strPasswordHistoryID = LeftPasswordHistoryID.Text
        strNextRightPasswordValue = RightPasswordHistoryID.Text

        ' An empty left ID means no pair has been shown yet, so the query ID stays empty and the
        ' query returns the starting pair.
        If strPasswordHistoryID = "" Then 'if this is the first time the page is visited.
            strPasswordHistoryIDForQuery = ""
        Else
            'if the user clicks on the next chevron, use the right ID for the query, otherwise use the ID shown in the left ID field.
            If strNavigation = "Next" Then
                strPasswordHistoryIDForQuery = CLng(RightPasswordHistoryID.Text)
            Else
                strPasswordHistoryIDForQuery = CLng(LeftPasswordHistoryID.Text)
            End If
        End If

        ' The argument order is navigation direction, password ID, then history ID. The empty
        ' strings from a first visit are passed through as they are.
        myDataTable = CompareSharedPasswordHistory({strNavigation, Request.QueryString("PasswordID"), strPasswordHistoryIDForQuery})


        If myDataTable.Rows.Count = 0 Then

            Response.Redirect("/error/recordnotfound.aspx")

        ElseIf myDataTable.Rows.Count = 1 Then

            ' Only one history record exists. It is shown on the left, the right side says there
            ' is nothing to compare, and both navigation buttons are disabled because there is no
            ' other record to move to.
            For Each myDataRow In myDataTable.Rows

                strDateChanged = ""

                ' The user's own culture wins when Session("UserCultureInfo") is non-empty;
                ' otherwise the session's CultureInfo is used. Both keys must be present, because
                ' ToString is called on them. The format is the culture's short date pattern plus
                ' its long time pattern, for example "M/d/yyyy h:mm:ss tt" for en-US. Only the
                ' pattern comes from that culture: no provider is passed to String.Format, so
                ' separators and AM/PM markers come from the thread's current culture.
                If Session("UserCultureInfo").ToString <> "" Then
                    Dim myDateTimeFormatInfo As DateTimeFormatInfo = New CultureInfo(Session("UserCultureInfo").ToString, False).DateTimeFormat
                    strDateChanged = String.Format("{0:" & myDateTimeFormatInfo.ShortDatePattern & " " & myDateTimeFormatInfo.LongTimePattern & "}", CDate(myDataRow("DateChanged")))
                    DateChanged1.Text = strDateChanged
                Else
                    Dim myDateTimeFormatInfo As DateTimeFormatInfo = New CultureInfo(Session("CultureInfo").ToString, False).DateTimeFormat
                    strDateChanged = String.Format("{0:" & myDateTimeFormatInfo.ShortDatePattern & " " & myDateTimeFormatInfo.LongTimePattern & "}", CDate(myDataRow("DateChanged")))
                    DateChanged1.Text = strDateChanged
                End If

                ' Label text is written into the page as markup, so every database value is
                ' HTML-encoded before display. The difference checks later compare these encoded
                ' strings.
                ChangedBy1.Text = HtmlEncode(myDataRow("FirstName").ToString) & " " & HtmlEncode(myDataRow("Surname").ToString) & " (" & HtmlEncode(myDataRow("UserID").ToString) & ")"
                Title1.Text = HtmlEncode(myDataRow("Title").ToString)
                UserName1.Text = HtmlEncode(myDataRow("UserName").ToString)
                Description1.Text = HtmlEncode(myDataRow("Description").ToString)
                GenericField1_1.Text = HtmlEncode(myDataRow("GenericField1").ToString)
                GenericField2_1.Text = HtmlEncode(myDataRow("GenericField2").ToString)
                GenericField3_1.Text = HtmlEncode(myDataRow("GenericField3").ToString)

                ' A row with no image file name shows a blank spacer and an empty account type. So
                ' two records whose types both lack an image compare as equal.
                If myDataRow("ImageFileName").ToString <> "" Then
                    AccountType1Image.ImageUrl = "/images/LookupImages/" + myDataRow("ImageFileName").ToString
                    AccountType1.Text = HtmlEncode(myDataRow("AccountType").ToString)
                Else
                    AccountType1Image.ImageUrl = "/images/spacer_16x16.png"
                    AccountType1.Text = ""
                End If

                URL1.Text = HtmlEncode(myDataRow("URL").ToString)
                Password1.Text = HtmlEncode(myDataRow("Password").ToString)
                ' Notes are assigned as markup without encoding, so formatting stored in them
                ' renders in the page.
                Notes1.InnerHtml = myDataRow("Notes").ToString
                ' The expiry date uses the "d" short date format with the chosen culture passed as
                ' the provider. Session("CultureInfo") is used unless Session("UserCultureInfo")
                ' is non-empty.
                If myDataRow("ExpiryDate") IsNot DBNull.Value Then
                    Dim ci As New CultureInfo(HttpContext.Current.Session("CultureInfo").ToString)
                    If HttpContext.Current.Session("UserCultureInfo").ToString <> "" Then
                        ci = New CultureInfo(HttpContext.Current.Session("UserCultureInfo").ToString)
                    End If
                    ExpiryDate1.Text = CDate(myDataRow("ExpiryDate")).ToString("d", ci)
                End If

                DateChanged2.Text = "No previous record to display"
                ' The ID of the only record is kept on the left and the right ID is cleared, so a
                ' later postback sees no right-hand record.
                LeftPasswordHistoryID.Text = myDataRow("PasswordHistoryID")
                RightPasswordHistoryID.Text = ""
                PreviousButton.Enabled = False
                NextButton.Enabled = False

            Next

        Else

            ' intCounter numbers the returned rows from 1, so the loop can tell which row goes on
            ' the left.
            intCounter = 1

            For Each myDataRow In myDataTable.Rows

                intShowRecord = 0

                ' The first load or Next puts the first returned row on the left; Previous puts
                ' the second row there. Every other row goes to the right side, so if more than
                ' two rows come back, the last of them is what remains on the right. For example,
                ' on first load with rows A and B, A fills the left and B the right, and the
                ' hidden boxes become A's and B's history IDs.
                If strPasswordHistoryIDForQuery = "" Or strNavigation = "Next" Then 'if this is the first time the page is visited.
                    intShowRecord = 1
                Else
                    intShowRecord = 2
                End If

                If intCounter = intShowRecord Then

                    strDateChanged = ""

                    If Session("UserCultureInfo").ToString <> "" Then
                        Dim myDateTimeFormatInfo As DateTimeFormatInfo = New CultureInfo(Session("UserCultureInfo").ToString, False).DateTimeFormat
                        strDateChanged = String.Format("{0:" & myDateTimeFormatInfo.ShortDatePattern & " " & myDateTimeFormatInfo.LongTimePattern & "}", CDate(myDataRow("DateChanged")))
                        DateChanged1.Text = strDateChanged
                    Else
                        Dim myDateTimeFormatInfo As DateTimeFormatInfo = New CultureInfo(Session("CultureInfo").ToString, False).DateTimeFormat
                        strDateChanged = String.Format("{0:" & myDateTimeFormatInfo.ShortDatePattern & " " & myDateTimeFormatInfo.LongTimePattern & "}", CDate(myDataRow("DateChanged")))
                        DateChanged1.Text = strDateChanged
                    End If

                    ChangedBy1.Text = HtmlEncode(myDataRow("FirstName").ToString) & " " & HtmlEncode(myDataRow("Surname").ToString) & " (" & HtmlEncode(myDataRow("UserID").ToString) & ")"
                    Title1.Text = HtmlEncode(myDataRow("Title").ToString)
                    UserName1.Text = HtmlEncode(myDataRow("UserName").ToString)
                    Description1.Text = HtmlEncode(myDataRow("Description").ToString)
                    GenericField1_1.Text = HtmlEncode(myDataRow("GenericField1").ToString)
                    GenericField2_1.Text = HtmlEncode(myDataRow("GenericField2").ToString)
                    GenericField3_1.Text = HtmlEncode(myDataRow("GenericField3").ToString)

                    If myDataRow("ImageFileName").ToString <> "" Then
                        AccountType1Image.ImageUrl = "/images/LookupImages/" + myDataRow("ImageFileName").ToString
                        AccountType1.Text = HtmlEncode(myDataRow("AccountType").ToString)
                    Else
                        AccountType1Image.ImageUrl = "/images/spacer_16x16.png"
                        AccountType1.Text = ""
                    End If

                    URL1.Text = HtmlEncode(myDataRow("URL").ToString)
                    Password1.Text = HtmlEncode(myDataRow("Password").ToString)
                    Notes1.InnerHtml = myDataRow("Notes").ToString
                    If myDataRow("ExpiryDate") IsNot DBNull.Value Then
                        Dim ci As New CultureInfo(HttpContext.Current.Session("CultureInfo").ToString)
                        If HttpContext.Current.Session("UserCultureInfo").ToString <> "" Then
                            ci = New CultureInfo(HttpContext.Current.Session("UserCultureInfo").ToString)
                        End If
                        ExpiryDate1.Text = CDate(myDataRow("ExpiryDate")).ToString("d", ci)
                    Else
                        ExpiryDate1.Text = ""
                    End If

                    ' The click handlers re-enable both buttons before this method runs. So
                    ' Previous ends up disabled only when the left record carries the highest
                    ' history ID reported for the result.
                    If myDataRow("PasswordHistoryID") = myDataRow("MaxPasswordHistoryID") Then
                        PreviousButton.Enabled = False
                    End If

                    ' The left box must hold the left record's ID, because a later Previous
                    ' queries from it.
                    LeftPasswordHistoryID.Text = myDataRow("PasswordHistoryID")

                Else

                    ' The same culture selection as for the left date applies, but the result goes
                    ' to the right-hand column.
                    strDateChanged = ""

                    If Session("UserCultureInfo").ToString <> "" Then
                        Dim myDateTimeFormatInfo As DateTimeFormatInfo = New CultureInfo(Session("UserCultureInfo").ToString, False).DateTimeFormat
                        strDateChanged = String.Format("{0:" & myDateTimeFormatInfo.ShortDatePattern & " " & myDateTimeFormatInfo.LongTimePattern & "}", CDate(myDataRow("DateChanged")))
                        DateChanged2.Text = strDateChanged
                    Else
                        Dim myDateTimeFormatInfo As DateTimeFormatInfo = New CultureInfo(Session("CultureInfo").ToString, False).DateTimeFormat
                        strDateChanged = String.Format("{0:" & myDateTimeFormatInfo.ShortDatePattern & " " & myDateTimeFormatInfo.LongTimePattern & "}", CDate(myDataRow("DateChanged")))
                        DateChanged2.Text = strDateChanged
                    End If

                    ChangedBy2.Text = HtmlEncode(myDataRow("FirstName").ToString) & " " & HtmlEncode(myDataRow("Surname").ToString) & " (" & HtmlEncode(myDataRow("UserID").ToString) & ")"
                    Title2.Text = HtmlEncode(myDataRow("Title").ToString)
                    UserName2.Text = HtmlEncode(myDataRow("UserName").ToString)
                    Description2.Text = HtmlEncode(myDataRow("Description").ToString)
                    GenericField1_2.Text = HtmlEncode(myDataRow("GenericField1").ToString)
                    GenericField2_2.Text = HtmlEncode(myDataRow("GenericField2").ToString)
                    GenericField3_2.Text = HtmlEncode(myDataRow("GenericField3").ToString)

                    If myDataRow("ImageFileName").ToString <> "" Then
                        AccountType2Image.ImageUrl = "/images/LookupImages/" + myDataRow("ImageFileName").ToString
                        AccountType2.Text = HtmlEncode(myDataRow("AccountType").ToString)
                    Else
                        AccountType2Image.ImageUrl = "/images/spacer_16x16.png"
                        AccountType2.Text = ""
                    End If

                    URL2.Text = HtmlEncode(myDataRow("URL").ToString)
                    Password2.Text = HtmlEncode(myDataRow("Password").ToString)
                    Notes2.InnerHtml = myDataRow("Notes").ToString
                    If myDataRow("ExpiryDate") IsNot DBNull.Value Then
                        Dim ci As New CultureInfo(HttpContext.Current.Session("CultureInfo").ToString)
                        If HttpContext.Current.Session("UserCultureInfo").ToString <> "" Then
                            ci = New CultureInfo(HttpContext.Current.Session("UserCultureInfo").ToString)
                        End If
                        ExpiryDate2.Text = CDate(myDataRow("ExpiryDate")).ToString("d", ci)
                    Else
                        ExpiryDate2.Text = ""
                    End If

                    ' Next ends up disabled only when the right record carries the lowest history
                    ' ID reported for the result.
                    If myDataRow("PasswordHistoryID") = myDataRow("MinPasswordHistoryID") Then
                        NextButton.Enabled = False
                    End If

                    ' The right box must hold the right record's ID, because a later Next queries
                    ' from it.
                    RightPasswordHistoryID.Text = myDataRow("PasswordHistoryID")

                End If

                intCounter = intCounter + 1

            Next

            ' The comparisons run only after both columns are filled. They only add highlighting
            ' and never remove it, so callers that show a new pair must call
            ' ResetHighlightedFields first. Each difference highlights both values and switches
            ' the shared middle image.
            If ChangedBy1.Text <> ChangedBy2.Text Then
                HighlightField(ChangedBy1)
                HighlightField(ChangedBy2)
                ShowDifferenceImage(ChangedByImage)
            End If

            If Title1.Text <> Title2.Text Then
                HighlightField(Title1)
                HighlightField(Title2)
                ShowDifferenceImage(TitleImage)
            End If

            If UserName1.Text <> UserName2.Text Then
                HighlightField(UserName1)
                HighlightField(UserName2)
                ShowDifferenceImage(UserNameImage)
            End If

            If Description1.Text <> Description2.Text Then
                HighlightField(Description1)
                HighlightField(Description2)
                ShowDifferenceImage(DescriptionImage)
            End If

            If GenericField1_1.Text <> GenericField1_2.Text Then
                HighlightField(GenericField1_1)
                HighlightField(GenericField1_2)
                ShowDifferenceImage(GenericField1Image)
            End If

            If GenericField2_1.Text <> GenericField2_2.Text Then
                HighlightField(GenericField2_1)
                HighlightField(GenericField2_2)
                ShowDifferenceImage(GenericField2Image)
            End If

            If GenericField3_1.Text <> GenericField3_2.Text Then
                HighlightField(GenericField3_1)
                HighlightField(GenericField3_2)
                ShowDifferenceImage(GenericField3Image)
            End If

            If AccountType1.Text <> AccountType2.Text Then
                HighlightField(AccountType1)
                HighlightField(AccountType2)
                ShowDifferenceImage(AccountTypeImage)
            End If

            If URL1.Text <> URL2.Text Then
                HighlightField(URL1)
                HighlightField(URL2)
                ShowDifferenceImage(URLImage)
            End If

            If Password1.Text <> Password2.Text Then
                HighlightField(Password1)
                HighlightField(Password2)
                ShowDifferenceImage(PasswordImage)
            End If

            ' Notes are compared by their markup and restyled through CSS, because their controls
            ' have no ForeColor or BackColor properties.
            If Notes1.InnerHtml <> Notes2.InnerHtml Then
                HighlightField2(Notes1)
                HighlightField2(Notes2)
                ShowDifferenceImage(NotesImage)
            End If

            If ExpiryDate1.Text <> ExpiryDate2.Text Then
                HighlightField(ExpiryDate1)
                HighlightField(ExpiryDate2)
                ShowDifferenceImage(ExpiryDateImage)
            End If

        End If

        myDataTable.Dispose()

    End Sub


    'query to find out whether the current user actually has permissions to view the password
    'if they are not supposed to, the page redirects to the Insufficient Permissions error page
    Private Sub QueryIfUserHasPermissions()

        Dim myDataTable As New DataTable
        Dim myDataRow As DataRow

        myDataTable = QueryPasswordsACLForUser({Request.QueryString("PasswordID")})

        If myDataTable.Rows.Count = 0 Then

            If Request.QueryString("ViewPassword") IsNot Nothing Then
                If Request.QueryString("ViewPassword") = True Then
                    Response.Redirect("/error/insufficientpermissions.aspx")
                Else
                    Response.Redirect("/error/insufficientpermissions2.aspx")
                End If
            Else
                Response.Redirect("/error/insufficientpermissions2.aspx")
            End If

        Else

            For Each myDataRow In myDataTable.Rows

                ' With several ACL rows, each iteration overwrites Session("Permission"), so the
                ' last row's permission is the one kept.
                Session("Permission") = myDataRow("Permissions")

            Next

        End If

        myDataTable.Dispose()

    End Sub


    ''' <summary>
    ''' Shows or hides each field row according to the password list's customisation record, and
    ''' sets the captions of the three generic fields. CInt requires a numeric PasswordListID. The
    ''' "Changed by" row is not affected here.
    ''' </summary>
    Protected Sub ApplyFieldCustomisations()

        Dim strMySQL As String = ""
        Dim myDataTable As New DataTable
        Dim myDataRow As DataRow

        myDataTable = New DataTable
        myDataTable = QueryPasswordListCustomisations(CInt(Request.QueryString("PasswordListID")))

        If myDataTable.Rows.Count = 0 Then

            ' With no customisation record the defaults apply: title, user name, description, URL,
            ' password, expiry date and notes are shown, while the generic fields and account type
            ' are hidden.
            TitleDiv.Visible = True
            UserNameDiv.Visible = True
            DescriptionDiv.Visible = True
            GenericField1Div.Visible = False
            GenericField2Div.Visible = False
            GenericField3Div.Visible = False
            AccountTypeDiv.Visible = False
            URLDiv.Visible = True
            PasswordDiv.Visible = True
            ExpiryDateDiv.Visible = True
            NotesDiv.Visible = True

        Else

            For Each myDataRow In myDataTable.Rows

                ' Title is shown whatever the record says. Every other row follows its _Visible
                ' column, whose value is converted implicitly to Boolean.
                TitleDiv.Visible = True
                UserNameDiv.Visible = myDataRow("UserName_Visible")
                DescriptionDiv.Visible = myDataRow("Description_Visible")
                GenericField1Div.Visible = myDataRow("GenericField1_Visible")
                GenericField2Div.Visible = myDataRow("GenericField2_Visible")
                GenericField3Div.Visible = myDataRow("GenericField3_Visible")
                AccountTypeDiv.Visible = myDataRow("AccountType_Visible")

                URLDiv.Visible = myDataRow("URL_Visible")
                PasswordDiv.Visible = myDataRow("Password_Visible")
                ExpiryDateDiv.Visible = myDataRow("ExpiryDate_Visible")
                NotesDiv.Visible = myDataRow("Notes_Visible")

                ' An empty caption falls back to the generic name, so a field switched on without
                ' a label still gets a visible caption.
                If myDataRow("GenericField1_Label").ToString = "" Then
                    GenericField1Label.Text = "Generic Field 1"
                Else
                    GenericField1Label.Text = myDataRow("GenericField1_Label")
                End If

                If myDataRow("GenericField2_Label").ToString = "" Then
                    GenericField2Label.Text = "Generic Field 2"
                Else
                    GenericField2Label.Text = myDataRow("GenericField2_Label")
                End If

                If myDataRow("GenericField3_Label").ToString = "" Then
                    GenericField3Label.Text = "Generic Field 3"
                Else
                    GenericField3Label.Text = myDataRow("GenericField3_Label")
                End If

            Next

        End If

        myDataTable.Dispose()

    End Sub


    ''' <summary>
    ''' Marks a changed value with white bold text on a blue background. The argument is late-bound,
    ''' so it works on any control that exposes ForeColor, BackColor and Font, such as the Labels
    ''' here. The colour (79, 129, 189) equals the #4f81bd used by HighlightField2, so labels and
    ''' notes are highlighted alike.
    ''' </summary>
    Public Sub HighlightField(ByVal objMyField As Object)
        objMyField.ForeColor = Drawing.Color.White
        objMyField.BackColor = Drawing.Color.FromArgb(79, 129, 189)
        objMyField.Font.Bold = True
    End Sub


    ''' <summary>
    ''' Does the same highlighting as HighlightField through inline CSS, for HTML elements such as
    ''' the Notes containers that have no ForeColor or BackColor properties.
    ''' </summary>
    Public Sub HighlightField2(ByVal objMyField As Object)
        objMyField.Style("color") = "White"
        objMyField.Style("background-color") = "#4f81bd"
        objMyField.Style("font-weight") = "Bold"
    End Sub


    ''' <summary>
    ''' Switches a field's middle marker to the "different" image. Late-bound member access in
    ''' Visual Basic ignores case, so ImageURL resolves to the Image control's ImageUrl.
    ''' ResetHighlightedFields switches the marker back.
    ''' </summary>
    Public Sub ShowDifferenceImage(ByVal objMyField As Object)
        objMyField.ImageURL = "~/images/compare_different.png"
    End Sub


    ''' <summary>
    ''' Looks up the current password by list and password ID, then for each returned row notifies
    ''' subscribers and writes a "Password Viewed" audit entry. It is called only on first load, so
    ''' paging through history with Previous/Next does not log further views. No row sends the user
    ''' to the record-not-found page.
    ''' </summary>
    Public Sub AddPasswordViewedEvent()

        Dim myDataTable As New DataTable
        Dim myDataRow As DataRow
        Dim strPasswordID, strTitle, strDescription, strUsername, strAuditingLogDetails, strEventDetails As String
        strPasswordID = ""
        strTitle = ""
        strDescription = ""
        strUsername = ""
        strAuditingLogDetails = ""
        strEventDetails = ""

        myDataTable = QueryPassword({Request.QueryString("PasswordListID"), Request.QueryString("PasswordID")})

        If myDataTable.Rows.Count = 0 Then

            Response.Redirect("/error/recordnotfound.aspx")

        Else

            For Each myDataRow In myDataTable.Rows

                ' The password ID comes from the query string rather than the row, and CInt later
                ' requires it to be numeric.
                strPasswordID = Request.QueryString("PasswordID").ToString
                strTitle = myDataRow("Title").ToString
                strDescription = myDataRow("Description").ToString
                strUsername = myDataRow("Username").ToString
                NotifySubscribers("Password Viewed", CInt(Request.QueryString("PasswordListID")), myDataRow("PasswordList"), CInt(strPasswordID), strTitle)

                ' The entry starts with the viewer's name and user ID from Session, then the
                ' quoted title and the list name in parentheses.
                strAuditingLogDetails = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password for '" & strTitle & "' (" & myDataRow("PasswordList") & "). "

                ' Title is always included, while username and description are added only when
                ' non-empty. For example, title "Mail", an empty username and description "Shared
                ' inbox" produce "(Title = Mail, Description = Shared inbox)." once the closing
                ' text is appended.
                strEventDetails = "(Title = " & strTitle

                If strUsername <> "" Then
                    strEventDetails = strEventDetails & ", Username = " & strUsername
                End If

                If strDescription <> "" Then
                    strEventDetails = strEventDetails & ", Description = " & strDescription
                End If

                strAuditingLogDetails = strAuditingLogDetails & strEventDetails & ")."

                ' An unset reason compares equal to an empty string here, so nothing is appended
                ' for it. A reason such as "Maintenance" becomes " Reason: Maintenance.", and a
                ' full stop is added only when the reason does not already end with one, which
                ' avoids a double period.
                If Session("AccessReason") <> "" Then
                    strAuditingLogDetails += " Reason: " & Session("AccessReason")
                    If Right(Session("AccessReason"), 1) <> "." Then
                        strAuditingLogDetails = strAuditingLogDetails & "."
                    End If
                End If

                AddAuditing("Password Viewed", strAuditingLogDetails, CInt(Request.QueryString("PasswordListID")), CInt(strPasswordID))

            Next

        End If

    End Sub


    ''' <summary>
    ''' Both buttons are re-enabled first so that PopulateFields alone decides which end, if any,
    ''' disables one. Highlights are cleared before repopulating because PopulateFields only adds
    ''' highlights, and a field that differed in the previous pair would otherwise stay marked.
    ''' </summary>
    Protected Sub NextButton_Click(sender As Object, e As EventArgs) Handles NextButton.Click

        NextButton.Enabled = True
        PreviousButton.Enabled = True

        ResetHighlightedFields()

        PopulateFields("Next")

    End Sub


    ''' <summary>
    ''' Mirrors NextButton_Click, with "Previous" telling PopulateFields to query from the left ID
    ''' and place the second returned row on the left.
    ''' </summary>
    Protected Sub PreviousButton_Click(sender As Object, e As EventArgs) Handles PreviousButton.Click

        NextButton.Enabled = True
        PreviousButton.Enabled = True

        ResetHighlightedFields()

        PopulateFields("Previous")

    End Sub

    ''' <summary>
    ''' Returns every compared pair to the unhighlighted look and sets each middle marker to the
    ''' "same" image. The look is grey text (&amp;H77 is 119, giving #777777), a light blue
    ''' background (#e7f1fb) and normal weight. The Notes pair gets the same colours as CSS values,
    ''' because those elements are styled through their Style collection.
    ''' </summary>
    Public Sub ResetHighlightedFields()
        ChangedBy1.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
        ChangedBy2.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
        ChangedBy1.BackColor = Drawing.Color.FromArgb(&HE7, &HF1, &HFB)
        ChangedBy2.BackColor = Drawing.Color.FromArgb(&HE7, &HF1, &HFB)
        ChangedBy1.Font.Bold = False
        ChangedBy2.Font.Bold = False
        ChangedByImage.ImageUrl = "~/images/compare_same.png"

        Title1.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
        Title2.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
        Title1.BackColor = Drawing.Color.FromArgb(&HE7, &HF1, &HFB)
        Title2.BackColor = Drawing.Color.FromArgb(&HE7, &HF1, &HFB)
        Title1.Font.Bold = False
        Title2.Font.Bold = False
        TitleImage.ImageUrl = "~/images/compare_same.png"

        UserName1.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
        UserName2.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
        UserName1.BackColor = Drawing.Color.FromArgb(&HE7, &HF1, &HFB)
        UserName2.BackColor = Drawing.Color.FromArgb(&HE7, &HF1, &HFB)
        UserName1.Font.Bold = False
        UserName2.Font.Bold = False
        UserNameImage.ImageUrl = "~/images/compare_same.png"

        Description1.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
        Description2.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
        Description1.BackColor = Drawing.Color.FromArgb(&HE7, &HF1, &HFB)
        Description2.BackColor = Drawing.Color.FromArgb(&HE7, &HF1, &HFB)
        Description1.Font.Bold = False
        Description2.Font.Bold = False
        DescriptionImage.ImageUrl = "~/images/compare_same.png"

        GenericField1_1.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
        GenericField1_2.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
        GenericField1_1.BackColor = Drawing.Color.FromArgb(&HE7, &HF1, &HFB)
        GenericField1_2.BackColor = Drawing.Color.FromArgb(&HE7, &HF1, &HFB)
        GenericField1_1.Font.Bold = False
        GenericField1_2.Font.Bold = False
        GenericField1Image.ImageUrl = "~/images/compare_same.png"

        GenericField2_1.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
        GenericField2_2.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
        GenericField2_1.BackColor = Drawing.Color.FromArgb(&HE7, &HF1, &HFB)
        GenericField2_2.BackColor = Drawing.Color.FromArgb(&HE7, &HF1, &HFB)
        GenericField2_1.Font.Bold = False
        GenericField2_2.Font.Bold = False
        GenericField2Image.ImageUrl = "~/images/compare_same.png"

        GenericField3_1.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
        GenericField3_2.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
        GenericField3_1.BackColor = Drawing.Color.FromArgb(&HE7, &HF1, &HFB)
        GenericField3_2.BackColor = Drawing.Color.FromArgb(&HE7, &HF1, &HFB)
        GenericField3_1.Font.Bold = False
        GenericField3_2.Font.Bold = False
        GenericField3Image.ImageUrl = "~/images/compare_same.png"

        ' Only the shared middle marker is reset for account type. The two per-side images hold
        ' the account type icons set by PopulateFields, not the difference marker.
        AccountType1.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
        AccountType2.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
        AccountType1.BackColor = Drawing.Color.FromArgb(&HE7, &HF1, &HFB)
        AccountType2.BackColor = Drawing.Color.FromArgb(&HE7, &HF1, &HFB)
        AccountType1.Font.Bold = False
        AccountType2.Font.Bold = False
        AccountTypeImage.ImageUrl = "~/images/compare_same.png"

        URL1.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
        URL2.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
        URL1.BackColor = Drawing.Color.FromArgb(&HE7, &HF1, &HFB)
        URL2.BackColor = Drawing.Color.FromArgb(&HE7, &HF1, &HFB)
        URL1.Font.Bold = False
        URL2.Font.Bold = False
        URLImage.ImageUrl = "~/images/compare_same.png"

        Password1.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
        Password2.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
        Password1.BackColor = Drawing.Color.FromArgb(&HE7, &HF1, &HFB)
        Password2.BackColor = Drawing.Color.FromArgb(&HE7, &HF1, &HFB)
        Password1.Font.Bold = False
        Password2.Font.Bold = False
        PasswordImage.ImageUrl = "~/images/compare_same.png"

        ExpiryDate1.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
        ExpiryDate2.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
        ExpiryDate1.BackColor = Drawing.Color.FromArgb(&HE7, &HF1, &HFB)
        ExpiryDate2.BackColor = Drawing.Color.FromArgb(&HE7, &HF1, &HFB)
        ExpiryDate1.Font.Bold = False
        ExpiryDate2.Font.Bold = False
        ExpiryDateImage.ImageUrl = "~/images/compare_same.png"

        Notes1.Style("color") = "#777777"
        Notes1.Style("background-color") = "#e7f1fb"
        Notes1.Style("font-weight") = "Normal"
        Notes2.Style("color") = "#777777"
        Notes2.Style("background-color") = "#e7f1fb"
        Notes2.Style("font-weight") = "Normal"
        NotesImage.ImageUrl = "~/images/compare_same.png"
    End Sub


End Class
