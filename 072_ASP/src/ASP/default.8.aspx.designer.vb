Option Explicit On

Imports System.Web.UI

Namespace ASP
    
    Partial Public Class passwords_shared_default_aspx
        Inherits Global.passwords_shared_default
        
        Public Sub __DataBind__control260(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As Global.System.Web.UI.DataBoundLiteralControl
            target = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
            Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Global.System.Web.HttpUtility.HtmlAttributeEncode(Global.System.Web.HttpUtility.JavaScriptStringEncode(Global.System.Convert.ToString(Me.Eval("URL"), Global.System.Globalization.CultureInfo.CurrentCulture)).Replace("%", "%25")))
            target.SetDataBoundString(1, Global.System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem,"URL").ToString = "", "none", "block"), Global.System.Globalization.CultureInfo.CurrentCulture))
        End Sub
        
        '''<summary>
        '''__BuildControl__control261 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control261() As Global.System.Web.UI.WebControls.Image
            Dim ctrl As Global.System.Web.UI.WebControls.Image
            ctrl = New Global.System.Web.UI.WebControls.Image
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            
            ctrl.ID = "LaunchURLImage"
            ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.ImageUrl = "/images/browser.png"
            ctrl.Attributes("Style") = "vertical-align: text-top;"
            
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control261
            Return ctrl
        End Function
        
        Public Sub __DataBinding__control261(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As Global.System.Web.UI.WebControls.Image
            target = CType(sender,Global.System.Web.UI.WebControls.Image)
            Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
            target.Attributes("title") = Global.System.Convert.ToString(DataBinder.Eval(Container.DataItem,"URL").ToString, Global.System.Globalization.CultureInfo.CurrentCulture)
        End Sub
        
        '''<summary>
        '''__BuildControl__control262 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control262() As Global.System.Web.UI.WebControls.Image
            Dim ctrl As Global.System.Web.UI.WebControls.Image
            ctrl = New Global.System.Web.UI.WebControls.Image
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            
            ctrl.ID = "URLFiller"
            ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.ImageUrl = "~/images/spacer.gif"
            ctrl.Attributes("title") = ""
            
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control262
            Return ctrl
        End Function
        
        Public Sub __DataBinding__control262(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As Global.System.Web.UI.WebControls.Image
            target = CType(sender,Global.System.Web.UI.WebControls.Image)
            Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
            target.Visible = IIf(DataBinder.Eval(Container.DataItem,"URL").ToString = "", "True", "False")
        End Sub
        
        '''<summary>
        '''__BuildControl__control259 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control259(ByVal __ctrl As Global.System.Web.UI.Control)
            
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
            
            Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control260
            __parser.AddParsedSubObject(__ctrl1)
            
            Dim __ctrl2 As Global.System.Web.UI.WebControls.Image = Me.__BuildControl__control261
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </a>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                "))
            
            Dim __ctrl3 As Global.System.Web.UI.WebControls.Image = Me.__BuildControl__control262
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            "))
        End Sub
        
        '''<summary>
        '''__BuildControl__control258 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control258() As Global.Telerik.Web.UI.GridTemplateColumn
            Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn
            ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
            ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control259, Nothing)
            ctrl.UniqueName = "URLColumn"
            ctrl.DataField = "URL"
            ctrl.SortExpression = "URL"
            ctrl.HeaderText = "URL"
            ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
            ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
            ctrl.AutoPostBackOnFilter = true
            Return ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control267 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control267() As Global.System.Web.UI.DataBoundLiteralControl
            Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
            ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1,1)
            
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control267
            Return ctrl
        End Function
        
        Public Sub __DataBind__control267(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As Global.System.Web.UI.DataBoundLiteralControl
            target = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
            Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Global.System.Convert.ToString(MaskPassword(CType(Me.Eval("Password"),String)), Global.System.Globalization.CultureInfo.CurrentCulture))
        End Sub
        
        '''<summary>
        '''__BuildControl__control266 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control266() As Global.System.Web.UI.WebControls.LinkButton
            Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
            ctrl = New Global.System.Web.UI.WebControls.LinkButton
            ctrl.ApplyStyleSheetSkin(Me)
            
            ctrl.ID = "MaskedPasswordButton"
            ctrl.CssClass = "wordwrap"
            ctrl.ToolTip = "Click to Show or Hide Password"
            ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
            ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
            
            Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control267
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl)
            
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control266
            Return ctrl
        End Function
        
        Public Sub __DataBinding__control266(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As Global.System.Web.UI.WebControls.LinkButton
            target = CType(sender,Global.System.Web.UI.WebControls.LinkButton)
            Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
            target.Attributes("hiddenValues") = Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}¿{8}",Me.Eval("PasswordID"),Me.Eval("Title"),"",MaskPassword(Me.Eval("Password").ToString),Me.Eval("PasswordList").ToString,Me.Eval("PasswordListID"), GetPasswordStrengthText2(Me.Eval("Password").ToString),System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString),System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString)), Global.System.Globalization.CultureInfo.CurrentCulture)
        End Sub
        
        '''<summary>
        '''__BuildControl__control268 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control268() As Global.System.Web.UI.DataBoundLiteralControl
            Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
            ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3,2)
            
            ctrl.SetStaticString(0, "" &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    <div id="&Global.Microsoft.VisualBasic.ChrW(34)&"d_clip_container"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        <div class="&Global.Microsoft.VisualBasic.ChrW(34)&"multiple"&Global.Microsoft.VisualBasic.ChrW(34)&" id="&Global.Microsoft.VisualBasic.ChrW(34)&"")
            ctrl.SetStaticString(1, """ commandargument="&Global.Microsoft.VisualBasic.ChrW(34)&"")
            ctrl.SetStaticString(2, """ title="&Global.Microsoft.VisualBasic.ChrW(34)&"Copy password to clipboard"&Global.Microsoft.VisualBasic.ChrW(34)&"></div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    ")
            
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control268
            Return ctrl
        End Function
        
        Public Sub __DataBind__control268(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As Global.System.Web.UI.DataBoundLiteralControl
            target = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
            Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Global.System.Convert.ToString(Global.cs_lib.XOREncryption("9119", CType(Me.Eval("Password"),String)), Global.System.Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(1, Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", "Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordList").ToString()), Me.Eval("PasswordListID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))
        End Sub
        
        '''<summary>
        '''__BuildControl__control265 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control265() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            ctrl.TemplateControl = Me
            ctrl.ID = "ProvideAccessReasonFalseDiv"
            ctrl.Attributes("style") = "width: 100%;"
            
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))
            
            Dim __ctrl1 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control266
            __parser.AddParsedSubObject(__ctrl1)
            
            Dim __ctrl2 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control268
            __parser.AddParsedSubObject(__ctrl2)
            
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control265
            Return ctrl
        End Function
        
        Public Sub __DataBinding__control265(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlGenericControl)
            Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
            target.Visible = IIf(Me.Eval("ProvideAccessReason") = "True", "False", "True")
        End Sub
        
        '''<summary>
        '''__BuildControl__control271 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control271() As Global.System.Web.UI.DataBoundLiteralControl
            Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
            ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1,1)
            
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control271
            Return ctrl
        End Function
        
        Public Sub __DataBind__control271(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As Global.System.Web.UI.DataBoundLiteralControl
            target = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
            Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Global.System.Convert.ToString(MaskPassword(CType(Me.Eval("Password"),String)), Global.System.Globalization.CultureInfo.CurrentCulture))
        End Sub
        
        '''<summary>
        '''__BuildControl__control270 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control270() As Global.System.Web.UI.WebControls.LinkButton
            Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
            ctrl = New Global.System.Web.UI.WebControls.LinkButton
            ctrl.ApplyStyleSheetSkin(Me)
            
            ctrl.ID = "MaskedPasswordButton2"
            ctrl.CssClass = "wordwrap"
            ctrl.ToolTip = "Click to Show or Hide Password"
            ctrl.OnClientClick = "ProvideAccessReason(this.id, 'View'); return false;"
            ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
            
            Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control271
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl)
            
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control270
            Return ctrl
        End Function
        
        Public Sub __DataBinding__control270(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As Global.System.Web.UI.WebControls.LinkButton
            target = CType(sender,Global.System.Web.UI.WebControls.LinkButton)
            Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
            target.Attributes("hiddenValues") = Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}",Me.Eval("PasswordID"),Me.Eval("Title").ToString,"",MaskPassword(CType(Me.Eval("Password"),String)), GetPasswordStrengthText2(Me.Eval("Password").ToString),System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString),System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString),System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordListID").ToString)), Global.System.Globalization.CultureInfo.CurrentCulture)
        End Sub
        
        '''<summary>
        '''__BuildControl__control272 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control272() As Global.System.Web.UI.DataBoundLiteralControl
            Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
            ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3,2)
            
            ctrl.SetStaticString(0, "" &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    <div id="&Global.Microsoft.VisualBasic.ChrW(34)&"d_clip_container2"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        <div class="&Global.Microsoft.VisualBasic.ChrW(34)&"multiple2"&Global.Microsoft.VisualBasic.ChrW(34)&" id="&Global.Microsoft.VisualBasic.ChrW(34)&"")
            ctrl.SetStaticString(1, """ hiddenValues="&Global.Microsoft.VisualBasic.ChrW(34)&"")
            ctrl.SetStaticString(2, """ title="&Global.Microsoft.VisualBasic.ChrW(34)&"Copy password to clipboard"&Global.Microsoft.VisualBasic.ChrW(34)&" onclick="&Global.Microsoft.VisualBasic.ChrW(34)&"ProvideAccessReason(this.id, 'Copy'); return false;"&Global.Microsoft.VisualBasic.ChrW(34)&"></div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                ")
            
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control272
            Return ctrl
        End Function
        
        Public Sub __DataBind__control272(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As Global.System.Web.UI.DataBoundLiteralControl
            target = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
            Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Global.System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(CType(Me.Eval("PasswordID"),String)), Global.System.Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(1, Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", "Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordListID").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))
        End Sub
        
        '''<summary>
        '''__BuildControl__control269 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control269() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            ctrl.TemplateControl = Me
            ctrl.ID = "ProvideAccessReasonTrueDiv"
            ctrl.Attributes("style") = "width: 100%;"
            
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))
            
            Dim __ctrl1 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control270
            __parser.AddParsedSubObject(__ctrl1)
            
            Dim __ctrl2 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control272
            __parser.AddParsedSubObject(__ctrl2)
            
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control269
            Return ctrl
        End Function
        
        Public Sub __DataBinding__control269(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlGenericControl)
            Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
            target.Visible = IIf(Me.Eval("ProvideAccessReason") = "True", "True", "False")
        End Sub
        
        '''<summary>
        '''__BuildControl__control264 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control264(ByVal __ctrl As Global.System.Web.UI.Control)
            
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            <div style="&Global.Microsoft.VisualBasic.ChrW(34)&"width: 100%;"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                "))
            
            Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControl__control265
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                "))
            
            Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControl__control269
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "))
        End Sub
        
        '''<summary>
        '''__BuildControl__control263 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control263() As Global.Telerik.Web.UI.GridTemplateColumn
            Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn
            ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
            ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control264, Nothing)
            ctrl.HeaderText = "Password"
            ctrl.UniqueName = "Password2"
            ctrl.DataField = "Password"
            ctrl.AutoPostBackOnFilter = true
            Return ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control275 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control275() As Global.System.Web.UI.WebControls.Image
            Dim ctrl As Global.System.Web.UI.WebControls.Image
            ctrl = New Global.System.Web.UI.WebControls.Image
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            
            ctrl.ID = "PasswordStrengthImage"
            ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.Attributes("Style") = "vertical-align: middle;"
            
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control275
            Return ctrl
        End Function
        
        Public Sub __DataBinding__control275(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As Global.System.Web.UI.WebControls.Image
            target = CType(sender,Global.System.Web.UI.WebControls.Image)
            Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
            target.ImageUrl = Global.System.Convert.ToString(GetPasswordStrengthImage(Me.Eval("Password").ToString, CType(Me.Eval("MinimumLowerCaseCharacters"),String), CType(Me.Eval("MinimumNumericCharacters"),String), CType(Me.Eval("MinimumSymbolCharacters"),String), CType(Me.Eval("MinimumUpperCaseCharacters"),String), CType(Me.Eval("PreferredPasswordLength"),String), CType(Me.Eval("RequiresUpperAndLowerCase"),String), CType(Me.Eval("CalculationWeightings"),String)), Global.System.Globalization.CultureInfo.CurrentCulture)
            target.AlternateText = Global.System.Convert.ToString(GetPasswordStrengthText(Me.Eval("Password").ToString, CType(Me.Eval("MinimumLowerCaseCharacters"),String), CType(Me.Eval("MinimumNumericCharacters"),String), CType(Me.Eval("MinimumSymbolCharacters"),String), CType(Me.Eval("MinimumUpperCaseCharacters"),String), CType(Me.Eval("PreferredPasswordLength"),String), CType(Me.Eval("RequiresUpperAndLowerCase"),String), CType(Me.Eval("CalculationWeightings"),String)), Global.System.Globalization.CultureInfo.CurrentCulture)
        End Sub
        
        '''<summary>
        '''__BuildControl__control274 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control274(ByVal __ctrl As Global.System.Web.UI.Control)
            
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                "))
            
            Dim __ctrl1 As Global.System.Web.UI.WebControls.Image = Me.__BuildControl__control275
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            "))
        End Sub
        
        '''<summary>
        '''__BuildControl__control273 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control273() As Global.Telerik.Web.UI.GridTemplateColumn
            Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn
            ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
            ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control274, Nothing)
            ctrl.HeaderText = "Password Strength"
            ctrl.UniqueName = "PasswordStrength"
            ctrl.AllowFiltering = false
            ctrl.Visible = false
            Return ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control276 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control276() As Global.Telerik.Web.UI.GridDateTimeColumn
            Dim ctrl As Global.Telerik.Web.UI.GridDateTimeColumn
            ctrl = New Global.Telerik.Web.UI.GridDateTimeColumn
            
            ctrl.DataField = "ExpiryDate"
            ctrl.HeaderText = "Expiry Date"
            ctrl.SortExpression = "ExpiryDate"
            ctrl.UniqueName = "ExpiryDate"
            ctrl.DataType = GetType(Date)
            ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(130, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(130, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.AllowFiltering = true
            ctrl.Visible = false
            Return ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control206 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control206(ByVal __ctrl As Global.Telerik.Web.UI.GridColumnCollection)
            
            Dim __ctrl1 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control207
            __ctrl.Add(__ctrl1)
            
            Dim __ctrl2 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control223
            __ctrl.Add(__ctrl2)
            
            Dim __ctrl3 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control236
            __ctrl.Add(__ctrl3)
            
            Dim __ctrl4 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control242
            __ctrl.Add(__ctrl4)
            
            Dim __ctrl5 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control246
            __ctrl.Add(__ctrl5)
            
            Dim __ctrl6 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control249
            __ctrl.Add(__ctrl6)
            
            Dim __ctrl7 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control252
            __ctrl.Add(__ctrl7)
            
            Dim __ctrl8 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control255
            __ctrl.Add(__ctrl8)
            
            Dim __ctrl9 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control258
            __ctrl.Add(__ctrl9)
            
            Dim __ctrl10 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control263
            __ctrl.Add(__ctrl10)
            
            Dim __ctrl11 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control273
            __ctrl.Add(__ctrl11)
            
            Dim __ctrl12 As Global.Telerik.Web.UI.GridDateTimeColumn = Me.__BuildControl__control276
            __ctrl.Add(__ctrl12)
        End Sub
        
    End Class
End Namespace
