Imports System.Web
Imports System.Web.UI

Namespace ASP
Partial Class passwords_shared_viewpasswords_aspx
    Inherits passwords_Shared_viewpasswords

    ''' <summary>
    ''' Builds the grid column that shows the Description field. Each cell's contents come from the
    ''' template method __BuildControl__control194.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control193() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn

        ' For each item, the grid instantiates the template by calling the builder with the cell
        ' container. Passing Nothing as the second argument gives no extract-values delegate, so
        ' the template offers no two-way binding of edited values.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control194), Nothing)

        ' DataField, UniqueName and SortExpression all use the same field name. Sorting and
        ' filtering therefore act on Description, and code can look the column up under that name.
        __ctrl.DataField = "Description"
        __ctrl.UniqueName = "Description"
        __ctrl.SortExpression = "Description"
        __ctrl.HeaderText = "Description"
        __ctrl.DataType = GetType(System.String)
        ' With AutoPostBackOnFilter set, typing in the column's filter box posts back to apply the
        ' filter without going through the filter menu.
        __ctrl.AutoPostBackOnFilter = True

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the literal for one Field 1 cell. The (2, 1) arguments reserve two static strings
    ''' and one data-bound string, rendered as static 0, bound 0, static 1. The value therefore sits
    ''' between the two whitespace runs set below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control198() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        ' The bound string stays empty until DataBinding fires for the row and the handler below
        ' fills it.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control198
        Return __ctrl
    End Function

    ''' <summary>
    ''' Runs once per grid row, when that row is data bound.
    ''' </summary>
    Public Sub __DataBind__control198(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        ' BindingContainer is the grid item that instantiated the template. The cast assumes this
        ' literal is only ever placed inside a grid row.
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        ' Empty values render as &nbsp; so the cell keeps its height, and all other values are
        ' HTML-encoded. DBNull.ToString returns "", so a database null also yields &nbsp;. The
        ' emptiness test reads Container.DataItem, while the text comes from Me.Eval, which uses
        ' the page's current data item: the same row during grid binding. IIf evaluates both
        ' branches, so HtmlEncode runs even for empty values. Example: "a<b" renders as "a&lt;b".
        __ctrl.SetDataBoundString(0, System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "GenericField1").ToString = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("GenericField1").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Template builder for the Field 1 cell. It appends the single bound literal to the container
    ''' the grid passes in, and the order of AddParsedSubObject calls is the render order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control197(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control198()
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    ''' <summary>
    ''' Field 1 column. It is set up like the Description column but bound to GenericField1 with the
    ''' header "Field 1", and its cells come from __BuildControl__control197.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control196() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control197), Nothing)

        __ctrl.DataField = "GenericField1"
        __ctrl.UniqueName = "GenericField1"
        __ctrl.SortExpression = "GenericField1"
        __ctrl.HeaderText = "Field 1"
        __ctrl.DataType = GetType(System.String)
        __ctrl.AutoPostBackOnFilter = True

        Return __ctrl
    End Function

    ''' <summary>
    ''' Literal for one Field 2 cell, using the same two-static, one-bound layout as Field 1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control201() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control201
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the Field 2 cell with the same empty-to-&amp;nbsp; and HTML-encoding rule as the other
    ''' text columns.
    ''' </summary>
    Public Sub __DataBind__control201(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        __ctrl.SetDataBoundString(0, System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "GenericField2").ToString = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("GenericField2").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Template builder for the Field 2 cell. It adds only the bound literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control200(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control201()
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    ''' <summary>
    ''' Field 2 column, bound to GenericField2 with its template from __BuildControl__control200.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control199() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control200), Nothing)

        __ctrl.DataField = "GenericField2"
        __ctrl.UniqueName = "GenericField2"
        __ctrl.SortExpression = "GenericField2"
        __ctrl.HeaderText = "Field 2"
        __ctrl.DataType = GetType(System.String)
        __ctrl.AutoPostBackOnFilter = True

        Return __ctrl
    End Function

    ''' <summary>
    ''' Literal for one Field 3 cell, using the same layout as the other text cells.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control204() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control204
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same rendering rule as the other text columns, applied to GenericField3.
    ''' </summary>
    Public Sub __DataBind__control204(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        __ctrl.SetDataBoundString(0, System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "GenericField3").ToString = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("GenericField3").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Template builder for the Field 3 cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control203(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control204()
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    ''' <summary>
    ''' Field 3 column, bound to GenericField3 with its template from __BuildControl__control203.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control202() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control203), Nothing)

        __ctrl.DataField = "GenericField3"
        __ctrl.UniqueName = "GenericField3"
        __ctrl.SortExpression = "GenericField3"
        __ctrl.HeaderText = "Field 3"
        __ctrl.DataType = GetType(System.String)
        __ctrl.AutoPostBackOnFilter = True

        Return __ctrl
    End Function

    ''' <summary>
    ''' Account type icon for one cell. ApplyStyleSheetSkin runs before the explicit assignments, so
    ''' the ID, border and style set here override whatever the theme's stylesheet skin supplies.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control207() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = New System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)


        __ctrl.ID = "AccountTypeImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes("Style") = "vertical-align: text-top;"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control207
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets the icon and its tooltip from the row when the row binds.
    ''' </summary>
    Public Sub __DataBinding__control207(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = CType(sender, System.Web.UI.WebControls.Image)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' An empty ImageFileName shows the spacer image; any other name is appended to the lookup
        ' images folder. Example: "bank.png" gives "~/images/LookupImages/bank.png", and the Image
        ' control resolves the "~" against the application root.
        __ctrl.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "ImageFileName").ToString = "", "~/images/spacer.gif", "~/images/LookupImages/" & DataBinder.Eval(Container.DataItem, "ImageFileName").ToString), System.Globalization.CultureInfo.CurrentCulture)
        ' The title attribute carries the account type text, so hovering still names the type even
        ' when the image is the blank spacer.
        __ctrl.Attributes("title") = System.Convert.ToString(DataBinder.Eval(Container.DataItem, "AccountType").ToString, System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Cell contents in render order: a whitespace literal, the icon, then a whitespace literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control206(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Dim __ctrl1 As System.Web.UI.WebControls.Image
        __ctrl1 = Me.__BuildControl__control207()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
    End Sub

    ''' <summary>
    ''' Account Type column. AllowFiltering is False, so there is no filter box for
    ''' AutoPostBackOnFilter to act on. Header and cells are centered so the icons line up under the
    ''' heading.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control205() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control206), Nothing)

        __ctrl.DataField = "AccountType"
        __ctrl.UniqueName = "AccountType"
        __ctrl.SortExpression = "AccountType"
        __ctrl.HeaderText = "Account Type"
        __ctrl.DataType = GetType(System.String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.AllowFiltering = False
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        Return __ctrl
    End Function

    ''' <summary>
    ''' Literal for a Notes cell. Static string 0 carries an HTML comment that is sent to the
    ''' browser in every row, ahead of the value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control210() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <!-- This Column still needs to be here so that the ApplySea" & _
                "rchFilter() method in .vb file can filter on the Notes field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control210
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the Notes cell when its row binds.
    ''' </summary>
    Public Sub __DataBind__control210(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        ' Same empty-to-&nbsp; and HTML-encoding rule as the other text columns, applied to Notes.
        __ctrl.SetDataBoundString(0, System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "Notes").ToString = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("Notes").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Template builder for the Notes cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control209(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control210()
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    ''' <summary>
    ''' Notes column. Visible = False keeps the column and its Notes data field in the grid's column
    ''' collection while the column renders nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control208() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control209), Nothing)

        __ctrl.DataField = "Notes"
        __ctrl.UniqueName = "Notes"
        __ctrl.SortExpression = "Notes"
        __ctrl.HeaderText = "Notes"
        __ctrl.DataType = GetType(System.String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.Visible = False

        Return __ctrl
    End Function

    ''' <summary>
    ''' Opening anchor for the URL cell, laid out as static 0, URL, static 1, display value, static
    ''' 2. This produces &lt;a href="javascript: MM_openBrWindow('…');" … style="display: …;"&gt;.
    ''' The anchor is closed by a separate literal that __BuildControl__control212 adds after the
    ''' browser icon.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control213() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(2, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control213
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the anchor's script argument and display style from the row's URL.
    ''' </summary>
    Public Sub __DataBind__control213(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        __ctrl.SetDataBoundString(0, HttpUtility.HtmlAttributeEncode(HttpUtility.JavaScriptStringEncode(System.Convert.ToString(Me.Eval("URL"), System.Globalization.CultureInfo.CurrentCulture)).Replace("%", "%25")))
        ' An empty URL hides the anchor with display: none; any other value shows it as block.
        __ctrl.SetDataBoundString(1, System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "URL").ToString = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Browser icon placed inside the anchor. Its ImageUrl has no "~", so it resolves from the site
    ''' root, unlike the "~" paths of the other images, which resolve from the application root.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control214() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = New System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)


        __ctrl.ID = "LaunchURLImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/browser.png"
        __ctrl.Attributes("Style") = "vertical-align: text-top;"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control214
        Return __ctrl
    End Function

    ''' <summary>
    ''' When the row binds, this sets the icon's tooltip to the row's raw URL.
    ''' </summary>
    Public Sub __DataBinding__control214(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = CType(sender, System.Web.UI.WebControls.Image)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        __ctrl.Attributes("title") = System.Convert.ToString(DataBinder.Eval(Container.DataItem, "URL").ToString, System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Spacer image that fills the URL cell when the anchor is hidden.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control215() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = New System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)


        __ctrl.ID = "URLFiller"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/spacer.gif"
        __ctrl.Attributes("title") = ""

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control215
        Return __ctrl
    End Function

    ''' <summary>
    ''' Decides per row whether the spacer renders.
    ''' </summary>
    Public Sub __DataBinding__control215(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = CType(sender, System.Web.UI.WebControls.Image)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        __ctrl.Visible = CBool(IIf(DataBinder.Eval(Container.DataItem, "URL").ToString = "", "True", "False"))
    End Sub

    ''' <summary>
    ''' URL cell in render order: the opening anchor literal, the browser icon, the literal holding
    ''' &lt;/a&gt;, the spacer image, then trailing whitespace. Moving the &lt;/a&gt; literal would
    ''' change which controls fall inside the link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control212(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control213()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControl__control214()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         </a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))

        Dim __ctrl3 As System.Web.UI.WebControls.Image
        __ctrl3 = Me.__BuildControl__control215()
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
    End Sub

    ''' <summary>
    ''' URL column. UniqueName is "URLColumn" while DataField and SortExpression are "URL", so code
    ''' that finds this column by unique name must use "URLColumn". Unlike the text columns, it sets
    ''' no DataType.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control211() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control212), Nothing)

        __ctrl.UniqueName = "URLColumn"
        __ctrl.DataField = "URL"
        __ctrl.SortExpression = "URL"
        __ctrl.HeaderText = "URL"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.AutoPostBackOnFilter = True

        Return __ctrl
    End Function

    ''' <summary>
    ''' Text of the masked password button. The (1, 1) arguments reserve one static and one bound
    ''' slot, and only the bound slot is filled here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control220() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)


        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control220
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the button text when its row binds.
    ''' </summary>
    Public Sub __DataBind__control220(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        ' The button text is whatever MaskPassword returns for the row's Password. CStr requires
        ' that value to convert to String.
        __ctrl.SetDataBoundString(0, System.Convert.ToString(Me.MaskPassword(CStr(Me.Eval("Password"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' LinkButton whose click is handled by initiateShowHidePassword, which receives the button's
    ''' client id and its current inner HTML. Ending OnClientClick with return false cancels the
    ''' postback the LinkButton would otherwise make, so the click never reaches the server.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control219() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = New System.Web.UI.WebControls.LinkButton

        __ctrl.ApplyStyleSheetSkin(Me.Page)


        __ctrl.ID = "MaskedPasswordButton"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        __ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; paddin" & _
            "g-right: 3px;"

        ' The masked-text literal becomes the button's only child, so its text is the innerHTML
        ' passed to the click script.
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control220()
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = __ctrl
        __parser.AddParsedSubObject(__ctrl1)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control219
        Return __ctrl
    End Function

    ''' <summary>
    ''' Attaches the row's details to the button when it binds.
    ''' </summary>
    Public Sub __DataBinding__control219(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = CType(sender, System.Web.UI.WebControls.LinkButton)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' Packs seven values into hiddenValues, separated by "¿": PasswordID, Title, an
        ' always-empty third slot, MaskPassword output, GetPasswordStrengthText2 output, encoded
        ' Username and encoded Description. Positions are fixed, so a "¿" inside any value shifts
        ' every later field. Example: ID 7, Title "Mail", Username "a&b" and Description "" give
        ' "7¿Mail¿¿m¿s¿a&amp;b¿", where m and s stand for the two helper results.
        __ctrl.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), Me.Eval("Title").ToString(), "", Me.MaskPassword(CStr(Me.Eval("Password"))), Me.GetPasswordStrengthText2(Me.Eval("Password").ToString), HttpUtility.HtmlEncode(Me.Eval("Username").ToString), HttpUtility.HtmlEncode(Me.Eval("Description").ToString)), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Clipboard target for the row: a div whose id and commandargument are filled at bind time.
    ''' The layout is static 0, id, static 1, argument, static 2.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control221() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)

        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div id=""d_clip_container"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <div class=""multiple"" id=""")
        __ctrl.SetStaticString(1, """ commandargument=""")
        __ctrl.SetStaticString(2, """ title=""Copy password to clipboard""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control221
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the clipboard div's id and commandargument when its row binds.
    ''' </summary>
    Public Sub __DataBind__control221(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        ' The div id is the string returned by cs_lib.XOREncryption, called with a fixed string
        ' literal and the row's Password.
        __ctrl.SetDataBoundString(0, System.Convert.ToString(Global.cs_lib.XOREncryption("9119", CStr(Me.Eval("Password"))), System.Globalization.CultureInfo.CurrentCulture))
        ' commandargument holds five "¿"-separated values: the literal "Password", encoded Title,
        ' encoded Description, PasswordID and encoded Username. This order differs from
        ' hiddenValues on the button, so code reading both cannot share index positions. Example:
        ' "Password¿Mail¿¿7¿a&amp;b".
        __ctrl.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "Password", HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), HttpUtility.HtmlEncode(Me.Eval("Username").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Wrapper div for the password cell. Its children are whitespace, the button and the clipboard
    ''' literal, and the session check below shows or hides the whole block.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control218() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl.TemplateControl = Me

        __ctrl.ID = "ProvideAccessReasonFalseDiv"
        __ctrl.Attributes("style") = "width: 100%;"

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))

        Dim __ctrl1 As System.Web.UI.WebControls.LinkButton
        __ctrl1 = Me.__BuildControl__control219()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl
        __ctrl2 = Me.__BuildControl__control221()
        __parser.AddParsedSubObject(__ctrl2)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control218
        Return __ctrl
    End Function

    ''' <summary>
    ''' Decides per row whether the password block renders.
    ''' </summary>
    Public Sub __DataBinding__control218(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlGenericControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' The div renders only when Session("ProvideAccessReason") is not "True". The comparison
        ' is late-bound, so a missing session value (Nothing) compares as an empty string and
        ' leaves the div visible. Example: "True" gives Visible False and nothing inside the div
        ' renders; "False" or an absent value gives Visible True.
        __ctrl.Visible = CBool(IIf(Session("ProvideAccessReason") = "True", "False", "True"))
    End Sub

End Class
End Namespace
