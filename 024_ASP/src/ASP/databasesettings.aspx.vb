Imports System.Reflection
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    ''' <summary>
    ''' Builds the database settings step of setup entirely in code. FrameworkInitialize points the
    ''' page at the shared string resource and calls __BuildControlTree, which creates every control
    ''' through one builder function per control. A builder creates its control, stores it in the
    ''' matching field inherited from setup_databasesettings, applies the stylesheet skin where
    ''' used, and sets properties. It then adds children in markup order through IParserAccessor,
    ''' reports the control to the optional trace helper and returns it. Shared fields hold the
    ''' string resource, the dependency list and the trace helper lookups, and every instance reuses
    ''' them.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope>
    Public Class setup_databasesettings_aspx
        Inherits Global.setup_databasesettings

        ''' <summary>
        ''' These Shared fields are filled by the first instance of this page class and reused by
        ''' every later request it serves.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Set once in the constructor from ReadStringResource, then handed to
        ''' SetStringResourcePointer in every FrameworkInitialize. __RenderRadCodeBlock1 writes byte
        ''' ranges out of this object, so its offsets and lengths only make sense against this
        ''' resource.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Holds the wrapped form of the two dependency paths built in the constructor.
        ''' FrameworkInitialize attaches this same object to each new instance with
        ''' AddWrappedFileDependencies.
        ''' </summary>
        Private Shared __fileDependencies As Object
        ''' <summary>
        ''' Each trace helper is looked up once for the class. When the trace assembly cannot be
        ''' loaded, the field stays Nothing and every matching trace call below does nothing. Page
        ''' building and rendering work the same either way.
        ''' </summary>
        Private Shared __PageInspector_SetTraceDataMethod As MethodInfo = __PageInspector_LoadHelper("SetTraceData")
        ''' <summary>
        ''' The begin and end helpers are looked up separately, so one can be found while the other
        ''' stays Nothing. Each wrapper below checks only its own field before invoking.
        ''' </summary>
        Private Shared __PageInspector_BeginRenderTracingMethod As MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")
        Private Shared __PageInspector_EndRenderTracingMethod As MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

        ''' <summary>
        ''' Runs once per page instance. The virtual path is set first. The shared resource and
        ''' dependency fields are filled only while __initialized is False. The script timeout is
        ''' set on every instance, so each request gets it no matter which instance filled the
        ''' shared fields.
        ''' </summary>
        <DebuggerNonUserCode>
        Public Sub New()
            MyBase.New()
            ' The same path heads the dependency list built below, so both refer to one markup
            ' file.
            Me.AppRelativeVirtualPath = "~/setup/databasesettings.aspx"
            ' Reading the string resource and wrapping the dependencies happens once. Later
            ' instances skip this block and use the stored objects.
            If Not __initialized Then
                ' ReadStringResource returns the page's stored literal text. The three-piece
                ' script in __RenderRadCodeBlock1 is written out of this object by offset and
                ' length rather than from string constants.
                __stringResource = Me.ReadStringResource()
                ' Both the markup file and its code-behind file are listed, so a change to either
                ' one is tracked as a dependency of this page.
                Dim dependencies As String() = New String() {"~/setup/databasesettings.aspx", "~/setup/databasesettings.aspx.vb"}
                ' GetWrappedFileDependencies turns the path array into the object form that
                ' AddWrappedFileDependencies accepts in FrameworkInitialize. The array itself is
                ' not kept.
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                ' The flag is set only after both shared fields are assigned, so an instance that
                ' finds it True also finds the resource and the dependency object already filled.
                __initialized = True
            End If
            ' ScriptTimeout is in seconds. 30,000,000 s is about 347 days, so a request that
            ' creates and fills the database is not cut short by the script timeout. The page text
            ' says that work can take up to a minute. ASP.NET enforces this limit only when debug
            ' compilation is off.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False means handlers such as Page_Load are not bound by their names. Every
        ''' page event handler has to be attached explicitly, for example with Handles.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode>
        Private Function __BuildControl__control2() As LiteralControl
            ' Opens the document with two line breaks, the doctype and the html tag with the XHTML
            ' namespace. __BuildControlTree adds it first, and control48 supplies the matching
            ' closing html tag at the very end.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            ' The control and the fixed numbers are passed to the trace helper as they are. When
            ' SetTraceData was not found, the array is built and discarded and the literal renders
            ' exactly the same.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 211, 68, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Called once per helper name while the Shared fields above are initialized. The type
        ''' lookup therefore runs three times for the class and never again per request.
        ''' </summary>
        Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As MethodInfo
            ' throwOnError is False, so a missing assembly or type returns Nothing instead of
            ' throwing. The second False keeps the type name match case-sensitive.
            Dim helperType As Type = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Runtime, Version=1.2.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            ' A failed type load leaves helperType as Nothing, and the helper field fed by this
            ' call then stays Nothing.
            If helperType IsNot Nothing Then
                ' GetMethod with only a name searches public methods and returns Nothing when none
                ' has that name. A helper type without the method also leaves the field Nothing.
                Return helperType.GetMethod(helperName)
            Else
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' The invoke happens only when the helper was found. Otherwise the parameters are built
        ''' and dropped with no effect.
        ''' </summary>
        Private Sub __PageInspector_SetTraceData(ByVal parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                ' Nothing is passed as the target object, so the helper is called without an
                ' instance. The array elements become its arguments in order.
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        Private Sub __PageInspector_BeginRenderTracing(ByVal parameters As Object())
            If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
                ' Called at the start of each of the three writes in __RenderRadCodeBlock1, before
                ' any text for that piece reaches the writer.
                __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        Private Sub __PageInspector_EndRenderTracing(ByVal parameters As Object())
            If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
                ' Receives only the writer and closes the piece opened by the matching Begin call.
                ' Begin and End must therefore stay paired around each write.
                __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control3() As HtmlLink
            ' Builds the stylesheet link, the first child of Head1.
            Dim ctrl As HtmlLink = New HtmlLink()
            ' HtmlLink resolves the "~" path against the application root. Paths written inside
            ' literal markup, such as the jQuery script and the loading image, are sent exactly as
            ' written and resolve against the site root.
            ctrl.Href = "~/App_Themes/stylesheetv6.css"
            ' HtmlLink offers Href as its typed property, so rel and type are set as plain
            ' attributes. They are rendered exactly as given.
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 315, 78, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control4() As LiteralControl
            ' The script tag comes before RadCodeBlock1 in Head1, so the browser loads this file
            ' before it runs the inline script written there.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "<script src=""/App_JScript/jquery-1.8.2.min.js"" type=""text/javascript""></script>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 393, 87, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control6() As LiteralControl
            ' Title text for the browser window. It becomes the only child of the HtmlTitle built
            ' in control5.
            Dim ctrl As LiteralControl = New LiteralControl("Passwordstate")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 487, 13, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control5() As HtmlTitle
            ' The title element gets its text as parsed content from control6 rather than from a
            ' string set here.
            Dim ctrl As HtmlTitle = New HtmlTitle()
            Dim titleText As LiteralControl = __BuildControl__control6()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(titleText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 480, 28, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control7() As LiteralControl
            ' Defines .style1 with a width of 176 px. The label cells of the settings table in
            ' control23 and the row fragments after it use class style1, so every label column
            ' cell gets this width.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "<style type=""text/css"">" & vbCrLf & vbCrLf & "    .style1" & vbCrLf & "    {" & vbCrLf & "        width: 176px;" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    </style>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 508, 97, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadCodeBlock1() As Global.Telerik.Web.UI.RadCodeBlock
            Dim ctrl As Global.Telerik.Web.UI.RadCodeBlock = New Global.Telerik.Web.UI.RadCodeBlock()
            ' The field is assigned as soon as the control exists, so page code can reach the
            ' control by name.
            Me.RadCodeBlock1 = ctrl
            ctrl.ID = "RadCodeBlock1"
            ' Rendering goes through a delegate instead of child controls. This way the ClientID
            ' above is read when the page renders, after the whole control tree exists.
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 605, 3520, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' The script block is written in three pieces. First come the resource bytes at offset 0,
        ''' length 2951. Then comes the rendered client id of DatabaseConnectivityTested. Then come
        ''' 449 bytes at offset 2951, which is 0 + 2951, so bytes 2951 to 3399. The second offset
        ''' has to equal the first offset plus its length, or text is skipped or repeated.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            ' Each of the three writes is bracketed by its own Begin and End trace call. Without
            ' the helper those calls do nothing, and only the three writes reach __w.
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/setup/databasesettings.aspx", 661, 2951, True})
            ' The first slice goes straight from the shared resource to the writer without passing
            ' through any control.
            Me.WriteUTF8ResourceString(__w, 0, 2951, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/setup/databasesettings.aspx", 3612, 41, False})
            ' The id is read at render time because ClientID can differ from the server ID
            ' "DatabaseConnectivityTested", depending on naming containers and ClientIDMode.
            ' Script that looks up the checkbox list depends on this exact value.
            __w.Write(DatabaseConnectivityTested.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/setup/databasesettings.aspx", 3653, 449, True})
            Me.WriteUTF8ResourceString(__w, 2951, 449, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlHead1() As HtmlHead
            ' The tag name "head" is passed explicitly. The children added below make up
            ' everything rendered between the head tags.
            Dim ctrl As HtmlHead = New HtmlHead("head")
            ' Assigning the inherited Head1 field lets page code reach the header. Page.Header
            ' refers to a server-side head such as this one, and features like theme stylesheets
            ' need it to add their links.
            Me.Head1 = ctrl
            ctrl.ID = "Head1"
            ' Children render in the order they are added. Here that is the stylesheet link, the
            ' jQuery script, the title, the inline style, and then the script block that needs the
            ' checkbox list's client id.
            Dim styleLink As HtmlLink = __BuildControl__control3()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(styleLink)
            Dim scriptLiteral As LiteralControl = __BuildControl__control4()
            parser.AddParsedSubObject(scriptLiteral)
            Dim pageTitle As HtmlTitle = __BuildControl__control5()
            parser.AddParsedSubObject(pageTitle)
            Dim styleLiteral As LiteralControl = __BuildControl__control7()
            parser.AddParsedSubObject(styleLiteral)
            Dim codeBlock As Global.Telerik.Web.UI.RadCodeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            ' Trace data is reported only after all children are added, so the head is reported
            ' after every control in its subtree.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 279, 3855, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control8() As LiteralControl
            ' Opens the body with class helpBody. control48 closes it after the form.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "<body class=""helpBody"">" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4134, 31, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control9() As LiteralControl
            ' Whitespace only. It separates the form tag from RadScriptManager1 in the output.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "     ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4197, 7, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
            ' The script manager is added to the form ahead of RadAjaxManager1 and MainPanel. AJAX
            ' controls need a script manager that precedes them in the control tree.
            Dim ctrl As Global.Telerik.Web.UI.RadScriptManager = New Global.Telerik.Web.UI.RadScriptManager()
            ' Stored in the inherited field before the ID is set, as every named control here is.
            Me.RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4204, 91, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control10() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4295, 6, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
            Dim ctrl As Global.Telerik.Web.UI.RadAjaxManager = New Global.Telerik.Web.UI.RadAjaxManager()
            ' Only one RadAjaxManager may exist on a page. This one is the page's manager and sits
            ' inside form1.
            Me.RadAjaxManager1 = ctrl
            ' The theme skin is applied before the properties below are set. Values set here
            ' therefore take precedence over values from the skin.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4301, 140, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control11() As LiteralControl
            ' Opens outerPageContainer. MainPanel renders inside it and control47 closes it, so
            ' this literal and control47 must stay paired around the panel.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "     <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4441, 73, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control12() As LiteralControl
            ' Opens three divs: innerPageContainer, paddingContainer and title. control13 closes
            ' the title div right after Image1, and control46 closes the other two at the end of
            ' MainPanel's content.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "            <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "                <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4638, 197, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlImage1() As Image
            ' Builds the title icon, shown inside the title div ahead of the Database Settings
            ' text from control13.
            Dim ctrl As Image = New Image()
            Me.Image1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image1"
            ' The ~ path is resolved by the Image control when it renders, in the same way as the
            ' stylesheet link's Href.
            ctrl.ImageUrl = "~/images/black-database-16.png"
            ' Baseline alignment lines the icon up with the text that follows it in the title div.
            ctrl.ImageAlign = ImageAlign.Baseline
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4835, 104, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control13() As LiteralControl
            ' Closes the title div opened in control12, then draws the divider line and the intro
            ' text. The text ends mid-sentence, and LinkButton1 follows directly as the link that
            ' completes it.
            Dim ctrl As LiteralControl = New LiteralControl("&nbsp;Database Settings</div> " & vbCrLf & "    <div class=""line"" style=""width: 225px;""></div>  " & vbCrLf & "        <!-- Beginning of Content Area -->" & vbCrLf & "        " & vbCrLf & "        In order to create the Passwordstate database, the following conditions must be met:" & vbCrLf & "        <br /><br /> " & vbCrLf & vbCrLf & "        <strong>Condition 1</strong>: Your SQL Server must be configured for <strong>mixed-mode authentication</strong>" & vbCrLf & "        <br />" & vbCrLf & "        <strong>Condition 2</strong>: You must supply an SQL Account (below) with sufficient privileges to create the Passwordstate database - at a minimum the 'dbcreator' and 'securityadmin' SQL Server roles" & vbCrLf & "        " & vbCrLf & "        <br /><br />" & vbCrLf & vbCrLf & "        If you are having problems connecting to the database, click here for help - ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4939, 725, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control14() As LiteralControl
            ' Link text of LinkButton1, added as its child in __BuildControlLinkButton1.
            Dim ctrl As LiteralControl = New LiteralControl("Possible Connection Failure Reasons.")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5815, 36, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlLinkButton1() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            Me.LinkButton1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LinkButton1"
            ' stLink is the same class used by TestConnectionButton and NextButton, so all three
            ' links share one style.
            ctrl.CssClass = "stLink"
            ' With CausesValidation False, a click on this link never triggers the page validators
            ' or their alert.
            ctrl.CausesValidation = False
            ' Returning false keeps the link from posting back. The click only runs
            ' showHideConnectionProblems in the browser.
            ctrl.OnClientClick = "showHideConnectionProblems(); return false;"
            Dim linkText As LiteralControl = __BuildControl__control14()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            ' The literal is handed to the link as parsed content and renders as the clickable
            ' text.
            parser.AddParsedSubObject(linkText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5664, 204, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control15() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5868, 10, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control16() As LiteralControl
            ' Reasons list shown inside ConnectionFailureReasons. It is static text and changes
            ' nothing on the server.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        <br />" & vbCrLf & "        <strong>Possible Connection Failure Reasons</strong>" & vbCrLf & "            <br />" & vbCrLf & "            <div style=""height: 20px;"">1. You have misspelt the Database Server Name, or the name cannot be resolved using a DNS lookup<br /></div>" & vbCrLf & "            <div style=""height: 20px;"">2. You have omitted, or specified an incorrect SQL Instance name - the default for SQL Server Express is SQLEXPRESS<br /></div>" & vbCrLf & "            <div style=""height: 20px;"">3. Your SQL Server is running on a non-standard port. If so, change the Database Server Name to be in the format hostname,portnumber<br /></div>" & vbCrLf & "            <div style=""height: 20px;"">4. The SQL Account you specified has insufficient privileges to create a database - at a minimum you need the 'dbcreator' and 'securityadmin' SQL Server roles<br /></div>" & vbCrLf & "            <div>4. If you're using SQLExpress on a different server to where you installed Passwordstate, you may need to check if the TCP/IP Protocol is enabled (use SQL Server Configuration Manager -> SQL Server Network Configuration), and also the Windows Service 'SQL Server Browser' is set to 'Automatic' Startup Type and has been started. You will need to restart SQL Server Express after changing these settings.</div>" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5951, 1249, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlConnectionFailureReasons() As HtmlGenericControl
            ' Builds the reasons container as a plain div with an ID, so that page code and script
            ' can address it.
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.ConnectionFailureReasons = ctrl
            ctrl.ID = "ConnectionFailureReasons"
            ' The failure reasons start hidden. LinkButton1 never posts back, so only client
            ' script can make them visible.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim reasonsText As LiteralControl = __BuildControl__control16()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(reasonsText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5878, 1328, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control17() As LiteralControl
            ' Placed after ConnectionFailureReasons and outside it, so this note stays visible
            ' whether or not the reasons are shown.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "        <br /><br />" & vbCrLf & vbCrLf & "        <strong>Please Note:</strong> Creating the database, and populating the tables with data, can take up to a minute to complete." & vbCrLf & "        <br /><br />" & vbCrLf & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 7206, 196, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control19() As Global.Telerik.Web.UI.RadTab
            ' Only Text is set here. No page view ID or value is given, so this tab is tied to a
            ' page view purely by its index through MultiPageID.
            Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Database Server Settings"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 7620, 65, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control20() As Global.Telerik.Web.UI.RadTab
            ' The second tab, tied to DatabaseCreationLogPage by position alone.
            Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Database Creation Log"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 7703, 62, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Fills the strip's tab collection. __BuildControlRadTabStrip1 calls it with ctrl.Tabs
        ''' after the strip's other properties are set.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control18(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
            ' Tab 0 shows DatabaseServerSettingsPage and tab 1 shows DatabaseCreationLogPage.
            ' Reordering these tabs means reordering the page views as well.
            Dim settingsTab As Global.Telerik.Web.UI.RadTab = __BuildControl__control19()
            ' Add order fixes the index, so this tab becomes index 0.
            __ctrl.Add(settingsTab)
            Dim logTab As Global.Telerik.Web.UI.RadTab = __BuildControl__control20()
            ' Added second, so this tab becomes index 1.
            __ctrl.Add(logTab)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlRadTabStrip1() As Global.Telerik.Web.UI.RadTabStrip
            Dim ctrl As Global.Telerik.Web.UI.RadTabStrip = New Global.Telerik.Web.UI.RadTabStrip()
            Me.RadTabStrip1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadTabStrip1"
            ' HorizontalTop draws the tabs along the top edge, facing RadMultiPage1 directly below
            ' them.
            ctrl.Orientation = Global.Telerik.Web.UI.TabStripOrientation.HorizontalTop
            ctrl.SelectedIndex = 0
            ' The tabs are tied to RadMultiPage1 by its ID. Tab index n shows page view n. So the
            ' tab order in __BuildControl__control18 must match the page view order in
            ' __BuildControlRadMultiPage1. Both SelectedIndex values start at 0 so the first tab
            ' and first view agree on load.
            ctrl.MultiPageID = "RadMultiPage1"
            ctrl.Skin = "Metro"
            ' Switching tabs does not run the validators. The user can open the log tab while
            ' required fields are still empty.
            ctrl.CausesValidation = False
            ' 804 px equals the 800 px width of RadMultiPage1 plus its 2 px border on each side
            ' (800 + 2 + 2 = 804). This lines the tab strip up with the bordered pages beneath it.
            ctrl.Width = New Unit(804.0R, UnitType.Pixel)
            ' The tabs are added last, after MultiPageID, SelectedIndex and Width are set and
            ' before the strip is handed to MainPanel.
            __BuildControl__control18(ctrl.Tabs)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 7402, 416, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control21() As LiteralControl
            ' Rendered between RadTabStrip1 and RadMultiPage1. The HTML comment inside it is sent
            ' to the browser as written.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 7818, 116, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control22() As LiteralControl
            ' Marker text before the first page view, made of whitespace and an HTML comment.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        " & vbCrLf & "            <!-- Beginning of Database Server Settings Tab -->" & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 8103, 88, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control23() As LiteralControl
            ' Opens the padding div, the settings table and the Database Server Name row, and
            ' marks the field as required with an asterisk. It leaves the input cell open.
            ' DatabaseServerName, its spacer and Image3 fill that cell, and control25 closes it.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                <div style=""padding: 10px;"">" & vbCrLf & "                <br />" & vbCrLf & vbCrLf & "                 <table cellspacing=""1px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                      <td style=""color: #494949; vertical-align: top;"" " & vbCrLf & "                            class=""style1"">" & vbCrLf & "                          &nbsp;Database Server Name<span class=""requiredField"">*</span></td>" & vbCrLf & "                      <td style=""text-align: left; color: #494949"" " & vbCrLf & "                            class=""style13"">" & vbCrLf & "                          ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 8259, 498, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlDatabaseServerName() As TextBox
            Dim ctrl As TextBox = New TextBox()
            Me.DatabaseServerName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DatabaseServerName"
            ' All four input boxes are 400 px wide, so their edges line up in the second column.
            ctrl.Width = New Unit(400.0R, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 8757, 78, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control24() As LiteralControl
            ' A non-breaking space keeps the help icon apart from the text box before it.
            Dim ctrl As LiteralControl = New LiteralControl("&nbsp;" & vbCrLf & "                          ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 8835, 34, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlImage3() As Image
            Dim ctrl As Image = New Image()
            Me.Image3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image3"
            ctrl.ImageUrl = "~/images/viewguide.png"
            ' AbsMiddle centres the icon vertically against the text box beside it.
            ctrl.ImageAlign = ImageAlign.AbsMiddle
            ' The tooltip renders as the image's title attribute, so the help text appears on
            ' hover without any script.
            ctrl.ToolTip = "The name of the server hosting your SQL Database"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 8869, 156, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control25() As LiteralControl
            ' Closes the server name row and opens the instance row. This row has no asterisk and
            ' no validator targets InstanceName, so it may be posted empty.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                      <td style=""color: #494949; vertical-align: top;"" " & vbCrLf & "                            class=""style1"">" & vbCrLf & "                          &nbsp;SQL Server Instance Name</td>" & vbCrLf & "                      <td style=""text-align: left; color: #494949"" " & vbCrLf & "                            class=""style13"">" & vbCrLf & "                          ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 9025, 408, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlInstanceName() As TextBox
            Dim ctrl As TextBox = New TextBox()
            Me.InstanceName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "InstanceName"
            ctrl.Width = New Unit(400.0R, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 9433, 72, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control26() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl("&nbsp;" & vbCrLf & "                          ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 9505, 34, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlImage2() As Image
            Dim ctrl As Image = New Image()
            Me.Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/viewguide.png"
            ctrl.ImageAlign = ImageAlign.AbsMiddle
            ctrl.ToolTip = "If your SQL Server has been installed with an Instance Name, then you need to specify it here. By default, SQL Express installs with the Instance Name SQLExpress."
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 9539, 270, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control27() As LiteralControl
            ' Closes the instance row, adds an empty spacer row, and then opens the SQL Login Name
            ' row with its required marker.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>  " & vbCrLf & "                    <tr>" & vbCrLf & "                      <td style=""color: #494949; vertical-align: top;"" " & vbCrLf & "                            class=""style1"">&nbsp;</td>" & vbCrLf & "                      <td style=""text-align: left; color: #494949"" class=""style13"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>          " & vbCrLf & "                    <tr>" & vbCrLf & "                      <td style=""color: #494949; vertical-align: top;"" " & vbCrLf & "                            class=""style1"">" & vbCrLf & "                          &nbsp;SQL Login Name<span class=""requiredField"">*</span></td>" & vbCrLf & "                      <td style=""text-align: left; color: #494949"" " & vbCrLf & "                            class=""style13"">" & vbCrLf & "                          ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 9809, 744, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlSQLLoginName() As TextBox
            Dim ctrl As TextBox = New TextBox()
            Me.SQLLoginName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SQLLoginName"
            ctrl.Width = New Unit(400.0R, UnitType.Pixel)
            ' The login box is prefilled with "sa". RequiredFieldValidator2 therefore passes
            ' unless the user clears the box.
            ctrl.Text = "sa"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 10553, 74, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control28() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl("&nbsp;" & vbCrLf & "                          ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 10627, 34, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlImage4() As Image
            Dim ctrl As Image = New Image()
            Me.Image4 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image4"
            ctrl.ImageUrl = "~/images/viewguide.png"
            ctrl.ImageAlign = ImageAlign.AbsMiddle
            ctrl.ToolTip = "You must specify an SQL Account with sufficient privileges to create a new database. Please do not specify a Windows account here."
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 10661, 238, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control29() As LiteralControl
            ' Closes the login row, adds a hint row saying that an SQL login is expected, and then
            ' opens the Password row.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                      <td style=""color: #494949; vertical-align: top;"" " & vbCrLf & "                            class=""style1"">&nbsp;</td>" & vbCrLf & "                      <td style=""text-align: left; color: #494949"" class=""style13"">Specify an SQL Account login here - not a Windows Domain account." & vbCrLf & "                        </td>" & vbCrLf & "                    </tr> " & vbCrLf & "                    <tr>" & vbCrLf & "                      <td style=""color: #494949; vertical-align: top;"" " & vbCrLf & "                            class=""style1"">&nbsp;Password<span class=""requiredField"">*</span></td>" & vbCrLf & "                      <td style=""text-align: left; color: #494949"" " & vbCrLf & "                            class=""style13"">" & vbCrLf & "                          ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 10899, 764, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlPassword() As TextBox
            Dim ctrl As TextBox = New TextBox()
            Me.Password = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Password"
            ctrl.Width = New Unit(400.0R, UnitType.Pixel)
            ' In Password mode the TextBox never writes its value back into the rendered markup.
            ' After any postback that re-renders this box the field is empty again, and
            ' RequiredFieldValidator3 fails until the password is typed in once more.
            ctrl.TextMode = TextBoxMode.Password
            ' Disabled autocomplete renders autocomplete off, so the browser does not offer saved
            ' entries for this box.
            ctrl.AutoCompleteType = AutoCompleteType.Disabled
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11663, 116, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control30() As LiteralControl
            ' Closes the password row and opens a row whose second cell holds
            ' DatabaseConnectivityTested.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                      <td style=""color: #494949; vertical-align: top;"" " & vbCrLf & "                            class=""style1"">&nbsp;</td>" & vbCrLf & "                      <td style=""text-align: left; color: #494949"" class=""style13"">" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11779, 324, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' This builder returns a ListItem, which is not a control. It therefore gets no ID, no
        ''' skin and no trace call.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control32() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "True"
            ' The item starts unchecked on every fresh page load.
            item.Selected = False
            ' The onclick attribute is stored on the item and rendered with it as part of the
            ' list.
            CType(item, IAttributeAccessor).SetAttribute("onclick", "this.checked = false;")
            item.Text = "I have clicked on the 'Test Connection' link"
            Return item
        End Function

        ''' <summary>
        ''' Fills the list's items. __BuildControlDatabaseConnectivityTested calls it with
        ''' ctrl.Items after the ID and layout are set.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control31(ByVal __ctrl As ListItemCollection)
            Dim testedItem As ListItem = __BuildControl__control32()
            ' Added as index 0, and it is the list's only item.
            __ctrl.Add(testedItem)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlDatabaseConnectivityTested() As CheckBoxList
            ' The checkbox list holds a single item, and its client id is written into the head
            ' script.
            Dim ctrl As CheckBoxList = New CheckBoxList()
            Me.DatabaseConnectivityTested = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DatabaseConnectivityTested"
            ' Horizontal direction lays items out in one row. With a single item, the list shows
            ' one checkbox and its label.
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            __BuildControl__control31(ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 12103, 312, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control33() As LiteralControl
            ' Closes the last row, the table and the padding div opened by control23.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                      </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>        " & vbCrLf & vbCrLf & "                </div>" & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 12415, 130, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlDatabaseServerSettingsPage() As Global.Telerik.Web.UI.RadPageView
            ' First page view, index 0, matching the first tab.
            Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
            Me.DatabaseServerSettingsPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DatabaseServerSettingsPage"
            ' Children are added in display order. The literals open and close table cells around
            ' the controls. A control moved without its surrounding literals would land outside
            ' its cell and break the table.
            Dim tableStart As LiteralControl = __BuildControl__control23()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(tableStart)
            Dim serverNameBox As TextBox = __BuildControlDatabaseServerName()
            parser.AddParsedSubObject(serverNameBox)
            Dim serverNameSpacer As LiteralControl = __BuildControl__control24()
            parser.AddParsedSubObject(serverNameSpacer)
            Dim serverNameHelp As Image = __BuildControlImage3()
            parser.AddParsedSubObject(serverNameHelp)
            Dim instanceRow As LiteralControl = __BuildControl__control25()
            parser.AddParsedSubObject(instanceRow)
            Dim instanceBox As TextBox = __BuildControlInstanceName()
            parser.AddParsedSubObject(instanceBox)
            Dim instanceSpacer As LiteralControl = __BuildControl__control26()
            parser.AddParsedSubObject(instanceSpacer)
            Dim instanceHelp As Image = __BuildControlImage2()
            parser.AddParsedSubObject(instanceHelp)
            Dim loginRow As LiteralControl = __BuildControl__control27()
            parser.AddParsedSubObject(loginRow)
            Dim loginBox As TextBox = __BuildControlSQLLoginName()
            parser.AddParsedSubObject(loginBox)
            Dim loginSpacer As LiteralControl = __BuildControl__control28()
            parser.AddParsedSubObject(loginSpacer)
            Dim loginHelp As Image = __BuildControlImage4()
            parser.AddParsedSubObject(loginHelp)
            Dim passwordRow As LiteralControl = __BuildControl__control29()
            parser.AddParsedSubObject(passwordRow)
            Dim passwordBox As TextBox = __BuildControlPassword()
            parser.AddParsedSubObject(passwordBox)
            Dim testedRow As LiteralControl = __BuildControl__control30()
            parser.AddParsedSubObject(testedRow)
            Dim testedList As CheckBoxList = __BuildControlDatabaseConnectivityTested()
            parser.AddParsedSubObject(testedList)
            Dim tableEnd As LiteralControl = __BuildControl__control33()
            parser.AddParsedSubObject(tableEnd)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 8191, 4376, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control34() As LiteralControl
            ' Separates the two page views with HTML comments only.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "            <!-- End of Database Server Settings Tab -->" & vbCrLf & vbCrLf & "            <!-- Beginning of Database Creation Log Tab -->" & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 12567, 135, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control35() As LiteralControl
            ' Opens the log page's padding div and intro text. control36 closes that div after
            ' DebugLog.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                <div style=""padding: 10px;"">" & vbCrLf & "                    Creation of the database will be logged below, including any errors which may be experienced.<br /><br /> " & vbCrLf & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 12767, 196, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the log box on the second tab. It starts empty.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlDebugLog() As TextBox
            Dim ctrl As TextBox = New TextBox()
            Me.DebugLog = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DebugLog"
            ' 620 px wide and 14 rows high. MultiLine renders a textarea instead of a single-line
            ' input.
            ctrl.Width = New Unit(620.0R, UnitType.Pixel)
            ctrl.TextMode = TextBoxMode.MultiLine
            ctrl.Rows = 14
            ' This exempts the log box from ASP.NET request validation. Log text that contains
            ' markup-like characters such as '<' can then be posted back without being rejected.
            ' The other inputs on the page remain subject to validation.
            ctrl.ValidateRequestMode = ValidateRequestMode.Disabled
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 12963, 132, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control36() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                </div>" & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13095, 38, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlDatabaseCreationLogPage() As Global.Telerik.Web.UI.RadPageView
            ' Second page view, index 1, shown by the Database Creation Log tab.
            Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
            Me.DatabaseCreationLogPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DatabaseCreationLogPage"
            Dim logIntro As LiteralControl = __BuildControl__control35()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(logIntro)
            Dim logBox As TextBox = __BuildControlDebugLog()
            parser.AddParsedSubObject(logBox)
            Dim logEnd As LiteralControl = __BuildControl__control36()
            parser.AddParsedSubObject(logEnd)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 12702, 453, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control37() As LiteralControl
            ' Trailing marker after the last page view.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "            <!-- End of Database Creation Log Tab -->" & vbCrLf & vbCrLf & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13155, 69, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the page container: two page views separated by marker literals, sized and
        ''' bordered to match the tab strip above.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlRadMultiPage1() As Global.Telerik.Web.UI.RadMultiPage
            Dim ctrl As Global.Telerik.Web.UI.RadMultiPage = New Global.Telerik.Web.UI.RadMultiPage()
            Me.RadMultiPage1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadMultiPage1"
            ' Both the strip and the pages start at index 0, so the settings page is the one shown
            ' first.
            ctrl.SelectedIndex = 0
            ctrl.Width = New Unit(800.0R, UnitType.Pixel)
            ctrl.CssClass = "multiPage"
            ctrl.BorderStyle = BorderStyle.Solid
            ctrl.BorderWidth = New Unit(2.0R, UnitType.Pixel)
            ' Three-argument FromArgb gives an opaque colour with red 223, green 233 and blue 245.
            ctrl.BorderColor = System.Drawing.Color.FromArgb(223, 233, 245)
            Dim settingsStart As LiteralControl = __BuildControl__control22()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(settingsStart)
            Dim settingsPage As Global.Telerik.Web.UI.RadPageView = __BuildControlDatabaseServerSettingsPage()
            ' The settings view is added before the log view. That makes settings index 0 and log
            ' index 1, matching the tab order.
            parser.AddParsedSubObject(settingsPage)
            Dim logStart As LiteralControl = __BuildControl__control34()
            parser.AddParsedSubObject(logStart)
            Dim logPage As Global.Telerik.Web.UI.RadPageView = __BuildControlDatabaseCreationLogPage()
            parser.AddParsedSubObject(logPage)
            Dim pagesEnd As LiteralControl = __BuildControl__control37()
            parser.AddParsedSubObject(pagesEnd)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 7934, 5313, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control38() As LiteralControl
            ' Opens the status bar. It consists of an outer table, an inner 810 px table and a
            ' left-floated div that begins with the Status: text.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        <table border=""0"" cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "      <tr><td>" & vbCrLf & "       <table style=""width: 810px;"">" & vbCrLf & "       <tr><td>" & vbCrLf & "       <div style=""text-align: left; float: left;"">" & vbCrLf & "        <div style=""float: left;"">Status:&nbsp;</div>")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13247, 239, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlStatusLabel() As Label
            Dim ctrl As Label = New Label()
            Me.StatusLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "StatusLabel"
            ' This is the status text shown before any connection test has run.
            ctrl.Text = "Not tested"
            ' Floating left keeps the label on one line with the Status: div before it and the
            ' loading image after it.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13486, 94, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control39() As LiteralControl
            ' The loading image is plain HTML, not a server control. Its id "LoadingImage" reaches
            ' the browser unchanged, so script can find it by that literal id. It starts hidden.
            Dim ctrl As LiteralControl = New LiteralControl("<img id=""LoadingImage"" src=""/images/loading.gif"" alt="""" style=""display: none; float: left; padding-left: 5px;"" />" & vbCrLf & "       </div></td>" & vbCrLf & "       <td><div style=""text-align: right"">" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13580, 187, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlTestConnectionButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            Me.TestConnectionButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "TestConnectionButton"
            ctrl.Text = "Test Connection"
            ctrl.CssClass = "stLink"
            ctrl.CausesValidation = False
            ' CausesValidation is False, so the connection test can run even while the validators
            ' would still fail. The postback goes ahead only when testDatabaseSettings returns
            ' true.
            ctrl.OnClientClick = "return testDatabaseSettings()"
            ' The tooltip only describes behaviour. Nothing in this button's setup changes
            ' NextButton.
            ctrl.ToolTip = "Next button will be enabled after a successful Test Connection"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13767, 244, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control40() As LiteralControl
            ' Puts a pipe separator with spaces between Test Connection and Next.
            Dim ctrl As LiteralControl = New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14011, 23, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlNextButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            Me.NextButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NextButton"
            ctrl.Text = "Next"
            ctrl.CssClass = "stLink"
            ' The onclick code runs before the postback script in the href. If
            ' showLoadingMessageImage returns false, neither client validation nor the postback
            ' happens. CausesValidation keeps its default of True here. So the required-field
            ' validators and CustomValidator1 are checked before Next posts back.
            ctrl.OnClientClick = "return showLoadingMessageImage()"
            ' A disabled LinkButton renders without a postback href, so Next cannot submit until
            ' something enables it again. The tooltip on TestConnectionButton ties that to a
            ' successful connection test.
            ctrl.Enabled = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14034, 143, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control41() As LiteralControl
            ' Closes the cell, the row and both status tables, then adds spacing before the
            ' validators.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        </div></td>" & vbCrLf & "       </tr>" & vbCrLf & "        </table>" & vbCrLf & "      </td></tr>" & vbCrLf & "    </table>   " & vbCrLf & vbCrLf & "    <br /><br />" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14177, 114, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the required-field check on the server name box.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
            Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
            Me.RequiredFieldValidator1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator1"
            ' ControlToValidate is a server ID string, so renaming the DatabaseServerName box
            ' means changing this value too.
            ctrl.ControlToValidate = "DatabaseServerName"
            ' All four validators use Display None. ValidationSummary1 has ShowMessageBox True and
            ' ShowSummary False. Together this means errors appear only as one alert box listing
            ' each ErrorMessage, and nothing is shown inline on the page.
            ctrl.Display = ValidatorDisplay.None
            ' The alert lists messages in the page order of the validators: server name, login,
            ' password, then the connectivity check. With an empty server name and an empty
            ' password, the alert shows those two messages in that order.
            ctrl.ErrorMessage = "Database Server Name is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14291, 211, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control42() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14502, 6, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the required-field check on the login box, which it targets by server ID in the
        ''' same way.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlRequiredFieldValidator2() As RequiredFieldValidator
            Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
            Me.RequiredFieldValidator2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator2"
            ctrl.ControlToValidate = "SQLLoginName"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "SQL Login Name (Database Creation) is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14508, 219, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control43() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14727, 6, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the required-field check on the password box.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlRequiredFieldValidator3() As RequiredFieldValidator
            Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
            Me.RequiredFieldValidator3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator3"
            ctrl.ControlToValidate = "Password"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Password (Database Creation) is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14733, 209, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control44() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14942, 6, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlCustomValidator1() As CustomValidator
            Dim ctrl As CustomValidator = New CustomValidator()
            Me.CustomValidator1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CustomValidator1"
            ' No ControlToValidate is set, so ValidateRadio is called on every client validation
            ' pass. It is not skipped the way a validator bound to an empty field would be.
            ctrl.ClientValidationFunction = "ValidateRadio"
            ctrl.Display = ValidatorDisplay.None
            ' This message joins the required-field messages in the same alert when ValidateRadio
            ' reports a failure.
            ctrl.ErrorMessage = "Please test your database connectivity settings before clicking 'Next'"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14948, 222, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control45() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15170, 6, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlValidationSummary1() As ValidationSummary
            Dim ctrl As ValidationSummary = New ValidationSummary()
            Me.ValidationSummary1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ValidationSummary1"
            ctrl.Height = New Unit(67.0R, UnitType.Pixel)
            ctrl.ShowMessageBox = True
            ctrl.ShowSummary = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15176, 120, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control46() As LiteralControl
            ' Closes paddingContainer and innerPageContainer from control12, leaving
            ' outerPageContainer for control47.
            Dim ctrl As LiteralControl = New LiteralControl(" " & vbCrLf & "        " & vbCrLf & "        <!-- End of Content Area -->" & vbCrLf & "        <br /><br />" & vbCrLf & "        </div>" & vbCrLf & "            </div>" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15296, 117, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the AJAX panel and everything visible inside it, in markup order.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As Global.Telerik.Web.UI.RadAjaxPanel = New Global.Telerik.Web.UI.RadAjaxPanel()
            ' Postbacks from controls inside this panel are sent as AJAX requests, and only the
            ' panel's content is refreshed. This includes TestConnectionButton and NextButton.
            Me.MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            ' The panel fills its container in both directions. The fixed widths of the tab strip
            ' and pages set the actual content size.
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            ctrl.Height = New Unit(100.0R, UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            ' overflow auto lets the panel scroll when its fixed-width content is wider or taller
            ' than the space the panel gets.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            ' Children follow the markup in this order: the title and intro, the failure reasons,
            ' the tab strip and pages, the status bar with both buttons, and then the validators
            ' and summary.
            Dim containerStart As LiteralControl = __BuildControl__control12()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(containerStart)
            Dim titleImage As Image = __BuildControlImage1()
            parser.AddParsedSubObject(titleImage)
            Dim introText As LiteralControl = __BuildControl__control13()
            parser.AddParsedSubObject(introText)
            Dim reasonsLink As LinkButton = __BuildControlLinkButton1()
            parser.AddParsedSubObject(reasonsLink)
            Dim reasonsSpacer As LiteralControl = __BuildControl__control15()
            parser.AddParsedSubObject(reasonsSpacer)
            Dim reasonsDiv As HtmlGenericControl = __BuildControlConnectionFailureReasons()
            parser.AddParsedSubObject(reasonsDiv)
            Dim noteText As LiteralControl = __BuildControl__control17()
            parser.AddParsedSubObject(noteText)
            Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip = __BuildControlRadTabStrip1()
            parser.AddParsedSubObject(tabStrip)
            Dim tabSpacer As LiteralControl = __BuildControl__control21()
            parser.AddParsedSubObject(tabSpacer)
            Dim multiPage As Global.Telerik.Web.UI.RadMultiPage = __BuildControlRadMultiPage1()
            parser.AddParsedSubObject(multiPage)
            Dim statusStart As LiteralControl = __BuildControl__control38()
            parser.AddParsedSubObject(statusStart)
            Dim statusText As Label = __BuildControlStatusLabel()
            parser.AddParsedSubObject(statusText)
            Dim loadingImage As LiteralControl = __BuildControl__control39()
            parser.AddParsedSubObject(loadingImage)
            Dim testButton As LinkButton = __BuildControlTestConnectionButton()
            parser.AddParsedSubObject(testButton)
            Dim buttonSeparator As LiteralControl = __BuildControl__control40()
            parser.AddParsedSubObject(buttonSeparator)
            Dim nextLink As LinkButton = __BuildControlNextButton()
            parser.AddParsedSubObject(nextLink)
            Dim statusEnd As LiteralControl = __BuildControl__control41()
            parser.AddParsedSubObject(statusEnd)
            ' The validators come after the buttons. With Display None they take no space, so
            ' their position only affects the order of their messages.
            Dim serverNameValidator As RequiredFieldValidator = __BuildControlRequiredFieldValidator1()
            parser.AddParsedSubObject(serverNameValidator)
            Dim spacer1 As LiteralControl = __BuildControl__control42()
            parser.AddParsedSubObject(spacer1)
            Dim loginValidator As RequiredFieldValidator = __BuildControlRequiredFieldValidator2()
            parser.AddParsedSubObject(loginValidator)
            Dim spacer2 As LiteralControl = __BuildControl__control43()
            parser.AddParsedSubObject(spacer2)
            Dim passwordValidator As RequiredFieldValidator = __BuildControlRequiredFieldValidator3()
            parser.AddParsedSubObject(passwordValidator)
            Dim spacer3 As LiteralControl = __BuildControl__control44()
            parser.AddParsedSubObject(spacer3)
            Dim testedValidator As CustomValidator = __BuildControlCustomValidator1()
            parser.AddParsedSubObject(testedValidator)
            Dim spacer4 As LiteralControl = __BuildControl__control45()
            parser.AddParsedSubObject(spacer4)
            Dim summary As ValidationSummary = __BuildControlValidationSummary1()
            parser.AddParsedSubObject(summary)
            Dim contentEnd As LiteralControl = __BuildControl__control46()
            parser.AddParsedSubObject(contentEnd)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4514, 10922, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control47() As LiteralControl
            ' Closes outerPageContainer opened in control11.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15436, 22, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the form with, in order, the script manager, the AJAX manager, the opening of the
        ''' outer container, MainPanel and the closing div.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlform1() As HtmlForm
            ' The page's server form. Every input, button and validator lives inside it, so a
            ' postback carries all their values.
            Dim ctrl As HtmlForm = New HtmlForm()
            Me.form1 = ctrl
            ctrl.ID = "form1"
            Dim formStart As LiteralControl = __BuildControl__control9()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(formStart)
            Dim scriptManager As Global.Telerik.Web.UI.RadScriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            Dim managerSpacer As LiteralControl = __BuildControl__control10()
            parser.AddParsedSubObject(managerSpacer)
            ' The AJAX manager follows the script manager inside the form, keeping the order
            ' described in the script manager's builder.
            Dim ajaxManager As Global.Telerik.Web.UI.RadAjaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            Dim outerStart As LiteralControl = __BuildControl__control11()
            parser.AddParsedSubObject(outerStart)
            ' MainPanel holds all the visible content of the form.
            Dim panel As Global.Telerik.Web.UI.RadAjaxPanel = __BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            Dim outerEnd As LiteralControl = __BuildControl__control47()
            parser.AddParsedSubObject(outerEnd)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4165, 11300, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control48() As LiteralControl
            ' Closes body and html, ending the document opened by control2 and control8.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15465, 18, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Called only from FrameworkInitialize, with the page itself as __ctrl.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControlTree(ByVal __ctrl As setup_databasesettings_aspx)
            ' This is set on the page before any child control is created, so the page's view
            ' state is always encrypted, not only when a control asks for it.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' This runs before any control is created. Culture settings made by an
            ' InitializeCulture override are therefore in place while the tree is built.
            Me.InitializeCulture()
            ' The root is built in document order: the doctype and html opening, the head, the
            ' body opening, the form, and then the closing tags.
            Dim pageStart As LiteralControl = __BuildControl__control2()
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(pageStart)
            Dim head As HtmlHead = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            Dim bodyStart As LiteralControl = __BuildControl__control8()
            parser.AddParsedSubObject(bodyStart)
            Dim form As HtmlForm = __BuildControlform1()
            parser.AddParsedSubObject(form)
            Dim pageEnd As LiteralControl = __BuildControl__control48()
            parser.AddParsedSubObject(pageEnd)
        End Sub

        ''' <summary>
        ''' Called at the start of request processing, before any page event runs.
        ''' </summary>
        <DebuggerNonUserCode>
        Protected Overrides Sub FrameworkInitialize()
            ' The base class runs its own setup first. The resource pointer, the tree and the
            ' dependencies are then applied to this instance.
            MyBase.FrameworkInitialize()
            ' The resource pointer must be set before the tree is built and rendered.
            ' RadCodeBlock1 writes its script text by offset from this resource.
            Me.SetStringResourcePointer(__stringResource, 0)
            ' Building here means the whole tree exists before Init events, so handlers can use
            ' any control field.
            Me.__BuildControlTree(Me)
            ' The shared dependency object from the constructor is attached to each instance.
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' ValidateInput switches on request validation for the Form, QueryString and Cookies
            ' collections. The check itself runs later, when those collections are first read, not
            ' at this call.
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns the same constant on every call, so the value never varies between instances
            ' or requests.
            Return -1143486629
        End Function

        <DebuggerNonUserCode>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Hands the request to the base Page, which runs the page lifecycle, including
            ' FrameworkInitialize above.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
