Option Explicit On

Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control341 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control341() As System.Web.UI.WebControls.ImageButton
        Dim ctrl As System.Web.UI.WebControls.ImageButton

        ctrl = New System.Web.UI.WebControls.ImageButton

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DocumentButton"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.OnClientClick = "viewPasswordDocuments(this.id); return false;"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control341
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 83799, 656, False)

        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control341 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control341(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem

        Dim target As System.Web.UI.WebControls.ImageButton = CType(sender, System.Web.UI.WebControls.ImageButton)

        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "DocumentCount").ToString = "0", "~/images/spacer.gif", "~/images/document_13x13.png"), System.Globalization.CultureInfo.CurrentCulture)
        CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Me.Eval("PasswordID"), Me.Eval("Title"), Me.Eval("PasswordListID"), Me.Eval("PasswordList"), Me.Eval("LinkID"), Me.Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture))
        target.Visible = IIf(DataBinder.Eval(Container.DataItem, "DocumentCount").ToString = "0", "false", "true")

    End Sub

    '''<summary>
    '''__BuildControl__control342 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control342() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")

        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 84455, 34, True)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control344 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control344() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("Click to view documents")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 84655, 23, True)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control343 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control343() As Telerik.Web.UI.RadToolTip
        Dim ctrl As Telerik.Web.UI.RadToolTip

        ctrl = New Telerik.Web.UI.RadToolTip

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadToolTip2"
        ctrl.TargetControlID = "DocumentButton"
        ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        ctrl.Skin = "Metro"
        ctrl.AutoCloseDelay = 60000

        Dim LiteralControl1 As System.Web.UI.LiteralControl = __BuildControl__control344()

        Dim __ctrl As System.Web.UI.IParserAccessor

        __ctrl = ctrl

        __ctrl.AddParsedSubObject(LiteralControl1)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 84489, 210, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control345 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control345() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                            " & vbCrLf & "                                ")

        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 84699, 80, True)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control346 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control346() As System.Web.UI.WebControls.Image
        Dim ctrl As System.Web.UI.WebControls.Image

        ctrl = New System.Web.UI.WebControls.Image

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkedPasswordButton"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AlternateText = "This password record is linked to another Password List"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control346
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 84779, 531, False)

        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control346 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control346(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem

        Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)

        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "LinkID").ToString = "", "~/images/spacer.gif", "~/images/link.png"), System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = IIf(DataBinder.Eval(Container.DataItem, "LinkID").ToString Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "LinkID").ToString = "", "false", "true")

    End Sub

    '''<summary>
    '''__BuildControl__control347 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control347() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("                                            " & vbCrLf & "                                " & vbCrLf & "                                ")

        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 85310, 112, True)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control348 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control348() As System.Web.UI.WebControls.ImageButton
        Dim ctrl As System.Web.UI.WebControls.ImageButton

        ctrl = New System.Web.UI.WebControls.ImageButton

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IndividualPermissionsButton"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AlternateText = "Click to view Individual Permissions for the Password"
        ctrl.OnClientClick = "viewIndividualPermissions(this.id); return false;"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control348
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 85422, 717, False)

        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control348 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control348(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem

        Dim target As System.Web.UI.WebControls.ImageButton = CType(sender, System.Web.UI.WebControls.ImageButton)

        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "IndividualPermissions").ToString = "0", "~/images/spacer.gif", "~/images/useraccount_12x12.png"), System.Globalization.CultureInfo.CurrentCulture)
        CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Me.Eval("PasswordList"), Me.Eval("PasswordID"), Me.Eval("Title"), Me.Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture))
        target.Visible = IIf(DataBinder.Eval(Container.DataItem, "IndividualPermissions").ToString = "0", "false", "true")

    End Sub

    '''<summary>
    '''__BuildControl__control349 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control349() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("                                            " & vbCrLf & "                                              " & vbCrLf & "                            ")

        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 86139, 122, True)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control327 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control327(ByVal __ctrl As System.Web.UI.Control)

        Dim LiteralControl1 As System.Web.UI.LiteralControl = __BuildControl__control328()
        Dim Image3 As System.Web.UI.WebControls.Image
        Dim LiteralControl6 As System.Web.UI.LiteralControl
        Dim DocumentButton1 As System.Web.UI.WebControls.ImageButton
        Dim LiteralControl7 As System.Web.UI.LiteralControl
        Dim RadToolTip2 As Telerik.Web.UI.RadToolTip
        Dim LiteralControl8 As System.Web.UI.LiteralControl
        Dim LinkedPasswordButton1 As System.Web.UI.WebControls.Image
        Dim LiteralControl9 As System.Web.UI.LiteralControl
        Dim IndividualPermissionsButton1 As System.Web.UI.WebControls.ImageButton
        Dim LiteralControl10 As System.Web.UI.LiteralControl
        Dim Image1 As System.Web.UI.WebControls.Image
        Dim LiteralControl2 As System.Web.UI.LiteralControl
        Dim LinkButton1 As System.Web.UI.WebControls.LinkButton
        Dim LiteralControl3 As System.Web.UI.LiteralControl
        Dim Image2 As System.Web.UI.WebControls.Image
        Dim LiteralControl4 As System.Web.UI.LiteralControl
        Dim RadToolTip1 As Telerik.Web.UI.RadToolTip
        Dim LiteralControl5 As System.Web.UI.LiteralControl

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(LiteralControl1)
        Image1 = __BuildControl__control329()
        __parser.AddParsedSubObject(Image1)
        LiteralControl2 = __BuildControl__control330()
        __parser.AddParsedSubObject(LiteralControl2)
        LinkButton1 = __BuildControl__control331()
        __parser.AddParsedSubObject(LinkButton1)
        LiteralControl3 = __BuildControl__control333()
        __parser.AddParsedSubObject(LiteralControl3)
        Image2 = __BuildControl__control334()
        __parser.AddParsedSubObject(Image2)
        LiteralControl4 = __BuildControl__control335()
        __parser.AddParsedSubObject(LiteralControl4)
        RadToolTip1 = __BuildControl__control336()
        __parser.AddParsedSubObject(RadToolTip1)
        LiteralControl5 = __BuildControl__control338()
        __parser.AddParsedSubObject(LiteralControl5)
        Image3 = __BuildControl__control339()
        __parser.AddParsedSubObject(Image3)
        LiteralControl6 = __BuildControl__control340()
        __parser.AddParsedSubObject(LiteralControl6)
        DocumentButton1 = __BuildControl__control341()
        __parser.AddParsedSubObject(DocumentButton1)
        LiteralControl7 = __BuildControl__control342()
        __parser.AddParsedSubObject(LiteralControl7)
        RadToolTip2 = __BuildControl__control343()
        __parser.AddParsedSubObject(RadToolTip2)
        LiteralControl8 = __BuildControl__control345()
        __parser.AddParsedSubObject(LiteralControl8)
        LinkedPasswordButton1 = __BuildControl__control346()
        __parser.AddParsedSubObject(LinkedPasswordButton1)
        LiteralControl9 = __BuildControl__control347()
        __parser.AddParsedSubObject(LiteralControl9)
        IndividualPermissionsButton1 = __BuildControl__control348()
        __parser.AddParsedSubObject(IndividualPermissionsButton1)
        LiteralControl10 = __BuildControl__control349()
        __parser.AddParsedSubObject(LiteralControl10)
    End Sub

    '''<summary>
    '''__BuildControl__control326 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control326() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn

        ctrl = New Telerik.Web.UI.GridTemplateColumn

        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder( _
            New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control327), Nothing)

        ctrl.UniqueName = "Title"
        ctrl.DataField = "Title"
        ctrl.SortExpression = "Title"
        ctrl.HeaderText = "Title"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = True
        ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control352 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control352() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl

        ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                ")
        ctrl.SetStaticString(1, vbCrLf & "                                ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control352
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 86604, 283, False)

        Return ctrl
    End Function

    '''<summary>
    '''__DataBind__control352 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control352(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem

        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(If(DataBinder.Eval(Container.DataItem, "TreePath").ToString Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "TreePath").ToString = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(ReturnFullTreePath(Me.Eval("TreePath").ToString, Me.Eval("PasswordList").ToString))), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control351 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control351(ByVal __ctrl As System.Web.UI.Control)

        Dim DataBoundLiteralControl1 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control352()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(DataBoundLiteralControl1)
    End Sub

    '''<summary>
    '''__BuildControl__control353 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control353(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
    End Sub

    '''<summary>
    '''__BuildControl__control350 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control350() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn

        ctrl = New Telerik.Web.UI.GridTemplateColumn

        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder( _
            New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control351), Nothing)

        ctrl.DataField = "TreePath"
        ctrl.UniqueName = "TreePath"
        ctrl.SortExpression = "TreePath"
        ctrl.HeaderText = "Tree Path"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = True
        __BuildControl__control353(ctrl.ItemStyle)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control356 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control356() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")

        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 87371, 34, True)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control358 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control358() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl

        ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        ctrl.SetStaticString(0, vbCrLf & "                                <div style=""margin-right: 16px; float: left;"">" & vbCrLf & "                                    ")
        ctrl.SetStaticString(1, vbCrLf & "                                </div>" & vbCrLf & vbCrLf & "                                ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control358
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 87468, 257, False)

        Return ctrl
    End Function

    '''<summary>
    '''__DataBind__control358 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control358(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem

        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "UserName").ToString = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString)), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control360 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control360() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl

        ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)

        ctrl.SetStaticString(0, vbCrLf & "                                    <div class=""multiple"" style=""margin-top: 2px;"" id=""")
        ctrl.SetStaticString(1, """ commandargument=""")
        ctrl.SetStaticString(2, """ title=""Copy UserName to clipboard"">")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control360
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 87949, 482, False)

        Return ctrl
    End Function

    '''<summary>
    '''__DataBind__control360 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control360(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem

        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(Global.cs_lib.XOREncryption("9119", Me.Eval("UserName").ToString), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", "UserName", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordList")), Me.Eval("PasswordListID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString)), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control359 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control359() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ctrl.ID = "d_clip_container"

        Dim DataBoundLiteralControl1 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control360()

        Dim __ctrl As System.Web.UI.IParserAccessor

        __ctrl = ctrl

        __ctrl.AddParsedSubObject(DataBoundLiteralControl1)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control359
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 87801, 673, False)

        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control359 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control359(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem

        Dim target As System.Web.UI.HtmlControls.HtmlGenericControl = CType(sender, System.Web.UI.HtmlControls.HtmlGenericControl)

        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.Visible = IIf(DataBinder.Eval(Container.DataItem, "UserName").ToString = "", "false", "true")

    End Sub

    '''<summary>
    '''__BuildControl__control361 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control361() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 88474, 34, True)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control357 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control357() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ctrl.TemplateControl = Me

        ctrl.ID = "UsernameWrapper1"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")

        Dim DataBoundLiteralControl1 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control358()
        Dim d_clip_container1 As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim LiteralControl1 As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.IParserAccessor

        __ctrl = ctrl

        __ctrl.AddParsedSubObject(DataBoundLiteralControl1)
        d_clip_container1 = __BuildControl__control359()
        __ctrl.AddParsedSubObject(d_clip_container1)
        LiteralControl1 = __BuildControl__control361()
        __ctrl.AddParsedSubObject(LiteralControl1)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 87405, 1109, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control362 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control362() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                </div>" & vbCrLf & "                            ")

        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 88514, 70, True)

        Return ctrl
    End Function


End Class
End Namespace
