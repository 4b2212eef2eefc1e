Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Partial Public Class passwords_generate_default_aspx
        Inherits passwords_generate_default

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        ''' <summary>
        ''' The constructor runs once for every page instance, and a new instance serves each
        ''' request. The shared block inside runs only until one construction completes it. The view
        ''' path and the script timeout are assigned again on every construction.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Sub New()
            ' This is set first, before anything that resolves control URLs against the page's
            ' location.
            Me.AppRelativeVirtualPath = "~/passwords/generate/default.aspx"
            ' The resource and dependency list are shared by every instance in the application
            ' domain and read only once. The flag is set last, so if either step throws, the next
            ' construction tries again.
            If Not __initialized Then
                ' The string resource is stored before the dependency list. FrameworkInitialize
                ' needs it for the resource pointer before any resource-based literal is created.
                __stringResource = Me.ReadStringResource()
                ' An upper bound of 1 gives two slots, one for each file below.
                Dim dependencies(1) As String
                ' Both paths are app-relative, with a leading ~. They name the page markup and its
                ' code file, and they are the files whose changes are tracked for this page.
                dependencies(0) = "~/passwords/generate/default.aspx"
                dependencies(1) = "~/passwords/generate/default.aspx.vb"
                ' The string array is turned into the wrapped form that AddWrappedFileDependencies
                ' accepts later. FrameworkInitialize hands over this stored object on every
                ' request instead of building the list again.
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is in seconds, so 30000000 is about 347 days (30000000 / 86400). It is
            ' assigned on every construction, not only the first.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False means handlers such as Page_Load are not bound by name. Each handler has
        ''' to be attached with Handles or AddHandler.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Builds the theme stylesheet link that becomes the first child of the head. Its href
        ''' starts with ~, so it is resolved against the application root when rendered, wherever
        ''' the page sits. The browser-specific link further down keeps its href as written.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlStyleSheetLink() As HtmlLink
            Dim ctrl As New HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet.css"
            ' HtmlLink has no typed property for rel or type, so both are written through
            ' IAttributeAccessor. The attribute values are passed through exactly as given.
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        ''' <summary>
        ''' The title element is created with no text of its own. Page.Title writes into this
        ''' control, so the title stays empty unless Page.Title is assigned.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPageTitle() As HtmlTitle
            Dim ctrl As New HtmlTitle()
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds a link tag that renders in the middle of a JavaScript string literal. Any
        ''' attribute or child added to this control would also end up inside that script string and
        ''' change the script's text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlBrowserStyleSheetLink() As HtmlLink
            Dim ctrl As New HtmlLink()
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            ' The href is written out as-is, with no ~, so it is not rebased to the application
            ' root. The single quotes and plus signs close and reopen the surrounding script
            ' string.
            ctrl.Href = "' + myStylesLocation + '"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the head. Its children go in this order: theme link, the two script tags, title,
        ''' the literal that opens the inline script, the browser-specific link, and the first
        ''' resource slice. In render order, that slice is what continues the script text left open
        ''' by the link.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            ' The string passed to the HtmlHead constructor is the tag name it renders, so the
            ' element comes out as a plain head tag.
            Dim ctrl As New HtmlHead("head")
            ' The page field is assigned before configuration, so the page member and the tree
            ' refer to the same instance.
            Head1 = ctrl
            ' With a server-side head, Page.Header returns this control. Both Page.Title and theme
            ' stylesheet injection rely on Page.Header being present.
            ctrl.ID = "Head1"
            Dim styleSheetLink As HtmlLink = __BuildControlStyleSheetLink()
            Dim pageTitle As HtmlTitle
            Dim browserStyleSheetLink As HtmlLink
            ' Children are added through IParserAccessor, the same way the page parser adds them.
            ' For these controls each call appends to the Controls collection, so the order of the
            ' calls below is the order the markup is rendered.
            Dim parser As IParserAccessor = ctrl
            ' The theme stylesheet comes first in the head, ahead of the script tags and the
            ' title. The IE-only link is appended later at run time, so it comes after this one
            ' and can override its rules.
            parser.AddParsedSubObject(styleSheetLink)
            ' jQuery is loaded here, ahead of the inline script that calls $, so this order must
            ' be kept.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.4.4.min.js""></script>" & vbCrLf & "    "))
            ' The title is placed after the two script tags and before the inline script. Moving
            ' it does not change behaviour, but it does change where the title tag appears in the
            ' head.
            pageTitle = __BuildControlPageTitle()
            parser.AddParsedSubObject(pageTitle)
            ' The relative path is resolved by the browser against the page URL. From
            ' /passwords/generate/default.aspx, ../../App_Themes/stylesheet_ie.css becomes
            ' /App_Themes/stylesheet_ie.css, so moving the page to another folder depth changes
            ' which file loads.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & vbCrLf & "    //Include the correct css file needed for the Quick Navigation search box" & vbCrLf & "    if ($.browser.msie) {" & vbCrLf & "        var myStylesLocation = ""../../App_Themes/stylesheet_ie.css"";" & vbCrLf & "        $('head').append('"))
            ' This link renders inside the JavaScript string that the previous literal opens with
            ' $('head').append('. That placement lets its href splice in the myStylesLocation
            ' variable, so it must stay between that literal and the next one.
            browserStyleSheetLink = __BuildControlBrowserStyleSheetLink()
            parser.AddParsedSubObject(browserStyleSheetLink)
            ' Each resource literal is an (offset, length) slice of the shared string resource,
            ' and the slices run back to back: 0 + 2386 = 2386, 2386 + 303 = 2689, 2689 + 328 =
            ' 3017, 3017 + 434 = 3451, 3451 + 434 = 3885, 3885 + 374 = 4259. Changing one length
            ' means moving every later offset by the same amount.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 2386, True))
            Return ctrl
        End Function

        ''' <summary>
        ''' RadScriptManager is a ScriptManager, and ScriptManager allows only one instance per
        ''' page. No other script manager can be added anywhere in this tree.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim ctrl As New RadScriptManager()
            ' Assigning the page member right after construction lets page code reach the control
            ' through the member. The same instance is then added to the tree by the form builder.
            RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the target entry for the alpha/special ajax setting. The setting is fired by
        ''' IncludeAlphaSpecial, and its target is MainPanel, identified only by ID.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAlphaSpecialUpdatedControl() As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ' Both settings refresh the whole MainPanel, so a click on either checkbox re-renders
            ' all three tabs, including the password box. Inline mode wraps the panel in a span
            ' rather than a div.
            ctrl.ControlID = "MainPanel"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        ''' <summary>
        ''' Adds the single target to the collection owned by the setting passed in. It does not
        ''' create a new collection, so the setting must exist before this is called.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlAlphaSpecialUpdatedControls(updatedControls As AjaxUpdatedControlsCollection)
            Dim updatedControl As AjaxUpdatedControl = __BuildControlAlphaSpecialUpdatedControl()
            updatedControls.Add(updatedControl)
        End Sub

        ''' <summary>
        ''' Pairs the IncludeAlphaSpecial checkbox, which starts the request, with MainPanel, which
        ''' is updated. The checkbox itself sits inside MainPanel, so it is re-rendered along with
        ''' everything else on the partial update.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAlphaSpecialAjaxSetting() As AjaxSetting
            Dim ctrl As New AjaxSetting()
            ' The setting finds its control by ID string. Renaming the IncludeAlphaSpecial
            ' checkbox would leave this setting pointing at nothing, without any error at build
            ' time.
            ctrl.AjaxControlID = "IncludeAlphaSpecial"
            __BuildControlAlphaSpecialUpdatedControls(ctrl.UpdatedControls)
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the word-phrase target with the same settings as the alpha/special target. It is
        ''' a separate AjaxUpdatedControl, so each setting owns its own target object.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlWordPhrasesUpdatedControl() As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "MainPanel"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        ''' <summary>
        ''' Adds the one word-phrase target to the collection passed in by its setting.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlWordPhrasesUpdatedControls(updatedControls As AjaxUpdatedControlsCollection)
            Dim updatedControl As AjaxUpdatedControl = __BuildControlWordPhrasesUpdatedControl()
            updatedControls.Add(updatedControl)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlWordPhrasesAjaxSetting() As AjaxSetting
            Dim ctrl As New AjaxSetting()
            ' Matched by ID string, the same way as the alpha/special setting.
            ctrl.AjaxControlID = "IncludeWordPhrases"
            __BuildControlWordPhrasesUpdatedControls(ctrl.UpdatedControls)
            Return ctrl
        End Function

        ''' <summary>
        ''' Fills the manager's settings collection with two entries, alpha/special first and word
        ''' phrases second. Each entry maps one checkbox ID to a refresh of MainPanel.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlAjaxSettings(settings As AjaxSettingsCollection)
            Dim alphaSpecialSetting As AjaxSetting = __BuildControlAlphaSpecialAjaxSetting()
            settings.Add(alphaSpecialSetting)
            Dim wordPhrasesSetting As AjaxSetting = __BuildControlWordPhrasesAjaxSetting()
            settings.Add(wordPhrasesSetting)
        End Sub

        ''' <summary>
        ''' Builds the ajax manager. Its ID, history flag and settings are all set before it joins
        ''' the form, so its settings are already complete when the form places it after the script
        ''' manager.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
            Dim ctrl As New RadAjaxManager()
            RadAjaxManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            ' Partial updates made by this manager are recorded as browser history entries.
            ctrl.EnableHistory = True
            __BuildControlAjaxSettings(ctrl.AjaxSettings)
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the title image. AbsBottom aligns the image's bottom with the bottom of the line,
        ''' beside the "Password Generator" text in the same div.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As WebControls.Image
            Dim ctrl As New WebControls.Image()
            Image2 = ctrl
            ' ApplyStyleSheetSkin runs before the properties are assigned, so every explicit value
            ' set below overrides the style sheet theme skin. The same order is used for every
            ' skinned control on the page.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ' The ~ path is resolved against the application root at render time, so the image
            ' keeps working whatever the page's folder depth.
            ctrl.ImageUrl = "~/images/generatepassword.png"
            ctrl.ImageAlign = WebControls.ImageAlign.AbsBottom
            Return ctrl
        End Function

        ''' <summary>
        ''' Each tab builder sets only the skin and the Text. No tab gets a Value or a PageViewID,
        ''' so page code can tell tabs apart only by index or Text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGeneratePasswordsTab() As RadTab
            Dim ctrl As New RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Generate Passwords"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlAlphaSpecTab() As RadTab
            Dim ctrl As New RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Alphanumerics & Special Characters"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlWordPhraseTab() As RadTab
            Dim ctrl As New RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Word Phrases"
            Return ctrl
        End Function

        ''' <summary>
        ''' Adds the three tabs at indexes 0, 1 and 2 in that order. These indexes are the ones
        ''' SelectedIndex refers to on the strip.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlTabs(tabs As RadTabCollection)
            Dim generateTab As RadTab = __BuildControlGeneratePasswordsTab()
            tabs.Add(generateTab)
            Dim alphaSpecTab As RadTab = __BuildControlAlphaSpecTab()
            tabs.Add(alphaSpecTab)
            Dim wordPhraseTab As RadTab = __BuildControlWordPhraseTab()
            tabs.Add(wordPhraseTab)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStrip1() As RadTabStrip
            Dim ctrl As New RadTabStrip()
            RadTabStrip1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadTabStrip1"
            ctrl.Orientation = TabStripOrientation.HorizontalTop
            ' 679 px is the 675 px multipage plus its 2 px border on each side (675 + 2 + 2 =
            ' 679). The button row under it is also 679 px wide.
            ctrl.Width = New WebControls.Unit(679.0R, WebControls.UnitType.Pixel)
            ' Both this and the multipage start at index 0, so the first tab and its view open
            ' together.
            ctrl.SelectedIndex = 0
            ' Tabs are tied to page views by position. Tab 0 shows GeneratePasswordsPage, tab 1
            ' AlphaSpecPage and tab 2 WordPhrasePage, so tabs and views must be added in the same
            ' order.
            ctrl.MultiPageID = "RadMultiPage1"
            ' Skin is assigned after ApplyStyleSheetSkin, so this value wins over any Skin a style
            ' sheet theme skin sets for the tab strip.
            ctrl.Skin = "Windows7"
            ' Switching tabs does not run validators, so users can move between tabs while entries
            ' are still invalid. The checks run on Generate and Save.
            ctrl.CausesValidation = False
            ' The tabs are filled in last, after the strip's own properties are set.
            __BuildControlTabs(ctrl.Tabs)
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Number of Passwords box. No MaxLength is set, so the browser does not limit
        ''' its length. Its content is checked only by the two validators that point at the ID
        ''' NoPasswords.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNoPasswords() As WebControls.TextBox
            Dim ctrl As New WebControls.TextBox()
            NoPasswords = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NoPasswords"
            ctrl.Width = New WebControls.Unit(50.0R, WebControls.UnitType.Pixel)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenerateButton() As WebControls.LinkButton
            Dim ctrl As New WebControls.LinkButton()
            GenerateButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenerateButton"
            ctrl.CssClass = "stLink"
            ' No ValidationGroup is set on any validator or button, so Generate checks every field
            ' on all three tabs, not only the visible one.
            ctrl.CausesValidation = True
            Dim parser As IParserAccessor = ctrl
            ' A LinkButton that has child controls renders them as its content, so this literal
            ' becomes the visible link text.
            parser.AddParsedSubObject(New LiteralControl("Generate Passwords"))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSelectAllButton() As WebControls.LinkButton
            Dim ctrl As New WebControls.LinkButton()
            SelectAllButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SelectAllButton"
            ctrl.CssClass = "stLink"
            ctrl.CausesValidation = False
            ' Returning false stops the postback, so Select All only runs selectAll() in the
            ' browser.
            ctrl.OnClientClick = "selectAll(); return false;"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Select All"))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the output area for generated passwords. The width and height are given in the
        ''' style attribute rather than in the Width and Height properties.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRandomPasswords() As WebControls.TextBox
            Dim ctrl As New WebControls.TextBox()
            RandomPasswords = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RandomPasswords"
            ' Multi-line mode renders a textarea, so generated passwords can be placed one per
            ' line.
            ctrl.TextMode = WebControls.TextBoxMode.MultiLine
            ' The 630 px width fits inside the 675 px multipage. With the page view's 15 px
            ' padding on both sides, 630 + 15 + 15 = 660, which is 15 px narrower than the
            ' multipage.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 630px; height: 335px; font-size: 13px;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the view at index 0. It holds the count box and the Generate and Select All links
        ''' in one table row, with the password area below.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGeneratePasswordsPage() As RadPageView
            Dim ctrl As New RadPageView()
            GeneratePasswordsPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GeneratePasswordsPage"
            Dim noPasswordsBox As WebControls.TextBox
            Dim generateLink, selectAllLink As WebControls.LinkButton
            Dim randomPasswordsBox As WebControls.TextBox
            Dim parser As IParserAccessor = ctrl
            ' This literal opens a div, a table, a row and a cell. Later literals in this builder
            ' close them, so these tags must be edited together to keep the markup balanced.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div style=""padding: 15px;"">" & vbCrLf & "                <table>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""width: 130px; height: 25px;"">Number of Passwords</td>" & vbCrLf & "                        <td>:</td>" & vbCrLf & "                        <td>"))
            noPasswordsBox = __BuildControlNoPasswords()
            parser.AddParsedSubObject(noPasswordsBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""padding-left: 10px;"">" & vbCrLf & "                            "))
            generateLink = __BuildControlGenerateButton()
            parser.AddParsedSubObject(generateLink)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            "))
            selectAllLink = __BuildControlSelectAllButton()
            parser.AddParsedSubObject(selectAllLink)
            parser.AddParsedSubObject(New LiteralControl("                            " & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>                   " & vbCrLf & "                <br />" & vbCrLf & "                "))
            randomPasswordsBox = __BuildControlRandomPasswords()
            parser.AddParsedSubObject(randomPasswordsBox)
            ' Closes the padding div opened by the first literal of this view.
            parser.AddParsedSubObject(New LiteralControl("                    " & vbCrLf & "            </div>" & vbCrLf & "        "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the master checkbox for the alpha/special tab. It is one of only two controls on
        ''' the page that post back on their own.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlIncludeAlphaSpecial() As WebControls.CheckBox
            Dim ctrl As New WebControls.CheckBox()
            IncludeAlphaSpecial = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "IncludeAlphaSpecial"
            ctrl.Text = "Include Alphanumerics & Special Characters"
            ' AutoPostBack posts as soon as the box changes, and the ajax setting turns that post
            ' into a partial update of MainPanel. The onclick script runs in the browser on the
            ' same click.
            ctrl.AutoPostBack = True
            CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "ToggleAlphaSpecialValidation(this);")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMinLength() As WebControls.TextBox
            Dim ctrl As New WebControls.TextBox()
            MinLength = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MinLength"
            ctrl.Width = New WebControls.Unit(50.0R, WebControls.UnitType.Pixel)
            Return ctrl
        End Function

        ''' <summary>
        ''' The page member named MaxLength holds this TextBox. It has nothing to do with the
        ''' TextBox.MaxLength property used on SpecialChars and BracketChars, and this box has no
        ''' character limit.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlMaxLength() As WebControls.TextBox
            Dim ctrl As New WebControls.TextBox()
            MaxLength = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MaxLength"
            ctrl.Width = New WebControls.Unit(50.0R, WebControls.UnitType.Pixel)
            Return ctrl
        End Function

        ''' <summary>
        ''' The lower-case, upper-case and numbers checkboxes have no AutoPostBack and no script.
        ''' Their Checked state reaches the server only with a postback started by another control.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLowerCaseChars() As WebControls.CheckBox
            Dim ctrl As New WebControls.CheckBox()
            LowerCaseChars = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LowerCaseChars"
            ctrl.Text = "Lower-case"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUpperCaseChars() As WebControls.CheckBox
            Dim ctrl As New WebControls.CheckBox()
            UpperCaseChars = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UpperCaseChars"
            ctrl.Text = "Upper-case"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlNumberChars() As WebControls.CheckBox
            Dim ctrl As New WebControls.CheckBox()
            NumberChars = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NumberChars"
            ctrl.Text = "Numbers"
            Return ctrl
        End Function

        ''' <summary>
        ''' Plain checkbox with no postback of its own. Its state is read together with the other
        ''' options when Generate or Save posts.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlIncludeHigherAlphaRatio() As WebControls.CheckBox
            Dim ctrl As New WebControls.CheckBox()
            IncludeHigherAlphaRatio = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "IncludeHigherAlphaRatio"
            ctrl.Text = "Include higher ratio of alphanumerics vs special characters"
            Return ctrl
        End Function

        ''' <summary>
        ''' The label lists the characters this option covers. The checkbox itself carries only a
        ''' Boolean Checked state.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlIncludeAmbiguousChars() As WebControls.CheckBox
            Dim ctrl As New WebControls.CheckBox()
            IncludeAmbiguousChars = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "IncludeAmbiguousChars"
            ctrl.Text = "Include ambiguous alphanumerics (I, l, and 1)"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlIncludeSpecialChars() As WebControls.CheckBox
            Dim ctrl As New WebControls.CheckBox()
            IncludeSpecialChars = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "IncludeSpecialChars"
            ctrl.Text = "Include the following special characters"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the box for the custom special characters. Its 250 px width matches BracketChars,
        ''' and neither box has a default text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlSpecialChars() As WebControls.TextBox
            Dim ctrl As New WebControls.TextBox()
            SpecialChars = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SpecialChars"
            ctrl.Width = New WebControls.Unit(250.0R, WebControls.UnitType.Pixel)
            ' MaxLength is rendered as the input's maxlength attribute, which caps typed entry at
            ' 30 characters.
            ctrl.MaxLength = 30
            Return ctrl
        End Function

        ''' <summary>
        ''' Plain checkbox that pairs with BracketChars the same way IncludeSpecialChars pairs with
        ''' SpecialChars.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlIncludeBrackets() As WebControls.CheckBox
            Dim ctrl As New WebControls.CheckBox()
            IncludeBrackets = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "IncludeBrackets"
            ctrl.Text = "Include the following brackets"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlBracketChars() As WebControls.TextBox
            Dim ctrl As New WebControls.TextBox()
            BracketChars = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "BracketChars"
            ctrl.Width = New WebControls.Unit(250.0R, WebControls.UnitType.Pixel)
            ' Rendered as maxlength, capping typed entry at 15 characters.
            ctrl.MaxLength = 15
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the view at index 1. Two resource slices supply the markup between MaxLength and
        ''' LowerCaseChars, and between IncludeAmbiguousChars and IncludeSpecialChars. Controls and
        ''' slices must stay in this order for the markup to line up.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAlphaSpecPage() As RadPageView
            Dim ctrl As New RadPageView()
            AlphaSpecPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AlphaSpecPage"
            Dim includeAlphaSpecialBox As WebControls.CheckBox
            Dim specialCharsBox As WebControls.TextBox
            Dim includeBracketsBox As WebControls.CheckBox
            Dim bracketCharsBox, minLengthBox, maxLengthBox As WebControls.TextBox
            Dim lowerCaseBox, upperCaseBox, numberBox, higherRatioBox, ambiguousBox, includeSpecialBox As WebControls.CheckBox
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                " & vbCrLf & "            <div style=""padding: 15px;"">" & vbCrLf & "                " & vbCrLf & "                "))
            includeAlphaSpecialBox = __BuildControlIncludeAlphaSpecial()
            parser.AddParsedSubObject(includeAlphaSpecialBox)
            ' Opens the Quantity fieldset and its inner div. These are closed only in the literal
            ' after BracketChars, so everything between them renders inside the fieldset.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <br /><br />" & vbCrLf & vbCrLf & "                <fieldset class=""fieldset1"" style=""width: 480px;"">" & vbCrLf & "                <legend>Quantity</legend>" & vbCrLf & "                    <div style=""padding-top: 10px; padding-left: 5px;"">" & vbCrLf & "                        Length : "))
            minLengthBox = __BuildControlMinLength()
            parser.AddParsedSubObject(minLengthBox)
            ' The " Min " text sits between the two length boxes. The box before it is MinLength
            ' and the one after it is MaxLength.
            parser.AddParsedSubObject(New LiteralControl(" Min "))
            maxLengthBox = __BuildControlMaxLength()
            parser.AddParsedSubObject(maxLengthBox)
            ' Slice at offset 2386, length 303. It begins exactly where the head slice ends (0 +
            ' 2386) and ends at 2689, where the next slice starts.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2386, 303, True))
            lowerCaseBox = __BuildControlLowerCaseChars()
            parser.AddParsedSubObject(lowerCaseBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            <td style=""width: 10px;""></td>" & vbCrLf & "                            <td>"))
            upperCaseBox = __BuildControlUpperCaseChars()
            parser.AddParsedSubObject(upperCaseBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            <td style=""width: 10px;""></td>" & vbCrLf & "                            <td>"))
            numberBox = __BuildControlNumberChars()
            parser.AddParsedSubObject(numberBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & vbCrLf & "                     <table>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td>"))
            higherRatioBox = __BuildControlIncludeHigherAlphaRatio()
            parser.AddParsedSubObject(higherRatioBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                    <table>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td>"))
            ambiguousBox = __BuildControlIncludeAmbiguousChars()
            parser.AddParsedSubObject(ambiguousBox)
            ' Slice at offset 2689, length 328, ending at 3017, where the first word-phrase slice
            ' starts.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2689, 328, True))
            includeSpecialBox = __BuildControlIncludeSpecialChars()
            parser.AddParsedSubObject(includeSpecialBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td>"))
            specialCharsBox = __BuildControlSpecialChars()
            parser.AddParsedSubObject(specialCharsBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td><br />"))
            includeBracketsBox = __BuildControlIncludeBrackets()
            parser.AddParsedSubObject(includeBracketsBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td>"))
            bracketCharsBox = __BuildControlBracketChars()
            parser.AddParsedSubObject(bracketCharsBox)
            ' Closes the table, the Quantity fieldset and the padding div opened earlier in this
            ' view.
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table> " & vbCrLf & "                </fieldset>                      " & vbCrLf & "            </div>" & vbCrLf & vbCrLf & "        "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlIncludeWordPhrases() As WebControls.CheckBox
            Dim ctrl As New WebControls.CheckBox()
            IncludeWordPhrases = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "IncludeWordPhrases"
            ctrl.Text = "Include Word Phrases"
            ' Same pattern as IncludeAlphaSpecial: the post is turned into a partial update of
            ' MainPanel, and ToggleWordPhraseValidation runs on the same click.
            ctrl.AutoPostBack = True
            CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "ToggleWordPhraseValidation(this);")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Number Of Words box. Like the other numeric boxes, it is a 50 px text box
        ''' with no character limit, and it is checked by two validators that find it by ID.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNumberOfWords() As WebControls.TextBox
            Dim ctrl As New WebControls.TextBox()
            NumberOfWords = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NumberOfWords"
            ctrl.Width = New WebControls.Unit(50.0R, WebControls.UnitType.Pixel)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMaxWordLength() As WebControls.TextBox
            Dim ctrl As New WebControls.TextBox()
            MaxWordLength = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MaxWordLength"
            ctrl.Width = New WebControls.Unit(50.0R, WebControls.UnitType.Pixel)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPrefixItem() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            item.Value = "P"
            item.Text = "Prefix Words to Alphanumerics & Special Characters"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlAppendItem() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            item.Value = "A"
            item.Text = "Append Words to Alphanumerics & Special Characters"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlInsertItem() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            item.Value = "I"
            item.Text = "Insert Randomly into Alphanumerics & Special Characters"
            Return item
        End Function

        ''' <summary>
        ''' Adds the items in the order P, A, I, so SelectedIndex 0, 1 and 2 correspond to prefix,
        ''' append and insert.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlPrefixAppendItems(items As WebControls.ListItemCollection)
            Dim prefixItem As WebControls.ListItem = __BuildControlPrefixItem()
            items.Add(prefixItem)
            Dim appendItem As WebControls.ListItem = __BuildControlAppendItem()
            items.Add(appendItem)
            Dim insertItem As WebControls.ListItem = __BuildControlInsertItem()
            items.Add(insertItem)
        End Sub

        ''' <summary>
        ''' Builds the placement list. No item is marked Selected, so SelectedValue is empty until
        ''' the user picks one or page code sets it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPrefixAppend() As WebControls.RadioButtonList
            Dim ctrl As New WebControls.RadioButtonList()
            PrefixAppend = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PrefixAppend"
            ' Vertical repeat direction puts each option on its own line, one below the other.
            ctrl.RepeatDirection = WebControls.RepeatDirection.Vertical
            ' With no automatic postback, the choice reaches the server only with Generate or
            ' Save.
            ctrl.AutoPostBack = False
            __BuildControlPrefixAppendItems(ctrl.Items)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDashesItem() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            ' D, S and N are the values SelectedValue returns. No item is preselected, so it is
            ' empty until one is chosen or set in code.
            item.Value = "D"
            item.Text = "Separate Words with Dashes"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSpacesItem() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            item.Value = "S"
            item.Text = "Separate Words with Spaces"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlNoSeparationItem() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            item.Value = "N"
            item.Text = "No Separation"
            Return item
        End Function

        ''' <summary>
        ''' Adds D, S and N in that order, so SelectedIndex 0, 1 and 2 correspond to dashes, spaces
        ''' and no separation.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlSeparateWordsItems(items As WebControls.ListItemCollection)
            Dim dashesItem As WebControls.ListItem = __BuildControlDashesItem()
            items.Add(dashesItem)
            Dim spacesItem As WebControls.ListItem = __BuildControlSpacesItem()
            items.Add(spacesItem)
            Dim noSeparationItem As WebControls.ListItem = __BuildControlNoSeparationItem()
            items.Add(noSeparationItem)
        End Sub

        ''' <summary>
        ''' Builds the separator list. Like PrefixAppend, it does not post back when the choice
        ''' changes.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlSeparateWords() As WebControls.RadioButtonList
            Dim ctrl As New WebControls.RadioButtonList()
            SeparateWords = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SeparateWords"
            ctrl.RepeatDirection = WebControls.RepeatDirection.Vertical
            ctrl.AutoPostBack = False
            __BuildControlSeparateWordsItems(ctrl.Items)
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the view at index 2. Three resource slices wrap its controls, and the fieldset
        ''' and table they open are closed by the final literal of this builder.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlWordPhrasePage() As RadPageView
            Dim ctrl As New RadPageView()
            WordPhrasePage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "WordPhrasePage"
            Dim includeWordPhrasesBox As WebControls.CheckBox
            Dim numberOfWordsBox, maxWordLengthBox As WebControls.TextBox
            Dim prefixAppendList, separateWordsList As WebControls.RadioButtonList
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div style=""padding: 15px;"">" & vbCrLf & "        " & vbCrLf & "            "))
            includeWordPhrasesBox = __BuildControlIncludeWordPhrases()
            parser.AddParsedSubObject(includeWordPhrasesBox)
            ' Slice at offset 3017, length 434, ending at 3451.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3017, 434, True))
            numberOfWordsBox = __BuildControlNumberOfWords()
            parser.AddParsedSubObject(numberOfWordsBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""width: 150px;"">Maximum Word Length : </td>" & vbCrLf & "                            <td>"))
            maxWordLengthBox = __BuildControlMaxWordLength()
            parser.AddParsedSubObject(maxWordLengthBox)
            ' Slice at offset 3451, length 434. It has the same length as the one before but reads
            ' the next part of the resource, ending at 3885.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3451, 434, True))
            prefixAppendList = __BuildControlPrefixAppend()
            parser.AddParsedSubObject(prefixAppendList)
            ' Slice at offset 3885, length 374. It is the last slice, ending at 4259 (3885 + 374).
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3885, 374, True))
            separateWordsList = __BuildControlSeparateWords()
            parser.AddParsedSubObject(separateWordsList)
            ' Closes the fieldset, cell, row, table and div that were opened inside the resource
            ' slices above. Changing either side alone leaves the markup unbalanced.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </fieldset>" & vbCrLf & "                </td>               " & vbCrLf & "            </tr>" & vbCrLf & "            </table>  " & vbCrLf & "                                          " & vbCrLf & "        </div>                                                        " & vbCrLf & "        "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the multipage. Its three page views are added in the same order as the tabs, so
        ''' index 0, 1 and 2 match on both controls.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPage1() As RadMultiPage
            Dim ctrl As New RadMultiPage()
            RadMultiPage1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadMultiPage1"
            ctrl.SelectedIndex = 0
            Dim generatePage, alphaSpecView, wordPhraseView As RadPageView
            Dim parser As IParserAccessor
            ' This width and the border width below must add up to the tab strip width: 675 + 2 *
            ' 2 = 679.
            ctrl.Width = New WebControls.Unit(675.0R, WebControls.UnitType.Pixel)
            ctrl.CssClass = "multiPage"
            ctrl.BorderStyle = WebControls.BorderStyle.Solid
            ctrl.BorderWidth = New WebControls.Unit(2.0R, WebControls.UnitType.Pixel)
            ' FromArgb with three arguments gives an opaque color with alpha 255. The hex form is
            ' DF E9 F5 (223, 233, 245).
            ctrl.BorderColor = System.Drawing.Color.FromArgb(223, 233, 245)
            parser = ctrl
            ' Markup comments inside literals are sent to the browser unchanged and show up in the
            ' page source.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    <!-- Beginning of Generate Passwords Tab -->" & vbCrLf & vbCrLf & "        "))
            generatePage = __BuildControlGeneratePasswordsPage()
            parser.AddParsedSubObject(generatePage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    <!-- End of Generate Passwords Tab -->" & vbCrLf & vbCrLf & "    <!-- Beginning of Alphanumerics & Special Characters Tab -->" & vbCrLf & "        "))
            alphaSpecView = __BuildControlAlphaSpecPage()
            parser.AddParsedSubObject(alphaSpecView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    <!-- End of Alphanumerics & Special Characters Tab -->" & vbCrLf & vbCrLf & "    <!-- Beginning of Word Phrases Tab -->" & vbCrLf & "        "))
            wordPhraseView = __BuildControlWordPhrasePage()
            parser.AddParsedSubObject(wordPhraseView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    <!-- End of Word Phrases Tab -->" & vbCrLf & "    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Help link. The window function is looked up on top, the outermost window, not
        ''' on this page's own window. The path and two numeric strings are passed to it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHelpButton() As WebControls.LinkButton
            Dim ctrl As New WebControls.LinkButton()
            HelpButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "HelpButton"
            ctrl.CssClass = "stLink"
            ctrl.CausesValidation = False
            ctrl.ToolTip = "Show help information"
            ' Returning false keeps this link from posting back. Help only opens the window in the
            ' browser.
            ctrl.OnClientClick = "top.openMyRadWindow('/help/passwords/generate/default.aspx', '850', '320'); return false;"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Help"))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Save link. Its client script runs before the link's own validation and
        ''' postback script.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlSaveButton() As WebControls.LinkButton
            Dim ctrl As New WebControls.LinkButton()
            SaveButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SaveButton"
            ctrl.CssClass = "stLink"
            ' Like Generate, Save checks every validator on the page, because none of them belongs
            ' to a group.
            ctrl.CausesValidation = True
            ctrl.ToolTip = "Save the password generation options"
            ' If checkPageValid returns false, the click is cancelled before the postback starts.
            ' If it returns true, the link's own validation and postback still follow.
            ctrl.OnClientClick = "return checkPageValid()"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Save Options"))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the ajax panel that wraps all visible content. Both ajax settings refresh it, so
        ''' every control inside is re-rendered on a partial update.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As RadAjaxPanel
            Dim ctrl As New RadAjaxPanel()
            MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            Dim titleImage As WebControls.Image
            Dim tabStrip As RadTabStrip
            Dim multiPage As RadMultiPage
            Dim helpLink, saveLink As WebControls.LinkButton
            Dim parser As IParserAccessor
            ctrl.Width = New WebControls.Unit(100.0R, WebControls.UnitType.Percentage)
            ctrl.Height = New WebControls.Unit(100.0R, WebControls.UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            parser = ctrl
            ' Opens the innerPageContainer div. The last literal of this builder closes it, with
            ' the title, tabs, multipage and buttons rendered inside.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & vbCrLf & "         <div class=""title"">"))
            titleImage = __BuildControlImage2()
            parser.AddParsedSubObject(titleImage)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;Password Generator</div> " & vbCrLf & "    <div class=""line"" style=""width: 180px; margin-top: 2px;""></div> " & vbCrLf & "    " & vbCrLf & "    Please use the various tabs below to specify options for your Personal Password Generator options." & vbCrLf & "    " & vbCrLf & "    <br /><br /><br />" & vbCrLf & "    " & vbCrLf & "    "))
            tabStrip = __BuildControlRadTabStrip1()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "    "))
            multiPage = __BuildControlRadMultiPage1()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "        <div style=""width: 679px; text-align: right; float: left; padding-top: 5px;"">" & vbCrLf & "            "))
            helpLink = __BuildControlHelpButton()
            parser.AddParsedSubObject(helpLink)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "            "))
            saveLink = __BuildControlSaveButton()
            parser.AddParsedSubObject(saveLink)
            ' The two floated divs are 679 px and 321 px wide, which adds up to 1000 px (679 +
            ' 321) across one row.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div style=""width: 321px; text-align: right; float: left;""></div>" & vbCrLf & "        </div>" & vbCrLf & "    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlNumberPasswords_ExpressionValidator() As WebControls.RegularExpressionValidator
            Dim ctrl As New WebControls.RegularExpressionValidator()
            ' A validator adds itself to Page.Validators when it initializes, so Page.IsValid
            ' after validation reflects all ten validators built for this form.
            NumberPasswords_ExpressionValidator = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NumberPasswords_ExpressionValidator"
            ' ControlToValidate is matched by ID string. If the NoPasswords ID changes, the page
            ' fails when validators look up their controls.
            ctrl.ControlToValidate = "NoPasswords"
            ' Display None means the validator writes no text of its own. Its ErrorMessage appears
            ' only through ValidationSummary1.
            ctrl.Display = WebControls.ValidatorDisplay.None
            ' The validator requires the pattern to match the whole entry, so only digits pass:
            ' "12" passes, "12a" and "-3" do not. It sets no upper limit on the number of digits.
            ' An empty entry is never checked by a regular expression validator, which is why
            ' every field also has a RequiredFieldValidator.
            ctrl.ValidationExpression = "\b\d+\b"
            ' Each message names its tab, because the field in error may sit on a tab that is not
            ' showing.
            ctrl.ErrorMessage = "Please enter a positive integer value for Number of Passwords - Generate Passwords Tab"
            Return ctrl
        End Function

        ''' <summary>
        ''' A RequiredFieldValidator trims the value before comparing it, so an entry of only spaces
        ''' fails as empty.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNumberPasswords_RequiredFieldValidator() As WebControls.RequiredFieldValidator
            Dim ctrl As New WebControls.RequiredFieldValidator()
            NumberPasswords_RequiredFieldValidator = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NumberPasswords_RequiredFieldValidator"
            ctrl.ControlToValidate = "NoPasswords"
            ctrl.Display = WebControls.ValidatorDisplay.None
            ctrl.ErrorMessage = "Number of Passwords is a required field - Generate Passwords Tab"
            Return ctrl
        End Function

        ''' <summary>
        ''' Pairs with the required validator for MinLength. One checks that the box is not empty,
        ''' the other that it holds only digits.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAS_MinLength_ExpressionsValidator() As WebControls.RegularExpressionValidator
            Dim ctrl As New WebControls.RegularExpressionValidator()
            AS_MinLength_ExpressionsValidator = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AS_MinLength_ExpressionsValidator"
            ctrl.ControlToValidate = "MinLength"
            ctrl.Display = WebControls.ValidatorDisplay.None
            ' Same whole-entry digits-only rule as the Number of Passwords check. Empty input is
            ' left to the required validator.
            ctrl.ValidationExpression = "\b\d+\b"
            ctrl.ErrorMessage = "Please enter a positive integer value for Min Length - Alpha & Numerics Tab"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlAS_MaxLength_ExpressionValidator() As WebControls.RegularExpressionValidator
            Dim ctrl As New WebControls.RegularExpressionValidator()
            AS_MaxLength_ExpressionValidator = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AS_MaxLength_ExpressionValidator"
            ctrl.ControlToValidate = "MaxLength"
            ctrl.Display = WebControls.ValidatorDisplay.None
            ctrl.ValidationExpression = "\b\d+\b"
            ctrl.ErrorMessage = "Please enter a positive integer value for Max Length - Alpha & Numerics Tab"
            Return ctrl
        End Function

        ''' <summary>
        ''' Required check for MinLength. Its message names the tab, because the field may be on a
        ''' tab that is hidden.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAS_MinLength_RequiredFieldValidator() As WebControls.RequiredFieldValidator
            Dim ctrl As New WebControls.RequiredFieldValidator()
            AS_MinLength_RequiredFieldValidator = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AS_MinLength_RequiredFieldValidator"
            ctrl.ControlToValidate = "MinLength"
            ctrl.Display = WebControls.ValidatorDisplay.None
            ctrl.ErrorMessage = "Min Length is a required field - Alpha & Numerics Tab"
            Return ctrl
        End Function

        ''' <summary>
        ''' Required check for MaxLength, with a tab-named message like the others.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAS_MaxLength_RequiredFieldValidator() As WebControls.RequiredFieldValidator
            Dim ctrl As New WebControls.RequiredFieldValidator()
            AS_MaxLength_RequiredFieldValidator = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AS_MaxLength_RequiredFieldValidator"
            ctrl.ControlToValidate = "MaxLength"
            ctrl.Display = WebControls.ValidatorDisplay.None
            ctrl.ErrorMessage = "Max Length is a required field - Alpha & Numerics Tab"
            Return ctrl
        End Function

        ''' <summary>
        ''' Digits-only check on NumberOfWords, which sits on the word-phrase tab.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlWP_NumberWords_RegularExpressionValidator() As WebControls.RegularExpressionValidator
            Dim ctrl As New WebControls.RegularExpressionValidator()
            WP_NumberWords_RegularExpressionValidator = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "WP_NumberWords_RegularExpressionValidator"
            ctrl.ControlToValidate = "NumberOfWords"
            ctrl.Display = WebControls.ValidatorDisplay.None
            ' Same digits-only rule. These word-phrase checks run on Generate and Save whether or
            ' not Include Word Phrases is ticked.
            ctrl.ValidationExpression = "\b\d+\b"
            ctrl.ErrorMessage = "Please enter a positive integer value for Number Of Words - Word Phrases Tab"
            Return ctrl
        End Function

        ''' <summary>
        ''' Digits-only check on MaxWordLength, despite the word Words in its ID.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlWP_MaximumWords_RegularExpressionValidator() As WebControls.RegularExpressionValidator
            Dim ctrl As New WebControls.RegularExpressionValidator()
            WP_MaximumWords_RegularExpressionValidator = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "WP_MaximumWords_RegularExpressionValidator"
            ctrl.ControlToValidate = "MaxWordLength"
            ctrl.Display = WebControls.ValidatorDisplay.None
            ctrl.ValidationExpression = "\b\d+\b"
            ctrl.ErrorMessage = "Please enter a positive integer value for Maximum Word Length - Word Phrases Tab"
            Return ctrl
        End Function

        ''' <summary>
        ''' Required check for NumberOfWords. Like every other validator here, it sets no
        ''' ValidationGroup.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlWP_NumberWords_RequiredFieldValidator() As WebControls.RequiredFieldValidator
            Dim ctrl As New WebControls.RequiredFieldValidator()
            WP_NumberWords_RequiredFieldValidator = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "WP_NumberWords_RequiredFieldValidator"
            ctrl.ControlToValidate = "NumberOfWords"
            ctrl.Display = WebControls.ValidatorDisplay.None
            ctrl.ErrorMessage = "Number Of Words is a required field - Word Phrases Tab"
            Return ctrl
        End Function

        ''' <summary>
        ''' Required check for MaxWordLength. It is the last of the ten validators added to the
        ''' form.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlWP_MaximumWords_RequiredFieldValidator() As WebControls.RequiredFieldValidator
            Dim ctrl As New WebControls.RequiredFieldValidator()
            WP_MaximumWords_RequiredFieldValidator = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "WP_MaximumWords_RequiredFieldValidator"
            ctrl.ControlToValidate = "MaxWordLength"
            ctrl.Display = WebControls.ValidatorDisplay.None
            ctrl.ErrorMessage = "Maximum Word Length is a required field - Word Phrases Tab"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the summary that gathers the messages of validators in the default group. No
        ''' HeaderText or DisplayMode is set, so the alert uses the control's defaults.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlValidationSummary1() As WebControls.ValidationSummary
            Dim ctrl As New WebControls.ValidationSummary()
            ValidationSummary1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ValidationSummary1"
            ' Errors are listed in a browser alert box, and nothing is written onto the page
            ' itself.
            ctrl.ShowMessageBox = True
            ctrl.ShowSummary = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds an empty div with the popupmessage class. Page code can reach it through the
        ''' PopUpMessage member.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPopUpMessage() As HtmlGenericControl
            ' The div is rendered with no content.
            Dim ctrl As New HtmlGenericControl("div")
            PopUpMessage = ctrl
            ctrl.ID = "PopUpMessage"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "popupmessage")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the server form that holds the script manager, the ajax manager, MainPanel, all
        ''' ten validators, the summary and the popup div. Postback controls must sit inside a
        ''' server form.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim ctrl As New HtmlForm()
            form1 = ctrl
            ctrl.ID = "form1"
            Dim scriptManager As RadScriptManager
            Dim numberWordsExpression, maximumWordsExpression As WebControls.RegularExpressionValidator
            Dim numberWordsRequired, maximumWordsRequired As WebControls.RequiredFieldValidator
            Dim summary As WebControls.ValidationSummary
            Dim popUp As HtmlGenericControl
            Dim ajaxManager As RadAjaxManager
            Dim panel As RadAjaxPanel
            Dim numberPasswordsExpression As WebControls.RegularExpressionValidator
            Dim numberPasswordsRequired As WebControls.RequiredFieldValidator
            Dim minLengthExpression, maxLengthExpression As WebControls.RegularExpressionValidator
            Dim minLengthRequired, maxLengthRequired As WebControls.RequiredFieldValidator
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
            ' The script manager is added first in the form, ahead of the ajax manager and the
            ' ajax panel that depend on it.
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "   <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            ' MainPanel holds all three tabs and both button rows. The validators and the summary
            ' sit outside it and find their fields only by the IDs in ControlToValidate.
            panel = __BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    </div>" & vbCrLf & "    "))
            ' The validators are added in pairs per field, in tab order: Generate, then
            ' alpha/special, then word phrases. The summary lists messages in the order the
            ' validators joined the page.
            numberPasswordsExpression = __BuildControlNumberPasswords_ExpressionValidator()
            parser.AddParsedSubObject(numberPasswordsExpression)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            numberPasswordsRequired = __BuildControlNumberPasswords_RequiredFieldValidator()
            parser.AddParsedSubObject(numberPasswordsRequired)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    " & vbCrLf & "    "))
            minLengthExpression = __BuildControlAS_MinLength_ExpressionsValidator()
            parser.AddParsedSubObject(minLengthExpression)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            maxLengthExpression = __BuildControlAS_MaxLength_ExpressionValidator()
            parser.AddParsedSubObject(maxLengthExpression)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            minLengthRequired = __BuildControlAS_MinLength_RequiredFieldValidator()
            parser.AddParsedSubObject(minLengthRequired)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            maxLengthRequired = __BuildControlAS_MaxLength_RequiredFieldValidator()
            parser.AddParsedSubObject(maxLengthRequired)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    "))
            numberWordsExpression = __BuildControlWP_NumberWords_RegularExpressionValidator()
            parser.AddParsedSubObject(numberWordsExpression)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            maximumWordsExpression = __BuildControlWP_MaximumWords_RegularExpressionValidator()
            parser.AddParsedSubObject(maximumWordsExpression)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            numberWordsRequired = __BuildControlWP_NumberWords_RequiredFieldValidator()
            parser.AddParsedSubObject(numberWordsRequired)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            maximumWordsRequired = __BuildControlWP_MaximumWords_RequiredFieldValidator()
            parser.AddParsedSubObject(maximumWordsRequired)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        " & vbCrLf & "    "))
            ' The summary is added after all ten validators.
            summary = __BuildControlValidationSummary1()
            parser.AddParsedSubObject(summary)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    "))
            ' The popup div is the form's last child, after the summary.
            popUp = __BuildControlPopUpMessage()
            parser.AddParsedSubObject(popUp)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & " "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the whole page tree: the doctype and opening html literal, then the head, the
        ''' body text, the form, and the closing tags. FrameworkInitialize calls it once for each
        ''' page instance.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(pageControl As passwords_generate_default_aspx)
            ' Always encrypts view state whatever the controls request. It is set before any
            ' control joins the tree.
            pageControl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' This runs before any control is created, so the request culture is already in place
            ' while the tree is built.
            InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = pageControl
            ' The doctype literal is the page's first child, so it renders before anything else. A
            ' full XHTML Transitional doctype puts browsers in standards mode.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            ' Closes the body and html tags opened by the earlier literals. The form is the only
            ' server control inside the body.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        ''' <summary>
        ''' The framework calls this early in the request, before Init, so the tree is in place
        ''' before any control event runs.
        ''' </summary>
        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The base call runs first, so the page's own framework setup is complete before the
            ' resource pointer and the tree are added.
            MyBase.FrameworkInitialize()
            ' The pointer must be set before the tree is built, because every
            ' CreateResourceBasedLiteralControl call inside the tree reads its markup from this
            ' resource.
            Me.SetStringResourcePointer(__stringResource, 0)
            ' File dependencies are registered after the tree is complete. Changes to the two
            ' files listed in the constructor are tracked for this page.
            __BuildControlTree(Me)
            AddWrappedFileDependencies(__fileDependencies)
        End Sub

        ''' <summary>
        ''' Returns a fixed constant for this page type. The framework includes the type hash in
        ''' view state validation, so changing it makes view state posted from earlier responses
        ''' fail to match.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 746542221
        End Function

        ''' <summary>
        ''' The override passes the request straight to the base class and adds no behaviour of its
        ''' own.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
