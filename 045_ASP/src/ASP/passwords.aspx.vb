' Builds the server control tree and output for a page that hosts a quick-navigation combo box, a
' search image button and a drag-and-drop tree view inside an AJAX panel, plus hidden text boxes
' and a link button used for processing node drops. The constructor loads shared resources once,
' and FrameworkInitialize then assembles the tree from head to body: each Build method creates one
' control or literal, stores it in the matching inherited field, and is added to its parent in
' document order. A RadAjaxManager maps each triggering control to the controls it refreshes. The
' head's code block writes client script by splicing control ClientIDs between slices of the
' page's string resource, so that resource pointer must be set before rendering.
Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Drawing

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope>
Partial Public Class navigation_passwords_aspx
    Inherits Global.navigation_passwords

    ''' <summary>
    ''' Shared by every instance of the page; the first constructor call fills stringResource and
    ''' fileDependencies, and later instances reuse them.
    ''' </summary>
    Private Shared initialized As Boolean
    Private Shared stringResource As Object
    Private Shared fileDependencies As Object

    ''' <summary>
    ''' Sets the page's virtual path on every construction, but reads the string resource and file
    ''' dependencies only the first time. The script timeout is set per instance.
    ''' </summary>
    Public Sub New()
        AppRelativeVirtualPath = "~/navigation/passwords.aspx"
        If Not initialized Then
            stringResource = ReadStringResource()
            ' An upper bound of 1 gives two slots: one for the markup file and one for its code
            ' file.
            Dim dependencies(1) As String
            dependencies(0) = "~/navigation/passwords.aspx"
            dependencies(1) = "~/navigation/passwords.aspx.vb"
            fileDependencies = GetWrappedFileDependencies(dependencies)
            initialized = True
        End If
        ' ScriptTimeout is in seconds, so each request gets a very large execution limit.
        Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' Returning False stops the page from wiring handlers such as Page_Load by name. Events must
    ''' be attached explicitly, as BuildControlRadTreeView1 does for NodeDrop.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Emits the leading blank lines, doctype and opening html tag as static text before the head
    ''' control.
    ''' </summary>
    Private Function BuildDocumentStartLiteral() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        Return literal
    End Function

    ''' <summary>
    ''' Href is app-relative, so the head control resolves the leading "~" when it renders. rel and
    ''' type go in as raw attributes because HtmlLink exposes no properties for them.
    ''' </summary>
    Private Function BuildStylesheetLink() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "~/App_Themes/stylesheetv6.css"
        CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    ''' <summary>
    ''' Loads jQuery in the head ahead of the code block's script, so any later script that uses it
    ''' finds it already loaded.
    ''' </summary>
    Private Function BuildScriptLiteral() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "<script src=""/App_JScript/jquery-1.8.2.min.js"" type=""text/javascript""></script>" & vbCrLf)
        Return literal
    End Function

    Private Function BuildTitleLiteral() As LiteralControl
        Dim literal As New LiteralControl("Passwordstate")
        Return literal
    End Function

    ''' <summary>
    ''' The title text is added as a parsed child literal instead of being assigned to a property.
    ''' </summary>
    Private Function BuildTitle() As HtmlTitle
        Dim title As New HtmlTitle()
        Dim text As LiteralControl = BuildTitleLiteral()
        Dim parser As IParserAccessor = title
        parser.AddParsedSubObject(text)
        Return title
    End Function

    ''' <summary>
    ''' The code block has no static children. Its whole output comes from the render delegate,
    ''' which lets the script embed ClientIDs that are only known once the tree is built.
    ''' </summary>
    Private Function BuildControlRadCodeBlock1() As RadCodeBlock
        Dim codeBlock As New RadCodeBlock()
        RadCodeBlock1 = codeBlock
        codeBlock.ID = "RadCodeBlock1"
        codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf RenderRadCodeBlock1))
        Return codeBlock
    End Function

    ''' <summary>
    ''' Writes one script block by alternating resource slices with client IDs. The slices are
    ''' contiguous: 0+487=487, 487+569=1056, 1056+538=1594, 1594+6675=8269 and 8269+449=8718.
    ''' Changing the resource text means updating these offsets and lengths together. The final True
    ''' argument is passed to every call.
    ''' </summary>
    Private Sub RenderRadCodeBlock1(writer As HtmlTextWriter, parameterContainer As Control)
        WriteUTF8ResourceString(writer, 0, 487, True)
        writer.Write(RadComboBox1.ClientID)
        WriteUTF8ResourceString(writer, 487, 569, True)
        writer.Write(RadTreeView1.ClientID)
        WriteUTF8ResourceString(writer, 1056, 538, True)
        writer.Write(RadComboBox1.ClientID)
        ' Inline text closes a $find call on the combo, reads its text and passes it to FindNode.
        ' It then opens searchButtonClicked, which the search button's OnClientClick calls and
        ' which does the same lookup.
        writer.Write(""");" & vbCrLf & "        var text = combo.get_text();" & vbCrLf & "        FindNode(text);" & vbCrLf & "    }" & vbCrLf & "}" & vbCrLf & vbCrLf & "function searchButtonClicked() {" & vbCrLf & "    var combo = $find(""")
        writer.Write(RadComboBox1.ClientID)
        writer.Write(""");" & vbCrLf & "    var text = combo.get_text();" & vbCrLf & "    FindNode(text);" & vbCrLf & "}" & vbCrLf & vbCrLf & "function FindNode(text) {" & vbCrLf & "        var treeView = $find(""")
        writer.Write(RadTreeView1.ClientID)
        ' Continues FindNode from the resource after the tree's ClientID, then inserts the AJAX
        ' manager's ClientID so the script can address it.
        WriteUTF8ResourceString(writer, 1594, 6675, True)
        writer.Write(RadAjaxManager1.ClientID)
        WriteUTF8ResourceString(writer, 8269, 449, True)
    End Sub

    ''' <summary>
    ''' Head children go in this order: stylesheet, jQuery, title, code block. The jQuery script
    ''' therefore comes before the code block's script in the output.
    ''' </summary>
    Private Function BuildControlHead1() As HtmlHead
        Dim head As New HtmlHead("head")
        Head1 = head
        head.ID = "Head1"
        Dim link As HtmlLink = BuildStylesheetLink()
        Dim script As LiteralControl
        Dim title As HtmlTitle
        Dim codeBlock As RadCodeBlock
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(link)
        script = BuildScriptLiteral()
        parser.AddParsedSubObject(script)
        title = BuildTitle()
        parser.AddParsedSubObject(title)
        codeBlock = BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(codeBlock)
        Return head
    End Function

    Private Function BuildBodyStartLiteral() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "<body>" & vbCrLf)
        Return literal
    End Function

    Private Function BuildFormStartLiteral() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf)
        Return literal
    End Function

    ''' <summary>
    ''' The script manager must come before the AJAX manager and AJAX panel in the form, because
    ''' those controls need it to register their client scripts.
    ''' </summary>
    Private Function BuildControlRadScriptManager1() As RadScriptManager
        Dim scriptManager As New RadScriptManager()
        RadScriptManager1 = scriptManager
        scriptManager.ID = "RadScriptManager1"
        Return scriptManager
    End Function

    Private Function BuildAfterScriptManagerLiteral() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf)
        Return literal
    End Function

    ''' <summary>
    ''' Unit.Empty leaves the update panel's height unset, so the tree's wrapper takes no fixed
    ''' height.
    ''' </summary>
    Private Function BuildComboBoxUpdatedTreeView() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "RadTreeView1"
        updated.UpdatePanelHeight = Unit.Empty
        Return updated
    End Function

    ''' <summary>
    ''' Combo-triggered AJAX requests refresh only the tree view.
    ''' </summary>
    Private Sub BuildComboBoxUpdatedControls(controls As AjaxUpdatedControlsCollection)
        Dim treeViewUpdate As AjaxUpdatedControl = BuildComboBoxUpdatedTreeView()
        controls.Add(treeViewUpdate)
    End Sub

    ''' <summary>
    ''' The combo box is the trigger in this setting, and the tree view is its only target.
    ''' </summary>
    Private Function BuildComboBoxAjaxSetting() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RadComboBox1"
        BuildComboBoxUpdatedControls(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' Same target as the combo's setting, built separately because each setting owns its own
    ''' AjaxUpdatedControl instances.
    ''' </summary>
    Private Function BuildTreeViewUpdatedTreeView() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "RadTreeView1"
        updated.UpdatePanelHeight = Unit.Empty
        Return updated
    End Function

    ''' <summary>
    ''' The next three targets are the hidden text boxes. Refreshing them on tree requests returns
    ''' the server's values for the dragged node and its parent to the client.
    ''' </summary>
    Private Function BuildTreeViewUpdatedParentNodeValue() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "ParentNodeValueBeforeDrag"
        Return updated
    End Function

    Private Function BuildTreeViewUpdatedSourceNodeValue() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "SourceNodeValue"
        Return updated
    End Function

    Private Function BuildTreeViewUpdatedSourceNodeText() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "SourceNodeText"
        Return updated
    End Function

    ''' <summary>
    ''' Tree-triggered requests, such as node drops, refresh the tree itself and all three hidden
    ''' text boxes.
    ''' </summary>
    Private Sub BuildTreeViewUpdatedControls(controls As AjaxUpdatedControlsCollection)
        Dim treeViewUpdate As AjaxUpdatedControl = BuildTreeViewUpdatedTreeView()
        controls.Add(treeViewUpdate)
        Dim parentNodeUpdate As AjaxUpdatedControl = BuildTreeViewUpdatedParentNodeValue()
        controls.Add(parentNodeUpdate)
        Dim sourceValueUpdate As AjaxUpdatedControl = BuildTreeViewUpdatedSourceNodeValue()
        controls.Add(sourceValueUpdate)
        Dim sourceTextUpdate As AjaxUpdatedControl = BuildTreeViewUpdatedSourceNodeText()
        controls.Add(sourceTextUpdate)
    End Sub

    Private Function BuildTreeViewAjaxSetting() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RadTreeView1"
        BuildTreeViewUpdatedControls(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' Inline render mode wraps the button in a span, not a div, so its absolute positioning and
    ''' inline layout are not disturbed.
    ''' </summary>
    Private Function BuildSearchButtonUpdatedSearchButton() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "SearchButton"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updated
    End Function

    Private Function BuildSearchButtonUpdatedTreeView() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "RadTreeView1"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updated
    End Function

    Private Sub BuildSearchButtonUpdatedControls(controls As AjaxUpdatedControlsCollection)
        Dim buttonUpdate As AjaxUpdatedControl = BuildSearchButtonUpdatedSearchButton()
        controls.Add(buttonUpdate)
        Dim treeViewUpdate As AjaxUpdatedControl = BuildSearchButtonUpdatedTreeView()
        controls.Add(treeViewUpdate)
    End Sub

    ''' <summary>
    ''' The search button is the trigger here. Its click still posts back after the client script
    ''' runs, and the manager turns that postback into an AJAX request updating the button and the
    ''' tree.
    ''' </summary>
    Private Function BuildSearchButtonAjaxSetting() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "SearchButton"
        BuildSearchButtonUpdatedControls(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' The drop button refreshes only itself when it triggers a request.
    ''' </summary>
    Private Function BuildDropButtonUpdatedDropButton() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "ProcessNodeDropButton"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updated
    End Function

    Private Sub BuildDropButtonUpdatedControls(controls As AjaxUpdatedControlsCollection)
        Dim buttonUpdate As AjaxUpdatedControl = BuildDropButtonUpdatedDropButton()
        controls.Add(buttonUpdate)
    End Sub

    Private Function BuildDropButtonAjaxSetting() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "ProcessNodeDropButton"
        BuildDropButtonUpdatedControls(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' Registers four settings, keyed by the combo box, the tree, the search button and the drop
    ''' button. An AjaxControlID or ControlID must match a control ID assigned elsewhere in this
    ''' tree, or that setting has nothing to attach to.
    ''' </summary>
    Private Sub BuildAjaxSettings(settings As AjaxSettingsCollection)
        Dim comboSetting As AjaxSetting = BuildComboBoxAjaxSetting()
        settings.Add(comboSetting)
        Dim treeSetting As AjaxSetting = BuildTreeViewAjaxSetting()
        settings.Add(treeSetting)
        Dim searchSetting As AjaxSetting = BuildSearchButtonAjaxSetting()
        settings.Add(searchSetting)
        Dim dropSetting As AjaxSetting = BuildDropButtonAjaxSetting()
        settings.Add(dropSetting)
    End Sub

    ''' <summary>
    ''' The manager is stored in RadAjaxManager1 before its settings are built. The head script uses
    ''' its ClientID when the page renders.
    ''' </summary>
    Private Function BuildControlRadAjaxManager1() As RadAjaxManager
        Dim ajaxManager As New RadAjaxManager()
        RadAjaxManager1 = ajaxManager
        ' Applying the skin first means the properties set afterwards override any skin values.
        ajaxManager.ApplyStyleSheetSkin(Me)
        ajaxManager.ID = "RadAjaxManager1"
        BuildAjaxSettings(ajaxManager.AjaxSettings)
        Return ajaxManager
    End Function

    Private Function BuildAfterAjaxManagerLiteral() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & " ")
        Return literal
    End Function

    Private Function BuildOuterContainerStartLiteral() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Return literal
    End Function

    Private Function BuildInnerContainerStartLiteral() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""padding: 0px 0px 0px 3px;"">" & vbCrLf & "    ")
        Return literal
    End Function

    ''' <summary>
    ''' Client-only search box: with AutoPostBack off, typing or choosing an item never posts back
    ''' on its own. The search happens through the head script.
    ''' </summary>
    Private Function BuildControlRadComboBox1() As RadComboBox
        Dim combo As New RadComboBox()
        RadComboBox1 = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "RadComboBox1"
        combo.Width = New Unit(230.0, UnitType.Pixel)
        ' Contains filtering matches typed text anywhere in an item's text, not only at the start.
        combo.Filter = RadComboBoxFilter.Contains
        combo.Skin = "Metro"
        combo.AutoPostBack = False
        combo.ShowDropDownOnTextboxClick = False
        combo.OpenDropDownOnLoad = False
        combo.ShowToggleImage = False
        combo.ShowWhileLoading = False
        combo.TabIndex = 0S
        combo.EmptyMessage = "Quick Navigation ..."
        combo.CssClass = "searchBox"
        ' The top margin here works with the search button's absolute top of 23px and left of
        ' 222px to place the icon beside the 230px-wide box.
        CType(combo, IAttributeAccessor).SetAttribute("style", "margin-top: 20px;margin-left: 10px;")
        Return combo
    End Function

    Private Function BuildAfterComboBoxLiteral() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Return literal
    End Function

    ''' <summary>
    ''' The image button is stored in SearchButton, and its ID matches the SearchButton AJAX
    ''' setting.
    ''' </summary>
    Private Function BuildControlSearchButton() As ImageButton
        Dim button As New ImageButton()
        SearchButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SearchButton"
        button.BorderStyle = WebControls.BorderStyle.None
        button.BorderWidth = New Unit(0.0, UnitType.Pixel)
        button.ImageUrl = "~/images/search.gif"
        ' Runs the client search before the postback. Because the script does not return false,
        ' the postback still proceeds.
        button.OnClientClick = "searchButtonClicked();"
        CType(button, IAttributeAccessor).SetAttribute("style", "position: absolute; top: 23px; left: 222px;")
        Return button
    End Function

    Private Function BuildAfterSearchButtonLiteral() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        <br /><br />" & vbCrLf & "            ")
        Return literal
    End Function

    ''' <summary>
    ''' Returns a binding with default settings. It is the only entry added to the tree's
    ''' DataBindings.
    ''' </summary>
    Private Function BuildTreeNodeBinding() As RadTreeNodeBinding
        Dim binding As New RadTreeNodeBinding()
        Return binding
    End Function

    Private Sub BuildTreeNodeBindings(bindings As RadTreeNodeBindingCollection)
        Dim binding As RadTreeNodeBinding = BuildTreeNodeBinding()
        bindings.Add(binding)
    End Sub

    ''' <summary>
    ''' Drag and drop is enabled both onto nodes and between nodes. Drops are raised server-side as
    ''' NodeDrop and handled by RadTreeView1_HandleDrop.
    ''' </summary>
    Private Function BuildControlRadTreeView1() As RadTreeView
        Dim tree As New RadTreeView()
        RadTreeView1 = tree
        tree.ApplyStyleSheetSkin(Me)
        tree.ID = "RadTreeView1"
        tree.Skin = "Metro"
        ' Names a client function that runs before a node click is processed.
        tree.OnClientNodeClicking = "onPasswordListNodeClicking"
        tree.EnableDragAndDrop = True
        tree.EnableDragAndDropBetweenNodes = True
        tree.Font.Names = New String() {"'Segoe UI'", "Tahoma", "arial", "sans-serif"}
        tree.Font.Size = New FontUnit(New Unit(13.0, UnitType.Pixel))
        BuildTreeNodeBindings(tree.DataBindings)
        ' An explicit AddHandler is required because SupportAutoEvents is False.
        AddHandler tree.NodeDrop, AddressOf RadTreeView1_HandleDrop
        Return tree
    End Function

    Private Function BuildInnerContainerEndLiteral() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        <br /><br />" & vbCrLf & "        " & vbCrLf & "    </div>" & vbCrLf)
        Return literal
    End Function

    ''' <summary>
    ''' Fills the whole container through percentage width and height, and scrolls its contents
    ''' through overflow: auto. Children are added in document order: combo, search button, spacing,
    ''' tree.
    ''' </summary>
    Private Function BuildControlMainPanel() As RadAjaxPanel
        Dim panel As New RadAjaxPanel()
        MainPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "MainPanel"
        panel.Width = New Unit(100.0, UnitType.Percentage)
        panel.Height = New Unit(100.0, UnitType.Percentage)
        panel.CssClass = "mainPanel"
        CType(panel, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(BuildInnerContainerStartLiteral())
        parser.AddParsedSubObject(BuildControlRadComboBox1())
        parser.AddParsedSubObject(BuildAfterComboBoxLiteral())
        parser.AddParsedSubObject(BuildControlSearchButton())
        parser.AddParsedSubObject(BuildAfterSearchButtonLiteral())
        parser.AddParsedSubObject(BuildControlRadTreeView1())
        parser.AddParsedSubObject(BuildInnerContainerEndLiteral())
        Return panel
    End Function

    Private Function BuildAfterMainPanelLiteral() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf)
        Return literal
    End Function

    ''' <summary>
    ''' The outer div gets an ID and a class. Its only real content is the AJAX panel between two
    ''' literals.
    ''' </summary>
    Private Function BuildControlOuterPageContainer() As HtmlGenericControl
        Dim container As New HtmlGenericControl("div")
        outerPageContainer = container
        container.ID = "outerPageContainer"
        CType(container, IAttributeAccessor).SetAttribute("class", "outerPageContainer")
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(BuildOuterContainerStartLiteral())
        parser.AddParsedSubObject(BuildControlMainPanel())
        parser.AddParsedSubObject(BuildAfterMainPanelLiteral())
        Return container
    End Function

    ''' <summary>
    ''' The static comment is written into the output as-is, marking where the hidden drag-support
    ''' fields begin.
    ''' </summary>
    Private Function BuildHiddenFieldsStartLiteral() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    <!-- Beginning Hidden Fields - These hidden fields are used to help visually speed up processing of drag-n-dropping a tree node-->" & vbCrLf & "    ")
        Return literal
    End Function

    ''' <summary>
    ''' Rendered but hidden with display: none, so script and server can exchange values without
    ''' showing them. The same applies to SourceNodeValue and SourceNodeText.
    ''' </summary>
    Private Function BuildControlParentNodeValueBeforeDrag() As TextBox
        Dim box As New TextBox()
        ParentNodeValueBeforeDrag = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "ParentNodeValueBeforeDrag"
        CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return box
    End Function

    Private Function BuildAfterParentNodeValueLiteral() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Return literal
    End Function

    Private Function BuildControlSourceNodeValue() As TextBox
        Dim box As New TextBox()
        SourceNodeValue = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "SourceNodeValue"
        CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return box
    End Function

    Private Function BuildAfterSourceNodeValueLiteral() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Return literal
    End Function

    Private Function BuildControlSourceNodeText() As TextBox
        Dim box As New TextBox()
        SourceNodeText = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "SourceNodeText"
        CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return box
    End Function

    Private Function BuildAfterSourceNodeTextLiteral() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Return literal
    End Function

    ''' <summary>
    ''' The link button is visible, unlike the text boxes. It is the trigger for its own AJAX
    ''' setting.
    ''' </summary>
    Private Function BuildControlProcessNodeDropButton() As LinkButton
        Dim button As New LinkButton()
        ProcessNodeDropButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ProcessNodeDropButton"
        ' With CausesValidation off, clicking the button never runs page validators before its
        ' postback.
        button.CausesValidation = False
        Return button
    End Function

    Private Function BuildHiddenFieldsEndLiteral() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "     <!-- Beginning Hidden Fields -->" & vbCrLf & "    ")
        Return literal
    End Function

    ''' <summary>
    ''' Form children go in markup order: script manager, AJAX manager, outer container, then the
    ''' hidden text boxes and the drop button.
    ''' </summary>
    Private Function BuildControlForm1() As HtmlForm
        Dim form As New HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(BuildFormStartLiteral())
        parser.AddParsedSubObject(BuildControlRadScriptManager1())
        parser.AddParsedSubObject(BuildAfterScriptManagerLiteral())
        parser.AddParsedSubObject(BuildControlRadAjaxManager1())
        parser.AddParsedSubObject(BuildAfterAjaxManagerLiteral())
        parser.AddParsedSubObject(BuildControlOuterPageContainer())
        parser.AddParsedSubObject(BuildHiddenFieldsStartLiteral())
        parser.AddParsedSubObject(BuildControlParentNodeValueBeforeDrag())
        parser.AddParsedSubObject(BuildAfterParentNodeValueLiteral())
        parser.AddParsedSubObject(BuildControlSourceNodeValue())
        parser.AddParsedSubObject(BuildAfterSourceNodeValueLiteral())
        parser.AddParsedSubObject(BuildControlSourceNodeText())
        parser.AddParsedSubObject(BuildAfterSourceNodeTextLiteral())
        parser.AddParsedSubObject(BuildControlProcessNodeDropButton())
        parser.AddParsedSubObject(BuildHiddenFieldsEndLiteral())
        Return form
    End Function

    Private Function BuildDocumentEndLiteral() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
        Return literal
    End Function

    ''' <summary>
    ''' Encryption is set before any control is added, and culture is initialized before the body is
    ''' built. The top-level order is doctype, head, body text, form, closing tags.
    ''' </summary>
    Private Sub BuildControlTree(page As navigation_passwords_aspx)
        ' Always encrypts view state, even if no control asks for encryption.
        page.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim parser As IParserAccessor = page
        parser.AddParsedSubObject(BuildDocumentStartLiteral())
        parser.AddParsedSubObject(BuildControlHead1())
        parser.AddParsedSubObject(BuildBodyStartLiteral())
        parser.AddParsedSubObject(BuildControlForm1())
        parser.AddParsedSubObject(BuildDocumentEndLiteral())
    End Sub

    ''' <summary>
    ''' The base initialization runs first. The string-resource pointer is then set for this
    ''' instance so the code block's WriteUTF8ResourceString calls can read their slices when the
    ''' page renders.
    ''' </summary>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        SetStringResourcePointer(stringResource, 0)
        BuildControlTree(Me)
        AddWrappedFileDependencies(fileDependencies)
        ' Turns on request validation for the form, query string and cookie collections, so
        ' dangerous-looking input raises an exception when those collections are read.
        Request.ValidateInput()
    End Sub

    ''' <summary>
    ''' Returns a fixed value, so the page type reports the same hash on every request.
    ''' </summary>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -794215831
    End Function

    ''' <summary>
    ''' Adds nothing to the base request processing and only passes the context through.
    ''' </summary>
    Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
