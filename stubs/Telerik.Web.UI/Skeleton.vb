' Stand-in for the Telerik control library (type skeleton; members are added from the project's callers).
Namespace Telerik.Charting
    Public Class ChartPlotArea
        
    End Class
    Public Class ChartSeries
        
    End Class
    Public Class ChartSeriesCollection
        
    End Class
    Public Class ChartTitle
        
    End Class
    Public Class ChartXAxis
        
    End Class
    Public Class TextBlock
        
    End Class
End Namespace
Namespace Telerik.Charting.Styles
    Public Class StyleAxis
        
    End Class
    Public Class StyleChart
        
    End Class
    Public Class StyleLabel
        
    End Class
    Public Class StyleSeries
        
    End Class
End Namespace
Namespace Telerik.Web.UI
    Public Class AjaxClientEvents
        
    End Class
    Public Class AjaxRequestEventArgs
        Inherits System.EventArgs
    End Class
    Public Class AjaxSetting
        
    End Class
    Public Class AjaxSettingsCollection
        
    End Class
    Public Class AjaxUpdatedControl
        
    End Class
    Public Class AjaxUpdatedControlsCollection
        
    End Class
    Public Class AnimationSettings
        
    End Class
    Public Class AsyncUploadStrings
        
    End Class
    Public Class GridClientEvents
        
    End Class
    Public Class GridClientSettings
        
    End Class
    Public Class GridColumnCollection
        
    End Class
    Public Class GridCommandEventArgs
        Inherits System.EventArgs
    End Class
    Public Class GridDateTimeColumn
        
    End Class
    Public Class GridFilterMenu
        
    End Class
    Public Class GridGroupingSettings
        
    End Class
    Public Class GridItemEventArgs
        Inherits System.EventArgs
    End Class
    Public Class GridNeedDataSourceEventArgs
        Inherits System.EventArgs
    End Class
    Public Class GridNestedViewSettings
        
    End Class
    Public Class GridRelationFields
        
    End Class
    Public Class GridResizing
        
    End Class
    Public Class GridSelecting
        
    End Class
    Public Class GridTableView
        
    End Class
    Public Class GridTableViewRelation
        
    End Class
    Public Class GridTemplateColumn
        
    End Class
    Public Class RadAjaxLoadingPanel
        Inherits System.Web.UI.WebControls.WebControl
    End Class
    Public Class RadAjaxManager
        Inherits System.Web.UI.WebControls.WebControl
        Public Event AjaxRequest(sender As Object, e As AjaxRequestEventArgs)
    End Class
    Public Class RadAjaxPanel
        Inherits System.Web.UI.WebControls.WebControl
    End Class
    Public Class RadAsyncUpload
        Inherits System.Web.UI.WebControls.WebControl
    End Class
    Public Class RadButton
        Inherits System.Web.UI.WebControls.WebControl
        Public Event Click(sender As Object, e As System.EventArgs)
    End Class
    Public Class RadButtonIcon
        
    End Class
    Public Class RadChart
        Inherits System.Web.UI.WebControls.WebControl
    End Class
    Public Class RadCodeBlock
        Inherits System.Web.UI.WebControls.WebControl
    End Class
    Public Class RadComboBox
        Inherits System.Web.UI.WebControls.WebControl
        Public Event SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs)
        Public Event TextChanged(sender As Object, e As System.EventArgs)
    End Class
    Public Class RadComboBoxItem
        
    End Class
    Public Class RadComboBoxItemCollection
        
    End Class
    Public Class RadComboBoxSelectedIndexChangedEventArgs
        Inherits System.EventArgs
    End Class
    Public Class RadDateInput
        
    End Class
    Public Class RadDatePicker
        Inherits System.Web.UI.WebControls.WebControl
    End Class
    Public Class RadEditor
        Inherits System.Web.UI.WebControls.WebControl
    End Class
    Public Class RadFilter
        Inherits System.Web.UI.WebControls.WebControl
    End Class
    Public Class RadGrid
        Inherits System.Web.UI.WebControls.WebControl
        Public Event NeedDataSource(sender As Object, e As GridNeedDataSourceEventArgs)
        Public Event ItemCommand(sender As Object, e As GridCommandEventArgs)
        Public Event ItemDataBound(sender As Object, e As GridItemEventArgs)
        Public Event DataBound(sender As Object, e As System.EventArgs)
    End Class
    Public Class RadListBox
        Inherits System.Web.UI.WebControls.WebControl
        Public Event SelectedIndexChanged(sender As Object, e As System.EventArgs)
    End Class
    Public Class RadListBoxItem
        
    End Class
    Public Class RadListBoxItemCollection
        
    End Class
    Public Class RadMenu
        Inherits System.Web.UI.WebControls.WebControl
    End Class
    Public Class RadMenuEventArgs
        Inherits System.EventArgs
    End Class
    Public Class RadMenuItem
        
    End Class
    Public Class RadMenuItemCollection
        
    End Class
    Public Class RadMultiPage
        Inherits System.Web.UI.WebControls.WebControl
    End Class
    Public Class RadPageView
        Inherits System.Web.UI.WebControls.WebControl
    End Class
    Public Class RadPane
        Inherits System.Web.UI.WebControls.WebControl
    End Class
    Public Class RadPanelBar
        Inherits System.Web.UI.WebControls.WebControl
    End Class
    Public Class RadPanelItem
        
    End Class
    Public Class RadPanelItemCollection
        
    End Class
    Public Class RadScriptBlock
        Inherits System.Web.UI.WebControls.WebControl
    End Class
    Public Class RadScriptManager
        Inherits System.Web.UI.WebControls.WebControl
    End Class
    Public Class RadSplitBar
        Inherits System.Web.UI.WebControls.WebControl
    End Class
    Public Class RadSplitter
        Inherits System.Web.UI.WebControls.WebControl
    End Class
    Public Class RadStyleSheetManager
        Inherits System.Web.UI.WebControls.WebControl
    End Class
    Public Class RadTab
        
    End Class
    Public Class RadTabCollection
        
    End Class
    Public Class RadTabStrip
        Inherits System.Web.UI.WebControls.WebControl
    End Class
    Public Class RadTimePicker
        Inherits System.Web.UI.WebControls.WebControl
    End Class
    Public Class RadToolTip
        Inherits System.Web.UI.WebControls.WebControl
    End Class
    Public Class RadToolTipManager
        Inherits System.Web.UI.WebControls.WebControl
    End Class
    Public Class RadTreeNodeBinding
        
    End Class
    Public Class RadTreeNodeBindingCollection
        
    End Class
    Public Class RadTreeNodeDragDropEventArgs
        Inherits System.EventArgs
    End Class
    Public Class RadTreeNodeEventArgs
        Inherits System.EventArgs
    End Class
    Public Class RadTreeView
        Inherits System.Web.UI.WebControls.WebControl
        Public Event NodeExpand(sender As Object, e As RadTreeNodeEventArgs)
        Public Event NodeCollapse(sender As Object, e As RadTreeNodeEventArgs)
    End Class
    Public Class RadUpload
        Inherits System.Web.UI.WebControls.WebControl
        Public Event FileExists(sender As Object, e As Upload.UploadedFileEventArgs)
    End Class
    Public Class RadWindowManager
        Inherits System.Web.UI.WebControls.WebControl
    End Class
End Namespace
Namespace Telerik.Web.UI.Upload
    Public Class UploadedFileEventArgs
        Inherits System.EventArgs
    End Class
End Namespace
