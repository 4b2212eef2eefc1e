' Builds a password navigation page. The head holds two stylesheets, jQuery and an inline client
' script. The form holds a script manager, an AJAX manager and a panel with a quick-search combo
' box, a search image button, a drag-and-drop tree view and an actions combo box.
' FrameworkInitialize drives the build through __BuildControlTree, which calls builders that each
' create one control, store it in the matching page field and return it for the parent to attach
' with IParserAccessor.AddParsedSubObject, so call order is render order. The shared resource and
' dependency fields are filled once, by the first constructor, and reused by later instances. The
' head script splices runtime ClientIDs between slices of that resource, so it renders only after
' the tree is built.
Imports Telerik.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class navigation_passwords_aspx
        Inherits Global.navigation_passwords

        ''' <summary>
        ''' Shared by every instance of the page type; once True, later constructors skip reading
        ''' the string resource and building the dependency list.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the result of ReadStringResource. FrameworkInitialize passes it to
        ''' SetStringResourcePointer so WriteUTF8ResourceString can copy byte ranges out of it
        ''' during rendering.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Wrapped list of the markup file and its code file, attached to each instance in
        ''' FrameworkInitialize through AddWrappedFileDependencies.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            ' Gives the page its app-relative location, against which the framework resolves ~
            ' paths such as the stylesheet Hrefs and button image.
            Me.AppRelativeVirtualPath = "~/navigation/passwords.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' In VB, dependencies(1) declares two slots, indices 0 and 1, filled with the
                ' markup path and the code path.
                Dim dependencies(1) As String
                dependencies(0) = "~/navigation/passwords.aspx"
                dependencies(1) = "~/navigation/passwords.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is measured in seconds, so 30000000 is about 347 days. It is set on
            ' every construction, not only the first.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' False stops the framework from binding handlers by method name, so events must be
        ''' attached explicitly, as the NodeDrop handler is with AddHandler.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As New System.Web.UI.HtmlControls.HtmlLink()
            ' The ~ is resolved against the application root when the link renders, so the
            ' stylesheet is found wherever the application is mounted.
            link.Href = "~/App_Themes/stylesheet.css"
            ' rel and type go through IAttributeAccessor and render as plain attributes.
            DirectCast(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As New System.Web.UI.HtmlControls.HtmlLink()
            link.Href = "~/App_Themes/nav_passwords.css"
            DirectCast(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlTitle
            ' The title starts with no text, so the head renders an empty title unless Page.Title
            ' is set at runtime.
            Dim title As New System.Web.UI.HtmlControls.HtmlTitle()
            Return title
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            ' Storing the control in the page field before returning lets the render method and
            ' the base class reach this instance.
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            ' With a render delegate, the block's output comes from __RenderRadCodeBlock1 at
            ' render time instead of from child controls.
            codeBlock.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __RenderRadCodeBlock1))
            Return codeBlock
        End Function

        ''' <summary>
        ''' Emits the page's client script by alternating resource slices with control ClientIDs and
        ''' short literals. The slice ranges are contiguous: 0+1762=1762, 1762+569=2331,
        ''' 2331+538=2869, 2869+6650=9519, 9519+2144 ends at 11663. Changing one length means
        ''' shifting every later start.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            Me.WriteUTF8ResourceString(__w, 0, 1762, True)
            ' ClientID is read at render time because it includes naming-container prefixes, so
            ' the $find lookups in the script match the ids actually written to the page.
            __w.Write(RadComboBox1.ClientID)
            Me.WriteUTF8ResourceString(__w, 1762, 569, True)
            __w.Write(RadTreeView1.ClientID)
            Me.WriteUTF8ResourceString(__w, 2331, 538, True)
            __w.Write(RadComboBox1.ClientID)
            ' Closes the $find call opened by the previous output. It then defines
            ' searchButtonClicked, which reads the combo text and passes it to FindNode, and ends
            ' inside an open quote that the next ClientID write fills.
            __w.Write(""");" & vbCrLf & "        var text = combo.get_text();" & vbCrLf & "        FindNode(text);" & vbCrLf & "    }" & vbCrLf & "}" & vbCrLf & vbCrLf & "function searchButtonClicked() {" & vbCrLf & "    var combo = $find(""")
            __w.Write(RadComboBox1.ClientID)
            ' Closes the combo lookup and starts FindNode, whose first step finds the tree view by
            ' the id written next. The rest of FindNode comes from the following resource slice.
            __w.Write(""");" & vbCrLf & "    var text = combo.get_text();" & vbCrLf & "    FindNode(text);" & vbCrLf & "}" & vbCrLf & vbCrLf & "function FindNode(text) {" & vbCrLf & "        var treeView = $find(""")
            __w.Write(RadTreeView1.ClientID)
            Me.WriteUTF8ResourceString(__w, 2869, 6650, True)
            __w.Write(RadAjaxManager1.ClientID)
            Me.WriteUTF8ResourceString(__w, 9519, 2144, True)
            __w.Write(MainNavActions.ClientID)
            ' Closes the last $find, which targets MainNavActions, and clears that combo's
            ' selection before the script element ends.
            __w.Write(""");" & vbCrLf & "    combo.clearSelection();" & vbCrLf & vbCrLf & "}" & vbCrLf & "</script>" & vbCrLf)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            ' The head is created with the tag name "head" and given the ID Head1.
            Dim head As New System.Web.UI.HtmlControls.HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim stylesheetLink As System.Web.UI.HtmlControls.HtmlLink = __BuildControl__control2()
            Dim navigationStylesheetLink As System.Web.UI.HtmlControls.HtmlLink
            Dim title As System.Web.UI.HtmlControls.HtmlTitle
            Dim codeBlock As RadCodeBlock
            ' Children are appended in call order, so the head renders the site stylesheet, the
            ' navigation stylesheet, the jQuery tag, the title and then the code block.
            Dim parser As System.Web.UI.IParserAccessor = head
            parser.AddParsedSubObject(stylesheetLink)
            navigationStylesheetLink = __BuildControl__control3()
            parser.AddParsedSubObject(navigationStylesheetLink)
            ' This src is root-relative and written verbatim, unlike the ~ Hrefs of the links,
            ' which the framework resolves.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<script src=""/App_JScript/jquery-1.4.4.min.js"" type=""text/javascript""></script>" & vbCrLf))
            title = __BuildControl__control4()
            parser.AddParsedSubObject(title)
            codeBlock = __BuildControlRadCodeBlock1()
            ' The code block is attached after the jQuery tag, so its script follows jQuery in the
            ' head.
            parser.AddParsedSubObject(codeBlock)
            Return head
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            ' The script manager is attached to the form ahead of the AJAX manager and panel,
            ' which depend on a script manager being on the page.
            Dim scriptManager As New RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            Return scriptManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As AjaxUpdatedControl
            Dim updatedControl As New AjaxUpdatedControl()
            updatedControl.ControlID = "RadTreeView1"
            ' Unit.Empty leaves the height of the wrapping update panel unset.
            updatedControl.UpdatePanelHeight = System.Web.UI.WebControls.Unit.Empty
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control7(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim updatedControl As AjaxUpdatedControl = __BuildControl__control8()
            __ctrl.Add(updatedControl)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As AjaxSetting
            Dim setting As New AjaxSetting()
            setting.AjaxControlID = "RadComboBox1"
            __BuildControl__control7(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As AjaxUpdatedControl
            Dim updatedControl As New AjaxUpdatedControl()
            updatedControl.ControlID = "RadTreeView1"
            updatedControl.UpdatePanelHeight = System.Web.UI.WebControls.Unit.Empty
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim updatedControl As AjaxUpdatedControl = __BuildControl__control11()
            __ctrl.Add(updatedControl)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As AjaxSetting
            Dim setting As New AjaxSetting()
            ' The tree view updates itself, so its own postbacks, such as node drops, re-render
            ' only the tree.
            setting.AjaxControlID = "RadTreeView1"
            __BuildControl__control10(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As AjaxUpdatedControl
            Dim updatedControl As New AjaxUpdatedControl()
            updatedControl.ControlID = "SearchButton"
            ' Inline render mode wraps the button in a span instead of a div, keeping it on the
            ' same line as the search combo.
            updatedControl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As AjaxUpdatedControl
            Dim updatedControl As New AjaxUpdatedControl()
            updatedControl.ControlID = "RadTreeView1"
            updatedControl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control13(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim searchButtonControl As AjaxUpdatedControl = __BuildControl__control14()
            __ctrl.Add(searchButtonControl)
            Dim treeViewControl As AjaxUpdatedControl = __BuildControl__control15()
            __ctrl.Add(treeViewControl)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As AjaxSetting
            ' A SearchButton request refreshes both the button and the tree view, each wrapped
            ' inline.
            Dim setting As New AjaxSetting()
            setting.AjaxControlID = "SearchButton"
            __BuildControl__control13(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control5(ByVal __ctrl As AjaxSettingsCollection)
            Dim comboSetting As AjaxSetting = __BuildControl__control6()
            __ctrl.Add(comboSetting)
            Dim treeSetting As AjaxSetting = __BuildControl__control9()
            __ctrl.Add(treeSetting)
            Dim searchSetting As AjaxSetting = __BuildControl__control12()
            __ctrl.Add(searchSetting)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
            Dim ajaxManager As New RadAjaxManager()
            RadAjaxManager1 = ajaxManager
            ' The page's stylesheet skin is applied before the explicit properties, so the values
            ' set below take precedence over it.
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            ' Settings are filled after the ID is set, so the collection belongs to a manager that
            ' already has its final ID.
            __BuildControl__control5(ajaxManager.AjaxSettings)
            Return ajaxManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadComboBox1() As RadComboBox
            Dim combo As New RadComboBox()
            RadComboBox1 = combo
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "RadComboBox1"
            ' Width is 90 percent of the containing element, leaving room beside it for the search
            ' button.
            combo.Width = New System.Web.UI.WebControls.Unit(90.0, System.Web.UI.WebControls.UnitType.Percentage)
            ' The Contains filter matches typed text anywhere in an item's text, not only at its
            ' start.
            combo.Filter = RadComboBoxFilter.Contains
            combo.Skin = "Windows7"
            ' No postback on change: searching runs in the browser through the emitted script,
            ' which calls FindNode with the combo text.
            combo.AutoPostBack = False
            combo.ShowDropDownOnTextboxClick = False
            combo.OpenDropDownOnLoad = False
            combo.ShowToggleImage = False
            combo.ShowWhileLoading = False
            combo.TabIndex = 0
            ' The empty message appears only while the box has no text.
            combo.EmptyMessage = "Quick Navigation ..."
            combo.CssClass = "searchBox"
            Return combo
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSearchButton() As System.Web.UI.WebControls.ImageButton
            Dim button As New System.Web.UI.WebControls.ImageButton()
            SearchButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "SearchButton"
            button.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
            button.BorderWidth = New System.Web.UI.WebControls.Unit(0.0, System.Web.UI.WebControls.UnitType.Pixel)
            button.ImageUrl = "~/images/search.gif"
            ' searchButtonClicked runs the client search first. The call does not return false, so
            ' the ImageButton still posts back, and the AJAX setting for SearchButton turns that
            ' postback into a partial refresh.
            button.OnClientClick = "searchButtonClicked();"
            button.CssClass = "searchButton"
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As RadTreeNodeBinding
            ' A binding with default settings; nothing here sets its properties before it joins
            ' DataBindings.
            Dim binding As New RadTreeNodeBinding()
            Return binding
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(ByVal __ctrl As RadTreeNodeBindingCollection)
            Dim binding As RadTreeNodeBinding = __BuildControl__control17()
            __ctrl.Add(binding)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadTreeView1() As RadTreeView
            Dim treeView As New RadTreeView()
            RadTreeView1 = treeView
            treeView.ApplyStyleSheetSkin(Me)
            treeView.ID = "RadTreeView1"
            treeView.Skin = "Windows7"
            ' Names a browser-side function run before a node click is handled. It is looked up by
            ' name on the client, so script on the page must define it.
            treeView.OnClientNodeClicking = "onPasswordListNodeClicking"
            treeView.EnableDragAndDrop = True
            ' Allows drops between nodes, for reordering, as well as onto a node.
            treeView.EnableDragAndDropBetweenNodes = True
            __BuildControl__control16(treeView.DataBindings)
            ' The server-side NodeDrop event goes to RadTreeView1_HandleDrop. It is attached by
            ' hand because SupportAutoEvents returns False.
            AddHandler treeView.NodeDrop, AddressOf Me.RadTreeView1_HandleDrop
            Return treeView
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            ' A placeholder item with no Value. The leading spaces indent its text, and it is
            ' shown in italics.
            item.Text = "      Select An Action..."
            item.ImageUrl = "/images/selectaction.png"
            item.Font.Italic = True
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = ""
            ' A separator item with empty text, which the user cannot select.
            item.IsSeparator = True
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Add New Shared Password List"
            ' The Value string, not the display text, identifies the chosen action to whatever
            ' reads the selection, so display text can change without affecting that.
            item.Value = "NewPasswordList"
            item.ImageUrl = "/images/plus.png"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Add New Private Password List"
            item.Value = "NewPrivatePasswordList"
            item.ImageUrl = "/images/plus.png"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Add New Folder"
            item.Value = "NewFolder"
            item.ImageUrl = "/images/passwordfolder.png"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password List Templates"
            item.Value = "Templates"
            item.ImageUrl = "/images/passwordlisttemplates.png"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Administer Bulk Permissions"
            item.Value = "BulkPermissions"
            item.ImageUrl = "/images/bulkpermissions.png"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Request Access to Passwords"
            item.Value = "RequestAccess"
            item.ImageUrl = "/images/requestaccess.png"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Toggle All Password Lists Visibility"
            item.Value = "ToggleVisibility"
            item.ImageUrl = "/images/requestaccess.png"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Help - Navigation Tree"
            item.Value = "Help"
            item.ImageUrl = "/images/helpicon.png"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control18(ByVal __ctrl As RadComboBoxItemCollection)
            Dim selectItem As RadComboBoxItem = __BuildControl__control19()
            __ctrl.Add(selectItem)
            Dim helpItem As RadComboBoxItem
            Dim separatorItem As RadComboBoxItem = __BuildControl__control20()
            __ctrl.Add(separatorItem)
            Dim sharedListItem As RadComboBoxItem = __BuildControl__control21()
            __ctrl.Add(sharedListItem)
            Dim privateListItem As RadComboBoxItem = __BuildControl__control22()
            __ctrl.Add(privateListItem)
            Dim folderItem As RadComboBoxItem = __BuildControl__control23()
            __ctrl.Add(folderItem)
            Dim templatesItem As RadComboBoxItem = __BuildControl__control24()
            __ctrl.Add(templatesItem)
            Dim bulkPermissionsItem As RadComboBoxItem = __BuildControl__control25()
            __ctrl.Add(bulkPermissionsItem)
            Dim requestAccessItem As RadComboBoxItem = __BuildControl__control26()
            __ctrl.Add(requestAccessItem)
            Dim toggleVisibilityItem As RadComboBoxItem = __BuildControl__control27()
            __ctrl.Add(toggleVisibilityItem)
            helpItem = __BuildControl__control28()
            __ctrl.Add(helpItem)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainNavActions() As RadComboBox
            Dim combo As New RadComboBox()
            MainNavActions = combo
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "MainNavActions"
            combo.Skin = "Windows7"
            combo.Width = New System.Web.UI.WebControls.Unit(98.0, System.Web.UI.WebControls.UnitType.Percentage)
            ' Choosing an item runs onSelectedIndexChanged in the browser and then posts back.
            ' Because the combo sits inside MainPanel, a RadAjaxPanel, that postback goes through
            ' the panel as an AJAX request.
            combo.AutoPostBack = True
            combo.EnableScreenBoundaryDetection = True
            combo.OnClientSelectedIndexChanged = "onSelectedIndexChanged"
            ' showFirstItemImage runs when the combo is initialized in the browser.
            combo.OnClientLoad = "showFirstItemImage"
            __BuildControl__control18(combo.Items)
            Return combo
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As RadAjaxPanel
            Dim panel As New RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            Dim searchCombo As RadComboBox
            Dim searchButtonControl As System.Web.UI.WebControls.ImageButton
            Dim treeView As RadTreeView
            Dim actionsCombo As RadComboBox
            Dim parser As System.Web.UI.IParserAccessor
            ' The panel fills its container in both directions.
            panel.Width = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
            panel.Height = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
            panel.CssClass = "mainPanel"
            parser = panel
            ' Opens the innerPageContainer div. It is closed by the literal at the end of this
            ' method, so the search combo, button, tree view and actions combo render inside it.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""padding: 0px 0px 0px 3px;"">" & vbCrLf & "<div style=""height: 5px;""></div>" & vbCrLf & "    "))
            searchCombo = __BuildControlRadComboBox1()
            parser.AddParsedSubObject(searchCombo)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            searchButtonControl = __BuildControlSearchButton()
            parser.AddParsedSubObject(searchButtonControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <br /><br />" & vbCrLf & "            "))
            treeView = __BuildControlRadTreeView1()
            parser.AddParsedSubObject(treeView)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <div class=""line"" style=""width: 98%; margin-top: 17px;""></div>" & vbCrLf & "        " & vbCrLf & "        "))
            actionsCombo = __BuildControlMainNavActions()
            parser.AddParsedSubObject(actionsCombo)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & vbCrLf & "        <br /><br />" & vbCrLf & "        " & vbCrLf & "    </div>" & vbCrLf))
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlouterPageContainer() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim container As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            outerPageContainer = container
            container.ID = "outerPageContainer"
            ' The class is written as a raw attribute, giving the div the outerPageContainer
            ' style.
            DirectCast(container, System.Web.UI.IAttributeAccessor).SetAttribute("class", "outerPageContainer")
            Dim panel As RadAjaxPanel
            Dim parser As System.Web.UI.IParserAccessor = container
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            panel = __BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
            Return container
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
            ' The form renders in this order: the script manager, the AJAX manager, then the outer
            ' container holding the panel.
            Dim form As New System.Web.UI.HtmlControls.HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim scriptManager As RadScriptManager
            Dim ajaxManager As RadAjaxManager
            Dim container As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim parser As System.Web.UI.IParserAccessor = form
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & " "))
            container = __BuildControlouterPageContainer()
            parser.AddParsedSubObject(container)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            Return form
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As navigation_passwords_aspx)
            ' View state is encrypted on every response, whether or not any control requests it.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            ' Culture setup runs before any control is created or assigned properties.
            InitializeCulture()
            Dim head As System.Web.UI.HtmlControls.HtmlHead
            Dim form As System.Web.UI.HtmlControls.HtmlForm
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' Writes the XHTML doctype and opens the html element; the final literal in this
            ' method closes body and html.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf))
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' Base initialization runs first. The resource pointer is set next so that rendering
            ' can read slices from it, and the control tree is built after that.
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Request validation is enabled, so form, query string and cookie values are checked
            ' when they are first read.
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns the same fixed value for every instance of this page type.
            Return -806987214
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Passes request processing straight to the base page, which runs the page life cycle.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
