Imports System.Web
Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__DataBind__control331 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control331(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Target As System.Web.UI.DataBoundLiteralControl


        Target = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim BindingContainer As Telerik.Web.UI.GridItem

        BindingContainer = CType(Target.BindingContainer, Telerik.Web.UI.GridItem)

        Target.SetDataBoundString(0, System.Convert.ToString(IIf(DataBinder.Eval(BindingContainer.DataItem, "GenericField1").ToString = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField1").ToString)), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control330 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control330(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)


        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl


        __ctrl1 = Me.__BuildControl__control331
        __parser.AddParsedSubObject(__ctrl1)


    End Sub

    '''<summary>
    '''__BuildControl__control329 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control329() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn


        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control330), Nothing)
        __ctrl.DataField = "GenericField1"
        __ctrl.UniqueName = "GenericField1"
        __ctrl.SortExpression = "GenericField1"
        __ctrl.HeaderText = "Field 1"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control334 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control334() As System.Web.UI.LiteralControl


        Dim __ctrl1 As New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")

        __ctrl1.TemplateControl = Me

        Me.__PageInspector_SetTraceData(__ctrl1, Nothing, 81027, 46, True)

        Return __ctrl1
    End Function

    '''<summary>
    '''__BuildControl__control336 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control336() As System.Web.UI.DataBoundLiteralControl


        Dim __ctrl1 As New System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler __ctrl1.DataBinding, AddressOf Me.__DataBind__control336


        Me.__PageInspector_SetTraceData(__ctrl1, Nothing, 81820, 51, False)

        Return __ctrl1
    End Function

    '''<summary>
    '''__DataBind__control336 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control336(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Target As System.Web.UI.DataBoundLiteralControl


        Target = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim BindingContainer As Telerik.Web.UI.GridItem

        BindingContainer = CType(Target.BindingContainer, Telerik.Web.UI.GridItem)

        Target.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Eval("GenericField1").ToString()), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control335 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control335() As System.Web.UI.WebControls.LinkButton


        Dim __ctrl1 As New System.Web.UI.WebControls.LinkButton

        __ctrl1.TemplateControl = Me
        __ctrl1.ApplyStyleSheetSkin(Me.Page)
        __ctrl1.ID = "MaskedGenericField1Button"
        __ctrl1.CssClass = "wordwrap"
        __ctrl1.ToolTip = "Click to Show or Hide Password"
        __ctrl1.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl1, System.Web.UI.IParserAccessor)


        Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl


        __ctrl2 = Me.__BuildControl__control336
        __parser.AddParsedSubObject(__ctrl2)

        AddHandler __ctrl1.DataBinding, AddressOf Me.__DataBinding__control335


        Me.__PageInspector_SetTraceData(__ctrl1, Nothing, 81073, 815, False)

        Return __ctrl1
    End Function

    '''<summary>
    '''__DataBinding__control335 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control335(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Target As System.Web.UI.WebControls.LinkButton


        Target = CType(sender, System.Web.UI.WebControls.LinkButton)

        Dim BindingContainer As Telerik.Web.UI.GridItem

        BindingContainer = CType(Target.BindingContainer, Telerik.Web.UI.GridItem)


        CType(Target, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), Eval("Title").ToString, "", MaskPassword(Eval("GenericField1").ToString), GetPasswordStrengthText2(Eval("GenericField1").ToString), HttpUtility.HtmlEncode(Eval("Username").ToString), HttpUtility.HtmlEncode(Eval("Description").ToString)), System.Globalization.CultureInfo.CurrentCulture))

        Target.Visible = CBool(IIf(DataBinder.Eval(BindingContainer.DataItem, "GenericField1").ToString = "", "false", "true"))

    End Sub

    '''<summary>
    '''__BuildControl__control337 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control337() As System.Web.UI.DataBoundLiteralControl


        Dim __ctrl1 As New System.Web.UI.DataBoundLiteralControl(4, 3)

        __ctrl1.TemplateControl = Me
        __ctrl1.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl1.SetStaticString(1, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""multiple"" id='")
        __ctrl1.SetStaticString(2, "' commandargument=""")
        __ctrl1.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        AddHandler __ctrl1.DataBinding, AddressOf Me.__DataBind__control337


        Me.__PageInspector_SetTraceData(__ctrl1, Nothing, 81888, 599, False)

        Return __ctrl1
    End Function

    '''<summary>
    '''__DataBind__control337 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control337(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Target As System.Web.UI.DataBoundLiteralControl


        Target = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim BindingContainer As Telerik.Web.UI.GridItem

        BindingContainer = CType(Target.BindingContainer, Telerik.Web.UI.GridItem)


        Target.SetDataBoundString(0, System.Convert.ToString(IIf(DataBinder.Eval(BindingContainer.DataItem, "GenericField1").ToString = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))

        Target.SetDataBoundString(1, System.Convert.ToString(Global.cs_lib.XOREncryption("9119", Eval("GenericField1").ToString), System.Globalization.CultureInfo.CurrentCulture))

        Target.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField1Password", HttpUtility.HtmlEncode(Eval("Title").ToString), HttpUtility.HtmlEncode(Eval("Description").ToString), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Username").ToString)), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control333 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control333(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)


        Dim __ctrl1 As System.Web.UI.LiteralControl
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton
        Dim __ctrl3 As System.Web.UI.DataBoundLiteralControl


        __ctrl1 = Me.__BuildControl__control334
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control335
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control337
        __parser.AddParsedSubObject(__ctrl3)


    End Sub

    '''<summary>
    '''__BuildControl__control332 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control332() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn


        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control333), Nothing)
        __ctrl.DataField = "GenericField1"
        __ctrl.UniqueName = "GenericField1Password"
        __ctrl.SortExpression = "GenericField1"
        __ctrl.HeaderText = "Field 1"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control338 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control338() As Telerik.Web.UI.GridDateTimeColumn

        Dim __ctrl As New Telerik.Web.UI.GridDateTimeColumn


        __ctrl.DataField = "GenericField1"
        __ctrl.UniqueName = "GenericField1Date"
        __ctrl.SortExpression = "GenericField1"
        __ctrl.HeaderText = "Field 1"
        __ctrl.DataType = GetType(System.DateTime)
        __ctrl.ConvertEmptyStringToNull = True
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(110.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = True


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control341 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control341() As System.Web.UI.DataBoundLiteralControl


        Dim __ctrl1 As New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl1.TemplateControl = Me
        __ctrl1.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl1.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        AddHandler __ctrl1.DataBinding, AddressOf Me.__DataBind__control341


        Me.__PageInspector_SetTraceData(__ctrl1, Nothing, 83537, 195, False)

        Return __ctrl1
    End Function

    '''<summary>
    '''__DataBind__control341 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control341(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Target As System.Web.UI.DataBoundLiteralControl


        Target = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim BindingContainer As Telerik.Web.UI.GridItem

        BindingContainer = CType(Target.BindingContainer, Telerik.Web.UI.GridItem)

        Target.SetDataBoundString(0, System.Convert.ToString(IIf(DataBinder.Eval(BindingContainer.DataItem, "GenericField2").ToString = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField2").ToString)), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control340 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control340(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)


        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl


        __ctrl1 = Me.__BuildControl__control341
        __parser.AddParsedSubObject(__ctrl1)


    End Sub

    '''<summary>
    '''__BuildControl__control339 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control339() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn


        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control340), Nothing)
        __ctrl.DataField = "GenericField2"
        __ctrl.UniqueName = "GenericField2"
        __ctrl.SortExpression = "GenericField2"
        __ctrl.HeaderText = "Field 2"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control344 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control344() As System.Web.UI.LiteralControl


        Dim __ctrl1 As New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")

        __ctrl1.TemplateControl = Me

        Me.__PageInspector_SetTraceData(__ctrl1, Nothing, 84146, 46, True)

        Return __ctrl1
    End Function

    '''<summary>
    '''__BuildControl__control346 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control346() As System.Web.UI.DataBoundLiteralControl


        Dim __ctrl1 As New System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler __ctrl1.DataBinding, AddressOf Me.__DataBind__control346


        Me.__PageInspector_SetTraceData(__ctrl1, Nothing, 84939, 51, False)

        Return __ctrl1
    End Function

    '''<summary>
    '''__DataBind__control346 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control346(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Target As System.Web.UI.DataBoundLiteralControl


        Target = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim BindingContainer As Telerik.Web.UI.GridItem

        BindingContainer = CType(Target.BindingContainer, Telerik.Web.UI.GridItem)

        Target.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Eval("GenericField2").ToString()), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control345 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control345() As System.Web.UI.WebControls.LinkButton


        Dim __ctrl1 As New System.Web.UI.WebControls.LinkButton

        __ctrl1.TemplateControl = Me
        __ctrl1.ApplyStyleSheetSkin(Me.Page)
        __ctrl1.ID = "MaskedGenericField2Button"
        __ctrl1.CssClass = "wordwrap"
        __ctrl1.ToolTip = "Click to Show or Hide Password"
        __ctrl1.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl1, System.Web.UI.IParserAccessor)


        Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl


        __ctrl2 = Me.__BuildControl__control346
        __parser.AddParsedSubObject(__ctrl2)

        AddHandler __ctrl1.DataBinding, AddressOf Me.__DataBinding__control345


        Me.__PageInspector_SetTraceData(__ctrl1, Nothing, 84192, 815, False)

        Return __ctrl1
    End Function

    '''<summary>
    '''__DataBinding__control345 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control345(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Target As System.Web.UI.WebControls.LinkButton


        Target = CType(sender, System.Web.UI.WebControls.LinkButton)

        Dim BindingContainer As Telerik.Web.UI.GridItem

        BindingContainer = CType(Target.BindingContainer, Telerik.Web.UI.GridItem)


        CType(Target, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), Eval("Title").ToString, "", MaskPassword(Eval("GenericField2").ToString), GetPasswordStrengthText2(Eval("GenericField2").ToString), HttpUtility.HtmlEncode(Eval("Username").ToString), HttpUtility.HtmlEncode(Eval("Description").ToString)), System.Globalization.CultureInfo.CurrentCulture))

        Target.Visible = CBool(IIf(DataBinder.Eval(BindingContainer.DataItem, "GenericField2").ToString = "", "false", "true"))

    End Sub

    '''<summary>
    '''__BuildControl__control347 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control347() As System.Web.UI.DataBoundLiteralControl


        Dim __ctrl1 As New System.Web.UI.DataBoundLiteralControl(4, 3)

        __ctrl1.TemplateControl = Me
        __ctrl1.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl1.SetStaticString(1, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""multiple"" id='")
        __ctrl1.SetStaticString(2, "' commandargument=""")
        __ctrl1.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        AddHandler __ctrl1.DataBinding, AddressOf Me.__DataBind__control347


        Me.__PageInspector_SetTraceData(__ctrl1, Nothing, 85007, 599, False)

        Return __ctrl1
    End Function

    '''<summary>
    '''__DataBind__control347 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control347(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Target As System.Web.UI.DataBoundLiteralControl


        Target = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim BindingContainer As Telerik.Web.UI.GridItem

        BindingContainer = CType(Target.BindingContainer, Telerik.Web.UI.GridItem)


        Target.SetDataBoundString(0, System.Convert.ToString(IIf(DataBinder.Eval(BindingContainer.DataItem, "GenericField2").ToString = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))

        Target.SetDataBoundString(1, System.Convert.ToString(Global.cs_lib.XOREncryption("9119", Eval("GenericField2").ToString), System.Globalization.CultureInfo.CurrentCulture))

        Target.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField2Password", HttpUtility.HtmlEncode(Eval("Title").ToString), HttpUtility.HtmlEncode(Eval("Description").ToString), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Username").ToString)), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control343 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control343(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)


        Dim __ctrl1 As System.Web.UI.LiteralControl
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton
        Dim __ctrl3 As System.Web.UI.DataBoundLiteralControl


        __ctrl1 = Me.__BuildControl__control344
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control345
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control347
        __parser.AddParsedSubObject(__ctrl3)


    End Sub

    '''<summary>
    '''__BuildControl__control342 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control342() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn


        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control343), Nothing)
        __ctrl.DataField = "GenericField2"
        __ctrl.UniqueName = "GenericField2Password"
        __ctrl.SortExpression = "GenericField2"
        __ctrl.HeaderText = "Field 2"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control348 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control348() As Telerik.Web.UI.GridDateTimeColumn

        Dim __ctrl As New Telerik.Web.UI.GridDateTimeColumn


        __ctrl.DataField = "GenericField2"
        __ctrl.UniqueName = "GenericField2Date"
        __ctrl.SortExpression = "GenericField2"
        __ctrl.HeaderText = "Field 2"
        __ctrl.DataType = GetType(System.DateTime)
        __ctrl.ConvertEmptyStringToNull = True
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(110.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = True


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control351 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control351() As System.Web.UI.DataBoundLiteralControl


        Dim __ctrl1 As New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl1.TemplateControl = Me
        __ctrl1.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl1.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        AddHandler __ctrl1.DataBinding, AddressOf Me.__DataBind__control351


        Me.__PageInspector_SetTraceData(__ctrl1, Nothing, 86585, 195, False)

        Return __ctrl1
    End Function

    '''<summary>
    '''__DataBind__control351 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control351(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Target As System.Web.UI.DataBoundLiteralControl


        Target = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim BindingContainer As Telerik.Web.UI.GridItem

        BindingContainer = CType(Target.BindingContainer, Telerik.Web.UI.GridItem)

        Target.SetDataBoundString(0, System.Convert.ToString(IIf(DataBinder.Eval(BindingContainer.DataItem, "GenericField3").ToString = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField3").ToString)), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control350 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control350(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)


        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl


        __ctrl1 = Me.__BuildControl__control351
        __parser.AddParsedSubObject(__ctrl1)


    End Sub

    '''<summary>
    '''__BuildControl__control349 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control349() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn


        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control350), Nothing)
        __ctrl.DataField = "GenericField3"
        __ctrl.UniqueName = "GenericField3"
        __ctrl.SortExpression = "GenericField3"
        __ctrl.HeaderText = "Field 3"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True

        Return __ctrl
    End Function
End Class
End Namespace
