' Builds and serves the page for adding a local security group, producing the whole control tree
' in code instead of from markup. FrameworkInitialize calls BuildControlTree, which builds the
' head and then the form. Builders lower down nest their results through
' IParserAccessor.AddParsedSubObject, with literal HTML in between, so render order always follows
' call order. The form holds the script and tooltip managers and an AJAX panel. That panel holds a
' three-tab strip, a multipage with one view per tab, Cancel/Save links, two required-field
' validators and an alert-style summary. The shared dependency list is built once, by the first
' constructed instance, and is reused on every request.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
    ''' <summary>
    ''' Page type for the addlocalsg path; it inherits the class that declares the control fields,
    ''' and the builders below assign those fields so handlers in the base can reach each control.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGlobalScope>
    Public Class admin_securitygroups_addlocalsg_aspx
        Inherits Global.admin_securitygroups_addlocalsg

        ''' <summary>
        ''' Shared by every instance of the page; it becomes True after the first constructor run,
        ''' so later requests skip rebuilding the dependency list.
        ''' </summary>
        Private Shared initialized As Boolean
        ''' <summary>
        ''' Wrapped form of the .aspx and .vb paths. It is handed to AddWrappedFileDependencies on
        ''' every request, so the page is tied to changes in either file.
        ''' </summary>
        Private Shared fileDependencies As Object

        ''' <summary>
        ''' Runs once per request, since ASP.NET creates a fresh page instance each time. Only the
        ''' first instance fills the shared dependency fields.
        ''' </summary>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/admin/securitygroups/addlocalsg.aspx"
            If Not initialized Then
                ' VB array bounds are inclusive, so dependencies(1) allocates two slots, indices 0
                ' and 1, one per listed file.
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/securitygroups/addlocalsg.aspx"
                dependencies(1) = "~/admin/securitygroups/addlocalsg.aspx.vb"
                fileDependencies = GetWrappedFileDependencies(dependencies)
                initialized = True
            End If
            ' ScriptTimeout is in seconds, so 30000000 allows about 347 days (30000000 / 86400)
            ' before the request times out. ASP.NET honours it only when debug compilation is off.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False disables name-based event wiring such as Page_Load, so handlers must be
        ''' attached explicitly with Handles or AddHandler.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' The "~" in Href is resolved against the application root when the link renders. rel and
        ''' type are not typed properties of HtmlLink, so they go through IAttributeAccessor as raw
        ''' attributes.
        ''' </summary>
        Private Function BuildControlStylesheetLink() As HtmlLink
            Dim ctrl As New HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        ''' <summary>
        ''' An empty title element placed inside the server-side head; Page.Title can fill it later
        ''' because it sits under an HtmlHead.
        ''' </summary>
        Private Function BuildControlTitle() As HtmlTitle
            Dim ctrl As New HtmlTitle()
            Return ctrl
        End Function

        Private Function BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = ctrl
            ctrl.ID = "RadCodeBlock1"
            ' A render delegate replaces normal child rendering, so the code block's output comes
            ' entirely from RenderRadCodeBlock1 at render time rather than from child controls.
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf RenderRadCodeBlock1))
            Return ctrl
        End Function

        ''' <summary>
        ''' Emits a client script defining pageLoad. The ASP.NET AJAX client framework calls it
        ''' after the initial load and after each partial postback, so focus is reapplied after
        ''' every AJAX update. The 500 ms delay lets the tabbed layout finish before focus is set.
        ''' </summary>
        Private Sub RenderRadCodeBlock1(writer As HtmlTextWriter, parameterContainer As Control)
            writer.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf &
                "    function pageLoad() {" & vbCrLf & vbCrLf &
                "        //Give the field focus" & vbCrLf &
                "        setTimeout(function () {" & vbCrLf &
                "            document.getElementById('")
            ' The head is built before the form, so SecurityGroupName is still Nothing when this
            ' delegate is registered. Reading ClientID here, at render time, uses the built
            ' textbox and gives the rendered id, which includes any naming-container prefixes.
            writer.Write(SecurityGroupName.ClientID)
            writer.Write("').focus();" & vbCrLf &
                "        }, 500);" & vbCrLf &
                "    }" & vbCrLf &
                "    </script>" & vbCrLf)
        End Sub

        ''' <summary>
        ''' The head's children appear in this order: stylesheet link, script include literal,
        ''' title, then the code block. The code block comes last so the focus script is defined
        ''' after the script include.
        ''' </summary>
        Private Function BuildControlHead1() As HtmlHead
            Dim ctrl As New HtmlHead("head")
            Head1 = ctrl
            ctrl.ID = "Head1"
            Dim link As HtmlLink = BuildControlStylesheetLink()
            Dim title As HtmlTitle
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(link)
            ' The script path is root-relative rather than "~"-relative. Literal markup is not
            ' resolved, so it assumes the site is served from the host root.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script src=""/App_JScript/jquery-1.4.4.min.js"" type=""text/javascript""></script>" & vbCrLf & "    "))
            title = BuildControlTitle()
            parser.AddParsedSubObject(title)
            codeBlock = BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return ctrl
        End Function

        ''' <summary>
        ''' A script manager must sit inside the form, ahead of the AJAX panel and other Telerik
        ''' controls that register client scripts, which is why the form builder adds it first.
        ''' </summary>
        Private Function BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim ctrl As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            Return ctrl
        End Function

        Private Function BuildControlRadToolTipManager1() As Telerik.Web.UI.RadToolTipManager
            Dim ctrl As New Telerik.Web.UI.RadToolTipManager()
            RadToolTipManager1 = ctrl
            ' ApplyStyleSheetSkin runs before the explicit property settings. Any stylesheet-theme
            ' skin values therefore act as defaults, and the assignments that follow override
            ' them.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadToolTipManager1"
            ctrl.Skin = "Windows7"
            Return ctrl
        End Function

        Private Function BuildControlImage2() As Image
            Dim ctrl As New Image()
            Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/securitygroupslocal.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        ''' <summary>
        ''' The tabs have no IDs; each one is paired with a page view purely by position within the
        ''' multipage.
        ''' </summary>
        Private Function BuildControlDetailsTab() As Telerik.Web.UI.RadTab
            Dim ctrl As New Telerik.Web.UI.RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Security Group Details"
            Return ctrl
        End Function

        Private Function BuildControlAuthenticationTab() As Telerik.Web.UI.RadTab
            Dim ctrl As New Telerik.Web.UI.RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Authentication Options"
            Return ctrl
        End Function

        Private Function BuildControlPolicyTab() As Telerik.Web.UI.RadTab
            Dim ctrl As New Telerik.Web.UI.RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "User Acceptance Policy"
            Return ctrl
        End Function

        ''' <summary>
        ''' The tab order must match the page view order in BuildControlRadMultiPage1: index 0 is
        ''' the details view, 1 the authentication view and 2 the policy view. Reordering one list
        ''' without the other shows the wrong view for a tab.
        ''' </summary>
        Private Sub BuildControlTabs(tabs As Telerik.Web.UI.RadTabCollection)
            Dim detailsTab As Telerik.Web.UI.RadTab = BuildControlDetailsTab()
            tabs.Add(detailsTab)
            Dim authenticationTab As Telerik.Web.UI.RadTab = BuildControlAuthenticationTab()
            tabs.Add(authenticationTab)
            Dim policyTab As Telerik.Web.UI.RadTab = BuildControlPolicyTab()
            tabs.Add(policyTab)
        End Sub

        Private Function BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
            Dim ctrl As New Telerik.Web.UI.RadTabStrip()
            RadTabStrip1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadTabStrip1"
            ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
            ctrl.Width = New Unit(809.0, UnitType.Pixel)
            ' Selected index 0 matches RadMultiPage1.SelectedIndex 0, so the details tab and its
            ' view start in step.
            ctrl.SelectedIndex = 0
            ' The multipage is linked by ID string, so this value must stay equal to the ID set on
            ' the multipage builder.
            ctrl.MultiPageID = "RadMultiPage1"
            ctrl.Skin = "Windows7"
            ' Switching tabs does not trigger validation. Otherwise, moving off the details tab
            ' with an empty name would be blocked by the name validator.
            ctrl.CausesValidation = False
            BuildControlTabs(ctrl.Tabs)
            Return ctrl
        End Function

        Private Function BuildControlLabel5() As Label
            Dim ctrl As New Label()
            Label5 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label5"
            ctrl.Text = "Security Group Name"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the name textbox. Its ID is referenced by string in RequiredFieldValidator1 and
        ''' read through ClientID by the focus script, so renaming it breaks both.
        ''' </summary>
        Private Function BuildControlSecurityGroupName() As TextBox
            Dim ctrl As New TextBox()
            SecurityGroupName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SecurityGroupName"
            ctrl.Width = New Unit(250.0, UnitType.Pixel)
            ' Renders as the HTML maxlength attribute, which limits typing in the browser to 255
            ' characters.
            ctrl.MaxLength = 255
            Return ctrl
        End Function

        Private Function BuildControlLabel1() As Label
            Dim ctrl As New Label()
            Label1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label1"
            ctrl.Text = "Description"
            Return ctrl
        End Function

        Private Function BuildControlDescription() As TextBox
            Dim ctrl As New TextBox()
            Description = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Description"
            ctrl.Width = New Unit(250.0, UnitType.Pixel)
            ctrl.MaxLength = 255
            Return ctrl
        End Function

        ''' <summary>
        ''' First tab's view: a two-row table with a label and textbox for the name (marked
        ''' required) and a label and textbox for the description, all wrapped in a padded div.
        ''' </summary>
        Private Function BuildControlSecurityGroupDetailsPage() As Telerik.Web.UI.RadPageView
            Dim ctrl As New Telerik.Web.UI.RadPageView()
            SecurityGroupDetailsPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SecurityGroupDetailsPage"
            Dim nameLabel As Label
            Dim nameBox As TextBox
            Dim descriptionLabel As Label
            Dim descriptionBox As TextBox
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "        <div style=""padding: 15px;"">" & vbCrLf &
                "            Please specify a Name and Description for this Local Security Group." & vbCrLf &
                "            <br /><br />" & vbCrLf &
                "            <table>" & vbCrLf &
                "                <tr>" & vbCrLf &
                "                    <td style=""height: 25px; width: 150px;"">"))
            nameLabel = BuildControlLabel5()
            parser.AddParsedSubObject(nameLabel)
            ' The asterisk span is literal markup placed right after Label5 in the same cell. It
            ' is purely visual; the check itself is done by RequiredFieldValidator1.
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf &
                "                    </td>" & vbCrLf &
                "                    <td style=""height: 25px;"">"))
            nameBox = BuildControlSecurityGroupName()
            parser.AddParsedSubObject(nameBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                    </td>" & vbCrLf &
                "                </tr>" & vbCrLf &
                "                <tr>" & vbCrLf &
                "                    <td style=""height: 25px; width: 150px;"">"))
            descriptionLabel = BuildControlLabel1()
            parser.AddParsedSubObject(descriptionLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                    </td>" & vbCrLf &
                "                    <td style=""height: 25px;"">"))
            descriptionBox = BuildControlDescription()
            parser.AddParsedSubObject(descriptionBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                    </td>" & vbCrLf &
                "                </tr>" & vbCrLf &
                "            </table>            " & vbCrLf &
                "        </div>" & vbCrLf &
                "        "))
            Return ctrl
        End Function

        ''' <summary>
        ''' The first combo item carries value "-1", which distinguishes the system-wide choice from
        ''' the explicit methods 0 to 3 listed after it.
        ''' </summary>
        Private Function BuildControlSystemWideItem() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Use the System Wide Authentication Settings"
            ctrl.Value = "-1"
            Return ctrl
        End Function

        ''' <summary>
        ''' The separator item has no text or value. It only draws a divider between the system-wide
        ''' choice and the explicit methods.
        ''' </summary>
        Private Function BuildControlSeparatorItem() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.IsSeparator = True
            Return ctrl
        End Function

        Private Function BuildControlPassthroughItem() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Only Use the default Passthrough AD Authentication"
            ctrl.Value = "0"
            Return ctrl
        End Function

        Private Function BuildControlManualAfterLogoutItem() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Use Manual AD Authentication only after logout"
            ctrl.Value = "1"
            Return ctrl
        End Function

        Private Function BuildControlManualAlwaysItem() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Use Manual AD Authentication always"
            ctrl.Value = "2"
            Return ctrl
        End Function

        Private Function BuildControlScramblePadItem() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Use ScramblePad Authentication"
            ctrl.Value = "3"
            Return ctrl
        End Function

        ''' <summary>
        ''' Items are added in display order: system-wide (-1), separator, then values 0, 1, 2 and
        ''' 3. Code that reads SelectedValue depends on these value strings, not on their positions.
        ''' </summary>
        Private Sub BuildControlAuthenticationItems(items As Telerik.Web.UI.RadComboBoxItemCollection)
            Dim systemWideItem As Telerik.Web.UI.RadComboBoxItem = BuildControlSystemWideItem()
            items.Add(systemWideItem)
            Dim separatorItem As Telerik.Web.UI.RadComboBoxItem = BuildControlSeparatorItem()
            items.Add(separatorItem)
            Dim passthroughItem As Telerik.Web.UI.RadComboBoxItem = BuildControlPassthroughItem()
            items.Add(passthroughItem)
            Dim manualAfterLogoutItem As Telerik.Web.UI.RadComboBoxItem = BuildControlManualAfterLogoutItem()
            items.Add(manualAfterLogoutItem)
            Dim manualAlwaysItem As Telerik.Web.UI.RadComboBoxItem = BuildControlManualAlwaysItem()
            items.Add(manualAlwaysItem)
            Dim scramblePadItem As Telerik.Web.UI.RadComboBoxItem = BuildControlScramblePadItem()
            items.Add(scramblePadItem)
        End Sub

        ''' <summary>
        ''' Builds the authentication method combo box, holding the items from
        ''' BuildControlAuthenticationItems.
        ''' </summary>
        Private Function BuildControlSecondaryAuthentication() As Telerik.Web.UI.RadComboBox
            Dim ctrl As New Telerik.Web.UI.RadComboBox()
            SecondaryAuthentication = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SecondaryAuthentication"
            ctrl.Skin = "Windows7"
            ' Changing the selection does not run page validation, so picking a method is not
            ' blocked by empty required fields on other tabs.
            ctrl.CausesValidation = False
            ctrl.Width = New Unit(300.0, UnitType.Pixel)
            ctrl.MaxHeight = New Unit(300.0, UnitType.Pixel)
            ' The inline style goes through IAttributeAccessor, so it is written as a raw style
            ' attribute on the control's output.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
            BuildControlAuthenticationItems(ctrl.Items)
            Return ctrl
        End Function

        ''' <summary>
        ''' Second tab's view: explanatory text followed by the secondary authentication combo box
        ''' inside a bold-labelled div. The first paragraph sits in an HTML comment, so it is sent
        ''' to the browser but not displayed.
        ''' </summary>
        Private Function BuildControlAuthenticationPage() As Telerik.Web.UI.RadPageView
            Dim ctrl As New Telerik.Web.UI.RadPageView()
            AuthenticationPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AuthenticationPage"
            Dim authenticationBox As Telerik.Web.UI.RadComboBox
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "        " & vbCrLf &
                "            <!-- <div>The Basic Authentication Policy prompts for a Username and Password prior to allowing the end-user access to Passwordstate.</div> -->" & vbCrLf &
                "            <div><br />The Manual Active Directory Authentication Policy prompts for a Username and Password prior to allowing the end-user access to Passwordstate. This is required when integrating with Active Directory across Domains where no Trust Relationship exists, or if you want to enable multi-factor authentication by using PIN numbers that are entered in conjunction with end-users Active Directory passwords.</div><br />" & vbCrLf &
                "            <div style=""float:left;"">" & vbCrLf &
                "            </div>" & vbCrLf &
                "            <div style=""clear: both;""></div>" & vbCrLf &
                "            <div style=""padding-top: 5px;""><b>Specify Secondary Authentication Method to use for Active Directory Domains that are not trusted with current Domain you are logged into:</b>" & vbCrLf &
                "            "))
            authenticationBox = BuildControlSecondaryAuthentication()
            parser.AddParsedSubObject(authenticationBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "            </div>" & vbCrLf &
                "        " & vbCrLf &
                "        "))
            Return ctrl
        End Function

        ''' <summary>
        ''' The radio values are the strings "True" and "False", so the selected value converts
        ''' directly to a Boolean.
        ''' </summary>
        Private Function BuildControlYesItem() As ListItem
            Dim item As New ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        Private Function BuildControlNoItem() As ListItem
            Dim item As New ListItem()
            item.Value = "False"
            ' Preselecting No means the acceptance policy starts disabled when the page first
            ' loads.
            item.Selected = True
            item.Text = "No"
            Return item
        End Function

        Private Sub BuildControlPolicyItems(items As ListItemCollection)
            Dim yesItem As ListItem = BuildControlYesItem()
            items.Add(yesItem)
            Dim noItem As ListItem = BuildControlNoItem()
            items.Add(noItem)
        End Sub

        ''' <summary>
        ''' Builds the enable/disable choice. Horizontal repeat direction puts Yes and No side by
        ''' side in one row.
        ''' </summary>
        Private Function BuildControlUAPEnabled() As RadioButtonList
            Dim ctrl As New RadioButtonList()
            UAPEnabled = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UAPEnabled"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            BuildControlPolicyItems(ctrl.Items)
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the policy description textbox. MaxLength 100 limits client input to 100
        ''' characters.
        ''' </summary>
        Private Function BuildControlUAPDescription() As TextBox
            Dim ctrl As New TextBox()
            UAPDescription = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UAPDescription"
            ctrl.Width = New Unit(300.0, UnitType.Pixel)
            ctrl.MaxLength = 100
            ' Because of this default text, RequiredFieldValidator2 passes unless the user clears
            ' the box: a required-field validator only fails when the value equals its
            ' InitialValue, which is empty by default.
            ctrl.Text = "Insert description here"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the rich-text editor for the policy body. Width is a percentage of its container,
        ''' while height is fixed in pixels.
        ''' </summary>
        Private Function BuildControlRadEditor1() As Telerik.Web.UI.RadEditor
            Dim ctrl As New Telerik.Web.UI.RadEditor()
            RadEditor1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadEditor1"
            ctrl.Skin = "Windows7"
            ctrl.Width = New Unit(100.0, UnitType.Percentage)
            ctrl.Height = New Unit(330.0, UnitType.Pixel)
            ' The toolbar layout is loaded from an XML file under App_Data. That folder is not
            ' served directly, but the control reads the file on the server.
            ctrl.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
            ctrl.ToolbarMode = Telerik.Web.UI.EditorToolbarMode.Default
            ' MSWordRemoveAll strips Word-specific formatting from content pasted into the editor.
            ctrl.StripFormattingOptions = Telerik.Web.UI.EditorStripFormattingOptions.MSWordRemoveAll
            ' The default policy body contains bracketed placeholders for an administrator to
            ' replace before saving.
            ctrl.Content = vbCrLf &
                "                <p><strong>WARNING:</strong> The Passwordstate system contains proprietary information and is for the use of authorized personnel only. By accessing this system you agree to the terms and conditions contained in [insert policy here] and also the following guidelines. </p>" & vbCrLf &
                "                <strong>Guidelines</strong>" & vbCrLf &
                "                <ul>" & vbCrLf &
                "                    <li>Add personal passwords into Passwordstate at your own risk; </li>" & vbCrLf &
                "                    <li>Information contained in Passwordstate contains highly sensitive information, please lock your workstation when not present and be aware of shoulder surfers when accessing this system; </li>" & vbCrLf &
                "                    <li>Only add users to shared password lists who are approved and require the access; </li>" & vbCrLf &
                "                    <li>Access to passwords within Passwordstate is to be maintained within this system. Do not divulge passwords outside of this system; </li>" & vbCrLf &
                "                    <li>Maintain a backup hardcopy of important passwords within the company safe maintained by security; </li>" & vbCrLf &
                "                </ul>" & vbCrLf &
                "                <p>Please contact the IS Service Desk on [insert phone number here] for further&nbsp;information and advice.</p>" & vbCrLf &
                "            "
            Return ctrl
        End Function

        ''' <summary>
        ''' Third tab's view: the Yes/No choice and the description box in a table, then the editor,
        ''' then a note about length.
        ''' </summary>
        Private Function BuildControlUAPPage() As Telerik.Web.UI.RadPageView
            Dim ctrl As New Telerik.Web.UI.RadPageView()
            UAPPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UAPPage"
            Dim policyList As RadioButtonList
            Dim policyDescriptionBox As TextBox
            Dim editor As Telerik.Web.UI.RadEditor
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "        <div style=""padding: 15px;"">" & vbCrLf &
                "            Enabling a User Acceptance Policy will force end-users to accept the policy (optional) below prior to allowing access to any passwords within this Local Security Group." & vbCrLf &
                "            <br /><br />" & vbCrLf &
                "            <table>            " & vbCrLf &
                "                <tr>" & vbCrLf &
                "                    <td style=""height: 25px; width: 100px;"">User Acceptance Policy" & vbCrLf &
                "                    </td>" & vbCrLf &
                "                    <td style=""height: 25px;"">" & vbCrLf &
                "                        "))
            policyList = BuildControlUAPEnabled()
            parser.AddParsedSubObject(policyList)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf &
                "                    </td>" & vbCrLf &
                "                </tr>" & vbCrLf &
                "                <tr style=""height: 30px;"">" & vbCrLf &
                "                    <td style=""height: 25px; width: 100px;"">Policy Description&nbsp;<span class=""requiredField"">*</span>" & vbCrLf &
                "                    </td>" & vbCrLf &
                "                    <td style=""height: 25px;"">" & vbCrLf &
                "                        " & vbCrLf &
                "                        "))
            policyDescriptionBox = BuildControlUAPDescription()
            parser.AddParsedSubObject(policyDescriptionBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                    </td>" & vbCrLf &
                "                </tr>" & vbCrLf &
                "            </table>" & vbCrLf & vbCrLf &
                "            <br />     " & vbCrLf & vbCrLf &
                "            "))
            editor = BuildControlRadEditor1()
            parser.AddParsedSubObject(editor)
            ' The 5000-character note is plain text in the page; no length limit is set on the
            ' editor in this builder.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf &
                "            <br />" & vbCrLf &
                "            <div style=""float: left; width: 225px; "">(Maximum length of 5000 characters)</div>" & vbCrLf &
                "            <br />" & vbCrLf &
                "        </div>" & vbCrLf &
                "        "))
            Return ctrl
        End Function

        ''' <summary>
        ''' The page views are added in the same order as the tabs, because the tab strip selects
        ''' views by index.
        ''' </summary>
        Private Function BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
            Dim ctrl As New Telerik.Web.UI.RadMultiPage()
            RadMultiPage1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadMultiPage1"
            ctrl.SelectedIndex = 0
            Dim detailsPage As Telerik.Web.UI.RadPageView
            Dim authenticationView As Telerik.Web.UI.RadPageView
            Dim policyPage As Telerik.Web.UI.RadPageView
            Dim parser As IParserAccessor
            ctrl.Width = New Unit(805.0, UnitType.Pixel)
            ctrl.CssClass = "multiPage"
            ctrl.BorderStyle = BorderStyle.Solid
            ctrl.BorderWidth = New Unit(2.0, UnitType.Pixel)
            ' The border colour is built from RGB components (223, 233, 245) instead of a named
            ' colour.
            ctrl.BorderColor = System.Drawing.Color.FromArgb(223, 233, 245)
            parser = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf &
                "        <!-- Beginning of Security Group Tab -->" & vbCrLf &
                "        "))
            detailsPage = BuildControlSecurityGroupDetailsPage()
            parser.AddParsedSubObject(detailsPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "        <!-- End of Security Group Tab -->" & vbCrLf & vbCrLf &
                "        <!-- Beginning of Authentication Options Tab -->" & vbCrLf &
                "        "))
            authenticationView = BuildControlAuthenticationPage()
            parser.AddParsedSubObject(authenticationView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "        <!-- End of Authentication Options Tab -->" & vbCrLf & vbCrLf &
                "         <!-- Beginning of User Acceptance Policy Tab -->" & vbCrLf &
                "        "))
            policyPage = BuildControlUAPPage()
            parser.AddParsedSubObject(policyPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "        <!-- End of User Acceptance Policy Tab -->" & vbCrLf &
                "    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' CausesValidation False lets Cancel post back even when the required fields are empty.
        ''' </summary>
        Private Function BuildControlCancelButton() As LinkButton
            Dim ctrl As New LinkButton()
            CancelButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CancelButton"
            ctrl.CssClass = "stLink"
            ctrl.CausesValidation = False
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Cancel"))
            Return ctrl
        End Function

        ''' <summary>
        ''' Save &amp; Add Another keeps the default CausesValidation, so both required-field
        ''' validators must pass before its click is processed on the server.
        ''' </summary>
        Private Function BuildControlSaveAddButton() As LinkButton
            Dim ctrl As New LinkButton()
            SaveAddButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SaveAddButton"
            ctrl.CssClass = "stLink"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Save & Add Another"))
            Return ctrl
        End Function

        ''' <summary>
        ''' Save also keeps default validation, like Save &amp; Add Another.
        ''' </summary>
        Private Function BuildControlSaveButton() As LinkButton
            Dim ctrl As New LinkButton()
            SaveButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SaveButton"
            ctrl.CssClass = "stLink"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Save"))
            Return ctrl
        End Function

        ''' <summary>
        ''' Display None hides the inline message. The error text reaches the user only through
        ''' ValidationSummary1.
        ''' </summary>
        Private Function BuildControlRequiredFieldValidator1() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            RequiredFieldValidator1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator1"
            ' ControlToValidate names the textbox by its server ID string, so it must stay in step
            ' with the ID set in BuildControlSecurityGroupName.
            ctrl.ControlToValidate = "SecurityGroupName"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Security Group Name is a required field"
            Return ctrl
        End Function

        Private Function BuildControlRequiredFieldValidator2() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            RequiredFieldValidator2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator2"
            ' This validator targets the policy description box. It runs on every Save, whether or
            ' not the policy is set to Yes.
            ctrl.ControlToValidate = "UAPDescription"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Policy Description is a required field"
            Return ctrl
        End Function

        ''' <summary>
        ''' ShowMessageBox True with ShowSummary False shows the collected validator messages only
        ''' as a browser alert, with nothing rendered in the page.
        ''' </summary>
        Private Function BuildControlValidationSummary1() As ValidationSummary
            Dim ctrl As New ValidationSummary()
            ValidationSummary1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ValidationSummary1"
            ' The height applies to the summary element, which stays empty in the page because
            ' ShowSummary is False.
            ctrl.Height = New Unit(67.0, UnitType.Pixel)
            ctrl.ShowMessageBox = True
            ctrl.ShowSummary = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Wraps the visible content in an AJAX panel, so postbacks from the tabs, combo box and
        ''' links inside it update the panel without a full page reload.
        ''' </summary>
        Private Function BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            Dim titleImage As Image
            Dim tabStrip As Telerik.Web.UI.RadTabStrip
            Dim multiPage As Telerik.Web.UI.RadMultiPage
            Dim cancelLink, saveAddLink, saveLink As LinkButton
            Dim nameValidator, policyValidator As RequiredFieldValidator
            Dim summary As ValidationSummary
            Dim parser As IParserAccessor
            ctrl.Width = New Unit(100.0, UnitType.Percentage)
            ctrl.Height = New Unit(100.0, UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            parser = ctrl
            ' Opens innerPageContainer. The matching closing div is in the literal added last by
            ' this builder, so each literal here supplies only part of the surrounding markup.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "    <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & vbCrLf &
                "         <div class=""title"">"))
            titleImage = BuildControlImage2()
            parser.AddParsedSubObject(titleImage)
            parser.AddParsedSubObject(New LiteralControl("Add New Local Security Group</div>" & vbCrLf & vbCrLf &
                "        "))
            tabStrip = BuildControlRadTabStrip1()
            parser.AddParsedSubObject(tabStrip)
            ' The HTML comment is emitted to the client between the tab strip and the multipage.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "    <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf &
                "    "))
            multiPage = BuildControlRadMultiPage1()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf &
                "     <div style=""width: 809px; text-align: right; padding-top: 5px;"">" & vbCrLf &
                "        "))
            cancelLink = BuildControlCancelButton()
            parser.AddParsedSubObject(cancelLink)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "        "))
            saveAddLink = BuildControlSaveAddButton()
            parser.AddParsedSubObject(saveAddLink)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "        "))
            saveLink = BuildControlSaveButton()
            parser.AddParsedSubObject(saveLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "    </div>" & vbCrLf &
                "     " & vbCrLf &
                "        "))
            ' The validators and summary come after the buttons in the tree. Validators work by ID
            ' lookup rather than position, so this order affects only the markup.
            nameValidator = BuildControlRequiredFieldValidator1()
            parser.AddParsedSubObject(nameValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            policyValidator = BuildControlRequiredFieldValidator2()
            parser.AddParsedSubObject(policyValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            summary = BuildControlValidationSummary1()
            parser.AddParsedSubObject(summary)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "        </div>" & vbCrLf &
                "        "))
            Return ctrl
        End Function

        ''' <summary>
        ''' The form holds, in order, the script manager, the tooltip manager and the outer
        ''' container div with the AJAX panel. The script manager must stay first.
        ''' </summary>
        Private Function BuildControlform1() As HtmlForm
            Dim ctrl As New HtmlForm()
            form1 = ctrl
            ctrl.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim toolTipManager As Telerik.Web.UI.RadToolTipManager
            Dim panel As Telerik.Web.UI.RadAjaxPanel
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            scriptManager = BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            toolTipManager = BuildControlRadToolTipManager1()
            parser.AddParsedSubObject(toolTipManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "    " & vbCrLf &
                "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf &
                "    "))
            panel = BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "        </div>" & vbCrLf &
                "    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the page's top-level children in document order: doctype and html opening
        ''' literal, head, body opening literal, form, then the closing tags.
        ''' </summary>
        Private Sub BuildControlTree(page As admin_securitygroups_addlocalsg_aspx)
            ' Always encrypts the page's view state, whatever the controls request, so the posted
            ' view state is not readable as plain serialized data.
            page.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' InitializeCulture runs before any control is created, so culture settings from an
            ' override apply while the controls are being built.
            InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = page
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf &
                "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf &
                "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            form = BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        ''' <summary>
        ''' Called by the base page early in processing. The tree must be complete here, before the
        ''' lifecycle restores view state and posted values into the controls.
        ''' </summary>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            BuildControlTree(Me)
            ' Registers the shared dependency list built in the constructor.
            AddWrappedFileDependencies(fileDependencies)
            ' Turns on request validation for form, query string and cookie values. Under this API
            ' the check happens when those collections are first read, not at this call.
            Request.ValidateInput()
        End Sub

        ''' <summary>
        ''' Returns a fixed integer that does not depend on the instance or the request.
        ''' </summary>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 1720437891
        End Function

        ''' <summary>
        ''' Hands the request to the base page, which runs the full lifecycle, including the
        ''' FrameworkInitialize override above.
        ''' </summary>
        Public Overrides Sub ProcessRequest(context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
