' Builds the control tree for a page that adds users to a local security group: a head with inline
' styles and a stylesheet link, and a form holding the Telerik script, tooltip and AJAX managers
' plus a main panel with a search box, a search-results list box, add and remove buttons, a
' new-members list box, a status label and Cancel and Save links. FrameworkInitialize is the entry
' point: it points the page at a string resource shared by every instance, then calls
' __BuildControlTree, which calls the __BuildControl functions in markup order and nests each
' result under its parent. Most builders also store their control in the page field of the same
' name so other page code can reach it. The AJAX manager's settings tie each button or list box to
' the controls that a partial postback from it refreshes. Nothing here fills the list boxes or
' handles a click.
Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Partial Public Class admin_securitygroups_addmember_aspx
        Inherits Global.admin_securitygroups_addmember

        ''' <summary>
        ''' Shared by all instances of the page; once True, later constructors skip reloading the
        ''' string resource and rebuilding the dependency list.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Holds the page's string resource, read once in the constructor and handed to
        ''' SetStringResourcePointer in FrameworkInitialize. The resource-based literals read spans
        ''' from it, so it must be in place before the control tree is built.
        ''' </summary>
        Private Shared __stringResource As Object

        ''' <summary>
        ''' Wrapped list of the two files the page depends on, built once and registered on each
        ''' instance in FrameworkInitialize.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            ' The virtual path is set before the one-time setup so ReadStringResource and the
            ' dependency list see this page's own path.
            Me.AppRelativeVirtualPath = "~/admin/securitygroups/addmember.aspx"
            ' The first instance fills the shared fields. Every later instance reuses them, so
            ' they must not be changed per request.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' Bounds of 1 give a two-element array: the page markup at index 0 and its code
                ' file at index 1.
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/securitygroups/addmember.aspx"
                dependencies(1) = "~/admin/securitygroups/addmember.aspx.vb"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' Runs on every construction, not only the first, so each instance sets the server's
            ' request timeout, in seconds, to this value.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False stops ASP.NET from wiring handlers such as Page_Load by name, so any
        ''' page event handler must be attached explicitly to run.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Builds the stylesheet link for the head. The ~ in Href is resolved against the
        ''' application root when the head renders.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlLink
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlLink()
            ' With a relative Href of this form, moving the page to another folder does not break
            ' the link.
            __ctrl.Href = "~/App_Themes/stylesheet.css"
            ' rel and type are plain attributes written through IAttributeAccessor because
            ' HtmlLink has no typed properties for them.
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds an empty title element. No text is set here, so any title comes from other page
        ''' code.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlTitle
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTitle()
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the code block placed in the head and stores it in RadCodeBlock2. Its only
        ''' content is a literal read from the shared string resource.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock2() As Telerik.Web.UI.RadCodeBlock
            Dim __ctrl As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock2 = __ctrl
            __ctrl.ID = "RadCodeBlock2"
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            ' Reads a fixed span of markup from the string resource by offset and length. This
            ' only works after SetStringResourcePointer has run in FrameworkInitialize.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2853, 900, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the head element and stores it in Head1. The order of the children added below is
        ''' the order they render in: inline styles, then the stylesheet link, the title and the
        ''' code block.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlHead("head")
            Head1 = __ctrl
            __ctrl.ID = "Head1"
            Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlLink
            Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTitle
            Dim __ctrl3 As Telerik.Web.UI.RadCodeBlock
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            ' Inline CSS for the loadingImage class used by both loading images (floated left with
            ' 5px padding) and for the style1 class. These rules sit before the linked stylesheet,
            ' so for equal specificity the stylesheet's rules win.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<style type=""text/css"">" & vbCrLf & ".loadingImage" & vbCrLf & "{" & vbCrLf & "    float: left;" & vbCrLf & "    padding-top: 5px;" & vbCrLf & "    padding-left: 5px;" & vbCrLf & "}" & vbCrLf & ".style1" & vbCrLf & "    {" & vbCrLf & "        height: 25px;" & vbCrLf & "        width: 25px;" & vbCrLf & "    }" & vbCrLf & "</style>" & vbCrLf))
            __ctrl1 = Me.__BuildControl__control2()
            __parser.AddParsedSubObject(__ctrl1)
            __ctrl2 = Me.__BuildControl__control3()
            __parser.AddParsedSubObject(__ctrl2)
            __ctrl3 = Me.__BuildControlRadCodeBlock2()
            __parser.AddParsedSubObject(__ctrl3)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the script manager and stores it in RadScriptManager1. The form adds it before
        ''' any other Telerik control so the AJAX controls that follow can find it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim __ctrl As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = __ctrl
            __ctrl.ID = "RadScriptManager1"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the page-wide tooltip manager and stores it in RadToolTipManager1.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadToolTipManager1() As Telerik.Web.UI.RadToolTipManager
            Dim __ctrl As New Telerik.Web.UI.RadToolTipManager()
            RadToolTipManager1 = __ctrl
            ' The stylesheet skin is applied before the properties below, so the explicit Skin,
            ' offset and position set here override anything the theme sets.
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadToolTipManager1"
            __ctrl.Skin = "Windows7"
            ' AutoTooltipify turns elements' title attributes into Telerik tooltips. For example,
            ' the ToolTip text on the add and remove buttons renders as a title attribute and is
            ' shown 15 pixels below, to the bottom right.
            __ctrl.AutoTooltipify = True
            __ctrl.OffsetY = 15
            __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomRight
            Return __ctrl
        End Function

        ''' <summary>
        ''' Update target for the search button's setting: MainPanel, the panel that holds the whole
        ''' page body.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "MainPanel"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds the single MainPanel target to the search button's updated-controls collection.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control7()
            __ctrl.Add(__ctrl1)
        End Sub

        ''' <summary>
        ''' AJAX setting for SearchButton. A postback from the button refreshes all of MainPanel
        ''' through a partial update instead of a full page load.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
            ' AjaxControlID and ControlID are matched against control IDs as strings, so renaming
            ' a control's ID needs the same change here.
            __ctrl.AjaxControlID = "SearchButton"
            Me.__BuildControl__control6(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Targets for the add button's setting. The three ControlIDs are the results list, the
        ''' members list and the add button itself.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "SearchResultsListBox"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "NewMembersListBox"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "AddUserButton"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds the three targets in order. A click on AddUserButton therefore refreshes
        ''' SearchResultsListBox, NewMembersListBox and AddUserButton in one partial postback,
        ''' leaving the rest of MainPanel as it is.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control10()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control11()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control12()
            __ctrl.Add(__ctrl3)
        End Sub

        ''' <summary>
        ''' AJAX setting for AddUserButton, filled with the three targets built by
        ''' __BuildControl__control9.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "AddUserButton"
            Me.__BuildControl__control9(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Sole target of the results list's setting: the add button.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "AddUserButton"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control14(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control15()
            __ctrl.Add(__ctrl1)
        End Sub

        ''' <summary>
        ''' AJAX setting for SearchResultsListBox. A postback raised by the list refreshes only
        ''' AddUserButton, so code reacting to it can change the button without redrawing either
        ''' list.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "SearchResultsListBox"
            Me.__BuildControl__control14(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Target of the remove button's setting: MainPanel again.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "MainPanel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control17(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control18()
            __ctrl.Add(__ctrl1)
        End Sub

        ''' <summary>
        ''' AJAX setting for RemoveUserButton. Unlike the add button, it refreshes the whole
        ''' MainPanel.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "RemoveUserButton"
            Me.__BuildControl__control17(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills the AJAX manager's settings in a fixed order: search button, add button, results
        ''' list, remove button. The four settings are independent, each mapping one initiating
        ''' control to its update targets.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control5()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control8()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control13()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control16()
            __ctrl.Add(__ctrl4)
        End Sub

        ''' <summary>
        ''' Builds the AJAX manager, stores it in RadAjaxManager1 and fills its settings. The skin
        ''' is applied before the settings are added.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim __ctrl As New Telerik.Web.UI.RadAjaxManager()
            RadAjaxManager1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadAjaxManager1"
            Me.__BuildControl__control4(__ctrl.AjaxSettings)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the group icon shown next to the "Add Members" heading and stores it in Image2.
        ''' It is aligned to the top of the text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
            Dim __ctrl As New System.Web.UI.WebControls.Image()
            Image2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image2"
            __ctrl.ImageUrl = "~/images/securitygroups.png"
            __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds RadCodeBlock1. Instead of child controls, it renders through
        ''' __RenderRadCodeBlock1, so its text is produced at render time from the current request.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim __ctrl As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = __ctrl
            __ctrl.ID = "RadCodeBlock1"
            ' The render delegate replaces normal child rendering. The query string is therefore
            ' read during rendering, not while the tree is built.
            __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Writes the instruction sentence naming the group from the SecurityGroupName query-string
        ''' value.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            __w.Write(vbCrLf & "                To add members to the Local Security Group <strong>'")
            ' The value is HTML-encoded before it is written. For example, a<b renders as a&lt;b.
            ' If the parameter is absent, nothing appears between the quotes.
            __w.Write(System.Web.HttpUtility.HtmlEncode(Request.QueryString("SecurityGroupName")))
            __w.Write("'</strong>, simply search for the required users and add as appropriate." & vbCrLf & "                <br /><br /><br />" & vbCrLf & "                ")
        End Sub

        ''' <summary>
        ''' Builds the "Search :" caption placed before the search box and stores it in Label9.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel9() As System.Web.UI.WebControls.Label
            Dim __ctrl As New System.Web.UI.WebControls.Label()
            Label9 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Label9"
            __ctrl.Text = "Search :"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the search box and stores it in SearchTextBox. It is 218 pixels wide, 2 pixels
        ''' narrower than the 220-pixel list and panels below it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlSearchTextBox() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As New System.Web.UI.WebControls.TextBox()
            SearchTextBox = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SearchTextBox"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(218.0R, System.Web.UI.WebControls.UnitType.Pixel)
            ' MaxLength limits the text to 50 characters in the browser. The rendered maxlength
            ' attribute alone does not bound what the server can receive.
            __ctrl.MaxLength = 50
            ' Pressing Enter (key code 13) clicks the element whose id is literally SearchButton
            ' and returns false, which stops the browser's default submit. The search button's
            ' rendered client id must stay equal to that string for this to work.
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { document.getElementById('SearchButton').click(); return false; }")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the image search button and stores it in SearchButton. Its image path starts with
        ''' / rather than ~/, so it is resolved from the site root, not the application root.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlSearchButton() As System.Web.UI.WebControls.ImageButton
            Dim __ctrl As New System.Web.UI.WebControls.ImageButton()
            SearchButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SearchButton"
            __ctrl.ImageUrl = "/images/search.gif"
            ' Calls the page script showLoadingPanel with the button element before the postback
            ' that the button starts.
            __ctrl.OnClientClick = "showLoadingPanel(this);"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the search-results list box and stores it in SearchResultsListBox. It is 415
        ''' pixels tall and 220 pixels wide, the same as the members list, allows selecting several
        ''' items and uses ascending sort order.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlSearchResultsListBox() As Telerik.Web.UI.RadListBox
            Dim __ctrl As New Telerik.Web.UI.RadListBox()
            SearchResultsListBox = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SearchResultsListBox"
            __ctrl.Height = New System.Web.UI.WebControls.Unit(415.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Width = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Skin = "Windows7"
            __ctrl.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple
            __ctrl.Sort = Telerik.Web.UI.RadListBoxSort.Ascending
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the AJAX panel that wraps the results list and stores it in RadAjaxPanel1. The
        ''' list box sits between two whitespace literals inside the panel.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxPanel1() As Telerik.Web.UI.RadAjaxPanel
            Dim __ctrl As New Telerik.Web.UI.RadAjaxPanel()
            RadAjaxPanel1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadAjaxPanel1"
            Dim __ctrl1 As Telerik.Web.UI.RadListBox
            Dim __parser As System.Web.UI.IParserAccessor
            __ctrl.Width = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
            ' The 3-pixel top padding is a raw style attribute, so it is written as given and is
            ' not merged with any theme.
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 3px;")
            __parser = __ctrl
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & vbCrLf & "                                 "))
            __ctrl1 = Me.__BuildControlSearchResultsListBox()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("   " & vbCrLf & "                            "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the "&gt;&gt;" button and stores it in AddUserButton. It is explicitly enabled
        ''' here, and its setting in the AJAX manager lets later partial updates change that state.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAddUserButton() As System.Web.UI.WebControls.Button
            Dim __ctrl As New System.Web.UI.WebControls.Button()
            AddUserButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AddUserButton"
            __ctrl.Text = ">>"
            ' Rendered as the title attribute, which the tooltip manager turns into a tooltip.
            __ctrl.ToolTip = "Add the user to the Security Group"
            __ctrl.Enabled = True
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the "&lt;&lt;" button and stores it in RemoveUserButton. A click refreshes all of
        ''' MainPanel through its AJAX setting.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRemoveUserButton() As System.Web.UI.WebControls.Button
            Dim __ctrl As New System.Web.UI.WebControls.Button()
            RemoveUserButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RemoveUserButton"
            __ctrl.Text = "<<"
            __ctrl.ToolTip = "Remove the user from the Security Group"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the list of users to add and stores it in NewMembersListBox. Its size, multiple
        ''' selection and ascending sort match the results list.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNewMembersListBox() As Telerik.Web.UI.RadListBox
            Dim __ctrl As New Telerik.Web.UI.RadListBox()
            NewMembersListBox = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "NewMembersListBox"
            __ctrl.Height = New System.Web.UI.WebControls.Unit(415.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Width = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Skin = "Windows7"
            __ctrl.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple
            __ctrl.Sort = Telerik.Web.UI.RadListBoxSort.Ascending
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the AJAX panel around the members list and stores it in RadAjaxPanel2. Unlike
        ''' RadAjaxPanel1, it adds no padding style.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxPanel2() As Telerik.Web.UI.RadAjaxPanel
            Dim __ctrl As New Telerik.Web.UI.RadAjaxPanel()
            RadAjaxPanel2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadAjaxPanel2"
            Dim __ctrl1 As Telerik.Web.UI.RadListBox
            Dim __parser As System.Web.UI.IParserAccessor
            __ctrl.Width = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __parser = __ctrl
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & vbCrLf & "                                        "))
            __ctrl1 = Me.__BuildControlNewMembersListBox()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the status line and stores it in StatusLabel. It starts with the text "Status: ".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlStatusLabel() As System.Web.UI.WebControls.Label
            Dim __ctrl As New System.Web.UI.WebControls.Label()
            StatusLabel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "StatusLabel"
            __ctrl.Text = "Status: "
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the Cancel link and stores it in CancelButton. With CausesValidation False, a
        ''' click posts back without running page validators.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCancelButton() As System.Web.UI.WebControls.LinkButton
            Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
            CancelButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "CancelButton"
            __ctrl.CssClass = "stLink"
            __ctrl.CausesValidation = False
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Cancel"))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the Save link and stores it in SaveButton. It keeps the default CausesValidation,
        ''' so any validators on the page run when it is clicked.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlSaveButton() As System.Web.UI.WebControls.LinkButton
            Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
            SaveButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SaveButton"
            __ctrl.CssClass = "stLink"
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Save"))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the first spinner image and stores it in loadingImage1. Its loadingImage class
        ''' picks up the float and padding from the head's inline style.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlloadingImage1() As System.Web.UI.WebControls.Image
            Dim __ctrl As New System.Web.UI.WebControls.Image()
            loadingImage1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "loadingImage1"
            __ctrl.ImageUrl = "~/images/loading.gif"
            __ctrl.CssClass = "loadingImage"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the first loading panel (220 by 300 pixels) around loadingImage1 and stores it in
        ''' RadAjaxLoadingPanel1.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxLoadingPanel1() As Telerik.Web.UI.RadAjaxLoadingPanel
            Dim __ctrl As New Telerik.Web.UI.RadAjaxLoadingPanel()
            RadAjaxLoadingPanel1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadAjaxLoadingPanel1"
            Dim __ctrl1 As System.Web.UI.WebControls.Image
            Dim __parser As System.Web.UI.IParserAccessor
            __ctrl.Width = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Height = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl1 = Me.__BuildControlloadingImage1()
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlloadingImage2() As System.Web.UI.WebControls.Image
            Dim __ctrl As New System.Web.UI.WebControls.Image()
            loadingImage2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "loadingImage2"
            __ctrl.ImageUrl = "~/images/loading.gif"
            __ctrl.CssClass = "loadingImage"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds a second loading panel with the same size and content as the first, around
        ''' loadingImage2, and stores it in RadAjaxLoadingPanel2.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxLoadingPanel2() As Telerik.Web.UI.RadAjaxLoadingPanel
            Dim __ctrl As New Telerik.Web.UI.RadAjaxLoadingPanel()
            RadAjaxLoadingPanel2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadAjaxLoadingPanel2"
            Dim __ctrl1 As System.Web.UI.WebControls.Image
            Dim __parser As System.Web.UI.IParserAccessor
            __ctrl.Width = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Height = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl1 = Me.__BuildControlloadingImage2()
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds MainPanel, the AJAX panel holding all visible content, and stores it in
        ''' MainPanel. Children are added strictly in render order, alternating literal markup with
        ''' controls. Reordering the calls below reorders the page and can split the HTML tables the
        ''' literals open and close.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim __ctrl As New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "MainPanel"
            Dim titleImage As System.Web.UI.WebControls.Image
            Dim statusLabelCtrl As System.Web.UI.WebControls.Label
            Dim cancelButtonCtrl, saveButtonCtrl As System.Web.UI.WebControls.LinkButton
            Dim loadingPanel1, loadingPanel2 As Telerik.Web.UI.RadAjaxLoadingPanel
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim searchLabel As System.Web.UI.WebControls.Label
            Dim searchText As System.Web.UI.WebControls.TextBox
            Dim searchImageButton As System.Web.UI.WebControls.ImageButton
            Dim searchPanel As Telerik.Web.UI.RadAjaxPanel
            Dim addButton, removeButton As System.Web.UI.WebControls.Button
            Dim membersPanel As Telerik.Web.UI.RadAjaxPanel
            Dim __parser As System.Web.UI.IParserAccessor
            ' Fills 100 percent of its container in both directions. Its markup table is also set
            ' to 100 percent, so the layout stretches with the outer container.
            __ctrl.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            __ctrl.Height = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            __ctrl.CssClass = "mainPanel"
            __parser = __ctrl
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & vbCrLf & "    <div class=""title"">"))
            titleImage = Me.__BuildControlImage2()
            __parser.AddParsedSubObject(titleImage)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp;Add Members</div> " & vbCrLf & "    <div class=""line"" style=""width: 180px; margin-top: 2px;""></div>  " & vbCrLf & vbCrLf & "       <table cellpadding=""0"" cellspacing=""0"" style=""width: 100%; height: 100%;"">" & vbCrLf & "             <tr>" & vbCrLf & "                <td>" & vbCrLf & "                "))
            codeBlock = Me.__BuildControlRadCodeBlock1()
            __parser.AddParsedSubObject(codeBlock)
            ' The spans read from the string resource hold the table markup between the controls.
            ' Their offsets increase through the method, following the controls' order in the
            ' page.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3753, 308, True))
            searchLabel = Me.__BuildControlLabel9()
            __parser.AddParsedSubObject(searchLabel)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & "                    <td>"))
            searchText = Me.__BuildControlSearchTextBox()
            __parser.AddParsedSubObject(searchText)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td>&nbsp;"))
            searchImageButton = Me.__BuildControlSearchButton()
            __parser.AddParsedSubObject(searchImageButton)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4061, 375, True))
            searchPanel = Me.__BuildControlRadAjaxPanel1()
            __parser.AddParsedSubObject(searchPanel)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4436, 771, True))
            addButton = Me.__BuildControlAddUserButton()
            __parser.AddParsedSubObject(addButton)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<br />" & vbCrLf & "                                        "))
            removeButton = Me.__BuildControlRemoveUserButton()
            __parser.AddParsedSubObject(removeButton)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5207, 267, True))
            membersPanel = Me.__BuildControlRadAjaxPanel2()
            __parser.AddParsedSubObject(membersPanel)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5474, 453, True))
            statusLabelCtrl = Me.__BuildControlStatusLabel()
            __parser.AddParsedSubObject(statusLabelCtrl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div></td>" & vbCrLf & "                   <td><div style=""text-align: right"">" & vbCrLf & "                    "))
            cancelButtonCtrl = Me.__BuildControlCancelButton()
            __parser.AddParsedSubObject(cancelButtonCtrl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                    "))
            saveButtonCtrl = Me.__BuildControlSaveButton()
            __parser.AddParsedSubObject(saveButtonCtrl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                       </td>" & vbCrLf & "                   </tr>" & vbCrLf & "                </table>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "                </table>" & vbCrLf & "                </td></tr>" & vbCrLf & "        </table>" & vbCrLf & "          "))
            ' The two loading panels come after the closing table markup but still inside
            ' MainPanel, so a MainPanel refresh redraws them as well.
            loadingPanel1 = Me.__BuildControlRadAjaxLoadingPanel1()
            __parser.AddParsedSubObject(loadingPanel1)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "          "))
            loadingPanel2 = Me.__BuildControlRadAjaxLoadingPanel2()
            __parser.AddParsedSubObject(loadingPanel2)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("      " & vbCrLf & "       </div>" & vbCrLf & "      "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the server form and stores it in form1. It holds, in order, the script manager,
        ''' tooltip manager, AJAX manager and MainPanel inside the outerPageContainer div.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlForm()
            form1 = __ctrl
            __ctrl.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim toolTipManager As Telerik.Web.UI.RadToolTipManager
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
            Dim mainPanelCtrl As Telerik.Web.UI.RadAjaxPanel
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            ' The script manager is added first in the form, ahead of every Telerik AJAX control
            ' built after it.
            scriptManager = Me.__BuildControlRadScriptManager1()
            __parser.AddParsedSubObject(scriptManager)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            toolTipManager = Me.__BuildControlRadToolTipManager1()
            __parser.AddParsedSubObject(toolTipManager)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            ' The AJAX manager is added before MainPanel, the control its settings refer to by ID.
            ajaxManager = Me.__BuildControlRadAjaxManager1()
            __parser.AddParsedSubObject(ajaxManager)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "     <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            mainPanelCtrl = Me.__BuildControlMainPanel()
            __parser.AddParsedSubObject(mainPanelCtrl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the whole page: doctype and html opening, then the head, then the body with the
        ''' form, then the closing tags. The head is built fully before the form.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As admin_securitygroups_addmember_aspx)
            ' View-state encryption is forced before any control exists, so every control's view
            ' state on this page is always encrypted.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            ' Culture is set up before any child control is created.
            Me.InitializeCulture()
            Dim headCtrl As System.Web.UI.HtmlControls.HtmlHead
            Dim formCtrl As System.Web.UI.HtmlControls.HtmlForm
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            headCtrl = Me.__BuildControlHead1()
            __parser.AddParsedSubObject(headCtrl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            formCtrl = Me.__BuildControlform1()
            __parser.AddParsedSubObject(formCtrl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        ''' <summary>
        ''' Runs when the framework first sets up the page. The order is fixed: attach the shared
        ''' string resource, build the tree that reads from it, register the file dependencies, then
        ''' turn on request validation.
        ''' </summary>
        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Must come before __BuildControlTree, because the resource-based literals read their
            ' markup from this pointer.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            ' Registers the page markup and code file built in the constructor so the page depends
            ' on both.
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Turns on validation of request input. Values read later, such as SecurityGroupName
            ' during rendering, are checked when they are accessed.
            Me.Request.ValidateInput()
        End Sub

        ''' <summary>
        ''' Returns a constant instead of computing a hash at run time.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -271466756
        End Function

        ''' <summary>
        ''' Hands the request straight to the base page's processing with no added steps.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
