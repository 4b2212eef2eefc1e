Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class passwords_shared_addpasswordlist_aspx
    Inherits Global.passwords_Shared_addpasswordlist

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/passwords/shared/addpasswordlist.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/passwords/shared/addpasswordlist.aspx"
            dependencies(1) = "~/passwords/shared/addpasswordlist.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Dim result As Boolean = False
            Return result
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControlStylesheetLink() As HtmlLink
        Dim result As HtmlLink
        Dim link As HtmlLink = New HtmlLink()
        link.Href = "~/App_Themes/stylesheet.css"
        CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
        result = link
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPageTitle() As HtmlTitle
        Dim result As HtmlTitle
        Dim title As HtmlTitle = New HtmlTitle()
        Dim parser As IParserAccessor = title
        parser.AddParsedSubObject(New LiteralControl("Passwordstate"))
        result = title
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
        Dim result As Telerik.Web.UI.RadCodeBlock
        Dim codeBlock As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock1 = codeBlock
        codeBlock.ID = "RadCodeBlock1"
        codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
        result = codeBlock
        Return result
    End Function

    Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __w.Write(vbCrLf & "    <script type=""text/javascript"">" & vbCrLf & "        function pageLoad() {" & vbCrLf & "            //Give the RadComboBox focus - we need a delay for IE8 - seems to be a known issue" & vbCrLf & "            setTimeout(function () {" & vbCrLf & "                document.getElementById('")
        __w.Write(PasswordList.ClientID)
        __w.Write("').focus();" & vbCrLf & "            }, 500);" & vbCrLf & vbCrLf & vbCrLf & "            ")
        If Request.QueryString("NavFrom") <> "AdminArea" Then
            __w.Write(vbCrLf & "                document.getElementById('")
            __w.Write(HiddenSelectedTreeNode.ClientID)
            __w.Write("').value = window.parent.getSelectedTreeNode();" & vbCrLf & vbCrLf & "                 ")
            If Request.QueryString("RefreshTree") = "True" Then
                __w.Write(vbCrLf & "                //Path is up to /defaultshell.aspx, down to /navshell.aspx, then down to /navigation/passwords.aspx" & vbCrLf & "                window.parent.RefreshPasswordsTree('")
                __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")))
                __w.Write("');" & vbCrLf & "                ")
            End If
        End If
        Me.WriteUTF8ResourceString(__w, 24889, 362, True)
        __w.Write(RadListBox1.ClientID)
        Me.WriteUTF8ResourceString(__w, 25251, 840, True)
        __w.Write(RadListBox2.ClientID)
        Me.WriteUTF8ResourceString(__w, 26091, 497, True)
        __w.Write(RadListBox2.ClientID)
        Me.WriteUTF8ResourceString(__w, 26588, 397, True)
        If Request.QueryString("NavFrom") <> "AdminArea" Then
            __w.Write(vbCrLf & "                top.document.location.href='/';" & vbCrLf & "            ")
        Else
            __w.Write(vbCrLf & "                document.location.href='/admin/passwords/default.aspx';" & vbCrLf & "            ")
        End If
        __w.Write(vbCrLf & "        }" & vbCrLf & vbCrLf & "        function MarkAsPrivateClicked() {" & vbCrLf & "            " & vbCrLf & "            ")
        If Request.QueryString("NavFrom") <> "AdminArea" Then
            __w.Write(vbCrLf & "                top.document.location.href='/';" & vbCrLf & "            ")
        Else
            __w.Write(vbCrLf & "                document.location.href='/admin/passwords/default.aspx';" & vbCrLf & "            ")
        End If
        Me.WriteUTF8ResourceString(__w, 26985, 269, True)
        __w.Write(AuthenticationType.ClientID)
        Me.WriteUTF8ResourceString(__w, 27254, 347, True)
        __w.Write(AuthenticationPerSession.ClientID)
        Me.WriteUTF8ResourceString(__w, 27601, 472, True)
        __w.Write(AuthenticationPerSession.ClientID)
        Me.WriteUTF8ResourceString(__w, 28073, 719, True)
        __w.Write(PreventPasswordReuseCheckBox.ClientID)
        __w.Write("').checked;" & vbCrLf & vbCrLf & "        if (value == true)" & vbCrLf & "            document.getElementById('")
        __w.Write(PreventPasswordReuse.ClientID)
        __w.Write("').disabled = false;" & vbCrLf & "        else" & vbCrLf & "            document.getElementById('")
        __w.Write(PreventPasswordReuse.ClientID)
        __w.Write("').disabled = true;" & vbCrLf & "        " & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function ResetExpiryDateClicked() {" & vbCrLf & "        value = document.getElementById('")
        __w.Write(ExpiryDateResetOption.ClientID)
        __w.Write("').checked;" & vbCrLf & vbCrLf & "        if (value == true) {" & vbCrLf & "            document.getElementById('")
        __w.Write(ResetExpiryDate.ClientID)
        __w.Write("').disabled = false;" & vbCrLf & "            document.getElementById('")
        __w.Write(ResetExpiryDate.ClientID)
        __w.Write("').value = '90';" & vbCrLf & "        }" & vbCrLf & "        else {" & vbCrLf & "            document.getElementById('")
        __w.Write(ResetExpiryDate.ClientID)
        __w.Write("').disabled = true;" & vbCrLf & "            document.getElementById('")
        __w.Write(ResetExpiryDate.ClientID)
        __w.Write("').value = '0';" & vbCrLf & "        }" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function PreviewPasswordStrengthPolicy() {" & vbCrLf & "        var combo = $find(""")
        __w.Write(PasswordStrengthComboBox.ClientID)
        Me.WriteUTF8ResourceString(__w, 28792, 294, True)
        __w.Write(PasswordGeneratorComboBox.ClientID)
        __w.Write(""");" & vbCrLf & "        var item = combo.get_value(); //accessing the item using the index" & vbCrLf & "        top.openMyRadWindow('/help/passwordgenerator.aspx?PasswordGeneratorID=' + item, 660, 570); return false;" & vbCrLf & "    }" & vbCrLf & "</script> " & vbCrLf)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim result As HtmlHead
        Dim head As HtmlHead = New HtmlHead("head")
        Head1 = head
        head.ID = "Head1"
        Dim link As HtmlLink = __BuildControlStylesheetLink()
        Dim title As HtmlTitle
        Dim codeBlock As Telerik.Web.UI.RadCodeBlock
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(link)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.4.4.min.js""></script>" & vbCrLf & "    "))
        title = __BuildControlPageTitle()
        parser.AddParsedSubObject(title)
        codeBlock = __BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(codeBlock)
        result = head
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim result As Telerik.Web.UI.RadScriptManager
        Dim manager As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager()
        RadScriptManager1 = manager
        manager.ID = "RadScriptManager1"
        result = manager
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadToolTipManager1() As Telerik.Web.UI.RadToolTipManager
        Dim result As Telerik.Web.UI.RadToolTipManager
        Dim manager As Telerik.Web.UI.RadToolTipManager = New Telerik.Web.UI.RadToolTipManager()
        RadToolTipManager1 = manager
        manager.ApplyStyleSheetSkin(Me)
        manager.ID = "RadToolTipManager1"
        manager.Skin = "Windows7"
        manager.AutoTooltipify = True
        manager.OffsetY = 15
        manager.AutoCloseDelay = 20000
        manager.Position = Telerik.Web.UI.ToolTipPosition.BottomRight
        result = manager
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNodeImagePanelUpdate() As Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "NodeImagePanel"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlImageComboBoxUpdatedControls(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated As Telerik.Web.UI.AjaxUpdatedControl = __BuildControlNodeImagePanelUpdate()
        __ctrl.Add(updated)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlImageComboBoxAjaxSetting() As Telerik.Web.UI.AjaxSetting
        Dim result As Telerik.Web.UI.AjaxSetting
        Dim setting As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "ImageComboBox"
        __BuildControlImageComboBoxUpdatedControls(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlRadAjaxManager1Settings(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
        Dim setting As Telerik.Web.UI.AjaxSetting = __BuildControlImageComboBoxAjaxSetting()
        __ctrl.Add(setting)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim result As Telerik.Web.UI.RadAjaxManager
        Dim manager As Telerik.Web.UI.RadAjaxManager = New Telerik.Web.UI.RadAjaxManager()
        RadAjaxManager1 = manager
        manager.ApplyStyleSheetSkin(Me)
        manager.ID = "RadAjaxManager1"
        __BuildControlRadAjaxManager1Settings(manager.AjaxSettings)
        result = manager
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Image
        Dim result As Image
        Dim img As Image = New Image()
        Image2 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image2"
        img.ImageUrl = "~/images/plus.png"
        img.ImageAlign = ImageAlign.AbsMiddle
        CType(img, IAttributeAccessor).SetAttribute("style", "margin-right: 7px;")
        result = img
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPermissions() As Label
        Dim result As Label
        Dim lbl As Label = New Label()
        DefaultPermissions = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "DefaultPermissions"
        lbl.ForeColor = System.Drawing.Color.FromArgb(204, 0, 51)
        lbl.Text = "'Administrator'"
        result = lbl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDetailsTab() As Telerik.Web.UI.RadTab
        Dim result As Telerik.Web.UI.RadTab
        Dim tab As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Password List Details"
        result = tab
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCustomizeFieldsTab() As Telerik.Web.UI.RadTab
        Dim result As Telerik.Web.UI.RadTab
        Dim tab As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Customize Fields"
        result = tab
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGuideTab() As Telerik.Web.UI.RadTab
        Dim result As Telerik.Web.UI.RadTab
        Dim tab As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Guide"
        result = tab
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlRadTabStrip1Tabs(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
        Dim detailsTab As Telerik.Web.UI.RadTab = __BuildControlDetailsTab()
        __ctrl.Add(detailsTab)
        Dim fieldsTab As Telerik.Web.UI.RadTab = __BuildControlCustomizeFieldsTab()
        __ctrl.Add(fieldsTab)
        Dim guideTab As Telerik.Web.UI.RadTab = __BuildControlGuideTab()
        __ctrl.Add(guideTab)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
        Dim result As Telerik.Web.UI.RadTabStrip
        Dim tabStrip As Telerik.Web.UI.RadTabStrip = New Telerik.Web.UI.RadTabStrip()
        RadTabStrip1 = tabStrip
        tabStrip.ApplyStyleSheetSkin(Me)
        tabStrip.ID = "RadTabStrip1"
        tabStrip.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
        tabStrip.SelectedIndex = 0
        tabStrip.MultiPageID = "RadMultiPage1"
        tabStrip.Skin = "Windows7"
        tabStrip.CausesValidation = False
        __BuildControlRadTabStrip1Tabs(tabStrip.Tabs)
        result = tabStrip
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage5() As Image
        Dim result As Image
        Dim img As Image = New Image()
        Image5 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image5"
        img.ImageUrl = "~/images/comment.png"
        img.ToolTip = "Specify general details about the Password List here, then appropriate <br/> fields/settings in the 'Customize Fields' and 'Guide' tabs."
        result = img
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Label
        Dim result As Label
        Dim lbl As Label = New Label()
        Label1 = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label1"
        lbl.Text = "Password List"
        result = lbl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordList() As TextBox
        Dim result As TextBox
        Dim box As TextBox = New TextBox()
        PasswordList = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "PasswordList"
        Dim size As Unit = New Unit(300.0, UnitType.Pixel)
        box.Width = size
        box.MaxLength = 50
        result = box
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel3() As Label
        Dim result As Label
        Dim lbl As Label = New Label()
        Label3 = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label3"
        lbl.Text = "Description"
        result = lbl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDescription() As TextBox
        Dim result As TextBox
        Dim box As TextBox = New TextBox()
        Description = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "Description"
        Dim size As Unit = New Unit(300.0, UnitType.Pixel)
        box.Width = size
        box.MaxLength = 255
        result = box
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel4() As Label
        Dim result As Label
        Dim lbl As Label = New Label()
        Label4 = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label4"
        lbl.Text = "Image"
        result = lbl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNodeImage() As Image
        Dim result As Image
        Dim img As Image = New Image()
        NodeImage = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "NodeImage"
        img.ImageAlign = ImageAlign.AbsMiddle
        result = img
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSelectImageItem() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "- Select Image -"
        item.Font.Italic = True
        item.Value = ""
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlImageComboBoxItems(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item As Telerik.Web.UI.RadComboBoxItem = __BuildControlSelectImageItem()
        __ctrl.Add(item)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlImageComboBox() As Telerik.Web.UI.RadComboBox
        Dim result As Telerik.Web.UI.RadComboBox
        Dim combo As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
        ImageComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "ImageComboBox"
        combo.Skin = "Windows7"
        Dim size As Unit = New Unit(307.0, UnitType.Pixel)
        combo.Width = size
        combo.AutoPostBack = True
        combo.CausesValidation = False
        size = New Unit(220.0, UnitType.Pixel)
        combo.MaxHeight = size
        __BuildControlImageComboBoxItems(combo.Items)
        result = combo
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHintButton() As Image
        Dim result As Image
        Dim img As Image = New Image()
        HintButton = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "HintButton"
        img.ImageUrl = "~/images/viewguide.png"
        img.ImageAlign = ImageAlign.AbsMiddle
        img.ToolTip = "<br />You can add more images to this dropdown list by asking a Security <br />Administrator of Passwordstate as they have the access to do this. <br /><br />When preparing images for them ensure they are no larger than <br />20x20 pixels, and the must be in either png, gif or jpg format.<br /><br />"
        result = img
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNodeImagePanel() As Telerik.Web.UI.RadAjaxPanel
        Dim result As Telerik.Web.UI.RadAjaxPanel
        Dim panel As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
        NodeImagePanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "NodeImagePanel"
        Dim nodeImg As Image
        Dim combo As Telerik.Web.UI.RadComboBox
        Dim hint As Image
        Dim parser As IParserAccessor
        Dim size As Unit = New Unit(100.0, UnitType.Percentage)
        panel.Width = size
        size = New Unit(100.0, UnitType.Percentage)
        panel.Height = size
        parser = panel
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        nodeImg = __BuildControlNodeImage()
        parser.AddParsedSubObject(nodeImg)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        combo = __BuildControlImageComboBox()
        parser.AddParsedSubObject(combo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        &nbsp;"))
        hint = __BuildControlHintButton()
        parser.AddParsedSubObject(hint)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        <br /><br />" & vbCrLf & "                                                        "))
        result = panel
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel5() As Label
        Dim result As Label
        Dim lbl As Label = New Label()
        Label5 = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label5"
        lbl.Text = "Password Strength Policy"
        result = lbl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthComboBox() As Telerik.Web.UI.RadComboBox
        Dim result As Telerik.Web.UI.RadComboBox
        Dim combo As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
        PasswordStrengthComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "PasswordStrengthComboBox"
        combo.Skin = "Windows7"
        Dim size As Unit = New Unit(307.0, UnitType.Pixel)
        combo.Width = size
        combo.AutoPostBack = True
        combo.CausesValidation = False
        size = New Unit(220.0, UnitType.Pixel)
        combo.MaxHeight = size
        result = combo
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage6() As Image
        Dim result As Image
        Dim img As Image = New Image()
        Image6 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image6"
        img.ImageUrl = "~/images/viewguide.png"
        img.ImageAlign = ImageAlign.AbsMiddle
        img.ToolTip = "Select which Password Strength Policy you would like applied to this Password List"
        result = img
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthImage() As ImageButton
        Dim result As ImageButton
        Dim button As ImageButton = New ImageButton()
        PasswordStrengthImage = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "PasswordStrengthImage"
        button.ImageUrl = "~/images/passwordstrength.png"
        button.ImageAlign = ImageAlign.AbsMiddle
        button.CausesValidation = False
        button.ToolTip = "Click to view Password Strength Policy for this selection"
        button.OnClientClick = "PreviewPasswordStrengthPolicy(); return false;"
        result = button
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlStrengthPolicyPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim result As Telerik.Web.UI.RadAjaxPanel
        Dim panel As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
        StrengthPolicyPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "StrengthPolicyPanel"
        Dim combo As Telerik.Web.UI.RadComboBox
        Dim guideImg As Image
        Dim strengthButton As ImageButton
        Dim parser As IParserAccessor
        Dim size As Unit = New Unit(100.0, UnitType.Percentage)
        panel.Width = size
        size = New Unit(100.0, UnitType.Percentage)
        panel.Height = size
        parser = panel
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        combo = __BuildControlPasswordStrengthComboBox()
        parser.AddParsedSubObject(combo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        &nbsp;"))
        guideImg = __BuildControlImage6()
        parser.AddParsedSubObject(guideImg)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        &nbsp;"))
        strengthButton = __BuildControlPasswordStrengthImage()
        parser.AddParsedSubObject(strengthButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        <br /><br />" & vbCrLf & "                                                        "))
        result = panel
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel6() As Label
        Dim result As Label
        Dim lbl As Label = New Label()
        Label6 = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label6"
        lbl.Text = "Password Generator"
        result = lbl
        Return result
    End Function
End Class
End Namespace
