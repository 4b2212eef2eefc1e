Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control218 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control218() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Unlink Password"
        ctrl.ImageUrl = "~/images/unlink.png"
        ctrl.Visible = False
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        __BuildControl__control218 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control219 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control219() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Copy or Email Password Permalink"
        ctrl.ImageUrl = "~/images/web_link.png"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        __BuildControl__control219 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control220 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control220() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Expire Password Now"
        ctrl.ImageUrl = "~/images/expire.png"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        __BuildControl__control220 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control221 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control221() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "View Documents"
        ctrl.ImageUrl = "~/images/action_document.png"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        __BuildControl__control221 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control222 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control222() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Delete"
        ctrl.ImageUrl = "~/images/delete.gif"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        __BuildControl__control222 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control212 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control212(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl2 = Me.__BuildControl__control213
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl3 = Me.__BuildControl__control214
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl4 = Me.__BuildControl__control215
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl5 = Me.__BuildControl__control216
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl6 = Me.__BuildControl__control217
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl7 = Me.__BuildControl__control218
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl8 = Me.__BuildControl__control219
        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl9 = Me.__BuildControl__control220
        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl10 = Me.__BuildControl__control221
        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl11 = Me.__BuildControl__control222
        __ctrl.Add(__ctrl11)

    End Sub

    '''<summary>
    '''__BuildControl__control211 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control211() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.GroupSettings.OffsetY = 2
        ctrl.GroupSettings.OffsetX = 1
        ctrl.PostBack = False
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")
        ctrl.ImageUrl = "~/images/action2.png"
        ctrl.HoveredImageUrl = "~/images/action2_hover.png"
        ctrl.ExpandedImageUrl = "~/images/action2_expanded.png"
        ctrl.Value = "RootMenu2"
        __BuildControl__control212(ctrl.Items)

        __BuildControl__control211 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control210 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control210(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl2 = Me.__BuildControl__control211
        __ctrl.Add(__ctrl2)

    End Sub

    '''<summary>
    '''__BuildControl__control209 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control209() As Global.Telerik.Web.UI.RadMenu
        Dim ctrl As Global.Telerik.Web.UI.RadMenu

        ctrl = New Global.Telerik.Web.UI.RadMenu

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMenu2"
        ctrl.EnableEmbeddedSkins = False
        ctrl.Skin = "Action"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 10px;")
        ctrl.OnClientItemClicking = "onGrid2MenuClicked"
        ctrl.BorderColor = System.Drawing.Color.Transparent
        ctrl.BackColor = System.Drawing.Color.Transparent
        ctrl.ForeColor = System.Drawing.Color.Transparent
        ctrl.ClickToOpen = True
        ctrl.ExpandAnimation.Duration = 1
        ctrl.CollapseAnimation.Duration = 1
        __BuildControl__control210(ctrl.Items)
        AddHandler ctrl.ItemClick, AddressOf Me.RadMenu2_ItemClick

        __BuildControl__control209 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control208 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control208(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor

        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))

        Dim __ctrl2 As Global.Telerik.Web.UI.RadMenu
        __ctrl2 = Me.__BuildControl__control209
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))

    End Sub

    '''<summary>
    '''__BuildControl__control207 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control207() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control208), Nothing)
        ctrl.UniqueName = "ActionsColumn"
        ctrl.HeaderText = "Actions"
        ctrl.AllowFiltering = False
        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(50, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(50, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __BuildControl__control207 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control225 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control225() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordListImage"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle; padding-right: 8px; padding-left: 3px;")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control225

        __BuildControl__control225 = ctrl

    End Function

    '''<summary>
    '''__DataBinding__control225 method.
    '''</summary>
    Public Sub __DataBinding__control225(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.Image
        target = CType(sender, Global.System.Web.UI.WebControls.Image)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.ImageUrl = System.Convert.ToString(Microsoft.VisualBasic.IIf(Not System.Web.UI.DataBinder.Eval(Container.DataItem, "PL_ImageFileName").ToString = "", "~/images/lookupimages/" & Eval("PL_ImageFileName").ToString, "~/images/bullet_key.png"), System.Globalization.CultureInfo.CurrentCulture)
        target.ToolTip = System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(Eval("PasswordList"), System.Globalization.CultureInfo.CurrentCulture)) & "<br>(Tree Path = " & System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(Eval("TreePath"), System.Globalization.CultureInfo.CurrentCulture)) & ")", System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control227 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control227() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control227

        __BuildControl__control227 = ctrl

    End Function

    '''<summary>
    '''__DataBind__control227 method.
    '''</summary>
    Public Sub __DataBind__control227(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(CStr(Eval("Title"))), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control226 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control226() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = New Global.System.Web.UI.WebControls.LinkButton

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton1"
        ctrl.CommandName = "EditPassword"

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = Me.__BuildControl__control227

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control226

        __BuildControl__control226 = ctrl

    End Function

    '''<summary>
    '''__DataBinding__control226 method.
    '''</summary>
    Public Sub __DataBinding__control226(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.LinkButton
        target = CType(sender, Global.System.Web.UI.WebControls.LinkButton)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Eval("PasswordID"), Eval("PasswordListID"), Eval("PasswordList"), Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control228 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control228() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NotesImage"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control228

        __BuildControl__control228 = ctrl

    End Function

    '''<summary>
    '''__DataBinding__control228 method.
    '''</summary>
    Public Sub __DataBinding__control228(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.Image
        target = CType(sender, Global.System.Web.UI.WebControls.Image)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.ImageUrl = System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString Is DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString = "", "~/images/spacer.gif", "~/images/comment.png"), System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = CBool(Microsoft.VisualBasic.IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString Is DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString = "" Or Session.Item("Notes_Visible") = "False", "false", "true"))

    End Sub

    '''<summary>
    '''__BuildControl__control230 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control230() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control230

        __BuildControl__control230 = ctrl

    End Function

    '''<summary>
    '''__DataBind__control230 method.
    '''</summary>
    Public Sub __DataBind__control230(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Eval("Notes").ToString), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control229 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control229() As Global.Telerik.Web.UI.RadToolTip
        Dim ctrl As Global.Telerik.Web.UI.RadToolTip

        ctrl = New Global.Telerik.Web.UI.RadToolTip

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadToolTip1"
        ctrl.TargetControlID = "NotesImage"
        ctrl.CssClass = "NotesRadToolTip"
        ctrl.RelativeTo = Global.Telerik.Web.UI.ToolTipRelativeDisplay.Element
        ctrl.Position = Global.Telerik.Web.UI.ToolTipPosition.BottomCenter
        ctrl.Skin = "Windows7"
        ctrl.ManualClose = True
        ctrl.Sticky = True

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = Me.__BuildControl__control230

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl)

        __BuildControl__control229 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control231 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control231() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Favorite"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Favorite Password")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control231

        __BuildControl__control231 = ctrl

    End Function

    '''<summary>
    '''__DataBinding__control231 method.
    '''</summary>
    Public Sub __DataBinding__control231(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.Image
        target = CType(sender, Global.System.Web.UI.WebControls.Image)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.ImageUrl = System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "FavoritePassword").ToString = "0", "~/images/spacer.gif", "~/images/favorite.png"), System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = CBool(Microsoft.VisualBasic.IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "FavoritePassword").ToString = "0", "false", "true"))

    End Sub

    '''<summary>
    '''__BuildControl__control232 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control232() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton

        ctrl = New Global.System.Web.UI.WebControls.ImageButton

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DocumentButton"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.OnClientClick = "viewPasswordDocuments(this.id); return false;"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control232

        __BuildControl__control232 = ctrl

    End Function

    '''<summary>
    '''__DataBinding__control232 method.
    '''</summary>
    Public Sub __DataBinding__control232(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.ImageButton
        target = CType(sender, Global.System.Web.UI.WebControls.ImageButton)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.ImageUrl = System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "DocumentCount").ToString = "0", "~/images/spacer.gif", "~/images/document_13x13.png"), System.Globalization.CultureInfo.CurrentCulture)
        CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("Title"), Eval("PasswordListID"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture))
        target.Visible = CBool(Microsoft.VisualBasic.IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "DocumentCount").ToString = "0", "false", "true"))

    End Sub

    '''<summary>
    '''__BuildControl__control233 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control233() As Global.Telerik.Web.UI.RadToolTip
        Dim ctrl As Global.Telerik.Web.UI.RadToolTip

        ctrl = New Global.Telerik.Web.UI.RadToolTip

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadToolTip2"
        ctrl.TargetControlID = "DocumentButton"
        ctrl.RelativeTo = Global.Telerik.Web.UI.ToolTipRelativeDisplay.Element
        ctrl.Position = Global.Telerik.Web.UI.ToolTipPosition.BottomCenter
        ctrl.Skin = "Windows7"
        ctrl.AutoCloseDelay = 60000

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Click to view documents"))

        __BuildControl__control233 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control234 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control234() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkedPasswordButton"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AlternateText = "This password record is linked to another Password List"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control234

        __BuildControl__control234 = ctrl

    End Function

    '''<summary>
    '''__DataBinding__control234 method.
    '''</summary>
    Public Sub __DataBinding__control234(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.Image
        target = CType(sender, Global.System.Web.UI.WebControls.Image)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.ImageUrl = System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "LinkID").ToString = "", "~/images/spacer.gif", "~/images/link.png"), System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = CBool(Microsoft.VisualBasic.IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "LinkID").ToString Is DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "LinkID").ToString = "", "false", "true"))

    End Sub

    '''<summary>
    '''__BuildControl__control235 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control235() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton

        ctrl = New Global.System.Web.UI.WebControls.ImageButton

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IndividualPermissionsButton"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AlternateText = "Click to view Individual Permissions for the Password"
        ctrl.OnClientClick = "viewIndividualPermissions(this.id); return false;"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control235

        __BuildControl__control235 = ctrl

    End Function

End Class
End Namespace
