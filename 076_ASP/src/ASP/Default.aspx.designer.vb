Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class admin_auditing_default_aspx
    Inherits Global.admin_auditing_default

    '''<summary>
    '''Head1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    '''<summary>
    '''Image2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''Image1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''QueryType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents QueryType As Global.System.Web.UI.WebControls.RadioButtonList

    '''<summary>
    '''ExportButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ExportButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''ExportAllButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ExportAllButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''HelpButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HelpButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''PurgeAuditingDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PurgeAuditingDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GridActions control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GridActions As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''PopUpMessage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''form1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/admin/auditing/Default.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/admin/auditing/Default.aspx"
            dependencies(1) = "~/admin/auditing/default.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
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
    Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
        Dim codeBlock As New RadCodeBlock()
        RadCodeBlock1 = codeBlock
        codeBlock.ID = "RadCodeBlock1"
        codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
        Return codeBlock
    End Function

    Private Sub __RenderRadCodeBlock1(writer As HtmlTextWriter, parameterContainer As Control)
        Me.WriteUTF8ResourceString(writer, 2266, 865, True)
        If Session("PassiveNode") = False Then
            Me.WriteUTF8ResourceString(writer, 3131, 436, True)
        End If
        Me.WriteUTF8ResourceString(writer, 3567, 672, True)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim head As New HtmlHead("head")
        Head1 = head
        head.ID = "Head1"
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <!-- Setting Compatibility Mode for IE 9 to ensure the some HTML elements display correctly -->" & vbCrLf & "    <!-- "))
        parser.AddParsedSubObject(__BuildControl__control2())
        parser.AddParsedSubObject(New LiteralControl(" -->" & vbCrLf & vbCrLf))
        parser.AddParsedSubObject(__BuildControl__control3())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library.min.js""></script>" & vbCrLf & "  <script type=""text/javascript"" src=""/App_JScript/jquery-1.4.4.min.js""></script>" & vbCrLf))
        parser.AddParsedSubObject(__BuildControl__control4())
        parser.AddParsedSubObject(__BuildControlRadCodeBlock1())
        Return head
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        Dim scriptManager As New RadScriptManager()
        RadScriptManager1 = scriptManager
        scriptManager.ID = "RadScriptManager1"
        Return scriptManager
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadToolTipManager1() As RadToolTipManager
        Dim toolTipManager As New RadToolTipManager()
        RadToolTipManager1 = toolTipManager
        toolTipManager.ApplyStyleSheetSkin(Me)
        toolTipManager.ID = "RadToolTipManager1"
        toolTipManager.Skin = "Windows7"
        toolTipManager.AutoTooltipify = True
        toolTipManager.OffsetY = 15
        toolTipManager.AutoCloseDelay = 20000
        toolTipManager.Position = ToolTipPosition.BottomRight
        Return toolTipManager
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control5(clientEvents As AjaxClientEvents)
        clientEvents.OnRequestStart = "onRequestStart"
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "RadGrid1"
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control8(updatedControls As AjaxUpdatedControlsCollection)
        updatedControls.Add(__BuildControl__control9())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RadGrid1"
        __BuildControl__control8(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "RadGrid1"
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(updatedControls As AjaxUpdatedControlsCollection)
        updatedControls.Add(__BuildControl__control12())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "ExportButton"
        __BuildControl__control11(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "RadGrid1"
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(updatedControls As AjaxUpdatedControlsCollection)
        updatedControls.Add(__BuildControl__control15())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "ExportAllButton"
        __BuildControl__control14(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(settings As AjaxSettingsCollection)
        settings.Add(__BuildControl__control7())
        settings.Add(__BuildControl__control10())
        settings.Add(__BuildControl__control13())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
        Dim ajaxManager As New RadAjaxManager()
        RadAjaxManager1 = ajaxManager
        ajaxManager.ApplyStyleSheetSkin(Me)
        ajaxManager.ID = "RadAjaxManager1"
        ajaxManager.EnableHistory = True
        __BuildControl__control5(ajaxManager.ClientEvents)
        __BuildControl__control6(ajaxManager.AjaxSettings)
        Return ajaxManager
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As WebControls.Image
        Dim img As New WebControls.Image()
        Image2 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image2"
        img.ImageUrl = "~/images/auditing.png"
        img.ImageAlign = WebControls.ImageAlign.TextTop
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage1() As WebControls.Image
        Dim img As New WebControls.Image()
        Image1 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image1"
        img.ImageUrl = "~/images/comment.png"
        img.ToolTip = "You can filter the auditing records by using the options below, or the column filters in the grid."
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As WebControls.ListItem
        Dim item As New WebControls.ListItem()
        item.Value = "Password Lists"
        item.Selected = True
        item.Text = "Password Lists"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As WebControls.ListItem
        Dim item As New WebControls.ListItem()
        item.Value = "Security Administrator Activities"
        item.Text = "Security Administrator Activities"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control16(items As WebControls.ListItemCollection)
        items.Add(__BuildControl__control17())
        items.Add(__BuildControl__control18())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlQueryType() As WebControls.RadioButtonList
        Dim list As New WebControls.RadioButtonList()
        QueryType = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "QueryType"
        list.RepeatDirection = WebControls.RepeatDirection.Horizontal
        list.AutoPostBack = True
        __BuildControl__control16(list.Items)
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "- Select Password List -"
        item.Font.Italic = True
        item.Value = ""
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control19(items As RadComboBoxItemCollection)
        items.Add(__BuildControl__control20())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordListComboBox() As RadComboBox
        Dim combo As New RadComboBox()
        PasswordListComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "PasswordListComboBox"
        combo.Skin = "Windows7"
        combo.Width = New WebControls.Unit(220.0, WebControls.UnitType.Pixel)
        combo.AutoPostBack = False
        combo.MaxHeight = New WebControls.Unit(300.0, WebControls.UnitType.Pixel)
        combo.CausesValidation = False
        combo.EmptyMessage = "- Select Password List -"
        combo.AllowCustomText = True
        combo.DataTextField = "PasswordList"
        combo.DataValueField = "PasswordListID"
        __BuildControl__control19(combo.Items)
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "- Select Activity Type -"
        item.Font.Italic = True
        item.Value = ""
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Access Granted"
        item.Value = "Access Granted"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Access Removed"
        item.Value = "Access Removed"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Access Updated"
        item.Value = "Access Updated"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Document Deleted"
        item.Value = "Document Deleted"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Document Updated"
        item.Value = "Document Updated"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Document Uploaded"
        item.Value = "Document Uploaded"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Document Viewed"
        item.Value = "Document Viewed"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Handshake Approval Requested"
        item.Value = "Handshake Approval Requested"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Added"
        item.Value = "Password Added"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Copied to Clipboard"
        item.Value = "Password Copied to Clipboard"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Deleted"
        item.Value = "Password Deleted"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password History Exported"
        item.Value = "Password History Exported"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password List Added"
        item.Value = "Password List Added"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password List Authentication"
        item.Value = "Password List Authentication"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password List Deleted"
        item.Value = "Password List Deleted"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password List Updated"
        item.Value = "Password List Updated"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Restored"
        item.Value = "Password Restored"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Screen Opened"
        item.Value = "Password Screen Opened"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Updated"
        item.Value = "Password Updated"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Viewed"
        item.Value = "Password Viewed"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Passwords Exported"
        item.Value = "Passwords Exported"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "UserName Copied to Clipboard"
        item.Value = "UserName Copied to Clipboard"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Windows Account Synchronization"
        item.Value = "Windows Account Synchronization"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control21(items As RadComboBoxItemCollection)
        items.Add(__BuildControl__control22())
        items.Add(__BuildControl__control23())
        items.Add(__BuildControl__control24())
        items.Add(__BuildControl__control25())
        items.Add(__BuildControl__control26())
        items.Add(__BuildControl__control27())
        items.Add(__BuildControl__control28())
        items.Add(__BuildControl__control29())
        items.Add(__BuildControl__control30())
        items.Add(__BuildControl__control31())
        items.Add(__BuildControl__control32())
        items.Add(__BuildControl__control33())
        items.Add(__BuildControl__control34())
        items.Add(__BuildControl__control35())
        items.Add(__BuildControl__control36())
        items.Add(__BuildControl__control37())
        items.Add(__BuildControl__control38())
        items.Add(__BuildControl__control39())
        items.Add(__BuildControl__control40())
        items.Add(__BuildControl__control41())
        items.Add(__BuildControl__control42())
        items.Add(__BuildControl__control43())
        items.Add(__BuildControl__control44())
        items.Add(__BuildControl__control45())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlActivityTypeComboBox() As RadComboBox
        Dim combo As New RadComboBox()
        ActivityTypeComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "ActivityTypeComboBox"
        combo.Skin = "Windows7"
        combo.Width = New WebControls.Unit(235.0, WebControls.UnitType.Pixel)
        combo.AutoPostBack = False
        combo.MaxHeight = New WebControls.Unit(300.0, WebControls.UnitType.Pixel)
        combo.CausesValidation = False
        combo.EmptyMessage = "- Select Activity Type -"
        combo.AllowCustomText = True
        __BuildControl__control21(combo.Items)
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control46(dateInput As RadDateInput)
        dateInput.ID = "BeginDateInput"
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlBeginDatePicker() As RadDatePicker
        Dim picker As New RadDatePicker()
        BeginDatePicker = picker
        picker.ApplyStyleSheetSkin(Me)
        picker.ID = "BeginDatePicker"
        picker.Width = New WebControls.Unit(110.0, WebControls.UnitType.Pixel)
        picker.Skin = "Windows7"
        __BuildControl__control46(picker.DateInput)
        Return picker
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control47(dateInput As RadDateInput)
        dateInput.ID = "EndDateInput"
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlEndDatePicker() As RadDatePicker
        Dim picker As New RadDatePicker()
        EndDatePicker = picker
        picker.ApplyStyleSheetSkin(Me)
        picker.ID = "EndDatePicker"
        picker.Width = New WebControls.Unit(110.0, WebControls.UnitType.Pixel)
        picker.Skin = "Windows7"
        __BuildControl__control47(picker.DateInput)
        Return picker
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSearchButton() As RadButton
        Dim button As New RadButton()
        SearchButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SearchButton"
        button.Skin = "Windows7"
        button.Text = "Search"
        button.CausesValidation = False
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As GridDateTimeColumn
        Dim column As New GridDateTimeColumn()
        column.DataField = "AuditDate"
        column.HeaderText = "Date"
        column.SortExpression = "AuditDate"
        column.UniqueName = "AuditDate"
        column.DataType = GetType(DateTime)
        column.ItemStyle.Width = New WebControls.Unit(175.0, WebControls.UnitType.Pixel)
        column.HeaderStyle.Width = New WebControls.Unit(175.0, WebControls.UnitType.Pixel)
        column.FilterControlWidth = New WebControls.Unit(140.0, WebControls.UnitType.Pixel)
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        literal.TemplateControl = Me
        AddHandler literal.DataBinding, AddressOf __DataBind__control53
        Return literal
    End Function

    Public Sub __DataBind__control53(sender As Object, e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Eval("FirstName").ToString()), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control52(templateContainer As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control53()
        Dim parser As IParserAccessor = templateContainer
        parser.AddParsedSubObject(literal)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control54(style As WebControls.TableItemStyle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control52), Nothing)
        column.DataField = "FirstName"
        column.UniqueName = "FirstName"
        column.SortExpression = "FirstName"
        column.HeaderText = "First Name"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        __BuildControl__control54(column.ItemStyle)
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        literal.TemplateControl = Me
        AddHandler literal.DataBinding, AddressOf __DataBind__control57
        Return literal
    End Function

    Public Sub __DataBind__control57(sender As Object, e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Eval("Surname").ToString()), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control56(templateContainer As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control57()
        Dim parser As IParserAccessor = templateContainer
        parser.AddParsedSubObject(literal)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control58(style As WebControls.TableItemStyle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control56), Nothing)
        column.DataField = "Surname"
        column.UniqueName = "Surname"
        column.SortExpression = "Surname"
        column.HeaderText = "Surname"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        __BuildControl__control58(column.ItemStyle)
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        literal.TemplateControl = Me
        AddHandler literal.DataBinding, AddressOf __DataBind__control61
        Return literal
    End Function

    Public Sub __DataBind__control61(sender As Object, e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(Eval("IPAddress").ToString(), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control60(templateContainer As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control61()
        Dim parser As IParserAccessor = templateContainer
        parser.AddParsedSubObject(literal)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control62(style As WebControls.TableItemStyle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control60), Nothing)
        column.DataField = "IPAddress"
        column.UniqueName = "IPAddress"
        column.SortExpression = "IPAddress"
        column.HeaderText = "IP Address"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        __BuildControl__control62(column.ItemStyle)
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        literal.TemplateControl = Me
        AddHandler literal.DataBinding, AddressOf __DataBind__control65
        Return literal
    End Function

    Public Sub __DataBind__control65(sender As Object, e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(Eval("Activity").ToString(), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control64(templateContainer As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control65()
        Dim parser As IParserAccessor = templateContainer
        parser.AddParsedSubObject(literal)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control66(style As WebControls.TableItemStyle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control64), Nothing)
        column.DataField = "Activity"
        column.UniqueName = "Activity"
        column.SortExpression = "Activity"
        column.HeaderText = "Activity"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        __BuildControl__control66(column.ItemStyle)
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control69() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(3, 2)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "            ")
        literal.SetStaticString(1, vbCrLf & "            ")
        literal.SetStaticString(2, vbCrLf & "         ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control69
        Return literal
    End Function

    Public Sub __DataBind__control69(sender As Object, e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Eval("Description").ToString()), CultureInfo.CurrentCulture))
        Dim hasNoPassword As Boolean = DataBinder.Eval(container.DataItem, "PasswordID").ToString() Is DBNull.Value Or DataBinder.Eval(container.DataItem, "PasswordID").ToString() = ""
        target.SetDataBoundString(1, Convert.ToString(IIf(hasNoPassword, "&nbsp;", "<a href='javascript: viewPassword(" & Eval("PasswordID").ToString() & ", " & Eval("PasswordListID").ToString() & ")');>View Password</a>&nbsp;|&nbsp;<a href='javascript: viewHistory(" & Eval("PasswordID").ToString() & ", " & Eval("PasswordListID").ToString() & ")');>View History</a>"), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control68(templateContainer As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control69()
        Dim parser As IParserAccessor = templateContainer
        parser.AddParsedSubObject(literal)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control70(style As WebControls.TableItemStyle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control68), Nothing)
        column.DataField = "Description"
        column.UniqueName = "Description"
        column.SortExpression = "Description"
        column.HeaderText = "Description"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        __BuildControl__control70(column.ItemStyle)
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control49(columns As GridColumnCollection)
        columns.Add(__BuildControl__control50())
        columns.Add(__BuildControl__control51())
        columns.Add(__BuildControl__control55())
        columns.Add(__BuildControl__control59())
        columns.Add(__BuildControl__control63())
        columns.Add(__BuildControl__control67())
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control48(tableView As GridTableView)
        tableView.DataKeyNames = New String() {"AuditDate"}
        tableView.ClientDataKeyNames = New String() {"AuditDate"}
        tableView.PagerStyle.Mode = GridPagerMode.Advanced
        __BuildControl__control49(tableView.Columns)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control71(grouping As GridGroupingSettings)
        grouping.CaseSensitive = False
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control73(selecting As GridSelecting)
        selecting.AllowRowSelect = False
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control74(resizing As GridResizing)
        resizing.AllowResizeToFit = True
        resizing.AllowColumnResize = True
        resizing.AllowRowResize = False
        resizing.ResizeGridOnColumnResize = False
        resizing.ClipCellContentOnResize = False
        resizing.EnableRealTimeResize = False
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control72(clientSettings As GridClientSettings)
        clientSettings.AllowColumnsReorder = True
        clientSettings.ReorderColumnsOnClient = False
        clientSettings.ColumnsReorderMethod = GridClientSettings.GridColumnsReorderMethod.Reorder
        clientSettings.EnableRowHoverStyle = True
        __BuildControl__control73(clientSettings.Selecting)
        __BuildControl__control74(clientSettings.Resizing)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control76(animation As AnimationSettings)
        animation.Type = AnimationType.OutQuint
        animation.Duration = 200
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control75(filterMenu As GridFilterMenu)
        filterMenu.Skin = "Windows7"
        filterMenu.EnableTheming = True
        __BuildControl__control76(filterMenu.CollapseAnimation)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadGrid1() As RadGrid
        Dim grid As New RadGrid()
        RadGrid1 = grid
        grid.ApplyStyleSheetSkin(Me)
        grid.ID = "RadGrid1"
        grid.AllowPaging = True
        grid.AllowSorting = True
        grid.ShowStatusBar = True
        grid.Skin = "Windows7"
        grid.AutoGenerateColumns = False
        CType(grid, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        grid.PageSize = 15
        grid.EnableLinqExpressions = False
        grid.AllowFilteringByColumn = True
        __BuildControl__control48(grid.MasterTableView)
        __BuildControl__control71(grid.GroupingSettings)
        __BuildControl__control72(grid.ClientSettings)
        __BuildControl__control75(grid.FilterMenu)
        Return grid
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExportButton() As WebControls.LinkButton
        Dim button As New WebControls.LinkButton()
        ExportButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ExportButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        button.ToolTip = "Export displayed audit details to a csv file"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Export"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExportAllButton() As WebControls.LinkButton
        Dim button As New WebControls.LinkButton()
        ExportAllButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ExportAllButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        button.ToolTip = "Export all audit details to a csv file"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Export All Records"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHelpButton() As WebControls.LinkButton
        Dim button As New WebControls.LinkButton()
        HelpButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "HelpButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        button.ToolTip = "Show help information"
        button.OnClientClick = "top.openMyRadWindow('/help/admin/auditing/default.aspx', '850', '600'); return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Help"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control78() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Purge Audit Records..."
        item.Font.Italic = True
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Purge Records > 3 months"
        item.Value = "1"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control81() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Purge Records > 6 months"
        item.Value = "2"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control82() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Purge Records > 1 year"
        item.Value = "3"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Purge Records > 2 years"
        item.Value = "4"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Purge Records > 3 years"
        item.Value = "5"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Purge All Records"
        item.Value = "0"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control77(items As RadComboBoxItemCollection)
        items.Add(__BuildControl__control78())
        items.Add(__BuildControl__control79())
        items.Add(__BuildControl__control80())
        items.Add(__BuildControl__control81())
        items.Add(__BuildControl__control82())
        items.Add(__BuildControl__control83())
        items.Add(__BuildControl__control84())
        items.Add(__BuildControl__control85())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlPurgeAuditing() As RadComboBox
        Dim combo As New RadComboBox()
        PurgeAuditing = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "PurgeAuditing"
        combo.Skin = "Windows7"
        combo.Width = New WebControls.Unit(180.0, WebControls.UnitType.Pixel)
        combo.AutoPostBack = True
        combo.OnClientSelectedIndexChanging = "purgeClicked"
        __BuildControl__control77(combo.Items)
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPurgeAuditingDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        PurgeAuditingDiv = div
        div.ID = "PurgeAuditingDiv"
        CType(div, IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlPurgeAuditing())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Grid Layout Actions..."
        item.Font.Italic = True
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Save Grid Layout"
        item.Value = "Save"
        item.ImageUrl = "/images/savegridlayout.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control90() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 10 Records"
        item.Value = "10"
        item.ImageUrl = "/images/records_10.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 15 Records"
        item.Value = "15"
        item.ImageUrl = "/images/records_15.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 20 Records"
        item.Value = "20"
        item.ImageUrl = "/images/records_20.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to All Records"
        item.Value = "0"
        item.ImageUrl = "/images/records_25.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control86(items As RadComboBoxItemCollection)
        items.Add(__BuildControl__control87())
        items.Add(__BuildControl__control88())
        items.Add(__BuildControl__control89())
        items.Add(__BuildControl__control90())
        items.Add(__BuildControl__control91())
        items.Add(__BuildControl__control92())
        items.Add(__BuildControl__control93())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlGridActionsComboBox() As RadComboBox
        Dim combo As New RadComboBox()
        GridActionsComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "GridActionsComboBox"
        combo.Skin = "Windows7"
        combo.Width = New WebControls.Unit(150.0, WebControls.UnitType.Pixel)
        combo.AutoPostBack = True
        combo.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
        __BuildControl__control86(combo.Items)
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGridActions() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        GridActions = div
        div.ID = "GridActions"
        CType(div, IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlGridActionsComboBox())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As RadAjaxPanel
        Dim panel As New RadAjaxPanel()
        MainPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "MainPanel"
        panel.Width = New WebControls.Unit(100.0, WebControls.UnitType.Percentage)
        panel.Height = New WebControls.Unit(100.0, WebControls.UnitType.Percentage)
        panel.CssClass = "mainPanel"
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & "         <div class=""title"">"))
        parser.AddParsedSubObject(__BuildControlImage2())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4239, 288, True))
        parser.AddParsedSubObject(__BuildControlImage1())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4527, 344, True))
        parser.AddParsedSubObject(__BuildControlQueryType())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "        <br />" & vbCrLf & "        <table>" & vbCrLf & "        <tr>" & vbCrLf & "            <td valign=""top"">" & vbCrLf & vbCrLf & "             <div style=""padding-bottom: 3px; font-weight: bold;"">Password List</div>" & vbCrLf & "                "))
        parser.AddParsedSubObject(__BuildControlPasswordListComboBox())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            </td>" & vbCrLf & "            <td valign=""top"" style=""width: 10px;""></td>" & vbCrLf & "            <td valign=""top"">" & vbCrLf & vbCrLf & "                <div style=""padding-bottom: 3px; font-weight: bold;"">Activity Type</div>" & vbCrLf & "                "))
        parser.AddParsedSubObject(__BuildControlActivityTypeComboBox())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            </td>" & vbCrLf & "            <td valign=""top"" style=""width: 10px;""></td>" & vbCrLf & "                " & vbCrLf & "            <td valign=""top"">" & vbCrLf & "                <div style=""padding-bottom: 3px;font-weight: bold;"">Begin Date</div>" & vbCrLf & "                "))
        parser.AddParsedSubObject(__BuildControlBeginDatePicker())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & vbCrLf & "            <td valign=""top"" style=""width: 10px;""></td>" & vbCrLf & vbCrLf & "            <td valign=""top"">" & vbCrLf & "                <div style=""padding-bottom: 3px; font-weight: bold;"">End Date</div>" & vbCrLf & "                "))
        parser.AddParsedSubObject(__BuildControlEndDatePicker())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & vbCrLf & "            <td valign=""top"" style=""width: 25px;""></td>" & vbCrLf & vbCrLf & "            <td valign=""bottom"">"))
        parser.AddParsedSubObject(__BuildControlSearchButton())
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "        </tr>" & vbCrLf & "        </table>" & vbCrLf & vbCrLf & "        </div>" & vbCrLf & "    </fieldset>" & vbCrLf & vbCrLf & "    <br /><br /><br />" & vbCrLf & "    </div>" & vbCrLf & "     "))
        parser.AddParsedSubObject(__BuildControlRadGrid1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div style=""margin-top: 8px;"">" & vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlExportButton())
        parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlExportAllButton())
        parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlHelpButton())
        parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "     "))
        parser.AddParsedSubObject(__BuildControlPurgeAuditingDiv())
        parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlGridActions())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & vbCrLf & "    </div>" & vbCrLf & "    "))
        Return panel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPopUpMessage() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        PopUpMessage = div
        div.ID = "PopUpMessage"
        CType(div, IAttributeAccessor).SetAttribute("class", "popupmessage")
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim form As New HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
        parser.AddParsedSubObject(__BuildControlRadScriptManager1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
        parser.AddParsedSubObject(__BuildControlRadToolTipManager1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlRadAjaxManager1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "     <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlMainPanel())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlPopUpMessage())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return form
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(page As admin_auditing_default_aspx)
        page.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim head As HtmlHead = __BuildControlHead1()
        Dim parser As IParserAccessor = page
        parser.AddParsedSubObject(head)
        Dim form As HtmlForm = __BuildControlform1()
        parser.AddParsedSubObject(form)
        page.SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control1))
    End Sub

    Private Sub __Render__control1(writer As HtmlTextWriter, parameterContainer As Control)
        writer.Write(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        parameterContainer.Controls(0).RenderControl(writer)
        writer.Write(vbCrLf & "<body>" & vbCrLf & "    ")
        parameterContainer.Controls(1).RenderControl(writer)
        writer.Write(vbCrLf & "</body>" & vbCrLf & "</html>")
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        Me.Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -1597598755
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
