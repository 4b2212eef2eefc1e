/*
 * Builds the server control tree and the client script for the ASP.NET Web Forms page at
 * ~/passwords/templates/add.aspx, on top of the passwords_templates_add base class. The
 * constructor fills type-wide statics once: a string resource and the file dependency list. Each
 * __BuildControl method creates one control, stores it in a page field where there is one, and
 * returns it so a parent builder can append it. __BuildControlHead1 assembles the head in a fixed
 * order, and the RadCodeBlock renders its script through a delegate that interleaves literal text,
 * control ClientIDs and slices of the string resource. Builder and render steps also report to
 * Page Inspector trace helpers, which are found by reflection and skipped when they are absent.
 */
namespace ASP {
    using Microsoft.VisualBasic;
    using System;
    using System.Data.SqlClient;
    using System.Web;
    using System.Web.Caching;
    using System.Web.Security;
    using System.Web.SessionState;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    using Resources;
    using Telerik.Web.UI;
    
    
    [global::System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    public partial class passwords_templates_add_aspx : global::passwords_templates_add {
        
        /// <summary>
        /// Shared by every instance of this page type. It stays false until the first constructor
        /// has filled __stringResource and __fileDependencies; later instances see true and reuse
        /// those values.
        /// </summary>
        private static bool __initialized;
        
        /// <summary>
        /// The page's string resource, read once in the constructor. WriteUTF8ResourceString calls
        /// in __RenderRadCodeBlock1 write pieces of it, each chosen by an offset and a size.
        /// </summary>
        private static object __stringResource;
        
        /// <summary>
        /// Wrapped form of the markup and code file paths, built once in the constructor and shared
        /// by all instances.
        /// </summary>
        private static object __fileDependencies;

        /// <summary>
        /// Resolved once, when the type's statics initialize. It stays null when the trace helper
        /// type cannot be loaded, and __PageInspector_SetTraceData then does nothing.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_SetTraceDataMethod = __PageInspector_LoadHelper("SetTraceData");
        
        /// <summary>
        /// Null under the same condition as the field above, which turns every BeginRenderTracing
        /// call in the render delegate into a no-op.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_BeginRenderTracingMethod = __PageInspector_LoadHelper("BeginRenderTracing");
        
        /// <summary>
        /// Paired with the Begin method above. Each render step calls Begin, writes, then calls
        /// End.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_EndRenderTracingMethod = __PageInspector_LoadHelper("EndRenderTracing");

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public passwords_templates_add_aspx() {
            // Filled only on the first construction. Later instances never assign it.
            string[] dependencies;
            // Set on every instance, before the first-time check, so each page object carries its
            // own virtual path.
            this.AppRelativeVirtualPath = "~/passwords/templates/add.aspx";
            // Only the first instance gets past this test. Every later one skips the resource read
            // and the dependency wrapping.
            if ((ASP.passwords_templates_add_aspx.__initialized == false)) {
                // ReadStringResource returns the resource object that the WriteUTF8ResourceString
                // offsets below refer to.
                ASP.passwords_templates_add_aspx.__stringResource = this.ReadStringResource();
                // Two entries: the .aspx markup and the .aspx.vb code file. Both are treated as
                // dependencies of this page.
                dependencies = new string[] {
                        "~/passwords/templates/add.aspx",
                        "~/passwords/templates/add.aspx.vb"};
                ASP.passwords_templates_add_aspx.__fileDependencies = this.GetWrappedFileDependencies(dependencies);
                // Set last, so the flag turns true only after both statics hold values.
                ASP.passwords_templates_add_aspx.__initialized = true;
            }
            // ScriptTimeout is measured in seconds. 30000000 seconds divided by 86400 is about 347
            // days, and the value is assigned again on every new instance.
            this.Server.ScriptTimeout = 30000000;
        }

        /// <summary>
        /// Returning false stops the base TemplateControl from binding handlers by naming
        /// convention, such as Page_Load. Any page event handler has to be attached explicitly.
        /// </summary>
        protected override bool SupportAutoEvents {
            get {
                return false;
            }
        }

        #region Generated__Control_Builders
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control2() {
            // Literal text that starts the document: the DOCTYPE and the opening html tag with its
            // XHTML namespace.
            System.Web.UI.LiteralControl @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n<!DOCTYPE html>\r\n\r\n<html xmlns=\"http://www.w3.org/1999/xhtml\">\r\n");

            // Passes the new control to the trace helper when one was found. Otherwise the call
            // has no effect, and the control is returned unchanged either way.
            this.__PageInspector_SetTraceData(new object[] {@__ctrl,null,223,68,true});
            return @__ctrl;
        }

        /// <summary>
        /// Finds a public static method by name on the Page Inspector TraceHelpers type.
        /// Type.GetType with throwOnError false returns null instead of throwing when the type or
        /// its assembly cannot be loaded. ignoreCase false requires an exact match.
        /// </summary>
        private static global::System.Reflection.MethodInfo __PageInspector_LoadHelper(string helperName) {
            global::System.Type traceHelperType = global::System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microso" +
                    "ft.VisualStudio.Web.PageInspector.Runtime, Version=1.2.0.0, Culture=neutral, Pub" +
                    "licKeyToken=b03f5f7f11d50a3a", false, false);
            // Guards the GetMethod call on a null type. GetMethod can also return null when no
            // public method has that name, so callers must allow for null either way.
            if ((traceHelperType != null)) {
                return traceHelperType.GetMethod(helperName);
            }
            return null;
        }

        /// <summary>
        /// The target passed to Invoke is null because the helper is static. The params array
        /// becomes the argument list, and its arity must match the helper's signature or Invoke
        /// throws.
        /// </summary>
        private void __PageInspector_SetTraceData(params object[] parameters) {
            if ((ASP.passwords_templates_add_aspx.__PageInspector_SetTraceDataMethod != null)) {
                ASP.passwords_templates_add_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, parameters);
            }
        }

        /// <summary>
        /// In the render delegate, each write sits between a Begin and an End call. Any write that
        /// is added or removed needs its pair kept matched.
        /// </summary>
        private void __PageInspector_BeginRenderTracing(params object[] parameters) {
            if ((ASP.passwords_templates_add_aspx.__PageInspector_BeginRenderTracingMethod != null)) {
                ASP.passwords_templates_add_aspx.__PageInspector_BeginRenderTracingMethod.Invoke(null, parameters);
            }
        }

        private void __PageInspector_EndRenderTracing(params object[] parameters) {
            if ((ASP.passwords_templates_add_aspx.__PageInspector_EndRenderTracingMethod != null)) {
                ASP.passwords_templates_add_aspx.__PageInspector_EndRenderTracingMethod.Invoke(null, parameters);
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlLink __BuildControl__control3() {
            // HtmlLink renders as a link element in the head. The stylesheet path below is
            // app-relative.
            System.Web.UI.HtmlControls.HtmlLink @__ctrl = new System.Web.UI.HtmlControls.HtmlLink();
            
            // The ~ prefix is resolved against the application root when the link renders, so the
            // path survives a change of virtual directory.
            @__ctrl.Href = "~/App_Themes/stylesheetv6.css";
            
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("rel", "stylesheet");
            
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("type", "text/css");
            
            this.__PageInspector_SetTraceData(new object[] {@__ctrl,null,327,78,false});
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control4() {
            // Loads jQuery through a root-absolute path inside a plain literal. Unlike the ~ path
            // above, it is written out exactly as given.
            System.Web.UI.LiteralControl @__ctrl = new System.Web.UI.LiteralControl("\r\n<script type=\"text/javascript\" src=\"/App_JScript/jquery-1.8.2.min.js\"></sc" +
                    "ript>\r\n    ");

            this.__PageInspector_SetTraceData(new object[] {@__ctrl,null,405,87,true});
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control6() {
            // Title text. __BuildControl__control5 places it inside the HtmlTitle.
            System.Web.UI.LiteralControl @__ctrl = new System.Web.UI.LiteralControl("Passwordstate");
            this.__PageInspector_SetTraceData(new object[] {@__ctrl,null,499,13,true});
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlTitle __BuildControl__control5() {
            System.Web.UI.HtmlControls.HtmlTitle @__ctrl = new System.Web.UI.HtmlControls.HtmlTitle();
            // The text child is built first so it can be attached before the title is returned.
            System.Web.UI.LiteralControl __ctrl1 = this.__BuildControl__control6();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));

// AddParsedSubObject makes the literal the title's content, as if it had appeared between the
// title tags.
@__parser.AddParsedSubObject(__ctrl1);

            this.__PageInspector_SetTraceData(new object[] {@__ctrl,null,492,28,false});
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control7() {
            // Inline CSS: a bordered, collapsed table.mystyle, padding for its cells, and a shaded
            // .alternateRow background.
            System.Web.UI.LiteralControl @__ctrl = new System.Web.UI.LiteralControl("\r\n        <style type=\"text/css\">\r\n table.mystyle\r\n{\r\n    border-width: " +
                    "0 0 1px 1px;\r\n    border-spacing: 0;\r\n    border-collapse: collapse;\r\n    bord" +
                    "er-style: solid;\r\n    border-color: #ebebeb;\r\n}\r\n\r\n.mystyle td, .mystyle th\r\n{\r" +
                    "\n    margin: 0;\r\n    padding: 4px;\r\n    border-width: 1px 1px 0 0;\r\n    border-st" +
                    "yle: solid;\r\n    vertical-align: top;\r\n    border-color: #ebebeb;\r\n}\r\n\r\n    .a" +
                    "lternateRow {\r\n        background-color: #ebebeb;\r\n    }\r\n</style>\r\n\r\n");

            this.__PageInspector_SetTraceData(new object[] {@__ctrl,null,520,458,true});
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadCodeBlock __BuildControlRadCodeBlock1() {
            // RadCodeBlock holds content that is produced by a render delegate, not by child
            // controls.
            Telerik.Web.UI.RadCodeBlock @__ctrl = new Telerik.Web.UI.RadCodeBlock();

// Stored in the RadCodeBlock1 page field so the base class can reach it by name.
this.RadCodeBlock1 = (Telerik.Web.UI.RadCodeBlock)(@__ctrl);

            ((System.Web.UI.Control)(@__ctrl)).ID = "RadCodeBlock1";
            
            ((System.Web.UI.Control)(@__ctrl)).SetRenderMethodDelegate(new System.Web.UI.RenderMethod(this.__RenderRadCodeBlock1));
            
            // Reported to the trace helper after the ID and render delegate are set, so it
            // receives a fully set-up control.
            this.__PageInspector_SetTraceData(new object[] {@__ctrl,null,978,29206,false});
            return @__ctrl;
        }

        /// <summary>
        /// Render delegate for RadCodeBlock1. It writes one script block in strict sequence.
        /// ClientID values are read here, at render time, so the script refers to the ids the
        /// controls actually render with, including any naming-container prefixes. The
        /// parameterContainer argument is not used.
        /// </summary>
        private void __RenderRadCodeBlock1(System.Web.UI.HtmlTextWriter __w, System.Web.UI.Control parameterContainer) {
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",1034,245,true});
            // Opens the script and starts pageLoad, which puts focus on the element written next
            // after a timeout.
            __w.Write("\r\n    <script type=\"text/javascript\">\r\n        function pageLoad() {\r\n            //Give t" +
                    "he RadComboBox focus - we need a delay for IE8 - seems to be a known issue\r\n     " +
                    "       setTimeout(function () {\r\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",1279,26,false});

// Element id for PasswordList, spliced into the getElementById call opened by the text above.
__w.Write(PasswordList.ClientID);

            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",1305,318,true});
// The resource pieces follow each other exactly: 0+318=318, 318+363=681, 681+492=1173,
// 1173+779=1952, 1952+314=2266. Each offset equals the previous offset plus its size.
WriteUTF8ResourceString(__w,0,318,true);
            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",1623,34,false});

// ClientID of AuthenticationType, placed between two resource pieces.
__w.Write(AuthenticationType.ClientID);

            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",1657,363,true});
WriteUTF8ResourceString(__w,318,363,true);
            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",2020,39,false});

// AuthenticationPerSession's ClientID is written here and again further down. Each time it sits
// between different resource pieces.
__w.Write(AuthenticationPerSession.ClientID);

            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",2059,492,true});
WriteUTF8ResourceString(__w,681,492,true);
            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",2551,39,false});

__w.Write(AuthenticationPerSession.ClientID);

            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",2590,779,true});
WriteUTF8ResourceString(__w,1173,779,true);
            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",3369,43,false});

// The script reads this checkbox's checked state. When it is true, PreventPasswordReuse is
// enabled; otherwise it is disabled.
__w.Write(PreventPasswordReuseCheckBox.ClientID);

            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",3412,88,true});
            __w.Write("\').checked;\r\n\r\n            if (value == true)\r\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",3500,35,false});

__w.Write(PreventPasswordReuse.ClientID);

            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",3535,81,true});
            __w.Write("\').disabled = false;\r\n            else\r\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",3616,35,false});

__w.Write(PreventPasswordReuse.ClientID);

            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",3651,126,true});
            // Starts ResetExpiryDateClicked. It reads the ExpiryDateResetOption checkbox, then
            // enables ResetExpiryDate and sets it to '90', or disables it and sets it to '0'.
            __w.Write("\').disabled = true;\r\n\r\n        }\r\n\r\n        function ResetExpiryDateClicked() {\r\n    " +
                    "        value = document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",3777,36,false});

__w.Write(ExpiryDateResetOption.ClientID);

            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",3813,90,true});
            __w.Write("\').checked;\r\n\r\n            if (value == true) {\r\n                document.getElementById" +
                    "(\'");
            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",3903,30,false});

__w.Write(ResetExpiryDate.ClientID);

            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",3933,63,true});
            __w.Write("\').disabled = false;\r\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",3996,29,false});

__w.Write(ResetExpiryDate.ClientID);

            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",4025,94,true});
            // Value '90' on the checked branch. The unchecked branch below writes '0'.
            __w.Write("\').value = \'90\';\r\n            }\r\n            else {\r\n                document.getElementBy" +
                    "Id(\'");
            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",4119,30,false});

__w.Write(ResetExpiryDate.ClientID);

            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",4149,62,true});
            __w.Write("\').disabled = true;\r\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",4211,30,false});

__w.Write(ResetExpiryDate.ClientID);

            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",4241,133,true});
            // Starts SetExpiryDateClicked, which repeats the same enable-and-'90' or
            // disable-and-'0' pattern for SetExpiryDateOption and SetExpiryDate.
            __w.Write("\').value = \'0\';\r\n            }\r\n        }\r\n\r\n        function SetExpiryDateClicked() {\r" +
                    "\n            value = document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",4374,34,false});

__w.Write(SetExpiryDateOption.ClientID);

            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",4408,90,true});
            __w.Write("\').checked;\r\n\r\n            if (value == true) {\r\n                document.getElementById(" +
                    "\'");
            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",4498,27,false});

__w.Write(SetExpiryDate.ClientID);

            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",4525,63,true});
            __w.Write("\').disabled = false;\r\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",4588,27,false});

__w.Write(SetExpiryDate.ClientID);

            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",4615,97,true});
            __w.Write("\').value = \'90\';\r\n             }\r\n             else {\r\n                 document.getElem" +
                    "entById(\'");
            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",4712,27,false});

__w.Write(SetExpiryDate.ClientID);

            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",4739,63,true});
            // The else branch again writes SetExpiryDate's ClientID twice: once to disable the
            // element and once to set its value to '0'.
            __w.Write("\').disabled = true;\r\n                 document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",4802,28,false});

__w.Write(SetExpiryDate.ClientID);

            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",4830,129,true});
            // Starts PreviewPasswordStrengthPolicy. $find returns the client component registered
            // under an id, not a DOM element, so it expects the combo box's ClientID.
            __w.Write("\').value = \'0\';\r\n             }\r\n        }\r\n\r\n        function PreviewPasswordStr" +
                    "engthPolicy() {\r\n            var combo = $find(\"");
            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",4959,40,false});

__w.Write(PasswordStrengthComboBox.ClientID);

            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",4999,314,true});
WriteUTF8ResourceString(__w,1952,314,true);
            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",5313,41,false});

// ClientID of PasswordGeneratorComboBox, written between the last two resource pieces.
__w.Write(PasswordGeneratorComboBox.ClientID);

            this.__PageInspector_EndRenderTracing(new object[] {__w});
            this.__PageInspector_BeginRenderTracing(new object[] {__w,"/Passwordstate6/passwords/templates/add.aspx",5354,24807,true});
// The largest piece, size 24807, starting at offset 2266 and ending at 2266+24807=27073. It
// completes the script block.
WriteUTF8ResourceString(__w,2266,24807,true);
            this.__PageInspector_EndRenderTracing(new object[] {__w});
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlHead __BuildControlHead1() {
            // The "head" argument sets the tag name that HtmlHead renders.
            System.Web.UI.HtmlControls.HtmlHead @__ctrl = new System.Web.UI.HtmlControls.HtmlHead("head");
            
            // Stored in the Head1 page field before the children are added, so the field refers to
            // the same object that gets filled.
            this.Head1 = (System.Web.UI.HtmlControls.HtmlHead)(@__ctrl);
            
           @__ctrl.ID = "Head1";
            
            System.Web.UI.HtmlControls.HtmlLink __ctrl1;
            System.Web.UI.LiteralControl __ctrl2;
            System.Web.UI.HtmlControls.HtmlTitle __ctrl3;
            System.Web.UI.LiteralControl __ctrl4;
            Telerik.Web.UI.RadCodeBlock __ctrl5;
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            
            // Children are appended in call order, and that order is the rendered order:
            // stylesheet link, jQuery script, title, style block, then the code block's script.
            __ctrl1 = this.__BuildControl__control3();

            @__parser.AddParsedSubObject(__ctrl1);
            
            __ctrl2 = this.__BuildControl__control4();

            @__parser.AddParsedSubObject(__ctrl2);
            
            __ctrl3 = this.__BuildControl__control5();

            @__parser.AddParsedSubObject(__ctrl3);
            
            __ctrl4 = this.__BuildControl__control7();

            @__parser.AddParsedSubObject(__ctrl4);
            
            // The code block goes last, so its script comes after the style and the jQuery include
            // in the head.
            __ctrl5 = this.__BuildControlRadCodeBlock1();

            @__parser.AddParsedSubObject(__ctrl5);
            
            // The head is reported after all five children are attached.
            this.__PageInspector_SetTraceData(new object[] {@__ctrl,null,291,29902,false});
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control8() {
            // Literal text that opens the body element.
            System.Web.UI.LiteralControl @__ctrl = new System.Web.UI.LiteralControl("\r\n<body>\r\n    ");

            this.__PageInspector_SetTraceData(new object[] {@__ctrl,null,30193,14,true});
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control9() {
            // Whitespace-only literal between body elements.
            System.Web.UI.LiteralControl @__ctrl = new System.Web.UI.LiteralControl("\r\n     ");

            this.__PageInspector_SetTraceData(new object[] {@__ctrl,null,30239,7,true});
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadScriptManager __BuildControlRadScriptManager1() {
            // RadScriptManager is a script manager. The $find call in the head script depends on
            // the client framework that a script manager registers on the page.
            Telerik.Web.UI.RadScriptManager @__ctrl = new Telerik.Web.UI.RadScriptManager();

// Stored in the RadScriptManager1 page field before the ID is set and the control is returned.
this.RadScriptManager1 = (Telerik.Web.UI.RadScriptManager)(@__ctrl);

            ((System.Web.UI.Control)(@__ctrl)).ID = "RadScriptManager1";
            
            this.__PageInspector_SetTraceData(new object[] {@__ctrl,null,30246,91,false});
            return @__ctrl;
        }
        #endregion
    }
}
