Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control204(ByVal __ctrl As Telerik.Web.UI.GridTableView)
        __ctrl.NoRecordsTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control205))
        __ctrl.DataKeyNames = New String() {"PasswordID", "PasswordListID", "PasswordList", "Title", "Description", "Permissions", "FavoritePassword", "History", "IndividualPermissions", "DocumentCount", "LinkID", "PrivatePasswordList", "Username", "ProvideAccessReason"}
        __ctrl.ClientDataKeyNames = New String() {"PasswordID", "PasswordListID", "PasswordList", "Title", "Description", "Permissions", "FavoritePassword", "History", "IndividualPermissions", "DocumentCount", "LinkID", "PrivatePasswordList", "Username", "ProvideAccessReason"}
        Me.__BuildControl__control206(__ctrl.Columns)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control277(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
        __ctrl.CaseSensitive = False
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control279(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
        __ctrl.AllowRowSelect = False
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control280(ByVal __ctrl As Telerik.Web.UI.GridResizing)
        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control281(ByVal __ctrl As Telerik.Web.UI.GridClientEvents)
        __ctrl.OnMasterTableViewCreated = "init"
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control278(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
        __ctrl.AllowColumnsReorder = False
        __ctrl.EnableRowHoverStyle = True
        Me.__BuildControl__control279(__ctrl.Selecting)
        Me.__BuildControl__control280(__ctrl.Resizing)
        Me.__BuildControl__control281(__ctrl.ClientEvents)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control283(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
        __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
        __ctrl.Duration = 200
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control282(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
        __ctrl.Skin = "Windows7"
        __ctrl.EnableTheming = True
        Me.__BuildControl__control283(__ctrl.CollapseAnimation)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadGrid2() As Telerik.Web.UI.RadGrid
        Dim grid As New Telerik.Web.UI.RadGrid()
        Me.RadGrid2 = grid
        grid.ApplyStyleSheetSkin(Me)
        grid.ID = "RadGrid2"
        grid.AllowPaging = True
        grid.AllowSorting = True
        grid.Skin = "Windows7"
        grid.AutoGenerateColumns = False
        CType(grid, System.Web.UI.IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        grid.ShowStatusBar = True
        grid.EnableLinqExpressions = False
        grid.PageSize = 10
        grid.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.Advanced
        grid.Width = New System.Web.UI.WebControls.Unit(99.0R, System.Web.UI.WebControls.UnitType.Percentage)
        Me.__BuildControl__control204(grid.MasterTableView)
        Me.__BuildControl__control277(grid.GroupingSettings)
        Me.__BuildControl__control278(grid.ClientSettings)
        Me.__BuildControl__control282(grid.FilterMenu)
        Return grid
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlFavoritesPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Telerik.Web.UI.RadAjaxPanel()
        Me.FavoritesPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "FavoritesPanel"
        Dim grid As Telerik.Web.UI.RadGrid
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        grid = Me.__BuildControlRadGrid2()
        parser.AddParsedSubObject(grid)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        Return panel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlFavorites_Div() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.Favorites_Div = div
        div.ID = "Favorites_Div"
        CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 50%; float: right;")
        Dim image As System.Web.UI.WebControls.Image
        Dim codeBlock As Telerik.Web.UI.RadCodeBlock
        Dim panel As Telerik.Web.UI.RadAjaxPanel
        Dim parser As System.Web.UI.IParserAccessor = div
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                <div class=""homePageTitle"">"))
        image = Me.__BuildControlImage7()
        parser.AddParsedSubObject(image)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        codeBlock = Me.__BuildControlRadCodeBlock3()
        parser.AddParsedSubObject(codeBlock)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </div>" & vbCrLf & vbCrLf & "                "))
        panel = Me.__BuildControlFavoritesPanel()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTopHalf_Div() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.TopHalf_Div = div
        div.ID = "TopHalf_Div"
        CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; width: 100%;")
        Dim searchResultsDiv, favoritesDiv As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim parser As System.Web.UI.IParserAccessor = div
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        searchResultsDiv = Me.__BuildControlSearchResults_Div()
        parser.AddParsedSubObject(searchResultsDiv)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            " & vbCrLf & "            "))
        favoritesDiv = Me.__BuildControlFavorites_Div()
        parser.AddParsedSubObject(favoritesDiv)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage3() As System.Web.UI.WebControls.Image
        Dim image As New System.Web.UI.WebControls.Image()
        Me.Image3 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image3"
        image.ImageUrl = "~/images/statistics.png"
        image.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop
        Return image
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control284(ByVal __ctrl As Telerik.Charting.Styles.StyleChart)
        __ctrl.Border.Width = 0.8F
        __ctrl.Corners = Telerik.Charting.Styles.Corners.Parse("Round, Round, Round, Round, 5", System.Globalization.CultureInfo.InvariantCulture)
        __ctrl.Border.Color = System.Drawing.Color.FromArgb(165, 179, 197)
        __ctrl.BarWidthPercent = New Decimal(New Integer() {65, 0, 0, 0})
        __ctrl.FillStyle.FillSettings.GradientMode = CType(5, Telerik.Charting.Styles.GradientFillStyle)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control286(ByVal __ctrl As Telerik.Charting.TextBlock)
        __ctrl.Text = "Most Active Users and Passwords"
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control285(ByVal __ctrl As Telerik.Charting.ChartTitle)
        __ctrl.TextBlock.Appearance.TextProperties.Font = New System.Drawing.Font("Verdana", 13.0F)
        Me.__BuildControl__control286(__ctrl.TextBlock)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control289(ByVal __ctrl As Telerik.Charting.Styles.StyleSeries)
        __ctrl.ShowLabels = False
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control288() As Telerik.Charting.ChartSeries
        Dim series As New Telerik.Charting.ChartSeries()
        series.Name = "Top Users"
        series.Type = CType(2, Telerik.Charting.ChartSeriesType)
        Me.__BuildControl__control289(series.Appearance)
        Return series
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control291(ByVal __ctrl As Telerik.Charting.Styles.StyleSeries)
        __ctrl.ShowLabels = False
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control290() As Telerik.Charting.ChartSeries
        Dim series As New Telerik.Charting.ChartSeries()
        series.Name = "Top Passwords"
        series.Type = CType(2, Telerik.Charting.ChartSeriesType)
        Me.__BuildControl__control291(series.Appearance)
        Return series
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control287(ByVal __ctrl As Telerik.Charting.ChartSeriesCollection)
        Dim topUsersSeries As Telerik.Charting.ChartSeries = Me.__BuildControl__control288()
        __ctrl.Add(topUsersSeries)
        Dim topPasswordsSeries As Telerik.Charting.ChartSeries = Me.__BuildControl__control290()
        __ctrl.Add(topPasswordsSeries)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control295(ByVal __ctrl As Telerik.Charting.Styles.StyleLabel)
        __ctrl.Position.AlignedPosition = CType(2, Telerik.Charting.Styles.AlignedPositions)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control294(ByVal __ctrl As Telerik.Charting.Styles.StyleAxis)
        __ctrl.ValueFormat = CType(6, Telerik.Charting.Styles.ChartValueFormat)
        __ctrl.CustomFormat = "MMM dd"
        Me.__BuildControl__control295(__ctrl.LabelAppearance)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control293(ByVal __ctrl As Telerik.Charting.ChartXAxis)
        __ctrl.LayoutMode = CType(1, Telerik.Charting.Styles.ChartAxisLayoutMode)
        __ctrl.AutoScale = False
        __ctrl.LabelStep = 7
        Me.__BuildControl__control294(__ctrl.Appearance)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control292(ByVal __ctrl As Telerik.Charting.ChartPlotArea)
        Me.__BuildControl__control293(__ctrl.XAxis)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadChart1() As Telerik.Web.UI.RadChart
        Dim chart As New Telerik.Web.UI.RadChart()
        Me.RadChart1 = chart
        chart.ApplyStyleSheetSkin(Me)
        chart.ID = "RadChart1"
        chart.Skin = "Vista"
        chart.Height = New System.Web.UI.WebControls.Unit(320.0R, System.Web.UI.WebControls.UnitType.Pixel)
        chart.PlotArea.EmptySeriesMessage.TextBlock.Text = "No data to display"
        chart.AutoLayout = True
        chart.IntelligentLabelsEnabled = True
        chart.ChartTitle.Appearance.Visible = True
        chart.EnableViewState = False
        chart.PlotArea.EmptySeriesMessage.TextBlock.Appearance.TextProperties.Color = System.Drawing.Color.FromArgb(240, 133, 0)
        chart.Legend.Visible = True
        chart.PlotArea.Appearance.Border.Visible = False
        chart.PlotArea.YAxis.Appearance.MinorGridLines.Visible = False
        Me.__BuildControl__control284(chart.Appearance)
        Me.__BuildControl__control285(chart.ChartTitle)
        Me.__BuildControl__control287(chart.Series)
        Me.__BuildControl__control292(chart.PlotArea)
        Return chart
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlChartPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Telerik.Web.UI.RadAjaxPanel()
        Me.ChartPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "ChartPanel"
        Dim image As System.Web.UI.WebControls.Image
        Dim chart As Telerik.Web.UI.RadChart
        Dim parser As System.Web.UI.IParserAccessor
        panel.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
        CType(panel, System.Web.UI.IAttributeAccessor).SetAttribute("Scrolling", "None")
        parser = panel
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                <div class=""homePageTitle"">"))
        image = Me.__BuildControlImage3()
        parser.AddParsedSubObject(image)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp;Statistics</div>" & vbCrLf & vbCrLf & "                "))
        chart = Me.__BuildControlRadChart1()
        parser.AddParsedSubObject(chart)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            " & vbCrLf & "            "))
        Return panel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlStatistics_Div() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.Statistics_Div = div
        div.ID = "Statistics_Div"
        CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 99%; margin-top: 25px; float: left;")
        Dim panel As Telerik.Web.UI.RadAjaxPanel
        Dim parser As System.Web.UI.IParserAccessor = div
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "             "))
        panel = Me.__BuildControlChartPanel()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "MainPanel"
        Dim comboBox As Telerik.Web.UI.RadComboBox
        Dim cancelButton, saveButton As System.Web.UI.WebControls.LinkButton
        Dim topHalfDiv, statisticsDiv As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim searchButton, generateButton, eraseButton, screenOptionsButton, folderOptionsButton, imageButton As System.Web.UI.WebControls.ImageButton
        Dim tabStrip As Telerik.Web.UI.RadTabStrip
        Dim multiPage As Telerik.Web.UI.RadMultiPage
        Dim parser As System.Web.UI.IParserAccessor
        panel.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
        panel.Height = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
        panel.CssClass = "mainPanel"
        CType(panel, System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow: hidden auto;")
        parser = panel
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: hidden auto;"">" & vbCrLf & "            <div style=""padding-left: 3px; padding-top: 3px;"">" & vbCrLf & "                "))
        comboBox = Me.__BuildControlRadComboBox1()
        parser.AddParsedSubObject(comboBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        searchButton = Me.__BuildControlSearchButton()
        parser.AddParsedSubObject(searchButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & vbCrLf & "                "))
        generateButton = Me.__BuildControlGeneratePasswordButton()
        parser.AddParsedSubObject(generateButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & vbCrLf & "                "))
        eraseButton = Me.__BuildControlEraseButton()
        parser.AddParsedSubObject(eraseButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & vbCrLf & "            </div>  " & vbCrLf & "            <div style=""position: absolute; left: 385px; padding-left: 5px; top: 20px !important;"">" & vbCrLf & "                "))
        screenOptionsButton = Me.__BuildControlScreenOptionsButton()
        parser.AddParsedSubObject(screenOptionsButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        folderOptionsButton = Me.__BuildControlFolderOptionsButton()
        parser.AddParsedSubObject(folderOptionsButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        imageButton = Me.__BuildControlImageButton1()
        parser.AddParsedSubObject(imageButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(46973, 754, True))
        tabStrip = Me.__BuildControlRadTabStrip1()
        parser.AddParsedSubObject(tabStrip)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                        "))
        multiPage = Me.__BuildControlRadMultiPage1()
        parser.AddParsedSubObject(multiPage)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("                                        " & vbCrLf & vbTab & vbTab & vbTab & "                            " & vbCrLf & vbTab & vbTab & vbTab & "            </div>" & vbCrLf & "                    </div>" & vbCrLf & "                <div style=""text-align: right; margin-right: 23px; padding-top: 3px;"">" & vbCrLf & vbTab & vbTab & "            "))
        cancelButton = Me.__BuildControlCancelSaveOptionsButton()
        parser.AddParsedSubObject(cancelButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & vbCrLf & vbTab & vbTab & "            "))
        saveButton = Me.__BuildControlSaveOptionsButton()
        parser.AddParsedSubObject(saveButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </div>" & vbCrLf & "            </div>    " & vbCrLf & "            <br />" & vbCrLf & vbCrLf & "            "))
        topHalfDiv = Me.__BuildControlTopHalf_Div()
        parser.AddParsedSubObject(topHalfDiv)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "             "))
        statisticsDiv = Me.__BuildControlStatistics_Div()
        parser.AddParsedSubObject(statisticsDiv)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>       " & vbCrLf & vbCrLf & "        "))
        Return panel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_IncludeAlphaSpecial() As System.Web.UI.WebControls.CheckBox
        Dim checkBox As New System.Web.UI.WebControls.CheckBox()
        Me.PG_IncludeAlphaSpecial = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "PG_IncludeAlphaSpecial"
        checkBox.Text = ""
        checkBox.Visible = False
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_IncludeWordPhrases() As System.Web.UI.WebControls.CheckBox
        Dim checkBox As New System.Web.UI.WebControls.CheckBox()
        Me.PG_IncludeWordPhrases = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "PG_IncludeWordPhrases"
        checkBox.Text = ""
        checkBox.Visible = False
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMinLength() As System.Web.UI.WebControls.TextBox
        Dim textBox As New System.Web.UI.WebControls.TextBox()
        Me.MinLength = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "MinLength"
        textBox.Width = New System.Web.UI.WebControls.Unit(50.0R, System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Visible = False
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMaxLength() As System.Web.UI.WebControls.TextBox
        Dim textBox As New System.Web.UI.WebControls.TextBox()
        Me.MaxLength = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "MaxLength"
        textBox.Width = New System.Web.UI.WebControls.Unit(50.0R, System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Visible = False
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLowerCaseChars() As System.Web.UI.WebControls.CheckBox
        Dim checkBox As New System.Web.UI.WebControls.CheckBox()
        Me.LowerCaseChars = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "LowerCaseChars"
        checkBox.Text = "Lower-case"
        checkBox.Visible = False
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUpperCaseChars() As System.Web.UI.WebControls.CheckBox
        Dim checkBox As New System.Web.UI.WebControls.CheckBox()
        Me.UpperCaseChars = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "UpperCaseChars"
        checkBox.Text = "Upper-case"
        checkBox.Visible = False
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNumberChars() As System.Web.UI.WebControls.CheckBox
        Dim checkBox As New System.Web.UI.WebControls.CheckBox()
        Me.NumberChars = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "NumberChars"
        checkBox.Text = "Numbers"
        checkBox.Visible = False
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlIncludeHigherAlphaRatio() As System.Web.UI.WebControls.CheckBox
        Dim checkBox As New System.Web.UI.WebControls.CheckBox()
        Me.IncludeHigherAlphaRatio = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "IncludeHigherAlphaRatio"
        checkBox.Visible = False
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlIncludeAmbiguousChars() As System.Web.UI.WebControls.CheckBox
        Dim checkBox As New System.Web.UI.WebControls.CheckBox()
        Me.IncludeAmbiguousChars = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "IncludeAmbiguousChars"
        checkBox.Visible = False
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlIncludeSpecialChars() As System.Web.UI.WebControls.CheckBox
        Dim checkBox As New System.Web.UI.WebControls.CheckBox()
        Me.IncludeSpecialChars = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "IncludeSpecialChars"
        checkBox.Visible = False
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSpecialChars() As System.Web.UI.WebControls.TextBox
        Dim textBox As New System.Web.UI.WebControls.TextBox()
        Me.SpecialChars = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SpecialChars"
        textBox.Width = New System.Web.UI.WebControls.Unit(250.0R, System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Visible = False
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlIncludeBrackets() As System.Web.UI.WebControls.CheckBox
        Dim checkBox As New System.Web.UI.WebControls.CheckBox()
        Me.IncludeBrackets = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "IncludeBrackets"
        checkBox.Visible = False
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlBracketChars() As System.Web.UI.WebControls.TextBox
        Dim textBox As New System.Web.UI.WebControls.TextBox()
        Me.BracketChars = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "BracketChars"
        textBox.Width = New System.Web.UI.WebControls.Unit(250.0R, System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Visible = False
        Return textBox
    End Function

End Class
End Namespace
