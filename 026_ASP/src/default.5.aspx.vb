' Builds the controls of a password grid: a template column whose rows each carry a click-to-open
' action menu, plus a row icon, a title link, a notes icon with a tooltip and a favorite marker.
' Each build function creates one control, applies the page skin, sets fixed properties and
' attaches its children, so the order of the Add and AddParsedSubObject calls is the order the
' controls render in. Controls whose content depends on the row hook their DataBinding event to a
' handler that reads fields of the current grid item's data item when that row is data-bound. The
' handlers share no state beyond the page's Eval context and the Session value "Notes_Visible",
' which decides whether notes icons show.
Imports Telerik.Web.UI
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Class passwords_shared_default_aspx
    Inherits passwords_shared_default

    #Region "Control Tree"

    #Region "Control Declarations"

    ''' <summary>
    ''' Builds the "View Linked Passwords" submenu entry, which starts hidden.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control319() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        ' The skin is applied before any explicit property so the values set below override
        ' anything the stylesheet theme supplies.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "View Linked Passwords"
        __ctrl.ImageUrl = "~/images/black-link-16.png"
        ' The item is still added to the submenu, so it keeps its place in the order and can be
        ' shown later without rebuilding the menu.
        __ctrl.Visible = False
        __ctrl.Attributes("style") = "cursor: pointer;"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 79792, 131, False)
        __BuildControl__control319 = __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control320() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Unlink Password"
        __ctrl.ImageUrl = "~/images/black-unlink-16.png"
        ' Starts hidden, like the "View Linked Passwords" entry, while staying in the item
        ' collection.
        __ctrl.Visible = False
        __ctrl.Attributes("style") = "cursor: pointer;"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 79977, 127, False)
        __BuildControl__control320 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the permalink entry, which is visible from the start, unlike the two linked-password
    ''' entries.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control321() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Copy or Email Password Permalink"
        __ctrl.ImageUrl = "~/images/black-permalink-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 80158, 131, False)
        __BuildControl__control321 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the "Expire Password Now" entry; only the text and icon set it apart from its
    ''' neighbours.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control322() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Expire Password Now"
        __ctrl.ImageUrl = "~/images/black-calendar-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 80343, 117, False)
        __BuildControl__control322 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the "View Documents" entry.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control323() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "View Documents"
        __ctrl.ImageUrl = "~/images/black-view-document-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 80514, 117, False)
        __BuildControl__control323 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the "Delete" entry, the last item added to the action submenu.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control324() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Delete"
        __ctrl.ImageUrl = "~/images/black-delete-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 80685, 102, False)
        __BuildControl__control324 = __ctrl
    End Function

    ''' <summary>
    ''' Fills the root item's child collection with ten action entries. Each Add appends, so the
    ''' call order here is the top-to-bottom order users see when the menu opens.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control314(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        Dim __ctrl1 As Telerik.Web.UI.RadMenuItem
        __ctrl1 = __BuildControl__control315()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadMenuItem
        __ctrl2 = __BuildControl__control316()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.RadMenuItem
        __ctrl3 = __BuildControl__control317()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.RadMenuItem
        __ctrl4 = __BuildControl__control318()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Telerik.Web.UI.RadMenuItem
        __ctrl5 = __BuildControl__control319()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Telerik.Web.UI.RadMenuItem
        __ctrl6 = __BuildControl__control320()
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Telerik.Web.UI.RadMenuItem
        __ctrl7 = __BuildControl__control321()
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Telerik.Web.UI.RadMenuItem
        __ctrl8 = __BuildControl__control322()
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Telerik.Web.UI.RadMenuItem
        __ctrl9 = __BuildControl__control323()
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Telerik.Web.UI.RadMenuItem
        __ctrl10 = __BuildControl__control324()
        __ctrl.Add(__ctrl10)
    End Sub

    ''' <summary>
    ''' Builds the single root item that users click to open the action list; its Value "RootMenu2"
    ''' distinguishes it from the child entries.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control313() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        ' Moves the opened submenu 2 pixels down and 1 pixel right of where the menu would
        ' otherwise place it, relative to the root image.
        __ctrl.GroupSettings.OffsetY = 2
        __ctrl.GroupSettings.OffsetX = 1
        ' Clicking the root item only opens its group and does not post the page back.
        __ctrl.PostBack = False
        __ctrl.Attributes("Style") = "height: 18px; margin-top: -2px; cursor: pointer;"
        ' The normal, hovered and expanded images give the root item three visual states, one per
        ' menu state.
        __ctrl.ImageUrl = "~/images/action2.png"
        __ctrl.HoveredImageUrl = "~/images/action2_hover.png"
        __ctrl.ExpandedImageUrl = "~/images/action2_expanded.png"
        __ctrl.Value = "RootMenu2"
        ' The children are attached before the item is returned, so the caller receives a complete
        ' item tree.
        Me.__BuildControl__control314(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 78652, 2261, False)
        __BuildControl__control313 = __ctrl
    End Function

    ''' <summary>
    ''' Attaches the one root item to the menu's top-level collection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control312(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        Dim __ctrl1 As Telerik.Web.UI.RadMenuItem
        __ctrl1 = __BuildControl__control313()
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Builds the per-row action menu and wires both its client-side and server-side click
    ''' handling.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control311() As Telerik.Web.UI.RadMenu
        Dim __ctrl As Telerik.Web.UI.RadMenu

        __ctrl = New Telerik.Web.UI.RadMenu

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadMenu2"
        __ctrl.Skin = "Metro"
        __ctrl.Attributes("style") = "padding-left: 15px; z-index: 10;"
        ' Each item click first calls the client script function "onGrid2MenuClicked" in the
        ' browser, before any postback the item may cause.
        __ctrl.OnClientItemClicking = "onGrid2MenuClicked"
        ' Making the border, background and text colors transparent leaves the root item's image
        ' as the only visible part of the menu bar.
        __ctrl.BorderColor = System.Drawing.Color.Transparent
        __ctrl.BackColor = System.Drawing.Color.Transparent
        __ctrl.ForeColor = System.Drawing.Color.Transparent
        ' With ClickToOpen the submenu opens on click instead of on hover.
        __ctrl.ClickToOpen = True
        ' A duration of 1 makes the expand and collapse animations finish almost at once.
        __ctrl.ExpandAnimation.Duration = 1
        __ctrl.CollapseAnimation.Duration = 1
        Me.__BuildControl__control312(__ctrl.Items)
        ' Server-side item clicks are routed to RadMenu2_ItemClick on this page.
        AddHandler __ctrl.ItemClick, New Telerik.Web.UI.RadMenuEventHandler(AddressOf Me.RadMenu2_ItemClick)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 78188, 2831, False)
        __BuildControl__control311 = __ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal that follows the menu inside the Actions cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control325() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                                ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 81019, 34, True)
        __BuildControl__control325 = __ctrl
    End Function

    ''' <summary>
    ''' Instantiates the Actions cell's content into the container it is given: a literal, the menu,
    ''' then another literal. The template builder calls it once for each row, so every row gets its
    ''' own menu object with its own ten items.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control309(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = __BuildControl__control310()
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadMenu
        __ctrl2 = __BuildControl__control311()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = __BuildControl__control325()
        __parser.AddParsedSubObject(__ctrl3)
    End Sub

    ''' <summary>
    ''' Builds the grid's "ActionsColumn" template column and connects its item template to the cell
    ''' builder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control308() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        Dim __parser As System.Web.UI.ITemplate = Nothing

        __ctrl = New Telerik.Web.UI.GridTemplateColumn

        ' Wraps the cell builder as a bindable template; the Nothing argument supplies no method
        ' for extracting values back out of the template.
        __parser = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control309), Nothing)
        __ctrl.ItemTemplate = __parser
        __ctrl.UniqueName = "ActionsColumn"
        __ctrl.HeaderText = "Actions"
        ' Filtering is turned off because the column holds only the menu and has no data field to
        ' filter on.
        __ctrl.AllowFiltering = False
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        ' Header and item widths are both 60 pixels so the header cell stays aligned with the
        ' cells below it.
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(60, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(60, System.Web.UI.WebControls.UnitType.Pixel)
        __BuildControl__control308 = __ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal placed before the row's password list icon.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control328() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                                ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 81425, 34, True)
        __BuildControl__control328 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the row's password list icon; its picture and tooltip come from the row data through
    ''' the handler hooked below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control329() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordListImage"
        ' A zero border width keeps the image borderless regardless of skin defaults.
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes("Style") = "vertical-align: middle; padding-right: 8px; padding-left: 3px;"
        ' The image URL and tooltip are only set when the row data-binds, so until then the image
        ' has no URL.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control329
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 81459, 462, False)
        __BuildControl__control329 = __ctrl
    End Function

    ''' <summary>
    ''' Chooses the list icon for one row. For PL_ImageFileName "key.png" the URL becomes
    ''' "~/images/lookupimages/key.png"; for an empty or database-null value, whose ToString is an
    ''' empty string, it falls back to "~/images/bullet_key.png".
    ''' </summary>
    Public Sub __DataBinding__control329(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Dim container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "PL_ImageFileName").ToString() <> "", "~/images/lookupimages/" & Me.Eval("PL_ImageFileName").ToString(), "~/images/bullet_key.png"), System.Globalization.CultureInfo.CurrentCulture)
        ' The tooltip is rebuilt for each row from TreePath and PasswordList. A database null
        ' in either becomes an empty string.
        target.ToolTip = System.Convert.ToString("Tree Path = " & ReturnFullTreePath(Me.Eval("TreePath").ToString, Me.Eval("PasswordList").ToString), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Whitespace literal between the list icon and the title link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control330() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                                        " & ChrW(13) & ChrW(10) & "                                ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 81921, 76, True)
        __BuildControl__control330 = __ctrl
    End Function

    ''' <summary>
    ''' Literal holding the row's encoded title; the constructor arguments reserve one static slot
    ''' and one data-bound slot.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control332() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control332
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 82242, 43, False)
        __BuildControl__control332 = __ctrl
    End Function

    ''' <summary>
    ''' Writes the HTML-encoded Title into data-bound slot 0, so markup characters in a title render
    ''' as text inside the link.
    ''' </summary>
    Public Sub __DataBind__control332(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("Title")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the title link that opens a password for editing; the encoded title literal becomes
    ''' its only child and so its visible text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control331() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton1"
        __ctrl.CssClass = "GridHyperlink"
        ' Clicking the link raises a command named "EditPassword", which bubbles up through the
        ' row to the containing grid.
        __ctrl.CommandName = "EditPassword"
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = __BuildControl__control332()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control331
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 81997, 305, False)
        __BuildControl__control331 = __ctrl
    End Function

    ''' <summary>
    ''' Packs four row fields into the link's command argument, separated by the character "¿", in
    ''' the order PasswordID, PasswordListID, PasswordList, Permissions. For example the values 12,
    ''' 3, "Work" and "RW" give "12¿3¿Work¿RW". Code that splits this string depends on that order,
    ''' and a field that itself contains "¿" would add an extra part.
    ''' </summary>
    Public Sub __DataBinding__control331(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.WebControls.LinkButton = CType(sender, System.Web.UI.WebControls.LinkButton)
        Dim container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.CommandArgument = System.Convert.ToString(String.Format("{0}" & "¿" & "{1}" & "¿" & "{2}" & "¿" & "{3}", Me.Eval("PasswordID"), Me.Eval("PasswordListID"), Me.Eval("PasswordList"), Me.Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Whitespace literal between the title link and the notes icon.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control333() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                                " & ChrW(13) & ChrW(10) & "                                ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 82302, 68, True)
        __BuildControl__control333 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the notes icon; the notes tooltip attaches to it by its ID "NotesImage".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control334() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NotesImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes("Style") = "vertical-align: middle;"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control334
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 82370, 565, False)
        __BuildControl__control334 = __ctrl
    End Function

    ''' <summary>
    ''' An empty Notes value, including a database null that ToString turns into an empty string,
    ''' gives the spacer image; any other text gives the comment icon. The icon is hidden when notes
    ''' are empty or when Session("Notes_Visible") equals "False"; the "true" or "false" string is
    ''' converted to a Boolean on assignment.
    ''' </summary>
    Public Sub __DataBinding__control334(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Dim container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Notes").ToString() Is System.DBNull.Value Or DataBinder.Eval(container.DataItem, "Notes").ToString() = "", "~/images/spacer.gif", "~/images/comment.png"), System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = IIf((DataBinder.Eval(container.DataItem, "Notes").ToString() Is System.DBNull.Value Or DataBinder.Eval(container.DataItem, "Notes").ToString() = "") Or Session("Notes_Visible") = "False", "false", "true")
    End Sub

    ''' <summary>
    ''' Whitespace literal before the notes tooltip.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control335() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                                ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 82935, 34, True)
        __BuildControl__control335 = __ctrl
    End Function

    ''' <summary>
    ''' Literal holding the tooltip text, with one data-bound slot filled from Notes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control337() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control337
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 83168, 29, False)
        __BuildControl__control337 = __ctrl
    End Function

    ''' <summary>
    ''' Writes HTML-encoded Notes into slot 0, so the note text is shown literally inside the
    ''' tooltip.
    ''' </summary>
    Public Sub __DataBind__control337(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("Notes").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the tooltip that shows a row's notes next to its notes icon.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control336() As Telerik.Web.UI.RadToolTip
        Dim __ctrl As Telerik.Web.UI.RadToolTip

        __ctrl = New Telerik.Web.UI.RadToolTip

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadToolTip1"
        ' TargetControlID is resolved within the row, so each row's tooltip attaches to that row's
        ' own notes icon; when the icon is hidden it is not rendered and the tooltip has nothing
        ' to attach to.
        __ctrl.TargetControlID = "NotesImage"
        __ctrl.CssClass = "NotesRadToolTip"
        __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        __ctrl.Skin = "Metro"
        ' ManualClose together with Sticky keeps the tooltip open until the user closes it, so its
        ' text can be selected.
        __ctrl.ManualClose = True
        __ctrl.Sticky = True
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = __BuildControl__control337()
        ' The encoded notes literal is parsed in as the tooltip's content, not set through a text
        ' property.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 82969, 249, False)
        __BuildControl__control336 = __ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between the notes tooltip and the favorite marker.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control338() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                                            " & ChrW(13) & ChrW(10) & "                                ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 83218, 80, True)
        __BuildControl__control338 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the favorite marker; its title attribute gives a fixed hover text, while the picture
    ''' depends on the row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control339() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Favorite"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes("Style") = "vertical-align: middle;"
        __ctrl.Attributes("title") = "Favorite Password"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control339
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 83298, 421, False)
        __BuildControl__control339 = __ctrl
    End Function

    ''' <summary>
    ''' A FavoritePassword value of "0" gives the spacer image and hides the marker; any other
    ''' value, for example "1", shows "~/images/favorite.png". The "true" or "false" string is
    ''' converted to a Boolean on assignment to Visible.
    ''' </summary>
    Public Sub __DataBinding__control339(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Dim container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "FavoritePassword").ToString() = "0", "~/images/spacer.gif", "~/images/favorite.png"), System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = IIf(DataBinder.Eval(container.DataItem, "FavoritePassword").ToString() = "0", "false", "true")
    End Sub

    ''' <summary>
    ''' Whitespace literal that follows the favorite marker.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control340() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                                            " & ChrW(13) & ChrW(10) & "                                ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 83719, 80, True)
        __BuildControl__control340 = __ctrl
    End Function

    #End Region

    #End Region

End Class
End Namespace
