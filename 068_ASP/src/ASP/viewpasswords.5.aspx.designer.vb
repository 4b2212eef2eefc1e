Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    Public Sub __DataBinding__control177(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Object = sender
        Container = DirectCast(TryCast(target,System.Web.UI.Control).BindingContainer,Telerik.Web.UI.GridItem)
        DirectCast(target,System.Web.UI.WebControls.LinkButton).CommandArgument = Convert.ToString(String.Format("{0}¿{1}", Me.Eval("PasswordID"), Me.Eval("Permissions")),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control179() As System.Web.UI.WebControls.Image
        Dim ctrl As System.Web.UI.WebControls.Image
        ctrl = New System.Web.UI.WebControls.Image()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NotesImage"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Attributes.Add("Style", "vertical-align: middle;")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control179
        __BuildControl__control179 = ctrl
    End Function

    Public Sub __DataBinding__control179(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Object = sender
        Container = DirectCast(TryCast(target,System.Web.UI.Control).BindingContainer,Telerik.Web.UI.GridItem)
        DirectCast(target,System.Web.UI.WebControls.Image).ImageUrl = Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "Notes").ToString Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "Notes").ToString = "", "~/images/spacer.gif", "~/images/comment.png"),System.Globalization.CultureInfo.CurrentCulture)
        DirectCast(target,System.Web.UI.WebControls.Image).Visible = CType(IIf(CType((DataBinder.Eval(Container.DataItem, "Notes").ToString Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "Notes").ToString = "") Or Session("Notes_Visible") = "False",Boolean),"false","true"),Boolean)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control181() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(1,1)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control181
        __BuildControl__control181 = ctrl
    End Function

    Public Sub __DataBind__control181(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Object = sender
        Container = DirectCast(TryCast(target,System.Web.UI.Control).BindingContainer,Telerik.Web.UI.GridItem)
        DirectCast(target,System.Web.UI.DataBoundLiteralControl).SetDataBoundString(0, Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("Notes").ToString),System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control180() As Telerik.Web.UI.RadToolTip
        Dim ctrl As Telerik.Web.UI.RadToolTip
        ctrl = New Telerik.Web.UI.RadToolTip()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadToolTip1"
        ctrl.CssClass = "NotesRadToolTip"
        ctrl.TargetControlID = "NotesImage"
        ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        ctrl.ManualClose = True
        ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        ctrl.Skin = "Windows7"
        ctrl.Sticky = True
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        Dim dataBoundLiteralControl As System.Web.UI.DataBoundLiteralControl
        dataBoundLiteralControl = __BuildControl__control181()
        __parser.AddParsedSubObject(dataBoundLiteralControl)
        __BuildControl__control180 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control182() As System.Web.UI.WebControls.Image
        Dim ctrl As System.Web.UI.WebControls.Image
        ctrl = New System.Web.UI.WebControls.Image()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "Favorite"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Attributes.Add("Style", "vertical-align: middle;")
        ctrl.Attributes.Add("title", "Favorite Password")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control182
        __BuildControl__control182 = ctrl
    End Function

    Public Sub __DataBinding__control182(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Object = sender
        Container = DirectCast(TryCast(target,System.Web.UI.Control).BindingContainer,Telerik.Web.UI.GridItem)
        DirectCast(target,System.Web.UI.WebControls.Image).ImageUrl = Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "FavoritePassword").ToString = "0", "~/images/spacer.gif", "~/images/favorite.png"),System.Globalization.CultureInfo.CurrentCulture)
        DirectCast(target,System.Web.UI.WebControls.Image).Visible = CType(IIf(DataBinder.Eval(Container.DataItem, "FavoritePassword").ToString = "0", "false", "true"),Boolean)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control183() As System.Web.UI.WebControls.ImageButton
        Dim ctrl As System.Web.UI.WebControls.ImageButton
        ctrl = New System.Web.UI.WebControls.ImageButton()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DocumentButton"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.OnClientClick = "viewPasswordDocuments(this.id); return false;"
        ctrl.Attributes.Add("Style", "vertical-align: middle;")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control183
        __BuildControl__control183 = ctrl
    End Function

    Public Sub __DataBinding__control183(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Object = sender
        Container = DirectCast(TryCast(target,System.Web.UI.Control).BindingContainer,Telerik.Web.UI.GridItem)
        DirectCast(target,System.Web.UI.WebControls.ImageButton).ImageUrl = Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "DocumentCount").ToString = "0", "~/images/spacer.gif", "~/images/document_13x13.png"),System.Globalization.CultureInfo.CurrentCulture)
        DirectCast(target,System.Web.UI.WebControls.ImageButton).Attributes.Add("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Me.Eval("PasswordID"), Me.Eval("Title"), Me.Eval("LinkID"), Me.Eval("Permissions")),System.Globalization.CultureInfo.CurrentCulture))
        DirectCast(target,System.Web.UI.WebControls.ImageButton).Visible = CType(IIf(DataBinder.Eval(Container.DataItem, "DocumentCount").ToString = "0", "false", "true"),Boolean)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control184() As Telerik.Web.UI.RadToolTip
        Dim ctrl As Telerik.Web.UI.RadToolTip
        ctrl = New Telerik.Web.UI.RadToolTip()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadToolTip2"
        ctrl.TargetControlID = "DocumentButton"
        ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        ctrl.Skin = "Windows7"
        ctrl.AutoCloseDelay = 60000
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Click to view documents"))
        __BuildControl__control184 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control185() As System.Web.UI.WebControls.Image
        Dim ctrl As System.Web.UI.WebControls.Image
        ctrl = New System.Web.UI.WebControls.Image()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkedPasswordButton"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AlternateText = "This password record is linked to another Password List"
        ctrl.Attributes.Add("Style", "vertical-align: middle;")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control185
        __BuildControl__control185 = ctrl
    End Function

    Public Sub __DataBinding__control185(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Object = sender
        Container = DirectCast(TryCast(target,System.Web.UI.Control).BindingContainer,Telerik.Web.UI.GridItem)
        DirectCast(target,System.Web.UI.WebControls.Image).ImageUrl = Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "LinkID").ToString = "", "~/images/spacer.gif", "~/images/link.png"),System.Globalization.CultureInfo.CurrentCulture)
        DirectCast(target,System.Web.UI.WebControls.Image).Visible = CType(IIf(DataBinder.Eval(Container.DataItem, "LinkID").ToString Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "LinkID").ToString = "", "false", "true"),Boolean)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control186() As System.Web.UI.WebControls.ImageButton
        Dim ctrl As System.Web.UI.WebControls.ImageButton
        ctrl = New System.Web.UI.WebControls.ImageButton()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "IndividualPermissionsButton"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AlternateText = "Click to view Individual Permissions for the Password"
        ctrl.OnClientClick = "viewIndividualPermissions(this.id); return false;"
        ctrl.Attributes.Add("Style", "vertical-align: middle;")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control186
        __BuildControl__control186 = ctrl
    End Function

    Public Sub __DataBinding__control186(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Object = sender
        Container = DirectCast(TryCast(target,System.Web.UI.Control).BindingContainer,Telerik.Web.UI.GridItem)
        DirectCast(target,System.Web.UI.WebControls.ImageButton).ImageUrl = Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "IndividualPermissions").ToString = "0", "~/images/spacer.gif", "~/images/useraccount_12x12.png"),System.Globalization.CultureInfo.CurrentCulture)
        DirectCast(target,System.Web.UI.WebControls.ImageButton).Attributes.Add("hiddenValues", Convert.ToString(String.Format("{0}¿{1}", Me.Eval("PasswordID"), Me.Eval("Title")),System.Globalization.CultureInfo.CurrentCulture))
        DirectCast(target,System.Web.UI.WebControls.ImageButton).Visible = CType(IIf(DataBinder.Eval(Container.DataItem, "IndividualPermissions").ToString = "0", "false", "true"),Boolean)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control176(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))

        Dim linkButton1 As System.Web.UI.WebControls.LinkButton
        linkButton1 = __BuildControl__control177()
        __parser.AddParsedSubObject(linkButton1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                        "))

        Dim image1 As System.Web.UI.WebControls.Image
        image1 = __BuildControl__control179()
        __parser.AddParsedSubObject(image1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))

        Dim radToolTip1 As Telerik.Web.UI.RadToolTip
        radToolTip1 = __BuildControl__control180()
        __parser.AddParsedSubObject(radToolTip1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            " & vbCrLf & "                                        "))

        Dim image2 As System.Web.UI.WebControls.Image
        image2 = __BuildControl__control182()
        __parser.AddParsedSubObject(image2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                        "))

        Dim imageButton1 As System.Web.UI.WebControls.ImageButton
        imageButton1 = __BuildControl__control183()
        __parser.AddParsedSubObject(imageButton1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))

        Dim radToolTip2 As Telerik.Web.UI.RadToolTip
        radToolTip2 = __BuildControl__control184()
        __parser.AddParsedSubObject(radToolTip2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                        "))

        Dim image3 As System.Web.UI.WebControls.Image
        image3 = __BuildControl__control185()
        __parser.AddParsedSubObject(image3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("                                            " & vbCrLf & "                                        " & vbCrLf & "                                        "))

        Dim imageButton2 As System.Web.UI.WebControls.ImageButton
        imageButton2 = __BuildControl__control186()
        __parser.AddParsedSubObject(imageButton2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("                                            " & vbCrLf & "                                                                               " & vbCrLf & "                                        "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control175() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        ctrl = New Telerik.Web.UI.GridTemplateColumn()
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control176, Nothing)
        ctrl.DataField = "Title"
        ctrl.UniqueName = "Title"
        ctrl.SortExpression = "Title"
        ctrl.HeaderText = "Title"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = True
        __BuildControl__control175 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control190() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(2,1)
        ctrl.SetStaticString(0, vbCrLf & "                                            <div style=""margin-right: 16px; float: left;"">" & vbCrLf & "                                                ")

        ctrl.SetStaticString(1, vbCrLf & "                                            </div>" & vbCrLf & vbCrLf & "                                            ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control190
        __BuildControl__control190 = ctrl
    End Function

    Public Sub __DataBind__control190(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Object = sender
        Container = DirectCast(TryCast(target,System.Web.UI.Control).BindingContainer,Telerik.Web.UI.GridItem)
        DirectCast(target,System.Web.UI.DataBoundLiteralControl).SetDataBoundString(0, Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "UserName").ToString = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString)),System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control192() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(3,2)
        ctrl.SetStaticString(0, vbCrLf & "                                                    <div class=""multiple"" style=""margin-top: 2px;"" id=""")

        ctrl.SetStaticString(1, """ commandargument=""")

        ctrl.SetStaticString(2, """ title=""Copy UserName to clipboard"">")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control192
        __BuildControl__control192 = ctrl
    End Function

    Public Sub __DataBind__control192(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Object = sender
        Container = DirectCast(TryCast(target,System.Web.UI.Control).BindingContainer,Telerik.Web.UI.GridItem)
        DirectCast(target,System.Web.UI.DataBoundLiteralControl).SetDataBoundString(0, Convert.ToString(cs_lib.XOREncryption("9119", Me.Eval("UserName").ToString),System.Globalization.CultureInfo.CurrentCulture))
        DirectCast(target,System.Web.UI.DataBoundLiteralControl).SetDataBoundString(1, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "UserName", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString)),System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control191() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ctrl.ID = "d_clip_container"

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        Dim dataBoundLiteralControl As System.Web.UI.DataBoundLiteralControl
        dataBoundLiteralControl = __BuildControl__control192()
        __parser.AddParsedSubObject(dataBoundLiteralControl)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control191
        __BuildControl__control191 = ctrl
    End Function

    Public Sub __DataBinding__control191(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Object = sender
        Container = DirectCast(TryCast(target,System.Web.UI.Control).BindingContainer,Telerik.Web.UI.GridItem)
        DirectCast(target,System.Web.UI.HtmlControls.HtmlGenericControl).Visible = CType(IIf(DataBinder.Eval(Container.DataItem, "UserName").ToString = "", "false", "true"),Boolean)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control189() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ctrl.TemplateControl = Me
        ctrl.ID = "UsernameWrapper"
        ctrl.Attributes.Add("style", "width: 100%;")

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        Dim dataBoundLiteralControl As System.Web.UI.DataBoundLiteralControl
        dataBoundLiteralControl = __BuildControl__control190()
        __parser.AddParsedSubObject(dataBoundLiteralControl)

        Dim htmlGenericControl1 As System.Web.UI.HtmlControls.HtmlGenericControl
        htmlGenericControl1 = __BuildControl__control191()
        __parser.AddParsedSubObject(htmlGenericControl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        __BuildControl__control189 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control188(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Dim htmlGenericControl1 As System.Web.UI.HtmlControls.HtmlGenericControl
        htmlGenericControl1 = __BuildControl__control189()
        __parser.AddParsedSubObject(htmlGenericControl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            </div>" & vbCrLf & "                                        "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control187() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        ctrl = New Telerik.Web.UI.GridTemplateColumn()
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control188, Nothing)
        ctrl.UniqueName = "UserName"
        ctrl.DataField = "UserName"
        ctrl.SortExpression = "UserName"
        ctrl.HeaderText = "User Name"
        ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        ctrl.AutoPostBackOnFilter = True
        __BuildControl__control187 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control195() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(2,1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                            ")

        ctrl.SetStaticString(1, "                                            " & vbCrLf & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control195
        __BuildControl__control195 = ctrl
    End Function

    Public Sub __DataBind__control195(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Object = sender
        Container = DirectCast(TryCast(target,System.Web.UI.Control).BindingContainer,Telerik.Web.UI.GridItem)
        DirectCast(target,System.Web.UI.DataBoundLiteralControl).SetDataBoundString(0, Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "Description").ToString Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "Description").ToString = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("Description"))),System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control194(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim dataBoundLiteralControl1 As System.Web.UI.DataBoundLiteralControl
        dataBoundLiteralControl1 = __BuildControl__control195()
        __parser.AddParsedSubObject(dataBoundLiteralControl1)
    End Sub

End Class
End Namespace
