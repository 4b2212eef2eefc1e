' Loads one user account policy, chosen by the UserAccountPolicyID query string value, into text
' boxes and combo boxes, and writes the edited values back on save. On the first request Page_Load
' builds the locale list, fills every control from the policy row, then hides or disables
' authentication choices and the save button according to session flags. Each combo box whose
' value is non-empty is drawn in the &HFF3333 color, and the SelectedIndexChanged handlers keep
' that coloring current as choices change, using &H333333 for the empty value. Save and Cancel
' both return to default.aspx; only Save calls UpdateUserAccountPolicy, with the ID read again
' from the query string rather than from page state.
Imports System.Globalization
Imports System.Web
Imports Telerik.Web.UI

Public Class admin_useraccountpolicies_edit
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Control fields matched by ID to the page markup; WithEvents is what lets the Handles clauses
    ''' on the event methods below attach to them.
    ''' </summary>
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Label1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PolicyName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label3 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PolicyDescription As Global.System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' Each RadComboBox from here to StatisticsGraphTheme holds one policy setting, and the
    ''' coloring rule in PopulateFields and the change handlers treats an empty value as unset.
    ''' </summary>
    Protected WithEvents PasswordVisibility As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents AutoGeneratePasswords As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents EnableSearchStickiness As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents ShowActionsToolbar As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents ClickToOpenNavMenu As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents LocaleComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents AuthenticationOption As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents P_ShowHeader As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents P_ShowFilters As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents RA_ShowHeader As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents RA_Visible As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents PagerStyle As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents Charts_Visible As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents HideFavoritePasswords As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents Statistics_Visible As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents StatisticsGraphType As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents StatisticsGraphStacked As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents StatisticsGraphTheme As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents RequiredFieldValidator1 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator2 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' Typed view of the request's profile; the cast throws at run time if the profile object is
    ''' not a DefaultProfile.
    ''' </summary>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Typed access to the running application object as the site's global_asax class.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    ''' <summary>
    ''' All setup runs only on the first request. On postbacks the controls keep their items,
    ''' selections and colors from view state, and Load runs before the click handlers, so rerunning
    ''' PopulateFields here would overwrite the user's edits with the stored row before Save could
    ''' read them.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then

            ' The locale items must exist before PopulateFields sets LocaleComboBox.SelectedValue,
            ' so the stored culture name has an item to match.
            PopulateLocaleCombobox()

            PopulateFields()

            ' Under forms-based authentication the Active Directory options and Separate Password
            ' are hidden outright. Each text passed to FindItemByText must equal an item's text in
            ' the markup exactly, because the result is cast and used with no Nothing check.
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                DirectCast(AuthenticationOption.Items.FindItemByText("Passthrough AD Authentication"), ControlItem).Visible = False
                DirectCast(AuthenticationOption.Items.FindItemByText("Manual AD Authentication"), ControlItem).Visible = False
                DirectCast(AuthenticationOption.Items.FindItemByText("Manual AD and Google Authenticator"), ControlItem).Visible = False
                DirectCast(AuthenticationOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication"), ControlItem).Visible = False
                DirectCast(AuthenticationOption.Items.FindItemByText("Manual AD and ScramblePad Authentication"), ControlItem).Visible = False
                DirectCast(AuthenticationOption.Items.FindItemByText("Separate Password"), ControlItem).Visible = False
            End If

            ' For internet access these options stay visible but are disabled, leaving the
            ' system-wide setting enabled among those listed. This runs after PopulateFields, so a
            ' stored option that is now disabled still shows as the current selection; both this
            ' block and the one above can apply to the same request.
            If Session("AccessViaInternet") = True Then
                DirectCast(AuthenticationOption.Items.FindItemByText("Use the System Wide Authentication Settings"), ControlItem).Enabled = True
                DirectCast(AuthenticationOption.Items.FindItemByText("Passthrough AD Authentication"), ControlItem).Enabled = False
                DirectCast(AuthenticationOption.Items.FindItemByText("Google Authenticator"), ControlItem).Enabled = False
                DirectCast(AuthenticationOption.Items.FindItemByText("RSA SecurID Authentication"), ControlItem).Enabled = False
                DirectCast(AuthenticationOption.Items.FindItemByText("ScramblePad Authentication"), ControlItem).Enabled = False
                DirectCast(AuthenticationOption.Items.FindItemByText("Manual AD Authentication"), ControlItem).Enabled = False
                DirectCast(AuthenticationOption.Items.FindItemByText("Manual AD and Google Authenticator"), ControlItem).Enabled = False
                DirectCast(AuthenticationOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication"), ControlItem).Enabled = False
                DirectCast(AuthenticationOption.Items.FindItemByText("Manual AD and ScramblePad Authentication"), ControlItem).Enabled = False
                DirectCast(AuthenticationOption.Items.FindItemByText("Separate Password"), ControlItem).Enabled = False
            End If

            ' On a passive node saving is blocked three ways: the server control is disabled, the
            ' client click handler returns false so no postback starts, and the CSS class gives
            ' the disabled look.
            If Session("PassiveNode") = True Then

                SaveButton.Enabled = False
                SaveButton.Attributes("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"

            End If

        End If

    End Sub

    ''' <summary>
    ''' Reads the policy row for the query string ID and copies each column into its control,
    ''' coloring each combo box whose stored value is non-empty. Column names must match the query's
    ''' result, since DR.Item looks them up by name.
    ''' </summary>
    Sub PopulateFields()
        Dim DT As New DataTable

        Dim DR As DataRow

        ' The lookup helper takes an array of search values; here it carries the single policy ID
        ' straight from the query string.
        Dim SearchString(0) As String
        SearchString(0) = Request.QueryString("UserAccountPolicyID")

        DT = QueryUserAccountPolicies_Admin(SearchString)

        ' Response.Redirect with only a URL ends the response, so after the redirect nothing below
        ' runs for this request, including the Dispose call.
        If DT.Rows.Count = 0 Then

            'This should never happen. If it does, then transfer to the record not found error page.
            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=PopulateFields")

        Else

            ' Written as a loop, but every control is assigned rather than appended to, so with
            ' more than one row the last row's values are what show.
            For Each DR In DT.Rows

                PolicyName.Text = DR.Item("PolicyName")
                PolicyDescription.Text = DR.Item("PolicyDescription")
                ' Each SelectedValue assignment expects an item Value in that combo box; for
                ' example a CultureInfo column of en-US selects the locale item whose Value is
                ' en-US, and an empty column matches the Ignore item, whose Value is empty.
                PasswordVisibility.SelectedValue = DR.Item("PasswordVisibility")
                AutoGeneratePasswords.SelectedValue = DR.Item("AutoGeneratePasswords")
                EnableSearchStickiness.SelectedValue = DR.Item("EnableSearchStickiness")
                ShowActionsToolbar.SelectedValue = DR.Item("ShowActionsToolbar")
                ClickToOpenNavMenu.SelectedValue = DR.Item("ClickToOpenNavMenu")
                LocaleComboBox.SelectedValue = DR.Item("CultureInfo")
                AuthenticationOption.SelectedValue = DR.Item("AuthenticationOption")

                ' Non-empty stored values get the &HFF3333 color; an empty value leaves the
                ' control's existing color, and the change handlers later switch it to &H333333 if
                ' the user picks the empty value.
                If DR.Item("PasswordVisibility") <> "" Then
                    PasswordVisibility.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
                End If

                If DR.Item("AutoGeneratePasswords") <> "" Then
                    AutoGeneratePasswords.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
                End If

                If DR.Item("EnableSearchStickiness") <> "" Then
                    EnableSearchStickiness.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
                End If

                If DR.Item("ShowActionsToolbar") <> "" Then
                    ShowActionsToolbar.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
                End If

                If DR.Item("ClickToOpenNavMenu") <> "" Then
                    ClickToOpenNavMenu.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
                End If

                If DR.Item("CultureInfo") <> "" Then
                    LocaleComboBox.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
                End If

                If DR.Item("AuthenticationOption") <> "" Then
                    AuthenticationOption.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
                End If

                ' The second group of settings follows the same order: set the selection first,
                ' then color it by whether the column is empty.
                P_ShowHeader.SelectedValue = DR.Item("P_ShowHeader")
                P_ShowFilters.SelectedValue = DR.Item("P_ShowFilters")

                RA_ShowHeader.SelectedValue = DR.Item("RA_ShowHeader")
                RA_Visible.SelectedValue = DR.Item("RA_Visible")

                PagerStyle.SelectedValue = DR.Item("PagerStyle")

                Charts_Visible.SelectedValue = DR.Item("Charts_Visible")

                If DR.Item("P_ShowHeader") <> "" Then
                    P_ShowHeader.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
                End If

                If DR.Item("P_ShowFilters") <> "" Then
                    P_ShowFilters.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
                End If

                If DR.Item("RA_ShowHeader") <> "" Then
                    RA_ShowHeader.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
                End If

                If DR.Item("RA_Visible") <> "" Then
                    RA_Visible.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
                End If

                If DR.Item("PagerStyle") <> "" Then
                    PagerStyle.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
                End If

                If DR.Item("Charts_Visible") <> "" Then
                    Charts_Visible.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
                End If

                ' The favorites and statistics settings repeat the same select-then-color steps; a
                ' new setting needs a column here, a control field, a change handler and a slot in
                ' the save call.
                HideFavoritePasswords.SelectedValue = DR.Item("HideFavoritePasswords")
                Statistics_Visible.SelectedValue = DR.Item("Statistics_Visible")
                StatisticsGraphType.SelectedValue = DR.Item("StatisticsGraphType")
                StatisticsGraphStacked.SelectedValue = DR.Item("StatisticsGraphStacked")
                StatisticsGraphTheme.SelectedValue = DR.Item("StatisticsGraphTheme")

                If DR.Item("HideFavoritePasswords") <> "" Then
                    HideFavoritePasswords.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
                End If

                If DR.Item("Statistics_Visible") <> "" Then
                    Statistics_Visible.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
                End If

                If DR.Item("StatisticsGraphType") <> "" Then
                    StatisticsGraphType.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
                End If

                If DR.Item("StatisticsGraphStacked") <> "" Then
                    StatisticsGraphStacked.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
                End If

                If DR.Item("StatisticsGraphTheme") <> "" Then
                    StatisticsGraphTheme.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
                End If


            Next

        End If

        ' Reached only when the row count was non-zero, since the redirect branch ends the request
        ' first.
        DT.Dispose()

    End Sub

    ''' <summary>
    ''' Fills LocaleComboBox with one item per culture known to the framework and places an Ignore
    ''' item with an empty Value at the top.
    ''' </summary>
    Sub PopulateLocaleCombobox()

        Dim Counter As Integer = 0

        ' The Or combines both flags, so a culture is listed if it is specific or installed as a
        ' Win32 culture; the list therefore depends on the cultures available on the server.
        Dim Cultures As CultureInfo() = CultureInfo.GetCultures(CultureTypes.SpecificCultures Or CultureTypes.InstalledWin32Cultures)

        Dim NewItem As RadComboBoxItem

        For Each Culture As CultureInfo In Cultures

            NewItem = New RadComboBoxItem

            ' Text shows the display name plus the short date pattern, such as English (United
            ' States) - M/d/yyyy for en-US, while Value keeps only the culture name, en-US, which
            ' is what gets saved and later matched in PopulateFields.
            NewItem.Text = Culture.DisplayName & " - " & Culture.DateTimeFormat.ShortDatePattern
            NewItem.Value = Culture.Name

            'Add the item to the collection.
            LocaleComboBox.Items.Insert(Counter, NewItem)

            ' Counter is always the current item count, so each Insert lands at the end in the
            ' order GetCultures returned; the Sort call below sets the final order.
            Counter = Counter + 1

        Next

        'Now, sort the items in the combobox
        LocaleComboBox.Items.Sort()

        'Now, add the ignore option to it
        Dim BlankLine As New RadComboBoxItem
        ' Inserted only after sorting so the sort cannot move it from index 0.
        BlankLine.Text = "Ignore"
        ' The empty Value is what Save passes when no locale is chosen, and what PopulateFields
        ' selects for an empty CultureInfo column.
        BlankLine.Value = ""

        LocaleComboBox.Items.Insert(0, BlankLine)

    End Sub


    ''' <summary>
    ''' Sends every field to UpdateUserAccountPolicy by position, so the argument order here must
    ''' match that method's parameter list exactly; the ID is read from the query string again,
    ''' which works because the postback keeps the page URL with its query string.
    ''' </summary>
    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveButton.Click

        UpdateUserAccountPolicy(Request.QueryString("UserAccountPolicyID"), PolicyName.Text, PolicyDescription.Text, PasswordVisibility.SelectedValue, AutoGeneratePasswords.SelectedValue, EnableSearchStickiness.SelectedValue, ShowActionsToolbar.SelectedValue, ClickToOpenNavMenu.SelectedValue, LocaleComboBox.SelectedValue, AuthenticationOption.SelectedValue, P_ShowHeader.SelectedValue, P_ShowFilters.SelectedValue, RA_ShowHeader.SelectedValue, RA_Visible.SelectedValue, PagerStyle.SelectedValue, Charts_Visible.SelectedValue, HideFavoritePasswords.SelectedValue, Statistics_Visible.SelectedValue, StatisticsGraphType.SelectedValue, StatisticsGraphStacked.SelectedValue, StatisticsGraphTheme.SelectedValue)

        ' Redirects to default.aspx in the same folder once the update call returns.
        Response.Redirect("default.aspx")

    End Sub

    ''' <summary>
    ''' Leaves without saving; nothing entered in the form is read.
    ''' </summary>
    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CancelButton.Click

        Response.Redirect("default.aspx")

    End Sub

    ''' <summary>
    ''' Recolors after a selection change posts back: the empty value gets &amp;H333333 and any
    ''' other value &amp;HFF3333, the same empty-or-not test PopulateFields applies on first load.
    ''' </summary>
    Protected Sub PasswordVisibility_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles PasswordVisibility.SelectedIndexChanged

        If PasswordVisibility.SelectedValue = "" Then
            PasswordVisibility.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            PasswordVisibility.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If

    End Sub

    ''' <summary>
    ''' Same recoloring for AutoGeneratePasswords, so its color keeps matching whether a value is
    ''' chosen.
    ''' </summary>
    Protected Sub AutoGeneratePasswords_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles AutoGeneratePasswords.SelectedIndexChanged

        If AutoGeneratePasswords.SelectedValue = "" Then
            AutoGeneratePasswords.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            AutoGeneratePasswords.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If

    End Sub

    ''' <summary>
    ''' Same recoloring for EnableSearchStickiness.
    ''' </summary>
    Protected Sub EnableSearchStickiness_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles EnableSearchStickiness.SelectedIndexChanged

        If EnableSearchStickiness.SelectedValue = "" Then
            EnableSearchStickiness.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            EnableSearchStickiness.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If

    End Sub

    ''' <summary>
    ''' Same recoloring for ShowActionsToolbar.
    ''' </summary>
    Protected Sub ShowActionsToolbar_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles ShowActionsToolbar.SelectedIndexChanged

        If ShowActionsToolbar.SelectedValue = "" Then
            ShowActionsToolbar.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            ShowActionsToolbar.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If

    End Sub
    ''' <summary>
    ''' Same recoloring for ClickToOpenNavMenu.
    ''' </summary>
    Protected Sub ClickToOpenNavMenu_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles ClickToOpenNavMenu.SelectedIndexChanged

        If ClickToOpenNavMenu.SelectedValue = "" Then
            ClickToOpenNavMenu.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            ClickToOpenNavMenu.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If

    End Sub

    ''' <summary>
    ''' Picking Ignore, the only locale item with an empty Value, returns the box to &amp;H333333;
    ''' any real culture turns it &amp;HFF3333.
    ''' </summary>
    Protected Sub LocaleComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles LocaleComboBox.SelectedIndexChanged

        If LocaleComboBox.SelectedValue = "" Then
            LocaleComboBox.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            LocaleComboBox.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If

    End Sub

    ''' <summary>
    ''' Only the color changes here; which authentication options are visible or enabled was set in
    ''' Page_Load and is left as it is.
    ''' </summary>
    Protected Sub AuthenticationOption_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles AuthenticationOption.SelectedIndexChanged

        If AuthenticationOption.SelectedValue = "" Then
            AuthenticationOption.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            AuthenticationOption.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If

    End Sub

    ''' <summary>
    ''' Same recoloring for P_ShowHeader, matching the check in the second group of PopulateFields.
    ''' </summary>
    Protected Sub P_ShowHeader_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles P_ShowHeader.SelectedIndexChanged

        If P_ShowHeader.SelectedValue = "" Then
            P_ShowHeader.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            P_ShowHeader.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If

    End Sub

    ''' <summary>
    ''' Same recoloring for P_ShowFilters.
    ''' </summary>
    Protected Sub P_ShowFilters_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles P_ShowFilters.SelectedIndexChanged

        If P_ShowFilters.SelectedValue = "" Then
            P_ShowFilters.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            P_ShowFilters.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If

    End Sub

    ''' <summary>
    ''' Same recoloring for RA_ShowHeader.
    ''' </summary>
    Protected Sub RA_ShowHeader_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles RA_ShowHeader.SelectedIndexChanged

        If RA_ShowHeader.SelectedValue = "" Then
            RA_ShowHeader.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            RA_ShowHeader.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If

    End Sub

    ''' <summary>
    ''' Same recoloring for RA_Visible.
    ''' </summary>
    Protected Sub RA_Visible_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles RA_Visible.SelectedIndexChanged

        If RA_Visible.SelectedValue = "" Then
            RA_Visible.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            RA_Visible.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If

    End Sub

    ''' <summary>
    ''' Same recoloring for PagerStyle.
    ''' </summary>
    Protected Sub PagerStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles PagerStyle.SelectedIndexChanged

        If PagerStyle.SelectedValue = "" Then
            PagerStyle.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            PagerStyle.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If

    End Sub

    ''' <summary>
    ''' Same recoloring for Charts_Visible.
    ''' </summary>
    Protected Sub Charts_Visible_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles Charts_Visible.SelectedIndexChanged

        If Charts_Visible.SelectedValue = "" Then
            Charts_Visible.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            Charts_Visible.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If

    End Sub

    ''' <summary>
    ''' Same recoloring for HideFavoritePasswords, matching the last group of checks in
    ''' PopulateFields.
    ''' </summary>
    Protected Sub HideFavoritePasswords_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles HideFavoritePasswords.SelectedIndexChanged

        If HideFavoritePasswords.SelectedValue = "" Then
            HideFavoritePasswords.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            HideFavoritePasswords.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If

    End Sub

    ''' <summary>
    ''' Same recoloring for Statistics_Visible.
    ''' </summary>
    Protected Sub Statistics_Visible_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles Statistics_Visible.SelectedIndexChanged

        If Statistics_Visible.SelectedValue = "" Then
            Statistics_Visible.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            Statistics_Visible.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If

    End Sub

    ''' <summary>
    ''' Same recoloring for StatisticsGraphType.
    ''' </summary>
    Protected Sub StatisticsGraphType_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles StatisticsGraphType.SelectedIndexChanged

        If StatisticsGraphType.SelectedValue = "" Then
            StatisticsGraphType.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            StatisticsGraphType.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If

    End Sub

    ''' <summary>
    ''' Same recoloring for StatisticsGraphStacked.
    ''' </summary>
    Protected Sub StatisticsGraphStacked_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles StatisticsGraphStacked.SelectedIndexChanged

        If StatisticsGraphStacked.SelectedValue = "" Then
            StatisticsGraphStacked.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            StatisticsGraphStacked.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If

    End Sub

    ''' <summary>
    ''' Same recoloring for StatisticsGraphTheme; a new setting added to the form needs a handler of
    ''' this shape to keep its color in step after changes.
    ''' </summary>
    Protected Sub StatisticsGraphTheme_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles StatisticsGraphTheme.SelectedIndexChanged

        If StatisticsGraphTheme.SelectedValue = "" Then
            StatisticsGraphTheme.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            StatisticsGraphTheme.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If

    End Sub

End Class
