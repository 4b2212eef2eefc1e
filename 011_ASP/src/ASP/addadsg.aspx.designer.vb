Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class admin_securitygroups_addadsg_aspx
        Inherits Global.admin_securitygroups_addadsg

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/admin/securitygroups/addadsg.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/securitygroups/addadsg.aspx"
                dependencies(1) = "~/admin/securitygroups/addadsg.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim ctrl As New HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            Dim ctrl As New HtmlTitle()
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock1 = ctrl
            ctrl.ID = "RadCodeBlock1"
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
            Return ctrl
        End Function

        Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Me.WriteUTF8ResourceString(__w, 10985, 1029, True)
            __w.Write(Me.SecurityGroupName.ClientID)
            Me.WriteUTF8ResourceString(__w, 12014, 377, True)
            __w.Write(Me.SecurityGroupListBox.ClientID)
            Me.WriteUTF8ResourceString(__w, 12391, 381, True)
            __w.Write(Me.SecurityGroupListBox.ClientID)
            __w.Write(""");" & vbCrLf & "           var listBox1Selected = 'True';" & vbCrLf & "           var selectedItem1 = listBox1.get_selectedItem();" & vbCrLf & "           " & vbCrLf & "           ADDomainListBox = $find(""")
            __w.Write(Me.ADDomainComboBox.ClientID)
            Me.WriteUTF8ResourceString(__w, 12772, 799, True)
            __w.Write(Me.SecurityGroupListBox.ClientID)
            __w.Write(""");" & vbCrLf & "           var selectedItem1 = listBox1.get_selectedItem();" & vbCrLf & vbCrLf & "           document.getElementById('SecurityGroupName').value = selectedItem1.get_text();" & vbCrLf & "           return false;" & vbCrLf & "       }" & vbCrLf & "   </script>" & vbCrLf & "   ")
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim ctrl As New HtmlHead("head")
            Me.Head1 = ctrl
            ctrl.ID = "Head1"
            Dim link As HtmlLink = Me.__BuildControl__control2()
            Dim title As HtmlTitle
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.4.4.min.js""></script>" & vbCrLf & "    "))
            title = Me.__BuildControl__control3()
            parser.AddParsedSubObject(title)
            codeBlock = Me.__BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim ctrl As New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadToolTipManager1() As Telerik.Web.UI.RadToolTipManager
            Dim ctrl As New Telerik.Web.UI.RadToolTipManager()
            Me.RadToolTipManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadToolTipManager1"
            ctrl.Skin = "Windows7"
            ctrl.AutoTooltipify = True
            ctrl.OffsetY = 15
            ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomRight
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "MainPanel"
            ctrl.LoadingPanelID = "RadAjaxLoadingPanel1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control7()
            __ctrl.Add(updated)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "SearchButton"
            Me.__BuildControl__control6(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "ViewDetailsButton"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control10()
            __ctrl.Add(updated)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "ViewDetailsButton"
            Me.__BuildControl__control9(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "SaveButton"
            ctrl.LoadingPanelID = "RadAjaxLoadingPanel2"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control13()
            __ctrl.Add(updated)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "SaveButton"
            Me.__BuildControl__control12(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            Dim searchSetting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control5()
            __ctrl.Add(searchSetting)
            Dim detailsSetting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control8()
            __ctrl.Add(detailsSetting)
            Dim saveSetting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control11()
            __ctrl.Add(saveSetting)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ctrl As New Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            Me.__BuildControl__control4(ctrl.AjaxSettings)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim ctrl As New Image()
            Me.Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/securitygroups.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As Telerik.Web.UI.RadTab
            Dim ctrl As New Telerik.Web.UI.RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Security Group Details"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As Telerik.Web.UI.RadTab
            Dim ctrl As New Telerik.Web.UI.RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Authentication Options"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As Telerik.Web.UI.RadTab
            Dim ctrl As New Telerik.Web.UI.RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "User Acceptance Policy"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control14(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
            Dim detailsTab As Telerik.Web.UI.RadTab = Me.__BuildControl__control15()
            __ctrl.Add(detailsTab)
            Dim authenticationTab As Telerik.Web.UI.RadTab = Me.__BuildControl__control16()
            __ctrl.Add(authenticationTab)
            Dim policyTab As Telerik.Web.UI.RadTab = Me.__BuildControl__control17()
            __ctrl.Add(policyTab)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
            Dim ctrl As New Telerik.Web.UI.RadTabStrip()
            Me.RadTabStrip1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadTabStrip1"
            ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
            ctrl.Width = New Unit(809.0R, UnitType.Pixel)
            ctrl.SelectedIndex = 0
            ctrl.MultiPageID = "RadMultiPage1"
            ctrl.Skin = "Windows7"
            ctrl.CausesValidation = False
            Me.__BuildControl__control14(ctrl.Tabs)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSecurityGroupLabel() As Label
            Dim ctrl As New Label()
            Me.SecurityGroupLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SecurityGroupLabel"
            ctrl.Text = "Security Group Name"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSecurityGroupName() As TextBox
            Dim ctrl As New TextBox()
            Me.SecurityGroupName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SecurityGroupName"
            ctrl.Width = New Unit(240.0R, UnitType.Pixel)
            ctrl.MaxLength = 255
            CType(ctrl, IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { document.getElementById('SearchButton').click(); return false; }")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSearchButton() As ImageButton
            Dim ctrl As New ImageButton()
            Me.SearchButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SearchButton"
            ctrl.ImageUrl = "/images/search.gif"
            ctrl.ImageAlign = ImageAlign.AbsMiddle
            ctrl.OnClientClick = "return searchButtonClicked();"
            ctrl.CausesValidation = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlADDomainComboBox() As Telerik.Web.UI.RadComboBox
            Dim ctrl As New Telerik.Web.UI.RadComboBox()
            Me.ADDomainComboBox = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ADDomainComboBox"
            ctrl.Skin = "Windows7"
            ctrl.Width = New Unit(268.0R, UnitType.Pixel)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel1() As Label
            Dim ctrl As New Label()
            Me.Label1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label1"
            ctrl.Text = "Description"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDescription() As TextBox
            Dim ctrl As New TextBox()
            Me.Description = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Description"
            ctrl.Width = New Unit(262.0R, UnitType.Pixel)
            ctrl.MaxLength = 255
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlloadingImage1() As Image
            Dim ctrl As New Image()
            Me.loadingImage1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "loadingImage1"
            ctrl.ImageUrl = "~/images/loading.gif"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxLoadingPanel1() As Telerik.Web.UI.RadAjaxLoadingPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxLoadingPanel()
            Me.RadAjaxLoadingPanel1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxLoadingPanel1"
            ctrl.IsSticky = True
            Dim loadingImage As Image = Me.__BuildControlloadingImage1()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(loadingImage)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlViewDetailsButton() As ImageButton
            Dim ctrl As New ImageButton()
            Me.ViewDetailsButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ViewDetailsButton"
            ctrl.ImageUrl = "~/images/viewmembership.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            ctrl.AlternateText = "Click to view membership of the selected Security Group"
            ctrl.Width = New Unit(16.0R, UnitType.Pixel)
            ctrl.Height = New Unit(16.0R, UnitType.Pixel)
            ctrl.OnClientClick = "return viewSecurityGroupMembership();"
            ctrl.CausesValidation = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSecurityGroupListBox() As Telerik.Web.UI.RadListBox
            Dim ctrl As New Telerik.Web.UI.RadListBox()
            Me.SecurityGroupListBox = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SecurityGroupListBox"
            ctrl.Height = New Unit(300.0R, UnitType.Pixel)
            ctrl.Width = New Unit(610.0R, UnitType.Pixel)
            ctrl.Skin = "Windows7"
            ctrl.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Single
            ctrl.Sort = Telerik.Web.UI.RadListBoxSort.Ascending
            ctrl.AutoPostBack = True
            ctrl.OnClientSelectedIndexChanged = "doSomething"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxPanel1() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            Me.RadAjaxPanel1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxPanel1"
            Dim listBox As Telerik.Web.UI.RadListBox
            Dim parser As IParserAccessor
            ctrl.Width = New Unit(610.0R, UnitType.Pixel)
            parser = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            listBox = Me.__BuildControlSecurityGroupListBox()
            parser.AddParsedSubObject(listBox)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlStatusLabel() As Label
            Dim ctrl As New Label()
            Me.StatusLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "StatusLabel"
            ctrl.Text = "Status: "
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSecurityGroupDetailsPage() As Telerik.Web.UI.RadPageView
            Dim ctrl As New Telerik.Web.UI.RadPageView()
            Me.SecurityGroupDetailsPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SecurityGroupDetailsPage"
            Dim groupLabel, statusLabelControl As Label
            Dim groupName As TextBox
            Dim searchButtonControl As ImageButton
            Dim domainComboBox As Telerik.Web.UI.RadComboBox
            Dim descriptionLabel As Label
            Dim descriptionBox As TextBox
            Dim loadingPanel As Telerik.Web.UI.RadAjaxLoadingPanel
            Dim detailsButton As ImageButton
            Dim ajaxPanel As Telerik.Web.UI.RadAjaxPanel
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13571, 474, True))
            groupLabel = Me.__BuildControlSecurityGroupLabel()
            parser.AddParsedSubObject(groupLabel)
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span></td>" & vbCrLf & "                            <td style=""height: 25px; width: 274px;"">" & vbCrLf & "                            "))
            groupName = Me.__BuildControlSecurityGroupName()
            parser.AddParsedSubObject(groupName)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            searchButtonControl = Me.__BuildControlSearchButton()
            parser.AddParsedSubObject(searchButtonControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td>AD Domain <span class=""requiredField"">*</span></td>" & vbCrLf & "                            <td>"))
            domainComboBox = Me.__BuildControlADDomainComboBox()
            parser.AddParsedSubObject(domainComboBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 150px;"">"))
            descriptionLabel = Me.__BuildControlLabel1()
            parser.AddParsedSubObject(descriptionLabel)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
            descriptionBox = Me.__BuildControlDescription()
            parser.AddParsedSubObject(descriptionBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14045, 487, True))
            loadingPanel = Me.__BuildControlRadAjaxLoadingPanel1()
            parser.AddParsedSubObject(loadingPanel)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div style=""float: right; width: 20px;"">"))
            detailsButton = Me.__BuildControlViewDetailsButton()
            parser.AddParsedSubObject(detailsButton)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                </td></tr>" & vbCrLf & "                <tr><td>" & vbCrLf & "                    "))
            ajaxPanel = Me.__BuildControlRadAjaxPanel1()
            parser.AddParsedSubObject(ajaxPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td></tr>" & vbCrLf & "                <tr><td>" & vbCrLf & "                <table style=""width: 100%; padding-top: 5px;"">" & vbCrLf & "                   <tr><td><div style=""text-align: left"">"))
            statusLabelControl = Me.__BuildControlStatusLabel()
            parser.AddParsedSubObject(statusLabelControl)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14532, 278, True))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Use the System Wide Authentication Settings"
            ctrl.Value = "-1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.IsSeparator = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Only Use the default Passthrough AD Authentication"
            ctrl.Value = "0"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Use Manual AD Authentication only after logout"
            ctrl.Value = "1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Use Manual AD Authentication always"
            ctrl.Value = "2"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Use ScramblePad Authentication"
            ctrl.Value = "3"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control18(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
            Dim systemWideItem As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control19()
            __ctrl.Add(systemWideItem)
            Dim separatorItem As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control20()
            __ctrl.Add(separatorItem)
            Dim passthroughItem As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control21()
            __ctrl.Add(passthroughItem)
            Dim afterLogoutItem As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control22()
            __ctrl.Add(afterLogoutItem)
            Dim alwaysItem As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control23()
            __ctrl.Add(alwaysItem)
            Dim scramblePadItem As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control24()
            __ctrl.Add(scramblePadItem)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSecondaryAuthentication() As Telerik.Web.UI.RadComboBox
            Dim ctrl As New Telerik.Web.UI.RadComboBox()
            Me.SecondaryAuthentication = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SecondaryAuthentication"
            ctrl.Skin = "Windows7"
            ctrl.CausesValidation = False
            ctrl.Width = New Unit(300.0R, UnitType.Pixel)
            ctrl.MaxHeight = New Unit(300.0R, UnitType.Pixel)
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
            Me.__BuildControl__control18(ctrl.Items)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAuthenticationPage() As Telerik.Web.UI.RadPageView
            Dim ctrl As New Telerik.Web.UI.RadPageView()
            Me.AuthenticationPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AuthenticationPage"
            Dim authenticationComboBox As Telerik.Web.UI.RadComboBox
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14810, 1004, True))
            authenticationComboBox = Me.__BuildControlSecondaryAuthentication()
            parser.AddParsedSubObject(authenticationComboBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15814, 875, True))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As ListItem
            Dim ctrl As New ListItem()
            ctrl.Value = "True"
            ctrl.Text = "Yes"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As ListItem
            Dim ctrl As New ListItem()
            ctrl.Value = "False"
            ctrl.Selected = True
            ctrl.Text = "No"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control25(ByVal __ctrl As ListItemCollection)
            Dim yesItem As ListItem = Me.__BuildControl__control26()
            __ctrl.Add(yesItem)
            Dim noItem As ListItem = Me.__BuildControl__control27()
            __ctrl.Add(noItem)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUAPEnabled() As RadioButtonList
            Dim ctrl As New RadioButtonList()
            Me.UAPEnabled = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UAPEnabled"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            Me.__BuildControl__control25(ctrl.Items)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUAPDescription() As TextBox
            Dim ctrl As New TextBox()
            Me.UAPDescription = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UAPDescription"
            ctrl.Width = New Unit(300.0R, UnitType.Pixel)
            ctrl.MaxLength = 100
            ctrl.Text = "Insert description here"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadEditor1() As Telerik.Web.UI.RadEditor
            Dim ctrl As New Telerik.Web.UI.RadEditor()
            Me.RadEditor1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadEditor1"
            ctrl.Skin = "Windows7"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            ctrl.Height = New Unit(330.0R, UnitType.Pixel)
            ctrl.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
            ctrl.ToolbarMode = Telerik.Web.UI.EditorToolbarMode.Floating
            ctrl.StripFormattingOptions = Telerik.Web.UI.EditorStripFormattingOptions.MSWordRemoveAll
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

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUAPPage() As Telerik.Web.UI.RadPageView
            Dim ctrl As New Telerik.Web.UI.RadPageView()
            Me.UAPPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UAPPage"
            Dim enabledList As RadioButtonList
            Dim descriptionBox As TextBox
            Dim editor As Telerik.Web.UI.RadEditor
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16689, 333, True))
            enabledList = Me.__BuildControlUAPEnabled()
            parser.AddParsedSubObject(enabledList)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17022, 265, True))
            descriptionBox = Me.__BuildControlUAPDescription()
            parser.AddParsedSubObject(descriptionBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & vbCrLf & "            <br />" & vbCrLf & vbCrLf & "            "))
            editor = Me.__BuildControlRadEditor1()
            parser.AddParsedSubObject(editor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            <br />" & vbCrLf & "            <div style=""float: left; width: 225px; "">(Maximum length of 5000 characters)</div>" & vbCrLf & "            <br />" & vbCrLf & "        </div>" & vbCrLf & "        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
            Dim ctrl As New Telerik.Web.UI.RadMultiPage()
            Me.RadMultiPage1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadMultiPage1"
            ctrl.SelectedIndex = 0
            Dim detailsPage, authenticationPageView, policyPage As Telerik.Web.UI.RadPageView
            Dim parser As IParserAccessor
            ctrl.Width = New Unit(805.0R, UnitType.Pixel)
            ctrl.CssClass = "multiPage"
            ctrl.BorderStyle = BorderStyle.Solid
            ctrl.BorderWidth = New Unit(2.0R, UnitType.Pixel)
            ctrl.BorderColor = System.Drawing.Color.FromArgb(223, 233, 245)
            parser = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <!-- Beginning of Security Group Tab -->" & vbCrLf & "        "))
            detailsPage = Me.__BuildControlSecurityGroupDetailsPage()
            parser.AddParsedSubObject(detailsPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- End of Security Group Tab -->" & vbCrLf & vbCrLf & "        <!-- Beginning of Authentication Options Tab -->" & vbCrLf & "        "))
            authenticationPageView = Me.__BuildControlAuthenticationPage()
            parser.AddParsedSubObject(authenticationPageView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- End of Authentication Options Tab -->" & vbCrLf & vbCrLf & "        <!-- Beginning of User Acceptance Policy Tab -->" & vbCrLf & "        "))
            policyPage = Me.__BuildControlUAPPage()
            parser.AddParsedSubObject(policyPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- End of User Acceptance Policy Tab -->" & vbCrLf & vbCrLf & "    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCancelButton() As LinkButton
            Dim ctrl As New LinkButton()
            Me.CancelButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CancelButton"
            ctrl.CssClass = "stLink"
            ctrl.CausesValidation = False
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl("Cancel"))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSaveAddButton() As LinkButton
            Dim ctrl As New LinkButton()
            Me.SaveAddButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SaveAddButton"
            ctrl.CssClass = "stLink"
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl("Save & Add Another"))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSaveButton() As LinkButton
            Dim ctrl As New LinkButton()
            Me.SaveButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SaveButton"
            ctrl.CssClass = "stLink"
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl("Save"))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlloadingImage2() As Image
            Dim ctrl As New Image()
            Me.loadingImage2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "loadingImage2"
            ctrl.ImageUrl = "~/images/loading.gif"
            ctrl.CssClass = "loadingImage"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 2px;")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxLoadingPanel2() As Telerik.Web.UI.RadAjaxLoadingPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxLoadingPanel()
            Me.RadAjaxLoadingPanel2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxLoadingPanel2"
            Dim loadingImage As Image = Me.__BuildControlloadingImage2()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(loadingImage)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            Me.MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            Dim titleImage As Image
            Dim tabStrip As Telerik.Web.UI.RadTabStrip
            Dim multiPage As Telerik.Web.UI.RadMultiPage
            Dim cancelLink, saveAddLink, saveLink As LinkButton
            Dim loadingPanel As Telerik.Web.UI.RadAjaxLoadingPanel
            Dim parser As IParserAccessor
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            ctrl.Height = New Unit(100.0R, UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            parser = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: none;"">" & vbCrLf & vbCrLf & "        <div class=""title"">"))
            titleImage = Me.__BuildControlImage2()
            parser.AddParsedSubObject(titleImage)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17287, 306, True))
            tabStrip = Me.__BuildControlRadTabStrip1()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "    "))
            multiPage = Me.__BuildControlRadMultiPage1()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    <div style=""width: 809px; text-align: right; padding-top: 5px;"">" & vbCrLf & "        "))
            cancelLink = Me.__BuildControlCancelButton()
            parser.AddParsedSubObject(cancelLink)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "        "))
            saveAddLink = Me.__BuildControlSaveAddButton()
            parser.AddParsedSubObject(saveAddLink)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "        "))
            saveLink = Me.__BuildControlSaveButton()
            parser.AddParsedSubObject(saveLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "        </div>" & vbCrLf & vbCrLf & "        "))
            loadingPanel = Me.__BuildControlRadAjaxLoadingPanel2()
            parser.AddParsedSubObject(loadingPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.RequiredFieldValidator1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator1"
            ctrl.ControlToValidate = "SecurityGroupName"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Security Group Name is a required field"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator2() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.RequiredFieldValidator2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator2"
            ctrl.ControlToValidate = "UAPDescription"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Policy Description is a required field"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlValidationSummary1() As ValidationSummary
            Dim ctrl As New ValidationSummary()
            Me.ValidationSummary1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ValidationSummary1"
            ctrl.Height = New Unit(67.0R, UnitType.Pixel)
            ctrl.ShowMessageBox = True
            ctrl.ShowSummary = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim ctrl As New HtmlForm()
            Me.form1 = ctrl
            ctrl.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim toolTipManager As Telerik.Web.UI.RadToolTipManager
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
            Dim mainAjaxPanel As Telerik.Web.UI.RadAjaxPanel
            Dim groupNameValidator, descriptionValidator As RequiredFieldValidator
            Dim summary As ValidationSummary
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            scriptManager = Me.__BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            toolTipManager = Me.__BuildControlRadToolTipManager1()
            parser.AddParsedSubObject(toolTipManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ajaxManager = Me.__BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            mainAjaxPanel = Me.__BuildControlMainPanel()
            parser.AddParsedSubObject(mainAjaxPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            groupNameValidator = Me.__BuildControlRequiredFieldValidator1()
            parser.AddParsedSubObject(groupNameValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            descriptionValidator = Me.__BuildControlRequiredFieldValidator2()
            parser.AddParsedSubObject(descriptionValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            summary = Me.__BuildControlValidationSummary1()
            parser.AddParsedSubObject(summary)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>        " & vbCrLf & "    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As admin_securitygroups_addadsg_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = Me.__BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            form = Me.__BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1082607611
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
