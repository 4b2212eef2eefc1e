/*
 * Builds the head and opening body markup of the recycle bin page for shared password lists under
 * "~/passwords/shared/recyclebin.aspx", as a subclass of its code-behind class. The constructor
 * fills shared static state once per type: the page's text resource and its file dependencies.
 * Each __BuildControl method creates one control, sets its properties, reports it to an optional
 * tracing helper and returns it; __BuildControlHead1 then attaches the head's children in markup
 * order. The code block's render delegate writes script at render time, mixing slices of the text
 * resource with query-string and session values.
 */
namespace ASP {
    using System;
    using System.Web;
    using System.Web.Configuration;
    using System.Web.DynamicData;
    using System.Web.HtmlControls;
    using System.Web.Profile;
    using System.Web.Security;
    using System.Web.SessionState;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    using Telerik.Web.UI;
    using Telerik.Web.UI;
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic;
    using System;
    using System.Web;
    using System.Web.Security;
    using System.Web.UI;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    using System.Web.UI.HtmlControls;
    using System.Data.SqlClient;
    using System.DirectoryServices;
    
    
    /// <summary>
    /// passwords_shared_recyclebin_aspx
    /// </summary>
    [global::System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    public partial class passwords_shared_recyclebin_aspx : global::passwords_shared_recyclebin {
        
        /// <summary>
        /// Static flag shared by every instance; the first constructor to see it false loads the
        /// text resource and dependencies, and later instances skip that work.
        /// </summary>
        private static bool @__initialized;
        
        /// <summary>
        /// Holds the object returned by ReadStringResource; the WriteUTF8ResourceString calls in
        /// the code block's render method read their slices from it by offset and size.
        /// </summary>
        private static object @__stringResource;
        
        /// <summary>
        /// Wrapped dependency list for the markup file and its code-behind, filled once by the
        /// constructor.
        /// </summary>
        private static object @__fileDependencies;

        /// <summary>
        /// These three MethodInfo fields are resolved once, when the type initialises, through
        /// __PageInspector_LoadHelper, and each is null when the tracing helper type cannot be
        /// loaded. The three wrapper methods check for null, so tracing is skipped rather than
        /// throwing.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_SetTraceDataMethod = __PageInspector_LoadHelper("SetTraceData");
        private static System.Reflection.MethodInfo __PageInspector_BeginRenderTracingMethod = __PageInspector_LoadHelper("BeginRenderTracing");
        private static System.Reflection.MethodInfo __PageInspector_EndRenderTracingMethod = __PageInspector_LoadHelper("EndRenderTracing");
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public passwords_shared_recyclebin_aspx() {
            string[] dependencies;
            // The virtual path is set on every instance, while the resource and dependency setup
            // below runs only once per type.
            this.AppRelativeVirtualPath = "~/passwords/shared/recyclebin.aspx";
            // No lock guards this check, so concurrent first requests could each run the block;
            // every run assigns the same kind of values.
            if ((ASP.passwords_shared_recyclebin_aspx.@__initialized == false)) {
                ASP.passwords_shared_recyclebin_aspx.@__stringResource = this.ReadStringResource();
                dependencies = new string[2];
                dependencies[0] = "~/passwords/shared/recyclebin.aspx";
                dependencies[1] = "~/passwords/shared/recyclebin.aspx.vb";
                // Index 0 is the markup file and index 1 its .vb code-behind, so the array has
                // exactly two entries.
                ASP.passwords_shared_recyclebin_aspx.@__fileDependencies = this.GetWrappedFileDependencies(dependencies);
                ASP.passwords_shared_recyclebin_aspx.@__initialized = true;
            }
            // ScriptTimeout is in seconds, so 30000000 allows a request about 347 days (30000000 /
            // 86400) before the server times it out.
            this.Server.ScriptTimeout = 30000000;
        }
        
        /// <summary>
        /// Returning false means handlers such as Page_Load are not hooked up by their method
        /// names, so any event handlers have to be attached explicitly.
        /// </summary>
        protected override bool SupportAutoEvents {
            get {
                return false;
            }
        }
        /// <summary>
        /// Creates the literal that starts the document with the doctype and the opening html
        /// element, before the head control.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control2() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n<!DOCTYPE html>\r\n\r\n<html xmlns=\"http://www.w3.org/1999/xhtml\">\r\n");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        326,
                        68,
                        true});
            return @__ctrl;
        }

        /// <summary>
        /// Looks up a public method by name on the tracing helper type. Both failure cases return
        /// null instead of throwing: the assembly cannot be loaded, or the method name does not
        /// exist.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_LoadHelper(string helperName) {
          // throwOnError is false, so a missing assembly or type gives null instead of an
          // exception, and the page still works without the tracing runtime.
          Type helper = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Runtime, Version=1.2.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", false /*throwOnError*/, false /*ignoreCase*/);
          if (helper != null) {
            return helper.GetMethod(helperName);
          }

          // A null result here leaves the matching static MethodInfo null, which turns the related
          // wrapper into a no-op.
          return null;
        }
      
        /// <summary>
        /// Invokes the static trace method with the parameter array unchanged; null is the target
        /// because the helper method is static.
        /// </summary>
        private void __PageInspector_SetTraceData(object[] parameters) {
          if (__PageInspector_SetTraceDataMethod != null) {
            __PageInspector_SetTraceDataMethod.Invoke(null, parameters);
          }
        }

        /// <summary>
        /// Called before each rendered segment in the code block. Each Begin is paired with
        /// __PageInspector_EndRenderTracing, which receives only the writer.
        /// </summary>
        private void __PageInspector_BeginRenderTracing(object[] parameters) {
          if (__PageInspector_BeginRenderTracingMethod != null) {
            __PageInspector_BeginRenderTracingMethod.Invoke(null, parameters);
          }
        }

        /// <summary>
        /// Closes the segment opened by the matching __PageInspector_BeginRenderTracing call, so
        /// calls must stay strictly paired and in order.
        /// </summary>
        private void __PageInspector_EndRenderTracing(object[] parameters) {
          if (__PageInspector_EndRenderTracingMethod != null) {
            __PageInspector_EndRenderTracingMethod.Invoke(null, parameters);
          }
        }
        /// <summary>
        /// Builds the stylesheet link for stylesheetv6.css; rel and type are set as plain
        /// attributes, beside the Href property.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlLink @__BuildControl__control3() {
            System.Web.UI.HtmlControls.HtmlLink @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlLink();
            // The "~/" prefix is app-relative; HtmlLink resolves it against the application root
            // when it renders.
            @__ctrl.Href = "~/App_Themes/stylesheetv6.css";
            @__ctrl.Attributes.SetAttribute("rel", "stylesheet");
            @__ctrl.Attributes.SetAttribute("type", "text/css");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        432,
                        78,
                        false});
            return @__ctrl;
        }
        /// <summary>
        /// Same pattern as the first stylesheet link, for the menu theme stylesheet, which is added
        /// to the head right after it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlLink @__BuildControl__control4() {
            System.Web.UI.HtmlControls.HtmlLink @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlLink();
            @__ctrl.Href = "~/App_Themes/Menu.Metro.css";
            @__ctrl.Attributes.SetAttribute("rel", "stylesheet");
            @__ctrl.Attributes.SetAttribute("type", "text/css");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        516,
                        76,
                        false});
            return @__ctrl;
        }
        /// <summary>
        /// Literal that loads three script files from /App_JScript with root-relative paths. The
        /// order matters for any later script that uses their globals, and the trailing whitespace
        /// keeps the markup layout.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control5() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n    <script type=\"text/javascript\" src=\"/App_JScript/ZeroClipboard.js\"></script>\r\n" +
                    "    <script type=\"text/javascript\" src=\"/App_JScript/cs_library.min.js\"></script>\r\n" +
                    "    <script type=\"text/javascript\" src=\"/App_JScript/jquery-1.8.2.min.js\"></script" +
                    ">\r\n\r\n    ");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        592,
                        258,
                        true});
            return @__ctrl;
        }
        /// <summary>
        /// Plain-text literal for the title text; it is added as the only child of the HtmlTitle
        /// built next.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control7() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("Passwordstate");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        857,
                        13,
                        true});
            return @__ctrl;
        }
        /// <summary>
        /// Builds the title element and fills it through IParserAccessor.AddParsedSubObject, the
        /// same route the markup parser uses for child content.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlTitle @__BuildControl__control6() {
            System.Web.UI.HtmlControls.HtmlTitle @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlTitle();
            System.Web.UI.LiteralControl @__ctrl1;
            // The child literal is built first so that it is traced before its parent; the
            // parent's trace call comes after the child is attached.
            @__ctrl1 = this.@__BuildControl__control7();
            global::System.Web.UI.IParserAccessor @__parser;
            @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        850,
                        28,
                        false});
            return @__ctrl;
        }
        /// <summary>
        /// Inline style block for the element with id searchSubmit1, placed in the head after the
        /// title.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control8() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
<style type=""text/css"">
    
   #searchSubmit1{  
       margin-top: 2px;
       position: absolute;
	   margin-left: -21px !important;
   }  
</style>
");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        878,
                        162,
                        true});
            return @__ctrl;
        }
        /// <summary>
        /// Creates RadCodeBlock1 and stores it in the page's field, so page code can reach it by
        /// that field as well as by ID.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadCodeBlock @__BuildControlRadCodeBlock1() {
            Telerik.Web.UI.RadCodeBlock @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadCodeBlock();
            // The field is assigned before the ID and render delegate are set, so the field refers
            // to the control while it is still being configured.
            this.RadCodeBlock1 = @__ctrl;
            @__ctrl.ID = "RadCodeBlock1";
            // Instead of fixed child controls, the block's content comes from
            // __RenderRadCodeBlock1, which runs at render time. So every query-string and session
            // value inside it is read once per request, during rendering.
            @__ctrl.SetRenderMethodDelegate(new global::System.Web.UI.RenderMethod(this.@__RenderRadCodeBlock1));
            // The numbers are passed unchanged to the tracing helper: 1040 plus 12052 gives 13092,
            // which falls inside the head span that begins at 394 in __BuildControlHead1.
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        1040,
                        12052,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Writes the code block's script content in strict order. Fixed text comes either from
        /// resource slices or from string literals, and between them come values taken from the
        /// query string, the session and client IDs of controls. Each segment sits inside its own
        /// Begin/End tracing pair, and the positions chain: 1096 plus 269 gives 1365, the start of
        /// the next segment.
        /// </summary>
        private void @__RenderRadCodeBlock1(System.Web.UI.HtmlTextWriter @__w, System.Web.UI.Control parameterContainer) {
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        1096,
                        269,
                        true});
            // Writes the first 269 bytes of the shared resource. Later slices continue from where
            // the last one stopped: 269 plus 327 gives 596, the offset of the third slice.
            this.WriteUTF8ResourceString(@__w, 0, 269, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            // Segments without fixed text, such as the conditions below, are still traced, so each
            // one gets an empty Begin/End pair.
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        1365,
                        57,
                        false});

            
        #line 44 "passwords/shared/recyclebin.aspx"
 // Compared with == as a case-sensitive string, so only the exact value "True" emits the tree
 // refresh call; "true" or a missing key emits nothing.
 if (Request.QueryString["RefreshTree"] == "True") { 
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        1422,
                        163,
                        true});
            // Starts a script call on the parent window, and the function argument is opened with
            // a quote here. The PasswordListID value and the closing quote are written next, so
            // these writes have to stay together and in order.
            @__w.Write("\r\n            //Path is up to /defaultshell.aspx, down to /navshell.aspx, then down to" +
                    " /navigation/passwords.aspx\r\n            window.parent.RefreshPasswordsTree(\'");
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        1585,
                        43,
                        false});
            
            #line 46 "passwords/shared/recyclebin.aspx"
                                                                          // JavaScriptStringEncode escapes quotes and
                                                                          // backslashes so the value stays inside the
                                                                          // single-quoted argument. A missing key becomes an
                                                                          // empty string, which gives
                                                                          // RefreshPasswordsTree('').
                                                                          @__w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString["PasswordListID"]));
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        1628,
                        13,
                        true});
            @__w.Write("\');\r\n        ");
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        1641,
                        12,
                        false});
            
            #line 47 "passwords/shared/recyclebin.aspx"
 } 
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        1653,
                        327,
                        true});
            // Second resource slice, 327 bytes from offset 269; it ends at 596, where the slice
            // after the QuickNav block begins.
            this.WriteUTF8ResourceString(@__w, 269, 327, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        1980,
                        55,
                        false});

            
        #line 62 "passwords/shared/recyclebin.aspx"
 // A missing QuickNav key is null, and null differs from "true", so the focus script is written
 // unless the value is exactly "true".
 if (Request.QueryString["QuickNav"] != "true") {
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        2035,
                        142,
                        true});
            // Opens a $find call with a double-quoted argument; the combo box client ID written
            // next fills it, and the following write closes it.
            @__w.Write(" //we only do this if we haven\'t navigated from the Quick Navigation listbox in /n" +
                    "avigation/passwords.aspx\r\n            var comboBox = $find(\"");
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        2177,
                        27,
                        false});
            
            #line 64 "passwords/shared/recyclebin.aspx"
                                    // ClientID is the rendered id of the control, so $find can
                                    // locate the combo box component on the client even when it
                                    // sits inside naming containers.
                                    @__w.Write(RadComboBox1.ClientID);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        2204,
                        102,
                        true});
            // Closes the $find argument, then focuses the combo box's input element; this text
            // only appears when the QuickNav condition above held.
            @__w.Write("\");\r\n            var input = comboBox.get_inputDomElement();\r\n            inpu" +
                    "t.focus();\r\n            ");
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        2306,
                        12,
                        false});
            
            #line 67 "passwords/shared/recyclebin.aspx"
 } 
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        2318,
                        2420,
                        true});
            // The byte size 2423 is larger than the traced length 2420. In UTF-8 that happens when
            // the slice holds characters longer than one byte, which also fits the final argument
            // being false here. The slice ends at 3019 (596 plus 2423).
            this.WriteUTF8ResourceString(@__w, 596, 2423, false);
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        4738,
                        31,
                        false});
            
            #line 138 "passwords/shared/recyclebin.aspx"
    // Writes the AJAX manager's client ID into the script between two resource slices, so the text
    // on each side must stay at offsets 596 and 3019.
    @__w.Write(RadAjaxManager1.ClientID);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        4769,
                        2962,
                        true});
            // Same pattern as the earlier non-ASCII slice: 2966 bytes against a traced length of
            // 2962, ending at 5985, where the next slice starts.
            this.WriteUTF8ResourceString(@__w, 3019, 2966, false);
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        7731,
                        59,
                        false});

            
        #line 502 "passwords/shared/recyclebin.aspx"
 // ToString is called on the session entry without a null check, so the AutoHidePasswords key must
 // already be in the session; a missing entry throws NullReferenceException during rendering. An
 // empty string skips the assignment below.
 if (Session["AutoHidePasswords"].ToString() != "") {
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        7790,
                        42,
                        true});
            // Opens a parseInt call; the session value written next becomes its argument, and the
            // following write multiplies by 1000.
            @__w.Write("\r\n                timeOutValue = parseInt(");
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        7832,
                        34,
                        false});
            
            #line 503 "passwords/shared/recyclebin.aspx"
                              // The session value is written as-is, without encoding; for example
                              // "30" gives timeOutValue = parseInt(30) * 1000, which is 30000.
                              @__w.Write(Session["AutoHidePasswords"]);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        7866,
                        27,
                        true});
            // Closes parseInt and scales the parsed value by 1000.
            @__w.Write(") * 1000;\r\n                ");
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        7893,
                        107,
                        false});
            
            #line 506 "passwords/shared/recyclebin.aspx"
 } 
            
            #line default
            #line hidden

            
        #line 506 "passwords/shared/recyclebin.aspx"
 // Same precondition as the AutoHidePasswords check: the AutoHidePasswordsComplexity session key
 // must exist, and an empty value skips the block. Its resource slice starts at 5985, right after
 // the previous slice.
 if (Session["AutoHidePasswordsComplexity"].ToString() != "") {
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        8000,
                        343,
                        true});
            // 343 bytes from offset 5985 end at 6328, where the slice after the session value
            // continues.
            this.WriteUTF8ResourceString(@__w, 5985, 343, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        8343,
                        43,
                        false});
            
            #line 510 "passwords/shared/recyclebin.aspx"
                                                  // Written unencoded between the two resource slices
                                                  // at 5985 and 6328, so the value lands inside the
                                                  // surrounding script text.
                                                  @__w.Write(Session["AutoHidePasswordsComplexity"]);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        8386,
                        971,
                        true});
            // 971 bytes from 6328 end at 7299, the offset used by the length block below.
            this.WriteUTF8ResourceString(@__w, 6328, 971, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        9357,
                        101,
                        false});
            
            #line 527 "passwords/shared/recyclebin.aspx"
 } 
            
            #line default
            #line hidden

            
        #line 527 "passwords/shared/recyclebin.aspx"
 // Same pattern again, for the AutoHidePasswordsLength session key: the entry must exist, and an
 // empty string skips the block.
 if (Session["AutoHidePasswordsLength"].ToString() != "") {
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        9458,
                        337,
                        true});
            // 343 bytes from offset 7299 end at 7636, the start of the slice after the length
            // value.
            this.WriteUTF8ResourceString(@__w, 7299, 337, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        9795,
                        39,
                        false});
            
            #line 531 "passwords/shared/recyclebin.aspx"
                // Session value written unencoded between the slices at 7299 and 7636.
                @__w.Write(Session["AutoHidePasswordsLength"]);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        9834,
                        676,
                        true});
            // 676 bytes from 7636 end at 8312, where the script after the three session blocks
            // resumes.
            this.WriteUTF8ResourceString(@__w, 7636, 676, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        10510,
                        12,
                        false});
            
            #line 548 "passwords/shared/recyclebin.aspx"
 } 
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        10522,
                        1954,
                        true});
            // Written whether or not the session blocks ran; 1954 bytes from 8312 end at 10266,
            // the offset of the last slice.
            this.WriteUTF8ResourceString(@__w, 8312, 1954, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        12476,
                        43,
                        false});
            
            #line 663 "passwords/shared/recyclebin.aspx"
                                                          // Second place the list ID goes into script. It is
                                                          // encoded the same way as before, so a missing value
                                                          // again becomes an empty string.
                                                          @__w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString["PasswordListID"]));
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        ((object)(@__w)),
                        "/Passwordstate6/passwords/shared/recyclebin.aspx",
                        12519,
                        550,
                        true});
            // Last resource slice, 550 bytes from 10266, ending at 10816. That is the full extent
            // of resource text used by this render method.
            this.WriteUTF8ResourceString(@__w, 10266, 550, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                        ((object)(@__w))});
        }
        /// <summary>
        /// Builds the head element, assigns it to the Head1 field and adds its six children in
        /// markup order: the two stylesheet links, the script includes, the title, the inline style
        /// and the code block. Reordering the AddParsedSubObject calls changes the order of the
        /// rendered head.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlHead @__BuildControlHead1() {
            System.Web.UI.HtmlControls.HtmlHead @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlHead("head");
            // The field is set right after construction, before children are added, so page code
            // can reach the head through Head1.
            this.Head1 = @__ctrl;
            @__ctrl.ID = "Head1";
            System.Web.UI.HtmlControls.HtmlLink @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control3();
            System.Web.UI.HtmlControls.HtmlLink @__ctrl2;
            @__ctrl2 = this.@__BuildControl__control4();
            System.Web.UI.LiteralControl @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control5();
            System.Web.UI.HtmlControls.HtmlTitle @__ctrl4;
            @__ctrl4 = this.@__BuildControl__control6();
            System.Web.UI.LiteralControl @__ctrl5;
            @__ctrl5 = this.@__BuildControl__control8();
            Telerik.Web.UI.RadCodeBlock @__ctrl6;
            @__ctrl6 = this.@__BuildControlRadCodeBlock1();
            global::System.Web.UI.IParserAccessor @__parser;
            @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            // AddParsedSubObject appends in call order, and HtmlHead picks up the HtmlTitle child
            // as the page title.
            @__parser.AddParsedSubObject(@__ctrl1);
            @__parser.AddParsedSubObject(@__ctrl2);
            @__parser.AddParsedSubObject(@__ctrl3);
            @__parser.AddParsedSubObject(@__ctrl4);
            @__parser.AddParsedSubObject(@__ctrl5);
            @__parser.AddParsedSubObject(@__ctrl6);
            // 394 plus 12707 gives 13101, the position passed by the body literal that follows the
            // head.
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        394,
                        12707,
                        false});
            return @__ctrl;
        }
        /// <summary>
        /// Opens the body element with id "body"; its traced position 13101 directly follows the
        /// head span.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control9() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n<body id=\"body\">\r\n    ");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        13101,
                        24,
                        true});
            return @__ctrl;
        }
        /// <summary>
        /// Whitespace-only literal that keeps the indentation between body controls; the same
        /// pattern recurs in the two similar literals further down.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control10() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n    ");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        13170,
                        6,
                        true});
            return @__ctrl;
        }
        /// <summary>
        /// Creates the script manager and assigns its field. Its span runs from 13176 to 13267,
        /// which is where the next whitespace literal begins.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadScriptManager @__BuildControlRadScriptManager1() {
            Telerik.Web.UI.RadScriptManager @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadScriptManager();
            // Assigning the field lets code-behind reach the script manager without a FindControl
            // lookup.
            this.RadScriptManager1 = @__ctrl;
            @__ctrl.ID = "RadScriptManager1";
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        13176,
                        91,
                        false});
            return @__ctrl;
        }
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control11() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n    ");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        13267,
                        6,
                        true});
            return @__ctrl;
        }
        /// <summary>
        /// Creates RadFilter1, hidden, pointed at the container named RadGrid1. Its span 13273 plus
        /// 97 gives 13370, the next literal's position.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadFilter @__BuildControlRadFilter1() {
            Telerik.Web.UI.RadFilter @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadFilter();
            this.RadFilter1 = @__ctrl;
            // The stylesheet skin is applied before the properties below are set, so values
            // assigned here win over skin values for the same properties.
            @__ctrl.ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
            @__ctrl.ID = "RadFilter1";
            // FilterContainerID holds an ID string, not a control reference, and it is resolved
            // later by that name; the control named RadGrid1 must carry exactly that ID.
            @__ctrl.FilterContainerID = "RadGrid1";
            // With Visible false the filter does not render, yet it stays in the control tree for
            // server code.
            @__ctrl.Visible = false;
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        13273,
                        97,
                        false});
            return @__ctrl;
        }
        /// <summary>
        /// Trailing whitespace literal after the filter, at position 13370 with length 6; it is the
        /// last control this class builds.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control12() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n    ");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        13370,
                        6,
                        true});
            return @__ctrl;
        }
    }
}
