' Builds the cell content for a Telerik grid's Title column and binds each row's status icons to
' that row's data. The column builder registers a template builder, and for each grid row that
' builder adds child controls in a fixed order. Among them are a notes icon with a sticky tooltip
' showing the HTML-encoded notes, a favorite icon, a documents button with its own tooltip, a
' linked-record icon and an individual-permissions button, with whitespace literals between them.
' Each icon's DataBinding handler reads the row's DataItem, then either shows the real icon or
' sets a spacer image and hides the control. The two buttons call client script instead of posting
' back, and each carries row fields in a hiddenValues attribute joined by the ¿ character. A
' second template builder renders a tree-path cell.
Imports Telerik.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI
Imports System.Web.HttpUtility
Imports System.Web

Namespace ASP
Partial Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default


    ''' <summary>
    ''' Creates the notes icon; its ID must stay "NotesImage" because the notes tooltip locates its
    ''' target by that ID. The URL and visibility are left unset until the row data-binds.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control218() As System.Web.UI.WebControls.Image
        Dim __ctrl As New System.Web.UI.WebControls.Image
        ' Setting TemplateControl lets the "~/images/..." URLs chosen at bind time resolve against
        ' this page; ApplyStyleSheetSkin runs before the explicit settings below, so those
        ' settings override any theme skin.
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NotesImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        ' The raw style attribute keeps the icon vertically centred on the text line beside the
        ' title.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control218
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59489, 565, False})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Chooses the notes icon for one row. DataBinder.Eval returns DBNull for a null column, and
    ''' DBNull.ToString gives an empty string, so null and empty notes both take the empty-string
    ''' branch.
    ''' </summary>
    Public Sub __DataBinding__control218(ByVal sender As Object, ByVal e As System.EventArgs)
        
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image

        target = CType(sender,System.Web.UI.WebControls.Image)
        ' BindingContainer is the grid row that instantiated the template, and its DataItem is the
        ' record being bound; the CType throws InvalidCastException if this template is bound
        ' outside a Telerik GridItem.
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Empty notes get the spacer image. Any text, even a single space, gets the comment icon,
        ' because nothing is trimmed.
        target.ImageUrl = Convert.ToString(Iif((System.Web.UI.DataBinder.Eval(Container.DataItem,"Notes").ToString Is System.DBNull.Value) Or (System.Web.UI.DataBinder.Eval(Container.DataItem,"Notes").ToString = ""), "~/images/spacer.gif", "~/images/comment.png"),System.Globalization.CultureInfo.CurrentCulture)
        ' Iif yields the strings "false" or "true", which VB converts to the Boolean Visible.
        ' Session "Notes_Visible" hides notes icons only when it equals "False". If that key is
        ' missing, the session value is Nothing, which VB compares as an empty string, so icons
        ' for rows with notes stay visible.
        target.Visible = Iif(((System.Web.UI.DataBinder.Eval(Container.DataItem,"Notes").ToString Is System.DBNull.Value) Or (System.Web.UI.DataBinder.Eval(Container.DataItem,"Notes").ToString = "")) Or (Session.Item("Notes_Visible") = "False"), "false", "true")

    End Sub
    
    ''' <summary>
    ''' Whitespace literal that sits between the notes icon and its tooltip; it keeps the markup's
    ''' line break and carries no data.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control219() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("" & ControlChars.CrLf & "                                ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60054, 34, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Body of the notes tooltip, holding only the encoded notes text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control221() As System.Web.UI.DataBoundLiteralControl
        ' The arguments give zero static strings and one data-bound slot, so the control renders
        ' nothing but the value set at bind time.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(1,1)        
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control221
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60287, 29, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the tooltip body from the row's Notes field. Me.Eval reads the current item from the
    ''' page's data-binding context, which during row binding is the same record as
    ''' Container.DataItem.
    ''' </summary>
    Public Sub __DataBind__control221(ByVal sender As Object, ByVal e As System.EventArgs)
        
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)

        ' HtmlEncode runs before the text reaches the literal, so notes such as "<b>x</b>" appear
        ' as literal characters rather than markup. A DBNull Notes value ends up as an empty body.
        target.SetDataBoundString(0, Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("Notes").ToString),System.Globalization.CultureInfo.CurrentCulture))
        
    End Sub


    ''' <summary>
    ''' Tooltip for the notes icon, attached through TargetControlID "NotesImage". If the image is
    ''' renamed, this ID must change with it. Icon and tooltip are built in the same template
    ''' instance for each row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control220() As Telerik.Web.UI.RadToolTip
        Dim __ctrl As New Telerik.Web.UI.RadToolTip
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadToolTip1"
        __ctrl.CssClass = "NotesRadToolTip"
        __ctrl.TargetControlID = "NotesImage"
        __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        __ctrl.Skin = "Metro"
        ' ManualClose and Sticky keep the tooltip open while the pointer moves onto it and until
        ' the user closes it, so long notes can be read.
        __ctrl.ManualClose = True
        __ctrl.Sticky = True
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control221()
        ' The encoded-notes literal becomes the tooltip's only child, and the tooltip shows that
        ' child as its content.
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60088, 249, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control222() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("" & ControlChars.CrLf & "                                            " & ControlChars.CrLf & "                                ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60337, 80, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Favorite icon. The title attribute gives a fixed hover text whichever image URL binding
    ''' picks.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control223() As System.Web.UI.WebControls.Image
        Dim __ctrl As New System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Favorite"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Favorite Password")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control223
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60417, 421, False})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Shows the favorite icon unless FavoritePassword reads exactly "0". For example, 1 shows the
    ''' icon, and a DBNull value becomes "" and also shows it.
    ''' </summary>
    Public Sub __DataBinding__control223(ByVal sender As Object, ByVal e As System.EventArgs)
        
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image

        target = CType(sender,System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.ImageUrl = Convert.ToString(Iif(System.Web.UI.DataBinder.Eval(Container.DataItem,"FavoritePassword").ToString = "0", "~/images/spacer.gif", "~/images/favorite.png"),System.Globalization.CultureInfo.CurrentCulture)
        ' Visibility repeats the same "0" test as the URL, so the two conditions have to be
        ' changed together.
        target.Visible = Iif(System.Web.UI.DataBinder.Eval(Container.DataItem,"FavoritePassword").ToString = "0", "false", "true")
        
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control224() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("" & ControlChars.CrLf & "                                            " & ControlChars.CrLf & "                                ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60838, 80, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Documents button. The click passes the element's client id to viewPasswordDocuments and then
    ''' returns false, which cancels the ImageButton's postback, so no server click event fires.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control225() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As New System.Web.UI.WebControls.ImageButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DocumentButton"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.OnClientClick = "viewPasswordDocuments(this.id); return false;"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control225
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60918, 656, False})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Shows the documents button only when DocumentCount is not "0", and stores row details on it
    ''' for client script.
    ''' </summary>
    Public Sub __DataBinding__control225(ByVal sender As Object, ByVal e As System.EventArgs)
        
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.ImageButton

        target = CType(sender,System.Web.UI.WebControls.ImageButton)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.ImageUrl = Convert.ToString(Iif(System.Web.UI.DataBinder.Eval(Container.DataItem,"DocumentCount").ToString = "0", "~/images/spacer.gif", "~/images/document_13x13.png"),System.Globalization.CultureInfo.CurrentCulture)
        ' hiddenValues holds six fields in this order: PasswordID, Title, PasswordListID,
        ' PasswordList, LinkID, Permissions. For example, 12, Mail, 3, Team, an empty LinkID and 2
        ' give "12¿Mail¿3¿Team¿¿2". Client code splitting on ¿ relies on this order, and a title
        ' containing ¿ would add a segment and shift every later field.
        CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues",Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}",Me.Eval("PasswordID"),Me.Eval("Title"),Me.Eval("PasswordListID"),Me.Eval("PasswordList"),Me.Eval("LinkID"),Me.Eval("Permissions")),System.Globalization.CultureInfo.CurrentCulture))
        target.Visible = Iif(System.Web.UI.DataBinder.Eval(Container.DataItem,"DocumentCount").ToString = "0", "false", "true")
        
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control226() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("" & ControlChars.CrLf & "                                ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61574, 34, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fixed text shown inside the documents tooltip.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control228() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("Click to view documents")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61774, 23, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Tooltip for the documents button. Unlike the notes tooltip it is not sticky, and it hides
    ''' itself after its AutoCloseDelay of 60000 milliseconds, one minute.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control227() As Telerik.Web.UI.RadToolTip
        Dim __ctrl As New Telerik.Web.UI.RadToolTip
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadToolTip2"
        __ctrl.TargetControlID = "DocumentButton"
        __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        __ctrl.Skin = "Metro"
        __ctrl.AutoCloseDelay = 60000
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control228()
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61608, 210, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control229() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("" & ControlChars.CrLf & "                                            " & ControlChars.CrLf & "                                ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61818, 80, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Linked-record icon. AlternateText describes the link state; rows without a link don't render
    ''' it, because binding sets Visible to false.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control230() As System.Web.UI.WebControls.Image
        Dim __ctrl As New System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkedPasswordButton"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AlternateText = "This password record is linked to another Password List"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control230
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61898, 531, False})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Tests LinkID for emptiness rather than for "0". A DBNull or empty LinkID gives the spacer
    ''' and hides the icon, while any other value, even "0", shows the link icon.
    ''' </summary>
    Public Sub __DataBinding__control230(ByVal sender As Object, ByVal e As System.EventArgs)
        
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image

        target = CType(sender,System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.ImageUrl = Convert.ToString(Iif(System.Web.UI.DataBinder.Eval(Container.DataItem,"LinkID").ToString = "", "~/images/spacer.gif", "~/images/link.png"),System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = Iif((System.Web.UI.DataBinder.Eval(Container.DataItem,"LinkID").ToString Is System.DBNull.Value) Or (System.Web.UI.DataBinder.Eval(Container.DataItem,"LinkID").ToString = ""), "false", "true")
        
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control231() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("                                            " & ControlChars.CrLf & "                                        " & ControlChars.CrLf & "                                ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62429, 120, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Individual-permissions button, wired like the documents button but calling
    ''' viewIndividualPermissions. Its click also returns false, so nothing posts back.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control232() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As New System.Web.UI.WebControls.ImageButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "IndividualPermissionsButton"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AlternateText = "Click to view Individual Permissions for the Password"
        __ctrl.OnClientClick = "viewIndividualPermissions(this.id); return false;"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control232
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62549, 717, False})
        Return __ctrl
    End Function
    
    Public Sub __DataBinding__control232(ByVal sender As Object, ByVal e As System.EventArgs)
        
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.ImageButton

        target = CType(sender,System.Web.UI.WebControls.ImageButton)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.ImageUrl = Convert.ToString(Iif(System.Web.UI.DataBinder.Eval(Container.DataItem,"IndividualPermissions").ToString = "0", "~/images/spacer.gif", "~/images/useraccount_12x12.png"),System.Globalization.CultureInfo.CurrentCulture)
        ' Four fields in a different order from the documents button: PasswordList, PasswordID,
        ' Title, PasswordListID. Script reading this attribute must split it by this order, not by
        ' the six-field one.
        CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues",Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}",Me.Eval("PasswordList"),Me.Eval("PasswordID"),Me.Eval("Title"),Me.Eval("PasswordListID")),System.Globalization.CultureInfo.CurrentCulture))
        ' Shown only when IndividualPermissions is not "0", matching the URL test above.
        target.Visible = Iif(System.Web.UI.DataBinder.Eval(Container.DataItem,"IndividualPermissions").ToString = "0", "false", "true")
        
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control233() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("                                            " & ControlChars.CrLf & "                                " & ControlChars.CrLf & "                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63266, 108, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills one row's template container. The order of AddParsedSubObject calls is the render
    ''' order, so each tooltip follows its target and whitespace literals fall between icons; moving
    ''' a call moves that control in the cell's markup. Each builder call creates new controls, so
    ''' rows never share instances.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control211(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.LiteralControl
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        Dim __ctrl3 As System.Web.UI.LiteralControl
        Dim __ctrl4 As System.Web.UI.WebControls.ImageButton
        Dim __ctrl5 As System.Web.UI.LiteralControl
        Dim __ctrl6 As Telerik.Web.UI.RadToolTip
        Dim __ctrl7 As System.Web.UI.LiteralControl
        Dim __ctrl8 As System.Web.UI.WebControls.Image
        Dim __ctrl9 As System.Web.UI.LiteralControl
        Dim __ctrl10 As System.Web.UI.WebControls.Image
        Dim __ctrl11 As System.Web.UI.LiteralControl
        Dim __ctrl12 As System.Web.UI.WebControls.ImageButton
        Dim __ctrl13 As System.Web.UI.LiteralControl
        Dim __ctrl14 As System.Web.UI.WebControls.LinkButton
        Dim __ctrl15 As System.Web.UI.LiteralControl
        Dim __ctrl16 As System.Web.UI.WebControls.Image
        Dim __ctrl17 As System.Web.UI.LiteralControl
        Dim __ctrl18 As Telerik.Web.UI.RadToolTip
        Dim __ctrl19 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control212()
        ' Adding through IParserAccessor treats these as parsed children of the container,
        ' appended to its Controls collection.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl8 = Me.__BuildControl__control213()
        __parser.AddParsedSubObject(__ctrl8)
        __ctrl9 = Me.__BuildControl__control214()
        __parser.AddParsedSubObject(__ctrl9)
        __ctrl14 = Me.__BuildControl__control215()
        __parser.AddParsedSubObject(__ctrl14)
        __ctrl15 = Me.__BuildControl__control217()
        __parser.AddParsedSubObject(__ctrl15)
        __ctrl16 = Me.__BuildControl__control218()
        __parser.AddParsedSubObject(__ctrl16)
        __ctrl17 = Me.__BuildControl__control219()
        __parser.AddParsedSubObject(__ctrl17)
        __ctrl18 = Me.__BuildControl__control220()
        __parser.AddParsedSubObject(__ctrl18)
        __ctrl19 = Me.__BuildControl__control222()
        __parser.AddParsedSubObject(__ctrl19)
        __ctrl2 = Me.__BuildControl__control223()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control224()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControl__control225()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control226()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = Me.__BuildControl__control227()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = Me.__BuildControl__control229()
        __parser.AddParsedSubObject(__ctrl7)
        __ctrl10 = Me.__BuildControl__control230()
        __parser.AddParsedSubObject(__ctrl10)
        __ctrl11 = Me.__BuildControl__control231()
        __parser.AddParsedSubObject(__ctrl11)
        __ctrl12 = Me.__BuildControl__control232()
        __parser.AddParsedSubObject(__ctrl12)
        __ctrl13 = Me.__BuildControl__control233()
        __parser.AddParsedSubObject(__ctrl13)
    End Sub

    ''' <summary>
    ''' Defines the Title column. Through the template builder, the grid calls
    ''' __BuildControl__control211 once for each row instance. UniqueName, DataField and
    ''' SortExpression are all "Title", so sorting and filtering act on the Title field even though
    ''' cells show template controls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control210() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        Dim __tmp As New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control211),Nothing)
        __ctrl.ItemTemplate = __tmp
        __ctrl.UniqueName = "Title"
        __ctrl.DataField = "Title"
        __ctrl.SortExpression = "Title"
        __ctrl.HeaderText = "Title"
        ' A String data type makes the grid treat filter input as text.
        __ctrl.DataType = System.Type.GetType("System.String")
        ' AutoPostBackOnFilter posts back when the filter box value is committed, so filtering
        ' needs no separate menu choice.
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        Return __ctrl
    End Function

    ''' <summary>
    ''' Tree-path cell content: two static whitespace strings around one data slot.
    ''' DataBoundLiteralControl renders them interleaved as static 0, data 0, static 1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control236() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2,1)        
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & ControlChars.CrLf & "                                ")
        __ctrl.SetStaticString(1, "" & ControlChars.CrLf & "                                ")
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control236
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63716, 283, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Writes the row's full tree path, built by ReturnFullTreePath from TreePath and PasswordList.
    ''' </summary>
    Public Sub __DataBind__control236(ByVal sender As Object, ByVal e As System.EventArgs)
        
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)

        ' Iif evaluates both branches, so ReturnFullTreePath and HtmlEncode run even when TreePath
        ' is empty or DBNull. The raw "&nbsp;" is written unencoded so an empty cell still
        ' renders.
        target.SetDataBoundString(0, Convert.ToString(Iif(((System.Web.UI.DataBinder.Eval(Container.DataItem, "TreePath").ToString Is System.DBNull.Value) Or (System.Web.UI.DataBinder.Eval(Container.DataItem, "TreePath").ToString = "")), "&nbsp;", System.Web.HttpUtility.HtmlEncode(ReturnFullTreePath(Me.Eval("TreePath"),Me.Eval("PasswordList")))),System.Globalization.CultureInfo.CurrentCulture))
        
    End Sub


    ''' <summary>
    ''' Fills the tree-path column's template container with its single bound literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control235(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control236()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control237(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
    End Sub

End Class
End Namespace
