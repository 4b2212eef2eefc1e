/*
 * Builds the head of the template edit page and the opening of its body: a stylesheet link, script
 * includes, a title, inline CSS, a Telerik code block and a Telerik script manager. The
 * constructor fills shared static data once per type and sets per-instance settings. Each builder
 * method creates one control, hands it to a Page Inspector trace helper, and returns it. The head
 * builder calls the other head builders in markup order. The code block's render method writes
 * client script by splicing fixed text around the ClientID values of server controls. All tracing
 * goes through methods found by reflection and does nothing when the helper type is absent.
 */
namespace ASP {
    using System;
    using System.Web;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using Telerik.Web.UI;
    
    
    [System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    public partial class passwords_templates_edit_aspx : global::passwords_templates_edit {
        
        /// <summary>
        /// Set only by the first instance constructed, after both shared fields below are filled,
        /// so later instances skip the resource read and the dependency setup; it is shared by
        /// every instance of the page type.
        /// </summary>
        private static bool @__initialized;
        
        /// <summary>
        /// Holds what ReadStringResource returned on first construction; it is read once and reused
        /// by later instances.
        /// </summary>
        private static object @__stringResource;
        
        /// <summary>
        /// Holds the wrapped list of the markup path and its .vb code path, built once in the
        /// constructor.
        /// </summary>
        private static object @__fileDependencies;
        
        /// <summary>
        /// Resolved once when the type is first used; stays null when the helper type can't be
        /// loaded, and every SetTraceData call then does nothing.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_SetTraceDataMethod = __PageInspector_LoadHelper("SetTraceData");
        
        /// <summary>
        /// Same lookup for the begin-render hook; null makes each BeginRenderTracing call a no-op.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_BeginRenderTracingMethod = __PageInspector_LoadHelper("BeginRenderTracing");
        
        /// <summary>
        /// Same lookup for the end-render hook, which the render method calls after each Begin with
        /// only the writer as argument.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_EndRenderTracingMethod = __PageInspector_LoadHelper("EndRenderTracing");
        
        /// <summary>
        /// Runs for every request's page instance: sets the virtual path, fills the static resource
        /// and dependency fields only on first construction, then sets the script timeout.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public passwords_templates_edit_aspx() {
            string[] dependencies;
            // Set per instance and before the once-only block, so every instance carries its own
            // path even when the statics are already filled.
            this.AppRelativeVirtualPath = "~/passwords/templates/edit.aspx";
            // The guard is a plain flag check with no lock; the first instance to get here reads
            // the resource and builds the dependency list.
            if ((global::ASP.passwords_templates_edit_aspx.@__initialized == false)) {
                global::ASP.passwords_templates_edit_aspx.@__stringResource = this.ReadStringResource();
                // Exactly two entries: the markup page and its .vb code file, both app-relative.
                dependencies = new string[2];
                dependencies[0] = "~/passwords/templates/edit.aspx";
                dependencies[1] = "~/passwords/templates/edit.aspx.vb";
                global::ASP.passwords_templates_edit_aspx.@__fileDependencies = GetWrappedFileDependencies(dependencies);
                // Flipped only after both statics are assigned, so a true flag means the resource
                // and dependencies are already in place.
                global::ASP.passwords_templates_edit_aspx.@__initialized = true;
            }
            // ScriptTimeout is in seconds, so 30000000 is about 347 days (30000000 / 86400 ≈
            // 347.2); this runs on every construction, outside the once-only guard.
            this.Server.ScriptTimeout = 30000000;
        }
        
        /// <summary>
        /// Returning false turns off binding of page event handlers by method name, such as
        /// Page_Load, so page events must be attached some other way.
        /// </summary>
        protected override bool SupportAutoEvents {
            get {
                return false;
            }
        }
        
        /// <summary>
        /// Builds the opening literal: line breaks, the HTML5 doctype and the opening html tag; the
        /// literal is traced and returned unchanged.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control2() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n<!DOCTYPE html>\r\n\r\n<html xmlns=\"http://www.w3.org/1999/xhtml\">\r\n");
            this.__PageInspector_SetTraceData(new Object[] {@__ctrl,
               null,
               225,
               68,
               true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Loads the helper type by assembly-qualified name with throwOnError false, so a missing
        /// assembly yields null instead of an exception; otherwise it returns the public method
        /// with the given name.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_LoadHelper(string helperName) {
            System.Type helperType = Type.GetType(@"Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Runtime, Version=1.2.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", false, false);
            if ((helperType != null)) {
                return helperType.GetMethod(helperName);
            }
            else {
                return null;
            }
        }
        
        /// <summary>
        /// Invokes the static helper with a null target, passing the array as its argument list; it
        /// does nothing when the method was not found. The array must match the helper's
        /// parameters, or Invoke throws.
        /// </summary>
        private void __PageInspector_SetTraceData(object[] parameters) {
            if ((global::ASP.passwords_templates_edit_aspx.__PageInspector_SetTraceDataMethod != null)) {
                global::ASP.passwords_templates_edit_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, parameters);
            }
        }
        
        /// <summary>
        /// Opens a traced render span; in the code block's render method each call is paired with
        /// EndRenderTracing around exactly one write.
        /// </summary>
        private void __PageInspector_BeginRenderTracing(object[] parameters) {
            if ((global::ASP.passwords_templates_edit_aspx.__PageInspector_BeginRenderTracingMethod != null)) {
                global::ASP.passwords_templates_edit_aspx.__PageInspector_BeginRenderTracingMethod.Invoke(null, parameters);
            }
        }
        
        /// <summary>
        /// Closes the span opened by the previous BeginRenderTracing, passing only the writer.
        /// </summary>
        private void __PageInspector_EndRenderTracing(object[] parameters) {
            if ((global::ASP.passwords_templates_edit_aspx.__PageInspector_EndRenderTracingMethod != null)) {
                global::ASP.passwords_templates_edit_aspx.__PageInspector_EndRenderTracingMethod.Invoke(null, parameters);
            }
        }
        
        /// <summary>
        /// Stylesheet link with an app-relative ~ path, which HtmlLink resolves against the
        /// application root when it renders; rel and type go through IAttributeAccessor so they
        /// render as plain attributes.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlLink @__BuildControl__control3() {
            System.Web.UI.HtmlControls.HtmlLink @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlLink();
            @__ctrl.Href = "~/App_Themes/stylesheetv6.css";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("rel", "stylesheet");
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("type", "text/css");
            this.__PageInspector_SetTraceData(new Object[] {@__ctrl,
               null,
               329,
               78,
               false});
            return @__ctrl;
        }
        
        /// <summary>
        /// The two script tags use site-root paths rather than ~ paths, so unlike the stylesheet
        /// link they are not resolved against the application root.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control4() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n<script type=\"text/javascript\" src=\"/App_JScript/cs_library.min.js\"></script>\r\n<script type=\"text/javascript\" src=\"/App_JScript/jquery-1.8.2.min.js\"></script>\r\n    ");
            this.__PageInspector_SetTraceData(new Object[] {@__ctrl,
               null,
               407,
               166,
               true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Plain-text title literal; it is nested inside the title control built by the control5
        /// builder, not added to the head directly.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control6() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("Passwordstate");
            this.__PageInspector_SetTraceData(new Object[] {@__ctrl,
               null,
               580,
               13,
               true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds its text literal first, then adds it as the title's only parsed child.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlTitle @__BuildControl__control5() {
            System.Web.UI.HtmlControls.HtmlTitle @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlTitle();
            System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control6();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            this.__PageInspector_SetTraceData(new Object[] {@__ctrl,
               null,
               573,
               28,
               false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Inline CSS for table.mystyle borders and cell padding and for the alternateRow
        /// background; it renders between the title and the code block.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control7() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n    <style type=\"text/css\">\r\n table.mystyle\r\n{\r\n    border-width: 0 0 1px 1px;\r\n    border-spacing: 0;\r\n    border-collapse: collapse;\r\n    border-style: solid;\r\n    border-color: #ebebeb;\r\n}\r\n\r\n.mystyle td, .mystyle th\r\n{\r\n    margin: 0;\r\n    padding: 4px;\r\n    border-width: 1px 1px 0 0;\r\n    border-style: solid;\r\n    vertical-align: top;\r\n    border-color: #ebebeb;\r\n}\r\n\r\n    .alternateRow {\r\n        background-color: #ebebeb;\r\n    }\r\n</style>\r\n");
            this.__PageInspector_SetTraceData(new Object[] {@__ctrl,
               null,
               601,
               452,
               true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Stores the control in the RadCodeBlock1 field before setting its ID, then registers a
        /// render delegate so the block's output comes from __RenderRadCodeBlock1.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadCodeBlock @__BuildControlRadCodeBlock1() {
            Telerik.Web.UI.RadCodeBlock @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadCodeBlock();
            this.RadCodeBlock1 = @__ctrl;
            @__ctrl.ID = "RadCodeBlock1";
            // With a render delegate set, rendering calls this method in place of rendering the
            // control's child collection.
            @__ctrl.SetRenderMethodDelegate(new System.Web.UI.RenderMethod(this.__RenderRadCodeBlock1));
            this.__PageInspector_SetTraceData(new Object[] {@__ctrl,
               null,
               1053,
               30362,
               false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Writes the client script in order, alternating fixed text with the ClientID values of
        /// page controls, so the script can find elements by their rendered ids. Fixed text comes
        /// either from a resource range (offset, length) or from a string literal. The traced spans
        /// follow on from each other: 1109+315=1424, then 1424+34=1458.
        /// </summary>
        private void __RenderRadCodeBlock1(System.Web.UI.HtmlTextWriter __w, System.Web.UI.Control parameterContainer) {
            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               1109,
               315,
               true});
            // Resource offsets chain, each read starting where the previous one ended: 0+315=315,
            // 315+363=678, 678+492=1170, 1170+777=1947, 1947+314=2261, 2261+25480=27741,
            // 27741+714=28455. Changing one length shifts every later offset.
            this.WriteUTF8ResourceString(__w, 0, 315, true);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               1424,
               34,
               false});
            // ClientID is read at render time, once the control tree is complete, so the id
            // matches the one the control renders.
            __w.Write(this.AuthenticationType.ClientID);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               1458,
               363,
               true});
            this.WriteUTF8ResourceString(__w, 315, 363, true);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               1821,
               39,
               false});
            // AuthenticationPerSession's id is written here and again after the next 492-byte
            // chunk, so two places in the script refer to it.
            __w.Write(this.AuthenticationPerSession.ClientID);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               1860,
               492,
               true});
            this.WriteUTF8ResourceString(__w, 678, 492, true);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               2352,
               39,
               false});
            __w.Write(this.AuthenticationPerSession.ClientID);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               2391,
               777,
               true});
            this.WriteUTF8ResourceString(__w, 1170, 777, true);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               3168,
               43,
               false});
            // The reuse checkbox's id feeds the literal that follows: checked sets
            // PreventPasswordReuse disabled = false, unchecked sets it disabled = true.
            __w.Write(this.PreventPasswordReuseCheckBox.ClientID);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               3211,
               88,
               true});
            __w.Write("\').checked;\r\n\r\n            if (value == true)\r\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               3299,
               35,
               false});
            // Enabled branch target: PreventPasswordReuse when the checkbox is checked.
            __w.Write(this.PreventPasswordReuse.ClientID);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               3334,
               81,
               true});
            __w.Write("\').disabled = false;\r\n            else\r\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               3415,
               35,
               false});
            // Disabled branch target: the same PreventPasswordReuse id in the else branch.
            __w.Write(this.PreventPasswordReuse.ClientID);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               3450,
               126,
               true});
            // Closes the reuse toggle function and opens ResetExpiryDateClicked; the single quotes
            // are escaped in C# and close the getElementById argument started in the previous
            // chunk.
            __w.Write("\').disabled = true;\r\n\r\n        }\r\n\r\n        function ResetExpiryDateClicked() {\r\n            value = document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               3576,
               36,
               false});
            // ExpiryDateResetOption decides the branch: when checked, ResetExpiryDate is enabled
            // and set to '90'; when unchecked it is disabled and set to '0'. Its id is written
            // four times below.
            __w.Write(this.ExpiryDateResetOption.ClientID);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               3612,
               90,
               true});
            __w.Write("\').checked;\r\n\r\n            if (value == true) {\r\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               3702,
               30,
               false});
            __w.Write(this.ResetExpiryDate.ClientID);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               3732,
               63,
               true});
            __w.Write("\').disabled = false;\r\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               3795,
               30,
               false});
            __w.Write(this.ResetExpiryDate.ClientID);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               3825,
               94,
               true});
            // The value '90' goes in as a quoted string, so the field receives text, not a number.
            __w.Write("\').value = \'90\';\r\n            }\r\n            else {\r\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               3919,
               30,
               false});
            __w.Write(this.ResetExpiryDate.ClientID);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               3949,
               62,
               true});
            __w.Write("\').disabled = true;\r\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               4011,
               30,
               false});
            __w.Write(this.ResetExpiryDate.ClientID);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               4041,
               133,
               true});
            // Writes '0' for the unchecked branch, then closes that function and opens
            // SetExpiryDateClicked.
            __w.Write("\').value = \'0\';\r\n            }\r\n        }\r\n\r\n        function SetExpiryDateClicked() {\r\n            value = document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               4174,
               34,
               false});
            // SetExpiryDateOption follows the same pattern for SetExpiryDate: checked gives
            // enabled with '90', unchecked gives disabled with '0'.
            __w.Write(this.SetExpiryDateOption.ClientID);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               4208,
               90,
               true});
            __w.Write("\').checked;\r\n\r\n            if (value == true) {\r\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               4298,
               27,
               false});
            __w.Write(this.SetExpiryDate.ClientID);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               4325,
               64,
               true});
            __w.Write("\').disabled = false;\r\n                 document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               4389,
               27,
               false});
            __w.Write(this.SetExpiryDate.ClientID);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               4416,
               97,
               true});
            __w.Write("\').value = \'90\';\r\n             }\r\n             else {\r\n                 document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               4513,
               27,
               false});
            __w.Write(this.SetExpiryDate.ClientID);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               4540,
               63,
               true});
            __w.Write("\').disabled = true;\r\n                 document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               4603,
               28,
               false});
            __w.Write(this.SetExpiryDate.ClientID);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               4631,
               129,
               true});
            // Opens PreviewPasswordStrengthPolicy; $find with a double-quoted id looks up the
            // ASP.NET AJAX client component of the combo box, not a plain DOM element.
            __w.Write("\').value = \'0\';\r\n             }\r\n        }\r\n\r\n        function PreviewPasswordStrengthPolicy() {\r\n            var combo = $find(\"");
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               4760,
               40,
               false});
            __w.Write(this.PasswordStrengthComboBox.ClientID);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               4800,
               314,
               true});
            this.WriteUTF8ResourceString(__w, 1947, 314, true);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               5114,
               41,
               false});
            // The generator combo box id comes after the 314-byte chunk at offset 1947.
            __w.Write(this.PasswordGeneratorComboBox.ClientID);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               5155,
               25480,
               true});
            // The largest fixed chunk: 25480 bytes from offset 2261, ending at 27741.
            this.WriteUTF8ResourceString(__w, 2261, 25480, true);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               30635,
               43,
               false});
            // Writes the session value's string form straight into the script rather than a
            // control id; it sits between the 25480-byte and 714-byte resource chunks.
            __w.Write(Session["NavigatedFromAdministration"]);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});

            this.__PageInspector_BeginRenderTracing(new Object[] { __w,
               "/Passwordstate6/passwords/templates/edit.aspx",
               30678,
               714,
               true});
            // Final chunk: 714 bytes from 27741, ending at 28455.
            this.WriteUTF8ResourceString(__w, 27741, 714, true);
            this.__PageInspector_EndRenderTracing(new Object[] { __w});
        }
        
        /// <summary>
        /// Creates the head, stores it in the Head1 field, then adds its children in this order:
        /// stylesheet link, script literal, title, style literal, code block. The order of the
        /// AddParsedSubObject calls sets the order they render in.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlHead @__BuildControlHead1() {
            System.Web.UI.HtmlControls.HtmlHead @__ctrl;
            // The constructor argument is the tag name the head renders with.
            @__ctrl = new System.Web.UI.HtmlControls.HtmlHead("head");
            this.Head1 = @__ctrl;
            @__ctrl.ID = "Head1";
            System.Web.UI.HtmlControls.HtmlLink @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control3();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            System.Web.UI.LiteralControl @__ctrl2;
            @__ctrl2 = this.@__BuildControl__control4();
            @__parser.AddParsedSubObject(@__ctrl2);
            System.Web.UI.HtmlControls.HtmlTitle @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control5();
            @__parser.AddParsedSubObject(@__ctrl3);
            System.Web.UI.LiteralControl @__ctrl4;
            @__ctrl4 = this.@__BuildControl__control7();
            @__parser.AddParsedSubObject(@__ctrl4);
            Telerik.Web.UI.RadCodeBlock @__ctrl5;
            @__ctrl5 = this.@__BuildControlRadCodeBlock1();
            @__parser.AddParsedSubObject(@__ctrl5);
            this.__PageInspector_SetTraceData(new Object[] {@__ctrl,
               null,
               293,
               31131,
               false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Opening body literal, a line break and indentation that follow the head.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control8() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n<body>\r\n    ");
            this.__PageInspector_SetTraceData(new Object[] {@__ctrl,
               null,
               31424,
               14,
               true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace-only literal that keeps the markup indentation before the script manager.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control9() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n     ");
            this.__PageInspector_SetTraceData(new Object[] {@__ctrl,
               null,
               31470,
               7,
               true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the script manager, stores it in the RadScriptManager1 field and sets its ID; no
        /// other properties are set here.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadScriptManager @__BuildControlRadScriptManager1() {
            Telerik.Web.UI.RadScriptManager @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadScriptManager();
            this.RadScriptManager1 = @__ctrl;
            @__ctrl.ID = "RadScriptManager1";
            this.__PageInspector_SetTraceData(new Object[] {@__ctrl,
               null,
               31477,
               91,
               false});
            return @__ctrl;
        }
    }
}
