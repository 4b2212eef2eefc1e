Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control417() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(4, 3)
        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, ChrW(13) & ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"">" & ChrW(13) & ChrW(10) & "                                                <div class=""multiple"" id='")
        __ctrl.SetStaticString(2, "' commandargument=""")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & ChrW(13) & ChrW(10) & "                                            </div>" & ChrW(13) & ChrW(10) & "                                        ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control417
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106133, 599, False})
        Return __ctrl
    End Function

    Public Sub __DataBind__control417(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim BindingContainer As Telerik.Web.UI.GridItem
        Dim Container As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        BindingContainer = CType(Container.BindingContainer, Telerik.Web.UI.GridItem)
        Container.SetDataBoundString(0, System.Convert.ToString(IIf(Global.System.Web.UI.DataBinder.Eval(BindingContainer.DataItem, "GenericField9").ToString = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        Container.SetDataBoundString(1, System.Convert.ToString(Global.cs_lib.XOREncryption("9119", Me.Eval("GenericField9").ToString), System.Globalization.CultureInfo.CurrentCulture))
        Container.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField9Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control413(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim leadingLiteral As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control414
        Dim maskedButton As Global.System.Web.UI.WebControls.LinkButton
        Dim clipLiteral As Global.System.Web.UI.DataBoundLiteralControl

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(leadingLiteral)

        maskedButton = Me.__BuildControl__control415
        __parser.AddParsedSubObject(maskedButton)

        clipLiteral = Me.__BuildControl__control417
        __parser.AddParsedSubObject(clipLiteral)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control412() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control413), Nothing)
        __ctrl.DataField = "GenericField9"
        __ctrl.UniqueName = "GenericField9Password"
        __ctrl.SortExpression = "GenericField9"
        __ctrl.HeaderText = "Field 9"
        __ctrl.DataType = Global.System.Type.GetType("System.String", True)
        __ctrl.AutoPostBackOnFilter = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control418() As Global.Telerik.Web.UI.GridDateTimeColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridDateTimeColumn

        __ctrl = New Global.Telerik.Web.UI.GridDateTimeColumn
        __ctrl.DataField = "GenericField9"
        __ctrl.UniqueName = "GenericField9Date"
        __ctrl.SortExpression = "GenericField9"
        __ctrl.HeaderText = "Field 9"
        __ctrl.DataType = Global.System.Type.GetType("System.DateTime", True)
        __ctrl.ConvertEmptyStringToNull = True
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(140.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(140.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(110.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control421() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, ChrW(13) & ChrW(10) & "                                            ")
        __ctrl.SetStaticString(1, ChrW(13) & ChrW(10) & "                                        ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control421
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 107679, 197, False})
        Return __ctrl
    End Function

    Public Sub __DataBind__control421(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim BindingContainer As Telerik.Web.UI.GridItem
        Dim Container As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        BindingContainer = CType(Container.BindingContainer, Telerik.Web.UI.GridItem)
        Container.SetDataBoundString(0, System.Convert.ToString(IIf(Global.System.Web.UI.DataBinder.Eval(BindingContainer.DataItem, "GenericField10").ToString = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField10").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control420(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim internalCtrl As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control421

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(internalCtrl)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control419() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control420), Nothing)
        __ctrl.DataField = "GenericField10"
        __ctrl.UniqueName = "GenericField10"
        __ctrl.SortExpression = "GenericField10"
        __ctrl.HeaderText = "Field 10"
        __ctrl.DataType = Global.System.Type.GetType("System.String", True)
        __ctrl.AutoPostBackOnFilter = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control424() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 108294, 46, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control426() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control426
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109091, 52, False})
        Return __ctrl
    End Function

    Public Sub __DataBind__control426(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim BindingContainer As Telerik.Web.UI.GridItem
        Dim Container As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        BindingContainer = CType(Container.BindingContainer, Telerik.Web.UI.GridItem)
        Container.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Me.Eval("GenericField10").ToString), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control425() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "MaskedGenericField10Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")

        Dim internalCtrl As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control426

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(internalCtrl)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control425
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 108340, 820, False})
        Return __ctrl
    End Function

    Public Sub __DataBinding__control425(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim BindingContainer As Telerik.Web.UI.GridItem
        Dim Container As Global.System.Web.UI.WebControls.LinkButton = CType(sender, Global.System.Web.UI.WebControls.LinkButton)
        BindingContainer = CType(Container.BindingContainer, Telerik.Web.UI.GridItem)
        Container.Attributes.Add("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), "", MaskPassword(Me.Eval("GenericField10").ToString), GetPasswordStrengthText2(Me.Eval("GenericField10").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString)), System.Globalization.CultureInfo.CurrentCulture))
        Container.Visible = CType(IIf(Global.System.Web.UI.DataBinder.Eval(BindingContainer.DataItem, "GenericField10").ToString = "", "false", "true"), Boolean)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control427() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(4, 3)
        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, ChrW(13) & ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"">" & ChrW(13) & ChrW(10) & "                                                <div class=""multiple"" id='")
        __ctrl.SetStaticString(2, "' commandargument=""")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & ChrW(13) & ChrW(10) & "                                            </div>" & ChrW(13) & ChrW(10) & "                                        ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control427
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109160, 602, False})
        Return __ctrl
    End Function

    Public Sub __DataBind__control427(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim BindingContainer As Telerik.Web.UI.GridItem
        Dim Container As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        BindingContainer = CType(Container.BindingContainer, Telerik.Web.UI.GridItem)
        Container.SetDataBoundString(0, System.Convert.ToString(IIf(Global.System.Web.UI.DataBinder.Eval(BindingContainer.DataItem, "GenericField10").ToString = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        Container.SetDataBoundString(1, System.Convert.ToString(Global.cs_lib.XOREncryption("9119", Me.Eval("GenericField10").ToString), System.Globalization.CultureInfo.CurrentCulture))
        Container.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField10Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control423(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim leadingLiteral As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control424
        Dim maskedButton As Global.System.Web.UI.WebControls.LinkButton
        Dim clipLiteral As Global.System.Web.UI.DataBoundLiteralControl

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(leadingLiteral)

        maskedButton = Me.__BuildControl__control425
        __parser.AddParsedSubObject(maskedButton)

        clipLiteral = Me.__BuildControl__control427
        __parser.AddParsedSubObject(clipLiteral)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control422() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control423), Nothing)
        __ctrl.DataField = "GenericField10"
        __ctrl.UniqueName = "GenericField10Password"
        __ctrl.SortExpression = "GenericField10"
        __ctrl.HeaderText = "Field 10"
        __ctrl.DataType = Global.System.Type.GetType("System.String", True)
        __ctrl.AutoPostBackOnFilter = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control428() As Global.Telerik.Web.UI.GridDateTimeColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridDateTimeColumn

        __ctrl = New Global.Telerik.Web.UI.GridDateTimeColumn
        __ctrl.DataField = "GenericField10"
        __ctrl.UniqueName = "GenericField10Date"
        __ctrl.SortExpression = "GenericField10"
        __ctrl.HeaderText = "Field 10"
        __ctrl.DataType = Global.System.Type.GetType("System.DateTime", True)
        __ctrl.ConvertEmptyStringToNull = True
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(140.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(140.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(110.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control431() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110803, 46, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control432() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "AccountTypeImage"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control432
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110849, 492, False})
        Return __ctrl
    End Function

    Public Sub __DataBinding__control432(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim BindingContainer As Telerik.Web.UI.GridItem
        Dim Container As Global.System.Web.UI.WebControls.Image = CType(sender, Global.System.Web.UI.WebControls.Image)
        BindingContainer = CType(Container.BindingContainer, Telerik.Web.UI.GridItem)
        Container.ImageUrl = System.Convert.ToString(IIf(Global.System.Web.UI.DataBinder.Eval(BindingContainer.DataItem, "ImageFileName").ToString = "", "~/images/spacer.gif", "~/images/LookupImages/" & Global.System.Web.UI.DataBinder.Eval(BindingContainer.DataItem, "ImageFileName").ToString), System.Globalization.CultureInfo.CurrentCulture)
        Container.Attributes.Add("title", System.Convert.ToString(System.Web.UI.DataBinder.Eval(BindingContainer.DataItem, "AccountType").ToString, System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control433() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 111341, 42, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control430(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim leadingLiteral As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control431
        Dim accountTypeImage As Global.System.Web.UI.WebControls.Image
        Dim trailingLiteral As Global.System.Web.UI.LiteralControl

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(leadingLiteral)

        accountTypeImage = Me.__BuildControl__control432
        __parser.AddParsedSubObject(accountTypeImage)

        trailingLiteral = Me.__BuildControl__control433
        __parser.AddParsedSubObject(trailingLiteral)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control429() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control430), Nothing)
        __ctrl.DataField = "AccountType"
        __ctrl.UniqueName = "AccountType"
        __ctrl.SortExpression = "AccountType"
        __ctrl.HeaderText = "Account Type"
        __ctrl.DataType = Global.System.Type.GetType("System.String", True)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.AllowFiltering = False
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control436() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, ChrW(13) & ChrW(10) & "                                            <!-- This Column still needs to be here s" & _
"o that the ApplySearchFilter() method in .vb file can filter on the Notes field -->" & _
ChrW(13) & ChrW(10) & "                                            ")
        __ctrl.SetStaticString(1, ChrW(13) & ChrW(10) & "                                        ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control436
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 111737, 349, False})
        Return __ctrl
    End Function

    Public Sub __DataBind__control436(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim BindingContainer As Telerik.Web.UI.GridItem
        Dim Container As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        BindingContainer = CType(Container.BindingContainer, Telerik.Web.UI.GridItem)
        Container.SetDataBoundString(0, System.Convert.ToString(IIf(Global.System.Web.UI.DataBinder.Eval(BindingContainer.DataItem, "Notes").ToString = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("Notes").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control435(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim internalCtrl As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control436

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(internalCtrl)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control434() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control435), Nothing)
        __ctrl.DataField = "Notes"
        __ctrl.UniqueName = "Notes"
        __ctrl.SortExpression = "Notes"
        __ctrl.HeaderText = "Notes"
        __ctrl.DataType = Global.System.Type.GetType("System.String", True)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control439() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, ChrW(13) & ChrW(10) & "                                         <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(2, ";"">" & ChrW(13) & ChrW(10) & "                                                ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control439
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112536, 245, False})
        Return __ctrl
    End Function

End Class
End Namespace
