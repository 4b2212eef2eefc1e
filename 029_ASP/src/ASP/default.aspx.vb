' Builds the server control tree for the page's head and top banner, one builder function per
' control. Each builder follows the same steps: create the control, store it in the matching page
' field, set its ID and declared properties, and append its children through
' IParserAccessor.AddParsedSubObject in the order they render. Parent builders call their child
' builders, so the head collects links, a title and a RadCodeBlock, and each banner div wraps a
' literal, a label and a literal. A RadAjaxManager gets two AJAX settings that link a triggering
' control to the control it refreshes, and a modal RadWindowManager is configured for popups. Most
' builders pass the finished control to __PageInspector_SetTraceData just before returning it.
Imports System.Configuration
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Data.SqlClient
Imports Telerik.Web.UI
Imports System.Drawing
Imports System.Web.Security.AntiXss
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    ''' <summary>
    ''' DebuggerNonUserCode tells the debugger to step over this method by default, so breakpoints
    ''' set in page logic are not interrupted by control construction.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        ' HtmlHead is created with the tag name "head", and the page field is assigned at once so
        ' page code can reach the head after the tree is built.
        Dim ctrl As HtmlHead = New HtmlHead("head")
        Me.Head1 = ctrl
        ctrl.ID = "Head1"
        ' The first link is built before the parser interface is obtained, but it is still
        ' appended first, so render order stays links, literal, title, literal, code block.
        Dim firstLink As HtmlLink = Me.__BuildControl__control3()
        Dim secondLink, thirdLink As HtmlLink
        Dim firstLiteral As LiteralControl
        Dim pageTitle As HtmlTitle
        Dim secondLiteral As LiteralControl
        Dim codeBlock As RadCodeBlock
        ' Children are added through IParserAccessor, which appends them as if they had been
        ' parsed from markup. The sequence of AddParsedSubObject calls is exactly the rendered
        ' sequence, so reordering these calls reorders the HTML head.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(firstLink)
        secondLink = Me.__BuildControl__control4()
        parser.AddParsedSubObject(secondLink)
        thirdLink = Me.__BuildControl__control5()
        parser.AddParsedSubObject(thirdLink)
        firstLiteral = Me.__BuildControl__control6()
        parser.AddParsedSubObject(firstLiteral)
        pageTitle = Me.__BuildControl__control7()
        parser.AddParsedSubObject(pageTitle)
        secondLiteral = Me.__BuildControl__control9()
        parser.AddParsedSubObject(secondLiteral)
        ' The RadCodeBlock is appended last, after the title and the second literal, so its
        ' content renders at the end of the head.
        codeBlock = Me.__BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(codeBlock)
        ' The trace hook runs only after every child is attached, so the object it receives is the
        ' complete head.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 260, 47771, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As LiteralControl
        ' The opening body tag is emitted as plain literal text rather than as a server control,
        ' so its inline background colour can only be changed here, as a string.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    <body style=""background-color: #249fd9;"">" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48031, 53, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As LiteralControl
        ' Whitespace-only literals like this one keep the line breaks and indentation of the
        ' rendered HTML. Dropping one changes only formatting, not behaviour.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48116, 6, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        ' Telerik AJAX controls such as the RadAjaxManager below depend on a script manager on the
        ' page, so this control has to stay in the tree for partial updates to work.
        Dim ctrl As RadScriptManager = New RadScriptManager()
        Me.RadScriptManager1 = ctrl
        ctrl.ID = "RadScriptManager1"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48122, 91, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As LiteralControl
        ' The text goes to the client unencoded as an HTML comment, so it shows up in the page
        ' source and affects no layout.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    <!-- Do not remove z-index. Required so the RadMenu does not show when RadWindowManager is called on default.aspx - otherwise RadMenu will be visible, and shouldn't be with the modal setting -->" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48213, 206, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPopupWindow() As RadWindowManager
        Dim ctrl As RadWindowManager = New RadWindowManager()
        Me.PopupWindow = ctrl
        ' The stylesheet skin is applied before any property is set, so each explicit value below
        ' overrides the skin's value for that property.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PopupWindow"
        ctrl.Skin = "Metro"
        ' Width 400 and height 200 pixels are the starting size of popup windows; the auto-size
        ' flags set further down can scale both dimensions from there.
        ctrl.Width = New Unit(400.0R, UnitType.Pixel)
        ctrl.Height = New Unit(200.0R, UnitType.Pixel)
        ctrl.VisibleStatusbar = False
        ctrl.Modal = True
        ' Only Resize and Move are combined into the flags, so Close, Minimize, Maximize and Pin
        ' are left out of the allowed window behaviours.
        ctrl.Behaviors = WindowBehaviors.Resize Or WindowBehaviors.Move
        ctrl.VisibleTitlebar = True
        ' Both proportional flags are OR-ed together, so auto-sizing scales width and height
        ' instead of fitting them exactly to the content.
        ctrl.AutoSizeBehaviors = WindowAutoSizeBehaviors.WidthProportional Or WindowAutoSizeBehaviors.HeightProportional
        ctrl.ShowContentDuringLoad = False
        ctrl.ReloadOnShow = False
        ctrl.VisibleOnPageLoad = False
        ' DestroyOnClose removes the window object when it closes, so each opening creates a fresh
        ' window and no state carries over from the previous one.
        ctrl.DestroyOnClose = True
        ctrl.KeepInScreenBounds = True
        ' These values are the names of client-side JavaScript functions, matched only by string.
        ' Renaming either script function without changing these strings silently drops the close
        ' and drag handling.
        ctrl.OnClientClose = "OnClientCloseHandler"
        ctrl.OnClientDragStart = "WindowDragStart"
        ' The z-index is written as a raw style attribute with !important, so no later style rule
        ' can lower it. The HTML comment emitted just before this control explains why the value
        ' must stay.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "z-index: 7002 !important;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48419, 469, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48888, 6, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As AjaxUpdatedControl
        ' An AjaxUpdatedControl names, by ID string, a control to refresh after an AJAX request.
        ' The ID is resolved by name, so it has to match the target control's ID exactly.
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "PopUpMessage"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control16(ByVal __ctrl As AjaxUpdatedControlsCollection)
        ' The updated-control entry is added to the collection it is given, so it belongs to
        ' whichever AjaxSetting passed in its UpdatedControls.
        Dim updated As AjaxUpdatedControl = Me.__BuildControl__control17()
        __ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As AjaxSetting
        Dim ctrl As AjaxSetting = New AjaxSetting()
        ' AjaxControlID names the control that starts the request. Here PopUpMessage both triggers
        ' the request and is the only control it refreshes.
        ctrl.AjaxControlID = "PopUpMessage"
        Me.__BuildControl__control16(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As AjaxUpdatedControl
        Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        ctrl.ControlID = "d_clip_container"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control19(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = Me.__BuildControl__control20()
        __ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As AjaxSetting
        Dim ctrl As AjaxSetting = New AjaxSetting()
        ' A request started by ClearClipboardButton refreshes only d_clip_container, and neither
        ' button ID appears anywhere else in this wiring.
        ctrl.AjaxControlID = "ClearClipboardButton"
        Me.__BuildControl__control19(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal __ctrl As AjaxSettingsCollection)
        ' The two settings are added in order, popup first and clipboard second. Each is a
        ' self-contained pairing of a trigger with the controls it refreshes.
        Dim popUpSetting As AjaxSetting = Me.__BuildControl__control15()
        __ctrl.Add(popUpSetting)
        Dim clipboardSetting As AjaxSetting = Me.__BuildControl__control18()
        __ctrl.Add(clipboardSetting)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
        Dim ctrl As RadAjaxManager = New RadAjaxManager()
        Me.RadAjaxManager1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"
        ' The AJAX settings are filled in before the manager is traced and returned, so the
        ' manager is never handed out without its trigger and refresh pairs.
        Me.__BuildControl__control14(ctrl.AjaxSettings)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48894, 648, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49542, 14, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordstateLogo() As HtmlImage
        ' A plain HtmlImage with an inline float and a negative left margin places the logo flush
        ' against the banner's left edge.
        Dim ctrl As HtmlImage = New HtmlImage()
        Me.PasswordstateLogo = ctrl
        ctrl.ID = "PasswordstateLogo"
        ctrl.Src = "/images/logos/passwordstate_logo.png"
        ctrl.Alt = "Passwordstate Home Page"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left; border-style: none; margin-left: -3px; padding-right: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 50188, 199, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As LiteralControl
        ' LiteralControl text renders without HTML encoding, so &nbsp; reaches the browser as a
        ' non-breaking space and not as visible text.
        Dim ctrl As LiteralControl = New LiteralControl("(High Availability Passive Node - Read Only)&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 50823, 50, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPassiveNodeMessage() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.PassiveNodeMessage = ctrl
        ctrl.ID = "PassiveNodeMessage"
        ' With Visible set to False the server renders nothing for this div. The message appears
        ' only if server code sets Visible to True before rendering.
        ctrl.Visible = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White; padding-top: 9px; margin-left: 7px; margin-right: 15px;")
        Dim literal As LiteralControl = Me.__BuildControl__control22()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 50655, 224, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 51040, 46, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBuildLabel() As Label
        Dim ctrl As Label = New Label()
        Me.BuildLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BuildLabel"
        ' The label starts with empty text. Anything it shows has to be assigned after
        ' construction, or the div renders only its spacing.
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 51086, 62, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As LiteralControl
        ' Two non-breaking spaces separate this block from the next floated div.
        Dim ctrl As LiteralControl = New LiteralControl("&nbsp;&nbsp;" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 51148, 54, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBuildDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.BuildDiv = ctrl
        ctrl.ID = "BuildDiv"
        ' Unlike the other banner divs with Visible = False, this one is explicitly visible, so
        ' the current-build label always renders.
        ctrl.Visible = True
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White; padding-top: 9px;")
        Dim leadingLiteral As LiteralControl = Me.__BuildControl__control23()
        Dim buildLabelControl As Label
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingLiteral)
        buildLabelControl = Me.__BuildControlBuildLabel()
        parser.AddParsedSubObject(buildLabelControl)
        trailingLiteral = Me.__BuildControl__control24()
        parser.AddParsedSubObject(trailingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 50921, 287, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As LiteralControl
        ' This literal opens an anchor tag that the literal in __BuildControl__control26 closes.
        ' The NewBuildLabel added between them becomes the link text, so the three children have
        ' to stay in this order or the markup breaks.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            <a href=""#"" onclick=""upgradePasswordstate(); return false;"" title="""" style=""color: White; text-decoration: underline;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 51373, 215, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNewBuildLabel() As Label
        Dim ctrl As Label = New Label()
        Me.NewBuildLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NewBuildLabel"
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 51588, 65, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("</a>&nbsp;&nbsp;" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 51653, 58, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNewBuildDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.NewBuildDiv = ctrl
        ctrl.ID = "NewBuildDiv"
        ' Hidden server-side, so this block renders only if server code sets Visible to True.
        ctrl.Visible = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White; padding-top: 9px;")
        Dim leadingLiteral As LiteralControl = Me.__BuildControl__control25()
        Dim newBuildLabelControl As Label
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingLiteral)
        newBuildLabelControl = Me.__BuildControlNewBuildLabel()
        parser.AddParsedSubObject(newBuildLabelControl)
        trailingLiteral = Me.__BuildControl__control26()
        parser.AddParsedSubObject(trailingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 51250, 467, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As LiteralControl
        ' The anchor opened here is closed by __BuildControl__control28, so the NoEmails label
        ' becomes the link text pointing at the queued-email help page.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            Queued Emails" & vbCrLf & "                                            <a href=""/help/queuedemails.aspx"" title=""Emails should be sent every minute.&#13Click for information about an excessive number of queued emails"" style=""color: White; text-decoration: underline;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 51885, 351, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNoEmails() As Label
        Dim ctrl As Label = New Label()
        Me.NoEmails = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NoEmails"
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 52236, 60, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("</a>&nbsp;&nbsp;" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 52296, 58, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlQueuedEmailsDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.QueuedEmailsDiv = ctrl
        ctrl.ID = "QueuedEmailsDiv"
        ' display: none keeps the div in the rendered HTML but hidden, so a style change can
        ' reveal it on the client without a postback. Divs with Visible = False cannot be revealed
        ' that way because they are never rendered.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White; padding-top: 9px; display: none;")
        Dim leadingLiteral As LiteralControl = Me.__BuildControl__control27()
        Dim noEmailsLabel As Label
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingLiteral)
        noEmailsLabel = Me.__BuildControlNoEmails()
        parser.AddParsedSubObject(noEmailsLabel)
        trailingLiteral = Me.__BuildControl__control28()
        parser.AddParsedSubObject(trailingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 51759, 601, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As LiteralControl
        ' This literal opens a parenthesis and an anchor, and __BuildControl__control30 closes
        ' both. AnnualMaintenanceLabel, added between them, therefore shows inside the parentheses
        ' as a link.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            (" & vbCrLf & "                                            <a href=""/help/annualmaintenance.aspx"" title=""Click to view information about Annual Maintenance renewal"" style=""color: White; text-decoration: underline;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 52534, 299, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAnnualMaintenanceLabel() As Label
        Dim ctrl As Label = New Label()
        Me.AnnualMaintenanceLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AnnualMaintenanceLabel"
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 52833, 74, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("</a>&nbsp;)&nbsp;&nbsp;" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 52907, 65, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAnnualMaintenanceDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.AnnualMaintenanceDiv = ctrl
        ctrl.ID = "AnnualMaintenanceDiv"
        ' Like the passive-node and new-build divs, this block is omitted from the output unless
        ' server code makes it visible.
        ctrl.Visible = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White; padding-top: 9px;")
        Dim leadingLiteral As LiteralControl = Me.__BuildControl__control29()
        Dim maintenanceLabel As Label
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingLiteral)
        maintenanceLabel = Me.__BuildControlAnnualMaintenanceLabel()
        parser.AddParsedSubObject(maintenanceLabel)
        trailingLiteral = Me.__BuildControl__control30()
        parser.AddParsedSubObject(trailingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 52402, 576, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As LiteralControl
        ' The caption text sits outside the anchor, so only the request count in A1 is clickable.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            Pending Access Requests" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53155, 115, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPendingAccessRequestsLabel() As Label
        Dim ctrl As Label = New Label()
        Me.PendingAccessRequestsLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PendingAccessRequestsLabel"
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53417, 78, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlA1() As HtmlAnchor
        Dim ctrl As HtmlAnchor = New HtmlAnchor()
        Me.A1 = ctrl
        ctrl.ID = "A1"
        ' The href "#" together with an onclick that returns false runs viewPendingAccessRequests
        ' in the browser without navigating away.
        ctrl.HRef = "#"
        CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "viewPendingAccessRequests(); return false;")
        ctrl.Title = ""
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "color: White; text-decoration: underline;")
        ' The label is nested as the anchor's only child, so its text is the whole visible link.
        ' It starts empty, like the other banner labels.
        Dim requestsLabel As Label = Me.__BuildControlPendingAccessRequestsLabel()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(requestsLabel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53270, 229, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("&nbsp;&nbsp;" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53499, 54, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPendingAccessRequestsDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.PendingAccessRequestsDiv = ctrl
        ctrl.ID = "PendingAccessRequestsDiv"
        ' Rendered but hidden with display: none, the same way as QueuedEmailsDiv, so client-side
        ' styling can reveal it.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White; padding-top: 9px; display: none;")
        Dim leadingLiteral As LiteralControl = Me.__BuildControl__control31()
        Dim anchor As HtmlAnchor
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingLiteral)
        anchor = Me.__BuildControlA1()
        parser.AddParsedSubObject(anchor)
        trailingLiteral = Me.__BuildControl__control32()
        parser.AddParsedSubObject(trailingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53020, 539, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As LiteralControl
        ' The text ends with an open parenthesis, following the same caption-then-bracketed-value
        ' pattern as the annual maintenance block.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            Enterprise License Trial Days Left" & vbCrLf & "                                            (")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53729, 127, True})
        Return ctrl
    End Function

End Class
End Namespace
