Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__BuildControl__control140 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control140() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "View Recycle Bin"

        __ctrl.Value = "RecycleBin"

        __ctrl.ImageUrl = "/images/action_recyclebin.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control141 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control141() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Bulk Update Passwords"

        __ctrl.Value = "BulkUpdate"

        __ctrl.ImageUrl = "/images/action_bulkupdate.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control142 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control142() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Edit Password List Details"

        __ctrl.Value = "Edit"

        __ctrl.ImageUrl = "/images/action_edit.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control143 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control143() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Save Password List as Template"

        __ctrl.Value = "Template"

        __ctrl.ImageUrl = "/images/passwordlisttemplates.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control144 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control144() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Delete Password List"

        __ctrl.Value = "Delete"

        __ctrl.ImageUrl = "/images/action_delete.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control145 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control145() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Export Reports"

        __ctrl.IsSeparator = True

        __ctrl.Height = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control146 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control146() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Standard Permissions Report"

        __ctrl.Value = "ExportPermissions"

        __ctrl.ImageUrl = "/images/action_export.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control147 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control147() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Enumerated Permissions Report"

        __ctrl.Value = "EnumeratedPermissions"

        __ctrl.ImageUrl = "/images/action_export.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control148 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control148() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Password Strength Report"

        __ctrl.Value = "ExportPasswordStrength"

        __ctrl.ImageUrl = "/images/action_export.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control149 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control149() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "All Passwords Report"

        __ctrl.Value = "Export"

        __ctrl.ImageUrl = "/images/action_export.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control150 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control150() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "All Password History Report"

        __ctrl.Value = "ExportHistory"

        __ctrl.ImageUrl = "/images/action_export.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control151 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control151() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "AD Synchronization Report"

        __ctrl.Value = "SyncReport"

        __ctrl.ImageUrl = "/images/action_export.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control136 builds the instance of Telerik.Web.UI.RadComboBoxItemCollection type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control136(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)


        Dim comboboxitem As Telerik.Web.UI.RadComboBoxItem

        comboboxitem = Me.__BuildControl__control137()
        __ctrl.Add(comboboxitem)

        comboboxitem = Me.__BuildControl__control138()
        __ctrl.Add(comboboxitem)

        comboboxitem = Me.__BuildControl__control139()
        __ctrl.Add(comboboxitem)

        comboboxitem = Me.__BuildControl__control140()
        __ctrl.Add(comboboxitem)

        comboboxitem = Me.__BuildControl__control141()
        __ctrl.Add(comboboxitem)

        comboboxitem = Me.__BuildControl__control142()
        __ctrl.Add(comboboxitem)

        comboboxitem = Me.__BuildControl__control143()
        __ctrl.Add(comboboxitem)

        comboboxitem = Me.__BuildControl__control144()
        __ctrl.Add(comboboxitem)

        comboboxitem = Me.__BuildControl__control145()
        __ctrl.Add(comboboxitem)

        comboboxitem = Me.__BuildControl__control146()
        __ctrl.Add(comboboxitem)

        comboboxitem = Me.__BuildControl__control147()
        __ctrl.Add(comboboxitem)

        comboboxitem = Me.__BuildControl__control148()
        __ctrl.Add(comboboxitem)

        comboboxitem = Me.__BuildControl__control149()
        __ctrl.Add(comboboxitem)

        comboboxitem = Me.__BuildControl__control150()
        __ctrl.Add(comboboxitem)

        comboboxitem = Me.__BuildControl__control151()
        __ctrl.Add(comboboxitem)

    End Sub

    '''<summary>
    '''__BuildControlListAdminActionsComboBox2 builds the instance of Telerik.Web.UI.RadComboBox type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlListAdminActionsComboBox2() As Telerik.Web.UI.RadComboBox

        Dim __ctrl As Telerik.Web.UI.RadComboBox

        __ctrl = New Telerik.Web.UI.RadComboBox

        Me.ListAdminActionsComboBox2 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "ListAdminActionsComboBox2"

        __ctrl.Skin = "Windows7"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.AutoPostBack = True

        __ctrl.OnClientSelectedIndexChanging = "ListAdminActionsComboBoxIndexChanging"

        Me.__BuildControl__control136(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlListAdminActions2 builds the instance of System.Web.UI.HtmlControls.HtmlGenericControl type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlListAdminActions2() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.ListAdminActions2 = __ctrl

        __ctrl.ID = "ListAdminActions2"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")

        Dim adminActionsComboBox As Telerik.Web.UI.RadComboBox

        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))
        adminActionsComboBox = Me.__BuildControlListAdminActionsComboBox2()
        parser.AddParsedSubObject(adminActionsComboBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlActionsToolbar2 builds the instance of System.Web.UI.HtmlControls.HtmlGenericControl type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlActionsToolbar2() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.ActionsToolbar2 = __ctrl

        __ctrl.ID = "ActionsToolbar2"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-bottom: 4px;")

        Dim modifyActionsDiv As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim documentsLink As System.Web.UI.WebControls.LinkButton
        Dim permalinkLink As System.Web.UI.WebControls.LinkButton
        Dim gridActionsDiv As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim listAdminActionsDiv As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        modifyActionsDiv = Me.__BuildControlModifyActions2()
        parser.AddParsedSubObject(modifyActionsDiv)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        documentsLink = Me.__BuildControlDocumentsButton2()
        parser.AddParsedSubObject(documentsLink)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        permalinkLink = Me.__BuildControlPermalinkButton2()
        parser.AddParsedSubObject(permalinkLink)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        gridActionsDiv = Me.__BuildControlGridActions2()
        parser.AddParsedSubObject(gridActionsDiv)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            &nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        listAdminActionsDiv = Me.__BuildControlListAdminActions2()
        parser.AddParsedSubObject(listAdminActionsDiv)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlActionsToolbarPanel2 builds the instance of Telerik.Web.UI.RadAjaxPanel type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlActionsToolbarPanel2() As Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Telerik.Web.UI.RadAjaxPanel

        __ctrl = New Telerik.Web.UI.RadAjaxPanel

        Me.ActionsToolbarPanel2 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "ActionsToolbarPanel2"

        __ctrl.RenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Dim actionsToolbarDiv As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
        actionsToolbarDiv = Me.__BuildControlActionsToolbar2()
        parser.AddParsedSubObject(actionsToolbarDiv)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control156 builds the instance of System.Web.UI.DataBoundLiteralControl type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control156() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)

        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control156)

        Return __ctrl
    End Function

    Sub __DataBind__control156(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(Me.Eval("PasswordID"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control155 builds the instance of System.Web.UI.TemplateContainer type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control155(ByVal __ctrl As System.Web.UI.Control)


        Dim target As System.Web.UI.DataBoundLiteralControl
        target = Me.__BuildControl__control156()

        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(target)
    End Sub

    '''<summary>
    '''__BuildControl__control157 builds the instance of System.Web.UI.WebControls.TableItemStyle type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control157(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)


    End Sub

    '''<summary>
    '''__BuildControl__control154 builds the instance of Telerik.Web.UI.GridTemplateColumn type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control154() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn

        Dim __tmp As Global.System.Web.UI.CompiledBindableTemplateBuilder = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control155), Nothing)

        __ctrl.ItemTemplate = __tmp


        __ctrl.DataField = "PasswordID"

        __ctrl.UniqueName = "PasswordID"

        __ctrl.SortExpression = "PasswordID"

        __ctrl.HeaderText = "PasswordID"

        __ctrl.DataType = GetType(Integer)

        __ctrl.Visible = False

        Me.__BuildControl__control157(__ctrl.ItemStyle)



        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control164 builds the instance of Telerik.Web.UI.RadMenuItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control164() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "View & Compare History of Changes"

        __ctrl.ImageUrl = "~/images/clock.png"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control165 builds the instance of Telerik.Web.UI.RadMenuItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control165() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Toggle Favorite Status"

        __ctrl.ImageUrl = "~/images/star2.png"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control166 builds the instance of Telerik.Web.UI.RadMenuItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control166() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "View Individual Password Permissions"

        __ctrl.ImageUrl = "~/images/user.png"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control167 builds the instance of Telerik.Web.UI.RadMenuItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control167() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Copy or Move to Different Password List"

        __ctrl.ImageUrl = "~/images/action_copymove.png"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control168 builds the instance of Telerik.Web.UI.RadMenuItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control168() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "View Linked Passwords"

        __ctrl.ImageUrl = "~/images/link2.png"

        __ctrl.Visible = False

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control169 builds the instance of Telerik.Web.UI.RadMenuItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control169() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Unlink Password"

        __ctrl.ImageUrl = "~/images/unlink.png"

        __ctrl.Visible = False

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control170 builds the instance of Telerik.Web.UI.RadMenuItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control170() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Copy or Email Password Permalink"

        __ctrl.ImageUrl = "~/images/web_link.png"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control171 builds the instance of Telerik.Web.UI.RadMenuItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control171() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Filter Recent Activity on this Record"

        __ctrl.ImageUrl = "~/images/filter.png"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control172 builds the instance of Telerik.Web.UI.RadMenuItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control172() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Expire Password Now"

        __ctrl.ImageUrl = "~/images/expire.png"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control173 builds the instance of Telerik.Web.UI.RadMenuItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control173() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "View Documents"

        __ctrl.ImageUrl = "~/images/action_document.png"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control174 builds the instance of Telerik.Web.UI.RadMenuItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control174() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Delete"

        __ctrl.ImageUrl = "~/images/delete.gif"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control163 builds the instance of Telerik.Web.UI.RadMenuItemCollection type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control163(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)


        Dim menuitem As Telerik.Web.UI.RadMenuItem

        menuitem = Me.__BuildControl__control164()
        __ctrl.Add(menuitem)

        menuitem = Me.__BuildControl__control165()
        __ctrl.Add(menuitem)

        menuitem = Me.__BuildControl__control166()
        __ctrl.Add(menuitem)

        menuitem = Me.__BuildControl__control167()
        __ctrl.Add(menuitem)

        menuitem = Me.__BuildControl__control168()
        __ctrl.Add(menuitem)

        menuitem = Me.__BuildControl__control169()
        __ctrl.Add(menuitem)

        menuitem = Me.__BuildControl__control170()
        __ctrl.Add(menuitem)

        menuitem = Me.__BuildControl__control171()
        __ctrl.Add(menuitem)

        menuitem = Me.__BuildControl__control172()
        __ctrl.Add(menuitem)

        menuitem = Me.__BuildControl__control173()
        __ctrl.Add(menuitem)

        menuitem = Me.__BuildControl__control174()
        __ctrl.Add(menuitem)

    End Sub

    '''<summary>
    '''__BuildControl__control162 builds the instance of Telerik.Web.UI.RadMenuItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control162() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.GroupSettings.OffsetY = 2

        __ctrl.GroupSettings.OffsetX = 1

        __ctrl.PostBack = False

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")

        __ctrl.ImageUrl = "~/images/action2.png"

        __ctrl.HoveredImageUrl = "~/images/action2_hover.png"

        __ctrl.ExpandedImageUrl = "~/images/action2_expanded.png"

        __ctrl.Value = "RootMenu"

        Me.__BuildControl__control163(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control161 builds the instance of Telerik.Web.UI.RadMenuItemCollection type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control161(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)


        Dim menuitem As Telerik.Web.UI.RadMenuItem

        menuitem = Me.__BuildControl__control162()
        __ctrl.Add(menuitem)

    End Sub

    '''<summary>
    '''__BuildControl__control160 builds the instance of Telerik.Web.UI.RadMenu type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control160() As Telerik.Web.UI.RadMenu

        Dim __ctrl As Telerik.Web.UI.RadMenu

        __ctrl = New Telerik.Web.UI.RadMenu

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "RadMenu1"

        __ctrl.EnableEmbeddedSkins = False

        __ctrl.Skin = "Action"

        __ctrl.OnClientItemClicking = "onGridMenuClicked"

        __ctrl.BorderColor = System.Drawing.Color.Transparent

        __ctrl.BackColor = System.Drawing.Color.Transparent

        __ctrl.ForeColor = System.Drawing.Color.Transparent

        __ctrl.ClickToOpen = True

        __ctrl.ExpandAnimation.Duration = 1

        __ctrl.CollapseAnimation.Duration = 1

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 15px;")

        Me.__BuildControl__control161(__ctrl.Items)

        AddHandler __ctrl.ItemClick, New Telerik.Web.UI.RadMenuEventHandler(AddressOf Me.RadMenu1_ItemClick)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control159 builds the instance of System.Web.UI.TemplateContainer type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control159(ByVal __ctrl As System.Web.UI.Control)

        Dim CenterActionsToDropDownMenuColumnRadMenu1 As Telerik.Web.UI.RadMenu

        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                         " & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        CenterActionsToDropDownMenuColumnRadMenu1 = Me.__BuildControl__control160()
        parser.AddParsedSubObject(CenterActionsToDropDownMenuColumnRadMenu1)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
    End Sub

    '''<summary>
    '''__BuildControl__control158 builds the instance of Telerik.Web.UI.GridTemplateColumn type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control158() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn

        Dim __tmp As Global.System.Web.UI.CompiledBindableTemplateBuilder = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control159), Nothing)

        __ctrl.ItemTemplate = __tmp


        __ctrl.UniqueName = "ActionsColumn"

        __ctrl.HeaderText = "Actions"

        __ctrl.AllowFiltering = False

        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left

        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(60.0!, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(60.0!, System.Web.UI.WebControls.UnitType.Pixel)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control178 builds the instance of System.Web.UI.DataBoundLiteralControl type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control178() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control178)

        Return __ctrl
    End Function

    Sub __DataBind__control178(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(Global.System.Web.HttpUtility.HtmlEncode(CStr(Me.Eval("Title"))), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control177 builds the instance of System.Web.UI.WebControls.LinkButton type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control177() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LinkButton1"

        __ctrl.CommandName = "EditPassword"

        Dim Parser As Global.System.Web.UI.IParserAccessor
        Parser = __ctrl

        Dim __output As Global.System.Web.UI.DataBoundLiteralControl
        __output = Me.__BuildControl__control178()
        Parser.AddParsedSubObject(__output)

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control177)

        Return __ctrl
    End Function

End Class
End Namespace
