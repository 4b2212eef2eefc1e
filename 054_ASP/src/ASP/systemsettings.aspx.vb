Imports System.Reflection
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    ''' <summary>
    ''' Page class for ~/setup/systemsettings.aspx. It builds the whole control tree in code and
    ''' inherits its handlers from setup_systemsettings. Every field assigned below, such as
    ''' EmailServer, PortNumber, MailboxSettings or NextButton, must be declared in that base class
    ''' with a compatible type.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class setup_systemsettings_aspx
        Inherits Global.setup_systemsettings

        ''' <summary>
        ''' Both fields are Shared. The first instance builds the dependency list, and every later
        ''' request in the same application domain reuses it.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds whatever GetWrappedFileDependencies returned. The code here never inspects it and
        ''' only passes it back to AddWrappedFileDependencies in FrameworkInitialize, so Object is
        ''' enough. It stays Nothing until the block guarded by __initialized has run once, and then
        ''' keeps that one value for the life of the application domain.
        ''' </summary>
        Private Shared __fileDependencies As Object
        ''' <summary>
        ''' Resolved once, when the type is first used. It is Nothing when the inspector assembly
        ''' cannot be loaded, and then every trace call below does nothing.
        ''' </summary>
        Private Shared __PageInspector_SetTraceDataMethod As MethodInfo = __PageInspector_LoadHelper("SetTraceData")

        ''' <summary>
        ''' Runs once per request, because ASP.NET creates a new page instance for each request it
        ''' serves. Its three jobs do not touch the control tree: it fixes the page's virtual path,
        ''' fills the shared dependency list the first time, and raises the script timeout.
        ''' FrameworkInitialize runs later, during request processing, and reads __fileDependencies,
        ''' so this constructor must have filled it by then.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Sub New()
            ' Relative URLs in the tree resolve against the directory of this path, so it must
            ' match where the page actually lives.
            Me.AppRelativeVirtualPath = "~/setup/systemsettings.aspx"
            ' Only instances created while the flag is still False enter this block. Every later
            ' instance skips straight to the timeout assignment and reuses the shared object built
            ' here.
            If Not __initialized Then
                ' New String(1) has an upper bound of 1, so the array holds exactly the two paths
                ' set below.
                Dim dependencies As String() = New String(1) {}
                ' Slot 0 is the page file itself, written as an app-relative '~' path like
                ' AppRelativeVirtualPath above.
                dependencies(0) = "~/setup/systemsettings.aspx"
                ' Slot 1 is the code file that sits beside the page file, so the two entries
                ' together cover both halves of the page.
                dependencies(1) = "~/setup/systemsettings.aspx.vb"
                ' These dependencies are attached in FrameworkInitialize. Once attached, editing
                ' either file invalidates the cached page type.
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                ' The flag is raised only after the assignment above has returned. If
                ' GetWrappedFileDependencies throws, the flag stays False, and the next instance
                ' builds the list again instead of running with __fileDependencies still Nothing.
                __initialized = True
            End If
            ' ScriptTimeout is in seconds. 30,000,000 / 86,400 is about 347 days, so the timeout
            ' never effectively ends a request on this page.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' False turns off name-based wiring of Page_Load and similar handlers. The base class must
        ''' attach its handlers itself, with Handles clauses or AddHandler, or they never run.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Produces the doctype and the opening html tag as the page's first child. The matching
        ''' closing tags come from __BuildControl__control62, the last child the tree builder adds,
        ''' so these two builders must stay first and last.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As LiteralControl
            ' Only whitespace comes before the DOCTYPE. Any text rendered ahead of it would switch
            ' browsers into quirks mode.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            ' The numeric arguments go to the inspector unchanged. Nothing on this page reads them
            ' back.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 207, 68, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Called only from the initializer of __PageInspector_SetTraceDataMethod, so it runs once,
        ''' during type initialization, before any constructor. It takes a method name and hands
        ''' back that public method of the helper type. An exception escaping from here would
        ''' surface as a TypeInitializationException the first time the page type is used.
        ''' </summary>
        Private Shared Function __PageInspector_LoadHelper(helperName As String) As MethodInfo
            ' throwOnError is False, so a missing assembly or type gives Nothing instead of an
            ' exception. ignoreCase is also False, so the name must match exactly.
            Dim helperType As Type = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Runtime, Version=1.2.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                ' GetMethod with only a name searches public methods. It returns Nothing when no
                ' method has that name, and throws AmbiguousMatchException when several overloads
                ' share it. The result becomes the shared field's value.
                Return helperType.GetMethod(helperName)
            Else
                ' This branch covers a helper type that could not be loaded. The shared field then
                ' holds Nothing, and __PageInspector_SetTraceData skips every call.
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Called for every control built below. The target is Nothing because the helper is a
        ''' shared method. Any exception it raises comes back wrapped in a TargetInvocationException
        ''' and stops the tree build.
        ''' </summary>
        Private Sub __PageInspector_SetTraceData(parameters As Object())
            ' This one check decides for the whole page whether tracing happens. The control tree
            ' is built the same way either way, and no builder's result depends on whether the
            ' helper exists.
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                ' The array becomes the helper's argument list, so its length and element types
                ' must match that method's parameters; a count mismatch makes Invoke throw
                ' TargetParameterCountException. Every call in this file passes five elements in
                ' the same order: the control, Nothing, two integers and a Boolean. The Boolean is
                ' True for each LiteralControl and False for every other kind of control.
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' Builds the stylesheet link as the head's first child. The external sheet therefore comes
        ''' before the inline style block from __BuildControl__control7, and for rules of equal
        ''' specificity the later inline rules win.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim ctrl As HtmlLink = New HtmlLink()
            ' '~' resolves to the application root at render time, unlike the root-relative jQuery
            ' path below.
            ctrl.Href = "~/App_Themes/stylesheetv6.css"
            ' HtmlLink exposes only Href as a typed property here, so rel and type are set as raw
            ' attributes and written to the tag exactly as given.
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 311, 78, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Returned as plain text rather than a script control, so the tag is sent exactly as
        ''' written and nothing rewrites its path. It is added to the head before the inline script
        ''' from __BuildControl__control7, so jQuery is defined before that script's functions can
        ''' first run.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As LiteralControl
            ' This src is root-relative, not '~'-based, so it always points at /App_JScript under
            ' the site root, even when the application runs in a virtual directory.
            ' showHideAccountSettings calls $, so jQuery must be loaded before the first click on
            ' UseMailboxtoSend.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "<script src=""/App_JScript/jquery-1.8.2.min.js"" type=""text/javascript""></script>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 389, 87, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Supplies the fixed title text. It becomes the only child of the HtmlTitle built in
        ''' __BuildControl__control5, which places it between the title tags.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl("Passwordstate")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 483, 13, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the title element the same way the rest of the tree is built: the literal from
        ''' __BuildControl__control6 is attached with AddParsedSubObject, so the title renders
        ''' whatever that literal holds.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlTitle
            Dim ctrl As HtmlTitle = New HtmlTitle()
            Dim titleText As LiteralControl = Me.__BuildControl__control6()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(titleText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 476, 28, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' The .style classes defined here are used by table cells in later literal fragments:
        ''' style1 on the field tables, style16 and style18 on label cells, style12 on the TLS and
        ''' locale labels, and style3 on the narrow colon cells. In showHideAccountSettings the
        ''' variable declared with var inside the loop is function-scoped, so it can still be read
        ''' after the loop. Only one radio in the group can be checked, so it ends up holding the
        ''' selected item's value.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As LiteralControl
            ' The ASP.NET AJAX client runtime calls pageLoad after the first load and again after
            ' every partial update of MainPanel, so goNav runs on each AJAX postback. pageLoad
            ' expects the page to sit inside a frame whose parent defines goNav. If the page is
            ' opened on its own, parent is the window itself and the call throws.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf &
                "     <style type=""text/css"">" & vbCrLf &
                "        .tdStyle" & vbCrLf &
                "        {" & vbCrLf &
                "        " & vbTab & "height: 30px; " & vbCrLf &
                "        " & vbTab & "vertical-align: middle;" & vbCrLf &
                "        }" & vbCrLf &
                "        " & vbCrLf &
                "        .style1" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 100%;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style2" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 190px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style3" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 10px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style7" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 10px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style10" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 405px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style11" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 396px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style12" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 140px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style13" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 177px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style14" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 437px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style15" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 26px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style17" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 170px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style16" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 170px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style18" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 190px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        </style>" & vbCrLf &
                "<script type=""text/javascript"" language=""javascript"">" & vbCrLf &
                vbCrLf &
                "    function pageLoad() {" & vbCrLf &
                "        parent.goNav('System Settings');" & vbCrLf &
                "    }" & vbCrLf &
                vbCrLf &
                "    function showHideAccountSettings() {" & vbCrLf &
                vbCrLf &
                "        var AnonymousValue;" & vbCrLf &
                "        var radio = document.getElementsByName(""UseMailboxtoSend"");" & vbCrLf &
                vbCrLf &
                "        for (var ii = 0; ii < radio.length; ii++) {" & vbCrLf &
                vbCrLf &
                "            if (radio[ii].checked)" & vbCrLf &
                vbCrLf &
                "                var boolAnonymousValue = radio[ii].value;" & vbCrLf &
                vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        if (boolAnonymousValue == 'True') {" & vbCrLf &
                "            $(""div#MailboxSettings"").slideDown(""slow"");" & vbCrLf &
                "            ValidatorEnable(document.getElementById(""RequiredFieldValidator3""), true);" & vbCrLf &
                "            ValidatorEnable(document.getElementById(""RequiredFieldValidator4""), true);" & vbCrLf &
                "        }" & vbCrLf &
                "        else {" & vbCrLf &
                "            $(""div#MailboxSettings"").slideUp(""slow"");" & vbCrLf &
                "            ValidatorEnable(document.getElementById(""RequiredFieldValidator3""), false);" & vbCrLf &
                "            ValidatorEnable(document.getElementById(""RequiredFieldValidator4""), false);" & vbCrLf &
                "        }" & vbCrLf &
                "    }" & vbCrLf &
                "</script>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 504, 2668, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Assembles the head from four children. The Head1 field gives base class code a typed
        ''' reference to this element.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            ' Children render in the order they are added: stylesheet link, jQuery, title, then
            ' the inline styles and scripts.
            Dim ctrl As HtmlHead = New HtmlHead("head")
            ' Every builder that sets an inherited field follows the same order: store the new
            ' control, set its properties, then add its children. The fields are filled only
            ' during the tree build in FrameworkInitialize, so base class code that runs before
            ' then finds them Nothing.
            Head1 = ctrl
            ctrl.ID = "Head1"
            Dim styleSheetLink As HtmlLink = Me.__BuildControl__control3()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(styleSheetLink)
            Dim scriptText As LiteralControl = Me.__BuildControl__control4()
            parser.AddParsedSubObject(scriptText)
            Dim pageTitle As HtmlTitle = Me.__BuildControl__control5()
            parser.AddParsedSubObject(pageTitle)
            Dim styleAndScriptText As LiteralControl = Me.__BuildControl__control7()
            parser.AddParsedSubObject(styleAndScriptText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 275, 2904, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Opens the body with the helpBody class. The matching closing tag is in
        ''' __BuildControl__control62, so everything between them, the whole form included, sits
        ''' inside this body.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "<body class=""helpBody"">" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3179, 31, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Whitespace only. It becomes the form's first child, ahead of the script manager, and
        ''' keeps the rendered source indented.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "     ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3242, 7, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Unlike RadAjaxManager1 and the web controls after it, this builder does not call
        ''' ApplyStyleSheetSkin, so no style sheet theme skin is applied to the script manager. Only
        ''' its ID is set, and every other setting keeps its default.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            ' Must sit inside the form and ahead of RadAjaxManager1 and MainPanel, because both
            ' need a script manager already on the page.
            Dim ctrl As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3249, 91, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Whitespace between the script manager and RadAjaxManager1. It only shapes the rendered
        ''' source.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3340, 6, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' No AJAX settings are added to this manager in this builder; only the skin call and the
        ''' ID are applied. It is placed after RadScriptManager1 in the form and before the outer
        ''' container div.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ctrl As Telerik.Web.UI.RadAjaxManager = New Telerik.Web.UI.RadAjaxManager()
            RadAjaxManager1 = ctrl
            ' ApplyStyleSheetSkin runs before any other property is set, here and on every control
            ' below. Values assigned in code therefore override anything a style sheet theme skin
            ' supplies.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3346, 140, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Opens the outerPageContainer div. __BuildControl__control61 closes it after MainPanel
        ''' has been added to the form, so the whole AJAX panel sits inside this div while the div
        ''' itself stays outside the part that partial updates replace.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "     <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3486, 73, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Opens three nested divs. __BuildControl__control13 closes the title div right after
        ''' Image1, while innerPageContainer and paddingContainer stay open until
        ''' __BuildControl__control60, the panel's last child. All three live inside MainPanel, so
        ''' an AJAX update replaces them together and the tags stay balanced.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "            <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf &
                "                <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf &
                "         <div class=""title"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3683, 197, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the small icon inside the title div, placed before the heading text. The '~' in
        ''' ImageUrl is resolved against the application root when the tag is rendered.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As Image
            Dim ctrl As Image = New Image()
            Image1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image1"
            ctrl.ImageUrl = "~/images/black-system-settings-16.png"
            ' Baseline sets the icon's bottom on the title text's baseline; it renders as an align
            ' attribute on the img tag.
            ctrl.ImageAlign = ImageAlign.Baseline
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3880, 111, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the title div opened by __BuildControl__control12, then adds the 225 px divider
        ''' and the instruction sentence. The HTML comment inside the string is sent to the browser
        ''' with the rest of the response.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl("&nbsp;System Settings</div> " & vbCrLf &
                "    <div class=""line"" style=""width: 225px;""></div>  " & vbCrLf &
                "        <!-- Beginning of Content Area -->" & vbCrLf &
                "        " & vbCrLf &
                "       Please specify the appropriate System Settings below, then click on the 'Next' button. " & vbCrLf &
                "       ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3991, 241, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Whitespace only. It is the sole child of ADDomainLabel, so the div has no visible text
        ''' unless something else writes into it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "      " & vbCrLf & "       ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4316, 17, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlADDomainLabel() As HtmlGenericControl
            ' Holds only whitespace here. Any visible text has to be added before render.
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            ADDomainLabel = ctrl
            ctrl.ID = "ADDomainLabel"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: block; vertical-align: top;")
            Dim labelText As LiteralControl = Me.__BuildControl__control14()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(labelText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4232, 107, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Two line breaks between the ADDomainLabel div and the tab strip, which keep the tabs
        ''' clear of the introduction text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "       <br /><br />" & vbCrLf & vbCrLf & "       ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4339, 32, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the strip's only tab. It carries display text and sets no value or page view
        ''' reference of its own.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As Telerik.Web.UI.RadTab
            Dim ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "System Settings"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4590, 56, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Fills a collection passed in instead of returning a control. __BuildControlRadTabStrip1
        ''' calls it with its Tabs collection once the strip's own properties are set. The single
        ''' Add means the strip holds exactly one tab.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(__ctrl As Telerik.Web.UI.RadTabCollection)
            Dim settingsTab As Telerik.Web.UI.RadTab = Me.__BuildControl__control17()
            __ctrl.Add(settingsTab)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
            ' MultiPageID links the strip to RadMultiPage1 by ID, so renaming either one breaks
            ' the link. CausesValidation is False, so changing tabs never fires the validators
            ' below; only NextButton does.
            Dim ctrl As Telerik.Web.UI.RadTabStrip = New Telerik.Web.UI.RadTabStrip()
            RadTabStrip1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadTabStrip1"
            ' HorizontalTop lays the tabs out in a row above the page content.
            ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
            ' The strip and RadMultiPage1 both start at index 0, which pairs the single tab with
            ' the single page view.
            ctrl.SelectedIndex = 0
            ctrl.MultiPageID = "RadMultiPage1"
            ' The skin name has to match one that the Telerik library provides. LocaleComboBox
            ' uses the same name, so both controls share one look.
            ctrl.Skin = "Metro"
            ctrl.CausesValidation = False
            ' The multipage is 1000 px wide with a 2 px border on each side: 1000 + 2 + 2 = 1004
            ' px, the width used here.
            ctrl.Width = New Unit(1004.0, UnitType.Pixel)
            ' Tabs are added last, after Orientation, SelectedIndex and MultiPageID are already in
            ' place.
            Me.__BuildControl__control16(ctrl.Tabs)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4371, 328, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' The HTML comment in this string is sent to the browser with the rest of the literal.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4699, 116, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' First child of RadMultiPage1, ahead of MiscellaneousPage: whitespace plus an HTML
        ''' comment marking where the tab's content begins. __BuildControl__control48 adds the
        ''' matching end comment after the page view.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        " & vbCrLf & "        <!-- Beginning of Miscellaneous Tab -->" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4985, 69, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Opens the structure that the whole page view shares: a padded div, a borderless
        ''' two-column table and its first cell, the Email Settings fieldset, and the first field
        ''' table. It stops inside the cell that will hold EmailServer. Later builders close these
        ''' pieces in order: __BuildControl__control31 ends the field table,
        ''' __BuildControl__control36 ends the fieldset, __BuildControl__control38 ends the left
        ''' cell, and __BuildControl__control47 ends the row, table and div.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "            <div style=""padding: 10px;"">" & vbCrLf &
                " " & vbCrLf &
                "            <table cellspacing=""0"" cellpadding=""0"" style=""border: none;"">" & vbCrLf &
                "                <tr>" & vbCrLf &
                "                    <td style=""vertical-align: top;"">" & vbCrLf &
                vbCrLf &
                "                        <fieldset style=""width: 450px; padding-left: 7px; padding-bottom: 10px;"">" & vbCrLf &
                "                         <legend><span style=""color: #353535; font-size: 18px; font-family: 'Segoe UI',Tahoma,arial,sans-serif; "">Email Settings</span></legend>" & vbCrLf &
                vbCrLf &
                "                            Please specify the appropriate email details so Passwordstate can send emails." & vbCrLf &
                "                            <br /><br />" & vbCrLf &
                "                            <table class=""style1"">" & vbCrLf &
                "                             <tr>" & vbCrLf &
                "                                    <td class=""style16"">" & vbCrLf &
                "                                        Email Server Host Name<span class=""requiredField"">*</span></td>" & vbCrLf &
                "                                    <td class=""style3"">" & vbCrLf &
                "                                        :</td>" & vbCrLf &
                "                                    <td>" & vbCrLf &
                "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5113, 1051, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' The host name box. RequiredFieldValidator1 finds it by the ID set here, so the ID and
        ''' that validator's ControlToValidate must change together.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlEmailServer() As TextBox
            Dim ctrl As TextBox = New TextBox()
            EmailServer = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "EmailServer"
            ' MaxLength only sets the rendered maxlength attribute. A longer value posted to the
            ' server is not cut short by the control.
            ctrl.MaxLength = 100
            ' The pixel width renders as an inline width style. Every box in the email and mailbox
            ' tables uses 255 px, so the input column lines up.
            ctrl.Width = New Unit(255.0, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6164, 89, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the host name cell and row, then opens the port row up to the cell that holds
        ''' PortNumber. The asterisk span marks the field as required, which RequiredFieldValidator2
        ''' enforces.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                                    </td>" & vbCrLf &
                "                                </tr>" & vbCrLf &
                "                                <tr>" & vbCrLf &
                "                                    <td class=""style16"">" & vbCrLf &
                "                                        Email Server Port Number<span class=""requiredField"">*</span></td>" & vbCrLf &
                "                                    <td class=""style3"">" & vbCrLf &
                "                                        :</td>" & vbCrLf &
                "                                    <td>" & vbCrLf &
                "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6253, 474, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Two validators point at this box. If it is left empty, only RequiredFieldValidator2
        ''' fails and the alert shows its message alone. If it holds "abc", RequiredFieldValidator2
        ''' passes and RegularExpressionValidator3 fails. If it holds "587", both pass.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPortNumber() As TextBox
            Dim ctrl As TextBox = New TextBox()
            PortNumber = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PortNumber"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(255.0, UnitType.Pixel)
            ' Starts at 25. RequiredFieldValidator2 rejects an empty box, and
            ' RegularExpressionValidator3 limits edits to positive whole numbers.
            ctrl.Text = "25"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6727, 90, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the port row and opens the send-from address row, leaving the cell open for
        ''' MB_SMTPAddress.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                                    </td>" & vbCrLf &
                "                                </tr>" & vbCrLf &
                "                                <tr>" & vbCrLf &
                "                                    <td class=""style16"">" & vbCrLf &
                "                                        Send From Email Address<span class=""requiredField"">*</span></td>" & vbCrLf &
                "                                    <td class=""style3"">" & vbCrLf &
                "                                        :</td>" & vbCrLf &
                "                                    <td>" & vbCrLf &
                "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6817, 473, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' The send-from address box. Like the other email boxes it is 255 px wide, and base class
        ''' code can reach it through the MB_SMTPAddress field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlMB_SMTPAddress() As TextBox
            Dim ctrl As TextBox = New TextBox()
            MB_SMTPAddress = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MB_SMTPAddress"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(255.0, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 7290, 92, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the address row and opens the Use Mailbox to Send row. This label carries no
        ''' asterisk, and the list below starts with Yes selected.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                                    </td>" & vbCrLf &
                "                                </tr>" & vbCrLf &
                "                                <tr>" & vbCrLf &
                "                                    <td class=""style16"">" & vbCrLf &
                "                                        Use Mailbox to Send</td>" & vbCrLf &
                "                                    <td class=""style3"">" & vbCrLf &
                "                                        :</td>" & vbCrLf &
                "                                    <td>" & vbCrLf &
                "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 7382, 433, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As ListItem
            Dim item As ListItem = New ListItem()
            ' showHideAccountSettings compares against exactly this string, 'True'. Yes is
            ' preselected, which matches MailboxSettings starting with display:block and
            ' RequiredFieldValidator3 and RequiredFieldValidator4 starting enabled.
            item.Value = "True"
            item.Selected = True
            item.Text = "Yes"
            Return item
        End Function

        ''' <summary>
        ''' The No item. When it is checked, its value "False" sends showHideAccountSettings into
        ''' the else branch, which slides MailboxSettings up and disables RequiredFieldValidator3
        ''' and RequiredFieldValidator4 in the browser.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        ''' <summary>
        ''' Adds Yes, then No. The order of the Add calls fixes both render order and index, so Yes
        ''' is item 0 and No is item 1. Because the Yes item is flagged as selected, SelectedValue
        ''' reads "True" until the user changes it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control24(__ctrl As ListItemCollection)
            Dim yesItem As ListItem = Me.__BuildControl__control25()
            __ctrl.Add(yesItem)
            Dim noItem As ListItem = Me.__BuildControl__control26()
            __ctrl.Add(noItem)
        End Sub

        ''' <summary>
        ''' Builds the Yes/No list. The item values are the strings "True" and "False", so server
        ''' code that reads SelectedValue gets text, not a Boolean.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUseMailboxtoSend() As RadioButtonList
            Dim ctrl As RadioButtonList = New RadioButtonList()
            UseMailboxtoSend = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UseMailboxtoSend"
            ' Runs on any click inside the list. The script finds the radios by the name
            ' 'UseMailboxtoSend' and the validators by the ids RequiredFieldValidator3 and
            ' RequiredFieldValidator4, so all three must render without a naming-container prefix.
            ' If no radio is checked, the value is undefined: the block slides up and both
            ' validators are disabled. ValidatorEnable changes only the browser-side checks.
            CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "showHideAccountSettings();")
            ' Horizontal puts the two radios side by side in one row instead of stacking them.
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            ' The list gets its two items from __BuildControl__control24 through its Items
            ' collection, after its own properties are set.
            Me.__BuildControl__control24(ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 7815, 386, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the Use Mailbox row and opens the TLS row. Its label cell uses style12 (140 px)
        ''' rather than the style16 (170 px) used by the rows above.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                                    </td>" & vbCrLf &
                "                                </tr>" & vbCrLf &
                "                                <tr>" & vbCrLf &
                "                                    <td class=""style12"">" & vbCrLf &
                "                                        Send Mail via TLS</td>" & vbCrLf &
                "                                    <td class=""style3"">" & vbCrLf &
                "                                        :</td>" & vbCrLf &
                "                                    <td>" & vbCrLf &
                "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 8201, 431, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' The TLS Yes item. It uses the same value strings as the Use Mailbox to Send list, so
        ''' server code can read both lists the same way.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As ListItem
            Dim item As ListItem = New ListItem()
            ' No is preselected for TLS, while Yes is preselected for Use Mailbox to Send.
            item.Selected = True
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        ''' <summary>
        ''' Adds Yes, then No, as __BuildControl__control24 does, so the two lists share the same
        ''' item order and indexes.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control28(__ctrl As ListItemCollection)
            Dim yesItem As ListItem = Me.__BuildControl__control29()
            __ctrl.Add(yesItem)
            Dim noItem As ListItem = Me.__BuildControl__control30()
            __ctrl.Add(noItem)
        End Sub

        ''' <summary>
        ''' Unlike UseMailboxtoSend, this list gets no onclick attribute. Changing the TLS choice
        ''' therefore has no effect in the browser on MailboxSettings or on any validator.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlMailTLS() As RadioButtonList
            Dim ctrl As RadioButtonList = New RadioButtonList()
            MailTLS = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MailTLS"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            Me.__BuildControl__control28(ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 8632, 340, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the first field table but leaves the fieldset open. MailboxSettings, added right
        ''' after, therefore starts a second table inside the same fieldset.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                                    </td>" & vbCrLf &
                "                                </tr>" & vbCrLf &
                "                            </table>" & vbCrLf &
                "                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 8972, 150, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Starts the table that lives inside MailboxSettings. __BuildControl__control35 closes it
        ''' inside the same div, so sliding the div up or down hides or shows the whole table.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                            <table class=""style1"" style=""vertical-align: top;"">" & vbCrLf &
                "                                <tr>" & vbCrLf &
                "                                    <td class=""style16"">" & vbCrLf &
                "                                        User Name<span class=""requiredField"">*</span></td>" & vbCrLf &
                "                                    <td class=""style3"">" & vbCrLf &
                "                                        :</td>" & vbCrLf &
                "                                    <td>" & vbCrLf &
                "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 9208, 458, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' The mailbox user name. Its MaxLength of 50 is half the 100 used by the email boxes
        ''' above. RequiredFieldValidator3 finds it by the ID set here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUserName() As TextBox
            Dim ctrl As TextBox = New TextBox()
            UserName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UserName"
            ctrl.MaxLength = 50
            ctrl.Width = New Unit(255.0, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 9666, 85, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the user name row and opens the password row, leaving the cell open for Password.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                                    </td>" & vbCrLf &
                "                                </tr>" & vbCrLf &
                "                                <tr>" & vbCrLf &
                "                                    <td class=""style16"">" & vbCrLf &
                "                                        Password<span class=""requiredField"">*</span></td>" & vbCrLf &
                "                                    <td class=""style3"">" & vbCrLf &
                "                                        :</td>" & vbCrLf &
                "                                    <td>" & vbCrLf &
                "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 9751, 458, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' The mailbox password, checked by RequiredFieldValidator4 whenever that validator is
        ''' enabled.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPassword() As TextBox
            Dim ctrl As TextBox = New TextBox()
            Password = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Password"
            ctrl.MaxLength = 50
            ' In Password mode the typed text is not written back into the rendered input. After
            ' any round trip that redisplays the form, the user has to type it again.
            ctrl.TextMode = TextBoxMode.Password
            ' Disabled renders autocomplete="off" on the input, which asks the browser not to
            ' offer stored values. The other two password boxes use the same setting.
            ctrl.AutoCompleteType = AutoCompleteType.Disabled
            ctrl.Width = New Unit(255.0, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 10209, 133, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Opens the Domain Name row. This label has no asterisk and no validator names DomainName,
        ''' so the box may be left empty.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                                    </td>" & vbCrLf &
                "                                </tr>" & vbCrLf &
                "                                <tr>" & vbCrLf &
                "                                    <td class=""style16"">Domain Name</td>" & vbCrLf &
                "                                    <td class=""style3"">" & vbCrLf &
                "                                        :</td>" & vbCrLf &
                "                                    <td>" & vbCrLf &
                "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 10342, 383, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' The optional domain for the mailbox account. It has the same 50-character limit as
        ''' UserName and Password.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDomainName() As TextBox
            Dim ctrl As TextBox = New TextBox()
            DomainName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DomainName"
            ctrl.MaxLength = 50
            ctrl.Width = New Unit(255.0, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 10725, 87, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the last mailbox row and the table, but not the div; MailboxSettings closes that
        ''' itself when it renders.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                                    </td>" & vbCrLf &
                "                                </tr>" & vbCrLf &
                "                            </table>" & vbCrLf &
                "                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 10812, 150, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Groups the three mailbox rows so one element can be shown or hidden. The children are
        ''' added in render order: row markup and box three times, then the table end.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlMailboxSettings() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            ' The jQuery selector div#MailboxSettings slides this element by its id. It starts as
            ' display:block, which matches Yes being preselected.
            MailboxSettings = ctrl
            ctrl.ID = "MailboxSettings"
            ' The inline style is set again on every request. A jQuery slide changes only the
            ' element in the browser and is not posted back, so what the div shows after a full or
            ' partial round trip comes from this value, unless code elsewhere changes it.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: block; vertical-align: top;")
            Dim userNameRow As LiteralControl = Me.__BuildControl__control32()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(userNameRow)
            Dim userNameBox As TextBox = Me.__BuildControlUserName()
            parser.AddParsedSubObject(userNameBox)
            Dim passwordRow As LiteralControl = Me.__BuildControl__control33()
            parser.AddParsedSubObject(passwordRow)
            Dim passwordBox As TextBox = Me.__BuildControlPassword()
            parser.AddParsedSubObject(passwordBox)
            Dim domainNameRow As LiteralControl = Me.__BuildControl__control34()
            parser.AddParsedSubObject(domainNameRow)
            Dim domainNameBox As TextBox = Me.__BuildControlDomainName()
            parser.AddParsedSubObject(domainNameBox)
            Dim tableEnd As LiteralControl = Me.__BuildControl__control35()
            parser.AddParsedSubObject(tableEnd)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 9122, 1846, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the Email Settings fieldset and opens the Emergency Access Account fieldset,
        ''' ending mid-sentence right after an opening quote. URLLabel and __BuildControl__control37
        ''' complete that sentence, so the three pieces must stay together in this order.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                        </fieldset>" & vbCrLf &
                vbCrLf &
                "                        <br />" & vbCrLf &
                vbCrLf &
                "                         <fieldset style=""width: 450px; padding-left: 7px; padding-bottom: 10px;"">" & vbCrLf &
                "                         <legend><span style=""color: #353535; font-size: 18px; font-family: 'Segoe UI',Tahoma,arial,sans-serif; "">Emergency Access Account</span></legend>" & vbCrLf &
                "                             Please specify a Password for the Emergency Access account, which is used to gain Administrative Access to Passwordstate in the event all other user accounts are unable to log in." & vbCrLf &
                "                            <br /><br />" & vbCrLf &
                vbCrLf &
                "                            The Emergency Access login page can be accessed via the URL '")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 10968, 690, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlURLLabel() As Label
            ' No Text is set here, so the quoted URL in the sentence renders as empty unless Text
            ' is assigned before render.
            Dim ctrl As Label = New Label()
            URLLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "URLLabel"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11658, 52, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Supplies the closing quote for the URL sentence, then two line breaks before
        ''' EmergencyAccessPassword.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl("'" & vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11710, 75, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlEmergencyAccessPassword() As TextBox
            Dim ctrl As TextBox = New TextBox()
            EmergencyAccessPassword = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "EmergencyAccessPassword"
            ' RequiredFieldValidator7 requires this box. As with the other password boxes, its
            ' value is not re-rendered after a postback.
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(170.0, UnitType.Pixel)
            ' Password mode renders type="password", so the typed characters are masked in the
            ' browser.
            ctrl.TextMode = TextBoxMode.Password
            ctrl.AutoCompleteType = AutoCompleteType.Disabled
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11785, 149, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Starts with spaces, closes the Emergency Access fieldset and the left column cell, and
        ''' adds a 20 px spacer cell. It then opens the right column with the Miscellaneous Settings
        ''' fieldset and the locale row, leaving the cell open for LocaleComboBox.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl("           " & vbCrLf &
                vbCrLf &
                "                            <br />" & vbCrLf &
                "                        </fieldset>" & vbCrLf &
                "                    </td>" & vbCrLf &
                "                    <td style=""vertical-align: top; width:20px;"">&nbsp;</td>" & vbCrLf &
                "                    <td style=""vertical-align: top;"">" & vbCrLf &
                "                        <fieldset style=""width: 450px; padding-left: 7px; padding-bottom: 10px;"">" & vbCrLf &
                "                         <legend><span style=""color: #353535; font-size: 18px; font-family: 'Segoe UI',Tahoma,arial,sans-serif; "">Miscellaneous Settings</span></legend>" & vbCrLf &
                vbCrLf &
                "                             Please confirm the Locale is correct for your region, and specify proxy server details if required." & vbCrLf &
                "                            <br /><br />" & vbCrLf &
                vbCrLf &
                "                            <table class=""style1"">" & vbCrLf &
                "                            <tr>" & vbCrLf &
                "                                <td class=""style12"">" & vbCrLf &
                "                                        Locale (Date Format)<span class=""requiredField"">*</span></td>" & vbCrLf &
                "                                    <td class=""style3"">" & vbCrLf &
                "                                        :</td>" & vbCrLf &
                "                                    <td>" & vbCrLf &
                "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11934, 1123, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLocaleComboBox() As Telerik.Web.UI.RadComboBox
            ' No items are declared here. Sort Ascending orders by text whatever items are added
            ' later, and a list taller than 300 px scrolls inside the dropdown.
            Dim ctrl As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
            LocaleComboBox = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LocaleComboBox"
            ctrl.Skin = "Metro"
            ' 250 px wide, slightly narrower than the 255 px boxes in the email table.
            ctrl.Width = New Unit(250.0, UnitType.Pixel)
            ctrl.MaxHeight = New Unit(300.0, UnitType.Pixel)
            ctrl.Sort = Telerik.Web.UI.RadComboBoxSort.Ascending
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13057, 140, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' A line break and indentation between the combo box and the help icon in the same cell.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control39() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13197, 38, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' The help icon next to the locale box. ToolTip renders as the img title attribute, so its
        ''' text appears when the pointer rests on the icon.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage3() As Image
            Dim ctrl As Image = New Image()
            Image3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image3"
            ctrl.ImageUrl = "~/images/viewguide.png"
            ' AbsMiddle centres the icon vertically against the combo box on the same line.
            ctrl.ImageAlign = ImageAlign.AbsMiddle
            ctrl.ToolTip = "Locale is used to apply correct date formatting for your region. Individual Locale's for different users can be specified once you start using Passwordstate."
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 5px;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13235, 292, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the locale cell, row and table, then opens a borderless proxy table and its first
        ''' row, stopping in the cell for ProxyServer. The label and spacer cells use inline widths
        ''' of 90 px and 5 px instead of the style classes.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                                    </td>                        " & vbCrLf &
                "                                </tr>               " & vbCrLf &
                "                            </table>" & vbCrLf &
                vbCrLf &
                "                            <br /><br />" & vbCrLf &
                vbCrLf &
                "                            If required, specify proxy settings for checking for new builds of Passwordstate:<br /><br />" & vbCrLf &
                "                            <table border=""0"" cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
                "                            <tr>" & vbCrLf &
                "                                <td style=""width: 90px; height: 25px; vertical-align: top;"">" & vbCrLf &
                "                                    Proxy Server :" & vbCrLf &
                "                                </td>" & vbCrLf &
                "                                <td style=""width: 5px; height: 25px; vertical-align: top;"">" & vbCrLf &
                "                                </td>" & vbCrLf &
                "                                <td style=""height: 25px; vertical-align: top;"">" & vbCrLf &
                "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13527, 878, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' The proxy host, which is optional because no validator names it. The hint rendered after
        ''' it describes host and port in one string, and this page does not check that format.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlProxyServer() As TextBox
            Dim ctrl As TextBox = New TextBox()
            ProxyServer = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ProxyServer"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(170.0, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14405, 89, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Adds the format hint below ProxyServer, closes that row and opens the proxy user name
        ''' row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control41() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(" " & vbCrLf &
                "                                    <br />" & vbCrLf &
                "                                    Format is ""ServerName:PortNumber""" & vbCrLf &
                "                                </td>" & vbCrLf &
                "                            </tr>" & vbCrLf &
                "                            <tr>" & vbCrLf &
                "                                <td style=""width: 90px; height: 25px; vertical-align: top;"">" & vbCrLf &
                "                                    User Name :" & vbCrLf &
                "                                </td>" & vbCrLf &
                "                                <td style=""width: 5px; height: 25px; vertical-align: top;"">" & vbCrLf &
                "                                </td>" & vbCrLf &
                "                                <td style=""height: 25px; vertical-align: top;"">" & vbCrLf &
                "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14494, 657, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' The optional proxy user name. The hint after ProxyPassword says it is needed only when
        ''' the proxy requires authentication.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlProxyUserName() As TextBox
            Dim ctrl As TextBox = New TextBox()
            ProxyUserName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ProxyUserName"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(170.0, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15151, 91, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the proxy user name row and opens the proxy password row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control42() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                                </td>" & vbCrLf &
                "                            </tr>" & vbCrLf &
                "                            <tr>" & vbCrLf &
                "                                <td style=""width: 90px; height: 25px; vertical-align: top;"">" & vbCrLf &
                "                                    Password :" & vbCrLf &
                "                                </td>" & vbCrLf &
                "                                <td style=""width: 5px; height: 25px; vertical-align: top;"">" & vbCrLf &
                "                                </td>" & vbCrLf &
                "                                <td style=""height: 25px; vertical-align: top;"">" & vbCrLf &
                "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15242, 540, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Same 100-character limit and 170 px width as the other proxy boxes, but masked and with
        ''' autocomplete off like the other password boxes.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlProxyPassword() As TextBox
            Dim ctrl As TextBox = New TextBox()
            ProxyPassword = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ProxyPassword"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(170.0, UnitType.Pixel)
            ctrl.TextMode = TextBoxMode.Password
            ctrl.AutoCompleteType = AutoCompleteType.Disabled
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15782, 139, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the last proxy row, the proxy table and the Miscellaneous Settings fieldset, then
        ''' adds a break. The right column cell stays open for ADFields.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                                    <br />" & vbCrLf &
                "                                    Only specify Username/Password if you need to authenticate" & vbCrLf &
                "                                    <br /><br />" & vbCrLf &
                "                                </td>" & vbCrLf &
                "                            </tr>" & vbCrLf &
                "                            </table>" & vbCrLf &
                "                         </fieldset>" & vbCrLf &
                vbCrLf &
                "                        <br />" & vbCrLf &
                "                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15921, 400, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' First child of ADFields. It opens the Active Directory Options fieldset and its table,
        ''' leaving the cell open for ADDomainNetBIOS; the label cells here use style18.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                        <fieldset style=""width: 450px; padding-left: 7px; padding-bottom: 10px;"">" & vbCrLf &
                "                         <legend><span style=""color: #353535; font-size: 18px; font-family: 'Segoe UI',Tahoma,arial,sans-serif; "">Active Directory Options</span></legend>" & vbCrLf &
                "                            Please confirm the Active Directory settings are correct for your domain." & vbCrLf &
                "                            <br /><br />" & vbCrLf &
                "                            <table class=""style1"">" & vbCrLf &
                "                                     <tr>" & vbCrLf &
                "                                            <td class=""style18"">" & vbCrLf &
                "                                                AD Domain NetBIOS Name<span class=""requiredField"">*</span></td>" & vbCrLf &
                "                                            <td class=""style3"">" & vbCrLf &
                "                                                :</td>" & vbCrLf &
                "                                            <td>" & vbCrLf &
                "                                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16355, 911, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' The NetBIOS domain name box, 200 px wide. RequiredFieldValidator5 finds it by this ID.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlADDomainNetBIOS() As TextBox
            Dim ctrl As TextBox = New TextBox()
            ADDomainNetBIOS = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ADDomainNetBIOS"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(200.0, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17266, 93, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Adds an example hint under the NetBIOS box, closes that row and opens the LDAP query
        ''' row. The sample values are display text only and are never placed in the boxes.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                                                <br />" & vbCrLf &
                "                                                e.g. cybenex " & vbCrLf &
                "                                            </td>" & vbCrLf &
                "                                        </tr>" & vbCrLf &
                "                                        <tr>" & vbCrLf &
                "                                            <td class=""style18"">" & vbCrLf &
                "                                                AD Domain LDAP Query String<span class=""requiredField"">*</span></td>" & vbCrLf &
                "                                            <td class=""style3"">" & vbCrLf &
                "                                                :</td>" & vbCrLf &
                "                                            <td>" & vbCrLf &
                "                                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17359, 673, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' The LDAP query string box. RequiredFieldValidator6 finds it by this ID, and it starts
        ''' empty.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlADDomainLDAP() As TextBox
            Dim ctrl As TextBox = New TextBox()
            ADDomainLDAP = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ADDomainLDAP"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(200.0, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18032, 90, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the LDAP row, the table and the fieldset. The fieldset opens and closes inside
        ''' ADFields, so the whole Active Directory block is contained in that one div.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                                                <br />" & vbCrLf &
                "                                                e.g. dc=cybenex,dc=com,dc=au " & vbCrLf &
                "                                            </td>" & vbCrLf &
                "                                        </tr>" & vbCrLf &
                "                                    </table>" & vbCrLf &
                "                            <br />" & vbCrLf &
                "                        </fieldset>" & vbCrLf &
                "                       ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18122, 382, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlADFields() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            ' Holds the two AD textboxes. RequiredFieldValidator5 and RequiredFieldValidator6 name
            ' these boxes by their IDs, ADDomainNetBIOS and ADDomainLDAP.
            ADFields = ctrl
            ' Unlike MailboxSettings, no inline style is set on this div, so it renders with the
            ' browser's default block display.
            ctrl.ID = "ADFields"
            Dim netBiosRow As LiteralControl = Me.__BuildControl__control44()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(netBiosRow)
            Dim netBiosBox As TextBox = Me.__BuildControlADDomainNetBIOS()
            parser.AddParsedSubObject(netBiosBox)
            Dim ldapRow As LiteralControl = Me.__BuildControl__control45()
            parser.AddParsedSubObject(ldapRow)
            Dim ldapBox As TextBox = Me.__BuildControlADDomainLDAP()
            parser.AddParsedSubObject(ldapBox)
            Dim fieldsetEnd As LiteralControl = Me.__BuildControl__control46()
            parser.AddParsedSubObject(fieldsetEnd)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16321, 2189, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Last child of MiscellaneousPage. It closes the right column cell, the row, the outer
        ''' two-column table and the padded div opened by __BuildControl__control20.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                    </td>" & vbCrLf &
                "                </tr>" & vbCrLf &
                vbCrLf &
                "            </table>" & vbCrLf &
                "             " & vbCrLf &
                "            </div>" & vbCrLf &
                "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18510, 119, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMiscellaneousPage() As Telerik.Web.UI.RadPageView
            ' Children are added in render order. The literal fragments open and close the table
            ' cells around each input, so reordering or dropping one call leaves unbalanced HTML.
            Dim ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            MiscellaneousPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MiscellaneousPage"
            Dim emailSettingsText As LiteralControl = Me.__BuildControl__control20()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(emailSettingsText)
            Dim emailServerBox As TextBox = Me.__BuildControlEmailServer()
            parser.AddParsedSubObject(emailServerBox)
            Dim portRow As LiteralControl = Me.__BuildControl__control21()
            parser.AddParsedSubObject(portRow)
            Dim portBox As TextBox = Me.__BuildControlPortNumber()
            parser.AddParsedSubObject(portBox)
            Dim fromAddressRow As LiteralControl = Me.__BuildControl__control22()
            parser.AddParsedSubObject(fromAddressRow)
            Dim fromAddressBox As TextBox = Me.__BuildControlMB_SMTPAddress()
            parser.AddParsedSubObject(fromAddressBox)
            Dim useMailboxRow As LiteralControl = Me.__BuildControl__control23()
            parser.AddParsedSubObject(useMailboxRow)
            Dim useMailboxList As RadioButtonList = Me.__BuildControlUseMailboxtoSend()
            parser.AddParsedSubObject(useMailboxList)
            Dim tlsRow As LiteralControl = Me.__BuildControl__control27()
            parser.AddParsedSubObject(tlsRow)
            Dim tlsList As RadioButtonList = Me.__BuildControlMailTLS()
            parser.AddParsedSubObject(tlsList)
            Dim emailTableEnd As LiteralControl = Me.__BuildControl__control31()
            parser.AddParsedSubObject(emailTableEnd)
            Dim mailboxSettingsDiv As HtmlGenericControl = Me.__BuildControlMailboxSettings()
            ' Added after the email table closes, so the mailbox fields render as a separate table
            ' beneath the TLS row.
            parser.AddParsedSubObject(mailboxSettingsDiv)
            Dim emergencyAccessText As LiteralControl = Me.__BuildControl__control36()
            parser.AddParsedSubObject(emergencyAccessText)
            Dim urlLabelControl As Label = Me.__BuildControlURLLabel()
            parser.AddParsedSubObject(urlLabelControl)
            Dim urlEnd As LiteralControl = Me.__BuildControl__control37()
            parser.AddParsedSubObject(urlEnd)
            Dim emergencyPasswordBox As TextBox = Me.__BuildControlEmergencyAccessPassword()
            parser.AddParsedSubObject(emergencyPasswordBox)
            Dim miscellaneousText As LiteralControl = Me.__BuildControl__control38()
            parser.AddParsedSubObject(miscellaneousText)
            Dim localeCombo As Telerik.Web.UI.RadComboBox = Me.__BuildControlLocaleComboBox()
            parser.AddParsedSubObject(localeCombo)
            Dim localeSpacer As LiteralControl = Me.__BuildControl__control39()
            parser.AddParsedSubObject(localeSpacer)
            Dim localeHelpImage As Image = Me.__BuildControlImage3()
            parser.AddParsedSubObject(localeHelpImage)
            Dim proxyServerRow As LiteralControl = Me.__BuildControl__control40()
            parser.AddParsedSubObject(proxyServerRow)
            Dim proxyServerBox As TextBox = Me.__BuildControlProxyServer()
            parser.AddParsedSubObject(proxyServerBox)
            Dim proxyUserRow As LiteralControl = Me.__BuildControl__control41()
            parser.AddParsedSubObject(proxyUserRow)
            Dim proxyUserBox As TextBox = Me.__BuildControlProxyUserName()
            parser.AddParsedSubObject(proxyUserBox)
            Dim proxyPasswordRow As LiteralControl = Me.__BuildControl__control42()
            parser.AddParsedSubObject(proxyPasswordRow)
            Dim proxyPasswordBox As TextBox = Me.__BuildControlProxyPassword()
            parser.AddParsedSubObject(proxyPasswordBox)
            Dim proxyEnd As LiteralControl = Me.__BuildControl__control43()
            parser.AddParsedSubObject(proxyEnd)
            Dim adFieldsDiv As HtmlGenericControl = Me.__BuildControlADFields()
            parser.AddParsedSubObject(adFieldsDiv)
            Dim pageEnd As LiteralControl = Me.__BuildControl__control47()
            parser.AddParsedSubObject(pageEnd)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5054, 13597, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' The end comment that matches __BuildControl__control19, added as the last child of
        ''' RadMultiPage1.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control48() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        <!-- End of Miscellaneous Tab -->" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18651, 53, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Holds the page's content view. MiscellaneousPage is the only page view added, placed
        ''' between the two comment literals.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
            Dim ctrl As Telerik.Web.UI.RadMultiPage = New Telerik.Web.UI.RadMultiPage()
            RadMultiPage1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ' Must stay 'RadMultiPage1' to match the tab strip's MultiPageID.
            ctrl.ID = "RadMultiPage1"
            ctrl.SelectedIndex = 0
            ctrl.Width = New Unit(1000.0, UnitType.Pixel)
            ctrl.CssClass = "multiPage"
            ctrl.BorderStyle = BorderStyle.Solid
            ctrl.BorderWidth = New Unit(2.0, UnitType.Pixel)
            ' FromArgb with three arguments builds an opaque colour from red, green and blue
            ' components, which renders as the border colour.
            ctrl.BorderColor = System.Drawing.Color.FromArgb(223, 233, 245)
            Dim tabStartText As LiteralControl = Me.__BuildControl__control19()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(tabStartText)
            Dim miscellaneousView As Telerik.Web.UI.RadPageView = Me.__BuildControlMiscellaneousPage()
            parser.AddParsedSubObject(miscellaneousView)
            Dim tabEndText As LiteralControl = Me.__BuildControl__control48()
            parser.AddParsedSubObject(tabEndText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4815, 13912, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Opens the right-aligned div that holds NextButton; __BuildControl__control51 closes it.
        ''' Its 1005 px width puts the button at about the right edge of the 1004 px tab strip
        ''' above.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        <br />" & vbCrLf & "        <div style=""width: 1005px; text-align:right;"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18727, 72, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' The link text. It becomes the only child of NextButton, so the anchor reads "Next".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl("Next")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18864, 4, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlNextButton() As LinkButton
            ' CausesValidation keeps its default of True and no ValidationGroup is set. A click
            ' therefore runs all eight validators in the browser and cancels the postback if any
            ' of them fails.
            Dim ctrl As LinkButton = New LinkButton()
            NextButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NextButton"
            ' LinkButton renders an anchor whose href runs a postback script, rather than a form
            ' button, and the stLink class styles that anchor.
            ctrl.CssClass = "stLink"
            Dim buttonText As LiteralControl = Me.__BuildControl__control50()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(buttonText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18799, 86, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the right-aligned div, then adds an end-of-content comment and a break before the
        ''' validators.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control51() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl("</div>" & vbCrLf & vbCrLf & "        <!-- End of Content Area -->" & vbCrLf & "        <br />" & vbCrLf & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18885, 74, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
            ' Display None hides the inline marker, so the message appears only in
            ' ValidationSummary1's alert. ControlToValidate is found by ID from this validator's
            ' naming container; moving the textbox into another naming container breaks that
            ' lookup. A box holding only spaces counts as empty, because the value is trimmed
            ' before the comparison.
            Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
            RequiredFieldValidator1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator1"
            ctrl.ControlToValidate = "EmailServer"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Email Server is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18959, 196, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' This literal and the ones between the other validators hold only a line break and
        ''' indentation; they shape the rendered source only.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control52() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19155, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Checks only that PortNumber is not empty. It does not look at the format at all.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator2() As RequiredFieldValidator
            Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
            RequiredFieldValidator2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator2"
            ctrl.ControlToValidate = "PortNumber"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Port Number is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19165, 194, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control53() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19359, 10, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator3() As RequiredFieldValidator
            ' The client script turns this validator and RequiredFieldValidator4 on or off by id.
            ' Both start enabled, which matches Yes being preselected for Use Mailbox to Send.
            Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
            RequiredFieldValidator3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator3"
            ctrl.ControlToValidate = "UserName"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "UserName is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19369, 189, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control54() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19558, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Paired with RequiredFieldValidator3. The client script enables or disables both in the
        ''' same call, so in the browser they always share one state.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator4() As RequiredFieldValidator
            Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
            RequiredFieldValidator4 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator4"
            ctrl.ControlToValidate = "Password"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Password is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19568, 189, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control55() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19757, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Enforces the asterisk on the NetBIOS label. The client script touches only validators 3
        ''' and 4, so this one stays active whatever the Use Mailbox to Send choice is.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator5() As RequiredFieldValidator
            Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
            RequiredFieldValidator5 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator5"
            ctrl.ControlToValidate = "ADDomainNetBIOS"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "AD Domain NetBIOS Name is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19767, 210, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control56() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19977, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Targets ADDomainLDAP. Like RequiredFieldValidator5, it is never switched off by the
        ''' client script.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator6() As RequiredFieldValidator
            Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
            RequiredFieldValidator6 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator6"
            ctrl.ControlToValidate = "ADDomainLDAP"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "AD Domain LDAP Query String is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19987, 192, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control57() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20179, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Targets EmergencyAccessPassword. No client script enables or disables it, so it applies
        ''' on every click of NextButton.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator7() As RequiredFieldValidator
            Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
            RequiredFieldValidator7 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator7"
            ctrl.ControlToValidate = "EmergencyAccessPassword"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Emergency Access Password is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20189, 221, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control58() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20410, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' The expression is anchored with ^ and $, so it must match the whole value. For example,
        ''' "25a" fails: 2 and 5 match the digits, but the trailing 'a' is neither a point nor a
        ''' zero.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator3() As RegularExpressionValidator
            Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
            RegularExpressionValidator3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator3"
            ctrl.ControlToValidate = "PortNumber"
            ctrl.Display = ValidatorDisplay.None
            ' Accepts 25, +587, 25. and 25.00. Rejects 0, 025, -25, 2.5 and any text. An empty box
            ' is not checked by this validator, so RequiredFieldValidator2 handles that case.
            ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
            ctrl.ErrorMessage = "Please enter a positive integer value for the Port Number field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20420, 283, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control59() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20703, 10, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlValidationSummary1() As ValidationSummary
            ' ShowMessageBox True with ShowSummary False sends every failed ErrorMessage to one
            ' browser alert and shows nothing on the page itself.
            Dim ctrl As ValidationSummary = New ValidationSummary()
            ValidationSummary1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ValidationSummary1"
            ctrl.Height = New Unit(67.0, UnitType.Pixel)
            ctrl.ShowMessageBox = True
            ctrl.ShowSummary = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20713, 120, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes paddingContainer and innerPageContainer, both opened by
        ''' __BuildControl__control12. The panel's markup is therefore balanced on its own, and a
        ''' partial update swaps complete elements.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control60() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(" " & vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20833, 43, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            ' Postbacks from controls inside this panel, NextButton included, go out as AJAX
            ' requests, and only the panel's content is replaced. pageLoad then runs again in the
            ' browser.
            Dim ctrl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            ' Width and height of 100% fill the outer container, and the inline overflow: auto
            ' below adds scroll bars when the content is larger than that.
            ctrl.Width = New Unit(100.0, UnitType.Percentage)
            ctrl.Height = New Unit(100.0, UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            ' Children are added in render order: title block, introduction, ADDomainLabel, tab
            ' strip, multipage, the Next link, the eight validators with their spacers, the
            ' summary, and the closing markup.
            Dim titleStart As LiteralControl = Me.__BuildControl__control12()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(titleStart)
            Dim titleImage As Image = Me.__BuildControlImage1()
            parser.AddParsedSubObject(titleImage)
            Dim introText As LiteralControl = Me.__BuildControl__control13()
            parser.AddParsedSubObject(introText)
            Dim adDomainLabelDiv As HtmlGenericControl = Me.__BuildControlADDomainLabel()
            parser.AddParsedSubObject(adDomainLabelDiv)
            Dim beforeTabs As LiteralControl = Me.__BuildControl__control15()
            parser.AddParsedSubObject(beforeTabs)
            Dim tabStrip As Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStrip1()
            parser.AddParsedSubObject(tabStrip)
            Dim betweenTabsAndPages As LiteralControl = Me.__BuildControl__control18()
            parser.AddParsedSubObject(betweenTabsAndPages)
            Dim multiPage As Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPage1()
            parser.AddParsedSubObject(multiPage)
            Dim beforeNext As LiteralControl = Me.__BuildControl__control49()
            parser.AddParsedSubObject(beforeNext)
            Dim nextLink As LinkButton = Me.__BuildControlNextButton()
            parser.AddParsedSubObject(nextLink)
            Dim afterNext As LiteralControl = Me.__BuildControl__control51()
            parser.AddParsedSubObject(afterNext)
            ' The alert lists messages in the order the validators are added here.
            Dim emailServerValidator As RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator1()
            parser.AddParsedSubObject(emailServerValidator)
            Dim spacer1 As LiteralControl = Me.__BuildControl__control52()
            parser.AddParsedSubObject(spacer1)
            Dim portValidator As RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator2()
            parser.AddParsedSubObject(portValidator)
            Dim spacer2 As LiteralControl = Me.__BuildControl__control53()
            parser.AddParsedSubObject(spacer2)
            Dim userNameValidator As RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator3()
            parser.AddParsedSubObject(userNameValidator)
            Dim spacer3 As LiteralControl = Me.__BuildControl__control54()
            parser.AddParsedSubObject(spacer3)
            Dim passwordValidator As RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator4()
            parser.AddParsedSubObject(passwordValidator)
            Dim spacer4 As LiteralControl = Me.__BuildControl__control55()
            parser.AddParsedSubObject(spacer4)
            Dim netBiosValidator As RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator5()
            parser.AddParsedSubObject(netBiosValidator)
            Dim spacer5 As LiteralControl = Me.__BuildControl__control56()
            parser.AddParsedSubObject(spacer5)
            Dim ldapValidator As RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator6()
            parser.AddParsedSubObject(ldapValidator)
            Dim spacer6 As LiteralControl = Me.__BuildControl__control57()
            parser.AddParsedSubObject(spacer6)
            Dim emergencyPasswordValidator As RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator7()
            parser.AddParsedSubObject(emergencyPasswordValidator)
            Dim spacer7 As LiteralControl = Me.__BuildControl__control58()
            parser.AddParsedSubObject(spacer7)
            Dim portFormatValidator As RegularExpressionValidator = Me.__BuildControlRegularExpressionValidator3()
            parser.AddParsedSubObject(portFormatValidator)
            Dim spacer8 As LiteralControl = Me.__BuildControl__control59()
            parser.AddParsedSubObject(spacer8)
            Dim summary As ValidationSummary = Me.__BuildControlValidationSummary1()
            parser.AddParsedSubObject(summary)
            Dim panelEnd As LiteralControl = Me.__BuildControl__control60()
            parser.AddParsedSubObject(panelEnd)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3559, 17340, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes outerPageContainer, opened by __BuildControl__control11. It is the form's last
        ''' child.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control61() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20899, 22, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            ' The only server form. Every input, the script manager and all the validators sit
            ' inside it, because ASP.NET requires postback controls to render within a server
            ' form.
            Dim ctrl As HtmlForm = New HtmlForm()
            form1 = ctrl
            ctrl.ID = "form1"
            Dim formStart As LiteralControl = Me.__BuildControl__control9()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(formStart)
            Dim scriptManager As Telerik.Web.UI.RadScriptManager = Me.__BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            Dim afterScriptManager As LiteralControl = Me.__BuildControl__control10()
            parser.AddParsedSubObject(afterScriptManager)
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManager = Me.__BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            Dim outerContainerStart As LiteralControl = Me.__BuildControl__control11()
            parser.AddParsedSubObject(outerContainerStart)
            Dim panel As Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            Dim outerContainerEnd As LiteralControl = Me.__BuildControl__control61()
            parser.AddParsedSubObject(outerContainerEnd)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3210, 17718, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the body and html elements opened by __BuildControl__control8 and
        ''' __BuildControl__control2. It is the page's last child.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control62() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20928, 18, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Called only from FrameworkInitialize with Me, so __ctrl and Me are the same page, and
        ''' every field assignment in the builders lands on the instance being filled. The five
        ''' top-level children follow in order: document start, head, body start, form, document
        ''' end.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(__ctrl As setup_systemsettings_aspx)
            ' Set before any control exists, so view state is always encrypted, whatever
            ' individual controls request.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Runs before the tree is built, so culture-sensitive work during construction uses
            ' the request's culture.
            Me.InitializeCulture()
            Dim documentStart As LiteralControl = Me.__BuildControl__control2()
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(documentStart)
            Dim head As HtmlHead = Me.__BuildControlHead1()
            parser.AddParsedSubObject(head)
            Dim bodyStart As LiteralControl = Me.__BuildControl__control8()
            parser.AddParsedSubObject(bodyStart)
            Dim mainForm As HtmlForm = Me.__BuildControlform1()
            parser.AddParsedSubObject(mainForm)
            Dim documentEnd As LiteralControl = Me.__BuildControl__control62()
            parser.AddParsedSubObject(documentEnd)
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' Base initialization must come first. After it the tree is built, the file
            ' dependencies are attached and request validation is switched on, in that order.
            MyBase.FrameworkInitialize()
            ' Each request's new instance builds its own control tree here, so no control object
            ' is shared between requests; only the dependency object is.
            Me.__BuildControlTree(Me)
            ' Uses the shared object prepared in the constructor. If the constructor's first-time
            ' block had never completed, this would receive Nothing.
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' ValidateInput marks form, query string and cookie values for checking when they are
            ' first read. A value containing markup such as '<b' in any box, password boxes
            ' included, then raises HttpRequestValidationException.
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' This number identifies the page type in view state checks. Changing it makes view
            ' state posted from pages already rendered fail validation.
            Return 1622395095
        End Function

        ''' <summary>
        ''' Adds nothing to the base behaviour. The whole page life cycle, FrameworkInitialize above
        ''' included, runs inside the base call.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
