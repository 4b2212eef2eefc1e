Option Strict On
Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    Private Sub __RenderRadCodeBlock2(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/default.aspx", 53566, 22, True})
        __w.Write(vbCrLf & "                    ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/default.aspx", 53588, 55, False})
        If Request.QueryString("PasswordListID") = "" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/default.aspx", 53643, 85, True})
            __w.Write(vbCrLf & "                    &nbsp;Search Results - All Password Lists" & vbCrLf & "                    ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/default.aspx", 53728, 10, False})
        Else
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/default.aspx", 53738, 45, True})
            __w.Write(vbCrLf & "                    &nbsp;Search Results - ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/default.aspx", 53783, 53, False})
            __w.Write(HttpUtility.HtmlEncode(Session("PasswordList")))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/default.aspx", 53836, 22, True})
            __w.Write(vbCrLf & "                    ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/default.aspx", 53858, 12, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control186() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                 </div>" & vbCrLf & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 53911, 45, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control187() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 54013, 18, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control190() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                        <div>No records found or you must enter some search criteria.</div>" & vbCrLf & "                    ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 54814, 115, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control189(ByVal __ctrl As Control)
        Dim literal As LiteralControl = __BuildControl__control190()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control194() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                    ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 55271, 38, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control199() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "View & Compare History of Changes"
        item.ImageUrl = "~/images/black-history-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 56173, 130, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control200() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Toggle Favorite Status"
        item.ImageUrl = "~/images/black-favorite-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 56357, 120, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control201() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "View Individual Password Permissions"
        item.ImageUrl = "~/images/black-user-accounts-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 56531, 139, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control202() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Copy or Move to Different Password List"
        item.ImageUrl = "~/images/black-copy-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 56724, 133, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control203() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "View Linked Passwords"
        item.ImageUrl = "~/images/black-link-16.png"
        item.Visible = False
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 56911, 131, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control204() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Unlink Password"
        item.ImageUrl = "~/images/black-unlink-16.png"
        item.Visible = False
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 57096, 127, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control205() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Copy or Email Password Permalink"
        item.ImageUrl = "~/images/black-permalink-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 57277, 131, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control206() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Expire Password Now"
        item.ImageUrl = "~/images/black-calendar-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 57462, 117, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control207() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "View Documents"
        item.ImageUrl = "~/images/black-view-document-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 57633, 117, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control208() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Delete"
        item.ImageUrl = "~/images/black-delete-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 57804, 102, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control198(ByVal __ctrl As RadMenuItemCollection)
        Dim historyItem As RadMenuItem = __BuildControl__control199()
        __ctrl.Add(historyItem)
        Dim deleteItem As RadMenuItem
        Dim favoriteItem As RadMenuItem = __BuildControl__control200()
        __ctrl.Add(favoriteItem)
        Dim permissionsItem As RadMenuItem = __BuildControl__control201()
        __ctrl.Add(permissionsItem)
        Dim copyMoveItem As RadMenuItem = __BuildControl__control202()
        __ctrl.Add(copyMoveItem)
        Dim linkedItem As RadMenuItem = __BuildControl__control203()
        __ctrl.Add(linkedItem)
        Dim unlinkItem As RadMenuItem = __BuildControl__control204()
        __ctrl.Add(unlinkItem)
        Dim permalinkItem As RadMenuItem = __BuildControl__control205()
        __ctrl.Add(permalinkItem)
        Dim expireItem As RadMenuItem = __BuildControl__control206()
        __ctrl.Add(expireItem)
        Dim documentsItem As RadMenuItem = __BuildControl__control207()
        __ctrl.Add(documentsItem)
        deleteItem = __BuildControl__control208()
        __ctrl.Add(deleteItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control197() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.GroupSettings.OffsetY = 2
        item.GroupSettings.OffsetX = 1
        item.PostBack = False
        CType(item, IAttributeAccessor).SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")
        item.ImageUrl = "~/images/action2.png"
        item.HoveredImageUrl = "~/images/action2_hover.png"
        item.ExpandedImageUrl = "~/images/action2_expanded.png"
        item.Value = "RootMenu"
        __BuildControl__control198(item.Items)
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 55772, 2260, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control196(ByVal __ctrl As RadMenuItemCollection)
        Dim rootItem As RadMenuItem = __BuildControl__control197()
        __ctrl.Add(rootItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control195() As RadMenu
        Dim menu As New RadMenu()
        menu.TemplateControl = Me
        menu.ApplyStyleSheetSkin(Me)
        menu.ID = "RadMenu1"
        menu.Skin = "Metro"
        CType(menu, IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
        menu.OnClientItemClicking = "onGridMenuClicked"
        menu.BorderColor = System.Drawing.Color.Transparent
        menu.BackColor = System.Drawing.Color.Transparent
        menu.ForeColor = System.Drawing.Color.Transparent
        menu.ClickToOpen = True
        menu.ExpandAnimation.Duration = 1
        menu.CollapseAnimation.Duration = 1
        __BuildControl__control196(menu.Items)
        AddHandler menu.ItemClick, AddressOf RadMenu1_ItemClick
        Me.__PageInspector_SetTraceData(New Object() {menu, Nothing, 55309, 2829, False})
        Return menu
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control209() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 58138, 34, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control193(ByVal __ctrl As Control)
        Dim leadingLiteral As LiteralControl = __BuildControl__control194()
        Dim menu As RadMenu
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(leadingLiteral)
        menu = __BuildControl__control195()
        parser.AddParsedSubObject(menu)
        trailingLiteral = __BuildControl__control209()
        parser.AddParsedSubObject(trailingLiteral)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control192() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control193), Nothing)
        column.UniqueName = "ActionsColumn"
        column.HeaderText = "Actions"
        column.AllowFiltering = False
        column.HeaderStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = WebControls.HorizontalAlign.Left
        column.HeaderStyle.Width = New WebControls.Unit(60.0R, WebControls.UnitType.Pixel)
        column.ItemStyle.Width = New WebControls.Unit(60.0R, WebControls.UnitType.Pixel)
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control212() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 58544, 34, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control213() As WebControls.Image
        Dim listImage As New WebControls.Image()
        listImage.TemplateControl = Me
        listImage.ApplyStyleSheetSkin(Me)
        listImage.ID = "PasswordListImage"
        listImage.BorderWidth = New WebControls.Unit(0.0R, WebControls.UnitType.Pixel)
        CType(listImage, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle; padding-right: 8px; padding-left: 3px;")
        AddHandler listImage.DataBinding, AddressOf __DataBinding__control213
        Me.__PageInspector_SetTraceData(New Object() {listImage, Nothing, 58578, 462, False})
        Return listImage
    End Function

    Public Sub __DataBinding__control213(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim listImage As WebControls.Image = DirectCast(sender, WebControls.Image)
        container = CType(listImage.BindingContainer, GridItem)
        listImage.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "PL_ImageFileName").ToString() <> "", "~/images/lookupimages/" & Me.Eval("PL_ImageFileName").ToString(), "~/images/bullet_key.png"), CultureInfo.CurrentCulture)
        listImage.ToolTip = Convert.ToString("Tree Path = " & ReturnFullTreePath(Me.Eval("TreePath").ToString, Me.Eval("PasswordList").ToString), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control214() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 59040, 76, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control216() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf __DataBind__control216
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 59361, 43, False})
        Return literal
    End Function

    Public Sub __DataBind__control216(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim literal As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, GridItem)
        literal.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("Title")), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control215() As WebControls.LinkButton
        Dim button As New WebControls.LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton1"
        button.CssClass = "GridHyperlink"
        button.CommandName = "EditPassword"
        Dim titleLiteral As DataBoundLiteralControl = __BuildControl__control216()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(titleLiteral)
        AddHandler button.DataBinding, AddressOf __DataBinding__control215
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 59116, 305, False})
        Return button
    End Function

    Public Sub __DataBinding__control215(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim button As WebControls.LinkButton = DirectCast(sender, WebControls.LinkButton)
        container = CType(button.BindingContainer, GridItem)
        button.CommandArgument = Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Me.Eval("PasswordID"), Me.Eval("PasswordListID"), Me.Eval("PasswordList"), Me.Eval("Permissions")), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control217() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                " & vbCrLf & "                                ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 59421, 68, True})
        Return literal
    End Function
End Class
End Namespace
