/*
 * Builds and renders a page that tells a user they lack permission to view a password record, and
 * offers a combo box for requesting view or modify access. The constructor fills the static string
 * resource and file-dependency caches once for the type. FrameworkInitialize then sets the
 * resource pointer, assembles the control tree and turns on request validation. The tree holds a
 * head (stylesheet, title, script block) and a form containing a script manager and an AJAX panel
 * with the message, an icon and two access-request sections. Two code blocks write their content
 * through render delegates, so the query-string values, the session value and the combo's client
 * ID are read at render time. Every control built here and every render step is reported to trace
 * helpers found by reflection, and those calls do nothing when the helpers are absent.
 */
#pragma warning disable 1591

namespace ASP
{
    /// <summary>
    /// Page class that adds the control tree, the render delegates and the resource handling to the
    /// base page type. It declares no control fields of its own and assigns the inherited ones
    /// (Head1, form1, MainNavActions and others) as each control is built.
    /// </summary>
    [System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    
    
    public class error_insufficientpermissions4_aspx : global::error_insufficientpermissions4
    {
        /// <summary>
        /// Becomes true once the first constructor call has filled __stringResource and
        /// __fileDependencies. Later instances see true and skip that work. Nothing resets it.
        /// </summary>
        private static bool @__initialized;
        
        /// <summary>
        /// Holds the page's string resource, read once by the constructor and attached to each
        /// instance in FrameworkInitialize. __RenderRadCodeBlock1 writes two consecutive slices of
        /// it, covering offsets 0–674 and 674–1423.
        /// </summary>
        private static object @__stringResource;
        
        /// <summary>
        /// Wrapped form of the two dependency paths built in the constructor. FrameworkInitialize
        /// hands the same object to AddWrappedFileDependencies on every instance.
        /// </summary>
        private static object @__fileDependencies;
        
        /// <summary>
        /// Resolved once, when the type is initialized. It is null when the helper type or a public
        /// method of that name cannot be found, and __PageInspector_SetTraceData then skips the
        /// call.
        /// </summary>
        private static System.Reflection.MethodInfo @__PageInspector_SetTraceDataMethod = __PageInspector_LoadHelper ( "SetTraceData" );
        
        /// <summary>
        /// Same lookup as above, for the method that opens a traced render step. A null here makes
        /// __PageInspector_BeginRenderTracing a no-op.
        /// </summary>
        private static System.Reflection.MethodInfo @__PageInspector_BeginRenderTracingMethod = __PageInspector_LoadHelper ( "BeginRenderTracing" );
        
        /// <summary>
        /// Same lookup, for the method that closes a traced render step. A null here makes
        /// __PageInspector_EndRenderTracing a no-op.
        /// </summary>
        private static System.Reflection.MethodInfo @__PageInspector_EndRenderTracingMethod = __PageInspector_LoadHelper ( "EndRenderTracing" );
        
        /// <summary>
        /// Sets the page's virtual path, fills the static caches on the first instance only, and
        /// sets the script timeout on every instance. It must run before FrameworkInitialize, which
        /// reads the cached resource and dependencies.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public error_insufficientpermissions4_aspx()
        {
            // This path is the same as the first entry in the dependency list below.
            this.AppRelativeVirtualPath = "~/error/insufficientpermissions4.aspx";
            // This block runs until one constructor call has completed it; after that, instances
            // reuse the cached static values.
            if ((global::ASP.error_insufficientpermissions4_aspx.@__initialized == false))
            {
                // Reading the resource here means FrameworkInitialize can point every instance at
                // the same object, without reading it again.
                global::ASP.error_insufficientpermissions4_aspx.@__stringResource = this.ReadStringResource();
                string[] dependencies;
                dependencies = new string[2];
                dependencies[0] = "~/error/insufficientpermissions4.aspx";
                // The code file is listed next to the markup file, so both paths end up in the
                // wrapped dependencies.
                dependencies[1] = "~/error/insufficientpermissions4.aspx.vb";
                global::ASP.error_insufficientpermissions4_aspx.@__fileDependencies = this.GetWrappedFileDependencies(dependencies);
                // The flag is set last. If ReadStringResource or GetWrappedFileDependencies
                // throws, the flag stays false and the next instance tries again.
                global::ASP.error_insufficientpermissions4_aspx.@__initialized = true;
            }
            // This sits outside the one-time block, so it is applied for every instance and
            // request rather than only the first.
            this.Server.ScriptTimeout = 30000000;
        }
        
        /// <summary>
        /// Returning false means handler methods are not wired up automatically by their names. Any
        /// page event handling has to be attached explicitly.
        /// </summary>
        protected override bool SupportAutoEvents
        {
            get
            {
                return false;
            }
        }
        
        /// <summary>
        /// Builds the literal text that opens the document (doctype and html element), which
        /// becomes the first child of the page.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control2()
        {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n<!DOCTYPE html>\r\n\r\n<html xmlns=\"http://www.w3.org/1999/xhtml\">\r\n");
            // The helper receives the control, a null, two integers and a flag. Across this file
            // the flag is true for literal-text controls and false for server controls. If the
            // helper method is missing, nothing is passed.
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        227,
                        68,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Looks up a public static helper by name on the trace helper type. It returns null when
        /// the type cannot be loaded, so the three MethodInfo fields may all be null on a server
        /// without that assembly.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_LoadHelper(string helperName)
        {
            System.Type helpers;
            // With throwOnError false, a missing assembly or type yields null instead of an
            // exception. The ignoreCase argument is false, so the name must match exactly.
            helpers = global::System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.Vis" +
                    "ualStudio.Web.PageInspector.Runtime, Version=1.2.0.0, Culture=neutral, PublicKe" +
                    "yToken=b03f5f7f11d50a3a", false, false);
            if ((helpers != null))
            {
                // GetMethod returns null when no public method has this name. If more than one
                // overload had the name, it would throw an ambiguity error during type
                // initialization.
                return helpers.GetMethod(helperName);
            }
            else
            {
                return null;
            }
        }
        
        /// <summary>
        /// Calls the static helper with a null target and passes the array as its argument list.
        /// The array's length and element types must fit the helper's parameters, or Invoke throws.
        /// </summary>
        private void __PageInspector_SetTraceData(object[] parameters)
        {
            if ((global::ASP.error_insufficientpermissions4_aspx.@__PageInspector_SetTraceDataMethod != null))
            {
                global::ASP.error_insufficientpermissions4_aspx.@__PageInspector_SetTraceDataMethod.Invoke(null, parameters);
            }
        }
        
        /// <summary>
        /// Opens a traced render step: the writer, the virtual path, two integers and a flag. Each
        /// call must be followed by __PageInspector_EndRenderTracing with the same writer.
        /// </summary>
        private void __PageInspector_BeginRenderTracing(object[] parameters)
        {
            if ((global::ASP.error_insufficientpermissions4_aspx.@__PageInspector_BeginRenderTracingMethod != null))
            {
                global::ASP.error_insufficientpermissions4_aspx.@__PageInspector_BeginRenderTracingMethod.Invoke(null, parameters);
            }
        }
        
        /// <summary>
        /// Closes the render step that the last Begin call opened. It takes only the writer.
        /// </summary>
        private void __PageInspector_EndRenderTracing(object[] parameters)
        {
            if ((global::ASP.error_insufficientpermissions4_aspx.@__PageInspector_EndRenderTracingMethod != null))
            {
                global::ASP.error_insufficientpermissions4_aspx.@__PageInspector_EndRenderTracingMethod.Invoke(null, parameters);
            }
        }
        
        /// <summary>
        /// Builds the stylesheet link for the head. Its attributes are set through
        /// IAttributeAccessor because HtmlLink has no typed properties for rel and type.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlLink @__BuildControl__control3()
        {
            System.Web.UI.HtmlControls.HtmlLink @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlLink();
            // The leading ~ makes the path relative to the application root. HtmlLink resolves it
            // when the link renders.
            @__ctrl.Href = "~/App_Themes/stylesheetv6.css";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("rel", "stylesheet");
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("type", "text/css");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        331,
                        78,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the literal text that becomes the title element's only child.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control5()
        {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("Passwordstate");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        422,
                        13,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the title element and adds the literal from __BuildControl__control5 as its
        /// child. AddParsedSubObject is how parsed content becomes the control's children.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlTitle @__BuildControl__control4()
        {
            System.Web.UI.HtmlControls.HtmlTitle @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlTitle();
            System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control5();
            System.Web.UI.IParserAccessor @__parser;
            @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(((object)(@__ctrl1)));
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        415,
                        28,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the first code block and stores it in the inherited RadCodeBlock1 field. Its
        /// content comes from a render delegate, not from child controls.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadCodeBlock @__BuildControlRadCodeBlock1()
        {
            Telerik.Web.UI.RadCodeBlock @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadCodeBlock();
            this.RadCodeBlock1 = @__ctrl;
            @__ctrl.ID = "RadCodeBlock1";
            // With the delegate set, the block's output is produced by __RenderRadCodeBlock1 at
            // render time. The query values and MainNavActions.ClientID are therefore read per
            // render, after the whole tree exists.
            @__ctrl.SetRenderMethodDelegate(new System.Web.UI.RenderMethod(this.@__RenderRadCodeBlock1));
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        445,
                        1763,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Writes a script block in nine steps: a resource slice; the encoded PasswordID,
        /// PasswordListID and Title values, each between constant text; a second resource slice;
        /// then the combo's client ID and closing script text. Every step sits between a Begin/End
        /// tracing pair, so removing one call of a pair would unbalance the helper.
        /// </summary>
        private void @__RenderRadCodeBlock1(System.Web.UI.HtmlTextWriter @__w, System.Web.UI.Control parameterContainer)
        {
            // The flag is true for steps that write constant text or resource bytes and false for
            // steps that write an evaluated expression. This pattern holds for every step in both
            // render delegates.
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w)),
                        "/Passwordstate6/error/insufficientpermissions4.aspx",
                        501,
                        674,
                        true});
            // Writes 674 bytes from offset 0 of the resource attached in FrameworkInitialize. The
            // slice at the later call starts at 674, where this one ends, so the two slices are
            // contiguous.
            this.WriteUTF8ResourceString(@__w, 0, 674, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w))});
            // For the constant-text steps, the second integer equals the number of characters
            // written. For example, 34 is the length of the PasswordListID assignment text. Each
            // first integer plus its second gives the next step's first: 1175 + 38 = 1213.
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w)),
                        "/Passwordstate6/error/insufficientpermissions4.aspx",
                        1175,
                        38,
                        false});
            // The text written next begins by closing a single-quoted string, so this value sits
            // inside a JavaScript string literal. JavaScriptStringEncode escapes quotes,
            // backslashes and control characters. A missing PasswordID key gives null, which the
            // encoder turns into an empty string.
            @__w.Write(System.Web.HttpUtility.JavaScriptStringEncode(this.Request.QueryString["PasswordID"]));
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w)),
                        "/Passwordstate6/error/insufficientpermissions4.aspx",
                        1213,
                        34,
                        true});
            // Closes the PasswordID literal and opens the single-quoted literal that the encoded
            // PasswordListID value fills. That is 34 characters, matching the traced length.
            @__w.Write("\';\r\n        var PasswordListID = \'");
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w)),
                        "/Passwordstate6/error/insufficientpermissions4.aspx",
                        1247,
                        42,
                        false});
            // Same encoding as PasswordID, applied to the PasswordListID query value, for the same
            // single-quoted context.
            @__w.Write(System.Web.HttpUtility.JavaScriptStringEncode(this.Request.QueryString["PasswordListID"]));
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w)),
                        "/Passwordstate6/error/insufficientpermissions4.aspx",
                        1289,
                        25,
                        true});
            // Closes the PasswordListID literal and opens the single-quoted literal for Title.
            @__w.Write("\';\r\n        var Title = \'");
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w)),
                        "/Passwordstate6/error/insufficientpermissions4.aspx",
                        1314,
                        33,
                        false});
            // Title is encoded for JavaScript here. In __RenderRadCodeBlock2 the same query value
            // is HTML-encoded instead, because there it lands in markup.
            @__w.Write(System.Web.HttpUtility.JavaScriptStringEncode(this.Request.QueryString["Title"]));
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w)),
                        "/Passwordstate6/error/insufficientpermissions4.aspx",
                        1347,
                        749,
                        true});
            // Writes the second slice: 749 bytes starting at offset 674, ending at offset 1423 of
            // the resource.
            this.WriteUTF8ResourceString(@__w, 674, 749, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w)),
                        "/Passwordstate6/error/insufficientpermissions4.aspx",
                        2096,
                        30,
                        false});
            // MainNavActions is built later, inside form1, but rendering starts only after
            // __BuildControlTree has finished, so the field is set by now. The text that follows
            // closes the string with a double quote and a parenthesis, then clears the combo's
            // selection.
            @__w.Write(this.MainNavActions.ClientID);
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w)),
                        "/Passwordstate6/error/insufficientpermissions4.aspx",
                        2126,
                        59,
                        true});
            // Ends the script started in the resource text, including the function body that uses
            // the combo found by client ID.
            @__w.Write("\");\r\n        combo.clearSelection();\r\n\r\n    }\r\n</script>\r\n ");
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w))});
        }
        
        /// <summary>
        /// Builds the head element and stores it in the inherited Head1 field. Its three children
        /// are added in this order: stylesheet link, title, script code block.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlHead @__BuildControlHead1()
        {
            System.Web.UI.HtmlControls.HtmlHead @__ctrl;
            // The tag name passed to HtmlHead is "head", so the element renders as a head tag.
            @__ctrl = new System.Web.UI.HtmlControls.HtmlHead("head");
            this.Head1 = @__ctrl;
            @__ctrl.ID = "Head1";
            System.Web.UI.HtmlControls.HtmlLink @__ctrl1;
            @__ctrl1 = this.__BuildControl__control3();
            System.Web.UI.HtmlControls.HtmlTitle @__ctrl2;
            @__ctrl2 = this.__BuildControl__control4();
            Telerik.Web.UI.RadCodeBlock @__ctrl3;
            @__ctrl3 = this.__BuildControlRadCodeBlock1();
            System.Web.UI.IParserAccessor @__parser;
            @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            // The order of these calls is the order in which the children render inside the head.
            @__parser.AddParsedSubObject(((object)(@__ctrl1)));
            @__parser.AddParsedSubObject(((object)(@__ctrl2)));
            @__parser.AddParsedSubObject(((object)(@__ctrl3)));
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        295,
                        1922,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the literal that closes the head and opens the body. It sits between Head1 and
        /// form1 in the page's children.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control6()
        {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n<body>\r\n    ");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        2217,
                        14,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the whitespace literal that comes before the script manager inside the form.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control7()
        {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n    ");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        2263,
                        6,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the script manager and stores it in the inherited RadScriptManager1 field. It is
        /// added to the form ahead of the AJAX panel, which needs a script manager on the page for
        /// its requests.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadScriptManager @__BuildControlRadScriptManager1()
        {
            Telerik.Web.UI.RadScriptManager @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadScriptManager();
            this.RadScriptManager1 = @__ctrl;
            @__ctrl.ID = "RadScriptManager1";
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        2269,
                        92,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Opens the outerPageContainer div. The matching closing tag is written by
        /// __BuildControl__control22, after MainPanel.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control8()
        {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(" \r\n    <div id=\"outerPageContainer\" class=\"outerPageContainer\">\r\n        ");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        2361,
                        73,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Opens the inner and padding container divs and the title div. The title div is closed by
        /// __BuildControl__control10, and the two containers by __BuildControl__control21.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control9()
        {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n        <div id=\"innerPageContainer\" class=\"innerPageContainer\" style=\"overf" +
                    "low: visible;\">\r\n            <div id=\"paddingContainer\" class=\"paddingContaine" +
                    "r\">\r\n         <div class=\"title\">");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        2558,
                        189,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the error icon shown in the title and stores it in the inherited Image2 field.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.Image @__BuildControlImage2()
        {
            System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Image();
            this.Image2 = @__ctrl;
            // The stylesheet skin is applied before any property is set, so the explicit ID,
            // ImageUrl and ImageAlign values set below override what the theme supplies.
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Image2";
            @__ctrl.ImageUrl = "~/images/black-error-16.png";
            @__ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline;
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        2747,
                        101,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the title div, draws the divider line and opens the table cell that holds the
        /// message and both request sections.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control10()
        {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("&nbsp;Insufficient Privileges</div> \r\n    <div class=\"line\" style=\"width: 20" +
                    "0px;\"></div>  \r\n        <br />\r\n        <table border=\"0\" cellpadding=\"0\"" +
                    " cellspacing=\"0\">\r\n      <tr>\r\n        <td>\r\n            ");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        2848,
                        206,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the second code block and stores it in the inherited RadCodeBlock2 field. Its
        /// message is written by __RenderRadCodeBlock2 at render time.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadCodeBlock @__BuildControlRadCodeBlock2()
        {
            Telerik.Web.UI.RadCodeBlock @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadCodeBlock();
            this.RadCodeBlock2 = @__ctrl;
            @__ctrl.ID = "RadCodeBlock2";
            @__ctrl.SetRenderMethodDelegate(new System.Web.UI.RenderMethod(this.@__RenderRadCodeBlock2));
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        3054,
                        280,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Writes the permission message in five traced steps: constant text, the HTML-encoded
        /// Title query value, " (", the session's PasswordList entry, and ")" with closing markup.
        /// </summary>
        private void @__RenderRadCodeBlock2(System.Web.UI.HtmlTextWriter @__w, System.Web.UI.Control parameterContainer)
        {
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w)),
                        "/Passwordstate6/error/insufficientpermissions4.aspx",
                        3110,
                        101,
                        true});
            @__w.Write("\r\n            It appears you do not have the correct permissions to view the" +
                    " Password record <strong>");
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w)),
                        "/Passwordstate6/error/insufficientpermissions4.aspx",
                        3211,
                        33,
                        false});
            // HtmlEncode suits this HTML context. If Title is missing, the value is null and
            // nothing is written between the strong tag and " (".
            @__w.Write(System.Web.HttpUtility.HtmlEncode(this.Request.QueryString["Title"]));
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w)),
                        "/Passwordstate6/error/insufficientpermissions4.aspx",
                        3244,
                        2,
                        true});
            @__w.Write(" (");
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w)),
                        "/Passwordstate6/error/insufficientpermissions4.aspx",
                        3246,
                        28,
                        false});
            // GetObjectValue hands back the session object as it is; a boxed value type comes back
            // as a copy. Write(object) then writes the object's string form, with no encoding
            // applied here.
            @__w.Write(global::System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(this.Session["PasswordList"]));
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w)),
                        "/Passwordstate6/error/insufficientpermissions4.aspx",
                        3274,
                        37,
                        true});
            @__w.Write(")</strong>.<br /><br />\r\n            ");
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((System.Web.UI.HtmlTextWriter)(@__w))});
        }
        
        /// <summary>
        /// Builds the whitespace literal between the message code block and the first request
        /// section.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control11()
        {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n            ");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        3334,
                        14,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the prompt asking the user to choose an access level. It sits inside
        /// RequestListAccessDiv1 together with the combo box, so that div holds both.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control12()
        {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                If you would like to request access to this Password," +
                    " please choose your preferred access level: \r\n                ");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        3395,
                        133,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the first item: italic placeholder text with no Value. Because it is at index 0,
        /// it is the item shown before the user chooses anything.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem @__BuildControl__control14()
        {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            // The skin is applied before Text and Font are set, so these explicit values win over
            // the theme.
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Select Preferred Access...";
            @__ctrl.Font.Italic = true;
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        3797,
                        80,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds a separator item with empty text, placed between the placeholder and the two
        /// request choices.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem @__BuildControl__control15()
        {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "";
            @__ctrl.IsSeparator = true;
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        3895,
                        54,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the view-access choice. Its Value "ViewAccess" is what separates it from the
        /// modify choice when the selection is handled.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem @__BuildControl__control16()
        {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Request \'View\' Access";
            @__ctrl.Value = "ViewAccess";
            // The leading slash makes this path relative to the site root, not the application
            // root. Image2 uses ~ instead.
            @__ctrl.ImageUrl = "/images/black-request-access-16.png";
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        3967,
                        122,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the modify-access choice, with Value "ModifyAccess" and the same icon as the view
        /// choice.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem @__BuildControl__control17()
        {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Request \'Modify\' Access";
            @__ctrl.Value = "ModifyAccess";
            @__ctrl.ImageUrl = "/images/black-request-access-16.png";
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        4107,
                        126,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Fills the combo's item collection in a fixed order: placeholder at index 0, separator at
        /// 1, view access at 2, modify access at 3. Code that reads items by index depends on this
        /// order.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control13(Telerik.Web.UI.RadComboBoxItemCollection @__ctrl)
        {
            Telerik.Web.UI.RadComboBoxItem @__ctrl1;
            @__ctrl1 = this.__BuildControl__control14();
            @__ctrl.Add(@__ctrl1);
            Telerik.Web.UI.RadComboBoxItem @__ctrl2;
            @__ctrl2 = this.__BuildControl__control15();
            @__ctrl.Add(@__ctrl2);
            Telerik.Web.UI.RadComboBoxItem @__ctrl3;
            @__ctrl3 = this.__BuildControl__control16();
            @__ctrl.Add(@__ctrl3);
            Telerik.Web.UI.RadComboBoxItem @__ctrl4;
            @__ctrl4 = this.__BuildControl__control17();
            @__ctrl.Add(@__ctrl4);
        }
        
        /// <summary>
        /// Builds the access-request combo box and stores it in the inherited MainNavActions field.
        /// The script in RadCodeBlock1 finds it on the client through that field's ClientID.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBox @__BuildControlMainNavActions()
        {
            Telerik.Web.UI.RadComboBox @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBox();
            this.MainNavActions = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "MainNavActions";
            @__ctrl.Skin = "Metro";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel);
            // With AutoPostBack on, changing the selection posts the page back so the server can
            // act on the chosen Value.
            @__ctrl.AutoPostBack = true;
            @__ctrl.EnableScreenBoundaryDetection = true;
            // These two strings name client-side JavaScript functions. Renaming one means changing
            // the matching script function as well.
            @__ctrl.OnClientSelectedIndexChanged = "onSelectedIndexChanged";
            @__ctrl.OnClientLoad = "showFirstItemImage";
            // The items are added after the skin and properties are set, and the list is filled in
            // place through the Items collection.
            this.__BuildControl__control13(@__ctrl.Items);
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        3528,
                        771,
                        false});
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control18()
        {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(" \r\n            ");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        4299,
                        15,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the server-side div that holds the prompt, the combo box and trailing whitespace,
        /// and stores it in the inherited RequestListAccessDiv1 field so code can reach the whole
        /// section through one control.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl @__BuildControlRequestListAccessDiv1()
        {
            System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.RequestListAccessDiv1 = @__ctrl;
            @__ctrl.ID = "RequestListAccessDiv1";
            System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control12();
            Telerik.Web.UI.RadComboBox @__ctrl2;
            @__ctrl2 = this.__BuildControlMainNavActions();
            System.Web.UI.LiteralControl @__ctrl3;
            @__ctrl3 = this.__BuildControl__control18();
            System.Web.UI.IParserAccessor @__parser;
            @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            // The children render in this order: prompt text, combo box, whitespace.
            @__parser.AddParsedSubObject(((object)(@__ctrl1)));
            @__parser.AddParsedSubObject(((object)(@__ctrl2)));
            @__parser.AddParsedSubObject(((object)(@__ctrl3)));
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        3348,
                        972,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the line breaks that separate the two request sections.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control19()
        {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n            <br /><br />\r\n            ");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        4320,
                        42,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the text advising the user to contact a security administrator. It is the only
        /// child of RequestListAccessDiv2.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control20()
        {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                If you believe should already have access to this Password L" +
                    "ist, please contact one of your Security Administrators of Passwordstate to inve" +
                    "stigate.\r\n            ");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        4409,
                        180,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the second server-side div and stores it in the inherited RequestListAccessDiv2
        /// field. It holds the single literal from __BuildControl__control20.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl @__BuildControlRequestListAccessDiv2()
        {
            System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.RequestListAccessDiv2 = @__ctrl;
            @__ctrl.ID = "RequestListAccessDiv2";
            System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control20();
            System.Web.UI.IParserAccessor @__parser;
            @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(((object)(@__ctrl1)));
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        4362,
                        233,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the message cell, adds two spacer rows, and closes the table and the padding and
        /// inner container divs opened by __BuildControl__control9.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control21()
        {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n        </td>\r\n      </tr>\r\n      <tr>\r\n        <td>&nbsp;<" +
                    "/td>\r\n      </tr>\r\n      <tr>\r\n        <td>&nbsp;</td>\r\n      </tr>\r\n    <" +
                    "/table>\r\n       </div>\r\n            </div>\r\n    ");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        4595,
                        183,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the AJAX panel that holds all the visible message content, and stores it in the
        /// inherited MainPanel field. It is sized to 100 percent in both directions.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadAjaxPanel @__BuildControlMainPanel()
        {
            Telerik.Web.UI.RadAjaxPanel @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadAjaxPanel();
            this.MainPanel = @__ctrl;
            // The skin is applied before the ID, size, CssClass and style attribute, so those
            // explicit values override the theme.
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "MainPanel";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage);
            @__ctrl.Height = new System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage);
            @__ctrl.CssClass = "mainPanel";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "overflow: auto;");
            System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control9();
            System.Web.UI.WebControls.Image @__ctrl2;
            @__ctrl2 = this.__BuildControlImage2();
            System.Web.UI.LiteralControl @__ctrl3;
            @__ctrl3 = this.__BuildControl__control10();
            Telerik.Web.UI.RadCodeBlock @__ctrl4;
            @__ctrl4 = this.__BuildControlRadCodeBlock2();
            System.Web.UI.LiteralControl @__ctrl5;
            @__ctrl5 = this.__BuildControl__control11();
            System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl6;
            @__ctrl6 = this.__BuildControlRequestListAccessDiv1();
            System.Web.UI.LiteralControl @__ctrl7;
            @__ctrl7 = this.__BuildControl__control19();
            System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl8;
            @__ctrl8 = this.__BuildControlRequestListAccessDiv2();
            System.Web.UI.LiteralControl @__ctrl9;
            @__ctrl9 = this.__BuildControl__control21();
            System.Web.UI.IParserAccessor @__parser;
            @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            // The nine children render in this order: containers and title, icon, table start,
            // message block, whitespace, request section, line breaks, contact section, closing
            // markup.
            @__parser.AddParsedSubObject(((object)(@__ctrl1)));
            @__parser.AddParsedSubObject(((object)(@__ctrl2)));
            @__parser.AddParsedSubObject(((object)(@__ctrl3)));
            @__parser.AddParsedSubObject(((object)(@__ctrl4)));
            @__parser.AddParsedSubObject(((object)(@__ctrl5)));
            @__parser.AddParsedSubObject(((object)(@__ctrl6)));
            @__parser.AddParsedSubObject(((object)(@__ctrl7)));
            @__parser.AddParsedSubObject(((object)(@__ctrl8)));
            @__parser.AddParsedSubObject(((object)(@__ctrl9)));
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        2434,
                        2367,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the literal that closes the outerPageContainer div opened by
        /// __BuildControl__control8.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control22()
        {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n    </div>\r\n    ");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        4801,
                        18,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the server form and stores it in the inherited form1 field. Its children are
        /// whitespace, the script manager, the outer container opening, MainPanel and the outer
        /// container closing, in that order.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlForm @__BuildControlform1()
        {
            System.Web.UI.HtmlControls.HtmlForm @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlForm();
            this.form1 = @__ctrl;
            @__ctrl.ID = "form1";
            System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control7();
            Telerik.Web.UI.RadScriptManager @__ctrl2;
            @__ctrl2 = this.__BuildControlRadScriptManager1();
            System.Web.UI.LiteralControl @__ctrl3;
            @__ctrl3 = this.__BuildControl__control8();
            Telerik.Web.UI.RadAjaxPanel @__ctrl4;
            @__ctrl4 = this.__BuildControlMainPanel();
            System.Web.UI.LiteralControl @__ctrl5;
            @__ctrl5 = this.__BuildControl__control22();
            System.Web.UI.IParserAccessor @__parser;
            @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            // The script manager is added before MainPanel, so it comes ahead of the panel in the
            // form's children.
            @__parser.AddParsedSubObject(((object)(@__ctrl1)));
            @__parser.AddParsedSubObject(((object)(@__ctrl2)));
            @__parser.AddParsedSubObject(((object)(@__ctrl3)));
            @__parser.AddParsedSubObject(((object)(@__ctrl4)));
            @__parser.AddParsedSubObject(((object)(@__ctrl5)));
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        2231,
                        2595,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the final literal, which closes the body and html elements.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control23()
        {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n</body>\r\n</html>\r\n");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        4826,
                        20,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the whole page tree under the given page. The children are added in this order:
        /// the opening literal, Head1, the body-opening literal, form1, and the closing literal.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControlTree(global::ASP.error_insufficientpermissions4_aspx @__ctrl)
        {
            // This is set before any child control is built, so the page's view state is always
            // encrypted.
            @__ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always;
            // InitializeCulture runs before any control is created, so culture settings it applies
            // are already in effect while the tree is built.
            this.InitializeCulture();
            System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control2();
            System.Web.UI.HtmlControls.HtmlHead @__ctrl2;
            @__ctrl2 = this.__BuildControlHead1();
            System.Web.UI.LiteralControl @__ctrl3;
            @__ctrl3 = this.__BuildControl__control6();
            System.Web.UI.HtmlControls.HtmlForm @__ctrl4;
            @__ctrl4 = this.__BuildControlform1();
            System.Web.UI.LiteralControl @__ctrl5;
            @__ctrl5 = this.__BuildControl__control23();
            System.Web.UI.IParserAccessor @__parser;
            @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            // The order of these five calls is the page's render order. Moving one would move its
            // markup in the output.
            @__parser.AddParsedSubObject(((object)(@__ctrl1)));
            @__parser.AddParsedSubObject(((object)(@__ctrl2)));
            @__parser.AddParsedSubObject(((object)(@__ctrl3)));
            @__parser.AddParsedSubObject(((object)(@__ctrl4)));
            @__parser.AddParsedSubObject(((object)(@__ctrl5)));
        }
        
        /// <summary>
        /// Prepares each instance for the request: base setup, resource pointer, control tree, file
        /// dependencies, then request validation. It relies on the static fields that the
        /// constructor filled.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void FrameworkInitialize()
        {
            base.FrameworkInitialize();
            // The pointer must be set before rendering, because __RenderRadCodeBlock1 writes
            // slices of this resource through WriteUTF8ResourceString.
            this.SetStringResourcePointer(global::ASP.error_insufficientpermissions4_aspx.@__stringResource, 0);
            this.@__BuildControlTree(this);
            // Attaches the dependencies that were wrapped once in the constructor, without
            // wrapping them again.
            this.AddWrappedFileDependencies(global::ASP.error_insufficientpermissions4_aspx.@__fileDependencies);
            // ValidateInput turns on validation of the request collections. The QueryString reads
            // made later during rendering are checked and can throw for values that fail
            // validation.
            this.Request.ValidateInput();
        }
        
        /// <summary>
        /// The framework uses this fixed value to tie view state to this page type. Changing it
        /// would make view state issued under the old value fail to load.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override int GetTypeHashCode()
        {
            return 1489858048;
        }
        
        /// <summary>
        /// Adds no behavior of its own; the request is processed entirely by the base page.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override void ProcessRequest(System.Web.HttpContext context)
        {
            base.ProcessRequest(context);
        }
    }
}
#pragma warning restore 1591
