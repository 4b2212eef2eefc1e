Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    Public Sub __DataBind__control439(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, ScriptUrlArgument(Me.Eval("URL")))
        target.SetDataBoundString(1, System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "URL").ToString = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    Private Function ScriptUrlArgument(ByVal value As Object) As String
        Dim text As String = System.Convert.ToString(value, System.Globalization.CultureInfo.CurrentCulture)
        Return System.Web.HttpUtility.HtmlAttributeEncode(System.Web.HttpUtility.JavaScriptStringEncode(text).Replace("%", "\u0025"))
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control440() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = New System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LaunchURLImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        DirectCast(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control440)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 112834, 219, False)
        Return __ctrl
    End Function

    Public Sub __DataBinding__control440(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image
        target = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        DirectCast(target, System.Web.UI.IAttributeAccessor).SetAttribute("title", System.Convert.ToString(DataBinder.Eval(Container.DataItem, "URL").ToString, System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control441() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         </a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 113053, 89, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control442() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = New System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "URLFiller"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/spacer.gif"
        DirectCast(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control442)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 113142, 211, False)
        Return __ctrl
    End Function

    Public Sub __DataBinding__control442(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image
        target = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.Visible = IIf(DataBinder.Eval(Container.DataItem, "URL").ToString = "", "True", "False")
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control443() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 113353, 42, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control438(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl10 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control439
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As System.Web.UI.WebControls.Image = __BuildControl__control440
        __parser.AddParsedSubObject(__ctrl11)
        Dim __ctrl12 As System.Web.UI.LiteralControl = __BuildControl__control441
        __parser.AddParsedSubObject(__ctrl12)
        Dim __ctrl13 As System.Web.UI.WebControls.Image = __BuildControl__control442
        __parser.AddParsedSubObject(__ctrl13)
        Dim __ctrl14 As System.Web.UI.LiteralControl = __BuildControl__control443
        __parser.AddParsedSubObject(__ctrl14)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control437() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control438), Nothing)
        __ctrl.UniqueName = "URLColumn"
        __ctrl.DataField = "URL"
        __ctrl.SortExpression = "URL"
        __ctrl.HeaderText = "URL"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control446() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        __ctrl.SetStaticString(2, "</a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control446)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 113791, 407, False)
        Return __ctrl
    End Function

    Public Sub __DataBind__control446(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, ScriptUrlArgument(Me.Eval("URL")))
        target.SetDataBoundString(1, System.Convert.ToString(IIf(CType(DataBinder.Eval(Container.DataItem, "URL").ToString, System.Object) Is System.DBNull.Value Or DataBinder.Eval(Container.DataItem, "URL").ToString = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("URL"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control445(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl9 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control446
        __parser.AddParsedSubObject(__ctrl9)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control444() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control445), Nothing)
        __ctrl.UniqueName = "URLColumn2"
        __ctrl.DataField = "URL"
        __ctrl.SortExpression = "URL"
        __ctrl.HeaderText = "URL"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control449() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 114602, 46, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control451() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 114803, 50, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control453() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control453)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 115465, 35, False)
        Return __ctrl
    End Function

    Public Sub __DataBind__control453(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Me.Eval("Password")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control452() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = New System.Web.UI.WebControls.LinkButton()
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "MaskedPasswordButton"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        DirectCast(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; pa" & _
                "dding-right: 3px;")
        Dim __ctrl15 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control453
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl15)
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control452)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 114853, 664, False)
        Return __ctrl
    End Function

    Public Sub __DataBinding__control452(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.LinkButton
        target = CType(sender, System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        DirectCast(target, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), "", MaskPassword(Me.Eval("Password")), GetPasswordStrengthText2(Me.Eval("Password").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control454() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div id=""d_clip_container"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <div class=""multiple"" id=""")
        __ctrl.SetStaticString(1, """ commandargument=""")
        __ctrl.SetStaticString(2, """ title=""Copy password to clipboard""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control454)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 115517, 461, False)
        Return __ctrl
    End Function

    Public Sub __DataBind__control454(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(cs_lib.XOREncryption("XOR_KEY_PLACEHOLDER", Me.Eval("Password")), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control450() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "ProvideAccessReasonFalseDiv"
        DirectCast(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Dim __ctrl16 As System.Web.UI.LiteralControl = __BuildControl__control451
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl16)
        Dim __ctrl17 As System.Web.UI.WebControls.LinkButton = __BuildControl__control452
        __parser.AddParsedSubObject(__ctrl17)
        Dim __ctrl18 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control454
        __parser.AddParsedSubObject(__ctrl18)
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control450)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 114648, 1429, False)
        Return __ctrl
    End Function

    Public Sub __DataBinding__control450(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.HtmlControls.HtmlGenericControl
        target = CType(sender, System.Web.UI.HtmlControls.HtmlGenericControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.Visible = IIf(Session("ProvideAccessReason") = "True", "False", "True")
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control455() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 116077, 98, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control457() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 116329, 50, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control459() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control459)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 116979, 35, False)
        Return __ctrl
    End Function

    Public Sub __DataBind__control459(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Me.Eval("Password")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control458() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = New System.Web.UI.WebControls.LinkButton()
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "MaskedPasswordButton2"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "ProvideAccessReason(this.id, 'View'); return false;"
        DirectCast(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; pa" & _
                "dding-right: 3px;")
        Dim __ctrl19 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control459
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl19)
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control458)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 116379, 652, False)
        Return __ctrl
    End Function

    Public Sub __DataBinding__control458(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.LinkButton
        target = CType(sender, System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        DirectCast(target, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), "", MaskPassword(Me.Eval("Password")), GetPasswordStrengthText2(Me.Eval("Password").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control460() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div id=""d_clip_container"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <div class=""multiple2"" id=""")
        __ctrl.SetStaticString(1, """ hiddenValues=""")
        __ctrl.SetStaticString(2, """ title=""Copy password to clipboard"" onclick=""ProvideAccessReason(this.id, 'Copy'); return" & _
                " false;""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control460)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 117031, 455, False)
        Return __ctrl
    End Function

    Public Sub __DataBind__control460(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control456() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "ProvideAccessReasonTrueDiv"
        DirectCast(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Dim __ctrl20 As System.Web.UI.LiteralControl = __BuildControl__control457
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl20)
        Dim __ctrl21 As System.Web.UI.WebControls.LinkButton = __BuildControl__control458
        __parser.AddParsedSubObject(__ctrl21)
        Dim __ctrl22 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control460
        __parser.AddParsedSubObject(__ctrl22)
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control456)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 116175, 1472, False)
        Return __ctrl
    End Function

    Public Sub __DataBinding__control456(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.HtmlControls.HtmlGenericControl
        target = CType(sender, System.Web.UI.HtmlControls.HtmlGenericControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.Visible = IIf(Session("ProvideAccessReason") = "True", "True", "False")
    End Sub

End Class
End Namespace
