Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP

    Partial Public Class passwords_shared_default_aspx
        Inherits Global.passwords_shared_default

        ''' <summary>
        ''' Builds the cell templates for three grid columns of a shared-passwords list: a hidden
        ''' URL column, a Password column and a hidden Password Strength column. Each template build
        ''' method adds literal markup and controls to the grid cell through IParserAccessor, in the
        ''' order they should render. When the grid binds each row, DataBinding handlers read that
        ''' row's fields with Eval and fill bound string slots, attributes, image URLs and
        ''' visibility. The Password template holds two sibling divs whose visibility is set in
        ''' opposite directions from the row's ProvideAccessReason field. One div reveals the
        ''' password directly and embeds an XOR-encrypted copy for clipboard use. The other sends
        ''' view and copy clicks through a client-side ProvideAccessReason function and carries no
        ''' encrypted copy.
        ''' </summary>
        Public Sub __DataBind__control390(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            ' The sender is the data-bound literal that this handler was attached to. Its
            ' BindingContainer is the grid row, and the later Eval calls read that row's data
            ' item.
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, GridItem)
            ' Slot 0 gets the URL in a form that can sit inside a JavaScript string within an HTML
            ' attribute. The URL is JavaScript-escaped first, then every "%" is rewritten as
            ' "%25", and the result is HTML-attribute encoded. For example, "a%b" becomes "a%25b".
            target.SetDataBoundString(0, HttpUtility.HtmlAttributeEncode(HttpUtility.JavaScriptStringEncode(Convert.ToString(Me.Eval("URL"), CultureInfo.CurrentCulture)).Replace("%", "%25")))
            ' Slot 1 is the visible cell text. An empty URL renders as "&nbsp;", so the cell does
            ' not collapse. Any other URL is HTML-encoded, so "a<b" shows as "a&lt;b". IIf
            ' evaluates both branches, so HtmlEncode runs even when the URL is empty.
            target.SetDataBoundString(1, Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "URL").ToString() Is DBNull.Value Or DataBinder.Eval(container.DataItem, "URL").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("URL"))), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' This is the item template for the URL column. Each time the grid creates a cell from the
        ''' template, it puts the data-bound URL literal inside that cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control389(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = Me.__BuildControl__control390()
            Dim parser As IParserAccessor = __ctrl
            ' Adding the literal through AddParsedSubObject makes it a child of the cell, just as
            ' markup written inside the template would be.
            parser.AddParsedSubObject(literal)
        End Sub

        ''' <summary>
        ''' DataField and SortExpression are both "URL", so sorting and filtering work on the raw
        ''' field while display goes through the template. The column starts hidden.
        ''' AutoPostBackOnFilter posts back as soon as the filter value changes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control388() As GridTemplateColumn
            Dim column As GridTemplateColumn
            Dim __ctrl As GridTemplateColumn = New GridTemplateColumn()
            ' CompiledBindableTemplateBuilder wraps the build method, and the grid calls it for
            ' each item. Passing Nothing as the extract method means no values are read back out
            ' of the template.
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control389), Nothing)
            __ctrl.UniqueName = "URLColumn2"
            __ctrl.DataField = "URL"
            __ctrl.SortExpression = "URL"
            __ctrl.HeaderText = "URL"
            __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            __ctrl.AutoPostBackOnFilter = True
            __ctrl.Visible = False
            column = __ctrl
            Return column
        End Function

        ''' <summary>
        ''' Opens the wrapper div that holds both password divs in each Password cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control393() As LiteralControl
            Dim result As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            <div style=""width: 100%;"">" & vbCrLf & "                                ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94223, 90, True})
            result = __ctrl
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control395() As LiteralControl
            Dim result As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94465, 38, True})
            result = __ctrl
            Return result
        End Function

        ''' <summary>
        ''' The literal has one static slot and one bound slot. No static string is set, so only the
        ''' bound masked password is rendered, and it becomes the text of the show/hide link.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control397() As DataBoundLiteralControl
            Dim result As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control397
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95180, 35, False})
            result = __ctrl
            Return result
        End Function

        Public Sub __DataBind__control397(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, GridItem)
            ' The link text is whatever MaskPassword returns for the row's password, so the plain
            ' password never appears in this text.
            target.SetDataBoundString(0, Convert.ToString(MaskPassword(CStr(Me.Eval("Password"))), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' This show/hide link is for rows that do not require an access reason. Because the grid
        ''' row is a naming container, the fixed ID still gives each row its own client ID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control396() As LinkButton
            Dim result As LinkButton
            Dim __ctrl As LinkButton = New LinkButton()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "MaskedPasswordButton"
            __ctrl.CssClass = "wordwrap"
            __ctrl.ToolTip = "Click to Show or Hide Password"
            ' The client click passes the link's id and current inner HTML to
            ' initiateShowHidePassword. The "return false" cancels the postback that a LinkButton
            ' would otherwise start.
            __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
            ' Sets the inline style as a raw attribute through IAttributeAccessor, so it is
            ' rendered exactly as written.
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
            Dim literal As DataBoundLiteralControl = Me.__BuildControl__control397()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
            ' The link's own DataBinding handler fills hiddenValues. The child literal binds
            ' separately through its own handler.
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control396
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94503, 729, False})
            result = __ctrl
            Return result
        End Function

        ''' <summary>
        ''' Packs nine fields into the hiddenValues attribute, separated by "¿", in this order:
        ''' PasswordID, Title, an empty slot, masked password, list name, list ID, strength text,
        ''' Username and Description. Anything reading these values by position depends on this
        ''' order, and inserting a field shifts every later index. For example, with ID 7 and Title
        ''' "A&amp;B" the value begins "7¿A&amp;amp;B¿¿". The text fields are HTML-encoded, but the
        ''' two IDs are written as they are.
        ''' </summary>
        Public Sub __DataBinding__control396(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim target As LinkButton = CType(sender, LinkButton)
            container = CType(target.BindingContainer, GridItem)
            CType(target, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}¿{8}",
                Me.Eval("PasswordID"),
                HttpUtility.HtmlEncode(Me.Eval("Title").ToString()),
                "",
                MaskPassword(Me.Eval("Password").ToString()),
                HttpUtility.HtmlEncode(Me.Eval("PasswordList").ToString()),
                Me.Eval("PasswordListID"),
                GetPasswordStrengthText2(Me.Eval("Password").ToString()),
                HttpUtility.HtmlEncode(Me.Eval("Username").ToString()),
                HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Three static strings are interleaved with two bound slots. The output is: static 0,
        ''' encrypted password, static 1, metadata, static 2. This produces an inner div whose id
        ''' holds the encrypted password and whose commandargument holds the row details.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control398() As DataBoundLiteralControl
            Dim result As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(3, 2)
            __ctrl.SetStaticString(0, vbCrLf & "                                    <div id=""d_clip_container"">" & vbCrLf & "                                        <div class=""multiple"" id=""")
            __ctrl.SetStaticString(1, """ commandargument=""")
            __ctrl.SetStaticString(2, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                    ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control398
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95232, 526, False})
            result = __ctrl
            Return result
        End Function

        Public Sub __DataBind__control398(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, GridItem)
            ' The id slot holds the row's password after cs_lib.XOREncryption with a fixed key
            ' string, so the clear password is not written into this markup.
            target.SetDataBoundString(0, Convert.ToString(cs_lib.XOREncryption("YOUR_XOR_KEY", CStr(Me.Eval("Password"))), CultureInfo.CurrentCulture))
            ' The commandargument is seven "¿"-separated fields. It starts with the literal tag
            ' "Password", followed by Title, Description, PasswordID, list name, list ID and
            ' Username. This order is different from the hiddenValues order on the link.
            target.SetDataBoundString(1, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}",
                "Password",
                HttpUtility.HtmlEncode(Me.Eval("Title").ToString()),
                HttpUtility.HtmlEncode(Me.Eval("Description").ToString()),
                Me.Eval("PasswordID"),
                HttpUtility.HtmlEncode(Me.Eval("PasswordList").ToString()),
                Me.Eval("PasswordListID"),
                HttpUtility.HtmlEncode(Me.Eval("Username").ToString())), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' This div is for rows without an access-reason requirement. It contains a whitespace
        ''' literal, the direct show/hide link and the clipboard markup, added in that order so they
        ''' render in that sequence.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control394() As HtmlGenericControl
            Dim result As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            __ctrl.TemplateControl = Me
            __ctrl.ID = "ProvideAccessReasonFalseDiv"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%;")
            Dim literal As LiteralControl = Me.__BuildControl__control395()
            Dim button As LinkButton
            Dim boundLiteral As DataBoundLiteralControl
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
            button = Me.__BuildControl__control396()
            parser.AddParsedSubObject(button)
            boundLiteral = Me.__BuildControl__control398()
            parser.AddParsedSubObject(boundLiteral)
            ' Visibility is decided at bind time from the row, not fixed in the template.
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control394
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94313, 1532, False})
            result = __ctrl
            Return result
        End Function

        Public Sub __DataBinding__control394(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim target As HtmlGenericControl = CType(sender, HtmlGenericControl)
            container = CType(target.BindingContainer, GridItem)
            ' The div is visible unless ProvideAccessReason equals "True". IIf picks the string
            ' "False" or "True", and CBool converts it. For example, a field value of "True" gives
            ' "False", so the div is hidden. Eval returns Object, so the comparison is late-bound.
            target.Visible = CBool(IIf(Me.Eval("ProvideAccessReason") = "True", "False", "True"))
        End Sub

        ''' <summary>
        ''' Static markup emitted after the first password div.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control399() As LiteralControl
            Dim result As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                </div>" & vbCrLf & "                                ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95845, 74, True})
            result = __ctrl
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control401() As LiteralControl
            Dim result As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 96070, 38, True})
            result = __ctrl
            Return result
        End Function

        ''' <summary>
        ''' Same single bound slot as the first link, rendering the masked password as this link's
        ''' text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control403() As DataBoundLiteralControl
            Dim result As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control403
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 96771, 35, False})
            result = __ctrl
            Return result
        End Function

        Public Sub __DataBind__control403(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, GridItem)
            target.SetDataBoundString(0, Convert.ToString(MaskPassword(CStr(Me.Eval("Password"))), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' This link is for rows that require an access reason. It has the same look as the first
        ''' link, but its click calls ProvideAccessReason with 'View' instead of revealing the
        ''' password directly. The "return false" prevents the postback.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control402() As LinkButton
            Dim result As LinkButton
            Dim __ctrl As LinkButton = New LinkButton()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "MaskedPasswordButton2"
            __ctrl.CssClass = "wordwrap"
            __ctrl.ToolTip = "Click to Show or Hide Password"
            __ctrl.OnClientClick = "ProvideAccessReason(this.id, 'View'); return false;"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
            Dim literal As DataBoundLiteralControl = Me.__BuildControl__control403()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control402
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 96108, 715, False})
            result = __ctrl
            Return result
        End Function

        ''' <summary>
        ''' Packs eight "¿"-separated fields: PasswordID, Title, an empty slot, masked password,
        ''' strength text, Username, Description and the HTML-encoded PasswordListID. There is no
        ''' list name. From the fifth field on, the positions differ from the first link's
        ''' nine-field layout, so readers must know which link they have.
        ''' </summary>
        Public Sub __DataBinding__control402(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim target As LinkButton = CType(sender, LinkButton)
            container = CType(target.BindingContainer, GridItem)
            CType(target, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}",
                Me.Eval("PasswordID"),
                HttpUtility.HtmlEncode(Me.Eval("Title").ToString()),
                "",
                MaskPassword(CStr(Me.Eval("Password"))),
                GetPasswordStrengthText2(Me.Eval("Password").ToString()),
                HttpUtility.HtmlEncode(Me.Eval("Username").ToString()),
                HttpUtility.HtmlEncode(Me.Eval("Description").ToString()),
                HttpUtility.HtmlEncode(Me.Eval("PasswordListID").ToString())), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Interleaves the static strings with two bound slots to form a clipboard div. Its id is
        ''' the PasswordID and its hiddenValues holds the row details. The onclick calls
        ''' ProvideAccessReason with 'Copy' and cancels the default action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control404() As DataBoundLiteralControl
            Dim result As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(3, 2)
            __ctrl.SetStaticString(0, vbCrLf & "                                    <div id=""d_clip_container2"">" & vbCrLf & "                                        <div class=""multiple2"" id=""")
            __ctrl.SetStaticString(1, """ hiddenValues=""")
            __ctrl.SetStaticString(2, """ title=""Copy password to clipboard"" onclick=""ProvideAccessReason(this.id, 'Copy'); return false;""></div>" & vbCrLf & "                                    ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control404
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 96823, 495, False})
            result = __ctrl
            Return result
        End Function

        Public Sub __DataBind__control404(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, GridItem)
            ' In this div the id is the HTML-encoded PasswordID. No encrypted password is emitted
            ' on this branch.
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("PasswordID")), CultureInfo.CurrentCulture))
            ' Six "¿"-separated fields: the tag "Password", then Title, Description, PasswordID,
            ' Username and PasswordListID. This differs from the seven-field commandargument in
            ' the other branch, which includes the list name.
            target.SetDataBoundString(1, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}",
                "Password",
                HttpUtility.HtmlEncode(Me.Eval("Title").ToString()),
                HttpUtility.HtmlEncode(Me.Eval("Description").ToString()),
                Me.Eval("PasswordID"),
                HttpUtility.HtmlEncode(Me.Eval("Username").ToString()),
                HttpUtility.HtmlEncode(Me.Eval("PasswordListID").ToString())), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' This div is for rows that require an access reason. Its children are added in the same
        ''' sequence as the other div's: whitespace, link, clipboard markup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control400() As HtmlGenericControl
            Dim result As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            __ctrl.TemplateControl = Me
            __ctrl.ID = "ProvideAccessReasonTrueDiv"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%;")
            Dim literal As LiteralControl = Me.__BuildControl__control401()
            Dim button As LinkButton
            Dim boundLiteral As DataBoundLiteralControl
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
            button = Me.__BuildControl__control402()
            parser.AddParsedSubObject(button)
            boundLiteral = Me.__BuildControl__control404()
            parser.AddParsedSubObject(boundLiteral)
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control400
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95919, 1548, False})
            result = __ctrl
            Return result
        End Function

        Public Sub __DataBinding__control400(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim target As HtmlGenericControl = CType(sender, HtmlGenericControl)
            container = CType(target.BindingContainer, GridItem)
            ' This is the mirror of the other div's test: the div is visible only when
            ' ProvideAccessReason equals "True". For example, "False" gives "False", so the div is
            ' hidden. Together the two handlers give the divs opposite visibility for the same
            ' field value.
            target.Visible = CBool(IIf(Me.Eval("ProvideAccessReason") = "True", "True", "False"))
        End Sub

        ''' <summary>
        ''' Closing markup after the second password div.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control405() As LiteralControl
            Dim result As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                </div>" & vbCrLf & "                            </div>" & vbCrLf & "                        ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97467, 102, True})
            result = __ctrl
            Return result
        End Function

        ''' <summary>
        ''' Builds each Password cell by adding, in order: the opening wrapper markup, the no-reason
        ''' div, the middle markup, the reason-required div and the closing markup. Reordering these
        ''' calls reorders the rendered HTML.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control392(ByVal __ctrl As Control)
            Dim openingLiteral As LiteralControl = Me.__BuildControl__control393()
            Dim falseDiv As HtmlGenericControl
            Dim middleLiteral As LiteralControl
            Dim trueDiv As HtmlGenericControl
            Dim closingLiteral As LiteralControl
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(openingLiteral)
            falseDiv = Me.__BuildControl__control394()
            parser.AddParsedSubObject(falseDiv)
            middleLiteral = Me.__BuildControl__control399()
            parser.AddParsedSubObject(middleLiteral)
            trueDiv = Me.__BuildControl__control400()
            parser.AddParsedSubObject(trueDiv)
            closingLiteral = Me.__BuildControl__control405()
            parser.AddParsedSubObject(closingLiteral)
        End Sub

        ''' <summary>
        ''' The Password column filters on the "Password" field with an immediate postback. No
        ''' SortExpression is set here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control391() As GridTemplateColumn
            Dim column As GridTemplateColumn
            Dim __ctrl As GridTemplateColumn = New GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control392), Nothing)
            __ctrl.HeaderText = "Password"
            __ctrl.UniqueName = "Password2"
            __ctrl.DataField = "Password"
            __ctrl.AutoPostBackOnFilter = True
            column = __ctrl
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control408() As LiteralControl
            Dim result As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97839, 34, True})
            result = __ctrl
            Return result
        End Function

        ''' <summary>
        ''' The strength indicator image has a zero-pixel border and is vertically centred with the
        ''' surrounding text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control409() As System.Web.UI.WebControls.Image
            Dim result As System.Web.UI.WebControls.Image
            Dim __ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PasswordStrengthImage"
            __ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control409
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97873, 809, False})
            result = __ctrl
            Return result
        End Function

        Public Sub __DataBinding__control409(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            container = CType(target.BindingContainer, GridItem)
            ' The image URL comes from GetPasswordStrengthImage. It receives the row's password
            ' plus that row's policy fields, each converted with CStr: minimum lower-case,
            ' numeric, symbol and upper-case counts, preferred length, the upper-and-lower-case
            ' requirement and the calculation weightings.
            target.ImageUrl = Convert.ToString(GetPasswordStrengthImage(Me.Eval("Password").ToString(), CStr(Me.Eval("MinimumLowerCaseCharacters")), CStr(Me.Eval("MinimumNumericCharacters")), CStr(Me.Eval("MinimumSymbolCharacters")), CStr(Me.Eval("MinimumUpperCaseCharacters")), CStr(Me.Eval("PreferredPasswordLength")), CStr(Me.Eval("RequiresUpperAndLowerCase")), CStr(Me.Eval("CalculationWeightings"))), CultureInfo.CurrentCulture)
            ' The alternate text uses GetPasswordStrengthText with the same arguments as the
            ' image, so the picture and its text are rated against the same policy.
            target.AlternateText = Convert.ToString(GetPasswordStrengthText(Me.Eval("Password").ToString(), CStr(Me.Eval("MinimumLowerCaseCharacters")), CStr(Me.Eval("MinimumNumericCharacters")), CStr(Me.Eval("MinimumSymbolCharacters")), CStr(Me.Eval("MinimumUpperCaseCharacters")), CStr(Me.Eval("PreferredPasswordLength")), CStr(Me.Eval("RequiresUpperAndLowerCase")), CStr(Me.Eval("CalculationWeightings"))), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control410() As LiteralControl
            Dim result As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98682, 30, True})
            result = __ctrl
            Return result
        End Function

        ''' <summary>
        ''' Builds each strength cell as leading whitespace, the strength image and trailing
        ''' whitespace, in that order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control407(ByVal __ctrl As Control)
            Dim openingLiteral As LiteralControl = Me.__BuildControl__control408()
            Dim strengthImage As System.Web.UI.WebControls.Image
            Dim closingLiteral As LiteralControl
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(openingLiteral)
            strengthImage = Me.__BuildControl__control409()
            parser.AddParsedSubObject(strengthImage)
            closingLiteral = Me.__BuildControl__control410()
            parser.AddParsedSubObject(closingLiteral)
        End Sub

        ''' <summary>
        ''' The strength column has no DataField and filtering is turned off, since its content is
        ''' computed rather than read from one field. It starts hidden.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control406() As GridTemplateColumn
            Dim column As GridTemplateColumn
            Dim __ctrl As GridTemplateColumn = New GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control407), Nothing)
            __ctrl.HeaderText = "Password Strength"
            __ctrl.UniqueName = "PasswordStrength"
            __ctrl.AllowFiltering = False
            __ctrl.Visible = False
            column = __ctrl
            Return column
        End Function

    End Class

End Namespace
