Option Explicit On

Imports System.Web
Imports System.Web.Caching
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''Control __control145.  Do not remove this method.
    '''</summary>
    Public Sub __DataBinding__control145(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image
        target = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.ImageUrl = System.Convert.ToString(IIf((DataBinder.Eval(Container.DataItem, "Notes").ToString() Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "Notes").ToString() = ""), "~/images/spacer.gif", "~/images/comment.png"), System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = CType(IIf((((DataBinder.Eval(Container.DataItem, "Notes").ToString() Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "Notes").ToString() = "") Or (Session("Notes_Visible") = "False"))), "false", "true"), Boolean)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control147
        Return ctrl
    End Function

    '''<summary>
    '''Control __control147.  Do not remove this method.
    '''</summary>
    Public Sub __DataBind__control147(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(Web.HttpUtility.HtmlEncode(Me.Eval("Notes").ToString), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As Telerik.Web.UI.RadToolTip
        Dim ctrl As Telerik.Web.UI.RadToolTip
        ctrl = New Telerik.Web.UI.RadToolTip()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadToolTip1"
        ctrl.CssClass = "NotesRadToolTip"
        ctrl.TargetControlID = "NotesImage"
        ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        ctrl.Skin = "Windows7"
        ctrl.ManualClose = True
        ctrl.Sticky = True
        Dim notesLiteral As System.Web.UI.DataBoundLiteralControl = __BuildControl__control147()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(notesLiteral)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As System.Web.UI.WebControls.Image
        Dim ctrl As System.Web.UI.WebControls.Image
        ctrl = New System.Web.UI.WebControls.Image()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Favorite"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Favorite Password")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control148
        Return ctrl
    End Function

    '''<summary>
    '''Control __control148.  Do not remove this method.
    '''</summary>
    Public Sub __DataBinding__control148(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image
        target = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "FavoritePassword").ToString() = "0", "~/images/spacer.gif", "~/images/favorite.png"), System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = CType(IIf(DataBinder.Eval(Container.DataItem, "FavoritePassword").ToString() = "0", "false", "true"), Boolean)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As System.Web.UI.WebControls.ImageButton
        Dim ctrl As System.Web.UI.WebControls.ImageButton
        ctrl = New System.Web.UI.WebControls.ImageButton()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DocumentButton"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.OnClientClick = "viewPasswordDocuments(this.id); return false;"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control149
        Return ctrl
    End Function

    '''<summary>
    '''Control __control149.  Do not remove this method.
    '''</summary>
    Public Sub __DataBinding__control149(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.ImageButton
        target = CType(sender, System.Web.UI.WebControls.ImageButton)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "DocumentCount").ToString() = "0", "~/images/spacer.gif", "~/images/document_13x13.png"), System.Globalization.CultureInfo.CurrentCulture)
        target.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("Title"), Eval("PasswordListID"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = CType(IIf(DataBinder.Eval(Container.DataItem, "DocumentCount").ToString() = "0", "false", "true"), Boolean)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control150() As Telerik.Web.UI.RadToolTip
        Dim ctrl As Telerik.Web.UI.RadToolTip
        ctrl = New Telerik.Web.UI.RadToolTip()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadToolTip2"
        ctrl.TargetControlID = "DocumentButton"
        ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        ctrl.Skin = "Windows7"
        ctrl.AutoCloseDelay = 60000
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Click to view documents"))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control151() As System.Web.UI.WebControls.Image
        Dim ctrl As System.Web.UI.WebControls.Image
        ctrl = New System.Web.UI.WebControls.Image()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkedPasswordButton"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AlternateText = "This password record is linked to another Password List"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control151
        Return ctrl
    End Function

    '''<summary>
    '''Control __control151.  Do not remove this method.
    '''</summary>
    Public Sub __DataBinding__control151(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image
        target = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "LinkID").ToString() = "", "~/images/spacer.gif", "~/images/link.png"), System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = CType(IIf((DataBinder.Eval(Container.DataItem, "LinkID").ToString() Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "LinkID").ToString() = ""), "false", "true"), Boolean)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As System.Web.UI.WebControls.ImageButton
        Dim ctrl As System.Web.UI.WebControls.ImageButton
        ctrl = New System.Web.UI.WebControls.ImageButton()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IndividualPermissionsButton"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AlternateText = "Click to view Individual Permissions for the Password"
        ctrl.OnClientClick = "viewIndividualPermissions(this.id); return false;"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control152
        Return ctrl
    End Function

    '''<summary>
    '''Control __control152.  Do not remove this method.
    '''</summary>
    Public Sub __DataBinding__control152(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.ImageButton
        target = CType(sender, System.Web.UI.WebControls.ImageButton)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "IndividualPermissions").ToString() = "0", "~/images/spacer.gif", "~/images/useraccount_12x12.png"), System.Globalization.CultureInfo.CurrentCulture)
        target.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Eval("PasswordList"), Eval("PasswordID"), Eval("Title"), Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = CType(IIf(DataBinder.Eval(Container.DataItem, "IndividualPermissions").ToString() = "0", "false", "true"), Boolean)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control141(ByVal __ctrl As System.Web.UI.Control)
        Dim iconImage As System.Web.UI.WebControls.Image
        Dim titleLink As System.Web.UI.WebControls.LinkButton
        Dim notesImage As System.Web.UI.WebControls.Image
        Dim notesToolTip As Telerik.Web.UI.RadToolTip
        Dim favoriteImage As System.Web.UI.WebControls.Image
        Dim documentButton As System.Web.UI.WebControls.ImageButton
        Dim documentToolTip As Telerik.Web.UI.RadToolTip
        Dim linkedPasswordImage As System.Web.UI.WebControls.Image
        Dim permissionsButton As System.Web.UI.WebControls.ImageButton
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        iconImage = __BuildControl__control142()
        parser.AddParsedSubObject(iconImage)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                "))
        titleLink = __BuildControl__control143()
        parser.AddParsedSubObject(titleLink)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                " & vbCrLf & "                                "))
        notesImage = __BuildControl__control145()
        parser.AddParsedSubObject(notesImage)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        notesToolTip = __BuildControl__control146()
        parser.AddParsedSubObject(notesToolTip)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            " & vbCrLf & "                                "))
        favoriteImage = __BuildControl__control148()
        parser.AddParsedSubObject(favoriteImage)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            " & vbCrLf & "                                "))
        documentButton = __BuildControl__control149()
        parser.AddParsedSubObject(documentButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        documentToolTip = __BuildControl__control150()
        parser.AddParsedSubObject(documentToolTip)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            " & vbCrLf & "                                "))
        linkedPasswordImage = __BuildControl__control151()
        parser.AddParsedSubObject(linkedPasswordImage)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("                                            " & vbCrLf & "                                        " & vbCrLf & "                                "))
        permissionsButton = __BuildControl__control152()
        parser.AddParsedSubObject(permissionsButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("                                            " & vbCrLf & "                                        " & vbCrLf & "                            "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        ctrl = New Telerik.Web.UI.GridTemplateColumn()
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control141), Nothing)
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

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        ctrl.SetStaticString(0, vbCrLf & "                                <div style=""margin-right: 16px; float: left;"">" & vbCrLf & "                                    ")
        ctrl.SetStaticString(1, vbCrLf & "                                </div>" & vbCrLf & vbCrLf & "                                ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control156
        Return ctrl
    End Function

    '''<summary>
    '''Control __control156.  Do not remove this method.
    '''</summary>
    Public Sub __DataBind__control156(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "UserName").ToString() = "", "&nbsp;", Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control158() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        ctrl.SetStaticString(0, vbCrLf & "                                        <div class=""multiple"" style=""margin-top: 2px;"" id=""")
        ctrl.SetStaticString(1, """ commandargument=""")
        ctrl.SetStaticString(2, """ title=""Copy UserName to clipboard"">")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control158
        Return ctrl
    End Function

    '''<summary>
    '''Control __control158.  Do not remove this method.
    '''</summary>
    Public Sub __DataBind__control158(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(cs_lib.XOREncryption("9119", Eval("UserName").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", "UserName", Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), Web.HttpUtility.HtmlEncode(CStr(Me.Eval("PasswordList"))), Eval("PasswordListID"), Web.HttpUtility.HtmlEncode(Eval("Username").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control157() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ctrl.ID = "d_clip_container"
        Dim clipLiteral As System.Web.UI.DataBoundLiteralControl = __BuildControl__control158()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(clipLiteral)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control157
        Return ctrl
    End Function

    '''<summary>
    '''Control __control157.  Do not remove this method.
    '''</summary>
    Public Sub __DataBinding__control157(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.HtmlControls.HtmlGenericControl
        target = CType(sender, System.Web.UI.HtmlControls.HtmlGenericControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.Visible = CType(IIf(DataBinder.Eval(Container.DataItem, "UserName").ToString() = "", "false", "true"), Boolean)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ctrl.TemplateControl = Me
        ctrl.ID = "UsernameWrapper1"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Dim userNameLiteral As System.Web.UI.DataBoundLiteralControl = __BuildControl__control156()
        Dim clipContainer As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(userNameLiteral)
        clipContainer = __BuildControl__control157()
        parser.AddParsedSubObject(clipContainer)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control154(ByVal __ctrl As System.Web.UI.Control)
        Dim wrapper As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        wrapper = __BuildControl__control155()
        parser.AddParsedSubObject(wrapper)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                </div>" & vbCrLf & "                            "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        ctrl = New Telerik.Web.UI.GridTemplateColumn()
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control154), Nothing)
        ctrl.UniqueName = "UserName"
        ctrl.DataField = "UserName"
        ctrl.SortExpression = "UserName"
        ctrl.HeaderText = "User Name"
        ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        ctrl.AutoPostBackOnFilter = True
        ctrl.Visible = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                ")
        ctrl.SetStaticString(1, vbCrLf & "                                ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control161
        Return ctrl
    End Function

    '''<summary>
    '''Control __control161.  Do not remove this method.
    '''</summary>
    Public Sub __DataBind__control161(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(IIf((DataBinder.Eval(Container.DataItem, "Description").ToString() Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "Description").ToString() = ""), "&nbsp;", Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control160(ByVal __ctrl As System.Web.UI.Control)
        Dim descriptionLiteral As System.Web.UI.DataBoundLiteralControl = __BuildControl__control161()
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(descriptionLiteral)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control162(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
    End Sub
End Class
End Namespace
