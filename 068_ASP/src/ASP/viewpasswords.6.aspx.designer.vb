Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__BuildControl__control224 builds the control MaskedPasswordButton2.Text.
    '''</summary>
    Private Function __BuildControl__control224() As System.Web.UI.DataBoundLiteralControl
    
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(1, 1)
    

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control224
    
        Return __ctrl

    End Function
    
    '''<summary>
    '''__DataBind__control224 method.
    '''</summary>
    Public Sub __DataBind__control224(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
    
        __ctrl.SetDataBoundString(0, System.Convert.ToString(MaskPassword(CStr(Eval("Password"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control223 builds the control MaskedPasswordButton2.
    '''</summary>
    Private Function __BuildControl__control223() As System.Web.UI.WebControls.LinkButton
    
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
    
        __ctrl.ApplyStyleSheetSkin(Me)
    
        __ctrl.ID = "MaskedPasswordButton2"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "ProvideAccessReason(this.id, 'View'); return false;"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control224()
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
    
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control223
    
        Return __ctrl

    End Function
    
    '''<summary>
    '''__DataBinding__control223 method.
    '''</summary>
    Public Sub __DataBinding__control223(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim __ctrl As System.Web.UI.WebControls.LinkButton = CType(sender, System.Web.UI.WebControls.LinkButton)
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
    
        Dim containerControl As System.Web.UI.WebControls.LinkButton = DirectCast((__ctrl),System.Web.UI.WebControls.LinkButton)
        CType(containerControl,System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(CStr(Eval("Password"))), GetPasswordStrengthText2(Eval("Password").ToString), System.Web.HttpUtility.HtmlEncode(Eval("Username").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control225 builds the control MaskedPasswordButton2.Text.
    '''</summary>
    Private Function __BuildControl__control225() As System.Web.UI.DataBoundLiteralControl
    
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(3, 2)
    
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div id=""d_clip_container"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <div class=""multiple2"" id=""")
        __ctrl.SetStaticString(1, """ hiddenValues=""")
        __ctrl.SetStaticString(2, """ title=""Copy password to clipboard"" onclick=""ProvideAccessReason(this.id, 'Copy'); return false;""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
    
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control225
    
        Return __ctrl

    End Function
    
    '''<summary>
    '''__DataBind__control225 method.
    '''</summary>
    Public Sub __DataBind__control225(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
    
        __ctrl.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(CStr(Eval("PasswordID"))), System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "Password", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Username").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control222 builds the control ProvideAccessReasonTrueDiv.
    '''</summary>
    Private Function __BuildControl__control222() As System.Web.UI.HtmlControls.HtmlGenericControl
    
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
    
        __ctrl.TemplateControl = Me
    
        __ctrl.ID = "ProvideAccessReasonTrueDiv"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl1 As System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control223()
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control225()
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl2)
    
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control222
    
        Return __ctrl

    End Function
    
    '''<summary>
    '''__DataBinding__control222 method.
    '''</summary>
    Public Sub __DataBinding__control222(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = CType(sender, System.Web.UI.HtmlControls.HtmlGenericControl)
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
    
        __ctrl.Visible = CType(IIf(Session("ProvideAccessReason") = "True", "True", "False"),Boolean)
    End Sub
    
    '''<summary>
    '''__BuildControl__control217 builds the control .
    '''</summary>
    Private Sub __BuildControl__control217(ByVal __ctrl As System.Web.UI.Control)
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControl__control218()
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControl__control222()
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl2)
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
    End Sub
    
    '''<summary>
    '''__BuildControl__control216 builds the control Password.
    '''</summary>
    Private Function __BuildControl__control216() As Telerik.Web.UI.GridTemplateColumn
    
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
    
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control217), Nothing)
        CType(__ctrl,Telerik.Web.UI.GridColumn).HeaderText = "Password"
        CType(__ctrl,Telerik.Web.UI.GridColumn).UniqueName = "Password"
        __ctrl.DataField = "Password"
        __ctrl.AllowFiltering = false
        CType(__ctrl,Telerik.Web.UI.GridColumn).AutoPostBackOnFilter = true
    
        Return __ctrl

    End Function
    
    '''<summary>
    '''__BuildControl__control228 builds the control PasswordStrengthImage.
    '''</summary>
    Private Function __BuildControl__control228() As System.Web.UI.WebControls.Image
    
        Dim __ctrl As New System.Web.UI.WebControls.Image()
    
        __ctrl.TemplateControl = Me
    
        __ctrl.ApplyStyleSheetSkin(Me)
    
        __ctrl.ID = "PasswordStrengthImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
    
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control228
    
        Return __ctrl

    End Function
    
    '''<summary>
    '''__DataBinding__control228 method.
    '''</summary>
    Public Sub __DataBinding__control228(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim __ctrl As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
    
        __ctrl.ImageUrl = System.Convert.ToString(GetPasswordStrengthImage(System.Web.UI.DataBinder.Eval(Container.DataItem, "Password").ToString), System.Globalization.CultureInfo.CurrentCulture)
        __ctrl.AlternateText = System.Convert.ToString(GetPasswordStrengthText(System.Web.UI.DataBinder.Eval(Container.DataItem, "Password").ToString), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    '''<summary>
    '''__BuildControl__control227 builds the control .
    '''</summary>
    Private Sub __BuildControl__control227(ByVal __ctrl As System.Web.UI.Control)
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        Dim __ctrl1 As System.Web.UI.WebControls.Image = Me.__BuildControl__control228()
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
    End Sub
    
    '''<summary>
    '''__BuildControl__control226 builds the control PasswordStrength.
    '''</summary>
    Private Function __BuildControl__control226() As Telerik.Web.UI.GridTemplateColumn
    
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
    
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control227), Nothing)
        CType(__ctrl,Telerik.Web.UI.GridColumn).HeaderText = "Password Strength"
        CType(__ctrl,Telerik.Web.UI.GridColumn).UniqueName = "PasswordStrength"
        __ctrl.AllowFiltering = false
    
        Return __ctrl

    End Function
    
    '''<summary>
    '''__BuildControl__control229 builds the control ExpiryDate.
    '''</summary>
    Private Function __BuildControl__control229() As Telerik.Web.UI.GridDateTimeColumn
    
        Dim __ctrl As New Telerik.Web.UI.GridDateTimeColumn()
    
        CType(__ctrl,Telerik.Web.UI.GridBoundColumn).DataField = "ExpiryDate"
        CType(__ctrl,Telerik.Web.UI.GridColumn).HeaderText = "Expiry Date"
        CType(__ctrl,Telerik.Web.UI.GridColumn).SortExpression = "ExpiryDate"
        CType(__ctrl,Telerik.Web.UI.GridColumn).UniqueName = "ExpiryDate"
        CType(__ctrl,Telerik.Web.UI.GridColumn).DataType = GetType(System.DateTime)
        CType(__ctrl,Telerik.Web.UI.GridColumn).ItemStyle.Width = New System.Web.UI.WebControls.Unit(140, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl,Telerik.Web.UI.GridColumn).HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl,Telerik.Web.UI.GridColumn).FilterControlWidth = New System.Web.UI.WebControls.Unit(110, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl,Telerik.Web.UI.GridColumn).Reorderable = false
        CType(__ctrl,Telerik.Web.UI.GridColumn).AutoPostBackOnFilter = true
    
        Return __ctrl

    End Function
    
    '''<summary>
    '''__BuildControl__control153 builds the control RadGrid1.Columns.
    '''</summary>
    Private Sub __BuildControl__control153(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
    
        Dim __ctrl1 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control154()
        __ctrl.Add(CType(__ctrl1,Telerik.Web.UI.GridColumn))
        Dim __ctrl2 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control158()
        __ctrl.Add(CType(__ctrl2,Telerik.Web.UI.GridColumn))
        Dim __ctrl3 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control175()
        __ctrl.Add(CType(__ctrl3,Telerik.Web.UI.GridColumn))
        Dim __ctrl4 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control187()
        __ctrl.Add(CType(__ctrl4,Telerik.Web.UI.GridColumn))
        Dim __ctrl5 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control193()
        __ctrl.Add(CType(__ctrl5,Telerik.Web.UI.GridColumn))
        Dim __ctrl6 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control196()
        __ctrl.Add(CType(__ctrl6,Telerik.Web.UI.GridColumn))
        Dim __ctrl7 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control199()
        __ctrl.Add(CType(__ctrl7,Telerik.Web.UI.GridColumn))
        Dim __ctrl8 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control202()
        __ctrl.Add(CType(__ctrl8,Telerik.Web.UI.GridColumn))
        Dim __ctrl9 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control205()
        __ctrl.Add(CType(__ctrl9,Telerik.Web.UI.GridColumn))
        Dim __ctrl10 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control208()
        __ctrl.Add(CType(__ctrl10,Telerik.Web.UI.GridColumn))
        Dim __ctrl11 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control211()
        __ctrl.Add(CType(__ctrl11,Telerik.Web.UI.GridColumn))
        Dim __ctrl12 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control216()
        __ctrl.Add(CType(__ctrl12,Telerik.Web.UI.GridColumn))
        Dim __ctrl13 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control226()
        __ctrl.Add(CType(__ctrl13,Telerik.Web.UI.GridColumn))
        Dim __ctrl14 As Telerik.Web.UI.GridDateTimeColumn = Me.__BuildControl__control229()
        __ctrl.Add(CType(__ctrl14,Telerik.Web.UI.GridColumn))
    
    End Sub
    
    '''<summary>
    '''__BuildControl__control152 builds the control RadGrid1.MasterTableView.
    '''</summary>
    Private Sub __BuildControl__control152(ByVal __ctrl As Telerik.Web.UI.GridTableView)
    
        CType(__ctrl,Telerik.Web.UI.GridTableView).DataKeyNames = New String() {"PasswordID", "Title", "Permissions", "History", "IndividualPermissions", "DocumentCount", "FavoritePassword", "LinkID", "Description", "Username"}
        CType(__ctrl,Telerik.Web.UI.GridTableView).ClientDataKeyNames = New String() {"PasswordID", "Title", "Permissions", "History", "IndividualPermissions", "DocumentCount", "FavoritePassword", "LinkID", "Description", "Username"}
        __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.NextPrev
        Me.__BuildControl__control153(__ctrl.Columns)
    
    End Sub
    
    '''<summary>
    '''__BuildControl__control230 builds the control RadGrid1.GroupingSettings.
    '''</summary>
    Private Sub __BuildControl__control230(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
    
        __ctrl.CaseSensitive = false
    
    End Sub
    
    '''<summary>
    '''__BuildControl__control232 builds the control RadGrid1.ClientSettings.Selecting.
    '''</summary>
    Private Sub __BuildControl__control232(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
    
        __ctrl.AllowRowSelect = false
    
    End Sub
    
    '''<summary>
    '''__BuildControl__control233 builds the control RadGrid1.ClientSettings.Resizing.
    '''</summary>
    Private Sub __BuildControl__control233(ByVal __ctrl As Telerik.Web.UI.GridResizing)
    
        __ctrl.AllowResizeToFit = true
        __ctrl.AllowColumnResize = true
        __ctrl.AllowRowResize = false
        __ctrl.ResizeGridOnColumnResize = false
        __ctrl.ClipCellContentOnResize = false
        __ctrl.EnableRealTimeResize = false
    
    End Sub
    
    '''<summary>
    '''__BuildControl__control234 builds the control RadGrid1.ClientSettings.ClientEvents.
    '''</summary>
    Private Sub __BuildControl__control234(ByVal __ctrl As Telerik.Web.UI.GridClientEvents)
    
        __ctrl.OnMasterTableViewCreated = "init"
    
    End Sub
    
    '''<summary>
    '''__BuildControl__control231 builds the control RadGrid1.ClientSettings.
    '''</summary>
    Private Sub __BuildControl__control231(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
    
        __ctrl.AllowColumnsReorder = true
        __ctrl.ReorderColumnsOnClient = false
        __ctrl.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
        __ctrl.EnableRowHoverStyle = true
        Me.__BuildControl__control232(__ctrl.Selecting)
        Me.__BuildControl__control233(__ctrl.Resizing)
        Me.__BuildControl__control234(__ctrl.ClientEvents)
    
    End Sub
    
    '''<summary>
    '''__BuildControl__control236 builds the control RadGrid1.FilterMenu.CollapseAnimation.
    '''</summary>
    Private Sub __BuildControl__control236(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
    
        __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
        __ctrl.Duration = 200
    
    End Sub
    
    '''<summary>
    '''__BuildControl__control235 builds the control RadGrid1.FilterMenu.
    '''</summary>
    Private Sub __BuildControl__control235(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
    
        CType(__ctrl,Telerik.Web.UI.RadDataBoundControl).Skin = "Windows7"
        CType(__ctrl,Telerik.Web.UI.RadDataBoundControl).EnableTheming = true
        Me.__BuildControl__control236(CType(__ctrl,Telerik.Web.UI.RadMenu).CollapseAnimation)
    
    End Sub
    
    '''<summary>
    '''__BuildControlRadGrid1 builds the control RadGrid1.
    '''</summary>
    Private Function __BuildControlRadGrid1() As Telerik.Web.UI.RadGrid
    
        Dim __ctrl As New Telerik.Web.UI.RadGrid()
    
        Me.RadGrid1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
    
        __ctrl.ID = "RadGrid1"
        __ctrl.AllowPaging = true
        __ctrl.AllowSorting = true
        __ctrl.Skin = "Windows7"
        __ctrl.AutoGenerateColumns = false
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        __ctrl.ShowStatusBar = true
        __ctrl.EnableLinqExpressions = false
        Me.__BuildControl__control152(__ctrl.MasterTableView)
        Me.__BuildControl__control230(__ctrl.GroupingSettings)
        Me.__BuildControl__control231(__ctrl.ClientSettings)
        Me.__BuildControl__control235(__ctrl.FilterMenu)
    
        Return __ctrl

    End Function
    
    '''<summary>
    '''__BuildControlPasswordsPanel builds the control PasswordsPanel.
    '''</summary>
    Private Function __BuildControlPasswordsPanel() As Telerik.Web.UI.RadAjaxPanel
    
        Dim __ctrl As New Telerik.Web.UI.RadAjaxPanel()
    
        Me.PasswordsPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
    
        __ctrl.ID = "PasswordsPanel"
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
        Dim __ctrl1 As Telerik.Web.UI.RadGrid = Me.__BuildControlRadGrid1()
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
    
        Return __ctrl

    End Function
    
    '''<summary>
    '''__BuildControlAddButton builds the control AddButton.
    '''</summary>
    Private Function __BuildControlAddButton() As System.Web.UI.WebControls.LinkButton
    
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
    
        Me.AddButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
    
        __ctrl.ID = "AddButton"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = false
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("Add"))
    
        Return __ctrl

    End Function
    
    '''<summary>
    '''__BuildControlImportButton builds the control ImportButton.
    '''</summary>
    Private Function __BuildControlImportButton() As System.Web.UI.WebControls.LinkButton
    
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
    
        Me.ImportButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
    
        __ctrl.ID = "ImportButton"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = false
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("Import"))
    
        Return __ctrl

    End Function
    
    '''<summary>
    '''__BuildControlModifyActions builds the control ModifyActions.
    '''</summary>
    Private Function __BuildControlModifyActions() As System.Web.UI.HtmlControls.HtmlGenericControl
    
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
    
        Me.ModifyActions = __ctrl
        __ctrl.ID = "ModifyActions"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))
        Dim __ctrl1 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlAddButton()
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlImportButton()
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl2)
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
    
        Return __ctrl

    End Function
    
    '''<summary>
    '''__BuildControlDocumentsButton builds the control DocumentsButton.
    '''</summary>
    Private Function __BuildControlDocumentsButton() As System.Web.UI.WebControls.LinkButton
    
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
    
        Me.DocumentsButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
    
        __ctrl.ID = "DocumentsButton"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = false
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("Documents"))
    
        Return __ctrl

    End Function
    
    '''<summary>
    '''__BuildControlPermalinkButton builds the control PermalinkButton.
    '''</summary>
    Private Function __BuildControlPermalinkButton() As System.Web.UI.WebControls.LinkButton
    
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
    
        Me.PermalinkButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
    
        __ctrl.ID = "PermalinkButton"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = false
        __ctrl.OnClientClick = "openPasswordListPermalink(); return false;"
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("Permalink"))
    
        Return __ctrl

    End Function
    
    '''<summary>
    '''__BuildControl__control238 builds the control .
    '''</summary>
    Private Function __BuildControl__control238() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
    
        __ctrl.ApplyStyleSheetSkin(Me)
    
        __ctrl.Text = "Grid Layout Actions..."
        __ctrl.Font.Italic = true
    
        Return __ctrl

    End Function
    
    '''<summary>
    '''__BuildControl__control239 builds the control .
    '''</summary>
    Private Function __BuildControl__control239() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
    
        __ctrl.ApplyStyleSheetSkin(Me)
    
        __ctrl.Text = ""
        __ctrl.IsSeparator = true
    
        Return __ctrl

    End Function
    
    '''<summary>
    '''__BuildControl__control240 builds the control .
    '''</summary>
    Private Function __BuildControl__control240() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
    
        __ctrl.ApplyStyleSheetSkin(Me)
    
        __ctrl.Text = "Save Grid Layout"
        __ctrl.Value = "Save"
        __ctrl.ImageUrl = "/images/savegridlayout.png"
    
        Return __ctrl

    End Function
    
    '''<summary>
    '''__BuildControl__control241 builds the control .
    '''</summary>
    Private Function __BuildControl__control241() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
    
        __ctrl.ApplyStyleSheetSkin(Me)
    
        __ctrl.Text = "Reset to 10 Records"
        __ctrl.Value = "10"
        __ctrl.ImageUrl = "/images/records_10.png"
    
        Return __ctrl

    End Function
    
    '''<summary>
    '''__BuildControl__control242 builds the control .
    '''</summary>
    Private Function __BuildControl__control242() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
    
        __ctrl.ApplyStyleSheetSkin(Me)
    
        __ctrl.Text = "Reset to 15 Records"
        __ctrl.Value = "15"
        __ctrl.ImageUrl = "/images/records_15.png"
    
        Return __ctrl

    End Function
    
    '''<summary>
    '''__BuildControl__control243 builds the control .
    '''</summary>
    Private Function __BuildControl__control243() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
    
        __ctrl.ApplyStyleSheetSkin(Me)
    
        __ctrl.Text = "Reset to 20 Records"
        __ctrl.Value = "20"
        __ctrl.ImageUrl = "/images/records_20.png"
    
        Return __ctrl

    End Function
    
    '''<summary>
    '''__BuildControl__control244 builds the control .
    '''</summary>
    Private Function __BuildControl__control244() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
    
        __ctrl.ApplyStyleSheetSkin(Me)
    
        __ctrl.Text = "Reset to All Records"
        __ctrl.Value = "0"
        __ctrl.ImageUrl = "/images/records_25.png"
    
        Return __ctrl

    End Function
    
    '''<summary>
    '''__BuildControl__control237 builds the control GridActionsComboBox.Items.
    '''</summary>
    Private Sub __BuildControl__control237(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
    
        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control238
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control239
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control240
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control241
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control242
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control243
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control244
        __ctrl.Add(__ctrl7)
    
    End Sub
    
    '''<summary>
    '''__BuildControlGridActionsComboBox builds the control GridActionsComboBox.
    '''</summary>
    Private Function __BuildControlGridActionsComboBox() As Telerik.Web.UI.RadComboBox
    
        Dim __ctrl As New Telerik.Web.UI.RadComboBox()
    
        Me.GridActionsComboBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
    
        __ctrl.ID = "GridActionsComboBox"
        __ctrl.Skin = "Windows7"
        CType(__ctrl,Telerik.Web.UI.RadDataBoundControl).Width = New System.Web.UI.WebControls.Unit(150, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
        __ctrl.AutoPostBack = true
        Me.__BuildControl__control237(__ctrl.Items)
    
        Return __ctrl

    End Function
    
End Class
End Namespace
