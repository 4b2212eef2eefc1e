' Builds the page that reports an import's outcome: a sentence giving the failure and success
' counts from the query string, a paged grid of the failed records, and a Continue link.
' FrameworkInitialize drives each request. It points at the shared string resource, then calls
' __BuildControlTree, which creates the head and the form. Each child is nested through
' AddParsedSubObject in the order it renders. It then registers the file dependencies and turns on
' request validation. The constructor fills the shared fields once. The grid's three template
' columns fill each cell through a DataBinding handler that reads the current row with Eval.
Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP

    ''' <summary>
    ''' Inherits the page's code-behind type, so Head1, form1, RadGrid1, MainPanel, ContinueButton
    ''' and the other fields assigned below are inherited fields, and logic in the base type works
    ''' on the tree built here.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class passwords_shared_importfailures_aspx
        Inherits Global.passwords_shared_importfailures

        ''' <summary>
        ''' Shared flag so the string resource and dependency list are built on the first
        ''' construction only, then reused by every later instance.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Handle to the page's string resource, read once and passed to SetStringResourcePointer
        ''' in FrameworkInitialize.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Wrapped list of the .aspx and .aspx.vb paths, added to each request's dependencies so a
        ''' change to either file invalidates the page.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/passwords/shared/importfailures.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/shared/importfailures.aspx"
                dependencies(1) = "~/passwords/shared/importfailures.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is in seconds, so 30,000,000 is roughly 347 days and long imports are
            ' not cut off by the request timeout.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' False means handlers named by convention, such as Page_Load, are not wired
        ''' automatically; any handler must be attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim ctrl As New HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            Dim ctrl As New HtmlTitle()
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim ctrl As New HtmlHead("head")
            Head1 = ctrl
            ctrl.ID = "Head1"
            Dim link As HtmlLink = __BuildControl__control2()
            Dim title As HtmlTitle
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(link)
            title = __BuildControl__control3()
            parser.AddParsedSubObject(title)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim ctrl As New RadScriptManager()
            RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadToolTipManager1() As RadToolTipManager
            Dim ctrl As New RadToolTipManager()
            RadToolTipManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadToolTipManager1"
            ctrl.Skin = "Windows7"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "RadGrid1"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim updated As AjaxUpdatedControl = __BuildControl__control7()
            __ctrl.Add(updated)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As AjaxSetting
            Dim ctrl As New AjaxSetting()
            ctrl.AjaxControlID = "RadGrid1"
            __BuildControl__control6(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As AjaxSettingsCollection)
            Dim setting As AjaxSetting = __BuildControl__control5()
            __ctrl.Add(setting)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
            Dim ctrl As New RadAjaxManager()
            RadAjaxManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            ctrl.EnableHistory = True
            __BuildControl__control4(ctrl.AjaxSettings)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
            Dim ctrl As New System.Web.UI.WebControls.Image()
            Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/import.gif"
            ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
            Dim ctrl As New RadCodeBlock()
            RadCodeBlock1 = ctrl
            ctrl.ID = "RadCodeBlock1"
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
            Return ctrl
        End Function

        ''' <summary>
        ''' Failures and Successes are HTML-encoded before writing. For example,
        ''' ?Failures=3&amp;Successes=120 gives "Please note that '3' errors ... and '120'
        ''' successful records were added". If a parameter is absent, nothing is written between its
        ''' quotes.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & "        <table border=""0"" cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "      <tr>" & vbCrLf & "        <td>Please note that '")
            __w.Write(HttpUtility.HtmlEncode(Request.QueryString("Failures")))
            __w.Write("' errors were encounted during the import, and '")
            __w.Write(HttpUtility.HtmlEncode(Request.QueryString("Successes")))
            __w.Write("' successful records were added. <br /><br />" & vbCrLf & "        To review the errors, please see the table below for detail.<br /><br /><br /></td>" & vbCrLf & "      </tr>" & vbCrLf & "      </table>" & vbCrLf & "      ")
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As DataBoundLiteralControl
            Dim ctrl As New DataBoundLiteralControl(1, 1)
            ctrl.TemplateControl = Me
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control12
            Return ctrl
        End Function

        ''' <summary>
        ''' Container is assigned but never read. Eval reads ImportDate from the row being bound and
        ''' formats it with the current culture, so the same DateTime shows differently for
        ''' different request cultures. Null or DBNull gives an empty string.
        ''' </summary>
        Public Sub __DataBind__control12(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(CObj(target.BindingContainer), GridItem)
            target.SetDataBoundString(0, Convert.ToString(Me.Eval("ImportDate"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control11(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control12()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control13(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As GridTemplateColumn
            Dim ctrl As New GridTemplateColumn()
            ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control11), Nothing)
            ctrl.DataField = "ImportDate"
            ctrl.UniqueName = "ImportDate"
            ctrl.SortExpression = "ImportDate"
            ctrl.HeaderText = "Date"
            ctrl.DataType = GetType(DateTime)
            __BuildControl__control13(ctrl.ItemStyle)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As DataBoundLiteralControl
            Dim ctrl As New DataBoundLiteralControl(1, 1)
            ctrl.TemplateControl = Me
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control16
            Return ctrl
        End Function

        ''' <summary>
        ''' Writes the row's ImportTable value unchanged, formatted with the current culture.
        ''' </summary>
        Public Sub __DataBind__control16(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(CObj(target.BindingContainer), GridItem)
            target.SetDataBoundString(0, Convert.ToString(Me.Eval("ImportTable"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control15(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control16()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control17(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As GridTemplateColumn
            Dim ctrl As New GridTemplateColumn()
            ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control15), Nothing)
            ctrl.DataField = "ImportTable"
            ctrl.UniqueName = "ImportTable"
            ctrl.SortExpression = "ImportTable"
            ctrl.HeaderText = "Table"
            ctrl.DataType = GetType(String)
            __BuildControl__control17(ctrl.ItemStyle)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As DataBoundLiteralControl
            Dim ctrl As New DataBoundLiteralControl(1, 1)
            ctrl.TemplateControl = Me
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control20
            Return ctrl
        End Function

        ''' <summary>
        ''' Description goes through CStr and then HtmlEncode, so markup inside an error message
        ''' shows as text. Nothing becomes an empty cell, while DBNull fails the CStr conversion.
        ''' </summary>
        Public Sub __DataBind__control20(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(CObj(target.BindingContainer), GridItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(CStr(Me.Eval("Description"))), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control19(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control20()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control21(ByVal __ctrl As TableItemStyle)
        End Sub

        ''' <summary>
        ''' Third column; its DataField, UniqueName and SortExpression all use Description, so
        ''' sorting on its header orders by that field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As GridTemplateColumn
            Dim ctrl As New GridTemplateColumn()
            ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control19), Nothing)
            ctrl.DataField = "Description"
            ctrl.UniqueName = "Description"
            ctrl.SortExpression = "Description"
            ctrl.HeaderText = "Description"
            ctrl.DataType = GetType(String)
            __BuildControl__control21(ctrl.ItemStyle)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(ByVal __ctrl As GridColumnCollection)
            Dim dateColumn As GridTemplateColumn = __BuildControl__control10()
            __ctrl.Add(dateColumn)
            Dim tableColumn As GridTemplateColumn = __BuildControl__control14()
            __ctrl.Add(tableColumn)
            Dim descriptionColumn As GridTemplateColumn = __BuildControl__control18()
            __ctrl.Add(descriptionColumn)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control8(ByVal __ctrl As GridTableView)
            __ctrl.AllowFilteringByColumn = False
            __ctrl.PagerStyle.Mode = GridPagerMode.NextPrevAndNumeric
            __BuildControl__control9(__ctrl.Columns)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control22(ByVal __ctrl As GridGroupingSettings)
            __ctrl.CaseSensitive = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control24(ByVal __ctrl As GridSelecting)
            __ctrl.AllowRowSelect = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control25(ByVal __ctrl As GridResizing)
            __ctrl.AllowResizeToFit = True
            __ctrl.AllowColumnResize = True
            __ctrl.AllowRowResize = False
            __ctrl.ResizeGridOnColumnResize = False
            __ctrl.ClipCellContentOnResize = False
            __ctrl.EnableRealTimeResize = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control23(ByVal __ctrl As GridClientSettings)
            __ctrl.AllowColumnsReorder = True
            __ctrl.ReorderColumnsOnClient = False
            __ctrl.ColumnsReorderMethod = GridClientSettings.GridColumnsReorderMethod.Reorder
            __ctrl.EnableRowHoverStyle = True
            __BuildControl__control24(__ctrl.Selecting)
            __BuildControl__control25(__ctrl.Resizing)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control27(ByVal __ctrl As AnimationSettings)
            __ctrl.Type = AnimationType.OutQuint
            __ctrl.Duration = 200
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control26(ByVal __ctrl As GridFilterMenu)
            __ctrl.Skin = "Windows7"
            __ctrl.EnableTheming = True
            __BuildControl__control27(__ctrl.CollapseAnimation)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadGrid1() As RadGrid
            Dim ctrl As New RadGrid()
            RadGrid1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadGrid1"
            ctrl.AllowPaging = True
            ctrl.AllowSorting = True
            ctrl.ShowStatusBar = True
            ctrl.Skin = "Windows7"
            ctrl.AutoGenerateColumns = False
            CType(ctrl, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
            ctrl.PageSize = 10
            __BuildControl__control8(ctrl.MasterTableView)
            __BuildControl__control22(ctrl.GroupingSettings)
            __BuildControl__control23(ctrl.ClientSettings)
            __BuildControl__control26(ctrl.FilterMenu)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlContinueButton() As LinkButton
            Dim ctrl As New LinkButton()
            ContinueButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ContinueButton"
            ctrl.CssClass = "stLink"
            ctrl.CausesValidation = False
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Continue"))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As RadAjaxPanel
            Dim ctrl As New RadAjaxPanel()
            MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            Dim titleImage As System.Web.UI.WebControls.Image
            Dim codeBlock As RadCodeBlock
            Dim grid As RadGrid
            Dim continueLink As LinkButton
            Dim parser As IParserAccessor
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            ctrl.Height = New Unit(100.0R, UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            parser = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & "         <div class=""title"">"))
            titleImage = __BuildControlImage2()
            parser.AddParsedSubObject(titleImage)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;Import Errors Encounted</div> " & vbCrLf & "    <div class=""line"" style=""width: 250px; margin-top: 2px;""></div>  " & vbCrLf & "        "))
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
            grid = __BuildControlRadGrid1()
            parser.AddParsedSubObject(grid)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div style=""margin-top: 8px;"">" & vbCrLf & "    "))
            continueLink = __BuildControlContinueButton()
            parser.AddParsedSubObject(continueLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    </div>" & vbCrLf & "        "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim ctrl As New HtmlForm()
            form1 = ctrl
            ctrl.ID = "form1"
            Dim scriptManager As RadScriptManager
            Dim toolTipManager As RadToolTipManager
            Dim ajaxManager As RadAjaxManager
            Dim panel As RadAjaxPanel
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            toolTipManager = __BuildControlRadToolTipManager1()
            parser.AddParsedSubObject(toolTipManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            panel = __BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_importfailures_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim head As HtmlHead = __BuildControlHead1()
            Dim form As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(head)
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control1))
        End Sub

        ''' <summary>
        ''' Writes the doctype and html and body tags itself and renders children by index: 0 is the
        ''' head, 1 is the form. Adding a page-level child ahead of them would shift these indices
        ''' and render the wrong controls.
        ''' </summary>
        Private Sub __Render__control1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf & "<body>" & vbCrLf & "    ")
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write(vbCrLf & "</body>" & vbCrLf & "</html>")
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
            Return 1143712428
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
