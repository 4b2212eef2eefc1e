' Builds one stretch of a password-viewing page's control tree, one function per server control or
' literal text block. Each control builder first stores the new instance in the page field of the
' same name, so the page's other code reaches that exact object. It then applies the stylesheet
' skin and sets ID, size and visibility. Literal builders supply the whitespace, markup comments
' and "Export" captions that sit between the controls or inside the link buttons. Every builder
' hands its product to __PageInspector_SetTraceData and then returns it to the caller, which
' places it in the tree.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI
Imports Telerik.Web.UI.Calendar
Imports Telerik.Web.UI.GridExcelBuilder

Namespace ASP
    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        ''' <summary>
        ''' Creates the PG_MaximumWordLength textbox, which is present on the server but never
        ''' rendered to the browser.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPG_MaximumWordLength() As TextBox
            Dim ctrl As TextBox = New TextBox()
            ' The field is assigned before any setting is made, so the field and the returned
            ' object are the same instance. Every property set below is visible through the field.
            PG_MaximumWordLength = ctrl
            ' The skin is applied before the explicit properties, so the width and visibility set
            ' afterwards override any values the skin supplies.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PG_MaximumWordLength"
            ' 250.0R is a Double pixel width, which renders as a CSS width of 250px if the control
            ' is ever shown.
            ctrl.Width = New Unit(250.0R, UnitType.Pixel)
            ' With Visible = False, ASP.NET emits no element for this textbox at all, so client
            ' script cannot find it. Its value survives only on the server side, unlike the
            ' CSS-hidden link buttons further down.
            ctrl.Visible = False
            ' The array holds the control, Nothing, two integers and a flag. The flag is False for
            ' every control builder here and True for every literal builder.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141788, 96, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control608() As LiteralControl
            ' Whitespace-only literal that keeps the rendered markup's line breaks and indentation
            ' between neighbouring controls.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 141884, 10, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPG_PrefixAppendWords() As TextBox
            Dim ctrl As TextBox = New TextBox()
            PG_PrefixAppendWords = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PG_PrefixAppendWords"
            ctrl.Width = New Unit(250.0R, UnitType.Pixel)
            ctrl.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141894, 96, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control609() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 141990, 10, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPG_SeparateWordsWith() As TextBox
            Dim ctrl As TextBox = New TextBox()
            PG_SeparateWordsWith = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PG_SeparateWordsWith"
            ctrl.Width = New Unit(250.0R, UnitType.Pixel)
            ctrl.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142000, 96, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control610() As LiteralControl
            ' This text is emitted verbatim into the response, so these HTML comments reach every
            ' browser that loads the page. The doubled quotes inside the VB string come out as
            ' single quote characters in the markup.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        <!-- End Of Hidden Password Generator Fields -->" & vbCrLf & vbCrLf & "        <!-- HiddenPasswordField is assigned a value whenever a user hovers the mouse over 'div class=""multiple""', and AddAuditLink is used to add an Audit record to the database when the user clicks on the clipboard graphic -->" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 142096, 300, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control611() As LiteralControl
            ' Caption literal; it becomes the visible content of ExportButton rather than standing
            ' in the page on its own.
            Dim literal As LiteralControl = New LiteralControl("Export")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 142555, 6, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlExportButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            ExportButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ExportButton"
            ctrl.CssClass = "stLink"
            ' Turning validation off means a click posts back even when validators elsewhere on
            ' the page would fail.
            ctrl.CausesValidation = False
            ' The leading return makes the postback conditional: if ShowReportLoading returns
            ' false in the browser, the click is cancelled and no request is sent.
            ctrl.OnClientClick = "return ShowReportLoading();"
            ' display: none hides the link through CSS only. The element still exists in the DOM,
            ' unlike the Visible = False textboxes above.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            ' Adding the literal as a parsed sub-object makes "Export" the link's content. This
            ' mirrors inner text written between the tags in markup.
            Dim literal As LiteralControl = __BuildControl__control611()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(literal)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142396, 182, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control612() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 142578, 10, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control613() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl("Export")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 142763, 6, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlExportPasswordStrengthButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            ExportPasswordStrengthButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ExportPasswordStrengthButton"
            ctrl.CssClass = "stLink"
            ctrl.CausesValidation = False
            ctrl.OnClientClick = "return ShowReportLoading();"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim literal As LiteralControl = __BuildControl__control613()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(literal)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142588, 198, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control614() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 142786, 10, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control615() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl("Export")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 142962, 6, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlExportHistoryButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            ExportHistoryButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ExportHistoryButton"
            ctrl.CssClass = "stLink"
            ctrl.CausesValidation = False
            ctrl.OnClientClick = "return ShowReportLoading();"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim literal As LiteralControl = __BuildControl__control615()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(literal)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142796, 189, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control616() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 142985, 10, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control617() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl("Export")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 143165, 6, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlExportPermissionsButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            ExportPermissionsButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ExportPermissionsButton"
            ctrl.CssClass = "stLink"
            ctrl.CausesValidation = False
            ctrl.OnClientClick = "return ShowReportLoading();"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim literal As LiteralControl = __BuildControl__control617()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(literal)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142995, 193, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control618() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 143188, 10, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control619() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl("Export")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 143367, 6, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlExportSyncReportButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            ExportSyncReportButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ExportSyncReportButton"
            ctrl.CssClass = "stLink"
            ctrl.CausesValidation = False
            ctrl.OnClientClick = "return ShowReportLoading();"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim literal As LiteralControl = __BuildControl__control619()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(literal)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 143198, 192, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control620() As LiteralControl
            ' The eight leading spaces plus the line break preserve trailing indentation from the
            ' page markup. This only affects the layout of the HTML source.
            Dim literal As LiteralControl = New LiteralControl("        " & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 143390, 18, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control621() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl("Export")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 143582, 6, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlEnumeratedPermissionsButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            EnumeratedPermissionsButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "EnumeratedPermissionsButton"
            ctrl.CssClass = "stLink"
            ctrl.CausesValidation = False
            ctrl.OnClientClick = "return ShowReportLoading();"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim literal As LiteralControl = __BuildControl__control621()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(literal)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 143408, 197, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control622() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl("        " & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 143605, 18, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlOneTimeAccessButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            OneTimeAccessButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "OneTimeAccessButton"
            ctrl.CssClass = "stLink"
            ctrl.CausesValidation = False
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 143623, 139, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control623() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl("        " & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 143762, 18, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGetValueButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            GetValueButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GetValueButton"
            ctrl.CssClass = "stLink"
            ctrl.CausesValidation = False
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 143780, 134, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control624() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl("        " & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 143914, 18, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhiddenPasswordField() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            hiddenPasswordField = ctrl
            ctrl.ID = "hiddenPasswordField"
            ' The type attribute is written explicitly, so the rendered element carries
            ' type="hidden" as declared in the markup.
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 143932, 63, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control625() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 143995, 10, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordViewedLink() As HtmlAnchor
            Dim ctrl As HtmlAnchor = New HtmlAnchor()
            PasswordViewedLink = ctrl
            ctrl.ID = "PasswordViewedLink"
            ' "#" keeps the anchor from navigating anywhere on its own. The ServerClick wiring
            ' below is what gives a click its effect.
            ctrl.HRef = "#"
            ' The handler is attached during control building, so it is in place before postback
            ' events are raised for this request.
            AddHandler ctrl.ServerClick, AddressOf Me.AddPasswordViewedEvent
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 144005, 94, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control626() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 144099, 10, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlAddAuditLink() As HtmlAnchor
            Dim ctrl As HtmlAnchor = New HtmlAnchor()
            AddAuditLink = ctrl
            ctrl.ID = "AddAuditLink"
            ctrl.HRef = "#"
            AddHandler ctrl.ServerClick, AddressOf Me.AddAuditEvent
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 144109, 79, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control627() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 144188, 10, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPopUpMessage() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            PopUpMessage = ctrl
            ctrl.ID = "PopUpMessage"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "popupmessage")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 144198, 65, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control628() As LiteralControl
            ' Final separator uses four spaces instead of eight, closing the indentation level of
            ' the surrounding markup.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 144263, 6, True})
            Return literal
        End Function
    End Class
End Namespace
