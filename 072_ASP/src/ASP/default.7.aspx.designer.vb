Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    Public Sub __DataBinding__control235(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton = CType(sender, Global.System.Web.UI.WebControls.ImageButton)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Global.Telerik.Web.UI.GridItem)

        __ctrl.ImageUrl = Global.System.Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "IndividualPermissions").ToString = "0", "~/images/spacer.gif", "~/images/useraccount_12x12.png"), Global.System.Globalization.CultureInfo.CurrentCulture)

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Me.Eval("PasswordList"), Me.Eval("PasswordID"), Me.Eval("Title"), Me.Eval("PasswordListID")), Global.System.Globalization.CultureInfo.CurrentCulture))

        __ctrl.Visible = CBool(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "IndividualPermissions").ToString = "0", "false", "true"))

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control224(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Image
        __ctrl1 = Me.__BuildControl__control225()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        " & vbCrLf & _
                    "                                "))

        Dim __ctrl2 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl2 = Me.__BuildControl__control226()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                " & vbCrLf & _
                    "                                "))

        Dim __ctrl3 As Global.System.Web.UI.WebControls.Image
        __ctrl3 = Me.__BuildControl__control228()
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl4 As Global.Telerik.Web.UI.RadToolTip
        __ctrl4 = Me.__BuildControl__control229()
        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            " & vbCrLf & _
                    "                                "))

        Dim __ctrl5 As Global.System.Web.UI.WebControls.Image
        __ctrl5 = Me.__BuildControl__control231()
        __parser.AddParsedSubObject(__ctrl5)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            " & vbCrLf & _
                    "                                "))

        Dim __ctrl6 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl6 = Me.__BuildControl__control232()
        __parser.AddParsedSubObject(__ctrl6)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl7 As Global.Telerik.Web.UI.RadToolTip
        __ctrl7 = Me.__BuildControl__control233()
        __parser.AddParsedSubObject(__ctrl7)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            " & vbCrLf & _
                    "                                "))

        Dim __ctrl8 As Global.System.Web.UI.WebControls.Image
        __ctrl8 = Me.__BuildControl__control234()
        __parser.AddParsedSubObject(__ctrl8)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("                                            " & vbCrLf & _
                    "                                " & vbCrLf & _
                    "                                "))

        Dim __ctrl9 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl9 = Me.__BuildControl__control235()
        __parser.AddParsedSubObject(__ctrl9)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("                                            " & vbCrLf & _
                    "                                              " & vbCrLf & _
                    "                            "))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control223() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control224), Nothing)

        __ctrl.UniqueName = "Title"

        __ctrl.DataField = "Title"

        __ctrl.SortExpression = "Title"

        __ctrl.HeaderText = "Title"

        __ctrl.DataType = GetType(String)

        __ctrl.AutoPostBackOnFilter = True

        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left

        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control239() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New Global.System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.SetStaticString(0, vbCrLf & "                                <div style=""margin-right: 16px; float: left;"">" & vbCrLf & _
                "                                    ")

        __ctrl.SetStaticString(1, vbCrLf & "                                </div>" & vbCrLf & vbCrLf & _
                "                                ")

        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBind__control239)

        Return __ctrl

    End Function

    Public Sub __DataBind__control239(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Global.Telerik.Web.UI.GridItem)

        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "UserName").ToString = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString)), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control241() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

        __ctrl.SetStaticString(0, vbCrLf & "                                    <div class=""multiple"" style=""margin-top: 2p" & _
                "x;"" id=""")

        __ctrl.SetStaticString(1, """ commandargument=""")

        __ctrl.SetStaticString(2, """ title=""Copy UserName to clipboard"">")

        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBind__control241)

        Return __ctrl

    End Function

    Public Sub __DataBind__control241(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Global.Telerik.Web.UI.GridItem)

        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(cs_lib.XOREncryption("9119", Me.Eval("UserName").ToString), Global.System.Globalization.CultureInfo.CurrentCulture))

        __ctrl.SetDataBoundString(1, Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", "UserName", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(CStr(Me.Eval("PasswordList"))), Me.Eval("PasswordListID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString)), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control240 builds the sub-tree of controls contained
    '''by the div control with id 'd_clip_container'.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control240() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl.ID = "d_clip_container"

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control241()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBinding__control240)

        Return __ctrl

    End Function

    Public Sub __DataBinding__control240(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = CType(sender, Global.System.Web.UI.HtmlControls.HtmlGenericControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Global.Telerik.Web.UI.GridItem)

        __ctrl.Visible = CBool(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "UserName").ToString = "", "false", "true"))

    End Sub

    '''<summary>
    '''__BuildControl__control238 builds the sub-tree of controls contained
    '''by the div control with id 'UsernameWrapper1'.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control238() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl.TemplateControl = Me

        __ctrl.ID = "UsernameWrapper1"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control239()
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

        __ctrl2 = Me.__BuildControl__control240()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control237(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl1 = Me.__BuildControl__control238()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </div>" & vbCrLf & _
                    "                            "))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control236() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control237), Nothing)

        __ctrl.UniqueName = "UserName"

        __ctrl.DataField = "UserName"

        __ctrl.SortExpression = "UserName"

        __ctrl.HeaderText = "User Name"

        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left

        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left

        __ctrl.AutoPostBackOnFilter = True

        __ctrl.Visible = False

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control244() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New Global.System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, vbCrLf & "                                ")

        __ctrl.SetStaticString(1, vbCrLf & "                                ")

        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBind__control244)

        Return __ctrl

    End Function

    Public Sub __DataBind__control244(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Global.Telerik.Web.UI.GridItem)

        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "Description").ToString Is Global.System.DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "Description").ToString = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString)), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control243(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control244()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control245(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control242() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control243), Nothing)

        __ctrl.DataField = "Description"

        __ctrl.UniqueName = "Description"

        __ctrl.SortExpression = "Description"

        __ctrl.HeaderText = "Description"

        __ctrl.DataType = GetType(String)

        __ctrl.AutoPostBackOnFilter = True

        Me.__BuildControl__control245(__ctrl.ItemStyle)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control248() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New Global.System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, vbCrLf & "                                ")

        __ctrl.SetStaticString(1, vbCrLf & "                            ")

        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBind__control248)

        Return __ctrl

    End Function

    Public Sub __DataBind__control248(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Global.Telerik.Web.UI.GridItem)

        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField1").ToString = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField1").ToString)), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control247(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control248()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control246() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control247), Nothing)

        __ctrl.DataField = "GenericField1"

        __ctrl.UniqueName = "GenericField1"

        __ctrl.SortExpression = "GenericField1"

        __ctrl.HeaderText = "Generic Field 1"

        __ctrl.DataType = GetType(String)

        __ctrl.AutoPostBackOnFilter = True

        __ctrl.Visible = False

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control251() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New Global.System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, vbCrLf & "                                ")

        __ctrl.SetStaticString(1, vbCrLf & "                            ")

        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBind__control251)

        Return __ctrl

    End Function

    Public Sub __DataBind__control251(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Global.Telerik.Web.UI.GridItem)

        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField2").ToString = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField2").ToString)), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control250(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control251()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control249() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control250), Nothing)

        __ctrl.DataField = "GenericField2"

        __ctrl.UniqueName = "GenericField2"

        __ctrl.SortExpression = "GenericField2"

        __ctrl.HeaderText = "Generic Field 2"

        __ctrl.DataType = GetType(String)

        __ctrl.AutoPostBackOnFilter = True

        __ctrl.Visible = False

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control254() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New Global.System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, vbCrLf & "                                ")

        __ctrl.SetStaticString(1, vbCrLf & "                            ")

        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBind__control254)

        Return __ctrl

    End Function

    Public Sub __DataBind__control254(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Global.Telerik.Web.UI.GridItem)

        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField3").ToString = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField3").ToString)), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control253(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control254()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control252() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control253), Nothing)

        __ctrl.DataField = "GenericField3"

        __ctrl.UniqueName = "GenericField3"

        __ctrl.SortExpression = "GenericField3"

        __ctrl.HeaderText = "Generic Field 3"

        __ctrl.DataType = GetType(String)

        __ctrl.AutoPostBackOnFilter = True

        __ctrl.Visible = False

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control257 builds the sub-tree of controls contained
    '''by the Image control with id 'AccountTypeImage'.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control257() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As New Global.System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "AccountTypeImage"

        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")

        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBinding__control257)

        Return __ctrl

    End Function

    Public Sub __DataBinding__control257(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.WebControls.Image = CType(sender, Global.System.Web.UI.WebControls.Image)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Global.Telerik.Web.UI.GridItem)

        __ctrl.ImageUrl = Global.System.Convert.ToString(IIf((System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString = ""), "~/images/spacer.gif", ("~/images/LookupImages/" & System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString)), Global.System.Globalization.CultureInfo.CurrentCulture)

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", Global.System.Convert.ToString(System.Web.UI.DataBinder.Eval(Container.DataItem, "AccountType").ToString, Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control256(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Image
        __ctrl1 = Me.__BuildControl__control257()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control255() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control256), Nothing)

        __ctrl.DataField = "AccountType"

        __ctrl.UniqueName = "AccountType"

        __ctrl.SortExpression = "AccountType"

        __ctrl.HeaderText = "Account Type"

        __ctrl.DataType = GetType(String)

        __ctrl.AutoPostBackOnFilter = True

        __ctrl.AllowFiltering = False

        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl.Visible = False

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control260() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, vbCrLf & "                                <a href=""javascript: MM_openBrWindow('")

        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")

        __ctrl.SetStaticString(2, ";"">" & vbCrLf & "                                    ")

        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBind__control260)

        Return __ctrl

    End Function

End Class
End Namespace
