/*
 * Builds and renders a page whose head holds stylesheet links, script includes, a title and an
 * inline style, and whose code block writes a script. That script is assembled from a shared UTF-8
 * resource, the client IDs of controls declared on the base page, and password-policy values read
 * from the session. The constructor loads the shared resource and the dependency list once for the
 * type. Each builder method creates one control, reports it to the tracing helper and returns it
 * without attaching it anywhere. The code block's render delegate writes its segments in a fixed
 * order, with two session flags controlling whether optional segments appear. The three tracing
 * helpers are looked up by reflection when the type initializes, and every tracing call does
 * nothing when they are not found.
 */
namespace ASP {
    using System;
    using System.Diagnostics;
    using System.Runtime.CompilerServices;
    using System.Web;
    using System.Web.DynamicData;
    using System.Web.Profile;
    using System.Web.Security;
    using System.Web.SessionState;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    using Microsoft.VisualBasic;
    using Telerik.Web.UI;
    
    
    [CompilerGlobalScopeAttribute()]
    public partial class passwords_shared_addpassword_aspx : global::passwords_shared_addpassword {
        /// <summary>
        /// Guards the one-time setup in the constructor. Once it is true, later instances reuse the
        /// static resource and dependency values instead of reading them again. Because it is
        /// static, it applies to every instance of the page in the application domain.
        /// </summary>
        private static bool @__initialized;
        
        /// <summary>
        /// Holds the page's shared UTF-8 resource, read once by the first instance. Every
        /// WriteUTF8ResourceString call in the render delegate writes a slice of it chosen by
        /// offset and size.
        /// </summary>
        private static object @__stringResource;
        
        /// <summary>
        /// Holds the wrapped list of the markup path and the code-behind path, filled once and
        /// shared by all instances.
        /// </summary>
        private static object @__fileDependencies;
        
        /// <summary>
        /// These three fields are resolved once, when the type initializes, through
        /// __PageInspector_LoadHelper. Each holds null when the helper type or method cannot be
        /// found, and a null field turns its wrapper method into a no-op.
        /// </summary>
        private static System.Reflection.MethodInfo @__PageInspector_SetTraceDataMethod = __PageInspector_LoadHelper("SetTraceData");
        
        private static System.Reflection.MethodInfo @__PageInspector_BeginRenderTracingMethod = __PageInspector_LoadHelper("BeginRenderTracing");
        
        private static System.Reflection.MethodInfo @__PageInspector_EndRenderTracingMethod = __PageInspector_LoadHelper("EndRenderTracing");
        
        /// <summary>
        /// The constructor sets the app-relative path on every instance and runs the static setup
        /// only for the first one. It then sets the script timeout.
        /// </summary>
        [DebuggerNonUserCode()]
        public passwords_shared_addpassword_aspx() {
            string[] dependencies;
            this.AppRelativeVirtualPath = "~/passwords/shared/addpassword.aspx";
            // Runs for the first instance only. The flag is set last, after both static values
            // have been stored.
            if ((global::ASP.passwords_shared_addpassword_aspx.@__initialized == false)) {
                global::ASP.passwords_shared_addpassword_aspx.@__stringResource = this.ReadStringResource();
                dependencies = new string[2];
                dependencies[0] = "~/passwords/shared/addpassword.aspx";
                dependencies[1] = "~/passwords/shared/addpassword.aspx.vb";
                // Packs the two paths, the markup file and its code-behind, into the form the page
                // keeps as its file dependencies.
                global::ASP.passwords_shared_addpassword_aspx.@__fileDependencies = this.GetWrappedFileDependencies(dependencies);
                global::ASP.passwords_shared_addpassword_aspx.@__initialized = true;
            }
            // Server.ScriptTimeout is measured in seconds. It is assigned again on every
            // construction, not only the first.
            this.Server.ScriptTimeout = 30000000;
        }
        
        /// <summary>
        /// Returning false stops the page from binding handlers by method name, such as Page_Load.
        /// Page events therefore reach base-class code only through explicit wiring.
        /// </summary>
        protected override bool SupportAutoEvents {
            get {
                return false;
            }
        }
        
        /// <summary>
        /// Builds the literal that opens the document with the doctype and the html start tag. Like
        /// every builder here, it reports the new control to the tracing helper and returns it
        /// without adding it to any parent.
        /// </summary>
        [DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl @__BuildControl__control2() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n<!DOCTYPE html>\r\n\r\n<html xmlns=\"http://www.w3.org/1999/xhtml\">\r\n");
            // The object array passes the control and its position values to the helper unchanged.
            // When no helper was found the call does nothing, so these values never affect the
            // rendered output.
            this.@__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        340,
                        68,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Looks up a static method by name on the page-inspector trace-helper type. Type.GetType
        /// is called with throwOnError set to false, so a missing assembly yields null instead of
        /// an exception. GetMethod also returns null for an unknown name, and in both cases the
        /// caller stores null.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_LoadHelper(string helperName) {
            System.Type helpers;
            helpers = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Runtime, Version=1.2.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", false, false);
            if ((helpers != null)) {
                return helpers.GetMethod(helperName);
            }
            else {
                return null;
            }
        }
        
        /// <summary>
        /// Each of the three wrappers checks its cached MethodInfo and, if it is present, invokes
        /// it as a static method with a null target. The parameter array is passed through
        /// unchanged, so its count and element types must match the helper's signature or Invoke
        /// throws.
        /// </summary>
        private void __PageInspector_SetTraceData(object[] parameters) {
            if ((global::ASP.passwords_shared_addpassword_aspx.@__PageInspector_SetTraceDataMethod != null)) {
                global::ASP.passwords_shared_addpassword_aspx.@__PageInspector_SetTraceDataMethod.Invoke(null, parameters);
            }
        }
        
        private void __PageInspector_BeginRenderTracing(object[] parameters) {
            if ((global::ASP.passwords_shared_addpassword_aspx.@__PageInspector_BeginRenderTracingMethod != null)) {
                global::ASP.passwords_shared_addpassword_aspx.@__PageInspector_BeginRenderTracingMethod.Invoke(null, parameters);
            }
        }
        
        private void __PageInspector_EndRenderTracing(object[] parameters) {
            if ((global::ASP.passwords_shared_addpassword_aspx.@__PageInspector_EndRenderTracingMethod != null)) {
                global::ASP.passwords_shared_addpassword_aspx.@__PageInspector_EndRenderTracingMethod.Invoke(null, parameters);
            }
        }
        
        /// <summary>
        /// Builds a stylesheet link. HtmlLink resolves the "~/" href against the application root
        /// when it renders, so the emitted URL follows the application's virtual path.
        /// </summary>
        [DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlLink @__BuildControl__control3() {
            System.Web.UI.HtmlControls.HtmlLink @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlLink();
            @__ctrl.Href = "~/App_Themes/stylesheetv6.css";
            #line 1 ""
            // Attributes.Add stores rel and type as plain attributes, which are rendered beside
            // the resolved href.
            @__ctrl.Attributes.Add("rel", "stylesheet");
            #line 1 ""
            @__ctrl.Attributes.Add("type", "text/css");
            this.@__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        442,
                        78,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Same shape as the first stylesheet builder, but for a second sheet. If both links are
        /// placed in the head, their order decides which of their rules win when specificity is
        /// equal.
        /// </summary>
        [DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlLink @__BuildControl__control4() {
            System.Web.UI.HtmlControls.HtmlLink @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlLink();
            @__ctrl.Href = "~/App_Themes/passwordstrength_ie.css";
            #line 1 ""
            @__ctrl.Attributes.Add("rel", "stylesheet");
            #line 1 ""
            @__ctrl.Attributes.Add("type", "text/css");
            this.@__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        522,
                        85,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// The script tags are literal text, so their "/App_JScript/..." sources are emitted
        /// exactly as written. Unlike the HtmlLink hrefs, they are not rebased onto the application
        /// root.
        /// </summary>
        [DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl @__BuildControl__control5() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n<script type=\"text/javascript\" src=\"/App_JScript/ZeroClipboard.js\"></script>\r\n<script type" +
                    "=\"text/javascript\" src=\"/App_JScript/cs_library.min.js\"></script>\r\n<script type=\"t" +
                    "ext/javascript\" src=\"/App_JScript/jquery-1.8.2.min.js\"></script>\r\n    ");
            this.@__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        607,
                        244,
                        true});
            return @__ctrl;
        }
        
        [DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl @__BuildControl__control7() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("Passwordstate");
            this.@__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        858,
                        13,
                        true});
            return @__ctrl;
        }
        
        [DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlTitle @__BuildControl__control6() {
            System.Web.UI.HtmlControls.HtmlTitle @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlTitle();
            System.Web.UI.LiteralControl @__ctrl2;
            @__ctrl2 = this.@__BuildControl__control7();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            #line 1 ""
            @__parser.AddParsedSubObject(@__ctrl2);
            this.@__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        851,
                        28,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Inline style text, written verbatim as a literal with no theme or URL processing applied
        /// to it.
        /// </summary>
        [DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl @__BuildControl__control8() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n        <style type=\"text/css\">\r\n        html,body,form \r\n        { \r\n        \t/* We need to change the autoflow here compare to stylesheetv6.css as we are using a table to wrap all content so the Password Strength image will scroll with the page. \r\n               To ensure the image scrolls we need 'position: absolute' on the wrapping table */\r\n\t         overflow: hidden; /* Disabling overflow so there is not such a large white space at the bottom of the page underneath the buttons*/ \r\n        } \r\n    </style>\r\n    ");
            this.@__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        879,
                        524,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the code block and stores it in the page's RadCodeBlock1 field so other page
        /// code can reach it. It then gives the block a render delegate, so the block's output
        /// comes from __RenderRadCodeBlock1 rather than from parsed children.
        /// </summary>
        [DebuggerNonUserCode()]
        private global::Telerik.Web.UI.RadCodeBlock @__BuildControlRadCodeBlock1() {
            global::Telerik.Web.UI.RadCodeBlock @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadCodeBlock();
            #line 17 "passwords/shared/addpassword.aspx"
            this.RadCodeBlock1 = @__ctrl;
            #line default
            #line hidden
            #line 1 ""
            @__ctrl.ID = "RadCodeBlock1";
            // SetRenderMethodDelegate replaces normal child rendering. The delegate runs at render
            // time, which is also when the ClientID and Session reads inside it happen.
            @__ctrl.SetRenderMethodDelegate(new System.Web.UI.RenderMethod(this.__RenderRadCodeBlock1));
            this.@__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        1403,
                        26979,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Writes the script in one fixed sequence in which resource slices alternate with client
        /// IDs and raw Session values. Two Session flags decide whether optional slices appear.
        /// Each segment is wrapped in a BeginRenderTracing/EndRenderTracing pair, and on both
        /// branches of each if every Begin is matched by exactly one End.
        /// </summary>
        private void __RenderRadCodeBlock1(System.Web.UI.HtmlTextWriter __w, System.Web.UI.Control parameterContainer) {
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        1459,
                        1149,
                        true});
            #line 1 ""
            // WriteUTF8ResourceString takes an offset and a size into __stringResource. The slices
            // cover the resource end to end: 0+1149=1149, 1149+6057=7206, 7206+357=7563, and so on
            // up to 25372+524. This chain includes the slices inside the two if blocks, so
            // changing any slice length shifts every later offset.
            this.WriteUTF8ResourceString(__w, 0, 1149, true);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        2608,
                        30,
                        false});
            #line 1 ""
            // ClientID is the id the browser sees, which client script needs in order to find the
            // date picker. Reading it here, during render, means it reflects the final
            // naming-container hierarchy.
            __w.Write(Raddatepicker1.ClientID);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        2638,
                        6056,
                        true});
            #line 1 ""
            this.WriteUTF8ResourceString(__w, 1149, 6057, false);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        8694,
                        60,
                        false});
            #line 110 "passwords/shared/addpassword.aspx"
            // VB late-bound equality with binary text comparison. The 357-byte slice at offset
            // 7206 is written only when the session value equals False. A missing entry is treated
            // as the default Boolean, False, so it also takes this branch.
            if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(Session["NavigatedFromAdministration"], false, false)) {
                this.@__PageInspector_EndRenderTracing(new object[] {
                            __w});
                this.@__PageInspector_BeginRenderTracing(new object[] {
                            __w,
                            "/Passwordstate6/passwords/shared/addpassword.aspx",
                            8754,
                            357,
                            true});
                #line 1 ""
                // On this branch, the trace opened for the condition has just been closed. The
                // slice is written, and then a trace is opened for the closing part, which the End
                // after the if will close.
                this.WriteUTF8ResourceString(__w, 7206, 357, true);
                this.@__PageInspector_EndRenderTracing(new object[] {
                            __w});
                this.@__PageInspector_BeginRenderTracing(new object[] {
                            __w,
                            "/Passwordstate6/passwords/shared/addpassword.aspx",
                            9111,
                            12,
                            false});
            }
            // This End closes whichever trace is still open: the condition's trace when the slice
            // was skipped, or the closing part's trace when the slice was written.
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        9123,
                        38,
                        true});
            #line 1 ""
            // Literal JavaScript written straight to the writer. The next write puts the
            // multipage's client ID inside the $find quotes.
            __w.Write("\r\n\r\n            var pageView = $find(\"");
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        9161,
                        29,
                        false});
            #line 1 ""
            __w.Write(RadMultiPage1.ClientID);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        9190,
                        764,
                        true});
            #line 1 ""
            this.WriteUTF8ResourceString(__w, 7563, 764, true);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        9954,
                        30,
                        false});
            #line 1 ""
            // Session values go through Write(object), which writes the value's string form and
            // writes nothing for a missing entry. If the session lacks BrowserHeight, the script
            // therefore receives an empty value at this point.
            __w.Write(Session["BrowserHeight"]);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        9984,
                        570,
                        true});
            #line 1 ""
            this.WriteUTF8ResourceString(__w, 8327, 570, true);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        10554,
                        29,
                        false});
            #line 1 ""
            __w.Write(RadMultiPage1.ClientID);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        10583,
                        410,
                        true});
            #line 1 ""
            this.WriteUTF8ResourceString(__w, 8897, 410, true);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        10993,
                        30,
                        false});
            #line 1 ""
            // The expiry-options tab's client ID is written between two resource slices, at the
            // same kind of point as the multipage ID above.
            __w.Write(ExpiryOptionsTab.ClientID);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        11023,
                        272,
                        true});
            #line 1 ""
            this.WriteUTF8ResourceString(__w, 9307, 272, true);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        11295,
                        30,
                        false});
            #line 1 ""
            __w.Write(Session["BrowserHeight"]);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        11325,
                        2194,
                        true});
            #line 1 ""
            this.WriteUTF8ResourceString(__w, 9579, 2194, true);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        13519,
                        46,
                        false});
            #line 1 ""
            // The strength-indicator session value is written unaltered as its string form, just
            // like BrowserHeight.
            __w.Write(Session["BadPasswordStrengthIndicator"]);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        13565,
                        7232,
                        true});
            #line 1 ""
            // The longest slice, 7233 bytes starting at 11773. It ends at 19006, which is exactly
            // where the optional regex slice begins.
            this.WriteUTF8ResourceString(__w, 11773, 7233, false);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        20797,
                        60,
                        false});
            #line 140 "passwords/shared/addpassword.aspx"
            // The 503-byte slice at 19006 appears only when UseRegExMatchingBadPasswords equals
            // True. A missing entry compares as False here, so the slice is left out when the flag
            // is not set.
            if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(Session["UseRegExMatchingBadPasswords"], true, false)) {
                this.@__PageInspector_EndRenderTracing(new object[] {
                            __w});
                this.@__PageInspector_BeginRenderTracing(new object[] {
                            __w,
                            "/Passwordstate6/passwords/shared/addpassword.aspx",
                            20857,
                            503,
                            true});
                #line 1 ""
                this.WriteUTF8ResourceString(__w, 19006, 503, true);
                this.@__PageInspector_EndRenderTracing(new object[] {
                            __w});
                this.@__PageInspector_BeginRenderTracing(new object[] {
                            __w,
                            "/Passwordstate6/passwords/shared/addpassword.aspx",
                            21360,
                            12,
                            false});
            }
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        21372,
                        515,
                        true});
            #line 1 ""
            // Always written, starting at 19509 directly after the optional slice. Offsets index
            // the stored resource, not the output, so this offset does not depend on whether the
            // optional slice was written.
            this.WriteUTF8ResourceString(__w, 19509, 515, true);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        21887,
                        37,
                        false});
            #line 1 ""
            // The weightings value is written as its string form. The literal that follows
            // supplies the quote and semicolon that close it.
            __w.Write(Session["CalculationWeightings"]);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        21924,
                        47,
                        true});
            #line 1 ""
            // From here on, literals and Session values alternate to build single-quoted
            // JavaScript variables. Each literal closes the previous quote with "';" and opens the
            // next variable's quote. For example, a PreferredPasswordLength of 12 yields var
            // PreferredPasswordLength = '12'; so every value reaches the script as a string, and a
            // missing one as ''.
            __w.Write("\';\r\n            var PreferredPasswordLength = \'");
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        21971,
                        39,
                        false});
            #line 1 ""
            __w.Write(Session["PreferredPasswordLength"]);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        22010,
                        50,
                        true});
            #line 1 ""
            __w.Write("\';\r\n            var MinimumLowerCaseCharacters = \'");
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        22060,
                        42,
                        false});
            #line 1 ""
            // The minimum-count values follow the same pattern: each goes between the opening
            // quote written just before it and the "';" written just after it.
            __w.Write(Session["MinimumLowerCaseCharacters"]);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        22102,
                        48,
                        true});
            #line 1 ""
            __w.Write("\';\r\n            var MinimumNumericCharacters = \'");
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        22150,
                        40,
                        false});
            #line 1 ""
            __w.Write(Session["MinimumNumericCharacters"]);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        22190,
                        47,
                        true});
            #line 1 ""
            __w.Write("\';\r\n            var MinimumSymbolCharacters = \'");
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        22237,
                        39,
                        false});
            #line 1 ""
            __w.Write(Session["MinimumSymbolCharacters"]);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        22276,
                        50,
                        true});
            #line 1 ""
            __w.Write("\';\r\n            var MinimumUpperCaseCharacters = \'");
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        22326,
                        42,
                        false});
            #line 1 ""
            __w.Write(Session["MinimumUpperCaseCharacters"]);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        22368,
                        49,
                        true});
            #line 1 ""
            __w.Write("\';\r\n            var RequiresUpperAndLowerCase = \'");
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        22417,
                        41,
                        false});
            #line 1 ""
            // RequiresUpperAndLowerCase is the last session value in this run. The 5348-byte slice
            // at 20024 that follows carries on the script after it.
            __w.Write(Session["RequiresUpperAndLowerCase"]);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        22458,
                        5348,
                        true});
            #line 1 ""
            this.WriteUTF8ResourceString(__w, 20024, 5348, true);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        27806,
                        29,
                        false});
            #line 1 ""
            // The image combo box's client ID is written between the last two resource slices.
            __w.Write(ImageComboBox.ClientID);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.@__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate6/passwords/shared/addpassword.aspx",
                        27835,
                        524,
                        true});
            #line 1 ""
            // The final slice, 524 bytes at 25372, ends the code block's output. Nothing else is
            // written after it.
            this.WriteUTF8ResourceString(__w, 25372, 524, true);
            this.@__PageInspector_EndRenderTracing(new object[] {
                        __w});
        }
    }
}
