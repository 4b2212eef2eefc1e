' Stand-in for the Telerik control library: RadGrid as an HTML table bound from NeedDataSource, with paging,
' sorting, a filter row and nested views, all through ordinary postbacks.
Imports System.Web
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    Public Enum GridPagerMode
        NextPrev
        NumericPages
        NextPrevAndNumeric
        Advanced
        NextPrevNumericAndAdvanced
        Slider
    End Enum

    Public Enum GridItemType
        Header
        FilteringItem
        Item
        AlternatingItem
        NestedView
        Pager
        CommandItem
        NoRecordsItem
    End Enum

    Public Enum GridChildLoadMode
        ServerBind
        ServerOnDemand
        Client
    End Enum

    Public Enum GridCommandItemDisplay
        None
        Top
        Bottom
        TopAndBottom
    End Enum

    Public Enum GridTableLayout
        Auto
        Fixed
    End Enum

    Public Enum PagerDropDownControlType
        RadComboBox
        None
    End Enum

    ''' <summary>Reads type names such as "System.DateTime" in markup (any letter case).</summary>
    Public Class GridDataTypeConverter
        Inherits TypeConverter

        Public Overrides Function CanConvertFrom(context As ITypeDescriptorContext, sourceType As Type) As Boolean
            Return sourceType Is GetType(String) OrElse MyBase.CanConvertFrom(context, sourceType)
        End Function

        Public Overrides Function ConvertFrom(context As ITypeDescriptorContext, culture As CultureInfo, value As Object) As Object
            If TypeOf value Is String Then Return Type.GetType(CStr(value), False, True)
            Return MyBase.ConvertFrom(context, culture, value)
        End Function
    End Class

#Region "Settings"

    Public Class GridPagerStyle
        Inherits TableItemStyle

        Public Property Mode As GridPagerMode
            Get
                Return CType(If(ViewState("Mode"), GridPagerMode.NextPrevAndNumeric), GridPagerMode)
            End Get
            Set(value As GridPagerMode)
                ViewState("Mode") = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return CBool(If(ViewState("Visible"), True))
            End Get
            Set(value As Boolean)
                ViewState("Visible") = value
            End Set
        End Property

        Public Property AlwaysVisible As Boolean
        Public Property ShowPagerText As Boolean = True
        Public Property PageSizeControlType As PagerDropDownControlType
    End Class

    Public Class GridGroupingSettings
        Public Property CaseSensitive As Boolean = True
        Public Property CollapseAllTooltip As String = ""
        Public Property ShowUnGroupButton As Boolean
    End Class

    Public Class GridSelecting
        Public Property AllowRowSelect As Boolean
    End Class

    Public Class GridResizing
        Public Property AllowColumnResize As Boolean
        Public Property AllowResizeToFit As Boolean
        Public Property AllowRowResize As Boolean
        Public Property ClipCellContentOnResize As Boolean = True
        Public Property EnableRealTimeResize As Boolean
        Public Property ResizeGridOnColumnResize As Boolean
    End Class

    Public Class GridScrolling
        Public Property AllowScroll As Boolean
        Public Property ScrollHeight As Unit
        Public Property UseStaticHeaders As Boolean
    End Class

    Public Class GridClientEvents
        Public Property OnRowClick As String = ""
        Public Property OnMasterTableViewCreated As String = ""
    End Class

    ''' <summary>
    ''' None of these settings is read by the stub, so the row selection, hover styling, keyboard
    ''' navigation, resizing, scrolling, column reordering and client events that Telerik runs in
    ''' the browser never happen here. Setting them changes nothing in the rendered table.
    ''' </summary>
    Public Class GridClientSettings
        Public Enum GridColumnsReorderMethod
            Swap
            Reorder
        End Enum

        Public Property AllowColumnsReorder As Boolean
        Public Property ReorderColumnsOnClient As Boolean
        Public Property ColumnsReorderMethod As GridColumnsReorderMethod
        Public Property EnableRowHoverStyle As Boolean
        Public Property AllowKeyboardNavigation As Boolean
        Public Property EnableAlternatingItems As Boolean = True
        Public Property EnablePostBackOnRowClick As Boolean
        Public ReadOnly Property Selecting As New GridSelecting()
        Public ReadOnly Property Resizing As New GridResizing()
        Public ReadOnly Property Scrolling As New GridScrolling()
        Public ReadOnly Property ClientEvents As New GridClientEvents()
    End Class

    ''' <summary>The filter functions a column could offer; the filter row here always matches "contains".</summary>
    Public Class GridFilterMenu
        Inherits RadMenu

        Public Sub New()
            For Each name As String In {"NoFilter", "Contains", "DoesNotContain", "StartsWith", "EndsWith", "EqualTo", "NotEqualTo",
                                        "GreaterThan", "LessThan", "GreaterThanOrEqualTo", "LessThanOrEqualTo", "Between", "NotBetween",
                                        "IsEmpty", "NotIsEmpty", "IsNull", "NotIsNull"}
                Items.Add(New RadMenuItem(name))
            Next
        End Sub
    End Class

    Public Class GridHeaderContextMenu
        Inherits RadMenu
    End Class

    Public Class GridRelationFields
        Public Property MasterKeyField As String = ""
        Public Property DetailKeyField As String = ""
    End Class

    Public Class GridTableViewRelation
        Inherits Collection(Of GridRelationFields)
    End Class

    Public Class GridNestedViewSettings
        Public Property DataSourceID As String = ""
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property ParentTableRelation As New GridTableViewRelation()
    End Class

    Public Class GridColumnGroup
        Public Property Name As String = ""
        Public Property HeaderText As String = ""
        Public ReadOnly Property HeaderStyle As New TableItemStyle()
    End Class

    Public Class GridColumnGroupCollection
        Inherits Collection(Of GridColumnGroup)
    End Class

    Public Class GridSortExpression
        Public Property FieldName As String = ""
        Public Property SortOrder As SortDirection

        Public Overrides Function ToString() As String
            Return "[" & FieldName & "]" & If(SortOrder = SortDirection.Descending, " DESC", " ASC")
        End Function
    End Class

    Public Class GridSortExpressionCollection
        Inherits Collection(Of GridSortExpression)

        Public Overrides Function ToString() As String
            Return String.Join(", ", Me.Select(Function(s) s.ToString()))
        End Function
    End Class

    Public Class GridGroupByExpressionCollection
        Inherits Collection(Of Object)
    End Class

#End Region

#Region "Columns"

    ''' <summary>A column; what code sets on it after the page has loaded its markup is kept in view state.</summary>
    Public MustInherit Class GridColumn
        Implements IStateManager

        Protected ReadOnly State As New StateBag()
        Friend Owner As GridTableView

        Protected Function GetState(Of T)(key As String, defaultValue As T) As T
            Dim v As Object = State(key)
            Return If(v Is Nothing, defaultValue, CType(v, T))
        End Function

        Public Property UniqueName As String
            Get
                Return GetState("UniqueName", DataField)
            End Get
            Set(value As String)
                State("UniqueName") = value
            End Set
        End Property

        Public Property HeaderText As String
            Get
                Return GetState("HeaderText", "")
            End Get
            Set(value As String)
                State("HeaderText") = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return GetState("Visible", True)
            End Get
            Set(value As Boolean)
                State("Visible") = value
            End Set
        End Property

        Public Property DataField As String
            Get
                Return GetState("DataField", "")
            End Get
            Set(value As String)
                State("DataField") = value
            End Set
        End Property

        Public Property DataFormatString As String
            Get
                Return GetState("DataFormatString", "")
            End Get
            Set(value As String)
                State("DataFormatString") = value
            End Set
        End Property

        Public Property SortExpression As String
            Get
                Return GetState("SortExpression", "")
            End Get
            Set(value As String)
                State("SortExpression") = value
            End Set
        End Property

        ''' <summary>The text typed in this column's filter box.</summary>
        Public Property CurrentFilterValue As String
            Get
                Return GetState("CurrentFilterValue", "")
            End Get
            Set(value As String)
                State("CurrentFilterValue") = value
            End Set
        End Property

        <TypeConverter(GetType(GridDataTypeConverter))>
        Public Property DataType As Type = GetType(String)
        Public Property AllowFiltering As Boolean = True
        Public Property AutoPostBackOnFilter As Boolean
        Public Property FilterControlWidth As Unit
        Public Property FilterControlAltText As String = ""
        Public Property ShowFilterIcon As Boolean = True
        Public Property HeaderImageUrl As String = ""
        Public Property HeaderTooltip As String = ""
        Public Property Reorderable As Boolean = True
        Public Property [ReadOnly] As Boolean
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property HeaderStyle As New TableItemStyle()
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property ItemStyle As New TableItemStyle()
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public Property FilterTemplate As ITemplate

        ''' <summary>Fills a data cell once the item has its DataItem.</summary>
        Friend MustOverride Sub InitializeCell(cell As TableCell, item As GridDataItem)

        Friend ReadOnly Property SortField As String
            Get
                Return If(SortExpression <> "", SortExpression, DataField)
            End Get
        End Property

        Public ReadOnly Property IsTrackingViewState As Boolean Implements IStateManager.IsTrackingViewState
            Get
                Return CType(State, IStateManager).IsTrackingViewState
            End Get
        End Property

        Public Sub LoadViewState(state As Object) Implements IStateManager.LoadViewState
            CType(Me.State, IStateManager).LoadViewState(state)
        End Sub

        Public Function SaveViewState() As Object Implements IStateManager.SaveViewState
            Return CType(State, IStateManager).SaveViewState()
        End Function

        Public Sub TrackViewState() Implements IStateManager.TrackViewState
            CType(State, IStateManager).TrackViewState()
        End Sub
    End Class

    ''' <summary>Shows DataField formatted with DataFormatString; an empty value shows as "&amp;nbsp;".</summary>
    Public Class GridBoundColumn
        Inherits GridColumn

        Friend Overrides Sub InitializeCell(cell As TableCell, item As GridDataItem)
            Dim value As Object = If(DataField = "", Nothing, DataBinder.Eval(item.DataItem, DataField))
            If value Is Nothing OrElse IsDBNull(value) OrElse Convert.ToString(value) = "" Then
                cell.Text = "&nbsp;"
            Else
                cell.Text = HttpUtility.HtmlEncode(If(DataFormatString = "", Convert.ToString(value), String.Format(DataFormatString, value)))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Here this is only a bound column under another name: the value is formatted with
    ''' DataFormatString and filtered as text. Telerik's date column also gives its filter cell a
    ''' date picker.
    ''' </summary>
    Public Class GridDateTimeColumn
        Inherits GridBoundColumn
    End Class

    Public Class GridTemplateColumn
        Inherits GridColumn

        <PersistenceMode(PersistenceMode.InnerProperty), TemplateContainer(GetType(GridItem))>
        Public Property ItemTemplate As ITemplate
        ''' <summary>
        ''' EditItemTemplate is never instantiated, because this stub has no edit mode. Telerik
        ''' shows this template in place of ItemTemplate for rows that are being edited.
        ''' </summary>
        <PersistenceMode(PersistenceMode.InnerProperty), TemplateContainer(GetType(GridItem))>
        Public Property EditItemTemplate As ITemplate

        Friend Overrides Sub InitializeCell(cell As TableCell, item As GridDataItem)
            If ItemTemplate IsNot Nothing Then ItemTemplate.InstantiateIn(cell)
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)

        Private ReadOnly _owner As GridTableView

        Public Sub New(owner As GridTableView)
            _owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            item.Owner = _owner
            If _owner.IsTracking Then item.TrackViewState()
            MyBase.InsertItem(index, item)
        End Sub

        Public Function FindByUniqueName(uniqueName As String) As GridColumn
            Return Me.FirstOrDefault(Function(c) String.Equals(c.UniqueName, uniqueName, StringComparison.OrdinalIgnoreCase))
        End Function
    End Class

#End Region

#Region "Items"

    ''' <summary>A table row of the grid; data binding expressions in its cells see it as Container.</summary>
    Public Class GridItem
        Inherits TableRow
        Implements INamingContainer, IDataItemContainer

        Public Sub New(ownerTableView As GridTableView, itemIndex As Integer, itemType As GridItemType)
            Me.OwnerTableView = ownerTableView
            Me.ItemIndex = itemIndex
            Me.ItemType = itemType
        End Sub

        Public ReadOnly Property OwnerTableView As GridTableView
        Public ReadOnly Property ItemIndex As Integer
        Public ReadOnly Property ItemType As GridItemType
        Public Property DataItem As Object Implements IDataItemContainer.DataItem
        Public Property Expanded As Boolean
        Public Property Selected As Boolean

        Public ReadOnly Property DataItemIndex As Integer Implements IDataItemContainer.DataItemIndex
            Get
                Return ItemIndex
            End Get
        End Property

        Public ReadOnly Property DisplayIndex As Integer Implements IDataItemContainer.DisplayIndex
            Get
                Return ItemIndex
            End Get
        End Property

        ''' <summary>The cell of a column (or of "ExpandColumn" when the table has nested views).</summary>
        Default Public ReadOnly Property Item(columnUniqueName As String) As TableCell
            Get
                Dim offset As Integer = If(OwnerTableView.HasExpandColumn, 1, 0)
                If offset = 1 AndAlso columnUniqueName = "ExpandColumn" Then Return Cells(0)
                Dim column As GridColumn = OwnerTableView.Columns.FindByUniqueName(columnUniqueName)
                Return If(column Is Nothing, Nothing, Cells(OwnerTableView.Columns.IndexOf(column) + offset))
            End Get
        End Property

        ''' <summary>A command from a control in the row becomes the grid's ItemCommand.</summary>
        Protected Overrides Function OnBubbleEvent(source As Object, args As EventArgs) As Boolean
            Dim command As CommandEventArgs = TryCast(args, CommandEventArgs)
            If command Is Nothing Then Return False
            OwnerTableView.OwnerGrid.RaiseItemCommand(New GridCommandEventArgs(Me, source, command))
            Return True
        End Function
    End Class

    Public Class GridDataItem
        Inherits GridItem

        Public Sub New(ownerTableView As GridTableView, itemIndex As Integer, itemType As GridItemType)
            MyBase.New(ownerTableView, itemIndex, itemType)
        End Sub

        Public Function GetDataKeyValue(keyName As String) As Object
            Return OwnerTableView.DataKeyValues(ItemIndex)(keyName)
        End Function
    End Class

    Public Class GridNestedViewItem
        Inherits GridItem

        Public Sub New(ownerTableView As GridTableView, parentItem As GridDataItem)
            MyBase.New(ownerTableView, parentItem.ItemIndex, GridItemType.NestedView)
            Me.ParentItem = parentItem
        End Sub

        Public ReadOnly Property ParentItem As GridDataItem
    End Class

    Public Class GridFilteringItem
        Inherits GridItem

        Public Sub New(ownerTableView As GridTableView)
            MyBase.New(ownerTableView, -1, GridItemType.FilteringItem)
        End Sub
    End Class

    Public Class GridItemEventArgs
        Inherits EventArgs

        Public Sub New(item As GridItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As GridItem
    End Class

    Public Class GridCommandEventArgs
        Inherits CommandEventArgs

        Public Sub New(item As GridItem, commandSource As Object, command As CommandEventArgs)
            MyBase.New(command)
            Me.Item = item
            Me.CommandSource = commandSource
        End Sub

        Public ReadOnly Property Item As GridItem
        Public ReadOnly Property CommandSource As Object
        Public Property Canceled As Boolean
    End Class

    Public Class GridNeedDataSourceEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub GridNeedDataSourceEventHandler(sender As Object, e As GridNeedDataSourceEventArgs)
    Public Delegate Sub GridItemEventHandler(sender As Object, e As GridItemEventArgs)
    Public Delegate Sub GridCommandEventHandler(sender As Object, e As GridCommandEventArgs)

#End Region

    ''' <summary>
    ''' The table of a grid: header, filter row, data rows (each followed by its nested view), and the pager.
    ''' Rows are rebuilt on every bind and made again from view state on a postback; settings and column
    ''' changes live in view state.
    ''' </summary>
    <ParseChildren(True), PersistChildren(False)>
    Public Class GridTableView
        Inherits WebControl
        Implements INamingContainer

        Private ReadOnly _columns As GridColumnCollection
        Private ReadOnly _pagerStyle As New GridPagerStyle()

        Public Sub New(owner As RadGrid)
            MyBase.New(HtmlTextWriterTag.Table)
            OwnerGrid = owner
            ID = "ctl00"
            _columns = New GridColumnCollection(Me)
        End Sub

        Public ReadOnly Property OwnerGrid As RadGrid

        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property Columns As GridColumnCollection
            Get
                Return _columns
            End Get
        End Property

        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property PagerStyle As GridPagerStyle
            Get
                Return _pagerStyle
            End Get
        End Property

        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property HeaderStyle As New TableItemStyle()
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property NestedViewSettings As New GridNestedViewSettings()
        ''' <summary>
        ''' ColumnGroups are kept but never rendered, so the header is always a single row. Telerik
        ''' draws multi-column headers from these groups.
        ''' </summary>
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property ColumnGroups As New GridColumnGroupCollection()
        <PersistenceMode(PersistenceMode.InnerProperty), TemplateContainer(GetType(GridItem))>
        Public Property NestedViewTemplate As ITemplate
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public Property NoRecordsTemplate As ITemplate
        <PersistenceMode(PersistenceMode.InnerProperty), TemplateContainer(GetType(GridItem))>
        Public Property CommandItemTemplate As ITemplate

        Public Property DataKeyNames As String() = New String() {}
        Public Property ClientDataKeyNames As String() = New String() {}
        ''' <summary>
        ''' HierarchyLoadMode is never read. Every row's nested view is built along with its row,
        ''' and expanding or collapsing always posts back. Telerik's Client mode expands rows in the
        ''' browser instead.
        ''' </summary>
        Public Property HierarchyLoadMode As GridChildLoadMode
        Public Property CommandItemDisplay As GridCommandItemDisplay
        Public Property NoMasterRecordsText As String = "No records to display."
        Public Property TableLayout As GridTableLayout
        Public ReadOnly Property SortExpressions As New GridSortExpressionCollection()
        ''' <summary>
        ''' GroupByExpressions is never read, so rows are never grouped. Telerik groups the rows by
        ''' these expressions and shows group header rows.
        ''' </summary>
        Public ReadOnly Property GroupByExpressions As New GridGroupByExpressionCollection()

        ''' <summary>One table of key values per data item on the page, by ItemIndex.</summary>
        Public ReadOnly Property DataKeyValues As New List(Of Hashtable)
        Public ReadOnly Property Items As New List(Of GridDataItem)

        Private Function GetVS(Of T)(key As String, defaultValue As T) As T
            Dim v As Object = ViewState(key)
            Return If(v Is Nothing, defaultValue, CType(v, T))
        End Function

        Public Property PageSize As Integer
            Get
                Return GetVS("PageSize", 10)
            End Get
            Set(value As Integer)
                ViewState("PageSize") = value
            End Set
        End Property

        Public Property CurrentPageIndex As Integer
            Get
                Return GetVS("CurrentPageIndex", 0)
            End Get
            Set(value As Integer)
                ViewState("CurrentPageIndex") = value
            End Set
        End Property

        Public Property AllowPaging As Boolean
            Get
                Return GetVS("AllowPaging", False)
            End Get
            Set(value As Boolean)
                ViewState("AllowPaging") = value
            End Set
        End Property

        Public Property AllowSorting As Boolean
            Get
                Return GetVS("AllowSorting", False)
            End Get
            Set(value As Boolean)
                ViewState("AllowSorting") = value
            End Set
        End Property

        Public Property AllowFilteringByColumn As Boolean
            Get
                Return GetVS("AllowFilteringByColumn", False)
            End Get
            Set(value As Boolean)
                ViewState("AllowFilteringByColumn") = value
            End Set
        End Property

        ''' <summary>A DataView RowFilter applied to the bound rows.</summary>
        Public Property FilterExpression As String
            Get
                Return GetVS("FilterExpression", "")
            End Get
            Set(value As String)
                ViewState("FilterExpression") = value
            End Set
        End Property

        Private Property ExpandedIndexes As String
            Get
                Return GetVS("Expanded", ",")
            End Get
            Set(value As String)
                ViewState("Expanded") = value
            End Set
        End Property

        Friend ReadOnly Property HasExpandColumn As Boolean
            Get
                Return NestedViewTemplate IsNot Nothing
            End Get
        End Property

        Friend ReadOnly Property IsTracking As Boolean
            Get
                Return IsTrackingViewState
            End Get
        End Property

        Public Property PageCount As Integer

        Public Function GetColumn(columnUniqueName As String) As GridColumn
            Return _columns.FindByUniqueName(columnUniqueName)
        End Function

        Public Function GetItems(ParamArray itemTypes As GridItemType()) As GridItem()
            Return Controls.OfType(Of GridItem)().Where(Function(i) itemTypes.Contains(i.ItemType)).ToArray()
        End Function

        Public Sub Rebind()
            OwnerGrid.Rebind()
        End Sub

#Region "View state"

        Protected Overrides Sub TrackViewState()
            MyBase.TrackViewState()
            CType(_pagerStyle, IStateManager).TrackViewState()
            For Each c As GridColumn In _columns
                c.TrackViewState()
            Next
        End Sub

        Protected Overrides Function SaveViewState() As Object
            ViewState("Sort") = String.Join(",", SortExpressions.Select(Function(s) s.FieldName & " " & CInt(s.SortOrder)))
            Return New Triplet(MyBase.SaveViewState(), CType(_pagerStyle, IStateManager).SaveViewState(), _columns.Select(Function(c) c.SaveViewState()).ToArray())
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim t As Triplet = CType(savedState, Triplet)
            MyBase.LoadViewState(t.First)
            CType(_pagerStyle, IStateManager).LoadViewState(t.Second)
            Dim columnStates As Object() = CType(t.Third, Object())
            For i As Integer = 0 To Math.Min(columnStates.Length, _columns.Count) - 1
                _columns(i).LoadViewState(columnStates(i))
            Next
            SortExpressions.Clear()
            For Each s As String In GetVS("Sort", "").Split(","c)
                If s = "" Then Continue For
                Dim at As Integer = s.LastIndexOf(" "c)
                SortExpressions.Add(New GridSortExpression With {.FieldName = s.Substring(0, at), .SortOrder = CType(CInt(s.Substring(at + 1)), SortDirection)})
            Next
            If ViewState("Keys") Is Nothing Then Return
            CreateItems(Nothing, 0)
            OwnerGrid.Bound = True
        End Sub

#End Region

#Region "Binding"

        ''' <summary>Rows of the data source after FilterExpression and SortExpressions.</summary>
        Private Function ShapeData(data As Object) As IList
            If TypeOf data Is DataSet Then data = CType(data, DataSet).Tables(0)
            If TypeOf data Is DataTable Then data = New DataView(CType(data, DataTable))
            Dim view As DataView = TryCast(data, DataView)
            If view IsNot Nothing Then
                view = New DataView(view.Table, view.RowFilter, view.Sort, view.RowStateFilter)
                view.Table.CaseSensitive = OwnerGrid.GroupingSettings.CaseSensitive
                If FilterExpression <> "" Then view.RowFilter = If(view.RowFilter = "", FilterExpression, "(" & view.RowFilter & ") AND (" & FilterExpression & ")")
                If SortExpressions.Count > 0 Then view.Sort = SortExpressions.ToString()
                Return view.Cast(Of DataRowView)().ToList()
            End If
            ' Data that is not a DataSet, DataTable or DataView is only sorted here, never
            ' filtered, so FilterExpression has no effect on it. Telerik applies column filters to
            ' such data sources as well.
            Dim rows As New List(Of Object)
            If TypeOf data Is IEnumerable Then rows.AddRange(CType(data, IEnumerable).Cast(Of Object)())
            For Each s As GridSortExpression In SortExpressions.Reverse()
                Dim field As String = s.FieldName
                rows = If(s.SortOrder = SortDirection.Descending,
                          rows.OrderByDescending(Function(r) DataBinder.Eval(r, field)).ToList(),
                          rows.OrderBy(Function(r) DataBinder.Eval(r, field)).ToList())
            Next
            Return rows
        End Function

        ''' <summary>Adds a row under a fixed ID, so that the rows made again from view state on a postback
        ''' take back the state of their controls.</summary>
        Private Function AddItem(item As GridItem, id As String) As GridItem
            item.ID = id
            Controls.Add(item)
            ' ItemCreated is not raised for nested view items in this stub. Telerik raises it for
            ' GridNestedViewItem rows too, so handlers that look for that item type are never
            ' reached here.
            If item.ItemType <> GridItemType.NestedView Then OwnerGrid.OnItemCreated(New GridItemEventArgs(item))
            Return item
        End Function

        Private Function SpanCell(item As GridItem) As TableCell
            Dim cell As New TableCell With {.ColumnSpan = _columns.Count + If(HasExpandColumn, 1, 0)}
            item.Cells.Add(cell)
            Return cell
        End Function

        ''' <summary>Binds the current page's rows of the data; their count, total and key values go to view state.</summary>
        Friend Sub BindTable(data As Object)
            Dim rows As IList = ShapeData(data)
            ViewState("Total") = rows.Count
            PageCount = If(AllowPaging, Math.Max(1, CInt(Math.Ceiling(rows.Count / Math.Max(1, PageSize)))), 1)
            If CurrentPageIndex >= PageCount Then CurrentPageIndex = PageCount - 1
            If CurrentPageIndex < 0 Then CurrentPageIndex = 0
            Dim first As Integer = If(AllowPaging, CurrentPageIndex * Math.Max(1, PageSize), 0)
            Dim count As Integer = If(AllowPaging, Math.Min(Math.Max(1, PageSize), rows.Count - first), rows.Count)
            ViewState("Keys") = Enumerable.Range(first, count).Select(Function(r) DataKeyNames.Select(Function(name) DataBinder.Eval(rows(r), name)).ToArray()).ToArray()
            CreateItems(rows, first)
        End Sub

        ''' <summary>Makes the rows: bound from data, or, with rows Nothing, the same rows again from view state
        ''' (a postback), whose controls then load their own state; a nested view then sees its keys as DataItem.</summary>
        Private Sub CreateItems(rows As IList, first As Integer)
            Controls.Clear()
            DataKeyValues.Clear()
            Items.Clear()
            Dim keys As Object() = GetVS("Keys", New Object() {})
            Dim keyRows As New DataTable()
            For Each name As String In DataKeyNames
                keyRows.Columns.Add(name, GetType(Object))
            Next
            PageCount = If(AllowPaging, Math.Max(1, CInt(Math.Ceiling(GetVS("Total", 0) / Math.Max(1, PageSize)))), 1)

            ' The command item is always placed above the header. Bottom and TopAndBottom are
            ' treated like Top, whereas Telerik places the item at the bottom or at both ends.
            If CommandItemTemplate IsNot Nothing AndAlso CommandItemDisplay <> GridCommandItemDisplay.None Then
                Dim commandItem As GridItem = AddItem(New GridItem(Me, -1, GridItemType.CommandItem), "c")
                CommandItemTemplate.InstantiateIn(SpanCell(commandItem))
                If rows IsNot Nothing Then commandItem.DataBind()
            End If
            If OwnerGrid.ShowHeader Then BuildHeader()
            If AllowFilteringByColumn Then BuildFilterRow(rows IsNot Nothing)

            Dim expanded As String = ExpandedIndexes
            For i As Integer = 0 To keys.Length - 1
                Dim row As Object = If(rows Is Nothing, Nothing, rows(first + i))
                Dim item As GridDataItem = CType(AddItem(New GridDataItem(Me, i, If(i Mod 2 = 0, GridItemType.Item, GridItemType.AlternatingItem)), "i" & i), GridDataItem)
                Items.Add(item)
                item.DataItem = row
                Dim values As Object() = CType(keys(i), Object())
                Dim keyValues As New Hashtable(StringComparer.OrdinalIgnoreCase)
                For k As Integer = 0 To DataKeyNames.Length - 1
                    keyValues(DataKeyNames(k)) = values(k)
                Next
                DataKeyValues.Add(keyValues)
                keyRows.Rows.Add(values)
                If HasExpandColumn Then
                    item.Expanded = expanded.Contains("," & i & ",")
                    Dim toggle As New LinkButton With {.ID = "ExpandButton", .CommandName = "ExpandCollapse", .Text = If(item.Expanded, "&#9662;", "&#9656;"), .CausesValidation = False}
                    toggle.Style("text-decoration") = "none"
                    Dim expandCell As New TableCell()
                    expandCell.Controls.Add(toggle)
                    item.Cells.Add(expandCell)
                End If
                For Each column As GridColumn In _columns
                    Dim cell As New TableCell()
                    cell.ApplyStyle(column.ItemStyle)
                    item.Cells.Add(cell)
                    If row IsNot Nothing OrElse TypeOf column Is GridTemplateColumn Then column.InitializeCell(cell, item)
                Next
                If row IsNot Nothing Then
                    item.DataBind()
                    OwnerGrid.OnItemDataBound(New GridItemEventArgs(item))
                End If
                If HasExpandColumn Then
                    Dim nested As GridNestedViewItem = CType(AddItem(New GridNestedViewItem(Me, item), "n" & i), GridNestedViewItem)
                    nested.DataItem = If(row, keyRows.DefaultView(i))
                    NestedViewTemplate.InstantiateIn(SpanCell(nested))
                    If row IsNot Nothing Then BindNestedView(nested)
                End If
            Next

            If keys.Length = 0 Then
                Dim empty As GridItem = AddItem(New GridItem(Me, -1, GridItemType.NoRecordsItem), "e")
                If NoRecordsTemplate IsNot Nothing Then
                    NoRecordsTemplate.InstantiateIn(SpanCell(empty))
                Else
                    SpanCell(empty).Text = HttpUtility.HtmlEncode(NoMasterRecordsText)
                End If
            End If
            If AllowPaging AndAlso PagerStyle.Visible AndAlso (PageCount > 1 OrElse PagerStyle.AlwaysVisible) Then
                BuildPager(GetVS("Total", 0))
            End If
        End Sub

        ''' <summary>Feeds the parent row's key values to the nested view's data source and binds it.</summary>
        Private Sub BindNestedView(nested As GridNestedViewItem)
            Dim source As SqlDataSource = TryCast(OwnerGrid.NamingContainer.FindControl(NestedViewSettings.DataSourceID), SqlDataSource)
            If source IsNot Nothing Then
                For Each relation As GridRelationFields In NestedViewSettings.ParentTableRelation
                    Dim p As Parameter = source.SelectParameters(relation.DetailKeyField)
                    If p IsNot Nothing Then p.DefaultValue = Convert.ToString(DataBinder.Eval(nested.DataItem, relation.MasterKeyField))
                Next
            End If
            nested.DataBind()
        End Sub

        Private Sub BuildHeader()
            Dim header As GridItem = AddItem(New GridItem(Me, -1, GridItemType.Header), "h")
            If HasExpandColumn Then header.Cells.Add(New TableHeaderCell())
            For Each column As GridColumn In _columns
                Dim cell As New TableHeaderCell()
                cell.ApplyStyle(HeaderStyle)
                cell.ApplyStyle(column.HeaderStyle)
                If column.HeaderTooltip <> "" Then cell.ToolTip = column.HeaderTooltip
                Dim text As String = HttpUtility.HtmlEncode(column.HeaderText)
                If column.HeaderImageUrl <> "" Then text = "<img src=""" & ResolveUrl(column.HeaderImageUrl) & """ alt="""" /> " & text
                If AllowSorting AndAlso column.SortField <> "" Then
                    Dim current As GridSortExpression = SortExpressions.FirstOrDefault(Function(s) s.FieldName = column.SortField)
                    If current IsNot Nothing Then text &= If(current.SortOrder = SortDirection.Ascending, " &#9650;", " &#9660;")
                    text = "<a href=""javascript:" & HttpUtility.HtmlAttributeEncode(OwnerGrid.PostBackScript("Sort$" & column.SortField)) & """>" & text & "</a>"
                End If
                cell.Text = text
                header.Cells.Add(cell)
            Next
        End Sub

        Private Sub BuildFilterRow(bind As Boolean)
            Dim filterItem As GridItem = AddItem(New GridFilteringItem(Me), "f")
            If HasExpandColumn Then filterItem.Cells.Add(New TableCell())
            For Each column As GridColumn In _columns
                Dim cell As New TableCell()
                filterItem.Cells.Add(cell)
                If Not column.AllowFiltering Then Continue For
                If column.FilterTemplate IsNot Nothing Then
                    column.FilterTemplate.InstantiateIn(cell)
                    Continue For
                End If
                ' AutoPostBackOnFilter and ShowFilterIcon are ignored: every filter box posts back
                ' when its text changes, and no filter menu button is drawn. In Telerik, a column
                ' filters on change only when AutoPostBackOnFilter is set; otherwise the filter is
                ' chosen from the menu.
                Dim box As New TextBox With {.ID = "Filter_" & column.UniqueName, .Text = column.CurrentFilterValue, .AutoPostBack = True}
                If Not column.FilterControlWidth.IsEmpty Then box.Width = column.FilterControlWidth
                If column.FilterControlAltText <> "" Then box.ToolTip = column.FilterControlAltText
                AddHandler box.TextChanged, AddressOf OwnerGrid.FilterBoxChanged
                cell.Controls.Add(box)
            Next
            If bind Then filterItem.DataBind()
        End Sub

        Private Sub BuildPager(total As Integer)
            Dim pager As GridItem = AddItem(New GridItem(Me, -1, GridItemType.Pager), "p")
            Dim cell As TableCell = SpanCell(pager)
            cell.ApplyStyle(PagerStyle)
            Dim html As New Text.StringBuilder()
            Dim link As Func(Of String, String, String) =
                Function(arg, text) "<a href=""javascript:" & HttpUtility.HtmlAttributeEncode(OwnerGrid.PostBackScript("Page$" & arg)) & """>" & text & "</a> "
            If CurrentPageIndex > 0 Then html.Append(link("First", "&laquo;")).Append(link("Prev", "&lsaquo;"))
            ' Only NextPrev differs from the other modes here; every other mode renders the same
            ' numbered links. Telerik's Advanced modes add go-to-page and page-size boxes, and
            ' Slider shows a slider. PageSizeControlType is never read.
            If PagerStyle.Mode <> GridPagerMode.NextPrev Then
                For p As Integer = 0 To PageCount - 1
                    html.Append(If(p = CurrentPageIndex, "<b>" & (p + 1) & "</b> ", link((p + 1).ToString(), (p + 1).ToString())))
                Next
            End If
            If CurrentPageIndex < PageCount - 1 Then html.Append(link("Next", "&rsaquo;")).Append(link("Last", "&raquo;"))
            If PagerStyle.ShowPagerText Then
                html.AppendFormat(CultureInfo.InvariantCulture, "&nbsp; Page {0} of {1}, items {2} to {3} of {4}", CurrentPageIndex + 1, PageCount,
                                  Math.Min(total, CurrentPageIndex * PageSize + 1), Math.Min(total, (CurrentPageIndex + 1) * PageSize), total)
            End If
            cell.Text = html.ToString()
        End Sub

        Friend Sub ToggleExpanded(item As GridItem)
            item.Expanded = Not item.Expanded
            Dim key As String = item.ItemIndex & ","
            ExpandedIndexes = If(item.Expanded, ExpandedIndexes & key, ExpandedIndexes.Replace("," & key, ","))
            Dim toggle As LinkButton = TryCast(item.FindControl("ExpandButton"), LinkButton)
            If toggle IsNot Nothing Then toggle.Text = If(item.Expanded, "&#9662;", "&#9656;")
        End Sub

#End Region

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgMasterTable")
            writer.AddStyleAttribute(HtmlTextWriterStyle.Width, "100%")
            writer.AddStyleAttribute("border-collapse", "collapse")
            If TableLayout = GridTableLayout.Fixed Then writer.AddStyleAttribute("table-layout", "fixed")
        End Sub

        ''' <summary>Hides the cells of hidden columns and the nested views of collapsed rows.</summary>
        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim offset As Integer = If(HasExpandColumn, 1, 0)
            For Each item As GridItem In Controls.OfType(Of GridItem)()
                Dim nested As GridNestedViewItem = TryCast(item, GridNestedViewItem)
                If nested IsNot Nothing Then
                    nested.Visible = nested.ParentItem.Visible AndAlso nested.ParentItem.Expanded
                    ' The nested data source is shared by all rows: bind again with this row's keys.
                    If nested.Visible Then BindNestedView(nested)
                    Continue For
                End If
                If item.Cells.Count <> _columns.Count + offset Then Continue For
                For c As Integer = 0 To _columns.Count - 1
                    item.Cells(c + offset).Visible = _columns(c).Visible
                Next
            Next
            MyBase.RenderContents(writer)
        End Sub
    End Class

    ''' <summary>
    ''' Raises NeedDataSource and binds whenever it needs rows: on Rebind (paging, sorting and filter commands
    ''' call it) and before PreRender if its rows were neither bound nor made again from view state.
    ''' Pager and sort links post back to the grid ("Page$Next", "Sort$Field").
    ''' </summary>
    <ParseChildren(True), PersistChildren(False)>
    Public Class RadGrid
        Inherits RadWebControl
        Implements IPostBackEventHandler, INamingContainer

        Private ReadOnly _master As GridTableView
        Friend Bound As Boolean

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
            _master = New GridTableView(Me)
            Controls.Add(_master)
        End Sub

        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property MasterTableView As GridTableView
            Get
                Return _master
            End Get
        End Property

        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property PagerStyle As GridPagerStyle
            Get
                Return _master.PagerStyle
            End Get
        End Property

        Public ReadOnly Property Columns As GridColumnCollection
            Get
                Return _master.Columns
            End Get
        End Property

        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property GroupingSettings As New GridGroupingSettings()
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property ClientSettings As New GridClientSettings()
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property FilterMenu As New GridFilterMenu()
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property HeaderContextMenu As New GridHeaderContextMenu()

        Public Property DataSource As Object
        ''' <summary>
        ''' AutoGenerateColumns is never read, so only the columns declared in markup or added in
        ''' code are shown. Telerik generates a column for each field of the data source when this
        ''' is True.
        ''' </summary>
        Public Property AutoGenerateColumns As Boolean = True
        ''' <summary>
        ''' EnableLinqExpressions is never read: FilterExpression is always built in DataView
        ''' row-filter syntax. Telerik, with this True, builds FilterExpression in LINQ syntax
        ''' instead.
        ''' </summary>
        Public Property EnableLinqExpressions As Boolean = True
        Public Property ShowStatusBar As Boolean
        Public Property AllowMultiRowSelection As Boolean
        Public Property AllowAutomaticUpdates As Boolean
        Public Property GridLines As GridLines
        Public Property CellSpacing As Integer

        Public Property ShowHeader As Boolean
            Get
                Return CBool(If(ViewState("ShowHeader"), True))
            End Get
            Set(value As Boolean)
                ViewState("ShowHeader") = value
            End Set
        End Property

        Public Property PageSize As Integer
            Get
                Return _master.PageSize
            End Get
            Set(value As Integer)
                _master.PageSize = value
            End Set
        End Property

        Public Property CurrentPageIndex As Integer
            Get
                Return _master.CurrentPageIndex
            End Get
            Set(value As Integer)
                _master.CurrentPageIndex = value
            End Set
        End Property

        Public Property AllowPaging As Boolean
            Get
                Return _master.AllowPaging
            End Get
            Set(value As Boolean)
                _master.AllowPaging = value
            End Set
        End Property

        Public Property AllowSorting As Boolean
            Get
                Return _master.AllowSorting
            End Get
            Set(value As Boolean)
                _master.AllowSorting = value
            End Set
        End Property

        Public Property AllowFilteringByColumn As Boolean
            Get
                Return _master.AllowFilteringByColumn
            End Get
            Set(value As Boolean)
                _master.AllowFilteringByColumn = value
            End Set
        End Property

        Public ReadOnly Property Items As List(Of GridDataItem)
            Get
                Return _master.Items
            End Get
        End Property

        Public Event NeedDataSource As GridNeedDataSourceEventHandler
        Public Event ItemCreated As GridItemEventHandler
        Public Event ItemDataBound As GridItemEventHandler
        Public Event ItemCommand As GridCommandEventHandler
        Public Event DeleteCommand As GridCommandEventHandler
        Public Event DataBound As EventHandler

        Friend Shadows Function PostBackScript(argument As String) As String
            Return MyBase.PostBackScript(argument)
        End Function

        ''' <summary>Asks the page for data (NeedDataSource) and rebuilds the rows.</summary>
        Public Sub Rebind()
            Bound = True
            RaiseEvent NeedDataSource(Me, New GridNeedDataSourceEventArgs())
            _master.BindTable(DataSource)
            RaiseEvent DataBound(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnItemCreated(e As GridItemEventArgs)
            RaiseEvent ItemCreated(Me, e)
        End Sub

        Friend Sub OnItemDataBound(e As GridItemEventArgs)
            RaiseEvent ItemDataBound(Me, e)
        End Sub

        ''' <summary>Raises ItemCommand, then carries out the grid's own commands unless canceled.</summary>
        Friend Sub RaiseItemCommand(e As GridCommandEventArgs)
            RaiseEvent ItemCommand(Me, e)
            If e.Canceled Then Return
            Select Case e.CommandName
                Case "Page"
                    Dim last As Integer = Math.Max(0, _master.PageCount - 1)
                    Select Case CStr(e.CommandArgument)
                        Case "First" : CurrentPageIndex = 0
                        Case "Prev" : CurrentPageIndex = Math.Max(0, CurrentPageIndex - 1)
                        Case "Next" : CurrentPageIndex = Math.Min(last, CurrentPageIndex + 1)
                        Case "Last" : CurrentPageIndex = last
                        Case Else : CurrentPageIndex = Math.Min(last, Math.Max(0, CInt(e.CommandArgument) - 1))
                    End Select
                    Rebind()
                Case "Sort"
                    Dim field As String = CStr(e.CommandArgument)
                    Dim current As GridSortExpression = _master.SortExpressions.FirstOrDefault(Function(s) s.FieldName = field)
                    _master.SortExpressions.Clear()
                    If current Is Nothing Then
                        _master.SortExpressions.Add(New GridSortExpression With {.FieldName = field, .SortOrder = SortDirection.Ascending})
                    ElseIf current.SortOrder = SortDirection.Ascending Then
                        current.SortOrder = SortDirection.Descending
                        _master.SortExpressions.Add(current)
                    End If
                    Rebind()
                Case "ExpandCollapse"
                    _master.ToggleExpanded(e.Item)
                Case "Delete"
                    RaiseEvent DeleteCommand(Me, e)
                Case "RebindGrid"
                    Rebind()
            End Select
        End Sub

        ''' <summary>A filter box changed: the filter expression is built again from all boxes.</summary>
        Friend Sub FilterBoxChanged(sender As Object, e As EventArgs)
            Dim box As TextBox = CType(sender, TextBox)
            Dim column As GridColumn = _master.GetColumn(box.ID.Substring("Filter_".Length))
            column.CurrentFilterValue = box.Text.Trim()
            Dim parts As New List(Of String)
            For Each c As GridColumn In Columns
                If c.CurrentFilterValue = "" OrElse c.DataField = "" Then Continue For
                Dim value As String = Text.RegularExpressions.Regex.Replace(c.CurrentFilterValue.Replace("'", "''"), "[\[\]*%]", "[$0]")
                Dim field As String = If(c.DataType Is GetType(String), "[" & c.DataField & "]", "Convert([" & c.DataField & "], 'System.String')")
                parts.Add("(" & field & " LIKE '%" & value & "%')")
            Next
            _master.FilterExpression = String.Join(" AND ", parts)
            RaiseItemCommand(New GridCommandEventArgs(FirstItem(GridItemType.FilteringItem), box, New CommandEventArgs("Filter", column.UniqueName)))
            CurrentPageIndex = 0
            Rebind()
        End Sub

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Dim parts As String() = eventArgument.Split(New Char() {"$"c}, 2)
            If parts.Length <> 2 Then Return
            Dim item As GridItem = FirstItem(If(parts(0) = "Sort", GridItemType.Header, GridItemType.Pager))
            RaiseItemCommand(New GridCommandEventArgs(item, Me, New CommandEventArgs(parts(0), parts(1))))
        End Sub

        Private Function FirstItem(type As GridItemType) As GridItem
            Return _master.GetItems(type).FirstOrDefault()
        End Function

        Protected Overrides Sub OnPreRender(e As EventArgs)
            If Not Bound Then Rebind()
            MyBase.OnPreRender(e)
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, Trim("RadGrid " & CssClass))
        End Sub
    End Class

End Namespace
