Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class preferences_default_aspx
    Inherits Global.preferences_default

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/preferences/Default.aspx"
        If Not preferences_default_aspx.__initialized Then
            preferences_default_aspx.__stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/preferences/Default.aspx"
            dependencies(1) = "~/preferences/default.aspx.vb"
            preferences_default_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            preferences_default_aspx.__initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As HtmlMeta
        Dim meta As New HtmlMeta()
        CType(meta, IAttributeAccessor).SetAttribute("http-equiv", "X-UA-Compatible")
        meta.Content = "IE=EmulateIE8"
        Return meta
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "~/App_Themes/stylesheet.css"
        CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As HtmlTitle
        Dim title As New HtmlTitle()
        Return title
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
        Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock1 = codeBlock
        codeBlock.ID = "RadCodeBlock1"
        codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Return codeBlock
    End Function

    Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.WriteUTF8ResourceString(__w, 1009, 1291, True)
        __w.Write(Me.TabsAuthenticationType.ClientID)
        Me.WriteUTF8ResourceString(__w, 2300, 751, True)
        __w.Write(Me.SecondaryAuthentication.ClientID)
        Me.WriteUTF8ResourceString(__w, 3051, 498, True)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim head As New HtmlHead("head")
        Me.Head1 = head
        head.ID = "Head1"
        Dim meta As HtmlMeta
        Dim link As HtmlLink
        Dim title As HtmlTitle
        Dim codeBlock As Telerik.Web.UI.RadCodeBlock
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<!-- The following meta tag is required for Internet Explorer, otherwise the RadTreeView will spill beyond the height boundries specified -->" & vbCrLf))
        meta = Me.__BuildControl__control2()
        parser.AddParsedSubObject(meta)
        link = Me.__BuildControl__control3()
        parser.AddParsedSubObject(link)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library.min.js""></script>" & vbCrLf & "<script src=""/App_JScript/jquery-1.4.4.min.js"" type=""text/javascript""></script>" & vbCrLf & "    "))
        title = Me.__BuildControl__control4()
        parser.AddParsedSubObject(title)
        codeBlock = Me.__BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(codeBlock)
        Return head
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
        Me.RadScriptManager1 = scriptManager
        scriptManager.ID = "RadScriptManager1"
        Return scriptManager
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "RadTreeView1"
        updated.UpdatePanelHeight = Unit.Empty
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control7(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control8()
        __ctrl.Add(updated)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "RadTreeView1"
        Me.__BuildControl__control7(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "SaveButton"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "SeparatePassword"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "TabsPassword"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control11()
        __ctrl.Add(updated1)
        Dim updated2 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control12()
        __ctrl.Add(updated2)
        Dim updated3 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control13()
        __ctrl.Add(updated3)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "SaveButton"
        Me.__BuildControl__control10(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control5(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
        Dim setting1 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control6()
        __ctrl.Add(setting1)
        Dim setting2 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control9()
        __ctrl.Add(setting2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim ajaxManager As New Telerik.Web.UI.RadAjaxManager()
        Me.RadAjaxManager1 = ajaxManager
        ajaxManager.ApplyStyleSheetSkin(Me)
        ajaxManager.ID = "RadAjaxManager1"
        Me.__BuildControl__control5(ajaxManager.AjaxSettings)
        Return ajaxManager
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage1() As Image
        Dim img As New Image()
        Me.Image1 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image1"
        img.ImageUrl = "~/images/preferences.gif"
        img.ImageAlign = ImageAlign.TextTop
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Home Page"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Miscellaneous"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Email Notifications"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Tab Security"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Authentication Options"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
        Dim tab1 As Telerik.Web.UI.RadTab = Me.__BuildControl__control15()
        __ctrl.Add(tab1)
        Dim tab2 As Telerik.Web.UI.RadTab = Me.__BuildControl__control16()
        __ctrl.Add(tab2)
        Dim tab3 As Telerik.Web.UI.RadTab = Me.__BuildControl__control17()
        __ctrl.Add(tab3)
        Dim tab4 As Telerik.Web.UI.RadTab = Me.__BuildControl__control18()
        __ctrl.Add(tab4)
        Dim tab5 As Telerik.Web.UI.RadTab = Me.__BuildControl__control19()
        __ctrl.Add(tab5)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
        Dim tabStrip As New Telerik.Web.UI.RadTabStrip()
        Me.RadTabStrip1 = tabStrip
        tabStrip.ApplyStyleSheetSkin(Me)
        tabStrip.ID = "RadTabStrip1"
        tabStrip.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
        tabStrip.Width = New Unit(809.0, UnitType.Pixel)
        tabStrip.SelectedIndex = 0
        tabStrip.MultiPageID = "RadMultiPage1"
        tabStrip.Skin = "Windows7"
        tabStrip.CausesValidation = False
        Me.__BuildControl__control14(tabStrip.Tabs)
        Return tabStrip
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Telerik.Web.UI.RadTreeNodeBinding
        Dim binding As New Telerik.Web.UI.RadTreeNodeBinding()
        Return binding
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control20(ByVal __ctrl As Telerik.Web.UI.RadTreeNodeBindingCollection)
        Dim binding As Telerik.Web.UI.RadTreeNodeBinding = Me.__BuildControl__control21()
        __ctrl.Add(binding)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTreeView1() As Telerik.Web.UI.RadTreeView
        Dim treeView As New Telerik.Web.UI.RadTreeView()
        Me.RadTreeView1 = treeView
        treeView.ApplyStyleSheetSkin(Me)
        treeView.ID = "RadTreeView1"
        treeView.Skin = "Windows7"
        treeView.EnableDragAndDrop = False
        treeView.EnableDragAndDropBetweenNodes = False
        treeView.Height = New Unit(320.0, UnitType.Pixel)
        CType(treeView, IAttributeAccessor).SetAttribute("Style", "border: 1px solid #CBE7F5;")
        Me.__BuildControl__control20(treeView.DataBindings)
        Return treeView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHomePage() As Telerik.Web.UI.RadPageView
        Dim pageView As New Telerik.Web.UI.RadPageView()
        Me.HomePage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "HomePage"
        Dim treeView As Telerik.Web.UI.RadTreeView
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3549, 353, True))
        treeView = Me.__BuildControlRadTreeView1()
        parser.AddParsedSubObject(treeView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </div>" & vbCrLf & "                                    " & vbCrLf & "                                </div>" & vbCrLf & "                            "))
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Visible"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "Mask"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control22(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = Me.__BuildControl__control23()
        __ctrl.Add(item1)
        Dim item2 As ListItem = Me.__BuildControl__control24()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonList1() As RadioButtonList
        Dim list As New RadioButtonList()
        Me.RadioButtonList1 = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "RadioButtonList1"
        list.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control22(list.Items)
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Label
        Dim lbl As New Label()
        Me.Label1 = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label1"
        lbl.Text = "Auto Generate New Password When Adding a New Record:"
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control25(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = Me.__BuildControl__control26()
        __ctrl.Add(item1)
        Dim item2 As ListItem = Me.__BuildControl__control27()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAutoGenerateRadio() As RadioButtonList
        Dim list As New RadioButtonList()
        Me.AutoGenerateRadio = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "AutoGenerateRadio"
        list.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control25(list.Items)
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel5() As Label
        Dim lbl As New Label()
        Me.Label5 = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label5"
        lbl.Text = "Enable Search Criteria Stickiness Across Password Screens:"
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control28(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = Me.__BuildControl__control29()
        __ctrl.Add(item1)
        Dim item2 As ListItem = Me.__BuildControl__control30()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlEnableSearchStickiness() As RadioButtonList
        Dim list As New RadioButtonList()
        Me.EnableSearchStickiness = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "EnableSearchStickiness"
        list.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control28(list.Items)
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel2() As Label
        Dim lbl As New Label()
        Me.Label2 = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label2"
        lbl.Text = "Show the 'Actions' toolbar on the Passwords pages at the:"
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Selected = True
        item.Text = "Bottom"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Text = "Top"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As ListItem
        Dim item As New ListItem()
        item.Value = "3"
        item.Text = "Bottom & Top"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control31(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = Me.__BuildControl__control32()
        __ctrl.Add(item1)
        Dim item2 As ListItem = Me.__BuildControl__control33()
        __ctrl.Add(item2)
        Dim item3 As ListItem = Me.__BuildControl__control34()
        __ctrl.Add(item3)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlShowActionsToolbar() As RadioButtonList
        Dim list As New RadioButtonList()
        Me.ShowActionsToolbar = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ShowActionsToolbar"
        list.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control31(list.Items)
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel3() As Label
        Dim lbl As New Label()
        Me.Label3 = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label3"
        lbl.Text = "When creating new Password Lists, base the settings and permissions on the following Template:"
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Do not use template"
        CType(item, WebControl).Font.Italic = True
        item.Value = "0"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control35(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control36()
        __ctrl.Add(item1)
        Dim item2 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control37()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPasswordListTemplate() As Telerik.Web.UI.RadComboBox
        Dim combo As New Telerik.Web.UI.RadComboBox()
        Me.DefaultPasswordListTemplate = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "DefaultPasswordListTemplate"
        combo.Skin = "Windows7"
        combo.Width = New Unit(200.0, UnitType.Pixel)
        combo.AutoPostBack = True
        combo.CausesValidation = False
        combo.MaxHeight = New Unit(220.0, UnitType.Pixel)
        CType(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        Me.__BuildControl__control35(combo.Items)
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLocaleComboBox() As Telerik.Web.UI.RadComboBox
        Dim combo As New Telerik.Web.UI.RadComboBox()
        Me.LocaleComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "LocaleComboBox"
        combo.Skin = "Windows7"
        combo.Width = New Unit(350.0, UnitType.Pixel)
        combo.MaxHeight = New Unit(300.0, UnitType.Pixel)
        combo.Sort = Telerik.Web.UI.RadComboBoxSort.Ascending
        CType(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMiscellaneousPage() As Telerik.Web.UI.RadPageView
        Dim pageView As New Telerik.Web.UI.RadPageView()
        Me.MiscellaneousPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "MiscellaneousPage"
        Dim maskList As RadioButtonList
        Dim localeCombo As Telerik.Web.UI.RadComboBox
        Dim autoGenerateLabel As Label
        Dim autoGenerateList As RadioButtonList
        Dim stickinessLabel As Label
        Dim stickinessList As RadioButtonList
        Dim toolbarLabel As Label
        Dim toolbarList As RadioButtonList
        Dim templateLabel As Label
        Dim templateCombo As Telerik.Web.UI.RadComboBox
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3902, 378, True))
        maskList = Me.__BuildControlRadioButtonList1()
        parser.AddParsedSubObject(maskList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                <br /><br />" & vbCrLf & vbCrLf & "                                <strong>"))
        autoGenerateLabel = Me.__BuildControlLabel1()
        parser.AddParsedSubObject(autoGenerateLabel)
        parser.AddParsedSubObject(New LiteralControl("</strong>" & vbCrLf & "                                "))
        autoGenerateList = Me.__BuildControlAutoGenerateRadio()
        parser.AddParsedSubObject(autoGenerateList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                <br /><br />" & vbCrLf & vbCrLf & "                                <strong>"))
        stickinessLabel = Me.__BuildControlLabel5()
        parser.AddParsedSubObject(stickinessLabel)
        parser.AddParsedSubObject(New LiteralControl("</strong>" & vbCrLf & "                                "))
        stickinessList = Me.__BuildControlEnableSearchStickiness()
        parser.AddParsedSubObject(stickinessList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                <br /><br />" & vbCrLf & vbCrLf & "                                <strong>"))
        toolbarLabel = Me.__BuildControlLabel2()
        parser.AddParsedSubObject(toolbarLabel)
        parser.AddParsedSubObject(New LiteralControl("</strong>" & vbCrLf & "                                "))
        toolbarList = Me.__BuildControlShowActionsToolbar()
        parser.AddParsedSubObject(toolbarList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                " & vbCrLf & "                                <br /><br />" & vbCrLf & "                                " & vbCrLf & "                                <strong>"))
        templateLabel = Me.__BuildControlLabel3()
        parser.AddParsedSubObject(templateLabel)
        parser.AddParsedSubObject(New LiteralControl("</strong>" & vbCrLf & "                                "))
        templateCombo = Me.__BuildControlDefaultPasswordListTemplate()
        parser.AddParsedSubObject(templateCombo)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4280, 266, True))
        localeCombo = Me.__BuildControlLocaleComboBox()
        parser.AddParsedSubObject(localeCombo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </div>                                                        " & vbCrLf & "                            "))
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNotificationsButton() As Telerik.Web.UI.RadButton
        Dim button As New Telerik.Web.UI.RadButton()
        Me.NotificationsButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "NotificationsButton"
        button.Skin = "Windows7"
        button.Text = "Choose Email Notifications"
        CType(button, IAttributeAccessor).SetAttribute("style", "vertical-align: baseline;")
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserHasNotificationGroups1() As Label
        Dim lbl As New Label()
        Me.UserHasNotificationGroups1 = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "UserHasNotificationGroups1"
        lbl.ForeColor = System.Drawing.Color.FromArgb(204, 0, 51)
        lbl.Text = "Please Note: Your Security Administrator(s) have set your Email Notifications for you, resulting in the feature being disabled."
        lbl.Height = New Unit(25.0, UnitType.Pixel)
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserHasNotificationGroups2() As Label
        Dim lbl As New Label()
        Me.UserHasNotificationGroups2 = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "UserHasNotificationGroups2"
        lbl.ForeColor = System.Drawing.Color.FromArgb(204, 0, 51)
        lbl.Text = "Please Note: Your Security Administrator(s) have set your Email Notifications for you, resulting in the feature being disabled."
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control38(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = Me.__BuildControl__control39()
        __ctrl.Add(item1)
        Dim item2 As ListItem = Me.__BuildControl__control40()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlReceiveDailyAuditReport() As RadioButtonList
        Dim list As New RadioButtonList()
        Me.ReceiveDailyAuditReport = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ReceiveDailyAuditReport"
        list.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control38(list.Items)
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserHasNotificationGroups3() As Label
        Dim lbl As New Label()
        Me.UserHasNotificationGroups3 = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "UserHasNotificationGroups3"
        lbl.ForeColor = System.Drawing.Color.FromArgb(204, 0, 51)
        lbl.Text = "Please Note: Your Security Administrator(s) have set your Email Notifications for you, resulting in the feature being disabled."
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control41(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = Me.__BuildControl__control42()
        __ctrl.Add(item1)
        Dim item2 As ListItem = Me.__BuildControl__control43()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonList3() As RadioButtonList
        Dim list As New RadioButtonList()
        Me.RadioButtonList3 = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "RadioButtonList3"
        list.RepeatDirection = RepeatDirection.Horizontal
        CType(list, IAttributeAccessor).SetAttribute("onclick", "showHideReportFrequency();")
        Me.__BuildControl__control41(list.Items)
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadComboBox2() As Telerik.Web.UI.RadComboBox
        Dim combo As New Telerik.Web.UI.RadComboBox()
        Me.RadComboBox2 = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "RadComboBox2"
        combo.Skin = "Windows7"
        combo.Width = New Unit(200.0, UnitType.Pixel)
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlReportFrequency() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        Me.ReportFrequency = div
        div.ID = "ReportFrequency"
        CType(div, IAttributeAccessor).SetAttribute("style", "display: block; vertical-align: top;")
        Dim combo As Telerik.Web.UI.RadComboBox
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <br /><br />" & vbCrLf & "                                        <strong>Expiring Passwords Report Frequency:</strong>" & vbCrLf & "                                        "))
        combo = Me.__BuildControlRadComboBox2()
        parser.AddParsedSubObject(combo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNotificationsPage() As Telerik.Web.UI.RadPageView
        Dim pageView As New Telerik.Web.UI.RadPageView()
        Me.NotificationsPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "NotificationsPage"
        Dim button As Telerik.Web.UI.RadButton
        Dim groupsLabel1, groupsLabel2 As Label
        Dim auditReportList As RadioButtonList
        Dim groupsLabel3 As Label
        Dim expiringReportList As RadioButtonList
        Dim frequencyDiv As HtmlGenericControl
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4546, 467, True))
        button = Me.__BuildControlNotificationsButton()
        parser.AddParsedSubObject(button)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <br />" & vbCrLf & "                                    "))
        groupsLabel1 = Me.__BuildControlUserHasNotificationGroups1()
        parser.AddParsedSubObject(groupsLabel1)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5013, 313, True))
        groupsLabel2 = Me.__BuildControlUserHasNotificationGroups2()
        parser.AddParsedSubObject(groupsLabel2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        auditReportList = Me.__BuildControlReceiveDailyAuditReport()
        parser.AddParsedSubObject(auditReportList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <br /><br />" & vbCrLf & "                                    " & vbCrLf & "                                    <strong>Email Me Expiring Passwords Report:</strong><br />" & vbCrLf & "                                    "))
        groupsLabel3 = Me.__BuildControlUserHasNotificationGroups3()
        parser.AddParsedSubObject(groupsLabel3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        expiringReportList = Me.__BuildControlRadioButtonList3()
        parser.AddParsedSubObject(expiringReportList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                        " & vbCrLf & "                                    "))
        frequencyDiv = Me.__BuildControlReportFrequency()
        parser.AddParsedSubObject(frequencyDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </div>" & vbCrLf & vbCrLf & "                            "))
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel4() As Label
        Dim lbl As New Label()
        Me.Label4 = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label4"
        lbl.Text = "Secure access to the following Navigation Tabs using the authentication options below:"
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Passwords"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Password Generator"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Expiring Passwords"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Auditing"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Preferences"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Administration"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control44(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = Me.__BuildControl__control45()
        __ctrl.Add(item1)
        Dim item2 As ListItem = Me.__BuildControl__control46()
        __ctrl.Add(item2)
        Dim item3 As ListItem = Me.__BuildControl__control47()
        __ctrl.Add(item3)
        Dim item4 As ListItem = Me.__BuildControl__control48()
        __ctrl.Add(item4)
        Dim item5 As ListItem = Me.__BuildControl__control49()
        __ctrl.Add(item5)
        Dim item6 As ListItem = Me.__BuildControl__control50()
        __ctrl.Add(item6)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTabsToSecure() As CheckBoxList
        Dim list As New CheckBoxList()
        Me.TabsToSecure = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "TabsToSecure"
        list.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control44(list.Items)
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "None Required"
        item.Value = "0"
        item.Selected = True
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Separate Password"
        item.Value = "1"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Active Directory Authentication"
        item.Value = "2"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use ScramblePad Authentication"
        item.Value = "3"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Forms Based Authentication"
        item.Value = "4"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control51(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control52()
        __ctrl.Add(item1)
        Dim item2 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control53()
        __ctrl.Add(item2)
        Dim item3 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control54()
        __ctrl.Add(item3)
        Dim item4 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control55()
        __ctrl.Add(item4)
        Dim item5 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control56()
        __ctrl.Add(item5)
        Dim item6 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control57()
        __ctrl.Add(item6)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTabsAuthenticationType() As Telerik.Web.UI.RadComboBox
        Dim combo As New Telerik.Web.UI.RadComboBox()
        Me.TabsAuthenticationType = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "TabsAuthenticationType"
        combo.Skin = "Windows7"
        combo.CausesValidation = False
        combo.Width = New Unit(307.0, UnitType.Pixel)
        combo.MaxHeight = New Unit(220.0, UnitType.Pixel)
        combo.OnClientSelectedIndexChanged = "showHideTabPassword"
        CType(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        Me.__BuildControl__control51(combo.Items)
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTabsPassword() As TextBox
        Dim box As New TextBox()
        Me.TabsPassword = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "TabsPassword"
        box.Width = New Unit(300.0, UnitType.Pixel)
        box.MaxLength = 100
        box.TextMode = TextBoxMode.Password
        box.AutoCompleteType = AutoCompleteType.Disabled
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthPassword1() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        Me.AuthPassword1 = div
        div.ID = "AuthPassword1"
        CType(div, IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim box As TextBox
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        box = Me.__BuildControlTabsPassword()
        parser.AddParsedSubObject(box)
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                    "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxPanel1() As Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Telerik.Web.UI.RadAjaxPanel()
        Me.RadAjaxPanel1 = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "RadAjaxPanel1"
        Dim combo As Telerik.Web.UI.RadComboBox
        Dim div As HtmlGenericControl
        Dim parser As IParserAccessor
        panel.Width = New Unit(100.0, UnitType.Percentage)
        panel.Height = New Unit(100.0, UnitType.Percentage)
        parser = panel
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        combo = Me.__BuildControlTabsAuthenticationType()
        parser.AddParsedSubObject(combo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <br /><br />" & vbCrLf & "                                    "))
        div = Me.__BuildControlAuthPassword1()
        parser.AddParsedSubObject(div)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return panel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSecureFeaturesPage() As Telerik.Web.UI.RadPageView
        Dim pageView As New Telerik.Web.UI.RadPageView()
        Me.SecureFeaturesPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "SecureFeaturesPage"
        Dim lbl As Label
        Dim list As CheckBoxList
        Dim panel As Telerik.Web.UI.RadAjaxPanel
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5326, 535, True))
        lbl = Me.__BuildControlLabel4()
        parser.AddParsedSubObject(lbl)
        parser.AddParsedSubObject(New LiteralControl("</strong>" & vbCrLf & "                                    "))
        list = Me.__BuildControlTabsToSecure()
        parser.AddParsedSubObject(list)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                     <br /> <br />" & vbCrLf & "                                   " & vbCrLf & "                                    "))
        panel = Me.__BuildControlRadAjaxPanel1()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5861, 261, True))
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationOptionMandatoryLabel() As Label
        Dim lbl As New Label()
        Me.AuthenticationOptionMandatoryLabel = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "AuthenticationOptionMandatoryLabel"
        lbl.Text = "Please Note: Your Authentication options have been set by your Security Administrator(s) and cannot be changed.<br><br><br>"
        lbl.Visible = False
        lbl.ForeColor = System.Drawing.Color.DarkRed
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use the System Wide Authentication Settings"
        item.Value = "-1"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.IsSeparator = True
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Only Use the default Passthrough AD Authentication"
        item.Value = "0"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Manual AD Authentication only after logout"
        item.Value = "1"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Manual AD Authentication always"
        item.Value = "2"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use ScramblePad Authentication"
        item.Value = "3"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Separate Password"
        item.Value = "4"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control58(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control59()
        __ctrl.Add(item1)
        Dim item2 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control60()
        __ctrl.Add(item2)
        Dim item3 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control61()
        __ctrl.Add(item3)
        Dim item4 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control62()
        __ctrl.Add(item4)
        Dim item5 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control63()
        __ctrl.Add(item5)
        Dim item6 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control64()
        __ctrl.Add(item6)
        Dim item7 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control65()
        __ctrl.Add(item7)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlSecondaryAuthentication() As Telerik.Web.UI.RadComboBox
        Dim combo As New Telerik.Web.UI.RadComboBox()
        Me.SecondaryAuthentication = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "SecondaryAuthentication"
        combo.Skin = "Windows7"
        combo.CausesValidation = False
        combo.Width = New Unit(300.0, UnitType.Pixel)
        combo.MaxHeight = New Unit(300.0, UnitType.Pixel)
        combo.OnClientSelectedIndexChanged = "showHideSeparatePassword"
        CType(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        Me.__BuildControl__control58(combo.Items)
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSeparatePassword() As TextBox
        Dim box As New TextBox()
        Me.SeparatePassword = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "SeparatePassword"
        box.Width = New Unit(300.0, UnitType.Pixel)
        box.MaxLength = 100
        box.TextMode = TextBoxMode.Password
        box.AutoCompleteType = AutoCompleteType.Disabled
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthPassword2() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        Me.AuthPassword2 = div
        div.ID = "AuthPassword2"
        CType(div, IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim box As TextBox
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        box = Me.__BuildControlSeparatePassword()
        parser.AddParsedSubObject(box)
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                                "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlScramblePadPin() As TextBox
        Dim box As New TextBox()
        Me.ScramblePadPin = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "ScramblePadPin"
        box.Visible = True
        box.Width = New Unit(90.0, UnitType.Pixel)
        box.Text = ""
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGeneratePinButton() As ImageButton
        Dim button As New ImageButton()
        Me.GeneratePinButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "GeneratePinButton"
        button.ImageUrl = "~/images/generatepassword.png"
        button.ImageAlign = ImageAlign.AbsMiddle
        button.OnClientClick = ""
        button.ToolTip = "Click to generate a new ScramblePad Pin Number - this will be saved as soon as you generate the pin."
        button.TabIndex = 101S
        button.CausesValidation = False
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlScramblePadMinPinLength() As Label
        Dim lbl As New Label()
        Me.ScramblePadMinPinLength = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "ScramblePadMinPinLength"
        lbl.Text = "(Minumum length is : )"
        CType(lbl, IAttributeAccessor).SetAttribute("style", "padding-left: 10px;")
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationOptionsPage() As Telerik.Web.UI.RadPageView
        Dim pageView As New Telerik.Web.UI.RadPageView()
        Me.AuthenticationOptionsPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "AuthenticationOptionsPage"
        Dim mandatoryLabel As Label
        Dim combo As Telerik.Web.UI.RadComboBox
        Dim div As HtmlGenericControl
        Dim pinBox As TextBox
        Dim pinButton As ImageButton
        Dim minLengthLabel As Label
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6122, 468, True))
        mandatoryLabel = Me.__BuildControlAuthenticationOptionMandatoryLabel()
        parser.AddParsedSubObject(mandatoryLabel)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6590, 887, True))
        combo = Me.__BuildControlSecondaryAuthentication()
        parser.AddParsedSubObject(combo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                <br /><br />" & vbCrLf & "                                                "))
        div = Me.__BuildControlAuthPassword2()
        parser.AddParsedSubObject(div)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7477, 620, True))
        pinBox = Me.__BuildControlScramblePadPin()
        parser.AddParsedSubObject(pinBox)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;"))
        pinButton = Me.__BuildControlGeneratePinButton()
        parser.AddParsedSubObject(pinButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "                        "))
        minLengthLabel = Me.__BuildControlScramblePadMinPinLength()
        parser.AddParsedSubObject(minLengthLabel)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8097, 1361, True))
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
        Dim multiPage As New Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPage1 = multiPage
        multiPage.ApplyStyleSheetSkin(Me)
        multiPage.ID = "RadMultiPage1"
        multiPage.SelectedIndex = 0
        Dim homeView, miscView, notificationsView, secureView, authView As Telerik.Web.UI.RadPageView
        Dim parser As IParserAccessor
        multiPage.Width = New Unit(805.0, UnitType.Pixel)
        multiPage.Height = New Unit(100.0, UnitType.Percentage)
        multiPage.CssClass = "multiPage"
        multiPage.BorderStyle = BorderStyle.Solid
        multiPage.BorderWidth = New Unit(2.0, UnitType.Pixel)
        multiPage.BorderColor = System.Drawing.Color.FromArgb(223, 233, 245)
        parser = multiPage
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <!-- Beginning of Home Page Tab -->" & vbCrLf & vbCrLf & "                            "))
        homeView = Me.__BuildControlHomePage()
        parser.AddParsedSubObject(homeView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <!-- End of Home Page Tab -->" & vbCrLf & vbCrLf & "                        <!-- Beginning of Miscellaneous Tab -->" & vbCrLf & "                            "))
        miscView = Me.__BuildControlMiscellaneousPage()
        parser.AddParsedSubObject(miscView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <!-- End of Miscellaneous Tab -->" & vbCrLf & vbCrLf & "                        <!-- Beginning of Notifications Tab -->" & vbCrLf & "                            "))
        notificationsView = Me.__BuildControlNotificationsPage()
        parser.AddParsedSubObject(notificationsView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <!-- End of Notifications Tab -->" & vbCrLf & vbCrLf & "                        <!-- Beginning of Tab Security Tab -->" & vbCrLf & vbCrLf & "                            "))
        secureView = Me.__BuildControlSecureFeaturesPage()
        parser.AddParsedSubObject(secureView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <!-- End of Tab Security Tab -->" & vbCrLf & vbCrLf & "                        <!-- Beginning of Authentication Options Tab -->" & vbCrLf & "                        "))
        authView = Me.__BuildControlAuthenticationOptionsPage()
        parser.AddParsedSubObject(authView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <!-- End of Authentication Options Tab -->" & vbCrLf & vbCrLf & "                        "))
        Return multiPage
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHelpButton() As LinkButton
        Dim button As New LinkButton()
        Me.HelpButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "HelpButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        button.ToolTip = "Show help information"
        button.OnClientClick = "top.openMyRadWindow('/help/passwords/preferences/default.aspx', '850', '570'); return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Help"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As LinkButton
        Dim button As New LinkButton()
        Me.SaveButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveButton"
        button.CssClass = "stLink"
        button.OnClientClick = "return checkPageValid()"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Save"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        Me.RequiredFieldValidator1 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator1"
        validator.ControlToValidate = "TabsPassword"
        validator.Display = ValidatorDisplay.None
        validator.Enabled = False
        validator.ErrorMessage = "Password is a required field"
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator2() As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        Me.RequiredFieldValidator2 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator2"
        validator.ControlToValidate = "SeparatePassword"
        validator.Display = ValidatorDisplay.None
        validator.Enabled = False
        validator.ErrorMessage = "Password is a required field"
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As ValidationSummary
        Dim summary As New ValidationSummary()
        Me.ValidationSummary1 = summary
        summary.ApplyStyleSheetSkin(Me)
        summary.ID = "ValidationSummary1"
        summary.Height = New Unit(67.0, UnitType.Pixel)
        summary.ShowMessageBox = True
        summary.ShowSummary = False
        Return summary
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "MainPanel"
        Dim img As Image
        Dim tabStrip As Telerik.Web.UI.RadTabStrip
        Dim multiPage As Telerik.Web.UI.RadMultiPage
        Dim helpLink, saveLink As LinkButton
        Dim validator1, validator2 As RequiredFieldValidator
        Dim summary As ValidationSummary
        Dim parser As IParserAccessor
        panel.Width = New Unit(100.0, UnitType.Percentage)
        panel.Height = New Unit(100.0, UnitType.Percentage)
        panel.CssClass = "mainPanel"
        parser = panel
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & "                <div class=""title"">" & vbCrLf & "                    "))
        img = Me.__BuildControlImage1()
        parser.AddParsedSubObject(img)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9458, 349, True))
        tabStrip = Me.__BuildControlRadTabStrip1()
        parser.AddParsedSubObject(tabStrip)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "                        "))
        multiPage = Me.__BuildControlRadMultiPage1()
        parser.AddParsedSubObject(multiPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     " & vbCrLf & "                <div style=""padding-top:10px; padding-left: 722px;"">" & vbCrLf & "                    "))
        helpLink = Me.__BuildControlHelpButton()
        parser.AddParsedSubObject(helpLink)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                    "))
        saveLink = Me.__BuildControlSaveButton()
        parser.AddParsedSubObject(saveLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </div>" & vbCrLf & "            </div>" & vbCrLf & vbCrLf & "        "))
        validator1 = Me.__BuildControlRequiredFieldValidator1()
        parser.AddParsedSubObject(validator1)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        validator2 = Me.__BuildControlRequiredFieldValidator2()
        parser.AddParsedSubObject(validator2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        summary = Me.__BuildControlValidationSummary1()
        parser.AddParsedSubObject(summary)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        "))
        Return panel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPopUpMessage() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        Me.PopUpMessage = div
        div.ID = "PopUpMessage"
        CType(div, IAttributeAccessor).SetAttribute("class", "popupmessage")
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim form As New HtmlForm()
        Me.form1 = form
        form.ID = "form1"
        Dim scriptManager As Telerik.Web.UI.RadScriptManager
        Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
        Dim panel As Telerik.Web.UI.RadAjaxPanel
        Dim popUp As HtmlGenericControl
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "         "))
        scriptManager = Me.__BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "         "))
        ajaxManager = Me.__BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">    " & vbCrLf & vbCrLf & "        "))
        panel = Me.__BuildControlMainPanel()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
        popUp = Me.__BuildControlPopUpMessage()
        parser.AddParsedSubObject(popUp)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return form
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As preferences_default_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim head As HtmlHead = Me.__BuildControlHead1()
        Dim form As HtmlForm
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(head)
        form = Me.__BuildControlform1()
        parser.AddParsedSubObject(form)
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control1))
    End Sub

    Private Sub __Render__control1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __w.Write(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(vbCrLf & "<body>" & vbCrLf & "    ")
        parameterContainer.Controls(1).RenderControl(__w)
        __w.Write(vbCrLf & "</body>" & vbCrLf & "</html>")
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(preferences_default_aspx.__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(preferences_default_aspx.__fileDependencies)
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 210336909
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
