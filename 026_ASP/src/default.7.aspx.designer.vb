Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class passwords_shared_default_aspx
        Inherits Global.passwords_shared_default

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control411() As Telerik.Web.UI.GridDateTimeColumn
            Dim column As New Telerik.Web.UI.GridDateTimeColumn()
            column.DataField = "ExpiryDate"
            column.HeaderText = "Expiry Date"
            column.SortExpression = "ExpiryDate"
            column.UniqueName = "ExpiryDate"
            column.DataType = GetType(System.DateTime)
            column.ItemStyle.Width = New Unit(130.0R, UnitType.Pixel)
            column.HeaderStyle.Width = New Unit(130.0R, UnitType.Pixel)
            column.FilterControlWidth = New Unit(100.0R, UnitType.Pixel)
            column.AllowFiltering = True
            column.Visible = False
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control307(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
            __ctrl.Add(__BuildControl__control308())
            __ctrl.Add(__BuildControl__control326())
            __ctrl.Add(__BuildControl__control350())
            __ctrl.Add(__BuildControl__control354())
            __ctrl.Add(__BuildControl__control363())
            __ctrl.Add(__BuildControl__control367())
            __ctrl.Add(__BuildControl__control370())
            __ctrl.Add(__BuildControl__control373())
            __ctrl.Add(__BuildControl__control376())
            __ctrl.Add(__BuildControl__control381())
            __ctrl.Add(__BuildControl__control388())
            __ctrl.Add(__BuildControl__control391())
            __ctrl.Add(__BuildControl__control406())
            __ctrl.Add(__BuildControl__control411())
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control304(ByVal __ctrl As Telerik.Web.UI.GridTableView)
            __ctrl.NoRecordsTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control305))
            __ctrl.DataKeyNames = New String() {"PasswordID", "PasswordListID", "PasswordList", "Title", "Description", "Permissions", "FavoritePassword", "History", "IndividualPermissions", "DocumentCount", "LinkID", "PrivatePasswordList", "Username", "ProvideAccessReason"}
            __ctrl.ClientDataKeyNames = New String() {"PasswordID", "PasswordListID", "PasswordList", "Title", "Description", "Permissions", "FavoritePassword", "History", "IndividualPermissions", "DocumentCount", "LinkID", "PrivatePasswordList", "Username", "ProvideAccessReason"}
            __BuildControl__control307(__ctrl.Columns)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control412(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
            __ctrl.CaseSensitive = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control414(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
            __ctrl.AllowRowSelect = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control415(ByVal __ctrl As Telerik.Web.UI.GridResizing)
            __ctrl.AllowResizeToFit = True
            __ctrl.AllowColumnResize = True
            __ctrl.AllowRowResize = False
            __ctrl.ResizeGridOnColumnResize = False
            __ctrl.ClipCellContentOnResize = False
            __ctrl.EnableRealTimeResize = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control416(ByVal __ctrl As Telerik.Web.UI.GridClientEvents)
            __ctrl.OnMasterTableViewCreated = "init"
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control413(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
            __ctrl.AllowColumnsReorder = False
            __ctrl.EnableRowHoverStyle = True
            __BuildControl__control414(__ctrl.Selecting)
            __BuildControl__control415(__ctrl.Resizing)
            __BuildControl__control416(__ctrl.ClientEvents)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control418(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
            __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
            __ctrl.Duration = 200
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control417(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
            __ctrl.Skin = "Metro"
            __ctrl.EnableTheming = True
            __BuildControl__control418(__ctrl.CollapseAnimation)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadGrid2() As Telerik.Web.UI.RadGrid
            Dim grid As New Telerik.Web.UI.RadGrid()
            RadGrid2 = grid
            grid.ApplyStyleSheetSkin(Me)
            grid.ID = "RadGrid2"
            grid.AllowPaging = True
            grid.AllowSorting = True
            grid.Skin = "Metro"
            grid.AutoGenerateColumns = False
            CType(grid, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
            grid.ShowStatusBar = True
            grid.EnableLinqExpressions = False
            grid.PageSize = 10
            grid.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.Advanced
            grid.Width = New Unit(99.0R, UnitType.Percentage)
            __BuildControl__control304(grid.MasterTableView)
            __BuildControl__control412(grid.GroupingSettings)
            __BuildControl__control413(grid.ClientSettings)
            __BuildControl__control417(grid.FilterMenu)
            Me.__PageInspector_SetTraceData(New Object() {grid, Nothing, 76924, 23067, False})
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control419() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 99991, 18, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlFavoritesPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim panel As New Telerik.Web.UI.RadAjaxPanel()
            FavoritesPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "FavoritesPanel"
            Dim leadingLiteral As LiteralControl = __BuildControl__control303()
            Dim grid As Telerik.Web.UI.RadGrid
            Dim trailingLiteral As LiteralControl
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(leadingLiteral)
            grid = __BuildControlRadGrid2()
            parser.AddParsedSubObject(grid)
            trailingLiteral = __BuildControl__control419()
            parser.AddParsedSubObject(trailingLiteral)
            Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 76849, 23183, False})
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control420() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 100032, 14, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlFavorites_Div() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            Favorites_Div = div
            div.ID = "Favorites_Div"
            CType(div, IAttributeAccessor).SetAttribute("style", "width: 50%; float: right; word-break: break-all;")
            Dim literal1 As LiteralControl = __BuildControl__control300()
            Dim favoritesImage As Image
            Dim literal2 As LiteralControl
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim literal3 As LiteralControl
            Dim panel As Telerik.Web.UI.RadAjaxPanel
            Dim literal4 As LiteralControl
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(literal1)
            favoritesImage = __BuildControlImage7()
            parser.AddParsedSubObject(favoritesImage)
            literal2 = __BuildControl__control301()
            parser.AddParsedSubObject(literal2)
            codeBlock = __BuildControlRadCodeBlock3()
            parser.AddParsedSubObject(codeBlock)
            literal3 = __BuildControl__control302()
            parser.AddParsedSubObject(literal3)
            panel = __BuildControlFavoritesPanel()
            parser.AddParsedSubObject(panel)
            literal4 = __BuildControl__control420()
            parser.AddParsedSubObject(literal4)
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 76134, 23918, False})
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control421() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 100052, 14, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTopHalf_Div() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            TopHalf_Div = div
            div.ID = "TopHalf_Div"
            CType(div, IAttributeAccessor).SetAttribute("style", "float: left; width: 100%;")
            Dim literal1 As LiteralControl = __BuildControl__control183()
            Dim searchResultsDiv As HtmlGenericControl
            Dim literal2 As LiteralControl
            Dim favoritesDiv As HtmlGenericControl
            Dim literal3 As LiteralControl
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(literal1)
            searchResultsDiv = __BuildControlSearchResults_Div()
            parser.AddParsedSubObject(searchResultsDiv)
            literal2 = __BuildControl__control299()
            parser.AddParsedSubObject(literal2)
            favoritesDiv = __BuildControlFavorites_Div()
            parser.AddParsedSubObject(favoritesDiv)
            literal3 = __BuildControl__control421()
            parser.AddParsedSubObject(literal3)
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 53162, 46910, False})
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control422() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "             ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 100072, 15, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control423() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "             ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 100178, 15, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control424() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                <div class=""homePageTitle"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 100276, 45, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage3() As Image
            Dim statisticsImage As New Image()
            Image3 = statisticsImage
            statisticsImage.ApplyStyleSheetSkin(Me)
            statisticsImage.ID = "Image3"
            statisticsImage.ImageUrl = "~/images/black-reporting-16.png"
            statisticsImage.ImageAlign = ImageAlign.Baseline
            Me.__PageInspector_SetTraceData(New Object() {statisticsImage, Nothing, 100321, 104, False})
            Return statisticsImage
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control425() As LiteralControl
            Dim literal As New LiteralControl("&nbsp;&nbsp;")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 100425, 12, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlStatisticsLabel() As Label
            Dim label As New Label()
            StatisticsLabel = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "StatisticsLabel"
            label.Text = "Password Statistics"
            Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 100437, 86, False})
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control426() As LiteralControl
            Dim literal As New LiteralControl("</div>" & vbCrLf & "                               " & vbCrLf & "                <div class=""chart-wrapper"">" & vbCrLf & "                    <div id=""chart""></div>" & vbCrLf & "                </div>" & vbCrLf & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 100523, 168, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlChartPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim panel As New Telerik.Web.UI.RadAjaxPanel()
            ChartPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "ChartPanel"
            Dim literal1 As LiteralControl
            Dim statisticsImage As Image
            Dim literal2 As LiteralControl
            Dim label As Label
            Dim literal3 As LiteralControl
            Dim parser As IParserAccessor
            panel.Width = New Unit(100.0R, UnitType.Percentage)
            CType(panel, IAttributeAccessor).SetAttribute("Scrolling", "None")
            literal1 = __BuildControl__control424()
            parser = panel
            parser.AddParsedSubObject(literal1)
            statisticsImage = __BuildControlImage3()
            parser.AddParsedSubObject(statisticsImage)
            literal2 = __BuildControl__control425()
            parser.AddParsedSubObject(literal2)
            label = __BuildControlStatisticsLabel()
            parser.AddParsedSubObject(label)
            literal3 = __BuildControl__control426()
            parser.AddParsedSubObject(literal3)
            Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 100193, 521, False})
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control427() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 100714, 14, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlStatistics_Div() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            Statistics_Div = div
            div.ID = "Statistics_Div"
            CType(div, IAttributeAccessor).SetAttribute("style", "width: 99%; margin-top: 25px; float: left;")
            Dim literal1 As LiteralControl = __BuildControl__control423()
            Dim panel As Telerik.Web.UI.RadAjaxPanel
            Dim literal2 As LiteralControl
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(literal1)
            panel = __BuildControlChartPanel()
            parser.AddParsedSubObject(panel)
            literal2 = __BuildControl__control427()
            parser.AddParsedSubObject(literal2)
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 100087, 647, False})
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control428() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        </div>       " & vbCrLf & "            </div>" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 100734, 53, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim panel As New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            Dim literal87 As LiteralControl
            Dim screenOptions As ImageButton
            Dim literal92 As LiteralControl
            Dim folderOptions As ImageButton
            Dim literal93 As LiteralControl
            Dim policyLabel As HtmlGenericControl
            Dim literal96 As LiteralControl
            Dim tabStrip As Telerik.Web.UI.RadTabStrip
            Dim literal103 As LiteralControl
            Dim multiPage As Telerik.Web.UI.RadMultiPage
            Dim literal178 As LiteralControl
            Dim comboBox As Telerik.Web.UI.RadComboBox
            Dim cancelButton As LinkButton
            Dim literal180 As LiteralControl
            Dim saveButton As LinkButton
            Dim literal182 As LiteralControl
            Dim topHalfDiv As HtmlGenericControl
            Dim literal422 As LiteralControl
            Dim statisticsDiv As HtmlGenericControl
            Dim literal428 As LiteralControl, literal88 As LiteralControl
            Dim searchButton As ImageButton
            Dim literal89 As LiteralControl
            Dim generateButton As ImageButton
            Dim literal90 As LiteralControl
            Dim eraseButton As ImageButton
            Dim literal91 As LiteralControl
            Dim parser As IParserAccessor
            panel.Width = New Unit(100.0R, UnitType.Percentage)
            panel.Height = New Unit(100.0R, UnitType.Percentage)
            panel.CssClass = "mainPanel"
            CType(panel, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            literal87 = __BuildControl__control87()
            parser = panel
            parser.AddParsedSubObject(literal87)
            comboBox = __BuildControlRadComboBox1()
            parser.AddParsedSubObject(comboBox)
            literal88 = __BuildControl__control88()
            parser.AddParsedSubObject(literal88)
            searchButton = __BuildControlSearchButton()
            parser.AddParsedSubObject(searchButton)
            literal89 = __BuildControl__control89()
            parser.AddParsedSubObject(literal89)
            generateButton = __BuildControlGeneratePasswordButton()
            parser.AddParsedSubObject(generateButton)
            literal90 = __BuildControl__control90()
            parser.AddParsedSubObject(literal90)
            eraseButton = __BuildControlEraseButton()
            parser.AddParsedSubObject(eraseButton)
            literal91 = __BuildControl__control91()
            parser.AddParsedSubObject(literal91)
            screenOptions = __BuildControlScreenOptionsButton()
            parser.AddParsedSubObject(screenOptions)
            literal92 = __BuildControl__control92()
            parser.AddParsedSubObject(literal92)
            folderOptions = __BuildControlFolderOptionsButton()
            parser.AddParsedSubObject(folderOptions)
            literal93 = __BuildControl__control93()
            parser.AddParsedSubObject(literal93)
            policyLabel = __BuildControlUserAccountPolicyLabel()
            parser.AddParsedSubObject(policyLabel)
            literal96 = __BuildControl__control96()
            parser.AddParsedSubObject(literal96)
            tabStrip = __BuildControlRadTabStrip1()
            parser.AddParsedSubObject(tabStrip)
            literal103 = __BuildControl__control103()
            parser.AddParsedSubObject(literal103)
            multiPage = __BuildControlRadMultiPage1()
            parser.AddParsedSubObject(multiPage)
            literal178 = __BuildControl__control178()
            parser.AddParsedSubObject(literal178)
            cancelButton = __BuildControlCancelSaveOptionsButton()
            parser.AddParsedSubObject(cancelButton)
            literal180 = __BuildControl__control180()
            parser.AddParsedSubObject(literal180)
            saveButton = __BuildControlSaveOptionsButton()
            parser.AddParsedSubObject(saveButton)
            literal182 = __BuildControl__control182()
            parser.AddParsedSubObject(literal182)
            topHalfDiv = __BuildControlTopHalf_Div()
            parser.AddParsedSubObject(topHalfDiv)
            literal422 = __BuildControl__control422()
            parser.AddParsedSubObject(literal422)
            statisticsDiv = __BuildControlStatistics_Div()
            parser.AddParsedSubObject(statisticsDiv)
            literal428 = __BuildControl__control428()
            parser.AddParsedSubObject(literal428)
            Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 29673, 71137, False})
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control429() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 100810, 12, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock4() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock4 = codeBlock
            codeBlock.ID = "RadCodeBlock4"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock4))
            Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 100822, 3126, False})
            Return codeBlock
        End Function

    End Class
End Namespace
