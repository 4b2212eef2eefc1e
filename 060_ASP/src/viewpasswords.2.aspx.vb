' Builds part of a password list page's control tree: a toolbar inside an AJAX panel, a list-admin
' dropdown filled with action and report entries, and a set of menu items for a single record.
' Control runs top-down. __BuildControlActionsToolbarPanel2 calls __BuildControlActionsToolbar2,
' which calls __BuildControlListAdminActions2, which calls the combo-box builder, which calls
' __BuildControl__control248 to fill its Items. Each builder creates one control, sets its
' properties and returns it for the caller to attach, so the order of the calls is the order on
' the rendered page. Four builders also store their control in a page field so page code can reach
' the same instance.
Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Heading item for the first group of the dropdown; IsSeparator makes it a divider rather than
    ''' an action, and it has no Value to match on.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control250() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        ' The page's stylesheet skin is applied before any property is set, so the explicit Text,
        ' Value and ImageUrl assignments below take precedence over skin values; moving this call
        ' after them would let the skin overwrite them.
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Password List Actions"
        __ctrl.IsSeparator = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65487, 75, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Action entry; selecting it posts back with the Value "Permissions", which is the string code
    ''' handling the selection has to match, not the display Text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control251() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "View Password List Permissions"
        __ctrl.Value = "Permissions"
        ' A site-root path, used as written; the record menu items further down use "~/" paths,
        ' which resolve against the application root instead.
        __ctrl.ImageUrl = "/images/black-user-accounts-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65604, 131, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Action entry carrying the Value "RecycleBin"; Text can change freely, but changing the Value
    ''' changes what the selection sends back.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control252() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "View Recycle Bin"
        __ctrl.Value = "RecycleBin"
        __ctrl.ImageUrl = "/images/black-recycle-bin-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65777, 114, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Action entry carrying the Value "BulkUpdate".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control253() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Bulk Update Passwords"
        __ctrl.Value = "BulkUpdate"
        __ctrl.ImageUrl = "/images/black-bulk-update-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65933, 119, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Action entry carrying the Value "Edit".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control254() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Edit Password List Details"
        __ctrl.Value = "Edit"
        __ctrl.ImageUrl = "/images/black-password-lists-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66094, 121, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Action entry carrying the Value "Template".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control255() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Save Password List as Template"
        __ctrl.Value = "Template"
        __ctrl.ImageUrl = "/images/black-password-list-templates-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66257, 138, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Action entry carrying the Value "WebAPI"; the Text describes a toggle, so the same selection
    ''' is expected to be chosen repeatedly.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control256() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Toggle Visibility of Web API IDs"
        __ctrl.Value = "WebAPI"
        __ctrl.ImageUrl = "/images/black-web-api-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66437, 122, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Action entry carrying the Value "Delete"; it is the last item above the "Reports" divider.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control257() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Delete Password List"
        __ctrl.Value = "Delete"
        __ctrl.ImageUrl = "/images/black-delete-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66601, 109, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second divider; it separates the seven action entries above it from the six report entries
    ''' that follow.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control258() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Reports"
        __ctrl.IsSeparator = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66752, 61, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Report entry with Value "ExportPermissions"; all six report entries share one icon, so only
    ''' Text and Value tell them apart.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control259() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Standard Permissions Report"
        __ctrl.Value = "ExportPermissions"
        __ctrl.ImageUrl = "/images/black-report-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66855, 127, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Report entry with Value "EnumeratedPermissions".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control260() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Enumerated Permissions Report"
        __ctrl.Value = "EnumeratedPermissions"
        __ctrl.ImageUrl = "/images/black-report-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67024, 133, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Report entry with Value "ExportPasswordStrength".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control261() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Password Strength Report"
        __ctrl.Value = "ExportPasswordStrength"
        __ctrl.ImageUrl = "/images/black-report-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67199, 129, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Report entry with Value "Export"; matching must be exact, because "Export" is also the start
    ''' of "ExportHistory", "ExportPermissions" and "ExportPasswordStrength", so a prefix test on
    ''' "Export" would catch all four.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control262() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "All Passwords Report"
        __ctrl.Value = "Export"
        __ctrl.ImageUrl = "/images/black-report-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67370, 109, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Report entry with Value "ExportHistory".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control263() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "All Password History Report"
        __ctrl.Value = "ExportHistory"
        __ctrl.ImageUrl = "/images/black-report-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67521, 123, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Report entry with Value "SyncReport"; it is the last item added to the dropdown.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control264() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "AD Synchronization Report"
        __ctrl.Value = "SyncReport"
        __ctrl.ImageUrl = "/images/black-report-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67686, 118, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the dropdown's item collection; the order of the Add calls is the display order. It
    ''' gives 16 items: the one from __BuildControl__control249, the "Password List Actions"
    ''' divider, seven actions, the "Reports" divider and six reports. Moving an Add across a
    ''' divider moves that entry under the other heading.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control248(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control249()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control250()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control251()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control252()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control253()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control254()
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control255()
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control256()
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control257()
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control258()
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control259()
        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control260()
        __ctrl.Add(__ctrl12)
        Dim __ctrl13 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control261()
        __ctrl.Add(__ctrl13)
        Dim __ctrl14 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control262()
        __ctrl.Add(__ctrl14)
        Dim __ctrl15 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control263()
        __ctrl.Add(__ctrl15)
        Dim __ctrl16 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control264()
        __ctrl.Add(__ctrl16)
    End Sub

    ''' <summary>
    ''' Builds the list-admin dropdown and stores it in ListAdminActionsComboBox2 before configuring
    ''' it, so page code that reads the field gets this same configured instance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlListAdminActionsComboBox2() As Telerik.Web.UI.RadComboBox
        Dim __ctrl As Telerik.Web.UI.RadComboBox

        __ctrl = New Telerik.Web.UI.RadComboBox

        Me.ListAdminActionsComboBox2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "ListAdminActionsComboBox2"
        __ctrl.Skin = "Metro"
        ' Fixed width of 245 pixels, independent of the length of the longest item text.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(245.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' Each committed selection posts the page back, which is how the chosen item's Value
        ' reaches the server.
        __ctrl.AutoPostBack = True
        ' Names a browser-side function that runs before the selection changes; it must exist in
        ' the page's script, and the RadComboBox client API lets it cancel the change, in which
        ' case the postback above does not happen.
        __ctrl.OnClientSelectedIndexChanging = "ListAdminActionsComboBoxIndexChanging"
        ' Items are added after the combo's own properties are set; the collection is passed in so
        ' __BuildControl__control248 adds straight into this control.
        Me.__BuildControl__control248(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65091, 2815, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace-only literal, with a line break, that follows the dropdown inside the
    ''' ListAdminActions2 div.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control265() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("                                "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67906, 62, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Wraps the dropdown in a div stored as ListAdminActions2; "display:inline" keeps it on the
    ''' same line as the other toolbar parts instead of starting a new block.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlListAdminActions2() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.ListAdminActions2 = __ctrl
        __ctrl.ID = "ListAdminActions2"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control247()
        ' Children are appended through IParserAccessor in the order given, so the div renders the
        ' leading literal, then the dropdown, then the trailing whitespace literal.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadComboBox = Me.__BuildControlListAdminActionsComboBox2()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control265()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64958, 3016, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Trailing line break and indentation after ListAdminActions2 inside the toolbar div.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control266() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67974, 26, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the toolbar div stored as ActionsToolbar2, with 4px of space below it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlActionsToolbar2() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.ActionsToolbar2 = __ctrl
        __ctrl.ID = "ActionsToolbar2"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-bottom: 4px;")
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control226()
        ' Appends five parts in this order, each followed by a literal: ModifyActions2,
        ' DocumentsButton2, PermalinkButton2, GridActions2 and ListAdminActions2. Reordering these
        ' calls reorders the toolbar on screen.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlModifyActions2()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control232()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlDocumentsButton2()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.LiteralControl = Me.__BuildControl__control234()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlPermalinkButton2()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As System.Web.UI.LiteralControl = Me.__BuildControl__control236()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGridActions2()
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As System.Web.UI.LiteralControl = Me.__BuildControl__control246()
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlListAdminActions2()
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As System.Web.UI.LiteralControl = Me.__BuildControl__control266()
        __parser.AddParsedSubObject(__ctrl11)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62669, 5337, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal placed after the toolbar div inside the AJAX panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control267() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 68006, 26, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Wraps the toolbar in a RadAjaxPanel stored as ActionsToolbarPanel2, so postbacks raised
    ''' inside it, including the dropdown's AutoPostBack, go out as AJAX requests that refresh the
    ''' panel's content instead of reloading the whole page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlActionsToolbarPanel2() As Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Telerik.Web.UI.RadAjaxPanel

        __ctrl = New Telerik.Web.UI.RadAjaxPanel

        Me.ActionsToolbarPanel2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "ActionsToolbarPanel2"
        ' Inline render mode makes the panel render as an inline element rather than a block, so
        ' it does not force a line break around the toolbar.
        __ctrl.RenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control225()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' The panel holds exactly three children in order: a leading literal, the toolbar div and
        ' a trailing literal.
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlActionsToolbar2()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control267()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62560, 5495, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Line break and indentation literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control268() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 68055, 26, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Line break and indentation literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control269() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 68138, 26, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal made of two line breaks with indentation.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control274() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                         "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            ")

        ' Unlike the other literals here, this one is given the page as its TemplateControl.
        __ctrl.TemplateControl = DirectCast( _
            Me, System.Web.UI.TemplateControl)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 69062, 105, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Record menu item for viewing history. Like the items below, it sets no Value, and the inline
    ''' "cursor: pointer" style makes the pointer show over the whole item.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control279() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem


        __ctrl = New Telerik.Web.UI.RadMenuItem

        
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "View & Compare History of Changes"
        __ctrl.ImageUrl = "~/images/black-history-16.png"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 70072, 130, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Record menu item for toggling favorite status.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control280() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem


        __ctrl = New Telerik.Web.UI.RadMenuItem

        
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Toggle Favorite Status"
        __ctrl.ImageUrl = "~/images/black-favorite-16.png"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 70264, 120, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Record menu item for per-password permissions; it uses the same icon as the list-level
    ''' permissions entry in the dropdown.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control281() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem


        __ctrl = New Telerik.Web.UI.RadMenuItem

        
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "View Individual Password Permissions"
        __ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 70446, 139, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Record menu item for copying or moving a record to another list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control282() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem


        __ctrl = New Telerik.Web.UI.RadMenuItem

        
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Copy or Move to Different Password List"
        __ctrl.ImageUrl = "~/images/black-copy-16.png"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 70647, 133, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Record menu item for linked passwords. It starts hidden.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control283() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem


        __ctrl = New Telerik.Web.UI.RadMenuItem

        
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "View Linked Passwords"
        __ctrl.ImageUrl = "~/images/black-link-16.png"
        ' With Visible false the item is not rendered into the HTML at all, so client script
        ' cannot reveal it; server code has to set Visible to true before rendering for it to
        ' appear.
        __ctrl.Visible = false
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 70842, 131, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Record menu item for unlinking. It also starts hidden and is not rendered until server code
    ''' sets Visible to true.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control284() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem


        __ctrl = New Telerik.Web.UI.RadMenuItem

        
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Unlink Password"
        __ctrl.ImageUrl = "~/images/black-unlink-16.png"
        __ctrl.Visible = false
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 71035, 127, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Record menu item for copying or emailing the record's permalink.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control285() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem


        __ctrl = New Telerik.Web.UI.RadMenuItem

        
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Copy or Email Password Permalink"
        __ctrl.ImageUrl = "~/images/black-permalink-16.png"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 71224, 131, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Record menu item that filters recent activity to this record; it is the last item built
    ''' here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control286() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem


        __ctrl = New Telerik.Web.UI.RadMenuItem

        
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Filter Recent Activity on this Record"
        __ctrl.ImageUrl = "~/images/black-filter-16.png"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 71417, 133, False})
        Return __ctrl
    End Function

End Class
End Namespace
