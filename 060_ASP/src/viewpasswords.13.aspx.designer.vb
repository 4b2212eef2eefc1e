Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control461() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 117647, 94, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control448(ByVal __ctrl As Control)
        Dim openingLiteral As LiteralControl = __BuildControl__control449()
        Dim firstDiv As HtmlGenericControl
        Dim middleLiteral As LiteralControl
        Dim secondDiv As HtmlGenericControl
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(openingLiteral)
        firstDiv = __BuildControl__control450()
        parser.AddParsedSubObject(firstDiv)
        middleLiteral = __BuildControl__control455()
        parser.AddParsedSubObject(middleLiteral)
        secondDiv = __BuildControl__control456()
        parser.AddParsedSubObject(secondDiv)
        closingLiteral = __BuildControl__control461()
        parser.AddParsedSubObject(closingLiteral)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control447() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control448), Nothing)
        column.HeaderText = "Password"
        column.UniqueName = "Password"
        column.DataField = "Password"
        column.AllowFiltering = False
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control464() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 118029, 46, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control465() As System.Web.UI.WebControls.Image
        Dim strengthImage As New System.Web.UI.WebControls.Image()
        strengthImage.TemplateControl = Me
        strengthImage.ApplyStyleSheetSkin(Me)
        strengthImage.ID = "PasswordStrengthImage"
        strengthImage.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        CType(strengthImage, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler strengthImage.DataBinding, AddressOf __DataBinding__control465
        Me.__PageInspector_SetTraceData(New Object() {strengthImage, Nothing, 118075, 419, False})
        Return strengthImage
    End Function

    Public Sub __DataBinding__control465(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim strengthImage As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        container = CType(strengthImage.BindingContainer, GridItem)
        strengthImage.ImageUrl = Convert.ToString(GetPasswordStrengthImage(DataBinder.Eval(container.DataItem, "Password").ToString()), CultureInfo.CurrentCulture)
        strengthImage.AlternateText = Convert.ToString(GetPasswordStrengthText(DataBinder.Eval(container.DataItem, "Password").ToString()), CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control466() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 118494, 42, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control463(ByVal __ctrl As Control)
        Dim openingLiteral As LiteralControl = __BuildControl__control464()
        Dim strengthImage As System.Web.UI.WebControls.Image
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(openingLiteral)
        strengthImage = __BuildControl__control465()
        parser.AddParsedSubObject(strengthImage)
        closingLiteral = __BuildControl__control466()
        parser.AddParsedSubObject(closingLiteral)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control462() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control463), Nothing)
        column.HeaderText = "Password Strength"
        column.UniqueName = "PasswordStrength"
        column.AllowFiltering = False
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control467() As GridDateTimeColumn
        Dim column As New GridDateTimeColumn()
        column.DataField = "ExpiryDate"
        column.HeaderText = "Expiry Date"
        column.SortExpression = "ExpiryDate"
        column.UniqueName = "ExpiryDate"
        column.DataType = GetType(DateTime)
        column.ItemStyle.Width = New Unit(140.0R, UnitType.Pixel)
        column.HeaderStyle.Width = New Unit(140.0R, UnitType.Pixel)
        column.FilterControlWidth = New Unit(110.0R, UnitType.Pixel)
        column.Reorderable = False
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control271(ByVal __ctrl As GridColumnCollection)
        __ctrl.Add(__BuildControl__control272())
        __ctrl.Add(__BuildControl__control291())
        __ctrl.Add(__BuildControl__control295())
        __ctrl.Add(__BuildControl__control317())
        __ctrl.Add(__BuildControl__control326())
        __ctrl.Add(__BuildControl__control329())
        __ctrl.Add(__BuildControl__control332())
        __ctrl.Add(__BuildControl__control338())
        __ctrl.Add(__BuildControl__control339())
        __ctrl.Add(__BuildControl__control342())
        __ctrl.Add(__BuildControl__control348())
        __ctrl.Add(__BuildControl__control349())
        __ctrl.Add(__BuildControl__control352())
        __ctrl.Add(__BuildControl__control358())
        __ctrl.Add(__BuildControl__control359())
        __ctrl.Add(__BuildControl__control362())
        __ctrl.Add(__BuildControl__control368())
        __ctrl.Add(__BuildControl__control369())
        __ctrl.Add(__BuildControl__control372())
        __ctrl.Add(__BuildControl__control378())
        __ctrl.Add(__BuildControl__control379())
        __ctrl.Add(__BuildControl__control382())
        __ctrl.Add(__BuildControl__control388())
        __ctrl.Add(__BuildControl__control389())
        __ctrl.Add(__BuildControl__control392())
        __ctrl.Add(__BuildControl__control398())
        __ctrl.Add(__BuildControl__control399())
        __ctrl.Add(__BuildControl__control402())
        __ctrl.Add(__BuildControl__control408())
        __ctrl.Add(__BuildControl__control409())
        __ctrl.Add(__BuildControl__control412())
        __ctrl.Add(__BuildControl__control418())
        __ctrl.Add(__BuildControl__control419())
        __ctrl.Add(__BuildControl__control422())
        __ctrl.Add(__BuildControl__control428())
        __ctrl.Add(__BuildControl__control429())
        __ctrl.Add(__BuildControl__control434())
        __ctrl.Add(__BuildControl__control437())
        __ctrl.Add(__BuildControl__control444())
        __ctrl.Add(__BuildControl__control447())
        __ctrl.Add(__BuildControl__control462())
        __ctrl.Add(__BuildControl__control467())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control270(ByVal __ctrl As GridTableView)
        __ctrl.DataKeyNames = New String() {"PasswordID", "Title", "Permissions", "History", "IndividualPermissions", "DocumentCount", "FavoritePassword", "LinkID", "Description", "Username"}
        __ctrl.ClientDataKeyNames = New String() {"PasswordID", "Title", "Permissions", "History", "IndividualPermissions", "DocumentCount", "FavoritePassword", "LinkID", "Description", "Username"}
        __ctrl.PagerStyle.Mode = GridPagerMode.NextPrev
        __BuildControl__control271(__ctrl.Columns)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control468(ByVal __ctrl As GridGroupingSettings)
        __ctrl.CaseSensitive = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control470(ByVal __ctrl As GridSelecting)
        __ctrl.AllowRowSelect = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control471(ByVal __ctrl As GridResizing)
        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control472(ByVal __ctrl As GridClientEvents)
        __ctrl.OnMasterTableViewCreated = "init"
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control469(ByVal __ctrl As GridClientSettings)
        __ctrl.AllowColumnsReorder = True
        __ctrl.ReorderColumnsOnClient = False
        __ctrl.ColumnsReorderMethod = GridClientSettings.GridColumnsReorderMethod.Reorder
        __ctrl.EnableRowHoverStyle = True
        __BuildControl__control470(__ctrl.Selecting)
        __BuildControl__control471(__ctrl.Resizing)
        __BuildControl__control472(__ctrl.ClientEvents)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control474(ByVal __ctrl As AnimationSettings)
        __ctrl.Type = AnimationType.OutQuint
        __ctrl.Duration = 200
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control473(ByVal __ctrl As GridFilterMenu)
        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = True
        __BuildControl__control474(__ctrl.CollapseAnimation)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRadGrid1() As RadGrid
        Dim grid As New RadGrid()
        RadGrid1 = grid
        grid.ApplyStyleSheetSkin(Me)
        grid.ID = "RadGrid1"
        grid.AllowPaging = True
        grid.AllowSorting = True
        grid.Skin = "Metro"
        grid.AutoGenerateColumns = False
        CType(grid, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        grid.ShowStatusBar = True
        grid.EnableLinqExpressions = False
        __BuildControl__control270(grid.MasterTableView)
        __BuildControl__control468(grid.GroupingSettings)
        __BuildControl__control469(grid.ClientSettings)
        __BuildControl__control473(grid.FilterMenu)
        Me.__PageInspector_SetTraceData(New Object() {grid, Nothing, 68164, 51850, False})
        Return grid
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control475() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120014, 26, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPasswordsPanel() As RadAjaxPanel
        Dim panel As New RadAjaxPanel()
        PasswordsPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "PasswordsPanel"
        Dim openingLiteral As LiteralControl = __BuildControl__control269()
        Dim grid As RadGrid
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(openingLiteral)
        grid = __BuildControlRadGrid1()
        parser.AddParsedSubObject(grid)
        closingLiteral = __BuildControl__control475()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 68081, 51982, False})
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control476() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120063, 26, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control477() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120171, 26, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control478() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120262, 30, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control479() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120355, 34, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control480() As LiteralControl
        Dim literal As New LiteralControl("Add")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120478, 3, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlAddButton() As LinkButton
        Dim button As New LinkButton()
        AddButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "AddButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim caption As LiteralControl = __BuildControl__control480()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(caption)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 120389, 109, False})
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control481() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120498, 47, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control482() As LiteralControl
        Dim literal As New LiteralControl("Import")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120637, 6, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlImportButton() As LinkButton
        Dim button As New LinkButton()
        ImportButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ImportButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim caption As LiteralControl = __BuildControl__control482()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(caption)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 120545, 115, False})
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control483() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120660, 43, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlModifyActions() As HtmlGenericControl
        Dim actions As New HtmlGenericControl("div")
        ModifyActions = actions
        actions.ID = "ModifyActions"
        CType(actions, IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim openingLiteral As LiteralControl = __BuildControl__control479()
        Dim addLink As LinkButton
        Dim firstSeparator As LiteralControl
        Dim importLink As LinkButton
        Dim secondSeparator As LiteralControl
        Dim parser As IParserAccessor = actions
        parser.AddParsedSubObject(openingLiteral)
        addLink = __BuildControlAddButton()
        parser.AddParsedSubObject(addLink)
        firstSeparator = __BuildControl__control481()
        parser.AddParsedSubObject(firstSeparator)
        importLink = __BuildControlImportButton()
        parser.AddParsedSubObject(importLink)
        secondSeparator = __BuildControl__control483()
        parser.AddParsedSubObject(secondSeparator)
        Me.__PageInspector_SetTraceData(New Object() {actions, Nothing, 120292, 417, False})
        Return actions
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control484() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120709, 30, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control485() As LiteralControl
        Dim literal As New LiteralControl("Documents")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120834, 9, True})
        Return literal
    End Function

End Class
End Namespace
