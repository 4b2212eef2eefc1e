Option Strict On
Option Explicit On

Namespace ASP

    <Global.System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()> _
    Public Class admin_securitygroups_editlocalsg_aspx
        Inherits Global.admin_securitygroups_editlocalsg

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/admin/securitygroups/editlocalsg.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/securitygroups/editlocalsg.aspx"
                dependencies(1) = "~/admin/securitygroups/editlocalsg.aspx.vb"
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control2() As Global.System.Web.UI.HtmlControls.HtmlLink
            Dim link As Global.System.Web.UI.HtmlControls.HtmlLink = New Global.System.Web.UI.HtmlControls.HtmlLink()
            link.Href = "~/App_Themes/stylesheet.css"
            CType(link, Global.System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control3() As Global.System.Web.UI.HtmlControls.HtmlTitle
            Dim title As Global.System.Web.UI.HtmlControls.HtmlTitle = New Global.System.Web.UI.HtmlControls.HtmlTitle()
            Return title
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlHead1() As Global.System.Web.UI.HtmlControls.HtmlHead
            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlHead = New Global.System.Web.UI.HtmlControls.HtmlHead("head")
            Me.Head1 = ctrl
            ctrl.ID = "Head1"
            Dim link As Global.System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control2()
            Dim title As Global.System.Web.UI.HtmlControls.HtmlTitle
            Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(link)
            title = Me.__BuildControl__control3()
            parser.AddParsedSubObject(title)
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
            Dim ctrl As Global.Telerik.Web.UI.RadScriptManager = New Global.Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRadToolTipManager1() As Global.Telerik.Web.UI.RadToolTipManager
            Dim ctrl As Global.Telerik.Web.UI.RadToolTipManager = New Global.Telerik.Web.UI.RadToolTipManager()
            Me.RadToolTipManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadToolTipManager1"
            ctrl.Skin = "Windows7"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
            Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
            Me.Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/securitygroupslocal.png"
            ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.TextTop
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control5() As Global.Telerik.Web.UI.RadTab
            Dim tab As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Security Group Details"
            Return tab
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control6() As Global.Telerik.Web.UI.RadTab
            Dim tab As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Authentication Options"
            Return tab
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control7() As Global.Telerik.Web.UI.RadTab
            Dim tab As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "User Acceptance Policy"
            Return tab
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control4(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
            Dim detailsTab As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control5()
            __ctrl.Add(detailsTab)
            Dim authenticationTab As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control6()
            __ctrl.Add(authenticationTab)
            Dim policyTab As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control7()
            __ctrl.Add(policyTab)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRadTabStrip1() As Global.Telerik.Web.UI.RadTabStrip
            Dim ctrl As Global.Telerik.Web.UI.RadTabStrip = New Global.Telerik.Web.UI.RadTabStrip()
            Me.RadTabStrip1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadTabStrip1"
            ctrl.Orientation = Global.Telerik.Web.UI.TabStripOrientation.HorizontalTop
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(809.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.SelectedIndex = 0
            ctrl.MultiPageID = "RadMultiPage1"
            ctrl.Skin = "Windows7"
            ctrl.CausesValidation = False
            Me.__BuildControl__control4(ctrl.Tabs)
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlLabel5() As Global.System.Web.UI.WebControls.Label
            Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
            Me.Label5 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label5"
            ctrl.Text = "Security Group Name"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlSecurityGroupName() As Global.System.Web.UI.WebControls.TextBox
            Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
            Me.SecurityGroupName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SecurityGroupName"
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(250.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.MaxLength = 255
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlLabel1() As Global.System.Web.UI.WebControls.Label
            Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
            Me.Label1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label1"
            ctrl.Text = "Description"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlDescription() As Global.System.Web.UI.WebControls.TextBox
            Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
            Me.Description = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Description"
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(250.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.MaxLength = 255
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlSecurityGroupDetailsPage() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
            Me.SecurityGroupDetailsPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SecurityGroupDetailsPage"
            Dim nameLabel As Global.System.Web.UI.WebControls.Label
            Dim nameTextBox As Global.System.Web.UI.WebControls.TextBox
            Dim descriptionLabel As Global.System.Web.UI.WebControls.Label
            Dim descriptionTextBox As Global.System.Web.UI.WebControls.TextBox
            Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        <div style=""padding: 15px;"">" & vbCrLf & "            Please specify a Name and Description for this Local Security Group." & vbCrLf & "            <br /><br />" & vbCrLf & "            <table>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td style=""height: 25px; width: 150px;"">"))
            nameLabel = Me.__BuildControlLabel5()
            parser.AddParsedSubObject(nameLabel)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""height: 25px;"">"))
            nameTextBox = Me.__BuildControlSecurityGroupName()
            parser.AddParsedSubObject(nameTextBox)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td style=""height: 25px; width: 150px;"">"))
            descriptionLabel = Me.__BuildControlLabel1()
            parser.AddParsedSubObject(descriptionLabel)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""height: 25px;"">"))
            descriptionTextBox = Me.__BuildControlDescription()
            parser.AddParsedSubObject(descriptionTextBox)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>            " & vbCrLf & "        </div>" & vbCrLf & "        "))
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control9() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Use the System Wide Authentication Settings"
            item.Value = "-1"
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control10() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.IsSeparator = True
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control11() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Only Use the default Passthrough AD Authentication"
            item.Value = "0"
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control12() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Use Manual AD Authentication only after logout"
            item.Value = "1"
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control13() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Use Manual AD Authentication always"
            item.Value = "2"
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control14() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Use ScramblePad Authentication"
            item.Value = "3"
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control8(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
            Dim systemWideItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control9()
            __ctrl.Add(systemWideItem)
            Dim separatorItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control10()
            __ctrl.Add(separatorItem)
            Dim passthroughItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control11()
            __ctrl.Add(passthroughItem)
            Dim afterLogoutItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control12()
            __ctrl.Add(afterLogoutItem)
            Dim alwaysItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control13()
            __ctrl.Add(alwaysItem)
            Dim scramblePadItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control14()
            __ctrl.Add(scramblePadItem)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlSecondaryAuthentication() As Global.Telerik.Web.UI.RadComboBox
            Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
            Me.SecondaryAuthentication = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SecondaryAuthentication"
            ctrl.Skin = "Windows7"
            ctrl.CausesValidation = False
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
            Me.__BuildControl__control8(ctrl.Items)
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlAuthenticationPage() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
            Me.AuthenticationPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AuthenticationPage"
            Dim authenticationComboBox As Global.Telerik.Web.UI.RadComboBox
            Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20828, 1004, True))
            authenticationComboBox = Me.__BuildControlSecondaryAuthentication()
            parser.AddParsedSubObject(authenticationComboBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21832, 875, True))
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control16() As Global.System.Web.UI.WebControls.ListItem
            Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control17() As Global.System.Web.UI.WebControls.ListItem
            Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control15(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim yesItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control16()
            __ctrl.Add(yesItem)
            Dim noItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control17()
            __ctrl.Add(noItem)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlUAPEnabled() As Global.System.Web.UI.WebControls.RadioButtonList
            Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
            Me.UAPEnabled = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UAPEnabled"
            ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
            Me.__BuildControl__control15(ctrl.Items)
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlUAPDescription() As Global.System.Web.UI.WebControls.TextBox
            Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
            Me.UAPDescription = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UAPDescription"
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.MaxLength = 100
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRadEditor1() As Global.Telerik.Web.UI.RadEditor
            Dim ctrl As Global.Telerik.Web.UI.RadEditor = New Global.Telerik.Web.UI.RadEditor()
            Me.RadEditor1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadEditor1"
            ctrl.Skin = "Windows7"
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
            ctrl.Height = New Global.System.Web.UI.WebControls.Unit(330.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
            ctrl.ToolbarMode = Global.Telerik.Web.UI.EditorToolbarMode.Floating
            ctrl.StripFormattingOptions = Global.Telerik.Web.UI.EditorStripFormattingOptions.MSWordRemoveAll
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlUAPPage() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
            Me.UAPPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UAPPage"
            Dim enabledList As Global.System.Web.UI.WebControls.RadioButtonList
            Dim descriptionTextBox As Global.System.Web.UI.WebControls.TextBox
            Dim policyEditor As Global.Telerik.Web.UI.RadEditor
            Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22707, 333, True))
            enabledList = Me.__BuildControlUAPEnabled()
            parser.AddParsedSubObject(enabledList)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23040, 265, True))
            descriptionTextBox = Me.__BuildControlUAPDescription()
            parser.AddParsedSubObject(descriptionTextBox)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & vbCrLf & "            <br />" & vbCrLf & "            " & vbCrLf & "            "))
            policyEditor = Me.__BuildControlRadEditor1()
            parser.AddParsedSubObject(policyEditor)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            <br />" & vbCrLf & "            <div style=""float: left; width: 225px; "">(Maximum length of 5000 characters)</div>" & vbCrLf & "            <br />" & vbCrLf & "        </div>" & vbCrLf & "        "))
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRadMultiPage1() As Global.Telerik.Web.UI.RadMultiPage
            Dim ctrl As Global.Telerik.Web.UI.RadMultiPage = New Global.Telerik.Web.UI.RadMultiPage()
            Me.RadMultiPage1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadMultiPage1"
            ctrl.SelectedIndex = 0
            Dim detailsPage As Global.Telerik.Web.UI.RadPageView
            Dim authenticationOptionsPage As Global.Telerik.Web.UI.RadPageView
            Dim policyPage As Global.Telerik.Web.UI.RadPageView
            Dim parser As Global.System.Web.UI.IParserAccessor
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(805.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.CssClass = "multiPage"
            ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.Solid
            ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(2.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.BorderColor = Global.System.Drawing.Color.FromArgb(223, 233, 245)
            parser = CType(ctrl, Global.System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        <!-- Beginning of Security Group Tab -->" & vbCrLf & "        "))
            detailsPage = Me.__BuildControlSecurityGroupDetailsPage()
            parser.AddParsedSubObject(detailsPage)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        <!-- End of Security Group Tab -->" & vbCrLf & vbCrLf & "        <!-- Beginning of Authentication Options Tab -->" & vbCrLf & "        "))
            authenticationOptionsPage = Me.__BuildControlAuthenticationPage()
            parser.AddParsedSubObject(authenticationOptionsPage)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        <!-- End of Authentication Options Tab -->" & vbCrLf & vbCrLf & "        <!-- Beginning of User Acceptance Policy Tab -->" & vbCrLf & "        "))
            policyPage = Me.__BuildControlUAPPage()
            parser.AddParsedSubObject(policyPage)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        <!-- End of User Acceptance Policy Tab -->" & vbCrLf & vbCrLf & "    "))
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlCancelButton() As Global.System.Web.UI.WebControls.LinkButton
            Dim ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
            Me.CancelButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CancelButton"
            ctrl.CssClass = "stLink"
            ctrl.CausesValidation = False
            Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Cancel"))
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlSaveButton() As Global.System.Web.UI.WebControls.LinkButton
            Dim ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
            Me.SaveButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SaveButton"
            ctrl.CssClass = "stLink"
            Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Save"))
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRequiredFieldValidator1() As Global.System.Web.UI.WebControls.RequiredFieldValidator
            Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
            Me.RequiredFieldValidator1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator1"
            ctrl.ControlToValidate = "SecurityGroupName"
            ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            ctrl.ErrorMessage = "Security Group Name is a required field"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRequiredFieldValidator2() As Global.System.Web.UI.WebControls.RequiredFieldValidator
            Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
            Me.RequiredFieldValidator2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator2"
            ctrl.ControlToValidate = "UAPDescription"
            ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            ctrl.ErrorMessage = "Policy Description is a required field"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlValidationSummary1() As Global.System.Web.UI.WebControls.ValidationSummary
            Dim ctrl As Global.System.Web.UI.WebControls.ValidationSummary = New Global.System.Web.UI.WebControls.ValidationSummary()
            Me.ValidationSummary1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ValidationSummary1"
            ctrl.Height = New Global.System.Web.UI.WebControls.Unit(67.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.ShowMessageBox = True
            ctrl.ShowSummary = False
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As Global.Telerik.Web.UI.RadAjaxPanel = New Global.Telerik.Web.UI.RadAjaxPanel()
            Me.MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            Dim titleImage As Global.System.Web.UI.WebControls.Image
            Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip
            Dim multiPage As Global.Telerik.Web.UI.RadMultiPage
            Dim cancelLink, saveLink As Global.System.Web.UI.WebControls.LinkButton
            Dim nameValidator, policyValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
            Dim summary As Global.System.Web.UI.WebControls.ValidationSummary
            Dim parser As Global.System.Web.UI.IParserAccessor
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
            ctrl.Height = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            parser = CType(ctrl, Global.System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: hidden;"">" & vbCrLf & vbCrLf & "    <div class=""title"">"))
            titleImage = Me.__BuildControlImage2()
            parser.AddParsedSubObject(titleImage)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;Edit Local Security Group</div> " & vbCrLf & "    <div class=""line"" style=""width: 210px; margin-top: 2px;""></div>  " & vbCrLf & "    " & vbCrLf & "    Please update details below in each of the relevant tabs." & vbCrLf & "    <br /><br />" & vbCrLf & "        " & vbCrLf & "    "))
            tabStrip = Me.__BuildControlRadTabStrip1()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "    "))
            multiPage = Me.__BuildControlRadMultiPage1()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    <div style=""width: 809px; text-align: right; padding-top: 5px;"">" & vbCrLf & "        "))
            cancelLink = Me.__BuildControlCancelButton()
            parser.AddParsedSubObject(cancelLink)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "        "))
            saveLink = Me.__BuildControlSaveButton()
            parser.AddParsedSubObject(saveLink)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & vbCrLf & "        "))
            nameValidator = Me.__BuildControlRequiredFieldValidator1()
            parser.AddParsedSubObject(nameValidator)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
            policyValidator = Me.__BuildControlRequiredFieldValidator2()
            parser.AddParsedSubObject(policyValidator)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
            summary = Me.__BuildControlValidationSummary1()
            parser.AddParsedSubObject(summary)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        "))
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm
            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlForm = New Global.System.Web.UI.HtmlControls.HtmlForm()
            Me.form1 = ctrl
            ctrl.ID = "form1"
            Dim scriptManager As Global.Telerik.Web.UI.RadScriptManager
            Dim toolTipManager As Global.Telerik.Web.UI.RadToolTipManager
            Dim panel As Global.Telerik.Web.UI.RadAjaxPanel
            Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
            scriptManager = Me.__BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
            toolTipManager = Me.__BuildControlRadToolTipManager1()
            parser.AddParsedSubObject(toolTipManager)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    " & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "    "))
            panel = Me.__BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlTree(ByVal __ctrl As admin_securitygroups_editlocalsg_aspx)
            __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim head As Global.System.Web.UI.HtmlControls.HtmlHead
            Dim form As Global.System.Web.UI.HtmlControls.HtmlForm
            Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = Me.__BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            form = Me.__BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1075999005
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
