' Builds the item templates and column definitions for several Telerik grid columns: TreePath,
' UserName, Description, AccountType and Notes, plus the controls of a URL launch link. Each
' column builder creates a GridTemplateColumn and hands its ItemTemplate a
' CompiledBindableTemplateBuilder. That builder's delegate fills each row's cell container through
' IParserAccessor.AddParsedSubObject, and the order of those calls is the order in which the
' children render. Literal children carry fixed markup. Data-bound literals and images attach
' DataBinding handlers that read the row's DataItem through its GridItem binding container and
' fill their dynamic parts. Empty field values become &nbsp;, a spacer image or a hidden element,
' so rows keep their layout.
Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class passwords_shared_default_aspx
        Inherits passwords_shared_default

        ''' <summary>
        ''' Creates the TreePath column. Its cells render through the template delegate, and its
        ''' ItemStyle is passed to a style builder before the column is returned to the grid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control234() As Telerik.Web.UI.GridTemplateColumn

            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn


            __ctrl = New Telerik.Web.UI.GridTemplateColumn()


            ' Nothing is passed as the extract-values delegate, so the template is one-way: it
            ' renders row values but gives none back to the grid on edit or update.
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control235, Nothing)
            __ctrl.DataField = "TreePath"
            __ctrl.UniqueName = "TreePath"
            __ctrl.SortExpression = "TreePath"
            __ctrl.HeaderText = "Tree Path"
            ' The String data type makes the grid build text filters for this column.
            ' AutoPostBackOnFilter posts the page back as soon as a filter value is entered.
            __ctrl.DataType = GetType(System.String)
            __ctrl.AutoPostBackOnFilter = True

            Me.__BuildControl__control237(__ctrl.ItemStyle)

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control240() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl


            __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & "                                ")

            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64483, 34, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the plain-text user name. A DataBoundLiteralControl(2, 1) renders static 0, bound
        ''' 0 and static 1 in turn. For the user "bob" the output is the opening float div, then
        ''' "bob", then the closing div.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control242() As System.Web.UI.DataBoundLiteralControl

            Dim __ctrl As System.Web.UI.DataBoundLiteralControl


            __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

            __ctrl.SetStaticString(0, ControlChars.NewLine & "                                <div style=""margin-right: 16px; float: left;"">" & ControlChars.NewLine & "                                    ")
            __ctrl.SetStaticString(1, ControlChars.NewLine & "                                </div>" & ControlChars.NewLine & ControlChars.NewLine & "                                ")


            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control242

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64580, 257, False})
            Return __ctrl
        End Function

        Sub __DataBind__control242(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim __ctl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            ' The binding container of a template child is the grid row, and its DataItem is that
            ' row's record. The cast fails if this template is instantiated outside a GridItem.
            Dim Container As Telerik.Web.UI.GridItem = CType(__ctl.BindingContainer, Telerik.Web.UI.GridItem)
            ' An empty user name renders &nbsp; so the cell keeps its height. Any other value is
            ' HTML-encoded before output.
            __ctl.SetDataBoundString(0, System.Convert.ToString(IIf((System.Web.UI.DataBinder.Eval(Container.DataItem, "UserName").ToString() = ""), "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Builds the opening tag of the copy-to-clipboard element. Three static strings and two
        ''' bound strings interleave as static 0, id, static 1, commandargument, static 2, which
        ''' gives &lt;div class="multiple" ... id="X" commandargument="Y" title="..."&gt;. The
        ''' element's closing tag is not part of this literal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control244() As System.Web.UI.DataBoundLiteralControl

            Dim __ctrl As System.Web.UI.DataBoundLiteralControl


            __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)

            __ctrl.SetStaticString(0, ControlChars.NewLine & "                                        <div class=""multiple"" style=""margin-top: 2px;"" id=""")
            __ctrl.SetStaticString(1, """ commandargument=""")
            __ctrl.SetStaticString(2, """ title=""Copy UserName to clipboard"">")


            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control244

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65061, 486, False})
            Return __ctrl
        End Function

        Sub __DataBind__control244(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim __ctl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(__ctl.BindingContainer, Telerik.Web.UI.GridItem)
            ' The id attribute gets whatever cs_lib.XOREncryption returns for the row's user name
            ' and the fixed first argument, converted with the current culture.
            __ctl.SetDataBoundString(0, System.Convert.ToString(cs_lib.XOREncryption("9119", (Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
            ' The command argument joins seven fields with ChrW(191) ("¿") in a fixed order: the
            ' literal "UserName", Title, Description, PasswordID, PasswordList, PasswordListID,
            ' Username. Example: "UserName¿Mail¿Work¿12¿Team¿3¿bob". Whatever splits this string
            ' relies on that order. HtmlEncode writes characters 160–255 as numeric entities, so
            ' the separator inside an encoded field becomes "&#191;" and cannot add a split.
            __ctl.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}" & ChrW(191) & "{1}" & ChrW(191) & "{2}" & ChrW(191) & "{3}" & ChrW(191) & "{4}" & ChrW(191) & "{5}" & ChrW(191) & "{6}", "UserName", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordList")), Me.Eval("PasswordListID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Wraps the clipboard literal in a server div with ID d_clip_container. The div's own
        ''' DataBinding handler decides per row whether the div and its child render at all.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control243() As System.Web.UI.HtmlControls.HtmlGenericControl

            Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __parser As System.Web.UI.IParserAccessor


            __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")


            __ctrl.ID = "d_clip_container"

            Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control244()


            __parser = CType(__ctrl, System.Web.UI.IParserAccessor)


            __parser.AddParsedSubObject(__ctrl1)
            ' This handler runs when the div is data-bound, which is before its child literal is
            ' bound, so visibility is settled for each row during that row's binding.
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control243

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64913, 677, False})
            Return __ctrl
        End Function

        Sub __DataBinding__control243(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim __ctl As System.Web.UI.HtmlControls.HtmlGenericControl = CType(sender, HtmlControls.HtmlGenericControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(__ctl.BindingContainer, Telerik.Web.UI.GridItem)
            ' An empty user name hides the div. A control with Visible False renders neither
            ' itself nor its children, so rows without a user name show no copy element with an
            ' empty id.
            __ctl.Visible = IIf((System.Web.UI.DataBinder.Eval(Container.DataItem, "UserName").ToString() = ""), False, True)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control245() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl


            __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & "                                ")

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65590, 34, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the UsernameWrapper1 div that holds the whole user-name cell. Children are added
        ''' in render order: the plain-text name, the clipboard container, then trailing whitespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control241() As System.Web.UI.HtmlControls.HtmlGenericControl

            Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __parser As System.Web.UI.IParserAccessor


            __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

            __ctrl.TemplateControl = Me

            __ctrl.ID = "UsernameWrapper1"

            ' IAttributeAccessor.SetAttribute puts the style attribute straight into the div's
            ' attribute collection, where it is written out on render.
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")

            Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control242()


            __parser = CType(__ctrl, System.Web.UI.IParserAccessor)


            __parser.AddParsedSubObject(__ctrl1)

            Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControl__control243()

            __parser.AddParsedSubObject(__ctrl2)

            Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control245()

            __parser.AddParsedSubObject(__ctrl3)

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64517, 1113, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control246() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl


            __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & "                                </div>" & ControlChars.NewLine & "                            ")

            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65630, 70, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills one UserName cell. The template calls this once for each row, so every row gets
        ''' its own fresh set of child controls: a leading literal, the wrapper div and a closing
        ''' literal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control239(ByVal __ctrl As System.Web.UI.Control)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control240()

            __parser.AddParsedSubObject(__ctrl1)

            Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControl__control241()

            __parser.AddParsedSubObject(__ctrl2)

            Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control246()

            __parser.AddParsedSubObject(__ctrl3)

        End Sub

        ''' <summary>
        ''' Creates the UserName column. Header and cells are left-aligned, and filtering posts back
        ''' as soon as a filter value is entered.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control238() As Telerik.Web.UI.GridTemplateColumn

            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn


            __ctrl = New Telerik.Web.UI.GridTemplateColumn()


            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control239, Nothing)
            __ctrl.UniqueName = "UserName"
            __ctrl.DataField = "UserName"
            __ctrl.SortExpression = "UserName"
            __ctrl.HeaderText = "User Name"
            __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            __ctrl.AutoPostBackOnFilter = True
            ' The column is created hidden, so its cells do not show unless Visible is set to True
            ' on the column later.
            __ctrl.Visible = False

            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the Description text: a newline and indent, the bound description, then another
        ''' indent.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control249() As System.Web.UI.DataBoundLiteralControl

            Dim __ctrl As System.Web.UI.DataBoundLiteralControl


            __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

            __ctrl.TemplateControl = Me

            __ctrl.SetStaticString(0, ControlChars.NewLine & "                                ")
            __ctrl.SetStaticString(1, ControlChars.NewLine & "                                ")


            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control249

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66066, 250, False})
            Return __ctrl
        End Function

        Sub __DataBind__control249(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim __ctl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(__ctl.BindingContainer, Telerik.Web.UI.GridItem)
            ' DBNull.ToString() returns an empty string, so a database null falls into the "" test
            ' and renders as &nbsp;. VB's Or evaluates both operands.
            __ctl.SetDataBoundString(0, System.Convert.ToString(IIf((CObj(System.Web.UI.DataBinder.Eval(Container.DataItem, "Description").ToString()) Is DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "Description").ToString() = ""), "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("Description"))), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Fills one Description cell with the single bound literal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control248(ByVal __ctrl As System.Web.UI.Control)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control249()

            __parser.AddParsedSubObject(__ctrl1)

        End Sub

        ''' <summary>
        ''' Receives the Description column's ItemStyle and changes nothing, so that style keeps its
        ''' defaults.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control250(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        End Sub

        ''' <summary>
        ''' Creates the Description column, which is visible and filterable as text, with a
        ''' post-back on filter entry.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control247() As Telerik.Web.UI.GridTemplateColumn

            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn


            __ctrl = New Telerik.Web.UI.GridTemplateColumn()


            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control248, Nothing)
            __ctrl.DataField = "Description"
            __ctrl.UniqueName = "Description"
            __ctrl.SortExpression = "Description"
            __ctrl.HeaderText = "Description"
            __ctrl.DataType = GetType(System.String)
            __ctrl.AutoPostBackOnFilter = True

            Me.__BuildControl__control250(__ctrl.ItemStyle)

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control253() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl


            __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & "                                ")

            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66881, 34, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the account-type icon. The image URL and the tooltip are both set per row in the
        ''' DataBinding handler.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control254() As System.Web.UI.WebControls.Image

            Dim __ctrl As System.Web.UI.WebControls.Image

            __ctrl = New System.Web.UI.WebControls.Image()

            __ctrl.TemplateControl = Me

            ' The page's stylesheet theme skin is applied first, so the ID, border, style and
            ' bound values set afterwards override anything the skin sets.
            __ctrl.ApplyStyleSheetSkin(Me.Page)

            __ctrl.ID = "AccountTypeImage"

            ' A zero-pixel border stops the browser from drawing a frame around the icon.
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)

            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")

            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control254

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66915, 468, False})
            Return __ctrl
        End Function

        Sub __DataBinding__control254(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim __ctl As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim Container As Telerik.Web.UI.GridItem = CType(__ctl.BindingContainer, Telerik.Web.UI.GridItem)

            ' An empty ImageFileName falls back to the spacer image. Any other value is appended
            ' to the lookup-image folder: "key.png" gives "~/images/LookupImages/key.png", and the
            ' "~" is resolved to the application root when the image renders.
            __ctl.ImageUrl = System.Convert.ToString(IIf((System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString() = ""), "~/images/spacer.gif", "~/images/LookupImages/" + System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString()), System.Globalization.CultureInfo.CurrentCulture)


            ' The tooltip shows the row's AccountType text, so hovering over the icon names the
            ' type.
            CType(__ctl, System.Web.UI.IAttributeAccessor).SetAttribute("title", System.Convert.ToString(System.Web.UI.DataBinder.Eval(Container.DataItem, "AccountType").ToString(), System.Globalization.CultureInfo.CurrentCulture))

        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control255() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl


            __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & "                            ")

            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67383, 30, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills one AccountType cell: leading whitespace, the icon, then trailing whitespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control252(ByVal __ctrl As System.Web.UI.Control)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control253()

            __parser.AddParsedSubObject(__ctrl1)

            Dim __ctrl2 As System.Web.UI.WebControls.Image = Me.__BuildControl__control254()

            __parser.AddParsedSubObject(__ctrl2)

            Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control255()

            __parser.AddParsedSubObject(__ctrl3)

        End Sub

        ''' <summary>
        ''' Creates the AccountType column. It is centered, has no filter box because AllowFiltering
        ''' is False, and is created hidden.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control251() As Telerik.Web.UI.GridTemplateColumn

            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn


            __ctrl = New Telerik.Web.UI.GridTemplateColumn()


            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control252, Nothing)
            __ctrl.DataField = "AccountType"
            __ctrl.UniqueName = "AccountType"
            __ctrl.SortExpression = "AccountType"
            __ctrl.HeaderText = "Account Type"
            __ctrl.DataType = GetType(System.String)
            __ctrl.AutoPostBackOnFilter = True
            __ctrl.AllowFiltering = False
            __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
            __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
            __ctrl.Visible = False

            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the Notes text: indentation, the bound note, then indentation again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control258() As System.Web.UI.DataBoundLiteralControl

            Dim __ctrl As System.Web.UI.DataBoundLiteralControl


            __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

            __ctrl.TemplateControl = Me

            __ctrl.SetStaticString(0, ControlChars.NewLine & "                                    ")
            __ctrl.SetStaticString(1, ControlChars.NewLine & "                                ")


            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control258

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67735, 171, False})
            Return __ctrl
        End Function

        Sub __DataBind__control258(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim __ctl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(__ctl.BindingContainer, Telerik.Web.UI.GridItem)
            ' An empty note renders &nbsp; so the cell keeps its height. Any other note is
            ' HTML-encoded.
            __ctl.SetDataBoundString(0, System.Convert.ToString(IIf((System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString() = ""), "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("Notes").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Fills one Notes cell with the single bound literal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control257(ByVal __ctrl As System.Web.UI.Control)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control258()

            __parser.AddParsedSubObject(__ctrl1)

        End Sub

        ''' <summary>
        ''' Creates the Notes column as a text-filtered column that starts hidden.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control256() As Telerik.Web.UI.GridTemplateColumn

            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn


            __ctrl = New Telerik.Web.UI.GridTemplateColumn()


            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control257, Nothing)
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
        ''' Builds the opening anchor of the launch link. It renders static 0, the encoded URL,
        ''' static 1, the display value, then static 2, which gives &lt;a href="javascript:
        ''' MM_openBrWindow('URL');" ... style="display: block;"&gt;.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control261() As System.Web.UI.DataBoundLiteralControl

            Dim __ctrl As System.Web.UI.DataBoundLiteralControl


            __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)

            __ctrl.TemplateControl = Me

            __ctrl.SetStaticString(0, ControlChars.NewLine & "                                <a href=""javascript: MM_openBrWindow('")
            __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
            __ctrl.SetStaticString(2, ";"">" & ControlChars.NewLine & "                                    ")


            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control261

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 68307, 236, False})
            Return __ctrl
        End Function

        Sub __DataBind__control261(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim __ctl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(__ctl.BindingContainer, Telerik.Web.UI.GridItem)
            __ctl.SetDataBoundString(0, System.Web.HttpUtility.HtmlAttributeEncode(System.Web.HttpUtility.JavaScriptStringEncode(System.Convert.ToString(Me.Eval("URL"), System.Globalization.CultureInfo.CurrentCulture)).Replace("%", "\u0025")))
            ' An empty URL sets display to none. The anchor is still rendered but hidden in the
            ' browser, while the filler image below takes its place.
            __ctl.SetDataBoundString(1, System.Convert.ToString(IIf((System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString() = ""), "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Builds the icon inside the launch link. Its path starts with "/" and not "~", so it
        ''' points to the site root as written, not to the application root.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control262() As System.Web.UI.WebControls.Image

            Dim __ctrl As System.Web.UI.WebControls.Image

            __ctrl = New System.Web.UI.WebControls.Image()

            __ctrl.TemplateControl = Me

            __ctrl.ApplyStyleSheetSkin(Me.Page)

            __ctrl.ID = "LaunchURLImage"

            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)

            __ctrl.ImageUrl = "/images/black-internet-16.png"

            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")

            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control262

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 68584, 219, False})
            Return __ctrl
        End Function

        Sub __DataBinding__control262(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim __ctl As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim Container As Telerik.Web.UI.GridItem = CType(__ctl.BindingContainer, Telerik.Web.UI.GridItem)

            ' The icon's tooltip is the raw URL text, so hovering shows the address the link
            ' opens.
            CType(__ctl, System.Web.UI.IAttributeAccessor).SetAttribute("title", System.Convert.ToString(System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString(), System.Globalization.CultureInfo.CurrentCulture))

        End Sub

        ''' <summary>
        ''' Closes the launch anchor, so the icon built above sits inside the link.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control263() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl


            __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & "                                </a>" & ControlChars.NewLine & "                                ")

            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 68803, 72, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the spacer image that fills the URL cell when a row has no URL. It has an empty
        ''' tooltip so that hovering shows nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control264() As System.Web.UI.WebControls.Image

            Dim __ctrl As System.Web.UI.WebControls.Image

            __ctrl = New System.Web.UI.WebControls.Image()

            __ctrl.TemplateControl = Me

            __ctrl.ApplyStyleSheetSkin(Me.Page)

            __ctrl.ID = "URLFiller"

            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)

            __ctrl.ImageUrl = "~/images/spacer.gif"

            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "")

            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control264

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 68875, 211, False})
            Return __ctrl
        End Function

        Sub __DataBinding__control264(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim __ctl As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim Container As Telerik.Web.UI.GridItem = CType(__ctl.BindingContainer, Telerik.Web.UI.GridItem)

            ' The filler is visible only when the URL is empty, which is the reverse of the link's
            ' display rule. Exactly one of the two shows per row: the filler is removed on the
            ' server, while the link is only hidden by CSS.
            __ctl.Visible = IIf((System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString() = ""), True, False)

        End Sub

    End Class
End Namespace
