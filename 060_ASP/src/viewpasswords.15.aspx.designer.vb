Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__BuildControlListAdminActions 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlListAdminActions() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ListAdminActions = __ctrl
        Me.ListAdminActions.ID = "ListAdminActions"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: inline;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control499()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBox
        __ctrl2 = Me.__BuildControlListAdminActionsComboBox()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control517()
        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 122475, 3022, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control518 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control518() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 125497, 26, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlActionsToolbar 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlActionsToolbar() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ActionsToolbar = __ctrl
        Me.ActionsToolbar.ID = "ActionsToolbar"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 8px;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control478()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControlModifyActions()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control484()
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl4 = Me.__BuildControlDocumentsButton()
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control486()
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl6 = Me.__BuildControlPermalinkButton()
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control488()
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl8 = Me.__BuildControlGridActions()
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control498()
        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl10 = Me.__BuildControlListAdminActions()
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As Global.System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control518()
        __parser.AddParsedSubObject(__ctrl11)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 120197, 5332, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control519 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control519() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                       ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 125529, 25, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlActionsToolbarPanel 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlActionsToolbarPanel() As Global.Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.ActionsToolbarPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ActionsToolbarPanel"
        __ctrl.RenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control477()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControlActionsToolbar()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control519()
        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 120089, 5488, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control520 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control520() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <!-- End of Passwords Grid -->" & vbCrLf & vbCrLf & "                        <!-- Beginning of Recent Activit" &
            "y Grid -->" & vbCrLf & "                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 125577, 152, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control521 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control521() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""title"" style=""padding-top: 25px;"">")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 125791, 72, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlRecentyActivityImage 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRecentyActivityImage() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.RecentyActivityImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RecentyActivityImage"
        __ctrl.ImageUrl = "~/images/black-auditing-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 125863, 117, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control522 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control522() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;&nbsp;Recent Activity&nbsp;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 125980, 33, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control523 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control523() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("Clear Filter")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 126151, 12, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlClearFilterButton 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlClearFilterButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        Me.ClearFilterButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ClearFilterButton"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = False
        __ctrl.Visible = False
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "font-size: 14px;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control523()
        __parser.AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 126013, 167, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control524 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control524() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 126180, 36, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control527 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control527() As Global.Telerik.Web.UI.GridDateTimeColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridDateTimeColumn
        __ctrl = New Global.Telerik.Web.UI.GridDateTimeColumn()
        CType(__ctrl, Global.Telerik.Web.UI.GridBoundColumn).DataField = "AuditDate"
        CType(__ctrl, Global.Telerik.Web.UI.GridColumn).HeaderText = "Date"
        CType(__ctrl, Global.Telerik.Web.UI.GridColumn).SortExpression = "AuditDate"
        CType(__ctrl, Global.Telerik.Web.UI.GridColumn).UniqueName = "AuditDate"
        CType(__ctrl, Global.Telerik.Web.UI.GridColumn).DataType = GetType(System.DateTime)
        CType(__ctrl, Global.Telerik.Web.UI.GridColumn).ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(150.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.Telerik.Web.UI.GridColumn).HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(150.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control530 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control530() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                                ")
        __ctrl.SetStaticString(1, vbCrLf & "                                                ")
        __ctrl.SetStaticString(2, vbCrLf & "                                            ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control530

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 127230, 740, False)

        Return __ctrl

    End Function

    Public Sub __DataBind__control530(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("Description")), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(IIf((CObj(System.Web.UI.DataBinder.Eval(Container.DataItem, "PasswordID").ToString) Is System.DBNull.Value) Or (System.Web.UI.DataBinder.Eval(Container.DataItem, "PasswordID").ToString = ""), "&nbsp;", "<a href='javascript: viewPassword(" & Me.Eval("PasswordID") & ", " & Me.__FormatNumericArgument(Request.QueryString("PasswordListID")) & ")'); class='GridHyperlink'>View Password</a>&nbsp;|&nbsp;<a href='javascript: viewHistory(" & Me.Eval("PasswordID") & ", " & Me.__FormatNumericArgument(Request.QueryString("PasswordListID")) & ")'); class='GridHyperlink'>View History</a>"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    Private Function __FormatNumericArgument(ByVal value As String) As String
        Dim number As Long
        If Long.TryParse(value, System.Globalization.NumberStyles.Integer, System.Globalization.CultureInfo.InvariantCulture, number) Then
            Return number.ToString(System.Globalization.CultureInfo.InvariantCulture)
        End If
        Return ""
    End Function

    '''<summary>
    '''__BuildControl__control529 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control529(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control530()
        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control531 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control531(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
    End Sub

    '''<summary>
    '''__BuildControl__control528 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control528() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control529, Nothing)
        __ctrl.DataField = "Description"
        CType(__ctrl, Global.Telerik.Web.UI.GridColumn).UniqueName = "Description"
        CType(__ctrl, Global.Telerik.Web.UI.GridColumn).SortExpression = "Description"
        CType(__ctrl, Global.Telerik.Web.UI.GridColumn).HeaderText = "Description"
        CType(__ctrl, Global.Telerik.Web.UI.GridColumn).DataType = GetType(String)
        Me.__BuildControl__control531(CType(__ctrl, Global.Telerik.Web.UI.GridColumn).ItemStyle)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control526 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control526(ByVal __ctrl As Global.Telerik.Web.UI.GridColumnCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.GridDateTimeColumn
        __ctrl1 = Me.__BuildControl__control527()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl2 = Me.__BuildControl__control528()
        __ctrl.Add(__ctrl2)

    End Sub

    '''<summary>
    '''__BuildControl__control525 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control525(ByVal __ctrl As Global.Telerik.Web.UI.GridTableView)
        __ctrl.DataKeyNames = New String() {"AuditDate"}
        __ctrl.ClientDataKeyNames = New String() {"AuditDate"}
        __ctrl.AllowFilteringByColumn = False
        __ctrl.PagerStyle.Mode = Global.Telerik.Web.UI.GridPagerMode.NextPrev

        Me.__BuildControl__control526(__ctrl.Columns)

    End Sub

    '''<summary>
    '''__BuildControl__control532 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control532(ByVal __ctrl As Global.Telerik.Web.UI.GridGroupingSettings)
        __ctrl.CaseSensitive = False
    End Sub

    '''<summary>
    '''__BuildControl__control534 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control534(ByVal __ctrl As Global.Telerik.Web.UI.GridSelecting)
        __ctrl.AllowRowSelect = False
    End Sub

    '''<summary>
    '''__BuildControl__control535 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control535(ByVal __ctrl As Global.Telerik.Web.UI.GridResizing)
        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False
    End Sub

    '''<summary>
    '''__BuildControl__control533 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control533(ByVal __ctrl As Global.Telerik.Web.UI.GridClientSettings)
        __ctrl.AllowColumnsReorder = True
        __ctrl.ReorderColumnsOnClient = False
        __ctrl.ColumnsReorderMethod = Global.Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
        __ctrl.EnableRowHoverStyle = True

        Me.__BuildControl__control534(__ctrl.Selecting)

        Me.__BuildControl__control535(__ctrl.Resizing)

    End Sub

    '''<summary>
    '''__BuildControlRadGrid2 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadGrid2() As Global.Telerik.Web.UI.RadGrid

        Dim __ctrl As Global.Telerik.Web.UI.RadGrid
        __ctrl = New Global.Telerik.Web.UI.RadGrid()
        Me.RadGrid2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadGrid2"
        __ctrl.AllowPaging = True
        __ctrl.AllowSorting = True
        __ctrl.Skin = "Metro"
        __ctrl.AutoGenerateColumns = False
        __ctrl.PageSize = 10
        __ctrl.EnableLinqExpressions = False
        __ctrl.ShowStatusBar = True

        Me.__BuildControl__control525(__ctrl.MasterTableView)

        Me.__BuildControl__control532(__ctrl.GroupingSettings)

        Me.__BuildControl__control533(__ctrl.ClientSettings)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 126216, 2726, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control536 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control536() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <div style=""margin-top: 8px;"">" & vbCrLf & "                           ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 128942, 85, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control537 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control537() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 129089, 34, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control539 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control539() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Grid Layout Actions..."
        CType(__ctrl, Global.System.Web.UI.WebControls.WebControl).Font.Italic = True

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 129376, 76, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control540 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control540() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Save Grid Layout"
        __ctrl.Value = "Save"
        __ctrl.ImageUrl = "/images/black-save-16.png"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 129494, 101, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control541 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control541() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset to 10 Records"
        __ctrl.Value = "10"
        __ctrl.ImageUrl = "/images/black-1bar-16.png"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 129637, 102, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control542 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control542() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset to 15 Records"
        __ctrl.Value = "15"
        __ctrl.ImageUrl = "/images/black-2bars-16.png"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 129781, 103, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control543 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control543() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset to 20 Records"
        __ctrl.Value = "20"
        __ctrl.ImageUrl = "/images/black-3bars-16.png"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 129926, 103, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control544 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control544() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset to All Records"
        __ctrl.Value = "0"
        __ctrl.ImageUrl = "/images/black-4bars-16.png"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 130071, 103, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control538 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control538(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control539()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control540()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control541()
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control542()
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control543()
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control544()
        __ctrl.Add(__ctrl6)

    End Sub

    '''<summary>
    '''__BuildControlGridActionsComboBox3 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGridActionsComboBox3() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.GridActionsComboBox3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GridActionsComboBox3"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(160.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
        __ctrl.AutoPostBack = True

        Me.__BuildControl__control538(__ctrl.Items)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 129123, 1153, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control545 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control545() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 130276, 30, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlGridActions3 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGridActions3() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GridActions3 = __ctrl
        Me.GridActions3.ID = "GridActions3"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control537()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBox
        __ctrl2 = Me.__BuildControlGridActionsComboBox3()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control545()
        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 129027, 1285, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control546 
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control546() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 130312, 58, True)

        Return __ctrl

    End Function

End Class
End Namespace
