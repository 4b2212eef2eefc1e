Imports Telerik.Web.UI
Imports System.Web.UI

Namespace ASP
Partial Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    ''' <summary>
    ''' Returns a literal holding only a line break and indentation, so the URLColumn template's
    ''' markup keeps its source layout; each call makes a new instance, so every grid row gets its
    ''' own copy.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control265() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")
        ctrl.TemplateControl = Me
        ' Each built control is handed to __PageInspector_SetTraceData with its own argument array
        ' just before it is returned; the same step follows in the other builders here.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69086, 30, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills one URLColumn cell by adding five children to the container the grid passes in.
    ''' AddParsedSubObject appends, so the order of these calls is the order the children render in.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control260(ByVal __ctrl As System.Web.UI.Control)
        
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(Me.__BuildControl__control261)
        
        __parser.AddParsedSubObject(Me.__BuildControl__control262)
        
        __parser.AddParsedSubObject(Me.__BuildControl__control263)
        
        __parser.AddParsedSubObject(Me.__BuildControl__control264)
        
        __parser.AddParsedSubObject(Me.__BuildControl__control265)
    
    End Sub

    ''' <summary>
    ''' Builds the URLColumn column with centred header and cell text. Its cells are filled by
    ''' __BuildControl__control260, which runs once for every grid item the column creates.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control259() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        
        ' The template builder wraps the delegate rather than calling it, so
        ' __BuildControl__control260 runs each time the grid instantiates the template. Each row
        ' therefore gets fresh children instead of sharing one set.
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control260), Nothing)
        
        ctrl.UniqueName = "URLColumn"
        
        ' DataField and SortExpression both name URL, so sorting and the column's data field refer
        ' to the same field the template shows.
        ctrl.DataField = "URL"
        
        ctrl.SortExpression = "URL"
        
        ctrl.HeaderText = "URL"
        
        ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        
        ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        
        ctrl.AutoPostBackOnFilter = true
        
        ' The column is built hidden. It is still created and added, so it can be found by
        ' UniqueName and shown later.
        ctrl.Visible = false
        Return ctrl
    End Function

    ''' <summary>
    ''' Renders a popup link for the URL. With 3 static and 2 bound slots the output is static0,
    ''' bound0, static1, bound1, static2, so the first bound value lands inside the
    ''' MM_openBrWindow('...') call and the second becomes the link text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control268() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(3,2)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                <a href=""javascript: MM_openBrWindow('")
        ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                    ")
        ctrl.SetStaticString(2, "</a>" & vbCrLf & "                            ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control268
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69499, 383, False})
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Runs on the literal's DataBinding event. It reads the current row through Me.Eval, and
    ''' through Container, the GridItem that is the literal's binding container.
    ''' </summary>
    Public Sub __DataBind__control268(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        ' CType throws InvalidCastException if the literal is ever bound inside something other
        ' than a GridItem.
        Container = CType(ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        
        ' Three encodings are applied in this order. JavaScriptStringEncode keeps quotes and
        ' backslashes from ending the script string. The % to %25 step means the browser's
        ' percent-decoding of the javascript: URL gives back the original %. HtmlEncode is needed
        ' because the result sits inside an href attribute. Example: a'b%20 becomes a\'b%20, then
        ' a\'b%2520.
        ctrl.SetDataBoundString(0, System.Web.HttpUtility.HtmlEncode(System.Web.HttpUtility.JavaScriptStringEncode(System.Convert.ToString(Me.Eval("URL"), System.Globalization.CultureInfo.CurrentCulture)).Replace("%", "%25")))
        
        ' An empty URL renders as &nbsp;, so the link text is never blank. Otherwise the
        ' HTML-encoded URL is shown. IIf evaluates both branches, so the encode call runs for
        ' every row.
        ctrl.SetDataBoundString(1, System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "URL").ToString() Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "URL").ToString = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("URL"))), System.Globalization.CultureInfo.CurrentCulture))
        
    End Sub

    ''' <summary>
    ''' Fills one URLColumn2 cell with a single child, the popup link built by
    ''' __BuildControl__control268.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control267(ByVal __ctrl As System.Web.UI.Control)
        
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(Me.__BuildControl__control268)
    
    End Sub

    ''' <summary>
    ''' Builds URLColumn2, a second hidden column on the same URL field. It differs from URLColumn
    ''' in its left alignment and in using the popup-link template.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control266() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control267), Nothing)
        
        ctrl.UniqueName = "URLColumn2"
        
        ctrl.DataField = "URL"
        
        ctrl.SortExpression = "URL"
        
        ctrl.HeaderText = "URL"
        
        ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        
        ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        
        ctrl.AutoPostBackOnFilter = true
        
        ctrl.Visible = false
        Return ctrl
    End Function

    ''' <summary>
    ''' Emits the opening tag of a full-width div that precedes the two password panels in each
    ''' Password cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control271() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                <div style=""width: 100%;"">" & vbCrLf & "                                    ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70179, 98, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control273() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70429, 42, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' One static and one bound slot, and no static string is ever set, so the rendered text is
    ''' only the bound value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control275() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(1,1)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control275
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71100, 35, False})
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Puts the result of MaskPassword into the link's text. A DBNull Password makes CStr throw
    ''' InvalidCastException.
    ''' </summary>
    Public Sub __DataBind__control275(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        
        ctrl.SetDataBoundString(0, System.Convert.ToString(MaskPassword(CStr(Me.Eval("Password"))), System.Globalization.CultureInfo.CurrentCulture))
        
    End Sub

    ''' <summary>
    ''' Builds the masked-password link for rows that need no access reason. The click is handled in
    ''' the browser: initiateShowHidePassword gets the link's id and current inner HTML, and "return
    ''' false" cancels the postback a LinkButton would otherwise make.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control274() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As System.Web.UI.WebControls.LinkButton
        ctrl = New System.Web.UI.WebControls.LinkButton()
        ' The stylesheet skin is applied before the properties below are set, so the explicit ID,
        ' CssClass, ToolTip and style here override anything the skin sets.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MaskedPasswordButton"
        ctrl.CssClass = "wordwrap"
        ctrl.ToolTip = "Click to Show or Hide Password"
        
        ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        
        ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        
        ' The masked-password literal is the link's only child, so the masked text is what the
        ' link shows until the client script changes it.
        __parser.AddParsedSubObject(Me.__BuildControl__control275)
        
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control274
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70471, 681, False})
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Packs the row into the hiddenValues attribute as eight fields joined by ¿. The order is
    ''' PasswordID, Title, an always empty field, masked password, PasswordList, PasswordListID,
    ''' encoded Username, encoded Description. Example: 7¿Mail¿¿****¿Team¿3¿bob¿note.
    ''' </summary>
    Public Sub __DataBinding__control274(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.WebControls.LinkButton
        ctrl = CType(sender,System.Web.UI.WebControls.LinkButton)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        
        ' Only the masked form of the password goes into this attribute. Fields are positional,
        ' and a ¿ inside any value would shift every later position for a reader that splits on ¿.
        ctrl.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}", New Object() {Me.Eval("PasswordID"), Me.Eval("Title").ToString(), "", MaskPassword(Me.Eval("Password").ToString()), Me.Eval("PasswordList").ToString(), Me.Eval("PasswordListID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString())}), System.Globalization.CultureInfo.CurrentCulture)
        
    End Sub

    ''' <summary>
    ''' Renders the copy-to-clipboard element for this panel. The inner div takes bound0 as its id
    ''' and bound1 as its commandargument attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control276() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(3,2)
        ctrl.SetStaticString(0, vbCrLf & "                                        <div id=""d_clip_container"">" & vbCrLf & "                                            <div class=""multiple"" id=""")
        ctrl.SetStaticString(1, """ commandargument=""")
        ctrl.SetStaticString(2, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control276
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71152, 593, False})
        Return ctrl
    End Function
    
    Public Sub __DataBind__control276(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        
        ' The id of the copy element is the Password run through Global.cs_lib.XOREncryption with
        ' the literal key shown.
        ctrl.SetDataBoundString(0, System.Convert.ToString(Global.cs_lib.XOREncryption("XOR_KEY_PLACEHOLDER", CStr(Me.Eval("Password"))), System.Globalization.CultureInfo.CurrentCulture))
        
        ' commandargument holds eight ¿-separated fields in an order that differs from
        ' hiddenValues. The order is the literal Password, Title, Description, PasswordID,
        ' PasswordList, PasswordListID, strength text from GetPasswordStrengthText2, and Username.
        ' A reader must use the order that belongs to the attribute it reads.
        ctrl.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}", New Object() {"Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordList").ToString()), Me.Eval("PasswordListID"), GetPasswordStrengthText2(Me.Eval("Password").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString())}), System.Globalization.CultureInfo.CurrentCulture))
        
    End Sub

    ''' <summary>
    ''' Builds the panel shown when a row does not require an access reason. It holds indentation,
    ''' the masked link with its show/hide behaviour, and the clipboard element.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control272() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ctrl.TemplateControl = Me
        ctrl.ID = "ProvideAccessReasonFalseDiv"
        ctrl.Attributes("style") = "width: 100%;"
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(Me.__BuildControl__control273)
        
        __parser.AddParsedSubObject(Me.__BuildControl__control274)
        
        __parser.AddParsedSubObject(Me.__BuildControl__control276)
        
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control272
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70277, 1559, False})
        Return ctrl
    End Function
    
    Public Sub __DataBinding__control272(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = CType(sender,System.Web.UI.HtmlControls.HtmlGenericControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        
        ' IIf yields the string "False" or "True", which CBool parses. A row whose
        ' ProvideAccessReason equals "True" gets "False" and hides this panel. The handler for
        ' ProvideAccessReasonTrueDiv uses the inverse test, so for a given value exactly one of
        ' the two panels is visible.
        ctrl.Visible = CBool(IIf(Me.Eval("ProvideAccessReason") = "True", "False", "True"))
        
    End Sub

    ''' <summary>
    ''' Emits a closing div tag and indentation between the two panels.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control277() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                    </div>" & vbCrLf & "                                    ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71836, 82, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control279() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 72069, 42, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Same single-slot literal as the first panel. Its only output is the masked password set
    ''' during binding.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control281() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(1,1)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control281
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 72774, 35, False})
        Return ctrl
    End Function
    
    Public Sub __DataBind__control281(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        
        ctrl.SetDataBoundString(0, System.Convert.ToString(MaskPassword(CStr(Me.Eval("Password"))), System.Globalization.CultureInfo.CurrentCulture))
        
    End Sub

    ''' <summary>
    ''' Builds the masked link for rows that require an access reason. Instead of toggling the
    ''' password directly, the click calls ProvideAccessReason with the link's id and 'View', and
    ''' returns false so no postback happens.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control280() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As System.Web.UI.WebControls.LinkButton
        ctrl = New System.Web.UI.WebControls.LinkButton()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MaskedPasswordButton2"
        ctrl.CssClass = "wordwrap"
        ctrl.ToolTip = "Click to Show or Hide Password"
        
        ctrl.OnClientClick = "ProvideAccessReason(this.id, 'View'); return false;"
        
        ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(Me.__BuildControl__control281)
        
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control280
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 72111, 715, False})
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Also eight ¿-separated fields, but in a different order from the first link. The order is
    ''' PasswordID, Title, empty, masked password, strength text, Username, Description,
    ''' PasswordListID. The fifth field is the strength text here, while the first link has
    ''' PasswordList there.
    ''' </summary>
    Public Sub __DataBinding__control280(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.WebControls.LinkButton
        ctrl = CType(sender,System.Web.UI.WebControls.LinkButton)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        
        ctrl.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}", New Object() {Me.Eval("PasswordID"), Me.Eval("Title").ToString(), "", MaskPassword(CStr(Me.Eval("Password"))), GetPasswordStrengthText2(Me.Eval("Password").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordListID").ToString())}), System.Globalization.CultureInfo.CurrentCulture)
        
    End Sub

    ''' <summary>
    ''' Renders this panel's copy element. Its click goes through ProvideAccessReason with 'Copy'
    ''' and returns false, so copying also asks for a reason first.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control282() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(3,2)
        ctrl.SetStaticString(0, vbCrLf & "                                        <div id=""d_clip_container2"">" & vbCrLf & "                                            <div class=""multiple2"" id=""")
        ctrl.SetStaticString(1, """ hiddenValues=""")
        ctrl.SetStaticString(2, """ title=""Copy password to clipboard"" onclick=""ProvideAccessReason(this.id, 'Copy'); return false;""></div>" & vbCrLf & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control282
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 72826, 503, False})
        Return ctrl
    End Function
    
    Public Sub __DataBind__control282(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        
        ' This copy element's id is the HTML-encoded PasswordID rather than any form of the
        ' password. This differs from the panel for rows without a reason requirement.
        ctrl.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture))
        
        ' Six ¿-separated fields: the literal Password, Title, Description, PasswordID, Username
        ' and PasswordListID. No password text or strength is included.
        ctrl.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", New Object() {"Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordListID").ToString())}), System.Globalization.CultureInfo.CurrentCulture))
        
    End Sub

    ''' <summary>
    ''' Builds the panel shown only for rows whose ProvideAccessReason is "True". It holds the
    ''' reason-gated view link and copy element.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control278() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ctrl.TemplateControl = Me
        ctrl.ID = "ProvideAccessReasonTrueDiv"
        ctrl.Attributes("style") = "width: 100%;"
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(Me.__BuildControl__control279)
        
        __parser.AddParsedSubObject(Me.__BuildControl__control280)
        
        __parser.AddParsedSubObject(Me.__BuildControl__control282)
        
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control278
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71918, 1564, False})
        Return ctrl
    End Function
    
    Public Sub __DataBinding__control278(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = CType(sender,System.Web.UI.HtmlControls.HtmlGenericControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        
        ' This is the mirror of the other panel's test: "True" yields "True" and shows this panel,
        ' and any other value hides it.
        ctrl.Visible = CBool(IIf(Me.Eval("ProvideAccessReason") = "True", "True", "False"))
        
    End Sub

    ''' <summary>
    ''' Emits two closing div tags and trailing indentation, ending the Password cell's markup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control283() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                    </div>" & vbCrLf & "                                </div>" & vbCrLf & "                            ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 73482, 114, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills one Password cell. The order is the opening div, the panel for rows without a reason
    ''' requirement, a closing tag, the reason-gated panel, and the final closing tags. The call
    ''' order fixes where each panel sits in the markup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control270(ByVal __ctrl As System.Web.UI.Control)
        
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(Me.__BuildControl__control271)
        
        __parser.AddParsedSubObject(Me.__BuildControl__control272)
        
        __parser.AddParsedSubObject(Me.__BuildControl__control277)
        
        __parser.AddParsedSubObject(Me.__BuildControl__control278)
        
        __parser.AddParsedSubObject(Me.__BuildControl__control283)
    
    End Sub

    ''' <summary>
    ''' Builds the Password column. Unlike the URL columns it never sets Visible, so it keeps the
    ''' default and is shown. It sets no SortExpression.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control269() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        
        ' __BuildControl__control270 runs for every row, so each row gets both panels, and their
        ' DataBinding handlers choose which one is visible.
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control270), Nothing)
        
        ctrl.HeaderText = "Password"
        
        ctrl.UniqueName = "Password"
        
        ctrl.DataField = "Password"
        
        ' AutoPostBackOnFilter makes a change to this column's filter post back right away.
        ctrl.AutoPostBackOnFilter = true
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control286() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 73864, 34, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the PasswordStrengthImage with a zero-pixel border, middle vertical alignment and the
    ''' page's stylesheet skin. Its DataBinding event is routed to __DataBinding__control287.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control287() As System.Web.UI.WebControls.Image
        Dim ctrl As System.Web.UI.WebControls.Image
        ctrl = New System.Web.UI.WebControls.Image()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordStrengthImage"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Attributes("Style") = "vertical-align: middle;"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control287
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 73898, 809, False})
        Return ctrl
    End Function
    
End Class
End Namespace
