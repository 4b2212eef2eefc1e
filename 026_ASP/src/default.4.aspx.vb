' Builds part of the shared-passwords page's control tree in code: a Telerik RadGrid with its
' columns and settings, the Ajax panel and floating div around it, a heading whose text depends on
' the query string, a no-records message and four context-menu items. Most builders create one
' control, set its properties, hand a five-slot trace array to the page-inspector hook, and return
' the control. The parent builder then attaches the children with
' IParserAccessor.AddParsedSubObject, and the order of those calls is the order they render. The
' page fields RadGrid1, PasswordsPanel, SearchResults_Div, Image7 and RadCodeBlock3 are assigned
' while their controls are built, so other page code can reach those instances. At bind time, each
' row's strength image reads password-policy fields through Eval and passes them to
' GetPasswordStrengthImage and GetPasswordStrengthText.
Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    ''' <summary>
    ''' DataBinding handler for the strength image in one grid row of the Password Strength template
    ''' column; sender is the Image being bound. The image URL and the alternate text each come from
    ''' a separate helper call, and both calls take the same eight string arguments, each read from
    ''' the current row with Eval.
    ''' </summary>
    Public Sub __DataBinding__control287(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        ' CType throws InvalidCastException if the handler is attached to anything other than a
        ' WebControls.Image.
        Dim strengthImage As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        ' The cast requires the image to sit directly inside a grid item when it binds; otherwise
        ' CType throws.
        container = CType(strengthImage.BindingContainer, Telerik.Web.UI.GridItem)
        ' Password is converted with ToString, and the seven policy fields with CStr. CStr on a
        ' DBNull field throws InvalidCastException, so the data source must supply every policy
        ' field for every row. Convert.ToString with CurrentCulture returns a string result
        ' unchanged.
        strengthImage.ImageUrl = System.Convert.ToString(GetPasswordStrengthImage(Me.Eval("Password").ToString(), CStr(Me.Eval("MinimumLowerCaseCharacters")), CStr(Me.Eval("MinimumNumericCharacters")), CStr(Me.Eval("MinimumSymbolCharacters")), CStr(Me.Eval("MinimumUpperCaseCharacters")), CStr(Me.Eval("PreferredPasswordLength")), CStr(Me.Eval("RequiresUpperAndLowerCase")), CStr(Me.Eval("CalculationWeightings"))), System.Globalization.CultureInfo.CurrentCulture)
        ' The alternate text evaluates the same eight fields a second time. Any change to the
        ' argument list has to be made in both calls, or the image and its text can disagree.
        strengthImage.AlternateText = System.Convert.ToString(GetPasswordStrengthText(Me.Eval("Password").ToString(), CStr(Me.Eval("MinimumLowerCaseCharacters")), CStr(Me.Eval("MinimumNumericCharacters")), CStr(Me.Eval("MinimumSymbolCharacters")), CStr(Me.Eval("MinimumUpperCaseCharacters")), CStr(Me.Eval("PreferredPasswordLength")), CStr(Me.Eval("RequiresUpperAndLowerCase")), CStr(Me.Eval("CalculationWeightings"))), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the whitespace literal that follows the strength image inside the item template.
    ''' TemplateControl is set to the page because the literal is created per row inside a template,
    ''' not once in the page tree.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control288() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")
        literal.TemplateControl = Me
        ' Every builder here fills this same five-slot shape for __PageInspector_SetTraceData:
        ' slot 0 holds the control, slot 1 is Nothing, and slots 2 to 4 hold two numbers and a
        ' Boolean flag.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 74707
        traceData(3) = 30
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Item-template body for the strength column. The bindable template builder calls it with a
    ''' fresh container for each row it instantiates, and it adds leading whitespace, the strength
    ''' image and trailing whitespace in that order, which is their render order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control285(ByVal __ctrl As System.Web.UI.Control)
        Dim leadingLiteral As System.Web.UI.LiteralControl = __BuildControl__control286()
        Dim strengthImage As System.Web.UI.WebControls.Image
        Dim trailingLiteral As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(leadingLiteral)
        strengthImage = __BuildControl__control287()
        parser.AddParsedSubObject(strengthImage)
        trailingLiteral = __BuildControl__control288()
        parser.AddParsedSubObject(trailingLiteral)
    End Sub

    ''' <summary>
    ''' Creates the Password Strength column. No DataField is set, because its content comes from
    ''' the per-row image binding, so filtering is switched off. The column starts hidden.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control284() As Telerik.Web.UI.GridTemplateColumn
        Dim result As Telerik.Web.UI.GridTemplateColumn
        Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
        ' The second argument is the extract-values delegate. Passing Nothing means the template
        ' only displays data; no values are pulled back out of it when a row is edited.
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control285), Nothing)
        column.HeaderText = "Password Strength"
        ' UniqueName is the key for finding this column from code, for example to set Visible at
        ' run time. It must stay unique among the grid's columns.
        column.UniqueName = "PasswordStrength"
        column.AllowFiltering = False
        ' The column is not rendered unless something sets Visible to True before rendering.
        column.Visible = False
        result = column
        Return result
    End Function

    ''' <summary>
    ''' Creates the Expiry Date column, bound to, sorted by and uniquely named ExpiryDate. Item and
    ''' header cells share a 130-pixel width so they line up, and the 100-pixel filter box fits
    ''' inside that cell. The column starts hidden but can still be filtered once it is shown.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control289() As Telerik.Web.UI.GridDateTimeColumn
        Dim result As Telerik.Web.UI.GridDateTimeColumn
        Dim column As Telerik.Web.UI.GridDateTimeColumn = New Telerik.Web.UI.GridDateTimeColumn()
        column.DataField = "ExpiryDate"
        column.HeaderText = "Expiry Date"
        column.SortExpression = "ExpiryDate"
        column.UniqueName = "ExpiryDate"
        ' DataType makes the grid treat the field as DateTime when filtering, so filter
        ' comparisons are done on dates rather than on text.
        column.DataType = GetType(System.DateTime)
        Dim itemStyle As System.Web.UI.WebControls.TableItemStyle = column.ItemStyle
        ' Unit is a structure, so assigning a new value to width later does not change the width
        ' already stored in the item style.
        Dim width As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(130.0R, System.Web.UI.WebControls.UnitType.Pixel)
        itemStyle.Width = width
        Dim headerStyle As System.Web.UI.WebControls.TableItemStyle = column.HeaderStyle
        width = New System.Web.UI.WebControls.Unit(130.0R, System.Web.UI.WebControls.UnitType.Pixel)
        headerStyle.Width = width
        width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Pixel)
        column.FilterControlWidth = width
        column.AllowFiltering = True
        column.Visible = False
        result = column
        Return result
    End Function

    ''' <summary>
    ''' Fills the master table view's column collection. Add order sets left-to-right display order:
    ''' twelve columns, with the hidden strength and expiry columns last.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control191(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
        Dim column1 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control192()
        __ctrl.Add(column1)
        Dim column10, column11 As Telerik.Web.UI.GridTemplateColumn
        Dim column12 As Telerik.Web.UI.GridDateTimeColumn
        Dim column2 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control210()
        __ctrl.Add(column2)
        Dim column3 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control234()
        __ctrl.Add(column3)
        Dim column4 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control238()
        __ctrl.Add(column4)
        Dim column5 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control247()
        __ctrl.Add(column5)
        Dim column6 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control251()
        __ctrl.Add(column6)
        Dim column7 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control256()
        __ctrl.Add(column7)
        Dim column8 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control259()
        __ctrl.Add(column8)
        Dim column9 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control266()
        __ctrl.Add(column9)
        column10 = __BuildControl__control269()
        __ctrl.Add(column10)
        ' The strength and expiry columns are appended after the ten earlier columns, so they
        ' appear rightmost when they are made visible.
        column11 = __BuildControl__control284()
        __ctrl.Add(column11)
        column12 = __BuildControl__control289()
        __ctrl.Add(column12)
    End Sub

    ''' <summary>
    ''' Configures the master table view in three steps: the no-records template, then the server
    ''' and client data keys, then the columns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control188(ByVal __ctrl As Telerik.Web.UI.GridTableView)
        ' The no-records content is built by __BuildControl__control189 whenever the bound data
        ' yields no rows. It uses a plain, non-bindable template builder because that content does
        ' not bind to any row.
        __ctrl.NoRecordsTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control189))
        ' VB array bounds give the upper index, so New String(13) holds 14 names, indices 0
        ' through 13.
        Dim keyNames As String() = New String(13) {}
        keyNames(0) = "PasswordID"
        keyNames(1) = "PasswordListID"
        keyNames(2) = "PasswordList"
        keyNames(3) = "Title"
        keyNames(4) = "Description"
        keyNames(5) = "Permissions"
        keyNames(6) = "FavoritePassword"
        keyNames(7) = "History"
        keyNames(8) = "IndividualPermissions"
        keyNames(9) = "DocumentCount"
        keyNames(10) = "LinkID"
        keyNames(11) = "PrivatePasswordList"
        keyNames(12) = "Username"
        keyNames(13) = "ProvideAccessReason"
        ' DataKeyNames makes the grid keep these fourteen field values for each row on the server,
        ' where code can read them by item index.
        __ctrl.DataKeyNames = keyNames
        ' A separate array of the same fourteen names is built for ClientDataKeyNames, which
        ' exposes the fields to client-side script. When a key is added or removed, both lists
        ' must be updated together.
        keyNames = New String(13) {}
        keyNames(0) = "PasswordID"
        keyNames(1) = "PasswordListID"
        keyNames(2) = "PasswordList"
        keyNames(3) = "Title"
        keyNames(4) = "Description"
        keyNames(5) = "Permissions"
        keyNames(6) = "FavoritePassword"
        keyNames(7) = "History"
        keyNames(8) = "IndividualPermissions"
        keyNames(9) = "DocumentCount"
        keyNames(10) = "LinkID"
        keyNames(11) = "PrivatePasswordList"
        keyNames(12) = "Username"
        keyNames(13) = "ProvideAccessReason"
        __ctrl.ClientDataKeyNames = keyNames
        ' The columns are added after the key names have been set on the same table view.
        __BuildControl__control191(__ctrl.Columns)
    End Sub

    ''' <summary>
    ''' Makes grouping ignore letter case, so values such as "Admin" and "admin" fall into one
    ''' group.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control290(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
        __ctrl.CaseSensitive = False
    End Sub

    ''' <summary>
    ''' Clicking a row does not select it on the client.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control292(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
        __ctrl.AllowRowSelect = False
    End Sub

    ''' <summary>
    ''' Users can resize columns and fit them to content, but not rows. The overall grid width stays
    ''' fixed while a column is resized, cell content is not clipped, and the new width is applied
    ''' when the drag ends rather than live during it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control293(ByVal __ctrl As Telerik.Web.UI.GridResizing)
        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False
    End Sub

    ''' <summary>
    ''' "init" names a client-side JavaScript function that must exist on the page. The grid calls
    ''' it when the master table view's client object has been created.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control294(ByVal __ctrl As Telerik.Web.UI.GridClientEvents)
        __ctrl.OnMasterTableViewCreated = "init"
    End Sub

    ''' <summary>
    ''' Disables column reordering and enables the hover highlight, then applies the selecting,
    ''' resizing and client-event settings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control291(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
        __ctrl.AllowColumnsReorder = False
        __ctrl.EnableRowHoverStyle = True
        __BuildControl__control292(__ctrl.Selecting)
        __BuildControl__control293(__ctrl.Resizing)
        __BuildControl__control294(__ctrl.ClientEvents)
    End Sub

    ''' <summary>
    ''' The filter menu collapses with an OutQuint easing over a Duration of 300.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control296(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
        __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
        __ctrl.Duration = 300
    End Sub

    ''' <summary>
    ''' The filter menu uses the same Metro skin as the grid, with theming enabled, and then gets
    ''' its collapse animation settings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control295(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = True
        __BuildControl__control296(__ctrl.CollapseAnimation)
    End Sub

    ''' <summary>
    ''' Builds RadGrid1. ApplyStyleSheetSkin runs before the explicit property assignments, so any
    ''' value set below overrides the theme skin.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadGrid1() As Telerik.Web.UI.RadGrid
        Dim result As Telerik.Web.UI.RadGrid
        Dim grid As Telerik.Web.UI.RadGrid = New Telerik.Web.UI.RadGrid()
        ' The page field is assigned before the grid is configured, so the field and the returned
        ' control are the same instance.
        RadGrid1 = grid
        grid.ApplyStyleSheetSkin(Me)
        grid.ID = "RadGrid1"
        grid.AllowPaging = True
        grid.AllowSorting = True
        grid.Skin = "Metro"
        grid.AutoGenerateColumns = False
        ' AllowColumnResize is written as a raw attribute rather than a typed grid property. The
        ' resizing that takes effect is the one configured through ClientSettings.Resizing.
        CType(grid, System.Web.UI.IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        ' With LINQ expressions disabled, the grid builds its filter expressions in its non-LINQ
        ' form.
        grid.EnableLinqExpressions = False
        ' With paging on and ten rows per page, for example 25 rows become three pages of 10, 10
        ' and 5, browsed with the numeric and next/previous pager.
        grid.PageSize = 10
        grid.ShowStatusBar = True
        grid.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.NextPrevAndNumeric
        ' Percentage width makes the grid take 99 percent of its container.
        Dim width As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(99.0R, System.Web.UI.WebControls.UnitType.Percentage)
        grid.Width = width
        ' The sub-objects are configured in this order: table view and columns first, then
        ' grouping, client settings and the filter menu.
        __BuildControl__control188(grid.MasterTableView)
        __BuildControl__control290(grid.GroupingSettings)
        __BuildControl__control291(grid.ClientSettings)
        __BuildControl__control295(grid.FilterMenu)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = grid
        traceData(1) = Nothing
        traceData(2) = 54031
        traceData(3) = 22014
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = grid
        Return result
    End Function

    ''' <summary>
    ''' Whitespace rendered after the grid inside the Ajax panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control297() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 76045
        traceData(3) = 18
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Builds PasswordsPanel, a RadAjaxPanel that wraps the grid so postbacks from inside it are
    ''' sent as Ajax requests and only the panel's content is refreshed. Its children are added as
    ''' leading whitespace, the grid and trailing whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordsPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim result As Telerik.Web.UI.RadAjaxPanel
        Dim panel As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
        ' The field is set and the skin applied before the children are built, and the explicit ID
        ' follows.
        PasswordsPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "PasswordsPanel"
        Dim leadingLiteral As System.Web.UI.LiteralControl = __BuildControl__control187()
        Dim grid As Telerik.Web.UI.RadGrid
        Dim trailingLiteral As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(leadingLiteral)
        grid = __BuildControlRadGrid1()
        parser.AddParsedSubObject(grid)
        trailingLiteral = __BuildControl__control297()
        parser.AddParsedSubObject(trailingLiteral)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = panel
        traceData(1) = Nothing
        traceData(2) = 53956
        traceData(3) = 22130
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = panel
        Return result
    End Function

    ''' <summary>
    ''' Whitespace that closes the panel's position inside the results div.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control298() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "            ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 76086
        traceData(3) = 14
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Builds SearchResults_Div, a server-side div with seven children in this order: whitespace,
    ''' Image6, whitespace, RadCodeBlock2, whitespace, the passwords panel and whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchResults_Div() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim result As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        SearchResults_Div = div
        div.ID = "SearchResults_Div"
        ' The inline style is written verbatim. It floats the div left at 49 percent width, and
        ' word-break lets long unbroken values wrap instead of widening the column.
        CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; width: 49%; word-break: break-all;")
        Dim literal1 As System.Web.UI.LiteralControl = __BuildControl__control184()
        Dim loadingImage As System.Web.UI.WebControls.Image
        Dim literal2 As System.Web.UI.LiteralControl
        Dim codeBlock As Telerik.Web.UI.RadCodeBlock
        Dim literal3 As System.Web.UI.LiteralControl
        Dim panel As Telerik.Web.UI.RadAjaxPanel
        Dim literal4 As System.Web.UI.LiteralControl
        ' Adding through IParserAccessor places each child in the div's control collection, and
        ' their add order is their render order.
        Dim parser As System.Web.UI.IParserAccessor = div
        parser.AddParsedSubObject(literal1)
        loadingImage = __BuildControlImage6()
        parser.AddParsedSubObject(loadingImage)
        literal2 = __BuildControl__control185()
        parser.AddParsedSubObject(literal2)
        codeBlock = __BuildControlRadCodeBlock2()
        parser.AddParsedSubObject(codeBlock)
        literal3 = __BuildControl__control186()
        parser.AddParsedSubObject(literal3)
        panel = __BuildControlPasswordsPanel()
        parser.AddParsedSubObject(panel)
        literal4 = __BuildControl__control298()
        parser.AddParsedSubObject(literal4)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = div
        traceData(1) = Nothing
        traceData(2) = 53247
        traceData(3) = 22859
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = div
        Return result
    End Function

    ''' <summary>
    ''' Two line breaks of whitespace between the results div and the heading that follows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control299() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "            " & vbCrLf & "            ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 76106
        traceData(3) = 28
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Opens the homePageTitle div as plain text. The matching closing tag is in
    ''' __BuildControl__control302's literal, so the heading's server controls are placed between
    ''' the two literals, and both literals have to be kept together.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control300() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                <div class=""homePageTitle"">")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 76230
        traceData(3) = 45
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Builds Image7, the favorites icon shown in the heading. It is aligned to the text baseline,
    ''' and its app-relative "~" path is resolved against the application root when it renders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage7() As System.Web.UI.WebControls.Image
        Dim result As System.Web.UI.WebControls.Image
        Dim favoriteImage As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        Image7 = favoriteImage
        favoriteImage.ApplyStyleSheetSkin(Me)
        favoriteImage.ID = "Image7"
        favoriteImage.ImageUrl = "~/images/black-favorite-16.png"
        favoriteImage.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = favoriteImage
        traceData(1) = Nothing
        traceData(2) = 76275
        traceData(3) = 103
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = favoriteImage
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control301() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 76378
        traceData(3) = 18
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' RadCodeBlock3 has no child controls. Its output comes entirely from __RenderRadCodeBlock3
    ''' through the render delegate, so the heading text is worked out when the page renders, not
    ''' when the control is built.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock3() As Telerik.Web.UI.RadCodeBlock
        Dim result As Telerik.Web.UI.RadCodeBlock
        Dim codeBlock As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock3 = codeBlock
        codeBlock.ID = "RadCodeBlock3"
        codeBlock.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __RenderRadCodeBlock3))
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = codeBlock
        traceData(1) = Nothing
        traceData(2) = 76396
        traceData(3) = 409
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = codeBlock
        Return result
    End Function

    ''' <summary>
    ''' Writes the heading text for the favorites view. Every __PageInspector_BeginRenderTracing
    ''' call is closed by an __PageInspector_EndRenderTracing call, including across both If
    ''' branches, so each branch ends by opening a segment that the final End call closes.
    ''' </summary>
    Private Sub __RenderRadCodeBlock3(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = __w
        traceData(1) = "/Passwordstate6/passwords/shared/default.aspx"
        traceData(2) = 76452
        traceData(3) = 22
        traceData(4) = True
        Me.__PageInspector_BeginRenderTracing(traceData)
        __w.Write(vbCrLf & "                    ")
        traceData = New Object(0) {}
        traceData(0) = __w
        Me.__PageInspector_EndRenderTracing(traceData)
        traceData = New Object(4) {}
        traceData(0) = __w
        traceData(1) = "/Passwordstate6/passwords/shared/default.aspx"
        traceData(2) = 76474
        traceData(3) = 55
        traceData(4) = False
        Me.__PageInspector_BeginRenderTracing(traceData)
        ' VB's string = treats Nothing as equal to "", so a missing PasswordListID and an empty
        ' one both take this branch. For example, "?PasswordListID=" shows All Password Lists,
        ' while "?PasswordListID=5" takes the Else branch.
        If Request.QueryString("PasswordListID") = "" Then
            traceData = New Object(0) {}
            traceData(0) = __w
            Me.__PageInspector_EndRenderTracing(traceData)
            traceData = New Object(4) {}
            traceData(0) = __w
            traceData(1) = "/Passwordstate6/passwords/shared/default.aspx"
            traceData(2) = 76529
            traceData(3) = 89
            traceData(4) = True
            Me.__PageInspector_BeginRenderTracing(traceData)
            ' &nbsp; puts a non-breaking space between the icon and the heading text.
            __w.Write(vbCrLf & "                    &nbsp;Favorite Passwords - All Password Lists" & vbCrLf & "                    ")
            traceData = New Object(0) {}
            traceData(0) = __w
            Me.__PageInspector_EndRenderTracing(traceData)
            traceData = New Object(4) {}
            traceData(0) = __w
            traceData(1) = "/Passwordstate6/passwords/shared/default.aspx"
            traceData(2) = 76618
            traceData(3) = 10
            traceData(4) = False
            Me.__PageInspector_BeginRenderTracing(traceData)
        Else
            traceData = New Object(0) {}
            traceData(0) = __w
            Me.__PageInspector_EndRenderTracing(traceData)
            traceData = New Object(4) {}
            traceData(0) = __w
            traceData(1) = "/Passwordstate6/passwords/shared/default.aspx"
            traceData(2) = 76628
            traceData(3) = 49
            traceData(4) = True
            Me.__PageInspector_BeginRenderTracing(traceData)
            ' Writes the fixed prefix; the list name is written separately right after it.
            __w.Write(vbCrLf & "                    &nbsp;Favorite Passwords - ")
            traceData = New Object(0) {}
            traceData(0) = __w
            Me.__PageInspector_EndRenderTracing(traceData)
            traceData = New Object(4) {}
            traceData(0) = __w
            traceData(1) = "/Passwordstate6/passwords/shared/default.aspx"
            traceData(2) = 76677
            traceData(3) = 53
            traceData(4) = False
            Me.__PageInspector_BeginRenderTracing(traceData)
            ' The list name is read from session state, while the branch was chosen from the query
            ' string, and the two are not compared here. HtmlEncode writes any markup characters
            ' in the name as entities rather than as tags.
            __w.Write(System.Web.HttpUtility.HtmlEncode(Session("PasswordList")))
            traceData = New Object(0) {}
            traceData(0) = __w
            Me.__PageInspector_EndRenderTracing(traceData)
            traceData = New Object(4) {}
            traceData(0) = __w
            traceData(1) = "/Passwordstate6/passwords/shared/default.aspx"
            traceData(2) = 76730
            traceData(3) = 22
            traceData(4) = True
            Me.__PageInspector_BeginRenderTracing(traceData)
            __w.Write(vbCrLf & "                    ")
            traceData = New Object(0) {}
            traceData(0) = __w
            Me.__PageInspector_EndRenderTracing(traceData)
            traceData = New Object(4) {}
            traceData(0) = __w
            traceData(1) = "/Passwordstate6/passwords/shared/default.aspx"
            traceData(2) = 76752
            traceData(3) = 12
            traceData(4) = False
            Me.__PageInspector_BeginRenderTracing(traceData)
        End If
        ' Closes whichever trace segment the branch that ran opened last.
        traceData = New Object(0) {}
        traceData(0) = __w
        Me.__PageInspector_EndRenderTracing(traceData)
    End Sub

    ''' <summary>
    ''' Closes the homePageTitle div opened by __BuildControl__control300 and adds a blank line
    ''' after it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control302() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                </div>" & vbCrLf & vbCrLf & "                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 76805
        traceData(3) = 44
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Whitespace following the heading block.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control303() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 76906
        traceData(3) = 18
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' The message shown when no password is tagged as a favorite. TemplateControl is set because
    ''' this literal is created each time its template is instantiated.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control306() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                        <div>You have no Passwords tagged as favorites.</div>" & vbCrLf & "                    ")
        literal.TemplateControl = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 77707
        traceData(3) = 101
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Template body that adds the no-favorites message to the container it is given. It runs on
    ''' every instantiation, so each container gets its own literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control305(ByVal __ctrl As System.Web.UI.Control)
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control306()
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    ''' <summary>
    ''' Indentation whitespace inside a template, tied to the page through TemplateControl like the
    ''' other template literals.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control310() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                    ")
        literal.TemplateControl = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 78150
        traceData(3) = 38
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' First of four context-menu items. Each one applies the page skin, then sets its text, a
    ''' 16-pixel icon and a pointer cursor style. No Value, NavigateUrl or click handler is set on
    ''' any of these items here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control315() As Telerik.Web.UI.RadMenuItem
        Dim result As Telerik.Web.UI.RadMenuItem
        Dim menuItem As Telerik.Web.UI.RadMenuItem = New Telerik.Web.UI.RadMenuItem()
        menuItem.ApplyStyleSheetSkin(Me)
        ' The ampersand is an ordinary character in a VB string literal and is part of the item's
        ' display text.
        menuItem.Text = "View & Compare History of Changes"
        menuItem.ImageUrl = "~/images/black-history-16.png"
        CType(menuItem, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = menuItem
        traceData(1) = Nothing
        traceData(2) = 79054
        traceData(3) = 130
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = menuItem
        Return result
    End Function

    ''' <summary>
    ''' Menu item for toggling the favorite state, using the same star icon as Image7 in the
    ''' heading.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control316() As Telerik.Web.UI.RadMenuItem
        Dim result As Telerik.Web.UI.RadMenuItem
        Dim menuItem As Telerik.Web.UI.RadMenuItem = New Telerik.Web.UI.RadMenuItem()
        menuItem.ApplyStyleSheetSkin(Me)
        menuItem.Text = "Toggle Favorite Status"
        menuItem.ImageUrl = "~/images/black-favorite-16.png"
        CType(menuItem, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = menuItem
        traceData(1) = Nothing
        traceData(2) = 79238
        traceData(3) = 120
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = menuItem
        Return result
    End Function

    ''' <summary>
    ''' Menu item for viewing per-password permissions, built the same way as the items above it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control317() As Telerik.Web.UI.RadMenuItem
        Dim result As Telerik.Web.UI.RadMenuItem
        Dim menuItem As Telerik.Web.UI.RadMenuItem = New Telerik.Web.UI.RadMenuItem()
        menuItem.ApplyStyleSheetSkin(Me)
        menuItem.Text = "View Individual Password Permissions"
        menuItem.ImageUrl = "~/images/black-user-accounts-16.png"
        CType(menuItem, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = menuItem
        traceData(1) = Nothing
        traceData(2) = 79412
        traceData(3) = 139
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = menuItem
        Return result
    End Function

    ''' <summary>
    ''' Menu item for copying or moving a password to another list, built the same way as the other
    ''' three items.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control318() As Telerik.Web.UI.RadMenuItem
        Dim result As Telerik.Web.UI.RadMenuItem
        Dim menuItem As Telerik.Web.UI.RadMenuItem = New Telerik.Web.UI.RadMenuItem()
        menuItem.ApplyStyleSheetSkin(Me)
        menuItem.Text = "Copy or Move to Different Password List"
        menuItem.ImageUrl = "~/images/black-copy-16.png"
        CType(menuItem, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = menuItem
        traceData(1) = Nothing
        traceData(2) = 79605
        traceData(3) = 133
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = menuItem
        Return result
    End Function

End Class
End Namespace
