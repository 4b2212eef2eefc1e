Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control159() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control160), Nothing)
        ctrl.DataField = "Description"
        ctrl.UniqueName = "Description"
        ctrl.SortExpression = "Description"
        ctrl.HeaderText = "Description"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = True
        Me.__BuildControl__control162(ctrl.ItemStyle)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control165() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2,1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0,ChrW(13)+ChrW(10)+"                                ")
        ctrl.SetStaticString(1,ChrW(13)+ChrW(10)+"                            ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control165
        Return ctrl
    End Function

    Public Sub __DataBind__control165(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Global.System.Web.UI.DataBoundLiteralControl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString(IIf((Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField1").ToString = ""), "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField1").ToString)),Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control164(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim temp0 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control165()
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(temp0)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control163() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control164), Nothing)
        ctrl.DataField = "GenericField1"
        ctrl.UniqueName = "GenericField1"
        ctrl.SortExpression = "GenericField1"
        ctrl.HeaderText = "Generic Field 1"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = True
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control168() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2,1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0,ChrW(13)+ChrW(10)+"                                ")
        ctrl.SetStaticString(1,ChrW(13)+ChrW(10)+"                            ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control168
        Return ctrl
    End Function

    Public Sub __DataBind__control168(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Global.System.Web.UI.DataBoundLiteralControl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString(IIf((Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField2").ToString = ""), "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField2").ToString)),Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control167(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim temp0 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control168()
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(temp0)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control166() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control167), Nothing)
        ctrl.DataField = "GenericField2"
        ctrl.UniqueName = "GenericField2"
        ctrl.SortExpression = "GenericField2"
        ctrl.HeaderText = "Generic Field 2"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = True
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control171() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2,1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0,ChrW(13)+ChrW(10)+"                                ")
        ctrl.SetStaticString(1,ChrW(13)+ChrW(10)+"                            ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control171
        Return ctrl
    End Function

    Public Sub __DataBind__control171(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Global.System.Web.UI.DataBoundLiteralControl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString(IIf((Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField3").ToString = ""), "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField3").ToString)),Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control170(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim temp0 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control171()
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(temp0)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control169() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control170), Nothing)
        ctrl.DataField = "GenericField3"
        ctrl.UniqueName = "GenericField3"
        ctrl.SortExpression = "GenericField3"
        ctrl.HeaderText = "Generic Field 3"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = True
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control174() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AccountTypeImage"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R,Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Attributes("Style") = "vertical-align: text-top;"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control174
        Return ctrl
    End Function

    Public Sub __DataBinding__control174(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Global.System.Web.UI.WebControls.Image = CType(sender,Global.System.Web.UI.WebControls.Image)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        target.ImageUrl = Global.System.Convert.ToString(IIf((Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString = ""), "~/images/spacer.gif", "~/images/LookupImages/" + Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString),Global.System.Globalization.CultureInfo.CurrentCulture)
        target.Attributes("title") = Global.System.Convert.ToString(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "AccountType").ToString,Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control173(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim temp0 As Global.System.Web.UI.WebControls.Image
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)+ChrW(10)+"                                "))
        temp0 = Me.__BuildControl__control174()
        parser.AddParsedSubObject(temp0)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)+ChrW(10)+"                            "))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control172() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control173), Nothing)
        ctrl.DataField = "AccountType"
        ctrl.UniqueName = "AccountType"
        ctrl.SortExpression = "AccountType"
        ctrl.HeaderText = "Account Type"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = True
        ctrl.AllowFiltering = False
        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control177() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2,1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0,ChrW(13)+ChrW(10)+"                                    ")
        ctrl.SetStaticString(1,ChrW(13)+ChrW(10)+"                                ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control177
        Return ctrl
    End Function

    Public Sub __DataBind__control177(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Global.System.Web.UI.DataBoundLiteralControl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString(IIf((Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString = ""), "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Notes").ToString)),Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control176(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim temp0 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control177()
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(temp0)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control175() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control176), Nothing)
        ctrl.DataField = "Notes"
        ctrl.UniqueName = "Notes"
        ctrl.SortExpression = "Notes"
        ctrl.HeaderText = "Notes"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = True
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control180() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3,2)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0,ChrW(13)+ChrW(10)+"                                <a href=""javascript: MM_openBrWindow('")
        ctrl.SetStaticString(1,"');"" onmouseover=""status=''; return true;"" style=""display: ")
        ctrl.SetStaticString(2,";"">"+ChrW(13)+ChrW(10)+"                                    ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control180
        Return ctrl
    End Function

    Public Sub __DataBind__control180(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Global.System.Web.UI.DataBoundLiteralControl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Web.HttpUtility.HtmlAttributeEncode(Global.System.Web.HttpUtility.JavaScriptStringEncode(Global.System.Convert.ToString(Me.Eval("URL"),Global.System.Globalization.CultureInfo.CurrentCulture)).Replace("%", "%25")))
        target.SetDataBoundString(1, Global.System.Convert.ToString(IIf((Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString = ""), "none", "block"),Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control181() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LaunchURLImage"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R,Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "/images/browser.png"
        ctrl.Attributes("Style") = "vertical-align: text-top;"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control181
        Return ctrl
    End Function

    Public Sub __DataBinding__control181(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Global.System.Web.UI.WebControls.Image = CType(sender,Global.System.Web.UI.WebControls.Image)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        target.Attributes("title") = Global.System.Convert.ToString(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString,Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control182() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URLFiller"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R,Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "~/images/spacer.gif"
        ctrl.Attributes("title") = ""
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control182
        Return ctrl
    End Function

    Public Sub __DataBinding__control182(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Global.System.Web.UI.WebControls.Image = CType(sender,Global.System.Web.UI.WebControls.Image)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        target.Visible = CBool(IIf((Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString = ""), "True", "False"))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control179(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim temp0 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control180()
        Dim temp1, temp2 As Global.System.Web.UI.WebControls.Image
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(temp0)
        temp1 = Me.__BuildControl__control181()
        parser.AddParsedSubObject(temp1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)+ChrW(10)+"                                </a>"+ChrW(13)+ChrW(10)+"                                "))
        temp2 = Me.__BuildControl__control182()
        parser.AddParsedSubObject(temp2)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)+ChrW(10)+"                            "))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control178() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control179), Nothing)
        ctrl.UniqueName = "URLColumn"
        ctrl.DataField = "URL"
        ctrl.SortExpression = "URL"
        ctrl.HeaderText = "URL"
        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.AutoPostBackOnFilter = True
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control187() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1,1)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control187
        Return ctrl
    End Function

    Public Sub __DataBind__control187(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Global.System.Web.UI.DataBoundLiteralControl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString(MaskPassword(CStr(Me.Eval("Password"))),Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control186() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MaskedPasswordButton"
        ctrl.CssClass = "wordwrap"
        ctrl.ToolTip = "Click to Show or Hide Password"
        ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
        Dim temp0 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control187()
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(temp0)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control186
        Return ctrl
    End Function

    Public Sub __DataBinding__control186(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Global.System.Web.UI.WebControls.LinkButton = CType(sender,Global.System.Web.UI.WebControls.LinkButton)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        target.Attributes("hiddenValues") = Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}", Me.Eval("PasswordID"), Me.Eval("Title").ToString, "", MaskPassword(Me.Eval("Password").ToString), Me.Eval("PasswordList").ToString, Me.Eval("PasswordListID"), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString)),Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control188() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3,2)
        ctrl.SetStaticString(0,ChrW(13)+ChrW(10)+"                                        <div id=""d_clip_container"">"+ChrW(13)+ChrW(10)+"                                            <div class=""multiple"" id=""")
        ctrl.SetStaticString(1,""" commandargument=""")
        ctrl.SetStaticString(2,""" title=""Copy password to clipboard""></div>"+ChrW(13)+ChrW(10)+"                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control188
        Return ctrl
    End Function

    Public Sub __DataBind__control188(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Global.System.Web.UI.DataBoundLiteralControl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString(Global.cs_lib.XOREncryption("9119", CStr(Me.Eval("Password"))),Global.System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}", "Password", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString), Me.Eval("PasswordID"), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordList").ToString), Me.Eval("PasswordListID"), GetPasswordStrengthText2(Me.Eval("Password").ToString), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString)),Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control185() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ctrl.TemplateControl = Me
        ctrl.ID = "ProvideAccessReasonFalseDiv"
        ctrl.Attributes("style") = "width: 100%;"
        Dim temp0 As Global.System.Web.UI.WebControls.LinkButton
        Dim temp1 As Global.System.Web.UI.DataBoundLiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)+ChrW(10)+"                                        "))
        temp0 = Me.__BuildControl__control186()
        parser.AddParsedSubObject(temp0)
        temp1 = Me.__BuildControl__control188()
        parser.AddParsedSubObject(temp1)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control185
        Return ctrl
    End Function

End Class
End Namespace
