' Builds and saves a new password list from a form of settings, column customisations and a guide.
' Page_Load runs only on the first request. It fills the combo boxes from cs_lib queries and from
' the image folder, sets default field choices, and shows or locks options based on Session values
' and the NavFrom and private query-string values. Picking an existing list or template to copy
' from triggers a postback. QueryPasswordListDetails and ApplyColumnCustomizations then overwrite
' the form, while choosing "0" calls the two Reset methods instead. Both save buttons go through
' SavePasswordList, which inserts the list, stores customisations, optionally copies permissions
' and then redirects.
Imports System.Data.SqlClient
Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Web
Imports System.Web.UI.WebControls
Imports System.IO

Public Class passwords_Shared_addpasswordlist
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadToolTipManager1 As Global.Telerik.Web.UI.RadToolTipManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents DefaultPermissions As Global.System.Web.UI.WebControls.Label
    Protected WithEvents RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip
    Protected WithEvents Image5 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Label1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PasswordList As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label3 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Description As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label4 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents NodeImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents ImageComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents HintButton As Global.System.Web.UI.WebControls.Image
    Protected WithEvents NodeImagePanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Label5 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PasswordStrengthComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents Image6 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents PasswordStrengthImage As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents StrengthPolicyPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Label6 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PasswordGeneratorComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents Image7 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents GeneratePasswordButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents PasswordGeneratorPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Label7 As Global.System.Web.UI.WebControls.Label
    Protected CodePage As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents Image8 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents CodePagePanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Label8 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents AuthenticationType As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents Image9 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Password As Global.System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' Container for the separate authentication password box; it is shown only when the selected
    ''' authentication type value is "1".
    ''' </summary>
    Protected WithEvents AuthPassword As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadAjaxPanel1 As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Image13 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents AllowExport As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents AllowExportImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents PrivatePasswordList As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents PrivatePasswordListImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents MarkAsPrivateDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents TimeBasedAccessRequired As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Image3 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents HandshakeApprovalRequired As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Image4 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents PreventPasswordReuseCheckBox As Global.System.Web.UI.WebControls.CheckBox
    ''' <summary>
    ''' Holds the reuse count, which is read only while PreventPasswordReuseCheckBox is checked;
    ''' otherwise 0 is saved.
    ''' </summary>
    Protected WithEvents PreventPasswordReuse As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PreventDragDrop As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Image12 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents PreventBadPasswordUse As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Image11 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents ProvideAccessReason As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents PreventExpiryDateModification As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents ExpiryDateResetOption As Global.System.Web.UI.WebControls.CheckBox
    ''' <summary>
    ''' Number used for the expiry-date reset option; it is enabled only when a copied source has a
    ''' non-zero value.
    ''' </summary>
    Protected WithEvents ResetExpiryDate As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents AuthenticationPerSession As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Image10 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents CopyTemplate As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents CopyPasswordList As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents Image14 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents CopyPermissionsTemplate As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents CopyPermissionsPasswordList As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents PasswordListDetailsPage As Global.Telerik.Web.UI.RadPageView
    ''' <summary>
    ''' Checklist of fields shown for each password (12 items in markup order); SavePasswordList
    ''' reads it by index, ApplyColumnCustomizations by item value.
    ''' </summary>
    Protected WithEvents RadListBox1 As Global.Telerik.Web.UI.RadListBox
    ''' <summary>
    ''' Checklist of required fields (11 items, no password-strength entry), so its indexes from 9
    ''' on differ from RadListBox1.
    ''' </summary>
    Protected WithEvents RadListBox2 As Global.Telerik.Web.UI.RadListBox
    Protected WithEvents GenericField1 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField2 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField3 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents CustomizeFieldsPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents RadEditor1 As Global.Telerik.Web.UI.RadEditor
    Protected WithEvents GuidePage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Global.Telerik.Web.UI.RadMultiPage
    Protected WithEvents HelpButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents SaveAddButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' Keeps the PasswordListID query-string value across postbacks so SavePasswordList can use it
    ''' for tree state and the "add another" redirect.
    ''' </summary>
    Protected WithEvents HiddenSelectedTreeNode As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents RequiredFieldValidator1 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator2 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator3 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RegularExpressionValidator1 As Global.System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator2 As Global.System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' Typed view of the request's profile object.
    ''' </summary>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Typed view of the running application object.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    ''' <summary>
    ''' All setup runs only when the page is not a postback; on postbacks, control values come back
    ''' from view state and the event handlers adjust them.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then

            ' Called with the page path before any data is loaded for the form.
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            ' Stored in a hidden textbox so the value survives postbacks, where the query string
            ' may no longer be read by the handlers.
            HiddenSelectedTreeNode.Text = Request.QueryString("PasswordListID")

            ' The combos must be filled before any value is selected in them; the default-template
            ' step at the end of this block relies on that order.
            QueryPasswordStrengthPolicies()
            QueryPasswordGenerators()
            ' An empty name matches no file, so no image is preselected and NodeImage starts
            ' hidden.
            PopulateImageComboBox("")
            ' Sets index-based defaults; a default template applied further down overwrites them
            ' by value.
            ApplyPasswordListCustomisations()

            Dim DefaultPasswordListPermissions As String = ""

            ' Maps the one-letter session code to a label; any other value, including an unset
            ' session entry, leaves the label text empty.
            Select Case Session("NewPasswordListPermissions")
                Case "V"
                    DefaultPasswordListPermissions = "View"
                Case "M"
                    DefaultPasswordListPermissions = "Modify"
                Case "A"
                    DefaultPasswordListPermissions = "Administrator"
            End Select

            Populate_PasswordList_Combos()
            Populate_PasswordListTemplates_Combo()

            ' Hidden until a copied source with authentication type "1" shows it.
            AuthPassword.Style.Item("Display") = "none"

            AuthenticationPerSession.Enabled = False
            AuthenticationPerSession.Checked = False

            ResetExpiryDate.Enabled = False

            ' Exactly one set of authentication choices stays visible: the forms option alone, or
            ' the Active Directory and ScramblePad options together. FindItemByText depends on the
            ' item texts in the markup matching these strings.
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                AuthenticationType.Items.FindItemByText("Use Forms Based Authentication").Visible = True
                AuthenticationType.Items.FindItemByText("Use Active Directory Authentication").Visible = False
                AuthenticationType.Items.FindItemByText("Use ScramblePad Authentication").Visible = False
            Else
                AuthenticationType.Items.FindItemByText("Use Forms Based Authentication").Visible = False
                AuthenticationType.Items.FindItemByText("Use Active Directory Authentication").Visible = True
                AuthenticationType.Items.FindItemByText("Use ScramblePad Authentication").Visible = True
            End If

            ''NOTE - we have a few scenarios to check for...
            '1.  Adding New Password List from Admin Area viewports - private cannot be set for this scenario
            '2.  Adding Private Password List - you will need to enforce which options can/cannot be selected
            '3.  Adding a Non-Private Password List -you will need to set the default permission label
            If Request.QueryString("NavFrom") = "AdminArea" Then
                ' Lists added from the admin area are never private, even when the private query
                ' value is also set.
                PrivatePasswordList.Checked = False
                DefaultPermissions.Text = DefaultPasswordListPermissions
            ElseIf CBool(Request.QueryString("private")) Then

                ' When the session forbids exporting private lists, export is unchecked and
                ' locked; otherwise it stays editable with a tooltip saying only the creator can
                ' export.
                If Session("ExportPrivatePasswordLists") = False Then
                    AllowExport.Checked = False
                    AllowExport.Enabled = False
                    AllowExportImage.ToolTip = "This option has been disabled by the Security Administrators of Passwordstate"
                Else
                    AllowExportImage.ToolTip = "Only you will be able to export this Password List if you select this option"
                End If

                ' A private list keeps the private flag locked on and cannot use time-based
                ' access, handshake approval or permission copying.
                PrivatePasswordList.Checked = True
                PrivatePasswordList.Enabled = False
                TimeBasedAccessRequired.Checked = False
                TimeBasedAccessRequired.Enabled = False
                HandshakeApprovalRequired.Checked = False
                HandshakeApprovalRequired.Enabled = False
                CopyPermissionsTemplate.Enabled = False
                CopyPermissionsPasswordList.Enabled = False

                ' The creator of a private list is shown Administrator rather than the session
                ' default.
                DefaultPermissions.Text = "Administrator"
            Else
                ' An ordinary list shows the private flag unchecked and locked, unlike the
                ' admin-area branch, which leaves it enabled.
                PrivatePasswordList.Checked = False
                PrivatePasswordList.Enabled = False
                DefaultPermissions.Text = DefaultPasswordListPermissions
            End If


            ' "0" means no default template; any other value is applied as if the user had picked
            ' it in CopyTemplate.
            If Session("DefaultPasswordListTemplate") <> "0" Then
                ' The same template is selected for copying details and permissions, so
                ' SavePasswordList will also copy its permissions unless the user changes it.
                CopyTemplate.SelectedValue = Session("DefaultPasswordListTemplate")
                CopyPermissionsTemplate.SelectedValue = Session("DefaultPasswordListTemplate")

                ' The empty first argument makes these methods use the template queries instead of
                ' the password list queries.
                QueryPasswordListDetails("", Session("DefaultPasswordListTemplate"))
                ApplyColumnCustomizations("", Session("DefaultPasswordListTemplate"))
            End If

        End If

    End Sub

    ''' <summary>
    ''' Loads every strength policy into PasswordStrengthComboBox. If none come back, the page
    ''' redirects to the record-not-found page.
    ''' </summary>
    Public Sub QueryPasswordStrengthPolicies()
        Dim arrParams(0) As String

        Dim Pstable As New DataTable()
        Dim newItem As RadComboBoxItem

        ' A single empty parameter is passed to the policy query.
        arrParams(0) = ""
        Pstable = cs_lib.QueryPasswordStrengthPolicy(arrParams)

        If Pstable.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            ' Each policy row supplies the item text, its ID as the value and its description as
            ' the hover text.
            For Each ps As DataRow In Pstable.Rows
                newItem = New RadComboBoxItem()
                newItem.Text = ps("PolicyName")
                newItem.Value = ps("PasswordStrengthPolicyID")
                newItem.ToolTip = ps("PolicyDescription")
                PasswordStrengthComboBox.Items.Add(newItem)
            Next
        End If

        ' The policy with value 1 is the default; ResetPasswordListDetails returns to the same
        ' "1".
        PasswordStrengthComboBox.Items.FindItemByValue(1).Selected = True

        Pstable.Dispose()
    End Sub

    ''' <summary>
    ''' Fills PasswordGeneratorComboBox with the built-in "0" entry followed by each generator row.
    ''' </summary>
    Public Sub QueryPasswordGenerators()
        Dim arrParams(0) As String

        Dim psGeneratortable As New DataTable()
        Dim newItem As RadComboBoxItem

        arrParams(0) = ""
        psGeneratortable = cs_lib.QueryPasswordGenerators(arrParams)

        'add a default value for Users Profile Options
        newItem = New RadComboBoxItem()
        ' The "0" item is added before the generators so it sits first, and it stands for the
        ' user's own generator options, so it is offered even when no generators are returned.
        newItem.Text = "User's Personal Options"
        newItem.Value = "0"
        newItem.ToolTip = "Allow the user to use their own Password Generator options for this Password List"
        PasswordGeneratorComboBox.Items.Add(newItem)

        ' With no rows, the combo holds only the "0" personal-options entry.
        If psGeneratortable.Rows.Count > 0 Then
            For Each pg As DataRow In psGeneratortable.Rows
                newItem = New RadComboBoxItem()
                newItem.Text = pg("GeneratorName").ToString()
                newItem.Value = pg("PasswordGeneratorID").ToString()
                newItem.ToolTip = pg("GeneratorDescription").ToString()
                PasswordGeneratorComboBox.Items.Add(newItem)
            Next
        End If

        psGeneratortable.Dispose()
    End Sub

    ''' <summary>
    ''' Fills both copy-from-list combos with the password lists returned by the access query.
    ''' Folder rows are skipped, and a separate item object is built for each combo so the two
    ''' collections do not share items.
    ''' </summary>
    Public Sub Populate_PasswordList_Combos()
        Dim arrParams(0) As String

        Dim AccessTable As DataTable
        Dim newItem1 As RadComboBoxItem
        Dim newItem2 As RadComboBoxItem


        arrParams(0) = ""
        ' A single empty parameter is passed to the access query.
        AccessTable = cs_lib.QueryPasswordListAccess(arrParams)

        ' Inserting from index 1 leaves the item already at index 0 first; Insert(1) needs that
        ' item to exist in the markup.
        Dim count As Integer = 1
        For Each row As DataRow In AccessTable.Rows
            ' Only rows whose Folder column reads "False" become items; folders cannot be copied
            ' from.
            If row("Folder").ToString() = "False" Then
                newItem1 = New RadComboBoxItem()
                newItem1.Text = row("PasswordList")
                newItem1.Value = row("PasswordListID")
                ' The tooltip is HTML, so the tree path appears on its own line below the
                ' description.
                newItem1.ToolTip = row("Description") & "<br>(Tree Path = " & row("TreePath") & ")"

                newItem2 = New RadComboBoxItem()
                newItem2.Text = row("PasswordList")
                newItem2.Value = row("PasswordListID")
                newItem2.ToolTip = row("Description") & "<br>(Tree Path = " & row("TreePath") & ")"

                ' Rows with no image file fall back to the key bullet; otherwise the URL points
                ' into the LookupImages folder, the same form PopulateImageComboBox uses.
                If row("ImageFileName").ToString() = "" Then
                    newItem1.ImageUrl = "~/images/bullet_key.png"
                    newItem2.ImageUrl = "~/images/bullet_key.png"
                Else
                    newItem1.ImageUrl = "/images/LookupImages/" + row("ImageFileName").ToString()
                    newItem2.ImageUrl = "/images/LookupImages/" + row("ImageFileName").ToString()
                End If

                CopyPasswordList.Items.Insert(count, newItem1)
                CopyPermissionsPasswordList.Items.Insert(count, newItem2)
                count = count + 1
            End If
        Next

        ' Items are sorted after all inserts, so the final order follows the item text rather than
        ' query order.
        CopyPasswordList.DataBind()
        CopyPasswordList.SortItems()

        CopyPermissionsPasswordList.DataBind()
        CopyPermissionsPasswordList.SortItems()
    End Sub

    ''' <summary>
    ''' Fills both template combos, for copying details and for copying permissions, from the user's
    ''' available templates.
    ''' </summary>
    Public Sub Populate_PasswordListTemplates_Combo()

        Dim arrParams(1) As String

        Dim AccessTable As DataTable
        Dim newItem1 As RadComboBoxItem
        Dim newItem2 As RadComboBoxItem

        arrParams(0) = ""
        ' Empty first parameter plus the session UserID asks for the user's templates;
        ' QueryPasswordListDetails fills the first slot with one template ID instead.
        arrParams(1) = Session("UserID")

        AccessTable = cs_lib.QueryPasswordListTemplates(arrParams)

        Dim count As Integer = 1
        For Each row As DataRow In AccessTable.Rows

            newItem1 = New RadComboBoxItem()
            newItem1.Text = row("PasswordList")
            newItem1.Value = row("PasswordListTemplateID")
            newItem1.ToolTip = row("Description")

            ' Same image fallback as the list combos: the key bullet when the row has no file
            ' name.
            If row("ImageFileName").ToString() = "" Then
                newItem1.ImageUrl = "~/images/bullet_key.png"
            Else
                newItem1.ImageUrl = "/images/LookupImages/" + row("ImageFileName").ToString()
            End If

            newItem2 = New RadComboBoxItem()
            newItem2.Text = row("PasswordList")
            newItem2.Value = row("PasswordListTemplateID")
            newItem2.ToolTip = row("Description")

            If row("ImageFileName").ToString() = "" Then
                newItem2.ImageUrl = "~/images/bullet_key.png"
            Else
                newItem2.ImageUrl = "/images/LookupImages/" + row("ImageFileName").ToString()
            End If

            ' As with the list combos, inserts start at 1 to keep the item at index 0 first, and
            ' SortItems then orders by text.
            CopyTemplate.Items.Insert(count, newItem1)
            CopyPermissionsTemplate.Items.Insert(count, newItem2)
            count = count + 1

        Next

        CopyTemplate.DataBind()
        CopyTemplate.SortItems()

        CopyPermissionsTemplate.DataBind()
        CopyPermissionsTemplate.SortItems()

    End Sub

    ''' <summary>
    ''' Sets the default visible and required fields by position, so these indexes must follow the
    ''' markup order of the two list boxes. Note the shift after index 8: visible index 9 is
    ''' password strength, but required index 9 is expiry date.
    ''' </summary>
    Public Sub ApplyPasswordListCustomisations()

        ''New Password List Field Customisations
        RadListBox1.Items(0).Checked = True 'title
        RadListBox1.Items(1).Checked = True 'username
        RadListBox1.Items(2).Checked = True 'description
        RadListBox1.Items(3).Checked = False 'generic field1
        RadListBox1.Items(4).Checked = False 'generic field2
        RadListBox1.Items(5).Checked = False 'generic field3
        RadListBox1.Items(6).Checked = False 'account type
        RadListBox1.Items(7).Checked = False 'url
        RadListBox1.Items(8).Checked = True 'password
        RadListBox1.Items(9).Checked = True 'password strength
        RadListBox1.Items(10).Checked = True 'expiry date
        RadListBox1.Items(11).Checked = True 'notes

        RadListBox2.Items(0).Checked = True 'title
        RadListBox2.Items(1).Checked = False 'username
        RadListBox2.Items(2).Checked = False 'description
        RadListBox2.Items(3).Checked = False 'generic field1
        RadListBox2.Items(4).Checked = False 'generic field2
        RadListBox2.Items(5).Checked = False 'generic field3
        RadListBox2.Items(6).Checked = False 'account type
        RadListBox2.Items(7).Checked = False 'url
        RadListBox2.Items(8).Checked = True 'password
        RadListBox2.Items(9).Checked = False 'expiry date
        RadListBox2.Items(10).Checked = False 'notes

    End Sub

    ''' <summary>
    ''' Saves the list and moves on to view it, or returns to the admin page when opened from there.
    ''' </summary>
    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveButton.Click
        SavePasswordList("Save")
    End Sub

    ''' <summary>
    ''' Saves the list and reopens this page empty for another one.
    ''' </summary>
    Protected Sub SaveAddButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveAddButton.Click
        SavePasswordList("SaveAddAnother")
    End Sub

    ''' <summary>
    ''' Inserts the list and then runs the follow-up steps only if the insert returned a non-zero
    ''' ID. The follow-ups are storing customisations, copying permissions, granting security
    ''' administrators access and updating the tree. Every successful path ends in a
    ''' Response.Redirect, which ends the response.
    ''' </summary>
    Public Sub SavePasswordList(ByVal ButtonPressed As String)

        Dim passwordListID As Integer = 0
        Dim PreventPasswordReuseValue As Integer = 0

        If PreventPasswordReuseCheckBox.Checked Then
            ' The text is converted to Integer implicitly, so "5" becomes 5; an unchecked box
            ' saves 0, which QueryPasswordListDetails later treats as off.
            PreventPasswordReuseValue = PreventPasswordReuse.Text
        End If

        ' Only "Use Separate Password" keeps a password. If that type is chosen but the box is
        ' blank, the password is taken from the copied source. For example, a copied template with
        ' type "1" and a stored password fills it in.
        If AuthenticationType.SelectedItem.Text <> "Use Separate Password" Then
            Password.Text = ""
        ElseIf Password.Text = "" Then
            Password.Text = QueryCopiedAuthenticationPassword()
        End If

        ''If everything validates, then we will perform the INSERT SQL
        passwordListID = cs_lib.AddPasswordList(PasswordList.Text, Description.Text, ImageComboBox.SelectedValue, RadEditor1.Content, AllowExport.Checked, TimeBasedAccessRequired.Checked, HandshakeApprovalRequired.Checked, PrivatePasswordList.Checked, PasswordStrengthComboBox.SelectedValue, PasswordGeneratorComboBox.SelectedValue, CodePage.SelectedValue, PreventPasswordReuseValue, AuthenticationType.SelectedValue, AuthenticationPerSession.Checked, Password.Text, PreventExpiryDateModification.Checked, ResetExpiryDate.Text, PreventDragDrop.Checked, PreventBadPasswordUse.Checked, ProvideAccessReason.Checked)

        ' An ID of 0 means nothing was created, so the method returns and the page stays as it
        ' was.
        If passwordListID <> 0 Then
            ''Update the PasswordListCustomisations table - the form has already been validated so every value will not be null
            cs_lib.UpdatePasswordListCustomisations(passwordListID, RadListBox1.Items(1).Checked, RadListBox2.Items(1).Checked, RadListBox1.Items(2).Checked, RadListBox2.Items(2).Checked, RadListBox1.Items(3).Checked, RadListBox2.Items(3).Checked, RadListBox1.Items(4).Checked, RadListBox2.Items(4).Checked, RadListBox1.Items(5).Checked, RadListBox2.Items(5).Checked, RadListBox1.Items(6).Checked, RadListBox2.Items(6).Checked, RadListBox1.Items(7).Checked, RadListBox2.Items(7).Checked, RadListBox1.Items(8).Checked, RadListBox2.Items(8).Checked, RadListBox1.Items(9).Checked, RadListBox1.Items(10).Checked, RadListBox2.Items(9).Checked, RadListBox1.Items(11).Checked, RadListBox2.Items(10).Checked, GenericField1.Text, GenericField2.Text, GenericField3.Text)
        Else
            Exit Sub
        End If

        ''need to call some code here if the user asked for default permissions to be copied
        If CopyPermissionsPasswordList.SelectedValue <> 0 Then
            cs_lib.CopyPermissions(CopyPermissionsPasswordList.SelectedValue, passwordListID, PasswordList.Text)
        End If

        ''need to call some code here if the user asked for default permissions to be copied
        If CopyPermissionsTemplate.SelectedValue <> 0 Then
            cs_lib.CopyTemplatePermissions(CopyPermissionsTemplate.SelectedValue, passwordListID, PasswordList.Text)
        End If

        ''if not creating a private password list, the give Security Administrators automatic add/edit access to this list
        If PrivatePasswordList.Checked = False AndAlso (Session("AutoListAdminAccess").ToString <> "" And Session("AutoListAdminAccess").ToString <> "0") Then
            ''Add access for Core Security Group automatically
            cs_lib.AddAdminAccessForSecurityAdmins(passwordListID, PasswordList.Text)
        End If

        ''Update the current Session variable with the value just entered
        Session("PasswordList") = PasswordList.Text

        ' Outside the admin area, tree state and folder access are updated before the tree path,
        ' and the redirect asks the tree to refresh.
        If Request.QueryString("NavFrom") <> "AdminArea" Then

            ''Finally, take them into the password list just added
            cs_lib.UpdateTreeViewState(passwordListID, HiddenSelectedTreeNode.Text, True)
            cs_lib.SynchronizeFolderAccess(passwordListID)
            cs_lib.UpdateTreePath(passwordListID, PasswordList.Text)

            If ButtonPressed = "SaveAddAnother" Then ''Save and Add Another
                ' Returns to this page under the same parent node (the original PasswordListID
                ' from the hidden box) and with the same private flag, so a second list lands in
                ' the same place.
                Response.Redirect("addpasswordlist.aspx?RefreshTree=True&passwordlistid=" + HiddenSelectedTreeNode.Text + "&private=" + Request.QueryString("private") + "&NavFrom=")
            Else
                ' The list name is URL-encoded because it is free text typed by the user.
                Response.Redirect("viewpasswords.aspx?RefreshTree=True&passwordlistid=" & passwordListID & "&passwordlist=" & Server.UrlEncode(CStr(Session("PasswordList"))) & "&NavFrom=")
            End If

        Else
            ' The admin-area path only records the tree path; tree state and folder access are
            ' left alone.
            cs_lib.UpdateTreePath(passwordListID, PasswordList.Text)

            If ButtonPressed = "SaveAddAnother" Then ''Save and Add Another
                ' Here the new list's ID, not the original node, becomes the passwordlistid for
                ' the next add.
                Response.Redirect("addpasswordlist.aspx?passwordlistid=" & passwordListID & "&private=" & Request.QueryString("private") & "&NavFrom=AdminArea")
            Else
                Response.Redirect("/admin/passwords/default.aspx")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Lists the .jpg, .png and .gif files in LookupImages as ImageComboBox items. The file whose
    ''' name equals strImageFileName is selected and previewed in NodeImage; with no match,
    ''' NodeImage is hidden.
    ''' </summary>
    Protected Sub PopulateImageComboBox(ByVal strImageFileName As String)
        Dim strImageFileTypes As New List(Of String)
        strImageFileTypes.Add(".jpg")
        strImageFileTypes.Add(".png")
        strImageFileTypes.Add(".gif")

        Dim newItem As RadComboBoxItem
        Dim folder As New DirectoryInfo(Server.MapPath("~/images/LookupImages/"))
        Dim files() As System.IO.FileInfo
        Dim file As System.IO.FileInfo
        ' Every file is read, and the extension filter below decides which become items.
        files = folder.GetFiles("*.*")
        ' Items are inserted from index 1 so the item at index 0 in the markup stays first; unlike
        ' the copy combos, these items are not sorted.
        Dim count As Integer = 1
        Dim ImageFileMatch As Boolean = False

        ' The extension is lower-cased before the exact string match, so ".PNG" files are listed
        ' and files ending in ".jpeg" are left out.
        For Each file In files
            ''only add certain images to the combobox
            If strImageFileTypes.IndexOf(file.Extension.ToLowerInvariant()) >= 0 Then
                newItem = New RadComboBoxItem()
                newItem.Text = file.Name
                newItem.Value = file.Name

                ' The name comparison is exact and case-sensitive, so "Key.png" does not match
                ' "key.png".
                If strImageFileName = file.Name Then ''will be used when editing an existing node in the tree
                    newItem.Selected = True
                    NodeImage.ImageUrl = "/images/LookupImages/" + file.Name
                    ImageFileMatch = True
                Else
                    newItem.Selected = False
                End If

                ' This URL form matches the one the copy combos build, which lets
                ' QueryPasswordListDetails find an image by comparing URLs.
                newItem.ImageUrl = "/images/LookupImages/" + file.Name
                ImageComboBox.Items.Insert(count, newItem)
                count = count + 1
            End If
        Next

        If ImageFileMatch = False Then
            NodeImage.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' An empty value means no image: the combo widens to 307 and the preview hides. Otherwise the
    ''' combo narrows to 285 and shows the chosen item's image.
    ''' </summary>
    Protected Sub ImageComboBox_SelectedIndexChanged(ByVal o As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles ImageComboBox.SelectedIndexChanged
        If ImageComboBox.SelectedValue = "" Then
            ImageComboBox.Width = "307"
            NodeImage.Visible = False
        Else
            ImageComboBox.Width = "285"
            NodeImage.ImageUrl = ImageComboBox.SelectedItem.ImageUrl
            NodeImage.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Copying from a template re-enables options Page_Load may have locked for a private list. It
    ''' also sets CopyPasswordList to 0, so only one copy source is in effect at a time.
    ''' </summary>
    Protected Sub CopyTemplate_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles CopyTemplate.SelectedIndexChanged

        PrivatePasswordList.Enabled = True
        TimeBasedAccessRequired.Enabled = True
        HandshakeApprovalRequired.Enabled = True
        CopyPasswordList.SelectedValue = 0

        ' Any non-"0" template loads its details and columns and locks the list combo; "0" unlocks
        ' it and puts the form back to defaults.
        If CopyTemplate.SelectedValue.ToString <> "0" Then
            QueryPasswordListDetails("", CopyTemplate.SelectedValue)
            ApplyColumnCustomizations("", CopyTemplate.SelectedValue)
            CopyPasswordList.Enabled = False
        Else
            CopyPasswordList.Enabled = True
            ResetPasswordListDetails()
            ResetColumnCustomizations()
        End If

    End Sub

    ''' <summary>
    ''' Mirror of the template handler for copying from an existing list, with one extra step for
    ''' permission copying.
    ''' </summary>
    Protected Sub CopyPasswordList_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles CopyPasswordList.SelectedIndexChanged

        PrivatePasswordList.Enabled = True
        TimeBasedAccessRequired.Enabled = True
        HandshakeApprovalRequired.Enabled = True
        CopyTemplate.SelectedValue = 0

        If CopyPasswordList.SelectedValue.ToString <> "0" Then
            QueryPasswordListDetails(CopyPasswordList.SelectedValue, "")
            ApplyColumnCustomizations(CopyPasswordList.SelectedValue, "")
            CopyTemplate.Enabled = False
        Else
            CopyTemplate.Enabled = True
            ResetPasswordListDetails()
            ResetColumnCustomizations()
        End If

        ' This runs after the details load, so the private flag checked here is the copied list's
        ' value. A private source clears and locks the permission-copy list.
        If PrivatePasswordList.Checked = True Then
            CopyPermissionsPasswordList.Enabled = False
            CopyPermissionsPasswordList.SelectedValue = 0
        Else
            CopyPermissionsPasswordList.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' Fills the form from one source row. When PasswordListTemplateID is empty, PasswordListID is
    ''' used with the list query; otherwise the template is queried for the session user. No rows
    ''' redirects to the record-not-found page. If several rows come back, the last one's values
    ''' remain.
    ''' </summary>
    Public Sub QueryPasswordListDetails(ByVal PasswordListID As String, ByVal PasswordListTemplateID As String)

        Dim passwordTable As New DataTable()

        If PasswordListTemplateID = "" Then
            Dim arrParams(0) As String
            arrParams(0) = PasswordListID

            passwordTable = cs_lib.QueryPasswordLists(arrParams)
        Else
            Dim arrParams(1) As String
            arrParams(0) = PasswordListTemplateID
            arrParams(1) = Session("UserID")

            passwordTable = cs_lib.QueryPasswordListTemplates(arrParams)
        End If


        If passwordTable.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            For Each passwordRow As DataRow In passwordTable.Rows

                PasswordList.Text = passwordRow("PasswordList").ToString()
                Description.Text = passwordRow("Description").ToString()
                RadEditor1.Content = passwordRow("Guide").ToString()
                AllowExport.Checked = passwordRow("AllowExport")

                ' Flag columns are converted with CBool, so 0/1 or True/False values both work.
                PrivatePasswordList.Checked = CBool(passwordRow("PrivatePasswordList"))
                TimeBasedAccessRequired.Checked = CBool(passwordRow("TimeBasedAccessRequired"))
                HandshakeApprovalRequired.Checked = CBool(passwordRow("HandshakeApprovalRequired"))

                PasswordStrengthComboBox.SelectedValue = passwordRow("PasswordStrengthPolicyID").ToString()
                PasswordGeneratorComboBox.SelectedValue = passwordRow("PasswordGeneratorID").ToString()
                CodePage.SelectedValue = passwordRow("CodePage").ToString()

                ' A stored 0 means reuse prevention is off. The box is then unchecked and
                ' disabled, with 5 shown as the default count.
                If passwordRow("PreventPasswordReuse").ToString() <> "0" Then
                    PreventPasswordReuseCheckBox.Checked = True
                    PreventPasswordReuse.Text = passwordRow("PreventPasswordReuse").ToString()
                    PreventPasswordReuse.Enabled = True
                Else
                    PreventPasswordReuseCheckBox.Checked = False
                    PreventPasswordReuse.Text = "5"
                    PreventPasswordReuse.Enabled = False
                End If

                ' Type "1" shows the separate password box, and type "0" locks per-session
                ' authentication off. For example, type "2" hides the password box but enables
                ' per-session, using the stored value.
                AuthenticationType.SelectedValue = passwordRow("AuthenticationType").ToString()
                If AuthenticationType.SelectedValue = "1" Then
                    AuthPassword.Style.Item("Display") = "block"
                Else
                    AuthPassword.Style.Item("Display") = "none"
                End If


                If AuthenticationType.SelectedValue = "0" Then
                    AuthenticationPerSession.Enabled = False
                    AuthenticationPerSession.Checked = False
                Else
                    AuthenticationPerSession.Enabled = True
                    AuthenticationPerSession.Checked = CBool(passwordRow("AuthenticationPerSession"))
                End If

                PreventExpiryDateModification.Checked = CBool(passwordRow("PreventExpiryDateModification"))
                ' A 0 compares equal to False, so a zero reset value disables the option and shows
                ' 0; any other number, such as 30, is shown and enabled.
                If passwordRow("ResetExpiryDate") = False Then
                    ExpiryDateResetOption.Checked = False
                    ResetExpiryDate.Enabled = False
                    ResetExpiryDate.Text = 0
                Else
                    ExpiryDateResetOption.Checked = True
                    ResetExpiryDate.Enabled = True
                    ResetExpiryDate.Text = passwordRow("ResetExpiryDate")
                End If

                PreventDragDrop.Checked = CBool(passwordRow("PreventDragDrop"))
                PreventBadPasswordUse.Checked = CBool(passwordRow("PreventBadPasswordUse"))
                ProvideAccessReason.Checked = CBool(passwordRow("ProvideAccessReason"))

            Next
        End If

        passwordTable.Dispose()

        ' The preview image is taken from the chosen source combo item rather than the row. This
        ' relies on that combo's selection still matching PasswordListID or
        ' PasswordListTemplateID.
        ImageComboBox.Width = "285"
        If PasswordListTemplateID = "" Then
            NodeImage.ImageUrl = CopyPasswordList.SelectedItem.ImageUrl
        Else
            NodeImage.ImageUrl = CopyTemplate.SelectedItem.ImageUrl
        End If

        NodeImage.Visible = True

        ' Selects the first image item whose URL equals the source's URL. A source that uses the
        ' key bullet matches no LookupImages item, so the loop selects nothing.
        Dim i As Integer = 0
        For i = 0 To ImageComboBox.Items.Count - 1
            If PasswordListTemplateID = "" Then
                If ImageComboBox.Items(i).ImageUrl = CopyPasswordList.SelectedItem.ImageUrl Then
                    ImageComboBox.Items(i).Selected = True
                    Exit For
                End If
            Else
                If ImageComboBox.Items(i).ImageUrl = CopyTemplate.SelectedItem.ImageUrl Then
                    ImageComboBox.Items(i).Selected = True
                    Exit For
                End If
            End If
        Next


    End Sub

    ''' <summary>
    ''' Gets the stored authentication password from the current copy source. A template source
    ''' takes priority over a list source; "0" and "" both count as not chosen. The password is
    ''' returned only when the first row's AuthenticationType is "1"; otherwise, or with no rows,
    ''' the result is "".
    ''' </summary>
    Private Function QueryCopiedAuthenticationPassword() As String
        Dim passwordTable As DataTable
        Dim strPassword As String = ""

        If CopyTemplate.SelectedValue.ToString <> "0" AndAlso CopyTemplate.SelectedValue.ToString <> "" Then
            Dim arrParams(1) As String
            arrParams(0) = CopyTemplate.SelectedValue
            arrParams(1) = Session("UserID")
            passwordTable = cs_lib.QueryPasswordListTemplates(arrParams)
        ElseIf CopyPasswordList.SelectedValue.ToString <> "0" AndAlso CopyPasswordList.SelectedValue.ToString <> "" Then
            Dim arrParams(0) As String
            arrParams(0) = CopyPasswordList.SelectedValue
            passwordTable = cs_lib.QueryPasswordLists(arrParams)
        Else
            Return ""
        End If

        If passwordTable.Rows.Count > 0 AndAlso passwordTable.Rows(0)("AuthenticationType").ToString() = "1" Then
            strPassword = passwordTable.Rows(0)("AuthenticationPassword").ToString()
        End If

        passwordTable.Dispose()
        Return strPassword
    End Function

    ''' <summary>
    ''' Applies a source's stored column settings by item value, so it does not depend on list-box
    ''' order. Title and Notes are never changed here. An empty result leaves the current checks and
    ''' labels as they are.
    ''' </summary>
    Public Sub ApplyColumnCustomizations(ByVal PasswordListID As String, ByVal PasswordListTemplateID As String)

        Dim custTable As New DataTable()

        If PasswordListTemplateID = "" Then
            custTable = cs_lib.QueryPasswordListCustomisations(PasswordListID)
        Else
            custTable = cs_lib.QueryPasswordListTemplateCustomisations(PasswordListTemplateID)
        End If


        If custTable.Rows.Count = 0 Then
        Else
            For Each cust As DataRow In custTable.Rows

                ''Adjust Customisations
                RadListBox1.FindItemByValue("UserName").Checked = CBool(cust("UserName_Visible"))
                RadListBox1.FindItemByValue("Description").Checked = CBool(cust("Description_Visible"))
                RadListBox1.FindItemByValue("GenericField1").Checked = CBool(cust("GenericField1_Visible"))
                RadListBox1.FindItemByValue("GenericField2").Checked = CBool(cust("GenericField2_Visible"))
                RadListBox1.FindItemByValue("GenericField3").Checked = CBool(cust("GenericField3_Visible"))
                RadListBox1.FindItemByValue("AccountType").Checked = CBool(cust("AccountType_Visible"))
                RadListBox1.FindItemByValue("URL").Checked = CBool(cust("URL_Visible"))
                RadListBox1.FindItemByValue("Password").Checked = CBool(cust("Password_Visible"))
                RadListBox1.FindItemByValue("PasswordStrength").Checked = CBool(cust("PasswordStrength_Visible"))
                RadListBox1.FindItemByValue("ExpiryDate").Checked = CBool(cust("ExpiryDate_Visible"))

                RadListBox2.FindItemByValue("UserName").Checked = CBool(cust("UserName_Required"))
                RadListBox2.FindItemByValue("Description").Checked = CBool(cust("Description_Required"))
                RadListBox2.FindItemByValue("GenericField1").Checked = CBool(cust("GenericField1_Required"))
                RadListBox2.FindItemByValue("GenericField2").Checked = CBool(cust("GenericField2_Required"))
                RadListBox2.FindItemByValue("GenericField3").Checked = CBool(cust("GenericField3_Required"))
                RadListBox2.FindItemByValue("AccountType").Checked = CBool(cust("AccountType_Required"))
                RadListBox2.FindItemByValue("URL").Checked = CBool(cust("URL_Required"))
                RadListBox2.FindItemByValue("Password").Checked = CBool(cust("Password_Required"))
                RadListBox2.FindItemByValue("ExpiryDate").Checked = CBool(cust("ExpiryDate_Required"))

                ' A label replaces both the textbox and the list-box item text only when it is
                ' non-empty. An empty label keeps whatever name is already shown, including one
                ' from a previously copied source.
                If cust("GenericField1_Label") <> "" Then
                    GenericField1.Text = cust("GenericField1_Label")
                    DirectCast(RadListBox1.FindItemByValue("GenericField1"), ControlItem).Text = cust("GenericField1_Label")
                    DirectCast(RadListBox2.FindItemByValue("GenericField1"), ControlItem).Text = cust("GenericField1_Label")
                End If


                If cust("GenericField2_Label") <> "" Then
                    GenericField2.Text = cust("GenericField2_Label")
                    DirectCast(RadListBox1.FindItemByValue("GenericField2"), ControlItem).Text = cust("GenericField2_Label")
                    DirectCast(RadListBox2.FindItemByValue("GenericField2"), ControlItem).Text = cust("GenericField2_Label")
                End If


                If cust("GenericField3_Label") <> "" Then
                    GenericField3.Text = cust("GenericField3_Label")
                    DirectCast(RadListBox1.FindItemByValue("GenericField3"), ControlItem).Text = cust("GenericField3_Label")
                    DirectCast(RadListBox2.FindItemByValue("GenericField3"), ControlItem).Text = cust("GenericField3_Label")
                End If

            Next
        End If

        custTable.Dispose()

    End Sub

    ''' <summary>
    ''' Puts the column checklists and generic labels back to defaults by item value. These defaults
    ''' differ from ApplyPasswordListCustomisations: UserName is left unchecked for visibility here
    ''' but checked there.
    ''' </summary>
    Public Sub ResetColumnCustomizations()

        RadListBox1.FindItemByValue("UserName").Checked = False
        RadListBox1.FindItemByValue("Description").Checked = True
        RadListBox1.FindItemByValue("GenericField1").Checked = False
        RadListBox1.FindItemByValue("GenericField2").Checked = False
        RadListBox1.FindItemByValue("GenericField3").Checked = False
        RadListBox1.FindItemByValue("AccountType").Checked = False
        RadListBox1.FindItemByValue("URL").Checked = False
        RadListBox1.FindItemByValue("Password").Checked = True
        RadListBox1.FindItemByValue("PasswordStrength").Checked = True
        RadListBox1.FindItemByValue("ExpiryDate").Checked = True

        RadListBox2.FindItemByValue("UserName").Checked = False
        RadListBox2.FindItemByValue("Description").Checked = False
        RadListBox2.FindItemByValue("GenericField1").Checked = False
        RadListBox2.FindItemByValue("GenericField2").Checked = False
        RadListBox2.FindItemByValue("GenericField3").Checked = False
        RadListBox2.FindItemByValue("AccountType").Checked = False
        RadListBox2.FindItemByValue("URL").Checked = False
        RadListBox2.FindItemByValue("Password").Checked = True
        RadListBox2.FindItemByValue("ExpiryDate").Checked = False

        ' Clears each custom label and restores the list-box text to the numbered "Generic Field"
        ' name.
        GenericField1.Text = ""
        DirectCast(RadListBox1.FindItemByValue("GenericField1"), ControlItem).Text = "Generic Field 1"
        DirectCast(RadListBox2.FindItemByValue("GenericField1"), ControlItem).Text = "Generic Field 1"

        GenericField2.Text = ""
        DirectCast(RadListBox1.FindItemByValue("GenericField2"), ControlItem).Text = "Generic Field 2"
        DirectCast(RadListBox2.FindItemByValue("GenericField2"), ControlItem).Text = "Generic Field 2"

        GenericField3.Text = ""
        DirectCast(RadListBox1.FindItemByValue("GenericField3"), ControlItem).Text = "Generic Field 3"
        DirectCast(RadListBox2.FindItemByValue("GenericField3"), ControlItem).Text = "Generic Field 3"


    End Sub

    ''' <summary>
    ''' Returns the detail controls to their defaults when the copy source is set back to "0". The
    ''' enabled state of time-based access and handshake approval is left to the calling handler.
    ''' </summary>
    Public Sub ResetPasswordListDetails()

        PasswordList.Text = ""
        Description.Text = ""
        RadEditor1.Content = ""
        AllowExport.Checked = True

        TimeBasedAccessRequired.Checked = False
        HandshakeApprovalRequired.Checked = False
        MarkAsPrivateDiv.Visible = True
        PrivatePasswordList.Checked = False
        PrivatePasswordList.Enabled = True

        ImageComboBox.Width = "307"
        NodeImage.Visible = False

        ' Clearing these values leaves no image, generator or code page chosen; the preview is
        ' hidden above to match.
        ImageComboBox.SelectedValue = ""
        PasswordGeneratorComboBox.SelectedValue = ""
        CodePage.SelectedValue = ""

        ' Defaults turn reuse prevention on with a count of 5, unlike a copied source with 0,
        ' which turns it off.
        PreventPasswordReuseCheckBox.Checked = True
        PreventPasswordReuse.Text = "5"
        PreventPasswordReuse.Enabled = True

        PreventDragDrop.Checked = True
        PreventBadPasswordUse.Checked = True
        ProvideAccessReason.Checked = False

        PreventExpiryDateModification.Checked = False
        ExpiryDateResetOption.Checked = False
        ResetExpiryDate.Text = 0
        ResetExpiryDate.Enabled = False

        ' Strength policy "1" and authentication type "0" match the defaults from first load: the
        ' password box is hidden and per-session authentication is locked off.
        PasswordStrengthComboBox.SelectedValue = "1"
        AuthenticationType.SelectedValue = "0"
        AuthPassword.Style.Item("Display") = "none"
        AuthenticationPerSession.Enabled = False
        AuthenticationPerSession.Checked = False

    End Sub

    ''' <summary>
    ''' Checking private clears and locks copying permissions from a list, and locks export when the
    ''' session forbids exporting private lists. Unchecking re-enables the permission list but does
    ''' not re-enable export.
    ''' </summary>
    Protected Sub PrivatePasswordList_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrivatePasswordList.CheckedChanged
        If PrivatePasswordList.Checked = True Then
            CopyPermissionsPasswordList.Enabled = False
            CopyPermissionsPasswordList.SelectedValue = 0

            If Session("ExportPrivatePasswordLists") = False Then
                AllowExport.Checked = False
                AllowExport.Enabled = False
                AllowExportImage.ToolTip = "This option has been disabled by the Security Administrators of Passwordstate"
            End If
        Else
            CopyPermissionsPasswordList.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Copying permissions from a template and from a list are exclusive: picking a non-"0"
    ''' template locks the list combo, and choosing "0" again unlocks it.
    ''' </summary>
    Protected Sub CopyPermissionsTemplate_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles CopyPermissionsTemplate.SelectedIndexChanged
        If CopyPermissionsTemplate.SelectedValue.ToString <> "0" Then
            CopyPermissionsPasswordList.Enabled = False
        Else
            CopyPermissionsPasswordList.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the template handler: a chosen list locks the template combo, and "0" unlocks it.
    ''' </summary>
    Protected Sub CopyPermissionsPasswordList_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles CopyPermissionsPasswordList.SelectedIndexChanged
        If CopyPermissionsPasswordList.SelectedValue.ToString <> "0" Then
            CopyPermissionsTemplate.Enabled = False
        Else
            CopyPermissionsTemplate.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Saves nothing; it only makes the browser run the page's CancelButtonClicked function once
    ''' the response loads.
    ''' </summary>
    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CancelButton.Click
        Dim strJavascript As String = "CancelButtonClicked();"

        ScriptManager.RegisterStartupScript(Me, Me.GetType, "CloseWindow", strJavascript.ToString(), True)
    End Sub

End Class
