' Loads one password list template, chosen by the PasswordListTemplateID query value, into an edit
' form and writes the form back on save. On the first request Page_Load checks the session and
' fills the strength-policy list. PopulateFields then reads the template row and fills the
' generator and image lists as it goes, and ApplyPasswordListTeamplateCustomisations sets the
' field visibility and required lists. SaveButton_Click sends the form in two calls, one for the
' template settings and one for the field customisations, then returns to default.aspx. The other
' handlers only adjust controls on postback, and a passive session keeps the form readable but
' blocks saving.
Imports System.Data
Imports System.Web
Imports System.Web.Configuration
Imports System.Web.UI.WebControls.Image
Imports Telerik.Web.UI
Imports System.Collections.Generic
Imports System.IO

Partial Public Class admin_templates_edit
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Setup runs only on the first request. On postbacks the controls keep their values from view
    ''' state, so refilling them would add duplicate list items and overwrite the user's edits.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            ' Must run before PopulateFields, which selects the template's policy by value and so
            ' needs the policy items to exist already.
            QueryPasswordStrengthPolicies()
            PopulateFields()

            PasswordList.Focus()

            ApplyPasswordListTeamplateCustomisations()


            ' The session's FormsBasedAuthentication flag decides which sign-in options are
            ' offered: forms-based sessions see only the forms option, and all others see the
            ' other two.
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                AuthenticationType.Items.FindItemByText("Use Forms Based Authentication").Visible = True
                AuthenticationType.Items.FindItemByText("Use Active Directory Authentication").Visible = False
                AuthenticationType.Items.FindItemByText("Use ScramblePad Authentication").Visible = False
            Else
                AuthenticationType.Items.FindItemByText("Use Forms Based Authentication").Visible = False
                AuthenticationType.Items.FindItemByText("Use Active Directory Authentication").Visible = True
                AuthenticationType.Items.FindItemByText("Use ScramblePad Authentication").Visible = True
            End If


            ' if we started this session as a Passive Session, we can continue to navigate via the FullScreen Menu, but we cannot make any changes
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                ' The server-side Enabled flag is backed by an onclick that returns false, so the
                ' click is also stopped in the browser, and the CSS class makes the button look
                ' inactive.
                SaveButton.Attributes("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"
            End If

        End If
    End Sub


    ''' <summary>
    ''' Leaves without saving, so nothing on the form is written.
    ''' </summary>
    Protected Sub CancelButton_Click(sender As Object, e As System.EventArgs) Handles CancelButton.Click
        Response.Redirect("default.aspx")
    End Sub


    Sub PopulateFields()
        Dim dt As New DataTable
        Dim strParams(0) As String
        ' The same query value keys every read and both update calls, so the page depends on it
        ' being present.
        strParams(0) = Request.QueryString("PasswordListTemplateID")
        dt = cs_lib.QueryPasswordListTemplates_Admin(strParams)
        ' An unknown ID ends the request here, because Response.Redirect stops the page by
        ' default.
        If dt.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            For Each dr As DataRow In dt.Rows

                PasswordList.Text = dr("PasswordList").ToString
                Description.Text = dr("Description").ToString
                RadEditor1.Content = dr("Guide").ToString

                PopulateImageComboBox(dr("ImageFileName").ToString)

                ' Matches by value against the items QueryPasswordStrengthPolicies added earlier.
                PasswordStrengthComboBox.SelectedValue = dr("PasswordStrengthPolicyID")

                AllowExport.Checked = dr("AllowExport")
                PrivatePasswordList.Checked = dr("PrivatePasswordList")
                TimeBasedAccessRequired.Checked = dr("TimeBasedAccessRequired")
                HandshakeApprovalRequired.Checked = dr("HandshakeApprovalRequired")

                ' The generator list is built here, inside the row loop, so that the stored choice
                ' can be selected once its items exist.
                QueryPasswordGenerators(dr("PasswordGeneratorID").ToString)

                CodePage.SelectedValue = dr("CodePage").ToString
                AuthenticationType.SelectedValue = dr("AuthenticationType").ToString

                PreventExpiryDateModification.Checked = dr("PreventExpiryDateModification")

                ' A stored 0 compares equal to False, which turns the reset option off and shows
                ' 0. Any other number, such as 30, checks the option, enables the box and shows
                ' 30.
                If dr("ResetExpiryDate") = False Then
                    ExpiryDateResetOption.Checked = False
                    ResetExpiryDate.Enabled = False
                    ResetExpiryDate.Text = 0
                Else
                    ExpiryDateResetOption.Checked = True
                    ResetExpiryDate.Enabled = True
                    ResetExpiryDate.Text = dr("ResetExpiryDate")
                End If

                PreventDragDrop.Checked = dr("PreventDragDrop")
                PreventBadPasswordUse.Checked = dr("PreventBadPasswordUse")
                ProvideAccessReason.Checked = dr("ProvideAccessReason")


                ' The password panel is displayed only for authentication type "1". It is hidden
                ' through the CSS display style rather than Visible, so it is still rendered.
                If AuthenticationType.SelectedValue = "1" Then
                    AuthPassword.Style("Display") = "block"
                Else
                    AuthPassword.Style("Display") = "none"
                End If

                ' For type "0", per-session authentication is forced off and locked. Any other
                ' type restores the stored setting and unlocks it.
                If AuthenticationType.SelectedValue = "0" Then
                    AuthenticationPerSession.Enabled = False
                    AuthenticationPerSession.Checked = False
                Else
                    AuthenticationPerSession.Enabled = True
                    AuthenticationPerSession.Checked = dr("AuthenticationPerSession")
                End If

                ' A stored "0" means reuse checking is off, and the count box then shows 5 but
                ' stays disabled. A stored "3" checks the box and shows 3. Saving writes 0 back
                ' when the box is unchecked, so the round trip holds.
                If dr("PreventPasswordReuse").ToString <> "0" Then
                    PreventPasswordReuseCheckBox.Checked = True
                    PreventPasswordReuse.Text = dr("PreventPasswordReuse").ToString
                    PreventPasswordReuse.Enabled = True
                Else
                    PreventPasswordReuseCheckBox.Checked = False
                    PreventPasswordReuse.Text = "5"
                    PreventPasswordReuse.Enabled = False
                End If
            Next
        End If

        dt.Dispose()
    End Sub


    Sub QueryPasswordStrengthPolicies()
        Dim dt As New DataTable
        Dim strParams(0) As String
        ' An empty parameter asks for every policy.
        strParams(0) = ""

        dt = cs_lib.QueryPasswordStrengthPolicy(strParams)
        ' With no policies at all there is nothing valid to select, so the page redirects as it
        ' does for a missing template.
        If dt.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        End If

        For Each dr As DataRow In dt.Rows

            Dim newItem As RadComboBoxItem = New RadComboBoxItem()
            newItem.Text = dr("PolicyName")
            newItem.Value = dr("PasswordStrengthPolicyID")
            newItem.ToolTip = dr("PolicyDescription")
            PasswordStrengthComboBox.Items.Add(newItem)

        Next

        dt.Dispose()

    End Sub


    Sub QueryPasswordGenerators(PasswordGeneratorID As String)
        Dim dt As New DataTable
        Dim strParams(0) As String
        strParams(0) = ""

        dt = cs_lib.QueryPasswordGenerators(strParams)

        ' The "0" item is always added first, ahead of the queried generators, so a template whose
        ' generator ID is 0 selects it.
        Dim newItem As RadComboBoxItem = New RadComboBoxItem()
        newItem.Text = "User's Personal Options"
        newItem.Value = "0"
        newItem.ToolTip = "Allow the user to use their own Password Generator options for this Password List"
        PasswordGeneratorComboBox.Items.Add(newItem)

        For Each dr As DataRow In dt.Rows

            newItem = New RadComboBoxItem()
            newItem.Text = dr("GeneratorName").ToString
            newItem.Value = dr("PasswordGeneratorID").ToString
            newItem.ToolTip = dr("GeneratorDescription").ToString
            PasswordGeneratorComboBox.Items.Add(newItem)

        Next

        dt.Dispose()

        ' An empty ID leaves the selection untouched.
        If PasswordGeneratorID <> "" Then
            PasswordGeneratorComboBox.SelectedValue = PasswordGeneratorID
        End If

    End Sub


    Sub ApplyPasswordListTeamplateCustomisations()
        Dim dt As New DataTable
        dt = cs_lib.QueryPasswordListTemplateCustomisations(Request.QueryString("PasswordListTemplateID"))
        ' With no customisation row, the lists fall back to defaults. In the visibility list items
        ' 0, 2 and 8 to 11 are on, and in the required list only items 0 and 8 are on.
        If dt.Rows.Count = 0 Then
            RadListBox1.Items(0).Checked = True
            RadListBox1.Items(1).Checked = False
            RadListBox1.Items(2).Checked = True
            RadListBox1.Items(3).Checked = False
            RadListBox1.Items(4).Checked = False
            RadListBox1.Items(5).Checked = False
            RadListBox1.Items(6).Checked = False
            RadListBox1.Items(7).Checked = False
            RadListBox1.Items(8).Checked = True
            RadListBox1.Items(9).Checked = True
            RadListBox1.Items(10).Checked = True
            RadListBox1.Items(11).Checked = True

            RadListBox2.Items(0).Checked = True
            RadListBox2.Items(1).Checked = False
            RadListBox2.Items(2).Checked = False
            RadListBox2.Items(3).Checked = False
            RadListBox2.Items(4).Checked = False
            RadListBox2.Items(5).Checked = False
            RadListBox2.Items(6).Checked = False
            RadListBox2.Items(7).Checked = False
            RadListBox2.Items(8).Checked = True  ' password is set as required by default
            RadListBox2.Items(9).Checked = False
            RadListBox2.Items(10).Checked = False
        Else
            For Each dr As DataRow In dt.Rows
                ' Item 0 is forced on in both lists whatever the row holds, and it is never sent
                ' on save.
                RadListBox1.Items(0).Checked = True
                RadListBox1.Items(1).Checked = dr("UserName_Visible")
                RadListBox1.Items(2).Checked = dr("Description_Visible")
                RadListBox1.Items(3).Checked = dr("GenericField1_Visible")
                RadListBox1.Items(4).Checked = dr("GenericField2_Visible")
                RadListBox1.Items(5).Checked = dr("GenericField3_Visible")
                RadListBox1.Items(6).Checked = dr("AccountType_Visible")
                RadListBox1.Items(7).Checked = dr("URL_Visible")
                RadListBox1.Items(8).Checked = dr("Password_Visible")
                ' The visibility list has a password-strength entry at index 9 with no required
                ' counterpart. From here on the required list's indexes lag by one: expiry date is
                ' 10 here but 9 there, and notes is 11 versus 10.
                RadListBox1.Items(9).Checked = dr("PasswordStrength_Visible")
                RadListBox1.Items(10).Checked = dr("ExpiryDate_Visible")
                RadListBox1.Items(11).Checked = dr("Notes_Visible")

                GenericField1.Text = dr("GenericField1_Label").ToString
                GenericField2.Text = dr("GenericField2_Label").ToString
                GenericField3.Text = dr("GenericField3_Label").ToString

                ' A non-empty label renames entry 3, 4 or 5 in both lists, while an empty label
                ' keeps the existing item text.
                If dr("GenericField1_Label").ToString <> "" Then
                    CType(RadListBox1.Items(3), ControlItem).Text = dr("GenericField1_Label").ToString
                    CType(RadListBox2.Items(3), ControlItem).Text = dr("GenericField1_Label").ToString
                End If

                If dr("GenericField2_Label").ToString <> "" Then
                    CType(RadListBox1.Items(4), ControlItem).Text = dr("GenericField2_Label").ToString
                    CType(RadListBox2.Items(4), ControlItem).Text = dr("GenericField2_Label").ToString
                End If

                If dr("GenericField3_Label").ToString <> "" Then
                    CType(RadListBox1.Items(5), ControlItem).Text = dr("GenericField3_Label").ToString
                    CType(RadListBox2.Items(5), ControlItem).Text = dr("GenericField3_Label").ToString
                End If

                RadListBox2.Items(0).Checked = True
                RadListBox2.Items(1).Checked = dr("UserName_Required")
                RadListBox2.Items(2).Checked = dr("Description_Required")
                RadListBox2.Items(3).Checked = dr("GenericField1_Required")
                RadListBox2.Items(4).Checked = dr("GenericField2_Required")
                RadListBox2.Items(5).Checked = dr("GenericField3_Required")
                RadListBox2.Items(6).Checked = dr("AccountType_Required")
                RadListBox2.Items(7).Checked = dr("URL_Required")
                RadListBox2.Items(8).Checked = dr("Password_Required")
                RadListBox2.Items(9).Checked = dr("ExpiryDate_Required")
                RadListBox2.Items(10).Checked = dr("Notes_Required")
            Next
        End If

        dt.Dispose()
    End Sub


    Protected Sub SaveButton_Click(sender As Object, e As System.EventArgs) Handles SaveButton.Click
        Dim iResetReuseCount As Integer = 0
        ' When unchecked, 0 is stored, which PopulateFields reads back as reuse checking off.
        If PreventPasswordReuseCheckBox.Checked = True Then
            iResetReuseCount = PreventPasswordReuse.Text
        End If


        ' Only the separate-password option keeps a password, and every other type sends an empty
        ' one. When that option is chosen and the box is left blank, the stored password is
        ' fetched again.
        If AuthenticationType.SelectedItem.Text <> "Use Separate Password" Then
            Password.Text = ""
        ElseIf Password.Text = "" Then
            ' keep the existing password when the field is left blank
            Password.Text = QueryStoredAuthenticationPassword()
        End If

        cs_lib.UpdatePasswordListTemplate(Request.QueryString("PasswordListTemplateID"), PasswordList.Text, Description.Text, ImageComboBox.SelectedValue, RadEditor1.Content, AllowExport.Checked, TimeBasedAccessRequired.Checked, HandshakeApprovalRequired.Checked, PrivatePasswordList.Checked, PasswordStrengthComboBox.SelectedValue, PasswordGeneratorComboBox.SelectedValue, CodePage.SelectedValue, iResetReuseCount, AuthenticationType.SelectedValue, AuthenticationPerSession.Checked, Password.Text, PreventExpiryDateModification.Checked, ResetExpiryDate.Text, PreventDragDrop.Checked, PreventBadPasswordUse.Checked, ProvideAccessReason.Checked)

        ' From index 1 the arguments alternate between the visibility and required flags for each
        ' field. Because the password-strength entry at visibility index 9 has no required flag,
        ' the pairing shifts for expiry date and notes.
        cs_lib.UpdatePasswordListTemplateCustomisations(Request.QueryString("PasswordListTemplateID"), RadListBox1.Items(1).Checked, RadListBox2.Items(1).Checked, RadListBox1.Items(2).Checked, RadListBox2.Items(2).Checked, RadListBox1.Items(3).Checked, RadListBox2.Items(3).Checked, RadListBox1.Items(4).Checked, RadListBox2.Items(4).Checked, RadListBox1.Items(5).Checked, RadListBox2.Items(5).Checked, RadListBox1.Items(6).Checked, RadListBox2.Items(6).Checked, RadListBox1.Items(7).Checked, RadListBox2.Items(7).Checked, RadListBox1.Items(8).Checked, RadListBox2.Items(8).Checked, RadListBox1.Items(9).Checked, RadListBox1.Items(10).Checked, RadListBox2.Items(9).Checked, RadListBox1.Items(11).Checked, RadListBox2.Items(10).Checked, GenericField1.Text, GenericField2.Text, GenericField3.Text)

        Response.Redirect("default.aspx")
    End Sub


    ''' <summary>
    ''' Rereads the template row so that a blank password box on save keeps the stored password.
    ''' Returns an empty string if no row comes back.
    ''' </summary>
    Private Function QueryStoredAuthenticationPassword() As String
        Dim strParams(0) As String
        strParams(0) = Request.QueryString("PasswordListTemplateID")
        Using dt As DataTable = cs_lib.QueryPasswordListTemplates_Admin(strParams)
            If dt.Rows.Count > 0 Then
                Return dt.Rows(0)("AuthenticationPassword").ToString
            End If
        End Using
        Return ""
    End Function


    ''' <summary>
    ''' Lists the .jpg, .png and .gif files in images/LookupImages as combo items, inserted from
    ''' index 1 onward so that the item already at index 0 stays first. The combo must hold at least
    ''' that one item, or the first insert is out of range.
    ''' </summary>
    Protected Sub PopulateImageComboBox(strImageFileName As String)
        ' The extension is lower-cased before IndexOf, so a file ending in ".JPG" is listed too.
        Dim lstExtensions As New List(Of String)()
        lstExtensions.Add(".jpg")
        lstExtensions.Add(".png")
        lstExtensions.Add(".gif")

        Dim dirInfo As New DirectoryInfo(Server.MapPath("~/images/LookupImages/"))
        Dim fileInfoList As FileInfo() = dirInfo.GetFiles("*.*")
        Dim counter As Integer = 1
        Dim match As Boolean = False
        For Each fInfo As FileInfo In fileInfoList
            If lstExtensions.IndexOf(fInfo.Extension.ToLowerInvariant()) >= 0 Then
                Dim newItem As RadComboBoxItem = New RadComboBoxItem()
                newItem.Text = fInfo.Name
                newItem.Value = fInfo.Name

                ' An exact, case-sensitive name comparison picks the stored image and shows it in
                ' the preview.
                If strImageFileName = fInfo.Name Then
                    newItem.Selected = True
                    NodeImage.ImageUrl = "/images/LookupImages/" & fInfo.Name
                    match = True
                Else
                    newItem.Selected = False
                End If

                newItem.ImageUrl = "/images/LookupImages/" & fInfo.Name
                ImageComboBox.Items.Insert(counter, newItem)
                counter = counter + 1
            End If
        Next

        ' hide the NodeImage if no match for existing image, otherwise end user will see an IE image undefined icon
        If match = False Then
            NodeImage.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' An empty value hides the preview and widens the combo box to 307 pixels. Choosing a file
    ''' narrows it to 285 pixels, 22 fewer, and shows that file's image.
    ''' </summary>
    Protected Sub ImageComboBox_SelectedIndexChanged(ByVal o As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles ImageComboBox.SelectedIndexChanged
        If ImageComboBox.SelectedValue = "" Then
            ImageComboBox.Width = System.Web.UI.WebControls.Unit.Pixel("307")
            NodeImage.Visible = False
        Else
            ImageComboBox.Width = System.Web.UI.WebControls.Unit.Pixel("285")
            NodeImage.ImageUrl = ImageComboBox.SelectedItem.ImageUrl
            NodeImage.Visible = True
        End If
    End Sub


    Protected Sub PrivatePasswordList_CheckedChanged(sender As Object, e As EventArgs) Handles PrivatePasswordList.CheckedChanged
        ' For a private list, export is forced off and locked only when the session's
        ' ExportPrivatePasswordLists flag is False; otherwise it is left as it is.
        If PrivatePasswordList.Checked = True Then
            If Session("ExportPrivatePasswordLists") = False Then
                AllowExport.Checked = False
                AllowExport.Enabled = False
                AllowExportImage.ToolTip = "This option has been disabled by the Security Administrators of Passwordstate"
            End If
        Else
            ' Making the list non-private turns export back on and unlocks it, whatever its
            ' earlier state.
            AllowExport.Checked = True
            AllowExport.Enabled = True
            AllowExportImage.ToolTip = "Only Password List Administrators and Security Administrators are able to export Password Lists."
        End If
    End Sub


End Class
