Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class preferences_default_aspx
        Inherits Global.preferences_default

        Private Shared initialized As Boolean
        Private Shared stringResource As Object
        Private Shared fileDependencies As Object

        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/preferences/Default.aspx"
            If Not initialized Then
                stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/preferences/Default.aspx"
                dependencies(1) = "~/preferences/default.aspx.vb"
                fileDependencies = GetWrappedFileDependencies(dependencies)
                initialized = True
            End If
            Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        Private Function BuildDocumentStartLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf &
                "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        End Function

        Private Function BuildStyleSheetLink() As HtmlLink
            Dim styleLink As New HtmlLink()
            styleLink.Href = "~/App_Themes/stylesheetv6.css"
            CType(styleLink, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(styleLink, IAttributeAccessor).SetAttribute("type", "text/css")
            Return styleLink
        End Function

        Private Function BuildScriptIncludesLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/cs_library.min.js""></script>" & vbCrLf &
                "<script src=""/App_JScript/jquery-1.8.2.min.js"" type=""text/javascript""></script>" & vbCrLf &
                "    ")
        End Function

        Private Function BuildPageTitleTextLiteral() As LiteralControl
            Return New LiteralControl("Passwordstate")
        End Function

        Private Function BuildPageTitle() As HtmlTitle
            Dim pageTitle As New HtmlTitle()
            Dim titleText As LiteralControl = BuildPageTitleTextLiteral()
            Dim parser As IParserAccessor = pageTitle
            parser.AddParsedSubObject(titleText)
            Return pageTitle
        End Function

        Private Function BuildRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf RenderRadCodeBlock1))
            Return codeBlock
        End Function

        Private Sub RenderRadCodeBlock1(ByVal writer As HtmlTextWriter, ByVal parameterContainer As Control)
            Me.WriteUTF8ResourceString(writer, 0, 1478, True)
            writer.Write(AuthenticationOption.ClientID)
            Me.WriteUTF8ResourceString(writer, 1478, 494, True)
        End Sub

        Private Function BuildHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim styleLink As HtmlLink = BuildStyleSheetLink()
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(styleLink)
            Dim scripts As LiteralControl = BuildScriptIncludesLiteral()
            parser.AddParsedSubObject(scripts)
            Dim pageTitle As HtmlTitle = BuildPageTitle()
            parser.AddParsedSubObject(pageTitle)
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock = BuildRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return head
        End Function

        Private Function BuildBodyStartLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        End Function

        Private Function BuildFormStartLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & "         ")
        End Function

        Private Function BuildRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim manager As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = manager
            manager.ID = "RadScriptManager1"
            Return manager
        End Function

        Private Function BuildAfterScriptManagerLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & "         ")
        End Function

        Private Function BuildTreeViewUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "RadTreeView1"
            updated.UpdatePanelHeight = Unit.Empty
            Return updated
        End Function

        Private Sub BuildTreeViewUpdatedControls(ByVal controls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim treeViewUpdate As Telerik.Web.UI.AjaxUpdatedControl = BuildTreeViewUpdate()
            controls.Add(treeViewUpdate)
        End Sub

        Private Function BuildTreeViewAjaxSetting() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "RadTreeView1"
            BuildTreeViewUpdatedControls(setting.UpdatedControls)
            Return setting
        End Function

        Private Function BuildSaveSaveButtonUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "SaveButton"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        Private Function BuildSaveSeparatePasswordUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "SeparatePassword"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        Private Sub BuildSaveUpdatedControls(ByVal controls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim saveButtonUpdate As Telerik.Web.UI.AjaxUpdatedControl = BuildSaveSaveButtonUpdate()
            controls.Add(saveButtonUpdate)
            Dim separatePasswordUpdate As Telerik.Web.UI.AjaxUpdatedControl = BuildSaveSeparatePasswordUpdate()
            controls.Add(separatePasswordUpdate)
        End Sub

        Private Function BuildSaveAjaxSetting() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "SaveButton"
            BuildSaveUpdatedControls(setting.UpdatedControls)
            Return setting
        End Function

        Private Function BuildGenerateSecretKeyUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "SecretKey"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        Private Function BuildGenerateBarcodeUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "RadBarcode1"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        Private Function BuildGenerateClearButtonUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "ClearButton"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        Private Function BuildGenerateGenerateButtonUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "GenerateButton"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        Private Function BuildGenerateAuthenticationOptionUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "AuthenticationOption"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        Private Sub BuildGenerateUpdatedControls(ByVal controls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim secretKeyUpdate As Telerik.Web.UI.AjaxUpdatedControl = BuildGenerateSecretKeyUpdate()
            controls.Add(secretKeyUpdate)
            Dim barcodeUpdate As Telerik.Web.UI.AjaxUpdatedControl = BuildGenerateBarcodeUpdate()
            controls.Add(barcodeUpdate)
            Dim clearButtonUpdate As Telerik.Web.UI.AjaxUpdatedControl = BuildGenerateClearButtonUpdate()
            controls.Add(clearButtonUpdate)
            Dim generateButtonUpdate As Telerik.Web.UI.AjaxUpdatedControl = BuildGenerateGenerateButtonUpdate()
            controls.Add(generateButtonUpdate)
            Dim authenticationOptionUpdate As Telerik.Web.UI.AjaxUpdatedControl = BuildGenerateAuthenticationOptionUpdate()
            controls.Add(authenticationOptionUpdate)
        End Sub

        Private Function BuildGenerateAjaxSetting() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "GenerateButton"
            BuildGenerateUpdatedControls(setting.UpdatedControls)
            Return setting
        End Function

        Private Function BuildClearSecretKeyUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "SecretKey"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        Private Function BuildClearBarcodeUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "RadBarcode1"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        Private Function BuildClearClearButtonUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "ClearButton"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        Private Function BuildClearShowButtonUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "ShowButton"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        Private Function BuildClearGenerateButtonUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "GenerateButton"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        Private Function BuildClearAuthenticationOptionUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "AuthenticationOption"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        Private Sub BuildClearUpdatedControls(ByVal controls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim secretKeyUpdate As Telerik.Web.UI.AjaxUpdatedControl = BuildClearSecretKeyUpdate()
            controls.Add(secretKeyUpdate)
            Dim barcodeUpdate As Telerik.Web.UI.AjaxUpdatedControl = BuildClearBarcodeUpdate()
            controls.Add(barcodeUpdate)
            Dim clearButtonUpdate As Telerik.Web.UI.AjaxUpdatedControl = BuildClearClearButtonUpdate()
            controls.Add(clearButtonUpdate)
            Dim showButtonUpdate As Telerik.Web.UI.AjaxUpdatedControl = BuildClearShowButtonUpdate()
            controls.Add(showButtonUpdate)
            Dim generateButtonUpdate As Telerik.Web.UI.AjaxUpdatedControl = BuildClearGenerateButtonUpdate()
            controls.Add(generateButtonUpdate)
            Dim authenticationOptionUpdate As Telerik.Web.UI.AjaxUpdatedControl = BuildClearAuthenticationOptionUpdate()
            controls.Add(authenticationOptionUpdate)
        End Sub

        Private Function BuildClearAjaxSetting() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "ClearButton"
            BuildClearUpdatedControls(setting.UpdatedControls)
            Return setting
        End Function

        Private Function BuildShowSecretKeyUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "SecretKey"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        Private Function BuildShowBarcodeUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "RadBarcode1"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        Private Function BuildShowClearButtonUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "ClearButton"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        Private Function BuildShowShowButtonUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "ShowButton"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        Private Function BuildShowGenerateButtonUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "GenerateButton"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        Private Sub BuildShowUpdatedControls(ByVal controls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim secretKeyUpdate As Telerik.Web.UI.AjaxUpdatedControl = BuildShowSecretKeyUpdate()
            controls.Add(secretKeyUpdate)
            Dim barcodeUpdate As Telerik.Web.UI.AjaxUpdatedControl = BuildShowBarcodeUpdate()
            controls.Add(barcodeUpdate)
            Dim clearButtonUpdate As Telerik.Web.UI.AjaxUpdatedControl = BuildShowClearButtonUpdate()
            controls.Add(clearButtonUpdate)
            Dim showButtonUpdate As Telerik.Web.UI.AjaxUpdatedControl = BuildShowShowButtonUpdate()
            controls.Add(showButtonUpdate)
            Dim generateButtonUpdate As Telerik.Web.UI.AjaxUpdatedControl = BuildShowGenerateButtonUpdate()
            controls.Add(generateButtonUpdate)
        End Sub

        Private Function BuildShowAjaxSetting() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "ShowButton"
            BuildShowUpdatedControls(setting.UpdatedControls)
            Return setting
        End Function

        Private Sub BuildAjaxSettings(ByVal settings As Telerik.Web.UI.AjaxSettingsCollection)
            Dim treeViewSetting As Telerik.Web.UI.AjaxSetting = BuildTreeViewAjaxSetting()
            settings.Add(treeViewSetting)
            Dim saveSetting As Telerik.Web.UI.AjaxSetting = BuildSaveAjaxSetting()
            settings.Add(saveSetting)
            Dim generateSetting As Telerik.Web.UI.AjaxSetting = BuildGenerateAjaxSetting()
            settings.Add(generateSetting)
            Dim clearSetting As Telerik.Web.UI.AjaxSetting = BuildClearAjaxSetting()
            settings.Add(clearSetting)
            Dim showSetting As Telerik.Web.UI.AjaxSetting = BuildShowAjaxSetting()
            settings.Add(showSetting)
        End Sub

        Private Function BuildRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim manager As New Telerik.Web.UI.RadAjaxManager()
            RadAjaxManager1 = manager
            manager.ApplyStyleSheetSkin(Me)
            manager.ID = "RadAjaxManager1"
            BuildAjaxSettings(manager.AjaxSettings)
            Return manager
        End Function

        Private Function BuildOuterContainerLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & vbCrLf &
                "    <div id=""outerPageContainer"" class=""outerPageContainer"">    " & vbCrLf & vbCrLf &
                "        ")
        End Function

        Private Function BuildInnerContainerLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "            <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf &
                "                <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf &
                "                <div class=""title"">" & vbCrLf &
                "                    ")
        End Function

        Private Function BuildImage1() As Image
            Dim img As New Image()
            Image1 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image1"
            img.ImageUrl = "~/images/black-system-settings-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        Private Function BuildIntroductionLiteral() As LiteralControl
            Return New LiteralControl("&nbsp;Preferences</div>" & vbCrLf &
                "                <div class=""line"" style=""width: 150px;"">" & vbCrLf &
                "                </div>" & vbCrLf &
                "                <br />" & vbCrLf &
                "                To modify your preferences for Passwordstate, please make changes in the relevant tabs below, then click on the 'Save' button." & vbCrLf &
                "                <br /><br />" & vbCrLf & vbCrLf &
                "                ")
        End Function

        Private Function BuildPolicyLabelStartLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & "                    ")
        End Function

        Private Function BuildImage2() As Image
            Dim img As New Image()
            Image2 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image2"
            img.ImageUrl = "~/images/red-info-16.png"
            img.ImageAlign = ImageAlign.AbsBottom
            Return img
        End Function

        Private Function BuildPolicyLabelTextLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "                    &nbsp;Please note your Security Administrators of Passwordstate have set various preferences for you, which cannot be changed." & vbCrLf &
                "                    <br /><br />" & vbCrLf &
                "                ")
        End Function

        Private Function BuildUserAccountPolicyLabel() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            UserAccountPolicyLabel = div
            div.ID = "UserAccountPolicyLabel"
            div.Visible = False
            Dim startText As LiteralControl = BuildPolicyLabelStartLiteral()
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(startText)
            Dim img As Image = BuildImage2()
            parser.AddParsedSubObject(img)
            Dim labelText As LiteralControl = BuildPolicyLabelTextLiteral()
            parser.AddParsedSubObject(labelText)
            Return div
        End Function

        Private Function BuildBeforeTabStripLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & vbCrLf & "                 ")
        End Function

        Private Function BuildHomePageTab() As Telerik.Web.UI.RadTab
            Dim tab As New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Home Page"
            Return tab
        End Function

        Private Function BuildMiscellaneousTab() As Telerik.Web.UI.RadTab
            Dim tab As New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Miscellaneous"
            Return tab
        End Function

        Private Function BuildNotificationsTab() As Telerik.Web.UI.RadTab
            Dim tab As New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Email Notifications"
            Return tab
        End Function

        Private Function BuildAuthenticationOptionsTab() As Telerik.Web.UI.RadTab
            Dim tab As New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Authentication Options"
            Return tab
        End Function

        Private Sub BuildTabs(ByVal tabs As Telerik.Web.UI.RadTabCollection)
            Dim homeTab As Telerik.Web.UI.RadTab = BuildHomePageTab()
            tabs.Add(homeTab)
            Dim miscellaneousTab As Telerik.Web.UI.RadTab = BuildMiscellaneousTab()
            tabs.Add(miscellaneousTab)
            Dim notificationsTab As Telerik.Web.UI.RadTab = BuildNotificationsTab()
            tabs.Add(notificationsTab)
            Dim authenticationTab As Telerik.Web.UI.RadTab = BuildAuthenticationOptionsTab()
            tabs.Add(authenticationTab)
        End Sub

        Private Function BuildRadTabStrip1() As Telerik.Web.UI.RadTabStrip
            Dim tabStrip As New Telerik.Web.UI.RadTabStrip()
            RadTabStrip1 = tabStrip
            tabStrip.ApplyStyleSheetSkin(Me)
            tabStrip.ID = "RadTabStrip1"
            tabStrip.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
            tabStrip.Width = New Unit(829, UnitType.Pixel)
            tabStrip.SelectedIndex = 0
            tabStrip.MultiPageID = "RadMultiPage1"
            tabStrip.Skin = "Metro"
            tabStrip.CausesValidation = False
            BuildTabs(tabStrip.Tabs)
            Return tabStrip
        End Function

        Private Function BuildBeforeMultiPageLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "                        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf &
                "                        ")
        End Function

        Private Function BuildHomePageStartLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & vbCrLf &
                "                        <!-- Beginning of Home Page Tab -->" & vbCrLf & vbCrLf &
                "                            ")
        End Function

        Private Function BuildHomePageIntroLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "                                <div style=""padding: 15px;"">" & vbCrLf &
                "                                   Please select which of the Password Lists below you would like to make your default Home Page in Passwordstate." & vbCrLf &
                "                                   " & vbCrLf &
                "                                   <div style=""padding-top: 20px;"">" & vbCrLf &
                "                                   ")
        End Function

        Private Function BuildTreeNodeBinding() As Telerik.Web.UI.RadTreeNodeBinding
            Return New Telerik.Web.UI.RadTreeNodeBinding()
        End Function

        Private Sub BuildTreeViewDataBindings(ByVal bindings As Telerik.Web.UI.RadTreeNodeBindingCollection)
            Dim binding As Telerik.Web.UI.RadTreeNodeBinding = BuildTreeNodeBinding()
            bindings.Add(binding)
        End Sub

        Private Function BuildRadTreeView1() As Telerik.Web.UI.RadTreeView
            Dim tree As New Telerik.Web.UI.RadTreeView()
            RadTreeView1 = tree
            tree.ApplyStyleSheetSkin(Me)
            tree.ID = "RadTreeView1"
            tree.Skin = "Metro"
            tree.EnableDragAndDrop = False
            tree.EnableDragAndDropBetweenNodes = False
            tree.Height = New Unit(320, UnitType.Pixel)
            Dim fontNames(3) As String
            fontNames(0) = "'Segoe UI'"
            fontNames(1) = "Tahoma"
            fontNames(2) = "arial"
            fontNames(3) = "sans-serif"
            tree.Font.Names = fontNames
            tree.Font.Size = New FontUnit(New Unit(13, UnitType.Pixel))
            CType(tree, IAttributeAccessor).SetAttribute("Style", "border: 1px solid #CBE7F5;")
            BuildTreeViewDataBindings(tree.DataBindings)
            Return tree
        End Function

        Private Function BuildHomePageEndLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "                                    </div>" & vbCrLf &
                "                                    " & vbCrLf &
                "                                </div>" & vbCrLf &
                "                            ")
        End Function

        Private Function BuildHomePage() As Telerik.Web.UI.RadPageView
            Dim view As New Telerik.Web.UI.RadPageView()
            HomePage = view
            view.ApplyStyleSheetSkin(Me)
            view.ID = "HomePage"
            Dim introText As LiteralControl = BuildHomePageIntroLiteral()
            Dim parser As IParserAccessor = view
            parser.AddParsedSubObject(introText)
            Dim tree As Telerik.Web.UI.RadTreeView = BuildRadTreeView1()
            parser.AddParsedSubObject(tree)
            Dim endText As LiteralControl = BuildHomePageEndLiteral()
            parser.AddParsedSubObject(endText)
            Return view
        End Function

        Private Function BuildMiscellaneousStartLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & vbCrLf &
                "                        <!-- End of Home Page Tab -->" & vbCrLf & vbCrLf &
                "                        <!-- Beginning of Miscellaneous Tab -->" & vbCrLf &
                "                            ")
        End Function

        Private Function BuildMiscellaneousIntroLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "                            <div style=""padding: 15px;"">" & vbCrLf &
                "                                Please select which of the following miscellaneous options within Passwordstate you would like to enable." & vbCrLf &
                "                                <br /><br /><br />" & vbCrLf & vbCrLf &
                "                                <strong>Password Visibility on Add/View/Edit Pages:</strong>&nbsp;")
        End Function

        Private Function BuildPasswordVisibilityAlert() As Image
            Dim img As New Image()
            PasswordVisibilityAlert = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "PasswordVisibilityAlert"
            img.ImageUrl = "~/images/red-info-16.png"
            img.ImageAlign = ImageAlign.AbsBottom
            img.Visible = False
            img.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Return img
        End Function

        Private Function BuildAfterPasswordVisibilityAlertLiteral() As LiteralControl
            Return New LiteralControl("<br />" & vbCrLf & "                                ")
        End Function

        Private Function BuildPasswordVisibleItem() As ListItem
            Dim item As New ListItem()
            item.Value = "True"
            item.Selected = True
            item.Text = "Visible"
            Return item
        End Function

        Private Function BuildPasswordMaskItem() As ListItem
            Dim item As New ListItem()
            item.Value = "False"
            item.Text = "Mask"
            Return item
        End Function

        Private Sub BuildPasswordVisibilityItems(ByVal items As ListItemCollection)
            Dim visibleItem As ListItem = BuildPasswordVisibleItem()
            items.Add(visibleItem)
            Dim maskItem As ListItem = BuildPasswordMaskItem()
            items.Add(maskItem)
        End Sub

        Private Function BuildRadioButtonList1() As RadioButtonList
            Dim radios As New RadioButtonList()
            RadioButtonList1 = radios
            radios.ApplyStyleSheetSkin(Me)
            radios.ID = "RadioButtonList1"
            radios.RepeatDirection = RepeatDirection.Horizontal
            BuildPasswordVisibilityItems(radios.Items)
            Return radios
        End Function

        Private Function BuildBeforeLabel1Literal() As LiteralControl
            Return New LiteralControl(vbCrLf & vbCrLf &
                "                                <br /><br />" & vbCrLf & vbCrLf &
                "                                <strong>")
        End Function

        Private Function BuildLabel1() As Label
            Dim lbl As New Label()
            Label1 = lbl
            lbl.ApplyStyleSheetSkin(Me)
            lbl.ID = "Label1"
            lbl.Text = "Auto Generate New Password When Adding a New Record:"
            Return lbl
        End Function

        Private Function BuildAfterLabel1Literal() As LiteralControl
            Return New LiteralControl("</strong>&nbsp;")
        End Function

        Private Function BuildAutoGeneratePasswordAlert() As Image
            Dim img As New Image()
            AutoGeneratePasswordAlert = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "AutoGeneratePasswordAlert"
            img.ImageUrl = "~/images/red-info-16.png"
            img.ImageAlign = ImageAlign.AbsBottom
            img.Visible = False
            img.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Return img
        End Function

        Private Function BuildAfterAutoGeneratePasswordAlertLiteral() As LiteralControl
            Return New LiteralControl("<br />" & vbCrLf & "                                ")
        End Function

        Private Function BuildAutoGenerateYesItem() As ListItem
            Dim item As New ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        Private Function BuildAutoGenerateNoItem() As ListItem
            Dim item As New ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        Private Sub BuildAutoGenerateItems(ByVal items As ListItemCollection)
            Dim yesItem As ListItem = BuildAutoGenerateYesItem()
            items.Add(yesItem)
            Dim noItem As ListItem = BuildAutoGenerateNoItem()
            items.Add(noItem)
        End Sub

        Private Function BuildAutoGenerateRadio() As RadioButtonList
            Dim radios As New RadioButtonList()
            AutoGenerateRadio = radios
            radios.ApplyStyleSheetSkin(Me)
            radios.ID = "AutoGenerateRadio"
            radios.RepeatDirection = RepeatDirection.Horizontal
            BuildAutoGenerateItems(radios.Items)
            Return radios
        End Function

        Private Function BuildBeforeLabel5Literal() As LiteralControl
            Return New LiteralControl(vbCrLf & vbCrLf &
                "                                <br /><br />" & vbCrLf & vbCrLf &
                "                                <strong>")
        End Function

        Private Function BuildLabel5() As Label
            Dim lbl As New Label()
            Label5 = lbl
            lbl.ApplyStyleSheetSkin(Me)
            lbl.ID = "Label5"
            lbl.Text = "Enable Search Criteria Stickiness Across Password Screens:"
            Return lbl
        End Function

        Private Function BuildAfterLabel5Literal() As LiteralControl
            Return New LiteralControl("</strong>&nbsp;")
        End Function

        Private Function BuildEnableSearchStickinessAlert() As Image
            Dim img As New Image()
            EnableSearchStickinessAlert = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "EnableSearchStickinessAlert"
            img.ImageUrl = "~/images/red-info-16.png"
            img.ImageAlign = ImageAlign.AbsBottom
            img.Visible = False
            img.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Return img
        End Function

        Private Function BuildAfterEnableSearchStickinessAlertLiteral() As LiteralControl
            Return New LiteralControl("<br />" & vbCrLf & "                                ")
        End Function

        Private Function BuildSearchStickinessYesItem() As ListItem
            Dim item As New ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        Private Function BuildSearchStickinessNoItem() As ListItem
            Dim item As New ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        Private Sub BuildSearchStickinessItems(ByVal items As ListItemCollection)
            Dim yesItem As ListItem = BuildSearchStickinessYesItem()
            items.Add(yesItem)
            Dim noItem As ListItem = BuildSearchStickinessNoItem()
            items.Add(noItem)
        End Sub

        Private Function BuildEnableSearchStickiness() As RadioButtonList
            Dim radios As New RadioButtonList()
            EnableSearchStickiness = radios
            radios.ApplyStyleSheetSkin(Me)
            radios.ID = "EnableSearchStickiness"
            radios.RepeatDirection = RepeatDirection.Horizontal
            BuildSearchStickinessItems(radios.Items)
            Return radios
        End Function

        Private Function BuildBeforeLabel2Literal() As LiteralControl
            Return New LiteralControl(vbCrLf & vbCrLf &
                "                                <br /><br />" & vbCrLf & vbCrLf &
                "                                <strong>")
        End Function

        Private Function BuildLabel2() As Label
            Dim lbl As New Label()
            Label2 = lbl
            lbl.ApplyStyleSheetSkin(Me)
            lbl.ID = "Label2"
            lbl.Text = "Show the 'Actions' toolbar on the Passwords pages at the:"
            Return lbl
        End Function

        Private Function BuildAfterLabel2Literal() As LiteralControl
            Return New LiteralControl("</strong>&nbsp;")
        End Function

        Private Function BuildShowActionsToolbarAlert() As Image
            Dim img As New Image()
            ShowActionsToolbarAlert = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "ShowActionsToolbarAlert"
            img.ImageUrl = "~/images/red-info-16.png"
            img.ImageAlign = ImageAlign.AbsBottom
            img.Visible = False
            img.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Return img
        End Function

        Private Function BuildAfterShowActionsToolbarAlertLiteral() As LiteralControl
            Return New LiteralControl("<br />" & vbCrLf & "                                ")
        End Function

        Private Function BuildToolbarBottomItem() As ListItem
            Dim item As New ListItem()
            item.Value = "1"
            item.Selected = True
            item.Text = "Bottom"
            Return item
        End Function

        Private Function BuildToolbarTopItem() As ListItem
            Dim item As New ListItem()
            item.Value = "2"
            item.Text = "Top"
            Return item
        End Function

        Private Function BuildToolbarBottomAndTopItem() As ListItem
            Dim item As New ListItem()
            item.Value = "3"
            item.Text = "Bottom & Top"
            Return item
        End Function

        Private Sub BuildToolbarItems(ByVal items As ListItemCollection)
            Dim bottomItem As ListItem = BuildToolbarBottomItem()
            items.Add(bottomItem)
            Dim topItem As ListItem = BuildToolbarTopItem()
            items.Add(topItem)
            Dim bothItem As ListItem = BuildToolbarBottomAndTopItem()
            items.Add(bothItem)
        End Sub

        Private Function BuildShowActionsToolbar() As RadioButtonList
            Dim radios As New RadioButtonList()
            ShowActionsToolbar = radios
            radios.ApplyStyleSheetSkin(Me)
            radios.ID = "ShowActionsToolbar"
            radios.RepeatDirection = RepeatDirection.Horizontal
            BuildToolbarItems(radios.Items)
            Return radios
        End Function

        Private Function BuildBeforeLabel6Literal() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "                                " & vbCrLf &
                "                                <br /><br />" & vbCrLf & vbCrLf &
                "                                <strong>")
        End Function

        Private Function BuildLabel6() As Label
            Dim lbl As New Label()
            Label6 = lbl
            lbl.ApplyStyleSheetSkin(Me)
            lbl.ID = "Label6"
            lbl.Text = "Expand bottom Navigation Menu items by:"
            Return lbl
        End Function

        Private Function BuildAfterLabel6Literal() As LiteralControl
            Return New LiteralControl("</strong>&nbsp;")
        End Function

        Private Function BuildClickToOpenNavMenuAlert() As Image
            Dim img As New Image()
            ClickToOpenNavMenuAlert = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "ClickToOpenNavMenuAlert"
            img.ImageUrl = "~/images/red-info-16.png"
            img.ImageAlign = ImageAlign.AbsBottom
            img.Visible = False
            img.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Return img
        End Function

        Private Function BuildAfterClickToOpenNavMenuAlertLiteral() As LiteralControl
            Return New LiteralControl("<br />" & vbCrLf & "                                ")
        End Function

        Private Function BuildNavMenuHoverItem() As ListItem
            Dim item As New ListItem()
            item.Value = "False"
            item.Selected = True
            item.Text = "Hovering over it"
            Return item
        End Function

        Private Function BuildNavMenuClickItem() As ListItem
            Dim item As New ListItem()
            item.Value = "True"
            item.Text = "Clicking on it"
            Return item
        End Function

        Private Sub BuildNavMenuItems(ByVal items As ListItemCollection)
            Dim hoverItem As ListItem = BuildNavMenuHoverItem()
            items.Add(hoverItem)
            Dim clickItem As ListItem = BuildNavMenuClickItem()
            items.Add(clickItem)
        End Sub

        Private Function BuildClickToOpenNavMenu() As RadioButtonList
            Dim radios As New RadioButtonList()
            ClickToOpenNavMenu = radios
            radios.ApplyStyleSheetSkin(Me)
            radios.ID = "ClickToOpenNavMenu"
            radios.RepeatDirection = RepeatDirection.Horizontal
            BuildNavMenuItems(radios.Items)
            Return radios
        End Function

        Private Function BuildBeforeLabel3Literal() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "                                " & vbCrLf &
                "                                <br /><br />" & vbCrLf &
                "                                " & vbCrLf &
                "                                <strong>")
        End Function

        Private Function BuildLabel3() As Label
            Dim lbl As New Label()
            Label3 = lbl
            lbl.ApplyStyleSheetSkin(Me)
            lbl.ID = "Label3"
            lbl.Text = "When creating new Shared Password Lists, base the settings and permissions on the following Template:"
            Return lbl
        End Function

        Private Function BuildAfterLabel3Literal() As LiteralControl
            Return New LiteralControl("</strong>&nbsp;")
        End Function

        Private Function BuildUsingSysteWideTemplate() As Image
            Dim img As New Image()
            UsingSysteWideTemplate = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "UsingSysteWideTemplate"
            img.ImageUrl = "~/images/red-info-16.png"
            img.ImageAlign = ImageAlign.AbsBottom
            img.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Return img
        End Function

        Private Function BuildAfterUsingSysteWideTemplateLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & "                                ")
        End Function

        Private Function BuildNoTemplateItem() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Do not use template"
            item.Font.Italic = True
            item.Value = "0"
            Return item
        End Function

        Private Function BuildTemplateSeparatorItem() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = ""
            item.IsSeparator = True
            Return item
        End Function

        Private Sub BuildTemplateItems(ByVal items As Telerik.Web.UI.RadComboBoxItemCollection)
            Dim noTemplateItem As Telerik.Web.UI.RadComboBoxItem = BuildNoTemplateItem()
            items.Add(noTemplateItem)
            Dim separatorItem As Telerik.Web.UI.RadComboBoxItem = BuildTemplateSeparatorItem()
            items.Add(separatorItem)
        End Sub

        Private Function BuildDefaultPasswordListTemplate() As Telerik.Web.UI.RadComboBox
            Dim combo As New Telerik.Web.UI.RadComboBox()
            DefaultPasswordListTemplate = combo
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "DefaultPasswordListTemplate"
            combo.Skin = "Metro"
            combo.Width = New Unit(420, UnitType.Pixel)
            combo.AutoPostBack = True
            combo.CausesValidation = False
            combo.MaxHeight = New Unit(300, UnitType.Pixel)
            CType(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
            BuildTemplateItems(combo.Items)
            Return combo
        End Function

        Private Function BuildBeforeLocaleLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "                                " & vbCrLf &
                "                                <br /><br /><br />" & vbCrLf & vbCrLf &
                "                                " & vbCrLf &
                "                                <strong>Locale (Date Format):</strong>&nbsp;")
        End Function

        Private Function BuildLocaleAlert() As Image
            Dim img As New Image()
            LocaleAlert = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "LocaleAlert"
            img.ImageUrl = "~/images/red-info-16.png"
            img.ImageAlign = ImageAlign.AbsBottom
            img.Visible = False
            img.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Return img
        End Function

        Private Function BuildAfterLocaleAlertLiteral() As LiteralControl
            Return New LiteralControl("<br />" & vbCrLf & "                                ")
        End Function

        Private Function BuildLocaleComboBox() As Telerik.Web.UI.RadComboBox
            Dim combo As New Telerik.Web.UI.RadComboBox()
            LocaleComboBox = combo
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "LocaleComboBox"
            combo.Skin = "Metro"
            combo.Width = New Unit(420, UnitType.Pixel)
            combo.MaxHeight = New Unit(300, UnitType.Pixel)
            combo.Sort = Telerik.Web.UI.RadComboBoxSort.Ascending
            CType(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
            Return combo
        End Function

        Private Function BuildMiscellaneousEndLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "                            </div>                                                        " & vbCrLf &
                "                            ")
        End Function

        Private Function BuildMiscellaneousPage() As Telerik.Web.UI.RadPageView
            Dim view As New Telerik.Web.UI.RadPageView()
            MiscellaneousPage = view
            view.ApplyStyleSheetSkin(Me)
            view.ID = "MiscellaneousPage"
            Dim introText As LiteralControl = BuildMiscellaneousIntroLiteral()
            Dim parser As IParserAccessor = view
            parser.AddParsedSubObject(introText)
            parser.AddParsedSubObject(BuildPasswordVisibilityAlert())
            parser.AddParsedSubObject(BuildAfterPasswordVisibilityAlertLiteral())
            parser.AddParsedSubObject(BuildRadioButtonList1())
            parser.AddParsedSubObject(BuildBeforeLabel1Literal())
            parser.AddParsedSubObject(BuildLabel1())
            parser.AddParsedSubObject(BuildAfterLabel1Literal())
            parser.AddParsedSubObject(BuildAutoGeneratePasswordAlert())
            parser.AddParsedSubObject(BuildAfterAutoGeneratePasswordAlertLiteral())
            parser.AddParsedSubObject(BuildAutoGenerateRadio())
            parser.AddParsedSubObject(BuildBeforeLabel5Literal())
            parser.AddParsedSubObject(BuildLabel5())
            parser.AddParsedSubObject(BuildAfterLabel5Literal())
            parser.AddParsedSubObject(BuildEnableSearchStickinessAlert())
            parser.AddParsedSubObject(BuildAfterEnableSearchStickinessAlertLiteral())
            parser.AddParsedSubObject(BuildEnableSearchStickiness())
            parser.AddParsedSubObject(BuildBeforeLabel2Literal())
            parser.AddParsedSubObject(BuildLabel2())
            parser.AddParsedSubObject(BuildAfterLabel2Literal())
            parser.AddParsedSubObject(BuildShowActionsToolbarAlert())
            parser.AddParsedSubObject(BuildAfterShowActionsToolbarAlertLiteral())
            parser.AddParsedSubObject(BuildShowActionsToolbar())
            parser.AddParsedSubObject(BuildBeforeLabel6Literal())
            parser.AddParsedSubObject(BuildLabel6())
            parser.AddParsedSubObject(BuildAfterLabel6Literal())
            parser.AddParsedSubObject(BuildClickToOpenNavMenuAlert())
            parser.AddParsedSubObject(BuildAfterClickToOpenNavMenuAlertLiteral())
            parser.AddParsedSubObject(BuildClickToOpenNavMenu())
            parser.AddParsedSubObject(BuildBeforeLabel3Literal())
            parser.AddParsedSubObject(BuildLabel3())
            parser.AddParsedSubObject(BuildAfterLabel3Literal())
            parser.AddParsedSubObject(BuildUsingSysteWideTemplate())
            parser.AddParsedSubObject(BuildAfterUsingSysteWideTemplateLiteral())
            parser.AddParsedSubObject(BuildDefaultPasswordListTemplate())
            parser.AddParsedSubObject(BuildBeforeLocaleLiteral())
            parser.AddParsedSubObject(BuildLocaleAlert())
            parser.AddParsedSubObject(BuildAfterLocaleAlertLiteral())
            parser.AddParsedSubObject(BuildLocaleComboBox())
            parser.AddParsedSubObject(BuildMiscellaneousEndLiteral())
            Return view
        End Function

        Private Function BuildNotificationsStartLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & vbCrLf &
                "                        <!-- End of Miscellaneous Tab -->" & vbCrLf & vbCrLf &
                "                        <!-- Beginning of Notifications Tab -->" & vbCrLf &
                "                            ")
        End Function

        Private Function BuildNotificationsIntroLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "                                " & vbCrLf &
                "                                <div style=""padding: 15px;"">" & vbCrLf &
                "                                   Please select which options you would like to receive notifications for in Passwordstate." & vbCrLf &
                "                                   <br /><br /><br />" & vbCrLf &
                "                                    " & vbCrLf &
                "                                    <strong>Send me email notifications for the following events:</strong>&nbsp;")
        End Function

        Private Function BuildNotificationAlert() As Image
            Dim img As New Image()
            NotificationAlert = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "NotificationAlert"
            img.ImageUrl = "~/images/red-info-16.png"
            img.ImageAlign = ImageAlign.AbsBottom
            img.Visible = False
            img.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Return img
        End Function

        Private Function BuildAfterNotificationAlertLiteral() As LiteralControl
            Return New LiteralControl("&nbsp;" & vbCrLf & "                                    ")
        End Function

        Private Function BuildNotificationsButton() As Telerik.Web.UI.RadButton
            Dim button As New Telerik.Web.UI.RadButton()
            NotificationsButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "NotificationsButton"
            button.Skin = "Metro"
            button.Text = "Choose Email Notifications"
            CType(button, IAttributeAccessor).SetAttribute("style", "vertical-align: baseline;")
            Return button
        End Function

        Private Function BuildDailyAuditReportLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "                                    <br /><br /><br />" & vbCrLf & vbCrLf &
                "                                    <strong>Email Me a Daily Audit Report:</strong>&nbsp;")
        End Function

        Private Function BuildReceiveDailyAuditReportAlert() As Image
            Dim img As New Image()
            ReceiveDailyAuditReportAlert = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "ReceiveDailyAuditReportAlert"
            img.ImageUrl = "~/images/red-info-16.png"
            img.ImageAlign = ImageAlign.AbsBottom
            img.Visible = False
            img.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Return img
        End Function

        Private Function BuildDailyAuditReportNoteLiteral() As LiteralControl
            Return New LiteralControl("<br />" & vbCrLf &
                "                                    (Only Password List Administrators and Security Administrators will receive this report)<br />" & vbCrLf &
                "                                    ")
        End Function

        Private Function BuildDailyAuditReportYesItem() As ListItem
            Dim item As New ListItem()
            item.Value = "True"
            item.Selected = True
            item.Text = "Yes"
            Return item
        End Function

        Private Function BuildDailyAuditReportNoItem() As ListItem
            Dim item As New ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        Private Sub BuildDailyAuditReportItems(ByVal items As ListItemCollection)
            Dim yesItem As ListItem = BuildDailyAuditReportYesItem()
            items.Add(yesItem)
            Dim noItem As ListItem = BuildDailyAuditReportNoItem()
            items.Add(noItem)
        End Sub

        Private Function BuildReceiveDailyAuditReport() As RadioButtonList
            Dim radios As New RadioButtonList()
            ReceiveDailyAuditReport = radios
            radios.ApplyStyleSheetSkin(Me)
            radios.ID = "ReceiveDailyAuditReport"
            radios.RepeatDirection = RepeatDirection.Horizontal
            BuildDailyAuditReportItems(radios.Items)
            Return radios
        End Function

        Private Function BuildExpiringPasswordsLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "                                    <br /><br />" & vbCrLf &
                "                                    " & vbCrLf &
                "                                    <strong>Email Me Expiring Passwords Report:</strong>&nbsp;")
        End Function

        Private Function BuildExpiringPasswordsAlert() As Image
            Dim img As New Image()
            ExpiringPasswordsAlert = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "ExpiringPasswordsAlert"
            img.ImageUrl = "~/images/red-info-16.png"
            img.ImageAlign = ImageAlign.AbsBottom
            img.Visible = False
            img.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Return img
        End Function

        Private Function BuildAfterExpiringPasswordsAlertLiteral() As LiteralControl
            Return New LiteralControl("<br />" & vbCrLf & "                                    ")
        End Function

        Private Function BuildExpiringPasswordsYesItem() As ListItem
            Dim item As New ListItem()
            item.Value = "True"
            item.Selected = True
            item.Text = "Yes"
            Return item
        End Function

        Private Function BuildExpiringPasswordsNoItem() As ListItem
            Dim item As New ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        Private Sub BuildExpiringPasswordsItems(ByVal items As ListItemCollection)
            Dim yesItem As ListItem = BuildExpiringPasswordsYesItem()
            items.Add(yesItem)
            Dim noItem As ListItem = BuildExpiringPasswordsNoItem()
            items.Add(noItem)
        End Sub

        Private Function BuildRadioButtonList3() As RadioButtonList
            Dim radios As New RadioButtonList()
            RadioButtonList3 = radios
            radios.ApplyStyleSheetSkin(Me)
            radios.ID = "RadioButtonList3"
            radios.RepeatDirection = RepeatDirection.Horizontal
            CType(radios, IAttributeAccessor).SetAttribute("onclick", "showHideReportFrequency();")
            BuildExpiringPasswordsItems(radios.Items)
            Return radios
        End Function

        Private Function BuildBeforeReportFrequencyLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "                                                                        " & vbCrLf &
                "                                    ")
        End Function

        Private Function BuildReportFrequencyStartLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "                                        <br /><br />" & vbCrLf &
                "                                        <strong>Expiring Passwords Report Frequency:</strong>" & vbCrLf &
                "                                        ")
        End Function

        Private Function BuildRadComboBox2() As Telerik.Web.UI.RadComboBox
            Dim combo As New Telerik.Web.UI.RadComboBox()
            RadComboBox2 = combo
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "RadComboBox2"
            combo.Skin = "Metro"
            combo.Width = New Unit(200, UnitType.Pixel)
            Return combo
        End Function

        Private Function BuildReportFrequencyEndLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & "                                    ")
        End Function

        Private Function BuildReportFrequency() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            ReportFrequency = div
            div.ID = "ReportFrequency"
            CType(div, IAttributeAccessor).SetAttribute("style", "display: block; vertical-align: top;")
            Dim startText As LiteralControl = BuildReportFrequencyStartLiteral()
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(startText)
            Dim combo As Telerik.Web.UI.RadComboBox = BuildRadComboBox2()
            parser.AddParsedSubObject(combo)
            Dim endText As LiteralControl = BuildReportFrequencyEndLiteral()
            parser.AddParsedSubObject(endText)
            Return div
        End Function

        Private Function BuildNotificationsEndLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "                                </div>" & vbCrLf & vbCrLf &
                "                            ")
        End Function

        Private Function BuildNotificationsPage() As Telerik.Web.UI.RadPageView
            Dim view As New Telerik.Web.UI.RadPageView()
            NotificationsPage = view
            view.ApplyStyleSheetSkin(Me)
            view.ID = "NotificationsPage"
            Dim introText As LiteralControl = BuildNotificationsIntroLiteral()
            Dim parser As IParserAccessor = view
            parser.AddParsedSubObject(introText)
            parser.AddParsedSubObject(BuildNotificationAlert())
            parser.AddParsedSubObject(BuildAfterNotificationAlertLiteral())
            parser.AddParsedSubObject(BuildNotificationsButton())
            parser.AddParsedSubObject(BuildDailyAuditReportLiteral())
            parser.AddParsedSubObject(BuildReceiveDailyAuditReportAlert())
            parser.AddParsedSubObject(BuildDailyAuditReportNoteLiteral())
            parser.AddParsedSubObject(BuildReceiveDailyAuditReport())
            parser.AddParsedSubObject(BuildExpiringPasswordsLiteral())
            parser.AddParsedSubObject(BuildExpiringPasswordsAlert())
            parser.AddParsedSubObject(BuildAfterExpiringPasswordsAlertLiteral())
            parser.AddParsedSubObject(BuildRadioButtonList3())
            parser.AddParsedSubObject(BuildBeforeReportFrequencyLiteral())
            parser.AddParsedSubObject(BuildReportFrequency())
            parser.AddParsedSubObject(BuildNotificationsEndLiteral())
            Return view
        End Function

        Private Function BuildAuthenticationStartLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & vbCrLf &
                "                        <!-- End of Notifications Tab -->" & vbCrLf & vbCrLf &
                "                        <!-- Beginning of Authentication Options Tab -->" & vbCrLf &
                "                        ")
        End Function

        Private Function BuildAuthenticationIntroLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "                            <div style=""padding: 15px;"">" & vbCrLf &
                "                                 <br />" & vbCrLf &
                "                                 The Default Authentication Option in Passwordstate is 'Passthrough AD Authentication'. This authentication option automatically passes your domain credentials from the browser to the Passwordstate web site, and does not require any input from yourself." & vbCrLf &
                "                                 <br /><br />" & vbCrLf &
                "                        " & vbCrLf &
                "                                <fieldset style=""width: 770px; height: 100%;"">" & vbCrLf &
                "                                <legend>Authentication Option</legend>" & vbCrLf &
                "                                    <div style=""padding: 10px;"">" & vbCrLf &
                "                                        <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf &
                "                                        <tr>" & vbCrLf &
                "                                            <td valign=""top"" style=""width: 350px;"">" & vbCrLf &
                "                                                 Please specify which Authentication options will apply to you each time you access Passwordstate." & vbCrLf &
                "                                                <br /><br />                                            " & vbCrLf &
                "                                                <strong>Authentication Option:</strong>&nbsp;")
        End Function

        Private Function BuildAuthenticationOptionAlert() As Image
            Dim img As New Image()
            AuthenticationOptionAlert = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "AuthenticationOptionAlert"
            img.ImageUrl = "~/images/red-info-16.png"
            img.ImageAlign = ImageAlign.AbsBottom
            img.Visible = False
            img.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Return img
        End Function

        Private Function BuildAfterAuthenticationOptionAlertLiteral() As LiteralControl
            Return New LiteralControl("<br />" & vbCrLf & "                                                ")
        End Function

        Private Function BuildSystemWideAuthenticationItem() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Use the System Wide Authentication Settings"
            item.Value = "-1"
            Return item
        End Function

        Private Function BuildAuthenticationSeparatorItem() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.IsSeparator = True
            Return item
        End Function

        Private Function BuildPassthroughItem() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Passthrough AD Authentication"
            item.Value = "0"
            Return item
        End Function

        Private Function BuildManualADItem() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Manual AD Authentication"
            item.Value = "1"
            Return item
        End Function

        Private Function BuildManualADGoogleItem() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Manual AD and Google Authenticator"
            item.Value = "2"
            Return item
        End Function

        Private Function BuildManualADSecurIDItem() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Manual AD and RSA SecurID Authentication"
            item.Value = "3"
            Return item
        End Function

        Private Function BuildManualADScramblePadItem() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Manual AD and ScramblePad Authentication"
            item.Value = "4"
            Return item
        End Function

        Private Function BuildGoogleAuthenticatorItem() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Google Authenticator"
            item.Value = "5"
            Return item
        End Function

        Private Function BuildSecurIDItem() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "RSA SecurID Authentication"
            item.Value = "6"
            Return item
        End Function

        Private Function BuildScramblePadItem() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "ScramblePad Authentication"
            item.Value = "7"
            Return item
        End Function

        Private Function BuildSeparatePasswordItem() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Separate Password"
            item.Value = "8"
            Return item
        End Function

        Private Sub BuildAuthenticationItems(ByVal items As Telerik.Web.UI.RadComboBoxItemCollection)
            items.Add(BuildSystemWideAuthenticationItem())
            items.Add(BuildAuthenticationSeparatorItem())
            items.Add(BuildPassthroughItem())
            items.Add(BuildManualADItem())
            items.Add(BuildManualADGoogleItem())
            items.Add(BuildManualADSecurIDItem())
            items.Add(BuildManualADScramblePadItem())
            items.Add(BuildGoogleAuthenticatorItem())
            items.Add(BuildSecurIDItem())
            items.Add(BuildScramblePadItem())
            items.Add(BuildSeparatePasswordItem())
        End Sub

        Private Function BuildAuthenticationOption() As Telerik.Web.UI.RadComboBox
            Dim combo As New Telerik.Web.UI.RadComboBox()
            AuthenticationOption = combo
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "AuthenticationOption"
            combo.Skin = "Metro"
            combo.CausesValidation = False
            combo.Width = New Unit(335, UnitType.Pixel)
            combo.MaxHeight = New Unit(300, UnitType.Pixel)
            combo.OnClientSelectedIndexChanged = "showHideSeparatePassword"
            CType(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
            BuildAuthenticationItems(combo.Items)
            Return combo
        End Function

        Private Function BuildBeforeAuthPassword2Literal() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "                                                <br /><br />" & vbCrLf &
                "                                                ")
        End Function

        Private Function BuildAuthPassword2StartLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & "                                                    ")
        End Function

        Private Function BuildSeparatePassword() As TextBox
            Dim box As New TextBox()
            SeparatePassword = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "SeparatePassword"
            box.Width = New Unit(300, UnitType.Pixel)
            box.MaxLength = 100
            box.TextMode = TextBoxMode.Password
            box.AutoCompleteType = AutoCompleteType.Disabled
            Return box
        End Function

        Private Function BuildAuthPassword2EndLiteral() As LiteralControl
            Return New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf &
                "                                                ")
        End Function

        Private Function BuildAuthPassword2() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            AuthPassword2 = div
            div.ID = "AuthPassword2"
            CType(div, IAttributeAccessor).SetAttribute("style", "display: block;")
            Dim startText As LiteralControl = BuildAuthPassword2StartLiteral()
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(startText)
            Dim box As TextBox = BuildSeparatePassword()
            parser.AddParsedSubObject(box)
            Dim endText As LiteralControl = BuildAuthPassword2EndLiteral()
            parser.AddParsedSubObject(endText)
            Return div
        End Function

        Private Function BuildScramblePadSectionLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "                                            </td>" & vbCrLf &
                "                                            <td valign=""top"" style=""width: 25px;"">&nbsp;</td>" & vbCrLf &
                "                                            <td valign=""top"">" & vbCrLf &
                "                                                <div style=""color: Red;"">Please Note:</div>" & vbCrLf &
                "                                                When using the default Passthrough authentication method, the only true way to expire your login credentials after logging out is to close the browser window. Clicking on the " & vbCrLf &
                "                                               'Log Back In' button, or refreshing the page, simply re-authenticates you. Please be aware of this if you log into Passwordstate from different computers than your own." & vbCrLf &
                "                                             </td>" & vbCrLf &
                "                                        </tr>" & vbCrLf &
                "                                        </table>" & vbCrLf &
                "                   " & vbCrLf &
                "                                    </div>" & vbCrLf &
                "                                </fieldset>" & vbCrLf &
                "                                            " & vbCrLf &
                "                                <br />" & vbCrLf & vbCrLf &
                "                                <fieldset style=""width: 770px; height: 100%;"">" & vbCrLf &
                "                                <legend>ScramblePad Pin Number</legend>" & vbCrLf &
                "                                    <div style=""padding: 10px;"">" & vbCrLf &
                "                                        If you have chosen to use ScramblePad Authentication, please specify a Pin Number to use." & vbCrLf &
                "                                        <br /><br />" & vbCrLf &
                vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "            <strong>ScramblePad Pin Number:</strong><br />" & vbCrLf &
                "                                        <div style=""padding-top: 5px;"">" & vbCrLf &
                "                                            ")
        End Function

        Private Function BuildScramblePadPin() As TextBox
            Dim box As New TextBox()
            ScramblePadPin = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "ScramblePadPin"
            box.Visible = True
            box.Width = New Unit(90, UnitType.Pixel)
            box.Text = ""
            Return box
        End Function

        Private Function BuildAfterScramblePadPinLiteral() As LiteralControl
            Return New LiteralControl("&nbsp;&nbsp;")
        End Function

        Private Function BuildGeneratePinButton() As ImageButton
            Dim button As New ImageButton()
            GeneratePinButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "GeneratePinButton"
            button.ImageUrl = "~/images/generatepassword.png"
            button.ImageAlign = ImageAlign.AbsMiddle
            button.OnClientClick = ""
            button.ToolTip = "Click to generate a new ScramblePad Pin Number - this will be saved as soon as you generate the pin."
            button.TabIndex = 101
            button.CausesValidation = False
            Return button
        End Function

        Private Function BuildAfterGeneratePinButtonLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "                ")
        End Function

        Private Function BuildScramblePadMinPinLength() As Label
            Dim lbl As New Label()
            ScramblePadMinPinLength = lbl
            lbl.ApplyStyleSheetSkin(Me)
            lbl.ID = "ScramblePadMinPinLength"
            lbl.Text = "(Minumum length is : )"
            CType(lbl, IAttributeAccessor).SetAttribute("style", "padding-left: 10px;")
            Return lbl
        End Function

        Private Function BuildGoogleAuthenticatorSectionLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "                                        </div>" & vbCrLf &
                "                                    </div>" & vbCrLf &
                "                                </fieldset>" & vbCrLf & vbCrLf &
                "                                <br />" & vbCrLf & vbCrLf &
                "                                <fieldset style=""width: 770px; height: 100%;"">" & vbCrLf &
                "                                <legend>Google Authenticator</legend>" & vbCrLf &
                "                                    <div style=""padding: 10px;"">" & vbCrLf & vbCrLf &
                "                                        In order to use two-factor authentication with Google Authenticator and your mobile/cell device, you will need do: <br /><br />" & vbCrLf &
                "                                        1. Select the appropriate Google Authenticator option above<br />" & vbCrLf &
                "                                        2. Generate a new barcode/secret key<br />" & vbCrLf &
                "                                        3. Scan the barcode into Google Authenticator on your mobile device, or manually type in the displayed Secret Key<br />" & vbCrLf &
                "                                        4. Click on the 'Save' button.<br /><br />" & vbCrLf &
                "                                 " & vbCrLf &
                "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf &
                "                                            <tr>" & vbCrLf &
                "                                                <td style=""vertical-align: top; padding-top: 10px;"">" & vbCrLf &
                "                                                    ")
        End Function

        Private Function BuildSecretKeyLabel() As Label
            Dim lbl As New Label()
            SecretKeyLabel = lbl
            lbl.ApplyStyleSheetSkin(Me)
            lbl.ID = "SecretKeyLabel"
            lbl.Text = "Secret Key: "
            Return lbl
        End Function

        Private Function BuildSecretKey() As TextBox
            Dim box As New TextBox()
            SecretKey = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "SecretKey"
            Return box
        End Function

        Private Function BuildAfterSecretKeyLiteral() As LiteralControl
            Return New LiteralControl(" &nbsp;" & vbCrLf & "                                                    ")
        End Function

        Private Function BuildShowButton() As Telerik.Web.UI.RadButton
            Dim button As New Telerik.Web.UI.RadButton()
            ShowButton = button
            button.SkinID = "Metro"
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ShowButton"
            button.Text = "Show"
            button.ToolTip = "Click to show your Secret Key & Barcode"
            CType(button, IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
            Return button
        End Function

        Private Function BuildAfterShowButtonLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & "                                                    ")
        End Function

        Private Function BuildGenerateButton() As Telerik.Web.UI.RadButton
            Dim button As New Telerik.Web.UI.RadButton()
            GenerateButton = button
            button.SkinID = "Metro"
            button.ApplyStyleSheetSkin(Me)
            button.ID = "GenerateButton"
            button.Text = "New"
            button.ToolTip = "Click to generate a new Secret Key"
            CType(button, IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
            Return button
        End Function

        Private Function BuildAfterGenerateButtonLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & "                                                    ")
        End Function

        Private Function BuildClearButton() As Telerik.Web.UI.RadButton
            Dim button As New Telerik.Web.UI.RadButton()
            ClearButton = button
            button.SkinID = "Metro"
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ClearButton"
            button.Text = "Clear"
            button.ToolTip = "Click to clear your Secret Key and Barcode"
            CType(button, IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
            Return button
        End Function

        Private Function BuildAfterClearButtonLiteral() As LiteralControl
            Return New LiteralControl("<br />" & vbCrLf &
                "                                                    <div style=""padding-left: 72px;"">(not case-sensitive)</div>" & vbCrLf &
                "                                                </td>" & vbCrLf &
                "                                                <td style=""vertical-align: top; padding-left: 60px;"">" & vbCrLf &
                "                                                    ")
        End Function

        Private Sub BuildQRCodeSettings(ByVal settings As Telerik.Web.UI.Barcode.QRCodeSettings)
        End Sub

        Private Function BuildRadBarcode1() As Telerik.Web.UI.RadBarcode
            Dim barcode As New Telerik.Web.UI.RadBarcode()
            RadBarcode1 = barcode
            barcode.ApplyStyleSheetSkin(Me)
            barcode.ID = "RadBarcode1"
            barcode.Type = Telerik.Web.UI.BarcodeType.QRCode
            barcode.Width = New Unit(220, UnitType.Pixel)
            barcode.Height = New Unit(220, UnitType.Pixel)
            CType(barcode, IAttributeAccessor).SetAttribute("style", "margin-top: -7px;")
            BuildQRCodeSettings(barcode.QRCodeSettings)
            Return barcode
        End Function

        Private Function BuildAuthenticationEndLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "                                                </td>                                        " & vbCrLf &
                "                                            </tr>" & vbCrLf &
                "                                        </table>" & vbCrLf &
                "                                    </div>" & vbCrLf &
                "                                </fieldset>" & vbCrLf &
                "                            </div>" & vbCrLf &
                "                        ")
        End Function

        Private Function BuildAuthenticationOptionsPage() As Telerik.Web.UI.RadPageView
            Dim view As New Telerik.Web.UI.RadPageView()
            AuthenticationOptionsPage = view
            view.ApplyStyleSheetSkin(Me)
            view.ID = "AuthenticationOptionsPage"
            Dim introText As LiteralControl = BuildAuthenticationIntroLiteral()
            Dim parser As IParserAccessor = view
            parser.AddParsedSubObject(introText)
            parser.AddParsedSubObject(BuildAuthenticationOptionAlert())
            parser.AddParsedSubObject(BuildAfterAuthenticationOptionAlertLiteral())
            parser.AddParsedSubObject(BuildAuthenticationOption())
            parser.AddParsedSubObject(BuildBeforeAuthPassword2Literal())
            parser.AddParsedSubObject(BuildAuthPassword2())
            parser.AddParsedSubObject(BuildScramblePadSectionLiteral())
            parser.AddParsedSubObject(BuildScramblePadPin())
            parser.AddParsedSubObject(BuildAfterScramblePadPinLiteral())
            parser.AddParsedSubObject(BuildGeneratePinButton())
            parser.AddParsedSubObject(BuildAfterGeneratePinButtonLiteral())
            parser.AddParsedSubObject(BuildScramblePadMinPinLength())
            parser.AddParsedSubObject(BuildGoogleAuthenticatorSectionLiteral())
            parser.AddParsedSubObject(BuildSecretKeyLabel())
            parser.AddParsedSubObject(BuildSecretKey())
            parser.AddParsedSubObject(BuildAfterSecretKeyLiteral())
            parser.AddParsedSubObject(BuildShowButton())
            parser.AddParsedSubObject(BuildAfterShowButtonLiteral())
            parser.AddParsedSubObject(BuildGenerateButton())
            parser.AddParsedSubObject(BuildAfterGenerateButtonLiteral())
            parser.AddParsedSubObject(BuildClearButton())
            parser.AddParsedSubObject(BuildAfterClearButtonLiteral())
            parser.AddParsedSubObject(BuildRadBarcode1())
            parser.AddParsedSubObject(BuildAuthenticationEndLiteral())
            Return view
        End Function

        Private Function BuildMultiPageEndLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "                        <!-- End of Authentication Options Tab -->" & vbCrLf &
                "                        ")
        End Function

        Private Function BuildRadMultiPage1() As Telerik.Web.UI.RadMultiPage
            Dim multiPage As New Telerik.Web.UI.RadMultiPage()
            RadMultiPage1 = multiPage
            multiPage.ApplyStyleSheetSkin(Me)
            multiPage.ID = "RadMultiPage1"
            multiPage.SelectedIndex = 0
            multiPage.Width = New Unit(825, UnitType.Pixel)
            multiPage.Height = New Unit(100, UnitType.Percentage)
            multiPage.CssClass = "multiPage"
            multiPage.BorderStyle = BorderStyle.Solid
            multiPage.BorderWidth = New Unit(2, UnitType.Pixel)
            multiPage.BorderColor = System.Drawing.Color.FromArgb(223, 233, 245)
            Dim homeStart As LiteralControl = BuildHomePageStartLiteral()
            Dim parser As IParserAccessor = multiPage
            parser.AddParsedSubObject(homeStart)
            parser.AddParsedSubObject(BuildHomePage())
            parser.AddParsedSubObject(BuildMiscellaneousStartLiteral())
            parser.AddParsedSubObject(BuildMiscellaneousPage())
            parser.AddParsedSubObject(BuildNotificationsStartLiteral())
            parser.AddParsedSubObject(BuildNotificationsPage())
            parser.AddParsedSubObject(BuildAuthenticationStartLiteral())
            parser.AddParsedSubObject(BuildAuthenticationOptionsPage())
            parser.AddParsedSubObject(BuildMultiPageEndLiteral())
            Return multiPage
        End Function

        Private Function BuildBeforeSaveButtonLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "     " & vbCrLf &
                "                <div style=""padding-top:10px; padding-left: 685px;"">" & vbCrLf &
                "                    ")
        End Function

        Private Function BuildSaveButtonTextLiteral() As LiteralControl
            Return New LiteralControl("Save")
        End Function

        Private Function BuildSaveButton() As LinkButton
            Dim link As New LinkButton()
            SaveButton = link
            link.ApplyStyleSheetSkin(Me)
            link.ID = "SaveButton"
            link.CssClass = "stLink"
            link.OnClientClick = "return checkPageValid()"
            Dim linkText As LiteralControl = BuildSaveButtonTextLiteral()
            Dim parser As IParserAccessor = link
            parser.AddParsedSubObject(linkText)
            Return link
        End Function

        Private Function BuildSaveSeparatorLiteral() As LiteralControl
            Return New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                    ")
        End Function

        Private Function BuildSaveCloseButtonTextLiteral() As LiteralControl
            Return New LiteralControl("Save & Close")
        End Function

        Private Function BuildSaveCloseButton() As LinkButton
            Dim link As New LinkButton()
            SaveCloseButton = link
            link.ApplyStyleSheetSkin(Me)
            link.ID = "SaveCloseButton"
            link.CssClass = "stLink"
            link.OnClientClick = "return checkPageValid()"
            Dim linkText As LiteralControl = BuildSaveCloseButtonTextLiteral()
            Dim parser As IParserAccessor = link
            parser.AddParsedSubObject(linkText)
            Return link
        End Function

        Private Function BuildAfterSaveButtonsLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "                </div>" & vbCrLf &
                "            </div>" & vbCrLf & vbCrLf &
                "        ")
        End Function

        Private Function BuildRequiredFieldValidator1() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator1 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator1"
            validator.ControlToValidate = "SeparatePassword"
            validator.Display = ValidatorDisplay.None
            validator.Enabled = False
            validator.ErrorMessage = "Password is a required field"
            Return validator
        End Function

        Private Function BuildAfterValidatorLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & "        ")
        End Function

        Private Function BuildValidationSummary1() As ValidationSummary
            Dim summary As New ValidationSummary()
            ValidationSummary1 = summary
            summary.ApplyStyleSheetSkin(Me)
            summary.ID = "ValidationSummary1"
            summary.Height = New Unit(67, UnitType.Pixel)
            summary.ShowMessageBox = True
            summary.ShowSummary = False
            Return summary
        End Function

        Private Function BuildMainPanelEndLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        ")
        End Function

        Private Function BuildMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim panel As New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            panel.Width = New Unit(100, UnitType.Percentage)
            panel.Height = New Unit(100, UnitType.Percentage)
            panel.CssClass = "mainPanel"
            CType(panel, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            Dim innerStart As LiteralControl = BuildInnerContainerLiteral()
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(innerStart)
            parser.AddParsedSubObject(BuildImage1())
            parser.AddParsedSubObject(BuildIntroductionLiteral())
            parser.AddParsedSubObject(BuildUserAccountPolicyLabel())
            parser.AddParsedSubObject(BuildBeforeTabStripLiteral())
            parser.AddParsedSubObject(BuildRadTabStrip1())
            parser.AddParsedSubObject(BuildBeforeMultiPageLiteral())
            parser.AddParsedSubObject(BuildRadMultiPage1())
            parser.AddParsedSubObject(BuildBeforeSaveButtonLiteral())
            parser.AddParsedSubObject(BuildSaveButton())
            parser.AddParsedSubObject(BuildSaveSeparatorLiteral())
            parser.AddParsedSubObject(BuildSaveCloseButton())
            parser.AddParsedSubObject(BuildAfterSaveButtonsLiteral())
            parser.AddParsedSubObject(BuildRequiredFieldValidator1())
            parser.AddParsedSubObject(BuildAfterValidatorLiteral())
            parser.AddParsedSubObject(BuildValidationSummary1())
            parser.AddParsedSubObject(BuildMainPanelEndLiteral())
            Return panel
        End Function

        Private Function BuildAfterMainPanelLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    ")
        End Function

        Private Function BuildHiddenGoogleSecretKey() As TextBox
            Dim box As New TextBox()
            HiddenGoogleSecretKey = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "HiddenGoogleSecretKey"
            CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return box
        End Function

        Private Function BuildAfterHiddenKeyLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & "    ")
        End Function

        Private Function BuildPopUpMessage() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            PopUpMessage = div
            div.ID = "PopUpMessage"
            CType(div, IAttributeAccessor).SetAttribute("class", "popupmessage")
            Return div
        End Function

        Private Function BuildFormEndLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & "    ")
        End Function

        Private Function BuildForm1() As HtmlForm
            Dim mainForm As New HtmlForm()
            form1 = mainForm
            mainForm.ID = "form1"
            Dim startText As LiteralControl = BuildFormStartLiteral()
            Dim parser As IParserAccessor = mainForm
            parser.AddParsedSubObject(startText)
            parser.AddParsedSubObject(BuildRadScriptManager1())
            parser.AddParsedSubObject(BuildAfterScriptManagerLiteral())
            parser.AddParsedSubObject(BuildRadAjaxManager1())
            parser.AddParsedSubObject(BuildOuterContainerLiteral())
            parser.AddParsedSubObject(BuildMainPanel())
            parser.AddParsedSubObject(BuildAfterMainPanelLiteral())
            parser.AddParsedSubObject(BuildHiddenGoogleSecretKey())
            parser.AddParsedSubObject(BuildAfterHiddenKeyLiteral())
            parser.AddParsedSubObject(BuildPopUpMessage())
            parser.AddParsedSubObject(BuildFormEndLiteral())
            Return mainForm
        End Function

        Private Function BuildDocumentEndLiteral() As LiteralControl
            Return New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
        End Function

        Private Sub BuildControlTree(ByVal pageControl As preferences_default_aspx)
            pageControl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim documentStart As LiteralControl = BuildDocumentStartLiteral()
            Dim parser As IParserAccessor = pageControl
            parser.AddParsedSubObject(documentStart)
            Dim head As HtmlHead = BuildHead1()
            parser.AddParsedSubObject(head)
            Dim bodyStart As LiteralControl = BuildBodyStartLiteral()
            parser.AddParsedSubObject(bodyStart)
            Dim mainForm As HtmlForm = BuildForm1()
            parser.AddParsedSubObject(mainForm)
            Dim documentEnd As LiteralControl = BuildDocumentEndLiteral()
            parser.AddParsedSubObject(documentEnd)
        End Sub

        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(stringResource, 0)
            BuildControlTree(Me)
            AddWrappedFileDependencies(fileDependencies)
            Me.ValidateRequestMode = System.Web.UI.ValidateRequestMode.Disabled
        End Sub

        Public Overrides Function GetTypeHashCode() As Integer
            Return 1170860865
        End Function

        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
