Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''Control __BuildControl__control354.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control354() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87194, 46, true})


        __BuildControl__control354 = ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control356.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control356() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)


        AddHandler ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control356)


        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87986, 51, false})


        __BuildControl__control356 = ctrl
    End Function

    Public Sub __DataBind__control356(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ctrl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim BindingContainer As Telerik.Web.UI.GridItem
        BindingContainer = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        ctrl.SetDataBoundString(0, Convert.ToString(MaskPassword(Me.Eval("GenericField3").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Control __BuildControl__control355.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control355() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(CType(Me, Global.System.Web.UI.Page))
        ctrl.ID = "MaskedGenericField3Button"
        ctrl.CssClass = "wordwrap"
        ctrl.ToolTip = "Click to Show or Hide Password"
        ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")

        Dim __ctrl As System.Web.UI.Control

        __ctrl = __BuildControl__control356()

        CType(ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        AddHandler ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control355)


        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87240, 814, false})


        __BuildControl__control355 = ctrl
    End Function

    Public Sub __DataBinding__control355(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = CType(sender, Global.System.Web.UI.WebControls.LinkButton)

        Dim BindingContainer As Telerik.Web.UI.GridItem
        BindingContainer = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), Eval("Title").ToString(), "", MaskPassword(Eval("GenericField3").ToString()), GetPasswordStrengthText2(Eval("GenericField3").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Username").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        ctrl.Visible = IIf(DataBinder.Eval(BindingContainer.DataItem, "GenericField3").ToString = "", "false", "true")
    End Sub

    '''<summary>
    '''Control __BuildControl__control357.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control357() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(4, 3)
        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        ctrl.SetStaticString(1, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""multiple"" id='")
        ctrl.SetStaticString(2, "' commandargument=""")
        ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        AddHandler ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control357)


        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88054, 599, false})


        __BuildControl__control357 = ctrl
    End Function

    Public Sub __DataBind__control357(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ctrl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim BindingContainer As Telerik.Web.UI.GridItem
        BindingContainer = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        ctrl.SetDataBoundString(0, Convert.ToString(IIf(DataBinder.Eval(BindingContainer.DataItem, "GenericField3").ToString = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        ctrl.SetDataBoundString(1, Convert.ToString(Global.cs_lib.XOREncryption("9119", Eval("GenericField3").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        ctrl.SetDataBoundString(2, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField3Password", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Username").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Control __BuildControl__control353.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control353(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control354()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton
        __ctrl2 = Me.__BuildControl__control355()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.DataBoundLiteralControl
        __ctrl3 = Me.__BuildControl__control357()
        __parser.AddParsedSubObject(__ctrl3)

    End Sub

    '''<summary>
    '''Control __BuildControl__control352.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control352() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn

        ctrl = New Telerik.Web.UI.GridTemplateColumn()
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control353), Nothing)

        ctrl.DataField = "GenericField3"
        ctrl.UniqueName = "GenericField3Password"
        ctrl.SortExpression = "GenericField3"
        ctrl.HeaderText = "Field 3"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = true


        __BuildControl__control352 = ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control358.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control358() As Telerik.Web.UI.GridDateTimeColumn
        Dim ctrl As Telerik.Web.UI.GridDateTimeColumn

        ctrl = New Telerik.Web.UI.GridDateTimeColumn()

        ctrl.DataField = "GenericField3"
        ctrl.UniqueName = "GenericField3Date"
        ctrl.SortExpression = "GenericField3"
        ctrl.HeaderText = "Field 3"
        ctrl.DataType = GetType(Date)
        ctrl.ConvertEmptyStringToNull = true
        ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(110, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBackOnFilter = true


        __BuildControl__control358 = ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control361.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control361() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        ctrl.SetStaticString(1, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        AddHandler ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control361)


        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 89596, 195, false})


        __BuildControl__control361 = ctrl
    End Function

    Public Sub __DataBind__control361(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ctrl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim BindingContainer As Telerik.Web.UI.GridItem
        BindingContainer = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        ctrl.SetDataBoundString(0, Convert.ToString(IIf(DataBinder.Eval(BindingContainer.DataItem, "GenericField4").ToString = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("GenericField4").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Control __BuildControl__control360.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control360(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control361()
        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    '''<summary>
    '''Control __BuildControl__control359.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control359() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn

        ctrl = New Telerik.Web.UI.GridTemplateColumn()
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control360), Nothing)

        ctrl.DataField = "GenericField4"
        ctrl.UniqueName = "GenericField4"
        ctrl.SortExpression = "GenericField4"
        ctrl.HeaderText = "Field 4"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = true


        __BuildControl__control359 = ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control364.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control364() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90205, 46, true})


        __BuildControl__control364 = ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control366.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control366() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)


        AddHandler ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control366)


        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90998, 51, false})


        __BuildControl__control366 = ctrl
    End Function

    Public Sub __DataBind__control366(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ctrl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim BindingContainer As Telerik.Web.UI.GridItem
        BindingContainer = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        ctrl.SetDataBoundString(0, Convert.ToString(MaskPassword(Me.Eval("GenericField4").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Control __BuildControl__control365.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control365() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(CType(Me, Global.System.Web.UI.Page))
        ctrl.ID = "MaskedGenericField4Button"
        ctrl.CssClass = "wordwrap"
        ctrl.ToolTip = "Click to Show or Hide Password"
        ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")

        Dim __ctrl As System.Web.UI.Control

        __ctrl = __BuildControl__control366()

        CType(ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        AddHandler ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control365)


        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90251, 815, false})


        __BuildControl__control365 = ctrl
    End Function

    Public Sub __DataBinding__control365(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = CType(sender, Global.System.Web.UI.WebControls.LinkButton)

        Dim BindingContainer As Telerik.Web.UI.GridItem
        BindingContainer = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), Eval("Title").ToString(), "", MaskPassword(Eval("GenericField4").ToString()), GetPasswordStrengthText2(Eval("GenericField4").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Username").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        ctrl.Visible = IIf(DataBinder.Eval(BindingContainer.DataItem, "GenericField4").ToString = "", "false", "true")
    End Sub

    '''<summary>
    '''Control __BuildControl__control367.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control367() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(4, 3)
        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        ctrl.SetStaticString(1, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""multiple"" id='")
        ctrl.SetStaticString(2, "' commandargument=""")
        ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        AddHandler ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control367)


        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 91066, 599, false})


        __BuildControl__control367 = ctrl
    End Function

    Public Sub __DataBind__control367(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ctrl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim BindingContainer As Telerik.Web.UI.GridItem
        BindingContainer = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        ctrl.SetDataBoundString(0, Convert.ToString(IIf(DataBinder.Eval(BindingContainer.DataItem, "GenericField4").ToString = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        ctrl.SetDataBoundString(1, Convert.ToString(Global.cs_lib.XOREncryption("9119", Eval("GenericField4").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        ctrl.SetDataBoundString(2, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField4Password", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Username").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Control __BuildControl__control363.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control363(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control364()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton
        __ctrl2 = Me.__BuildControl__control365()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.DataBoundLiteralControl
        __ctrl3 = Me.__BuildControl__control367()
        __parser.AddParsedSubObject(__ctrl3)

    End Sub

    '''<summary>
    '''Control __BuildControl__control362.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control362() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn

        ctrl = New Telerik.Web.UI.GridTemplateColumn()
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control363), Nothing)

        ctrl.DataField = "GenericField4"
        ctrl.UniqueName = "GenericField4Password"
        ctrl.SortExpression = "GenericField4"
        ctrl.HeaderText = "Field 4"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = true


        __BuildControl__control362 = ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control368.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control368() As Telerik.Web.UI.GridDateTimeColumn
        Dim ctrl As Telerik.Web.UI.GridDateTimeColumn

        ctrl = New Telerik.Web.UI.GridDateTimeColumn()

        ctrl.DataField = "GenericField4"
        ctrl.UniqueName = "GenericField4Date"
        ctrl.SortExpression = "GenericField4"
        ctrl.HeaderText = "Field 4"
        ctrl.DataType = GetType(Date)
        ctrl.ConvertEmptyStringToNull = true
        ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(110, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBackOnFilter = true


        __BuildControl__control368 = ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control371.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control371() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        ctrl.SetStaticString(1, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        AddHandler ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control371)


        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 92608, 195, false})


        __BuildControl__control371 = ctrl
    End Function

    Public Sub __DataBind__control371(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ctrl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim BindingContainer As Telerik.Web.UI.GridItem
        BindingContainer = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        ctrl.SetDataBoundString(0, Convert.ToString(IIf(DataBinder.Eval(BindingContainer.DataItem, "GenericField5").ToString = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("GenericField5").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Control __BuildControl__control370.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control370(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control371()
        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    '''<summary>
    '''Control __BuildControl__control369.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control369() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn

        ctrl = New Telerik.Web.UI.GridTemplateColumn()
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control370), Nothing)

        ctrl.DataField = "GenericField5"
        ctrl.UniqueName = "GenericField5"
        ctrl.SortExpression = "GenericField5"
        ctrl.HeaderText = "Field 5"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = true


        __BuildControl__control369 = ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control374.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control374() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93217, 46, true})


        __BuildControl__control374 = ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control376.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control376() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)


        AddHandler ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control376)


        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 94010, 51, false})


        __BuildControl__control376 = ctrl
    End Function

    Public Sub __DataBind__control376(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ctrl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim BindingContainer As Telerik.Web.UI.GridItem
        BindingContainer = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        ctrl.SetDataBoundString(0, Convert.ToString(MaskPassword(Me.Eval("GenericField5").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

End Class
End Namespace
