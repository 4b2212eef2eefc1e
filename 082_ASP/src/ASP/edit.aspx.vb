' Builds the server-side control tree for a page that shows one user or security group and a
' checkbox list of roles, with Cancel and Save links. FrameworkInitialize points the page at its
' string resource, then __BuildControlTree creates the head and the form; the form's builder calls
' one builder per control and interleaves literal HTML between them. Each builder stores its
' control in the matching member inherited from admin_securityadmins_edit, so that class's code
' can read and change the controls. The shared fields are filled once, by the first instance
' constructed, and reused by every later instance.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    ''' <summary>
    ''' Concrete page type for the edit screen; the markup structure lives here, while the members
    ''' it assigns (Head1, RolesListBox, SaveButton and the rest) come from the base page class.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class admin_securityadmins_edit_aspx
        Inherits Global.admin_securityadmins_edit

        ''' <summary>
        ''' Set to True only after the string resource and dependency list are stored, so later
        ''' constructors skip that setup and reuse the shared values.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the page's string resource; FrameworkInitialize registers it, and each
        ''' CreateResourceBasedLiteralControl call reads a slice of it.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Wrapped list of the .aspx and .aspx.vb paths, added to every instance in
        ''' FrameworkInitialize so the page depends on both files.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/admin/securityadmins/edit.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' In VB the bound is the upper index, so dependencies(1) holds two entries, at
                ' indexes 0 and 1.
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/securityadmins/edit.aspx"
                dependencies(1) = "~/admin/securityadmins/edit.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' Runs on every construction, outside the one-time block; ScriptTimeout is measured in
            ' seconds.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False turns off name-based wiring of handlers such as Page_Load, so any page
        ''' events must be attached explicitly by the base class.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            ' The link gets no ID; its "~" Href is resolved to an app-relative URL when rendered
            ' inside the head.
            Dim link As HtmlLink = New HtmlLink()
            link.Href = "~/App_Themes/stylesheet.css"
            ' rel and type are set through IAttributeAccessor because HtmlLink has no typed
            ' properties for them; they are written out as plain attributes.
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            Dim title As HtmlTitle = New HtmlTitle()
            Dim parser As IParserAccessor = title
            ' The title text is a literal child, so it renders between the title tags.
            parser.AddParsedSubObject(New LiteralControl("Passwordstate"))
            Return title
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            ' Stored in Head1 before any children are added; the link is added before the title,
            ' and that call order is the order they render in the head.
            Dim head As HtmlHead = New HtmlHead("head")
            Me.Head1 = head
            head.ID = "Head1"
            Dim link As HtmlLink = Me.__BuildControl__control2()
            Dim title As HtmlTitle
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(link)
            title = Me.__BuildControl__control3()
            parser.AddParsedSubObject(title)
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            ' Added to the form before the tooltip manager and the Ajax panel, so the script
            ' manager those controls rely on is already in the tree.
            Dim manager As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = manager
            manager.ID = "RadScriptManager1"
            Return manager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadToolTipManager1() As Telerik.Web.UI.RadToolTipManager
            Dim manager As Telerik.Web.UI.RadToolTipManager = New Telerik.Web.UI.RadToolTipManager()
            Me.RadToolTipManager1 = manager
            ' ApplyStyleSheetSkin runs before the local settings, so the explicit Skin and ID set
            ' after it take precedence over theme values.
            manager.ApplyStyleSheetSkin(Me)
            manager.ID = "RadToolTipManager1"
            manager.Skin = "Windows7"
            Return manager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As WebControls.Image
            Dim img As WebControls.Image = New WebControls.Image()
            Me.Image2 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image2"
            img.ImageUrl = "~/images/securityadministrators.png"
            img.ImageAlign = ImageAlign.TextTop
            Return img
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlOwnRecordLabel() As Label
            Dim lbl As Label = New Label()
            Me.OwnRecordLabel = lbl
            lbl.ApplyStyleSheetSkin(Me)
            lbl.ID = "OwnRecordLabel"
            lbl.CssClass = "requiredField"
            ' Starts hidden; the message shows only if base-page code sets Visible to True.
            lbl.Visible = False
            lbl.Text = "Please Note: You are not allowed to make changes to your own account.<br /><br />"
            Return lbl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel5() As Label
            Dim lbl As Label = New Label()
            Me.Label5 = lbl
            lbl.ApplyStyleSheetSkin(Me)
            lbl.ID = "Label5"
            lbl.Text = "User or Security Group :"
            Return lbl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUserSGLabel() As Label
            Dim lbl As Label = New Label()
            Me.UserSGLabel = lbl
            lbl.ApplyStyleSheetSkin(Me)
            lbl.ID = "UserSGLabel"
            ' Empty in the markup; the name of the user or group being edited has to be filled in
            ' from the base page.
            lbl.Text = ""
            Return lbl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel2() As Label
            Dim lbl As Label = New Label()
            Me.Label2 = lbl
            lbl.ApplyStyleSheetSkin(Me)
            lbl.ID = "Label2"
            lbl.Text = "Roles :"
            Return lbl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As Telerik.Web.UI.RadListBoxItem
            ' Each role item pairs a display Text with a Value key; code reading the list should
            ' match on Value, since Text is only the label shown.
            Dim item As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "User Accounts"
            item.Value = "Role_UserAccounts"
            item.ImageUrl = "~/images/group.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As Telerik.Web.UI.RadListBoxItem
            Dim item As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Security Administrators"
            item.Value = "Role_SecurityAdministrators"
            item.ImageUrl = "~/images/securityadministrators.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As Telerik.Web.UI.RadListBoxItem
            Dim item As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Security Groups"
            item.Value = "Role_SecurityGroups"
            item.ImageUrl = "~/images/securitygroups.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As Telerik.Web.UI.RadListBoxItem
            Dim item As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password Lists"
            item.Value = "Role_PasswordLists"
            item.ImageUrl = "~/images/sharedlistreporting.gif"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As Telerik.Web.UI.RadListBoxItem
            Dim item As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Reporting"
            item.Value = "Role_Reporting"
            item.ImageUrl = "~/images/report.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As Telerik.Web.UI.RadListBoxItem
            Dim item As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Export All Passwords"
            item.Value = "Role_ExportPasswords"
            item.ImageUrl = "~/images/export.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Telerik.Web.UI.RadListBoxItem
            Dim item As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Auditing"
            item.Value = "Role_Auditing"
            item.ImageUrl = "~/images/tree_auditing.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As Telerik.Web.UI.RadListBoxItem
            Dim item As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Email Templates"
            item.Value = "Role_EmailTemplates"
            item.ImageUrl = "~/images/email.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As Telerik.Web.UI.RadListBoxItem
            Dim item As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password Strength Policy"
            item.Value = "Role_PasswordStrengthPolicy"
            item.ImageUrl = "~/images/passwordstrength.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As Telerik.Web.UI.RadListBoxItem
            Dim item As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Bad Passwords"
            item.Value = "Role_BadPasswords"
            item.ImageUrl = "~/images/badpasswords.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As Telerik.Web.UI.RadListBoxItem
            Dim item As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password Generator"
            item.Value = "Role_PasswordGenerator"
            item.ImageUrl = "~/images/passwordgenerator.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As Telerik.Web.UI.RadListBoxItem
            Dim item As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Active Directory Domains"
            item.Value = "Role_ADDomains"
            item.ImageUrl = "~/images/useracceptance.gif"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As Telerik.Web.UI.RadListBoxItem
            Dim item As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "System Settings"
            item.Value = "Role_SystemSettings"
            item.ImageUrl = "~/images/systemsettings.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As Telerik.Web.UI.RadListBoxItem
            Dim item As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Emergency Access"
            item.Value = "Role_EmergencyAccess"
            item.ImageUrl = "~/images/tab_accesspermissions.png"
            ' Emergency Access is the only role item checked in the markup, so a freshly built
            ' list shows it ticked unless page code changes the Checked states.
            item.Checked = True
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As Telerik.Web.UI.RadListBoxItem
            Dim item As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Licensing"
            item.Value = "Role_Licensing"
            item.ImageUrl = "~/images/license.gif"
            Return item
        End Function

        ''' <summary>
        ''' Adds the fifteen role items (control5 through control19) in this order, which is the
        ''' order they appear in the list; inserting a role means adding a builder and a call here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.RadListBoxItemCollection)
            __ctrl.Add(Me.__BuildControl__control5())
            __ctrl.Add(Me.__BuildControl__control6())
            __ctrl.Add(Me.__BuildControl__control7())
            __ctrl.Add(Me.__BuildControl__control8())
            __ctrl.Add(Me.__BuildControl__control9())
            __ctrl.Add(Me.__BuildControl__control10())
            __ctrl.Add(Me.__BuildControl__control11())
            __ctrl.Add(Me.__BuildControl__control12())
            __ctrl.Add(Me.__BuildControl__control13())
            __ctrl.Add(Me.__BuildControl__control14())
            __ctrl.Add(Me.__BuildControl__control15())
            __ctrl.Add(Me.__BuildControl__control16())
            __ctrl.Add(Me.__BuildControl__control17())
            __ctrl.Add(Me.__BuildControl__control18())
            __ctrl.Add(Me.__BuildControl__control19())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRolesListBox() As Telerik.Web.UI.RadListBox
            Dim listBox As Telerik.Web.UI.RadListBox = New Telerik.Web.UI.RadListBox()
            Me.RolesListBox = listBox
            listBox.ApplyStyleSheetSkin(Me)
            listBox.ID = "RolesListBox"
            ' CheckBoxes shows a checkbox beside every item, which is what makes each item's
            ' Checked state visible and editable.
            listBox.CheckBoxes = True
            listBox.Width = New Unit(200.0R, UnitType.Pixel)
            listBox.Skin = "Windows7"
            listBox.BorderStyle = WebControls.BorderStyle.None
            ' Border style None and a zero-pixel width together remove the list's frame.
            listBox.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            ' Items are added after the list's own properties are set, straight into
            ' listBox.Items.
            Me.__BuildControl__control4(listBox.Items)
            Return listBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCancelButton() As LinkButton
            Dim button As LinkButton = New LinkButton()
            Me.CancelButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "CancelButton"
            button.CssClass = "stLink"
            ' Cancel posts back without running validators; Save leaves CausesValidation at its
            ' default of True, so validators on the page run before its click is handled.
            button.CausesValidation = False
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(New LiteralControl("Cancel"))
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSaveButton() As LinkButton
            Dim button As LinkButton = New LinkButton()
            Me.SaveButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "SaveButton"
            button.CssClass = "stLink"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(New LiteralControl("Save"))
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim panel As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
            Me.MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            ' Both dimensions are 100 percent of the containing div, outerPageContainer.
            panel.Width = New Unit(100.0R, UnitType.Percentage)
            panel.Height = New Unit(100.0R, UnitType.Percentage)
            panel.CssClass = "mainPanel"
            Dim parser As IParserAccessor = panel
            ' The panel's children are literal HTML fragments and controls in strict sequence;
            ' that call order is the render order, and table and div tags opened in one literal
            ' are closed in later ones, so moving a call can break the markup's nesting.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & "         <div class=""title"">"))
            parser.AddParsedSubObject(Me.__BuildControlImage2())
            ' Reads a slice of the page's string resource as (offset, length); the slices run back
            ' to back: 0 plus 346 gives the next offset 346, 346 plus 258 gives 604, and the last
            ' slice of 260 ends at 864.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 346, True))
            parser.AddParsedSubObject(Me.__BuildControlOwnRecordLabel())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(346, 258, True))
            parser.AddParsedSubObject(Me.__BuildControlLabel5())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
            ' Placed in the second cell of the first table row, beside the Label5 caption.
            parser.AddParsedSubObject(Me.__BuildControlUserSGLabel())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                              </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""width: 150px; vertical-align: top"">"))
            parser.AddParsedSubObject(Me.__BuildControlLabel2())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                "))
            ' The roles list sits in the second cell of the Roles row; the resource literal after
            ' it closes that row and opens the cell that holds the buttons.
            parser.AddParsedSubObject(Me.__BuildControlRolesListBox())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(604, 260, True))
            parser.AddParsedSubObject(Me.__BuildControlCancelButton())
            ' Plain-text separator rendered between the Cancel and Save links.
            parser.AddParsedSubObject(New LiteralControl(" | "))
            parser.AddParsedSubObject(Me.__BuildControlSaveButton())
            ' Closes the button cell, the inner and outer tables and innerPageContainer, matching
            ' the tags opened in earlier literals.
            parser.AddParsedSubObject(New LiteralControl("</td></tr>" & vbCrLf & "                </table>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "        </div>" & vbCrLf & "        "))
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUserID() As TextBox
            Dim box As TextBox = New TextBox()
            Me.UserID = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "UserID"
            ' With Visible False the box writes no markup to the browser, despite the "Hidden
            ' Fields" comment around it; any value it holds stays on the server between postbacks
            ' through view state.
            box.Visible = False
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlFirstName() As TextBox
            Dim box As TextBox = New TextBox()
            Me.FirstName = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "FirstName"
            box.Visible = False
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSurname() As TextBox
            Dim box As TextBox = New TextBox()
            Me.Surname = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "Surname"
            box.Visible = False
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            ' Stored in form1 before children are added; every control that posts back sits inside
            ' this form.
            Dim form As HtmlForm = New HtmlForm()
            Me.form1 = form
            form.ID = "form1"
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "         "))
            ' The script manager is the first control in the form, ahead of every Ajax-enabled
            ' control.
            parser.AddParsedSubObject(Me.__BuildControlRadScriptManager1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            parser.AddParsedSubObject(Me.__BuildControlRadToolTipManager1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            parser.AddParsedSubObject(Me.__BuildControlMainPanel())
            ' The HTML comment text is sent to the browser as is, but the three text boxes that
            ' follow render nothing while invisible.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "         <!-- Beginning Hidden Fields -->" & vbCrLf & "        "))
            parser.AddParsedSubObject(Me.__BuildControlUserID())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(Me.__BuildControlFirstName())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(Me.__BuildControlSurname())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <!-- End Hidden Fields -->" & vbCrLf & "    "))
            Return form
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As admin_securityadmins_edit_aspx)
            ' Set on the page before any child control is built, so view state, including the
            ' invisible text boxes' values, is always encrypted.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Culture is set up before the tree is built, so controls created below start under
            ' the request's culture.
            Me.InitializeCulture()
            Dim parser As IParserAccessor = __ctrl
            ' The doctype and the opening html tag are the first child of the page, before the
            ' head.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            parser.AddParsedSubObject(Me.__BuildControlHead1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            parser.AddParsedSubObject(Me.__BuildControlform1())
            ' The closing body and html tags are the last child, after the form.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' Base setup runs first. The string resource pointer must be set before the tree is
            ' built, because the resource-based literals read from it.
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            ' Registers the shared .aspx and .aspx.vb dependency list with this instance once the
            ' tree exists.
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Makes later reads of the request's form, query string and cookies go through ASP.NET
            ' request validation.
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns a fixed constant instead of computing a hash, so every instance reports the
            ' same value.
            Return 257311208
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Passes the request straight to the base page's processing, which drives the page
            ' life cycle, including FrameworkInitialize.
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
