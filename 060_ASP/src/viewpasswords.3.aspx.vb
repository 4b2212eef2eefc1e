Imports Telerik.Web.UI
Imports System.Web.UI
Imports cs_lib
Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

#Region " Web Form Designer Generated Code "

    ''' <summary>
    ''' Runs during each grid row's data binding for the documents image button. It reads
    ''' DocumentCount from the row's data item, through the button's BindingContainer cast to
    ''' GridItem, to pick the icon, pack row identifiers into an attribute, and set visibility.
    ''' </summary>
    Public Sub __DataBinding__control308(ByVal sender As Object, ByVal e As System.EventArgs)
Dim Container As GridItem
Dim target As WebControls.ImageButton
target = CType(sender,WebControls.ImageButton)
Container = CType(target.BindingContainer,GridItem)
' DocumentCount is compared as text, so only the exact string "0" selects the spacer image. For
' example, 3 gives "3" and shows the document icon. DataBinder.Eval must return a non-Nothing
' value, or ToString throws before the comparison.
target.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(Container.DataItem,"DocumentCount").ToString = "0", "~/images/spacer.gif" , "~/images/document_13x13.png"),System.Globalization.CultureInfo.CurrentCulture)
' Eval here reads the same row item as DataBinder.Eval. Four fields are joined with the ¿
' separator. For example, PasswordID 42, Title "Mail", an empty LinkID and Permissions 7 give
' "42¿Mail¿¿7". An empty field still keeps its slot, so the field positions stay fixed.
CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Eval("PasswordID"), Eval("Title"), Eval("LinkID"), Eval("Permissions")),System.Globalization.CultureInfo.CurrentCulture))
' IIf returns the text "false" or "true", and CType turns it into a Boolean. A zero count
' therefore hides the button entirely, in addition to the spacer image set above.
target.Visible = CType(IIf(DataBinder.Eval(Container.DataItem,"DocumentCount").ToString = "0", "false" , "true"),Boolean)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control309() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' This is whitespace markup: a CR LF pair followed by indentation that keeps the rendered
        ' HTML layout between sibling controls.
        __ctrl = New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        ")
__ctrl.TemplateControl = Me
' Every literal built here, and each control below, is passed to __PageInspector_SetTraceData with
' its own pair of numbers. The numbers differ for each control and are passed through unchanged.
Me.__PageInspector_SetTraceData(__ctrl, Nothing, 75868, 42, true)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control311() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' This text becomes the tooltip body; it is added to the tooltip as a parsed child in the
        ' builder below.
        __ctrl = New System.Web.UI.LiteralControl("Click to view documents")
Me.__PageInspector_SetTraceData(__ctrl, Nothing, 76076, 23, true)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a RadToolTip for the document button. It opens below the target element, uses the
    ''' Metro skin, and holds the literal text from __BuildControl__control311 as its content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control310() As Telerik.Web.UI.RadToolTip
        Dim __ctrl As Telerik.Web.UI.RadToolTip
        __ctrl = New Telerik.Web.UI.RadToolTip()
__ctrl.TemplateControl = Me
 __ctrl.ApplyStyleSheetSkin(Me.Page)
__ctrl.ID = "RadToolTip2"
' The tooltip attaches to the control whose ID is "DocumentButton". That ID must keep matching the
' button's ID, or the tooltip has no target.
__ctrl.TargetControlID = "DocumentButton"
__ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
__ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
__ctrl.Skin = "Metro"
' AutoCloseDelay is in milliseconds, so 60000 keeps the tooltip open for 60 seconds.
__ctrl.AutoCloseDelay = 60000
Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control311()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
' Adding the literal through IParserAccessor puts it into the tooltip's content, the same way
' markup text inside the tag would be.
__parser.AddParsedSubObject(__ctrl1)
Me.__PageInspector_SetTraceData(__ctrl, Nothing, 75910, 210, false)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control312() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        ")
__ctrl.TemplateControl = Me
Me.__PageInspector_SetTraceData(__ctrl, Nothing, 76120, 84, true)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a plain, non-clickable image marking a linked record. Its URL and visibility are set
    ''' per row by __DataBinding__control313.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control313() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = New System.Web.UI.WebControls.Image()
__ctrl.TemplateControl = Me
 __ctrl.ApplyStyleSheetSkin(Me.Page)
__ctrl.ID = "LinkedPasswordButton"
__ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
__ctrl.AlternateText = "This password record is linked to another Password List"
CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
' The DataBinding handler is attached when the control is built, so it runs each time the row
' containing this image binds.
AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control313)
Me.__PageInspector_SetTraceData(__ctrl, Nothing, 76204, 539, false)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Decides the linked-record icon from the row's LinkID field: an empty value shows nothing,
    ''' and any other value shows link.png.
    ''' </summary>
    Public Sub __DataBinding__control313(ByVal sender As Object, ByVal e As System.EventArgs)
Dim Container As GridItem
Dim target As WebControls.Image
target = CType(sender,WebControls.Image)
Container = CType(target.BindingContainer,GridItem)
' LinkID is tested as text. A DBNull value converts to an empty string, so a null link and an
' empty link both select the spacer.
target.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(Container.DataItem,"LinkID").ToString = "", "~/images/spacer.gif" , "~/images/link.png"),System.Globalization.CultureInfo.CurrentCulture)
' In practice, visibility follows the same empty-text test as the image URL, so a row with LinkID
' "" renders no image element at all.
target.Visible = CType(IIf(DataBinder.Eval(Container.DataItem,"LinkID").ToString Is System.DBNull.Value Or DataBinder.Eval(Container.DataItem,"LinkID").ToString = "", "false" , "true"),Boolean)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control314() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl("                                            "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        ")
__ctrl.TemplateControl = Me
Me.__PageInspector_SetTraceData(__ctrl, Nothing, 76743, 128, true)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the individual-permissions button. It is an ImageButton, but its client click handler
    ''' stops any server postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control315() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As System.Web.UI.WebControls.ImageButton
        __ctrl = New System.Web.UI.WebControls.ImageButton()
__ctrl.TemplateControl = Me
 __ctrl.ApplyStyleSheetSkin(Me.Page)
__ctrl.ID = "IndividualPermissionsButton"
__ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
__ctrl.AlternateText = "Click to view Individual Permissions for the Password"
' "return false" cancels the browser's default submit, so the click only calls
' viewIndividualPermissions with the button's rendered client id. The script can then read the
' hiddenValues attribute from that element.
__ctrl.OnClientClick = "viewIndividualPermissions(this.id); return false;"
CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control315)
Me.__PageInspector_SetTraceData(__ctrl, Nothing, 76871, 671, false)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Binds the individual-permissions button for one row. The IndividualPermissions field
    ''' controls both the icon and visibility, and PasswordID plus Title are packed into an
    ''' attribute.
    ''' </summary>
    Public Sub __DataBinding__control315(ByVal sender As Object, ByVal e As System.EventArgs)
Dim Container As GridItem
Dim target As WebControls.ImageButton
target = CType(sender,WebControls.ImageButton)
Container = CType(target.BindingContainer,GridItem)
' As with DocumentCount, only the exact text "0" selects the spacer. For example, 2 gives "2" and
' shows useraccount_12x12.png.
target.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(Container.DataItem,"IndividualPermissions").ToString = "0", "~/images/spacer.gif" , "~/images/useraccount_12x12.png"),System.Globalization.CultureInfo.CurrentCulture)
' Two fields joined by ¿. For example, PasswordID 42 and Title "Mail" give "42¿Mail". This format
' has only two slots, unlike the four-slot documents button.
CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}", Eval("PasswordID"), Eval("Title")),System.Globalization.CultureInfo.CurrentCulture))
' A "0" count hides the button, so a row with no individual permissions shows no clickable icon.
target.Visible = CType(IIf(DataBinder.Eval(Container.DataItem,"IndividualPermissions").ToString = "0", "false" , "true"),Boolean)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control316() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl("                                            "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                                               "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        ")
__ctrl.TemplateControl = Me
Me.__PageInspector_SetTraceData(__ctrl, Nothing, 77542, 167, true)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills one Title cell. CompiledBindableTemplateBuilder calls this once per grid row with the
    ''' cell's container. The order of the AddParsedSubObject calls is the render order of the
    ''' cell's literals, images, buttons and tooltips.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control296(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control297()
__parser.AddParsedSubObject(__ctrl1)
Dim __ctrl2 As System.Web.UI.WebControls.LinkButton = __BuildControl__control298()
__parser.AddParsedSubObject(__ctrl2)
Dim __ctrl3 As System.Web.UI.LiteralControl = __BuildControl__control300()
__parser.AddParsedSubObject(__ctrl3)
Dim __ctrl4 As System.Web.UI.WebControls.Image = __BuildControl__control301()
__parser.AddParsedSubObject(__ctrl4)
Dim __ctrl5 As System.Web.UI.LiteralControl = __BuildControl__control302()
__parser.AddParsedSubObject(__ctrl5)
Dim __ctrl6 As Telerik.Web.UI.RadToolTip = __BuildControl__control303()
__parser.AddParsedSubObject(__ctrl6)
Dim __ctrl7 As System.Web.UI.LiteralControl = __BuildControl__control305()
__parser.AddParsedSubObject(__ctrl7)
Dim __ctrl8 As System.Web.UI.WebControls.Image = __BuildControl__control306()
__parser.AddParsedSubObject(__ctrl8)
Dim __ctrl9 As System.Web.UI.LiteralControl = __BuildControl__control307()
__parser.AddParsedSubObject(__ctrl9)
' The documents ImageButton is added before its tooltip (__ctrl12). Keeping the tooltip in the
' same container lets its TargetControlID resolve to this row's button.
Dim __ctrl10 As System.Web.UI.WebControls.ImageButton = __BuildControl__control308()
__parser.AddParsedSubObject(__ctrl10)
Dim __ctrl11 As System.Web.UI.LiteralControl = __BuildControl__control309()
__parser.AddParsedSubObject(__ctrl11)
Dim __ctrl12 As Telerik.Web.UI.RadToolTip = __BuildControl__control310()
__parser.AddParsedSubObject(__ctrl12)
Dim __ctrl13 As System.Web.UI.LiteralControl = __BuildControl__control312()
__parser.AddParsedSubObject(__ctrl13)
Dim __ctrl14 As System.Web.UI.WebControls.Image = __BuildControl__control313()
__parser.AddParsedSubObject(__ctrl14)
Dim __ctrl15 As System.Web.UI.LiteralControl = __BuildControl__control314()
__parser.AddParsedSubObject(__ctrl15)
Dim __ctrl16 As System.Web.UI.WebControls.ImageButton = __BuildControl__control315()
__parser.AddParsedSubObject(__ctrl16)
Dim __ctrl17 As System.Web.UI.LiteralControl = __BuildControl__control316()
__parser.AddParsedSubObject(__ctrl17)
    End Sub

    ''' <summary>
    ''' Defines the Title column. The item template is instantiated per row, while the column's data
    ''' field, sort expression and filter settings all use "Title".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control295() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
' The Nothing second argument means no extract-values method is supplied, so this template only
' renders and does not push edited values back.
__ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control296), Nothing)
__ctrl.DataField = "Title"
__ctrl.UniqueName = "Title"
__ctrl.SortExpression = "Title"
__ctrl.HeaderText = "Title"
__ctrl.DataType = GetType(System.String)
' With AutoPostBackOnFilter true, changing this column's filter text triggers a postback to apply
' the filter.
__ctrl.AutoPostBackOnFilter = true
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control319() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            ")
__ctrl.TemplateControl = Me
Me.__PageInspector_SetTraceData(__ctrl, Nothing, 78101, 46, true)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the literal that shows the user name inside a left-floated div. It has two static
    ''' markup pieces with one data-bound slot between them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control321() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' The arguments (2,1) allocate two static strings and one bound string. They render as
        ' static 0, bound 0, static 1, so the user name lands inside the opening and closing div
        ' tags.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2,1)
__ctrl.SetStaticString(0,""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            <div style=""margin-right: 16px; float: left;"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                ")
__ctrl.SetStaticString(1,""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            ")
AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control321)
Me.__PageInspector_SetTraceData(__ctrl, Nothing, 78209, 281, false)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the single bound slot of the user-name literal from the row's UserName field.
    ''' </summary>
    Public Sub __DataBind__control321(ByVal sender As Object, ByVal e As System.EventArgs)
Dim Container As GridItem
Dim target As System.Web.UI.DataBoundLiteralControl
target = CType(sender, System.Web.UI.DataBoundLiteralControl)
Container = CType(target.BindingContainer,GridItem)
' An empty UserName (including DBNull, which converts to "") renders as &nbsp;, so the div keeps
' its size. Otherwise the name is HTML-encoded; for example, "a&b" renders as "a&amp;b". IIf
' evaluates both branches, so the encode call runs even for empty names.
target.SetDataBoundString(0, Convert.ToString(IIf(DataBinder.Eval(Container.DataItem,"UserName").ToString = "", "&nbsp;" , System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString)),System.Globalization.CultureInfo.CurrentCulture))
End Sub

    ''' <summary>
    ''' Builds the opening tag of the copy-to-clipboard div. The (3,2) layout gives three static
    ''' pieces and two bound slots, for the id and commandargument attribute values.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control323() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' The render order is static 0, bound 0 (id), static 1, bound 1 (commandargument), static
        ' 2. Each bound value therefore sits inside the quotes the static pieces open and close.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(3,2)
__ctrl.SetStaticString(0,""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    <div class=""multiple"" style=""margin-top: 2px;"" id=""")
__ctrl.SetStaticString(1,""" commandargument=""")
__ctrl.SetStaticString(2,""" title=""Copy UserName to clipboard"">")
AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control323)
Me.__PageInspector_SetTraceData(__ctrl, Nothing, 78737, 420, false)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Computes the two attribute values for the clipboard div of one row.
    ''' </summary>
    Public Sub __DataBind__control323(ByVal sender As Object, ByVal e As System.EventArgs)
Dim Container As GridItem
Dim target As System.Web.UI.DataBoundLiteralControl
target = CType(sender, System.Web.UI.DataBoundLiteralControl)
Container = CType(target.BindingContainer,GridItem)
' The id attribute is the row's UserName run through cs_lib.XOREncryption with a fixed string as
' its first argument. The result is written without further encoding.
target.SetDataBoundString(0, Convert.ToString(cs_lib.XOREncryption("9119",Eval("UserName").ToString),System.Globalization.CultureInfo.CurrentCulture))
' Five values are joined with ¿, starting with the literal label "UserName". For example, Title
' "Mail", Description "Work", PasswordID 42 and user "bob" give "UserName¿Mail¿Work¿42¿bob".
' Title, Description and the name are HTML-encoded, but PasswordID is not.
target.SetDataBoundString(1, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "UserName", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString) , Eval("PasswordID") , System.Web.HttpUtility.HtmlEncode(Eval("Username").ToString)),System.Globalization.CultureInfo.CurrentCulture))
End Sub

    ''' <summary>
    ''' Wraps the clipboard literal in a server-side div with ID d_clip_container. The literal is
    ''' its only child, and visibility is decided by __DataBinding__control322.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control322() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
__ctrl.ID = "d_clip_container"
Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control323()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
__parser.AddParsedSubObject(__ctrl1)
' Because this handler belongs to the wrapper div, hiding it also suppresses the clipboard literal
' inside it.
AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control322)
Me.__PageInspector_SetTraceData(__ctrl, Nothing, 78590, 610, false)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Hides the clipboard container for rows without a user name, using the same empty-text test
    ''' as the user-name display.
    ''' </summary>
    Public Sub __DataBinding__control322(ByVal sender As Object, ByVal e As System.EventArgs)
Dim Container As GridItem
Dim target As System.Web.UI.HtmlControls.HtmlGenericControl
target = CType(sender, System.Web.UI.HtmlControls.HtmlGenericControl)
Container = CType(target.BindingContainer,GridItem)
' When UserName is empty, only the &nbsp; placeholder from __DataBind__control321 is rendered and
' no copy target is emitted.
target.Visible = CType(IIf(DataBinder.Eval(Container.DataItem,"UserName").ToString = "", "false" , "true"),Boolean)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control324() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            ")
Me.__PageInspector_SetTraceData(__ctrl, Nothing, 79200, 46, true)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the UsernameWrapper div, which spans the cell width. It holds, in order, the
    ''' user-name display, the clipboard container, and trailing whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control320() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
__ctrl.TemplateControl = Me
__ctrl.ID = "UsernameWrapper"
CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
' All three children are built first and then added in display order. Swapping the adds would
' change the rendered order within the cell.
Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control321()
Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControl__control322()
Dim __ctrl3 As System.Web.UI.LiteralControl = __BuildControl__control324()
        Dim __parser1 As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
__parser1.AddParsedSubObject(__ctrl1)
__parser1.AddParsedSubObject(__ctrl2)
__parser1.AddParsedSubObject(__ctrl3)
Me.__PageInspector_SetTraceData(__ctrl, Nothing, 78147, 1105, false)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control325() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        ")
__ctrl.TemplateControl = Me
Me.__PageInspector_SetTraceData(__ctrl, Nothing, 79252, 94, true)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills one User Name cell per row: leading whitespace, the UsernameWrapper div, then a
    ''' literal containing a closing div tag with whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control318(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control319()
__parser.AddParsedSubObject(__ctrl1)
Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControl__control320()
__parser.AddParsedSubObject(__ctrl2)
Dim __ctrl3 As System.Web.UI.LiteralControl = __BuildControl__control325()
__parser.AddParsedSubObject(__ctrl3)
    End Sub

    ''' <summary>
    ''' Defines the User Name column. Its data field, sort expression and unique name are all
    ''' "UserName", and both the header and the items are left-aligned.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control317() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
__ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control318), Nothing)
__ctrl.UniqueName = "UserName"
__ctrl.DataField = "UserName"
__ctrl.SortExpression = "UserName"
__ctrl.HeaderText = "User Name"
__ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
__ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
__ctrl.AutoPostBackOnFilter = true
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Description literal: whitespace-only static pieces around one bound slot, filled
    ''' by __DataBind__control328.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control328() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2,1)
__ctrl.TemplateControl = Me
__ctrl.SetStaticString(0,""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            ")
__ctrl.SetStaticString(1,"                                            "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        ")
AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control328)
Me.__PageInspector_SetTraceData(__ctrl, Nothing, 79706, 262, false)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the Description slot for one row.
    ''' </summary>
    Public Sub __DataBind__control328(ByVal sender As Object, ByVal e As System.EventArgs)
Dim Container As GridItem
Dim target As System.Web.UI.DataBoundLiteralControl
target = CType(sender, System.Web.UI.DataBoundLiteralControl)
Container = CType(target.BindingContainer,GridItem)
' DBNull converts to "", so null and empty descriptions both render &nbsp;. For example, "x<y" is
' encoded as "x&lt;y". As above, IIf evaluates the encode branch even when the placeholder is
' chosen.
target.SetDataBoundString(0, Convert.ToString(IIf(DataBinder.Eval(Container.DataItem,"Description").ToString Is System.DBNull.Value Or DataBinder.Eval(Container.DataItem,"Description").ToString = "", "&nbsp;" , System.Web.HttpUtility.HtmlEncode(Eval("Description"))),System.Globalization.CultureInfo.CurrentCulture))
End Sub

    ''' <summary>
    ''' Creates a Description cell containing only the single data-bound literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control327(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control328()
__parser.AddParsedSubObject(__ctrl1)
    End Sub

    ''' <summary>
    ''' Defines the Description column, with the data field, sort expression and unique name all set
    ''' to "Description" and a String data type for filtering.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control326() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
__ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control327), Nothing)
__ctrl.DataField = "Description"
__ctrl.UniqueName = "Description"
__ctrl.SortExpression = "Description"
__ctrl.HeaderText = "Description"
__ctrl.DataType = GetType(System.String)
__ctrl.AutoPostBackOnFilter = true
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds another literal with two whitespace static pieces around one bound slot. Its content
    ''' is set by __DataBind__control331 when the row binds.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control331() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2,1)
__ctrl.TemplateControl = Me
__ctrl.SetStaticString(0,""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            ")
__ctrl.SetStaticString(1,""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        ")
AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control331)
Me.__PageInspector_SetTraceData(__ctrl, Nothing, 80418, 195, false)
        Return __ctrl
    End Function


#End Region

End Class
End Namespace
