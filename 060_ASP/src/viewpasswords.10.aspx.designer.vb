Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    
    Public Sub __DataBinding__control395(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.LinkButton
        target = CType(sender,System.Web.UI.WebControls.LinkButton)
        container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Attributes("hiddenValues") = Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}",Eval("PasswordID"),Eval("Title").ToString,"",Me.MaskPassword(Eval("GenericField7").ToString),Me.GetPasswordStrengthText2(Eval("GenericField7").ToString),System.Web.HttpUtility.HtmlEncode(Eval("Username").ToString),System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString)),System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = IIf(DataBinder.Eval(container.DataItem,"GenericField7").ToString = "","false","true")
    End Sub

    '''<summary>
    '''__BuildControl__control397 builds the control tree for __control397.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control397() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        Dim __output As System.Web.UI.DataBoundLiteralControl
        
        __ctrl = New System.Web.UI.DataBoundLiteralControl(4,3)
        __parser = __ctrl
        
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""multiple"" id='")
        __ctrl.SetStaticString(2, "' commandargument=""")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control397
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 100109, 599, false)
        
        __output = __ctrl
        
        Return __output
    End Function
    
    Public Sub __DataBind__control397(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(IIf(DataBinder.Eval(container.DataItem,"GenericField7").ToString = "","none","block"),System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Convert.ToString(cs_lib.XOREncryption("9119",Eval("GenericField7").ToString),System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(2, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}","GenericField7Password",System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString),System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString),Eval("PasswordID"),System.Web.HttpUtility.HtmlEncode(Eval("Username").ToString)),System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control393 builds the control tree for __control393.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control393(ByVal __ctrl as System.Web.UI.Control) 
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control394
        __parser.AddParsedSubObject(__ctrl1)
        
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton
        __ctrl2 = Me.__BuildControl__control395
        __parser.AddParsedSubObject(__ctrl2)
        
        Dim __ctrl3 As System.Web.UI.DataBoundLiteralControl
        __ctrl3 = Me.__BuildControl__control397
        __parser.AddParsedSubObject(__ctrl3)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control392 builds the control tree for __control392.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control392() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        Dim __parser As System.Web.UI.IParserAccessor
        
        Dim __output As Telerik.Web.UI.GridTemplateColumn
        
        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __parser = __ctrl
        
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control393), Nothing)
        __ctrl.DataField = "GenericField7"
        __ctrl.UniqueName = "GenericField7Password"
        __ctrl.SortExpression = "GenericField7"
        __ctrl.HeaderText = "Field 7"
        __ctrl.DataType = GetType(System.String)
        __ctrl.AutoPostBackOnFilter = true
        __output = __ctrl
        
        Return __output
    End Function
    
    '''<summary>
    '''__BuildControl__control398 builds the control tree for __control398.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control398() As Telerik.Web.UI.GridDateTimeColumn
        Dim __ctrl As Telerik.Web.UI.GridDateTimeColumn
        Dim __parser As System.Web.UI.IParserAccessor
        
        Dim __output As Telerik.Web.UI.GridDateTimeColumn
        
        __ctrl = New Telerik.Web.UI.GridDateTimeColumn
        __parser = __ctrl
        
        __ctrl.DataField = "GenericField7"
        __ctrl.UniqueName = "GenericField7Date"
        __ctrl.SortExpression = "GenericField7"
        __ctrl.HeaderText = "Field 7"
        __ctrl.DataType = GetType(System.DateTime)
        __ctrl.ConvertEmptyStringToNull = true
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(110,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = true
        __output = __ctrl
        
        Return __output
    End Function
    
    '''<summary>
    '''__BuildControl__control401 builds the control tree for __control401.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control401() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        Dim __output As System.Web.UI.DataBoundLiteralControl
        
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2,1)
        __parser = __ctrl
        
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.SetStaticString(1, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control401
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 101651, 195, false)
        
        __output = __ctrl
        
        Return __output
    End Function
    
    Public Sub __DataBind__control401(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(IIf(DataBinder.Eval(container.DataItem,"GenericField8").ToString = "","&nbsp;",System.Web.HttpUtility.HtmlEncode(Eval("GenericField8").ToString)),System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control400 builds the control tree for __control400.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control400(ByVal __ctrl as System.Web.UI.Control) 
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        
        Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl
        __ctrl2 = Me.__BuildControl__control401
        __parser.AddParsedSubObject(__ctrl2)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control399 builds the control tree for __control399.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control399() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        Dim __parser As System.Web.UI.IParserAccessor
        
        Dim __output As Telerik.Web.UI.GridTemplateColumn
        
        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __parser = __ctrl
        
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control400), Nothing)
        __ctrl.DataField = "GenericField8"
        __ctrl.UniqueName = "GenericField8"
        __ctrl.SortExpression = "GenericField8"
        __ctrl.HeaderText = "Field 8"
        __ctrl.DataType = GetType(System.String)
        __ctrl.AutoPostBackOnFilter = true
        __output = __ctrl
        
        Return __output
    End Function
    
    '''<summary>
    '''__BuildControl__control404 builds the control tree for __control404.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control404() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        
        Dim __output As System.Web.UI.LiteralControl
        
        __ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 102260, 46, true)
        
        __output = __ctrl
        
        Return __output
    End Function
    
    '''<summary>
    '''__BuildControl__control406 builds the control tree for __control406.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control406() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        
        Dim __output As System.Web.UI.DataBoundLiteralControl
        
        __ctrl = New System.Web.UI.DataBoundLiteralControl(1,1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control406
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 103053, 51, false)
        
        __output = __ctrl
        
        Return __output
    End Function
    
    Public Sub __DataBind__control406(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(Me.MaskPassword(Eval("GenericField8").ToString),System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control405 builds the control tree for __control405.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control405() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        Dim __parser As System.Web.UI.IParserAccessor
        
        Dim __output As System.Web.UI.WebControls.LinkButton
        
        __ctrl = New System.Web.UI.WebControls.LinkButton
        __parser = __ctrl
        
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MaskedGenericField8Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        __ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
        
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control406
        __parser.AddParsedSubObject(__ctrl1)
        
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control405
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 102306, 815, false)
        
        __output = __ctrl
        
        Return __output
    End Function
    
    Public Sub __DataBinding__control405(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.LinkButton
        target = CType(sender,System.Web.UI.WebControls.LinkButton)
        container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Attributes("hiddenValues") = Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}",Eval("PasswordID"),Eval("Title").ToString,"",Me.MaskPassword(Eval("GenericField8").ToString),Me.GetPasswordStrengthText2(Eval("GenericField8").ToString),System.Web.HttpUtility.HtmlEncode(Eval("Username").ToString),System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString)),System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = IIf(DataBinder.Eval(container.DataItem,"GenericField8").ToString = "","false","true")
    End Sub
    
    '''<summary>
    '''__BuildControl__control407 builds the control tree for __control407.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control407() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        Dim __output As System.Web.UI.DataBoundLiteralControl
        
        __ctrl = New System.Web.UI.DataBoundLiteralControl(4,3)
        __parser = __ctrl
        
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""multiple"" id='")
        __ctrl.SetStaticString(2, "' commandargument=""")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control407
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 103121, 599, false)
        
        __output = __ctrl
        
        Return __output
    End Function
    
    Public Sub __DataBind__control407(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(IIf(DataBinder.Eval(container.DataItem,"GenericField8").ToString = "","none","block"),System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Convert.ToString(cs_lib.XOREncryption("9119",Eval("GenericField8").ToString),System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(2, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}","GenericField8Password",System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString),System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString),Eval("PasswordID"),System.Web.HttpUtility.HtmlEncode(Eval("Username").ToString)),System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control403 builds the control tree for __control403.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control403(ByVal __ctrl as System.Web.UI.Control) 
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control404
        __parser.AddParsedSubObject(__ctrl1)
        
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton
        __ctrl2 = Me.__BuildControl__control405
        __parser.AddParsedSubObject(__ctrl2)
        
        Dim __ctrl3 As System.Web.UI.DataBoundLiteralControl
        __ctrl3 = Me.__BuildControl__control407
        __parser.AddParsedSubObject(__ctrl3)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control402 builds the control tree for __control402.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control402() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        Dim __parser As System.Web.UI.IParserAccessor
        
        Dim __output As Telerik.Web.UI.GridTemplateColumn
        
        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __parser = __ctrl
        
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control403), Nothing)
        __ctrl.DataField = "GenericField8"
        __ctrl.UniqueName = "GenericField8Password"
        __ctrl.SortExpression = "GenericField8"
        __ctrl.HeaderText = "Field 8"
        __ctrl.DataType = GetType(System.String)
        __ctrl.AutoPostBackOnFilter = true
        __output = __ctrl
        
        Return __output
    End Function
    
    '''<summary>
    '''__BuildControl__control408 builds the control tree for __control408.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control408() As Telerik.Web.UI.GridDateTimeColumn
        Dim __ctrl As Telerik.Web.UI.GridDateTimeColumn
        Dim __parser As System.Web.UI.IParserAccessor
        
        Dim __output As Telerik.Web.UI.GridDateTimeColumn
        
        __ctrl = New Telerik.Web.UI.GridDateTimeColumn
        __parser = __ctrl
        
        __ctrl.DataField = "GenericField8"
        __ctrl.UniqueName = "GenericField8Date"
        __ctrl.SortExpression = "GenericField8"
        __ctrl.HeaderText = "Field 8"
        __ctrl.DataType = GetType(System.DateTime)
        __ctrl.ConvertEmptyStringToNull = true
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(110,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = true
        __output = __ctrl
        
        Return __output
    End Function
    
    '''<summary>
    '''__BuildControl__control411 builds the control tree for __control411.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control411() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        Dim __output As System.Web.UI.DataBoundLiteralControl
        
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2,1)
        __parser = __ctrl
        
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.SetStaticString(1, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control411
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 104663, 195, false)
        
        __output = __ctrl
        
        Return __output
    End Function
    
    Public Sub __DataBind__control411(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(IIf(DataBinder.Eval(container.DataItem,"GenericField9").ToString = "","&nbsp;",System.Web.HttpUtility.HtmlEncode(Eval("GenericField9").ToString)),System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control410 builds the control tree for __control410.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control410(ByVal __ctrl as System.Web.UI.Control) 
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        
        Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl
        __ctrl2 = Me.__BuildControl__control411
        __parser.AddParsedSubObject(__ctrl2)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control409 builds the control tree for __control409.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control409() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        Dim __parser As System.Web.UI.IParserAccessor
        
        Dim __output As Telerik.Web.UI.GridTemplateColumn
        
        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __parser = __ctrl
        
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control410), Nothing)
        __ctrl.DataField = "GenericField9"
        __ctrl.UniqueName = "GenericField9"
        __ctrl.SortExpression = "GenericField9"
        __ctrl.HeaderText = "Field 9"
        __ctrl.DataType = GetType(System.String)
        __ctrl.AutoPostBackOnFilter = true
        __output = __ctrl
        
        Return __output
    End Function
    
    '''<summary>
    '''__BuildControl__control414 builds the control tree for __control414.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control414() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        
        Dim __output As System.Web.UI.LiteralControl
        
        __ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 105272, 46, true)
        
        __output = __ctrl
        
        Return __output
    End Function
    
    '''<summary>
    '''__BuildControl__control416 builds the control tree for __control416.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control416() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        
        Dim __output As System.Web.UI.DataBoundLiteralControl
        
        __ctrl = New System.Web.UI.DataBoundLiteralControl(1,1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control416
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 106065, 51, false)
        
        __output = __ctrl
        
        Return __output
    End Function
    
    Public Sub __DataBind__control416(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(Me.MaskPassword(Eval("GenericField9").ToString),System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control415 builds the control tree for __control415.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control415() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        Dim __parser As System.Web.UI.IParserAccessor
        
        Dim __output As System.Web.UI.WebControls.LinkButton
        
        __ctrl = New System.Web.UI.WebControls.LinkButton
        __parser = __ctrl
        
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MaskedGenericField9Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        __ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
        
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control416
        __parser.AddParsedSubObject(__ctrl1)
        
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control415
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 105318, 815, false)
        
        __output = __ctrl
        
        Return __output
    End Function
    
    Public Sub __DataBinding__control415(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.LinkButton
        target = CType(sender,System.Web.UI.WebControls.LinkButton)
        container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Attributes("hiddenValues") = Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}",Eval("PasswordID"),Eval("Title").ToString,"",Me.MaskPassword(Eval("GenericField9").ToString),Me.GetPasswordStrengthText2(Eval("GenericField9").ToString),System.Web.HttpUtility.HtmlEncode(Eval("Username").ToString),System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString)),System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = IIf(DataBinder.Eval(container.DataItem,"GenericField9").ToString = "","false","true")
    End Sub
    
End Class
End Namespace
