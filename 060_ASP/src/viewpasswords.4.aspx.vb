Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Web.Script.Serialization
Imports System.Web.HttpContext
Imports System.Web.UI
Imports System.Web
Imports System.Net.Mail
Imports System.Globalization
Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Builds the link button that shows Field 5 in masked form and lets the user toggle it on the
    ''' client. The button's text comes from the child literal built by __BuildControl__control376.
    ''' Its row data is attached as an attribute when the button binds.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control375() As LinkButton
        Dim button As New LinkButton()
        ' Setting the template control to this page makes the page's Eval helper and other page
        ' context available while the button is built and bound inside a grid row.
        button.TemplateControl = Me
        ' The page's stylesheet skin is applied before the explicit properties below, so the ID,
        ' CSS class, tooltip and style set here take precedence over anything the skin sets.
        button.ApplyStyleSheetSkin(Me)
        button.ID = "MaskedGenericField5Button"
        button.CssClass = "wordwrap"
        button.ToolTip = "Click to Show or Hide Password"
        ' The trailing "return false" cancels the LinkButton's normal postback, so a click only
        ' runs the client-side toggle. The toggle receives the element id and its current inner
        ' HTML, which is the masked text bound into the child literal.
        button.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(button, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim literal As DataBoundLiteralControl = __BuildControl__control376()
        Dim parser As IParserAccessor = button
        ' Adding the literal through IParserAccessor makes it the button's content, so its
        ' data-bound text becomes the button's inner HTML.
        parser.AddParsedSubObject(literal)
        AddHandler button.DataBinding, AddressOf __DataBinding__control375
        __PageInspector_SetTraceData(New Object() {button, Nothing, 93263, 815, False})
        Return button
    End Function

    ''' <summary>
    ''' Runs once per grid row when the button binds. It packs the row's values into a hiddenValues
    ''' attribute for client script and hides the button when the row has no Field 5 value.
    ''' </summary>
    Public Sub __DataBinding__control375(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As LinkButton = CType(sender, LinkButton)
        ' The binding container is the grid item that holds this template instance, and its
        ' DataItem is the row being rendered.
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        ' The attribute holds seven values separated by ¿: id, title, an always-empty third slot,
        ' the masked value, the strength text, and the HTML-encoded username and description. For
        ' example, id 42 with title "Mail" yields a value starting "42¿Mail¿¿", where the doubled
        ' separator is the empty slot. Client code that splits on ¿ depends on this position
        ' order.
        CType(target, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}",
            Eval("PasswordID"),
            Eval("Title").ToString(),
            "",
            MaskPassword(Eval("GenericField5").ToString()),
            GetPasswordStrengthText2(Eval("GenericField5").ToString()),
            HttpUtility.HtmlEncode(Eval("Username").ToString()),
            HttpUtility.HtmlEncode(Eval("Description").ToString())), CultureInfo.CurrentCulture))
        ' IIf returns the strings "false" or "true", and CBool converts them, so the button is not
        ' rendered when the field is empty. A database null also counts as empty here, because
        ' DBNull.ToString() gives an empty string.
        target.Visible = CBool(IIf(DataBinder.Eval(container.DataItem, "GenericField5").ToString() = "", "false", "true"))
    End Sub

    ''' <summary>
    ''' Builds the markup for the copy-to-clipboard box that follows the Field 5 button. The markup
    ''' is kept as fixed text pieces with data-bound gaps between them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control377() As DataBoundLiteralControl
        ' Four static strings and three bound strings are rendered in turn as static0, bound0,
        ' static1, bound1, static2, bound2, static3. Each bound value therefore lands in a fixed
        ' place: the display style, the inner div id and the commandargument attribute.
        Dim literal As New DataBoundLiteralControl(4, 3)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
        literal.SetStaticString(1, ";"">" & vbCrLf & "                                                <div class=""multiple"" id='")
        literal.SetStaticString(2, "' commandargument=""")
        literal.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control377
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 94078, 599, False})
        Return literal
    End Function

    ''' <summary>
    ''' Fills the three gaps in the clipboard markup for the current row.
    ''' </summary>
    Public Sub __DataBind__control377(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        ' An empty field produces style="display: none;", which hides the whole copy box. This
        ' matches the button being hidden for the same row.
        target.SetDataBoundString(0, Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "GenericField5").ToString() = "", "none", "block"), CultureInfo.CurrentCulture))
        ' The inner div's id is the Field 5 value passed through cs_lib.XOREncryption with a fixed
        ' key. The value therefore reaches the page only in that transformed form, and client code
        ' must reverse it with the same key.
        target.SetDataBoundString(1, Convert.ToString(cs_lib.XOREncryption("9119", Eval("GenericField5").ToString()), CultureInfo.CurrentCulture))
        ' The commandargument holds five values separated by ¿, and the first is the column's
        ' UniqueName. For example, title "Mail", description "home", id 42 and user "bob" give
        ' "GenericField5Password¿Mail¿home¿42¿bob". The id is not encoded, while the other row
        ' values are HTML-encoded.
        target.SetDataBoundString(2, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}",
            "GenericField5Password",
            HttpUtility.HtmlEncode(Eval("Title").ToString()),
            HttpUtility.HtmlEncode(Eval("Description").ToString()),
            Eval("PasswordID"),
            HttpUtility.HtmlEncode(Eval("Username").ToString())), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Fills one Field 5 cell each time the grid instantiates the item template for a row. Children
    ''' render in the order they are added: leading whitespace, then the toggle button, then the
    ''' clipboard box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control373(ByVal __ctrl As Control)
        Dim literal As LiteralControl = __BuildControl__control374()
        Dim button As LinkButton
        Dim boundLiteral As DataBoundLiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
        button = __BuildControl__control375()
        parser.AddParsedSubObject(button)
        boundLiteral = __BuildControl__control377()
        parser.AddParsedSubObject(boundLiteral)
    End Sub

    ''' <summary>
    ''' Creates the password-style column for Field 5. It displays through the template above, while
    ''' sorting and filtering use the raw field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control372() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        ' Passing Nothing as the value-extraction method makes the template display-only, so no
        ' values are read back from it during edits.
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control373), Nothing)
        column.DataField = "GenericField5"
        ' A date column for the same field exists below. The distinct UniqueName keeps the two
        ' columns separately addressable, and the same name is the first segment of the clipboard
        ' commandargument.
        column.UniqueName = "GenericField5Password"
        column.SortExpression = "GenericField5"
        column.HeaderText = "Field 5"
        column.DataType = GetType(String)
        ' Entering a filter value posts back and applies the filter straight away.
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    ''' <summary>
    ''' Shows the same Field 5 data as a date column. It shares the DataField and SortExpression
    ''' with the password column but has its own UniqueName.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control378() As GridDateTimeColumn
        Dim column As New GridDateTimeColumn()
        column.DataField = "GenericField5"
        column.UniqueName = "GenericField5Date"
        column.SortExpression = "GenericField5"
        column.HeaderText = "Field 5"
        ' Declaring DateTime makes the grid treat the column's values and filtering as dates
        ' rather than text.
        column.DataType = GetType(DateTime)
        ' Empty strings in the field are handled as null rather than as date values.
        column.ConvertEmptyStringToNull = True
        ' Item and header widths match at 140 pixels so the cells line up with the heading. The
        ' 110-pixel filter box leaves room inside that width for the filter button.
        column.ItemStyle.Width = New Unit(140.0, UnitType.Pixel)
        column.HeaderStyle.Width = New Unit(140.0, UnitType.Pixel)
        column.FilterControlWidth = New Unit(110.0, UnitType.Pixel)
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    ''' <summary>
    ''' Builds the single literal that renders Field 6 as plain text, between two whitespace
    ''' strings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control381() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            ")
        literal.SetStaticString(1, vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control381
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 95620, 195, False})
        Return literal
    End Function

    ''' <summary>
    ''' Writes the HTML-encoded Field 6 text for the row. An empty or null value becomes a
    ''' non-breaking space, which keeps the cell from collapsing.
    ''' </summary>
    Public Sub __DataBind__control381(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        ' IIf evaluates both branches, so the field is read and encoded even when the empty branch
        ' is chosen.
        target.SetDataBoundString(0, Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "GenericField6").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField6").ToString())), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Item template body for the plain Field 6 column: one data-bound literal per row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control380(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control381()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    ''' <summary>
    ''' Plain-text column for Field 6. It uses the field name itself as its UniqueName, distinct
    ''' from the password and date variants.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control379() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control380), Nothing)
        column.DataField = "GenericField6"
        column.UniqueName = "GenericField6"
        column.SortExpression = "GenericField6"
        column.HeaderText = "Field 6"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    ''' <summary>
    ''' Leading whitespace literal placed before the Field 6 toggle button. It has no binding, so
    ''' the same text renders for every row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control384() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 96229, 46, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the button content for Field 6, with one static slot and one bound slot.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control386() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf __DataBind__control386
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 97022, 51, False})
        Return literal
    End Function

    ''' <summary>
    ''' Sets the button text to the masked Field 6 value. The client toggle receives this text as
    ''' innerHTML.
    ''' </summary>
    Public Sub __DataBind__control386(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(MaskPassword(Eval("GenericField6").ToString()), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the Field 6 show/hide button. It mirrors the Field 5 button, differing only in ID,
    ''' the source field and the tooltip-free details that depend on the field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control385() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "MaskedGenericField6Button"
        button.CssClass = "wordwrap"
        button.ToolTip = "Click to Show or Hide Password"
        button.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(button, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim literal As DataBoundLiteralControl = __BuildControl__control386()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        ' The DataBinding handler both attaches the row values and decides visibility, so the
        ' button must be bound with its row before it renders.
        AddHandler button.DataBinding, AddressOf __DataBinding__control385
        __PageInspector_SetTraceData(New Object() {button, Nothing, 96275, 815, False})
        Return button
    End Function

    ''' <summary>
    ''' Per-row binding for the Field 6 button. It follows the same seven-part hiddenValues layout
    ''' and empty-field rule as Field 5.
    ''' </summary>
    Public Sub __DataBinding__control385(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As LinkButton = CType(sender, LinkButton)
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        CType(target, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}",
            Eval("PasswordID"),
            Eval("Title").ToString(),
            "",
            MaskPassword(Eval("GenericField6").ToString()),
            GetPasswordStrengthText2(Eval("GenericField6").ToString()),
            HttpUtility.HtmlEncode(Eval("Username").ToString()),
            HttpUtility.HtmlEncode(Eval("Description").ToString())), CultureInfo.CurrentCulture))
        ' The button is hidden when Field 6 is empty or null.
        target.Visible = CBool(IIf(DataBinder.Eval(container.DataItem, "GenericField6").ToString() = "", "false", "true"))
    End Sub

    ''' <summary>
    ''' Clipboard box markup for Field 6, using the same four static pieces and three bound gaps as
    ''' the Field 5 version.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control387() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(4, 3)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
        literal.SetStaticString(1, ";"">" & vbCrLf & "                                                <div class=""multiple"" id='")
        literal.SetStaticString(2, "' commandargument=""")
        literal.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control387
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 97090, 599, False})
        Return literal
    End Function

    Public Sub __DataBind__control387(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        ' Hides the copy box when Field 6 is empty, in step with the hidden toggle button.
        target.SetDataBoundString(0, Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "GenericField6").ToString() = "", "none", "block"), CultureInfo.CurrentCulture))
        ' The id carries Field 6 after cs_lib.XOREncryption with the same fixed key used for Field
        ' 5.
        target.SetDataBoundString(1, Convert.ToString(cs_lib.XOREncryption("9119", Eval("GenericField6").ToString()), CultureInfo.CurrentCulture))
        ' The first segment, "GenericField6Password", equals the Field 6 password column's
        ' UniqueName. The rest follows the Field 5 layout of title, description, id and username.
        target.SetDataBoundString(2, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}",
            "GenericField6Password",
            HttpUtility.HtmlEncode(Eval("Title").ToString()),
            HttpUtility.HtmlEncode(Eval("Description").ToString()),
            Eval("PasswordID"),
            HttpUtility.HtmlEncode(Eval("Username").ToString())), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Fills one Field 6 password cell in render order: whitespace, then the toggle button, then
    ''' the clipboard box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control383(ByVal __ctrl As Control)
        Dim literal As LiteralControl = __BuildControl__control384()
        Dim button As LinkButton
        Dim boundLiteral As DataBoundLiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
        button = __BuildControl__control385()
        parser.AddParsedSubObject(button)
        boundLiteral = __BuildControl__control387()
        parser.AddParsedSubObject(boundLiteral)
    End Sub

    ''' <summary>
    ''' Password-style column for Field 6. It is display-only, and sorting and filtering run on the
    ''' raw field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control382() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control383), Nothing)
        column.DataField = "GenericField6"
        column.UniqueName = "GenericField6Password"
        column.SortExpression = "GenericField6"
        column.HeaderText = "Field 6"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    ''' <summary>
    ''' Date view of Field 6, configured like the Field 5 date column but with its own UniqueName
    ''' and header.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control388() As GridDateTimeColumn
        Dim column As New GridDateTimeColumn()
        column.DataField = "GenericField6"
        column.UniqueName = "GenericField6Date"
        column.SortExpression = "GenericField6"
        column.HeaderText = "Field 6 - Date"
        column.DataType = GetType(DateTime)
        column.ConvertEmptyStringToNull = True
        column.ItemStyle.Width = New Unit(140.0, UnitType.Pixel)
        column.HeaderStyle.Width = New Unit(140.0, UnitType.Pixel)
        column.FilterControlWidth = New Unit(110.0, UnitType.Pixel)
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    ''' <summary>
    ''' Plain-text literal for Field 7, with the same layout as the Field 6 text cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control391() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            ")
        literal.SetStaticString(1, vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control391
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 98639, 195, False})
        Return literal
    End Function

    ''' <summary>
    ''' Writes the encoded Field 7 text, or a non-breaking space when the field is empty or null.
    ''' </summary>
    Public Sub __DataBind__control391(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "GenericField7").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField7").ToString())), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Item template body for the plain Field 7 column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control390(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control391()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    ''' <summary>
    ''' Plain-text column for Field 7, sortable and filterable on the raw field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control389() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control390), Nothing)
        column.DataField = "GenericField7"
        column.UniqueName = "GenericField7"
        column.SortExpression = "GenericField7"
        column.HeaderText = "Field 7"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    ''' <summary>
    ''' Leading whitespace literal for the Field 7 password cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control394() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 99248, 46, True})
        Return literal
    End Function

    ''' <summary>
    ''' Content literal for the Field 7 toggle button. It has no TemplateControl assignment, unlike
    ''' most literals here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control396() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf __DataBind__control396
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 100041, 51, False})
        Return literal
    End Function

    ''' <summary>
    ''' Sets the Field 7 button text to the masked value for the row.
    ''' </summary>
    Public Sub __DataBind__control396(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(MaskPassword(Eval("GenericField7").ToString()), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the Field 7 show/hide button with the same client-only click behaviour and styling as
    ''' the Field 5 and Field 6 buttons.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control395() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "MaskedGenericField7Button"
        button.CssClass = "wordwrap"
        button.ToolTip = "Click to Show or Hide Password"
        button.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(button, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim literal As DataBoundLiteralControl = __BuildControl__control396()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        ' Row data and visibility for this button are applied by its DataBinding handler when the
        ' grid binds the item.
        AddHandler button.DataBinding, AddressOf __DataBinding__control395
        __PageInspector_SetTraceData(New Object() {button, Nothing, 99294, 815, False})
        Return button
    End Function
End Class
End Namespace
