/*
 * Configures Telerik AJAX links for a password page: each AjaxSetting builder names one initiating
 * control in AjaxControlID and fills that setting's UpdatedControls with the controls to redraw
 * when the initiator makes an AJAX request. A setting builder passes its UpdatedControls to a
 * collection-filling method, which calls one small builder per updated control and appends the
 * result in order. Each AjaxUpdatedControl builder returns a new object and reads no page state,
 * so an ID repeated across settings, such as AddAuditLink, becomes a separate entry in each
 * setting.
 */
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using System.DirectoryServices;
using System.Data.SqlClient;
using System.Security.Cryptography;
using Telerik.Web.UI;
using System.Timers;
using System.Net.Mail;
using Path = System.IO.Path;


namespace ASP
{
    [global::System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    public partial class passwords_shared_addpassword_aspx : global::passwords_shared_addpassword {
        
        /// <summary>
        /// Builds the setting started by GenericField8VisibilityButton. Unlike the later per-field
        /// settings, its updated list comes from __BuildControl__control70 rather than from a
        /// filler method in this class. The debugger attribute on this and every other builder
        /// makes the debugger step over these methods as non-user code.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control69() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            global::Telerik.Web.UI.AjaxSetting __parser1 = new global::Telerik.Web.UI.AjaxSetting();
            // This string is matched against a control's ID, so renaming the button on the page
            // means changing this value too.
            __parser1.AjaxControlID = "GenericField8VisibilityButton";

                // The collection is filled before the setting is assigned and returned, so
                // whatever __BuildControl__control70 appends is already in place when the caller
                // gets the setting.
                __BuildControl__control70(__parser1.UpdatedControls);
            __ctrl = __parser1;
            return __ctrl;
        }
        
        /// <summary>
        /// Entry for GenericField8GeneratePasswordButton, which is listed inside its own setting so
        /// that a request from this button also redraws the button itself.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control75() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser2 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser2.ControlID = "GenericField8GeneratePasswordButton";
            // Inline render mode wraps the refreshed control in a span instead of a div, so the
            // redrawn button stays in the line flow next to its neighbours rather than starting a
            // new block.
            __parser2.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            __ctrl = __parser2;
            return __ctrl;
        }
        
        /// <summary>
        /// Entry for GenericField8Password. It is the second item of the field 8 generate setting,
        /// so one click on that button redraws both the button and this box.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control76() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser4 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser4.ControlID = "GenericField8Password";
            // Inline for the same reason as the button entry: the box and its button sit side by
            // side, and a div wrapper would push one onto its own line.
            __parser4.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            __ctrl = __parser4;
            return __ctrl;
        }
        
        /// <summary>
        /// Appends exactly two entries to the given collection, button first (control75) and
        /// password box second (control76); it does not clear the collection beforehand. The order
        /// of the Add calls is the order the entries appear in UpdatedControls.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control74(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {

                // A fresh object per call: nothing is cached, so the entry belongs only to the
                // collection it is added to here.
                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control75();
                __ctrl.Add(__ctrl1);

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control76();
                __ctrl.Add(__ctrl2);
        }
        
        /// <summary>
        /// Setting for GenericField8GeneratePasswordButton. Its method numbers follow the layout
        /// used for every two-entry setting here: setting N, filler N+1, entries N+2 and N+3, so
        /// control73 pairs with filler 74 and entries 75 and 76.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control73() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            global::Telerik.Web.UI.AjaxSetting __parser3 = new global::Telerik.Web.UI.AjaxSetting();
            __parser3.AjaxControlID = "GenericField8GeneratePasswordButton";

                // Same hand-off as the other settings: the filler works on this setting's
                // collection before the setting leaves the method.
                __BuildControl__control74(__parser3.UpdatedControls);
            __ctrl = __parser3;
            return __ctrl;
        }
        
        /// <summary>
        /// Entry for GenericField9VisibilityButton, placed in that button's own setting so the
        /// button is redrawn by its own request.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control79() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser5 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser5.ControlID = "GenericField9VisibilityButton";
            // Inline keeps the redrawn button in a span, matching the other per-field buttons.
            __parser5.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            __ctrl = __parser5;
            return __ctrl;
        }
        
        /// <summary>
        /// Entry for GenericField9Password within the visibility setting. A separate entry with the
        /// same ControlID is built by control84 for the generate setting, so the box appears in two
        /// settings as two distinct objects.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control80() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser7 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser7.ControlID = "GenericField9Password";
            __parser7.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            __ctrl = __parser7;
            return __ctrl;
        }
        
        /// <summary>
        /// Fills the field 9 visibility list with two items in order: the visibility button
        /// (control79), then the password box (control80).
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control78(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control79();
                __ctrl.Add(__ctrl1);

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control80();
                __ctrl.Add(__ctrl2);
        }
        
        /// <summary>
        /// Setting for GenericField9VisibilityButton; following the N to N+3 layout, control77 uses
        /// filler 78 and entries 79 and 80.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control77() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            global::Telerik.Web.UI.AjaxSetting __parser6 = new global::Telerik.Web.UI.AjaxSetting();
            // The ID here and the ControlID in control79 are the same string, which is what makes
            // the initiator redraw itself.
            __parser6.AjaxControlID = "GenericField9VisibilityButton";

                __BuildControl__control78(__parser6.UpdatedControls);
            __ctrl = __parser6;
            return __ctrl;
        }
        
        /// <summary>
        /// Entry for GenericField9GeneratePasswordButton inside its own setting, mirroring the
        /// field 8 generate pair.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control83() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser8 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser8.ControlID = "GenericField9GeneratePasswordButton";
            // Inline render mode, as for all per-field button and password entries.
            __parser8.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            __ctrl = __parser8;
            return __ctrl;
        }
        
        /// <summary>
        /// Second GenericField9Password entry, used by the generate setting. Changing the box's ID
        /// requires editing both this method and control80.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control84() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser10 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser10.ControlID = "GenericField9Password";
            __parser10.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            __ctrl = __parser10;
            return __ctrl;
        }
        
        /// <summary>
        /// Appends the field 9 generate button (control83) then its password box (control84) to the
        /// collection it receives.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control82(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control83();
                __ctrl.Add(__ctrl1);

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control84();
                __ctrl.Add(__ctrl2);
        }
        
        /// <summary>
        /// Setting for GenericField9GeneratePasswordButton; control81 pairs with filler 82 and
        /// entries 83 and 84 under the numbering layout.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control81() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            global::Telerik.Web.UI.AjaxSetting __parser9 = new global::Telerik.Web.UI.AjaxSetting();
            __parser9.AjaxControlID = "GenericField9GeneratePasswordButton";

                // The filler runs against this setting's own UpdatedControls, so the field 9
                // visibility and generate settings never share a list.
                __BuildControl__control82(__parser9.UpdatedControls);
            __ctrl = __parser9;
            return __ctrl;
        }
        
        /// <summary>
        /// Entry for GenericField10VisibilityButton in its own setting, the third repetition of the
        /// per-field pattern after fields 8 and 9.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control87() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser11 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser11.ControlID = "GenericField10VisibilityButton";
            // Inline wrapper keeps the field 10 button in the same line layout as the other
            // fields.
            __parser11.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            __ctrl = __parser11;
            return __ctrl;
        }
        
        /// <summary>
        /// Entry for GenericField10Password under the visibility setting; control92 builds the
        /// matching entry for the generate setting.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control88() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser13 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser13.ControlID = "GenericField10Password";
            __parser13.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            __ctrl = __parser13;
            return __ctrl;
        }
        
        /// <summary>
        /// Adds the field 10 visibility button (control87) and then its password box (control88),
        /// appending without clearing.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control86(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control87();
                __ctrl.Add(__ctrl1);

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control88();
                __ctrl.Add(__ctrl2);
        }
        
        /// <summary>
        /// Setting for GenericField10VisibilityButton; control85 pairs with filler 86 and entries
        /// 87 and 88.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control85() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            global::Telerik.Web.UI.AjaxSetting __parser12 = new global::Telerik.Web.UI.AjaxSetting();
            __parser12.AjaxControlID = "GenericField10VisibilityButton";

                __BuildControl__control86(__parser12.UpdatedControls);
            __ctrl = __parser12;
            return __ctrl;
        }
        
        /// <summary>
        /// Entry for GenericField10GeneratePasswordButton, listed in its own setting so the button
        /// redraws after its request.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control91() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser14 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser14.ControlID = "GenericField10GeneratePasswordButton";
            // Inline, matching the rest of the per-field entries.
            __parser14.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            __ctrl = __parser14;
            return __ctrl;
        }
        
        /// <summary>
        /// Entry for GenericField10Password under the generate setting. Any request from either
        /// field 10 button redraws this box, through this entry or through control88.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control92() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser16 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser16.ControlID = "GenericField10Password";
            __parser16.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            __ctrl = __parser16;
            return __ctrl;
        }
        
        /// <summary>
        /// Appends the field 10 generate button (control91) and then its password box (control92).
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control90(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control91();
                __ctrl.Add(__ctrl1);

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control92();
                __ctrl.Add(__ctrl2);
        }
        
        /// <summary>
        /// Setting for GenericField10GeneratePasswordButton; control89 pairs with filler 90 and
        /// entries 91 and 92, ending the per-field block.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control89() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            global::Telerik.Web.UI.AjaxSetting __parser15 = new global::Telerik.Web.UI.AjaxSetting();
            __parser15.AjaxControlID = "GenericField10GeneratePasswordButton";

                __BuildControl__control90(__parser15.UpdatedControls);
            __ctrl = __parser15;
            return __ctrl;
        }
        
        /// <summary>
        /// Entry for RadAjaxPanel1 with no render mode set, so unlike the per-field entries it
        /// keeps the library default instead of Inline.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control95() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser17 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser17.ControlID = "RadAjaxPanel1";
            __ctrl = __parser17;
            return __ctrl;
        }
        
        /// <summary>
        /// A one-entry list, so the numbering shifts to setting N, filler N+1, entry N+2:
        /// control93, 94 and 95.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control94(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control95();
                __ctrl.Add(__ctrl1);
        }
        
        /// <summary>
        /// Setting for VisibilityButton, which has no GenericField prefix. It refreshes the whole
        /// RadAjaxPanel1, so everything rendered inside that panel is redrawn, not just a single
        /// box.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control93() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            global::Telerik.Web.UI.AjaxSetting __parser18 = new global::Telerik.Web.UI.AjaxSetting();
            __parser18.AjaxControlID = "VisibilityButton";

                // Only one item goes in here, so this request redraws RadAjaxPanel1 alone and not
                // VisibilityButton separately.
                __BuildControl__control94(__parser18.UpdatedControls);
            __ctrl = __parser18;
            return __ctrl;
        }
        
        /// <summary>
        /// Entry for PasswordPanel; inline, so the refreshed panel is wrapped in a span.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control98() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser19 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser19.ControlID = "PasswordPanel";
            __parser19.UpdatePanelRenderMode = global::System.Web.UI.UpdatePanelRenderMode.Inline;
            __ctrl = __parser19;
            return __ctrl;
        }
        
        /// <summary>
        /// Adds the single PasswordPanel entry built by control98.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control97(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control98();
                __ctrl.Add(__ctrl1);
        }
        
        /// <summary>
        /// Setting for GeneratePasswordButton. Unlike the per-field generate buttons, it does not
        /// list itself; it redraws PasswordPanel only.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control96() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            global::Telerik.Web.UI.AjaxSetting __parser20 = new global::Telerik.Web.UI.AjaxSetting();
            __parser20.AjaxControlID = "GeneratePasswordButton";

                __BuildControl__control97(__parser20.UpdatedControls);
            __ctrl = __parser20;
            return __ctrl;
        }
        
        /// <summary>
        /// Entry for AddAuditLink with no render mode, so it takes the library default. This ID is
        /// the target of twelve copy settings, each with its own entry object.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control101() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser21 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser21.ControlID = "AddAuditLink";
            __ctrl = __parser21;
            return __ctrl;
        }
        
        /// <summary>
        /// Adds only AddAuditLink; this is the one copy list without hiddenPasswordField.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control100(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control101();
                __ctrl.Add(__ctrl1);
        }
        
        /// <summary>
        /// Setting for CopyClipboard, the only copy button whose request redraws AddAuditLink
        /// alone.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control99() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            global::Telerik.Web.UI.AjaxSetting __parser22 = new global::Telerik.Web.UI.AjaxSetting();
            __parser22.AjaxControlID = "CopyClipboard";

                __BuildControl__control100(__parser22.UpdatedControls);
            __ctrl = __parser22;
            return __ctrl;
        }
        
        /// <summary>
        /// AddAuditLink entry for CopyClipboard2, built fresh so it is not the control101 object.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control104() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser23 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser23.ControlID = "AddAuditLink";
            __ctrl = __parser23;
            return __ctrl;
        }
        
        /// <summary>
        /// Entry for hiddenPasswordField with the default render mode. From CopyClipboard2 through
        /// CopyClipboard12, every copy setting lists this field second.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control105() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser25 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser25.ControlID = "hiddenPasswordField";
            __ctrl = __parser25;
            return __ctrl;
        }
        
        /// <summary>
        /// Appends AddAuditLink (control104) and then hiddenPasswordField (control105); the order
        /// of these two Add calls fixes their order in the list.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control103(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control104();
                __ctrl.Add(__ctrl1);

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control105();
                __ctrl.Add(__ctrl2);
        }
        
        /// <summary>
        /// Setting for CopyClipboard2, the first copy button that also redraws hiddenPasswordField;
        /// control102 pairs with filler 103 and entries 104 and 105.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control102() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            global::Telerik.Web.UI.AjaxSetting __parser24 = new global::Telerik.Web.UI.AjaxSetting();
            __parser24.AjaxControlID = "CopyClipboard2";

                // After this call CopyClipboard2 has two updated controls, one more than
                // CopyClipboard.
                __BuildControl__control103(__parser24.UpdatedControls);
            __ctrl = __parser24;
            return __ctrl;
        }
        
        /// <summary>
        /// AddAuditLink entry for CopyClipboard3.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control108() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser26 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser26.ControlID = "AddAuditLink";
            __ctrl = __parser26;
            return __ctrl;
        }
        
        /// <summary>
        /// hiddenPasswordField entry for CopyClipboard3. Renaming that field means editing all
        /// eleven methods that set this ControlID.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control109() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser28 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser28.ControlID = "hiddenPasswordField";
            __ctrl = __parser28;
            return __ctrl;
        }
        
        /// <summary>
        /// Adds the CopyClipboard3 pair: audit link first, hidden field second.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control107(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control108();
                __ctrl.Add(__ctrl1);

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control109();
                __ctrl.Add(__ctrl2);
        }
        
        /// <summary>
        /// Setting for CopyClipboard3; control106 uses filler 107 and entries 108 and 109.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control106() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            global::Telerik.Web.UI.AjaxSetting __parser27 = new global::Telerik.Web.UI.AjaxSetting();
            __parser27.AjaxControlID = "CopyClipboard3";

                __BuildControl__control107(__parser27.UpdatedControls);
            __ctrl = __parser27;
            return __ctrl;
        }
        
        /// <summary>
        /// AddAuditLink entry for CopyClipboard4.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control112() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser29 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser29.ControlID = "AddAuditLink";
            __ctrl = __parser29;
            return __ctrl;
        }
        
        /// <summary>
        /// hiddenPasswordField entry for CopyClipboard4.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control113() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser31 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser31.ControlID = "hiddenPasswordField";
            __ctrl = __parser31;
            return __ctrl;
        }
        
        /// <summary>
        /// Appends control112 and then control113 to the CopyClipboard4 list.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control111(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control112();
                __ctrl.Add(__ctrl1);

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control113();
                __ctrl.Add(__ctrl2);
        }
        
        /// <summary>
        /// Setting for CopyClipboard4, with filler 111 and entries 112 and 113.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control110() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            global::Telerik.Web.UI.AjaxSetting __parser30 = new global::Telerik.Web.UI.AjaxSetting();
            __parser30.AjaxControlID = "CopyClipboard4";

                __BuildControl__control111(__parser30.UpdatedControls);
            __ctrl = __parser30;
            return __ctrl;
        }
        
        /// <summary>
        /// AddAuditLink entry for CopyClipboard5.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control116() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser32 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser32.ControlID = "AddAuditLink";
            __ctrl = __parser32;
            return __ctrl;
        }
        
        /// <summary>
        /// hiddenPasswordField entry for CopyClipboard5.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control117() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser34 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser34.ControlID = "hiddenPasswordField";
            __ctrl = __parser34;
            return __ctrl;
        }
        
        /// <summary>
        /// A request from CopyClipboard5 therefore redraws two controls: AddAuditLink from
        /// control116, then hiddenPasswordField from control117.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control115(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control116();
                __ctrl.Add(__ctrl1);

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control117();
                __ctrl.Add(__ctrl2);
        }
        
        /// <summary>
        /// Setting for CopyClipboard5, with filler 115 and entries 116 and 117.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control114() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            global::Telerik.Web.UI.AjaxSetting __parser33 = new global::Telerik.Web.UI.AjaxSetting();
            __parser33.AjaxControlID = "CopyClipboard5";

                __BuildControl__control115(__parser33.UpdatedControls);
            __ctrl = __parser33;
            return __ctrl;
        }
        
        /// <summary>
        /// AddAuditLink entry for CopyClipboard6.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control120() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser35 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser35.ControlID = "AddAuditLink";
            __ctrl = __parser35;
            return __ctrl;
        }
        
        /// <summary>
        /// hiddenPasswordField entry for CopyClipboard6.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control121() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser37 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser37.ControlID = "hiddenPasswordField";
            __ctrl = __parser37;
            return __ctrl;
        }
        
        /// <summary>
        /// Adds the CopyClipboard6 pair, control120 then control121.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control119(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control120();
                __ctrl.Add(__ctrl1);

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control121();
                __ctrl.Add(__ctrl2);
        }
        
        /// <summary>
        /// Setting for CopyClipboard6, with filler 119 and entries 120 and 121.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control118() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            global::Telerik.Web.UI.AjaxSetting __parser36 = new global::Telerik.Web.UI.AjaxSetting();
            __parser36.AjaxControlID = "CopyClipboard6";

                __BuildControl__control119(__parser36.UpdatedControls);
            __ctrl = __parser36;
            return __ctrl;
        }
        
        /// <summary>
        /// AddAuditLink entry for CopyClipboard7.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control124() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser38 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser38.ControlID = "AddAuditLink";
            __ctrl = __parser38;
            return __ctrl;
        }
        
        /// <summary>
        /// hiddenPasswordField entry for CopyClipboard7.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control125() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser40 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser40.ControlID = "hiddenPasswordField";
            __ctrl = __parser40;
            return __ctrl;
        }
        
        /// <summary>
        /// Appends the CopyClipboard7 pair in the usual order, audit link then hidden field.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control123(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control124();
                __ctrl.Add(__ctrl1);

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control125();
                __ctrl.Add(__ctrl2);
        }
        
        /// <summary>
        /// Setting for CopyClipboard7; worked through the layout, setting 122 gives filler 123 and
        /// entries 124 and 125, which matches the calls below.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control122() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            global::Telerik.Web.UI.AjaxSetting __parser39 = new global::Telerik.Web.UI.AjaxSetting();
            __parser39.AjaxControlID = "CopyClipboard7";

                __BuildControl__control123(__parser39.UpdatedControls);
            __ctrl = __parser39;
            return __ctrl;
        }
        
        /// <summary>
        /// AddAuditLink entry for CopyClipboard8.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control128() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser41 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser41.ControlID = "AddAuditLink";
            __ctrl = __parser41;
            return __ctrl;
        }
        
        /// <summary>
        /// hiddenPasswordField entry for CopyClipboard8.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control129() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser43 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser43.ControlID = "hiddenPasswordField";
            __ctrl = __parser43;
            return __ctrl;
        }
        
        /// <summary>
        /// Adds control128 then control129 to the CopyClipboard8 list.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control127(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control128();
                __ctrl.Add(__ctrl1);

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control129();
                __ctrl.Add(__ctrl2);
        }
        
        /// <summary>
        /// Setting for CopyClipboard8, with filler 127 and entries 128 and 129.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control126() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            global::Telerik.Web.UI.AjaxSetting __parser42 = new global::Telerik.Web.UI.AjaxSetting();
            __parser42.AjaxControlID = "CopyClipboard8";

                __BuildControl__control127(__parser42.UpdatedControls);
            __ctrl = __parser42;
            return __ctrl;
        }
        
        /// <summary>
        /// AddAuditLink entry for CopyClipboard9.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control132() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser44 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser44.ControlID = "AddAuditLink";
            __ctrl = __parser44;
            return __ctrl;
        }
        
        /// <summary>
        /// hiddenPasswordField entry for CopyClipboard9.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control133() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser46 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser46.ControlID = "hiddenPasswordField";
            __ctrl = __parser46;
            return __ctrl;
        }
        
        /// <summary>
        /// Appends the CopyClipboard9 pair, control132 then control133.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control131(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control132();
                __ctrl.Add(__ctrl1);

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control133();
                __ctrl.Add(__ctrl2);
        }
        
        /// <summary>
        /// Setting for CopyClipboard9, with filler 131 and entries 132 and 133.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control130() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            global::Telerik.Web.UI.AjaxSetting __parser45 = new global::Telerik.Web.UI.AjaxSetting();
            __parser45.AjaxControlID = "CopyClipboard9";

                __BuildControl__control131(__parser45.UpdatedControls);
            __ctrl = __parser45;
            return __ctrl;
        }
        
        /// <summary>
        /// AddAuditLink entry for CopyClipboard10.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control136() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser47 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser47.ControlID = "AddAuditLink";
            __ctrl = __parser47;
            return __ctrl;
        }
        
        /// <summary>
        /// hiddenPasswordField entry for CopyClipboard10.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control137() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser49 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser49.ControlID = "hiddenPasswordField";
            __ctrl = __parser49;
            return __ctrl;
        }
        
        /// <summary>
        /// Adds the CopyClipboard10 pair, audit link first.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control135(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control136();
                __ctrl.Add(__ctrl1);

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control137();
                __ctrl.Add(__ctrl2);
        }
        
        /// <summary>
        /// Setting for CopyClipboard10, with filler 135 and entries 136 and 137.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control134() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            global::Telerik.Web.UI.AjaxSetting __parser48 = new global::Telerik.Web.UI.AjaxSetting();
            __parser48.AjaxControlID = "CopyClipboard10";

                __BuildControl__control135(__parser48.UpdatedControls);
            __ctrl = __parser48;
            return __ctrl;
        }
        
        /// <summary>
        /// AddAuditLink entry for CopyClipboard11.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control140() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser50 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser50.ControlID = "AddAuditLink";
            __ctrl = __parser50;
            return __ctrl;
        }
        
        /// <summary>
        /// hiddenPasswordField entry for CopyClipboard11.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control141() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser52 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser52.ControlID = "hiddenPasswordField";
            __ctrl = __parser52;
            return __ctrl;
        }
        
        /// <summary>
        /// Appends control140 then control141 to the CopyClipboard11 list.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control139(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control140();
                __ctrl.Add(__ctrl1);

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control141();
                __ctrl.Add(__ctrl2);
        }
        
        /// <summary>
        /// Setting for CopyClipboard11, with filler 139 and entries 140 and 141.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control138() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            global::Telerik.Web.UI.AjaxSetting __parser51 = new global::Telerik.Web.UI.AjaxSetting();
            __parser51.AjaxControlID = "CopyClipboard11";

                __BuildControl__control139(__parser51.UpdatedControls);
            __ctrl = __parser51;
            return __ctrl;
        }
        
        /// <summary>
        /// AddAuditLink entry for CopyClipboard12, the last of the twelve separate AddAuditLink
        /// entries.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control144() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser53 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser53.ControlID = "AddAuditLink";
            __ctrl = __parser53;
            return __ctrl;
        }
        
        /// <summary>
        /// hiddenPasswordField entry for CopyClipboard12, the eleventh and last entry targeting
        /// that field.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control145() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            global::Telerik.Web.UI.AjaxUpdatedControl __parser55 = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __parser55.ControlID = "hiddenPasswordField";
            __ctrl = __parser55;
            return __ctrl;
        }
        
        /// <summary>
        /// Adds the CopyClipboard12 pair, control144 then control145.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control143(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1 = this.__BuildControl__control144();
                __ctrl.Add(__ctrl1);

                global::Telerik.Web.UI.AjaxUpdatedControl __ctrl2 = this.__BuildControl__control145();
                __ctrl.Add(__ctrl2);
        }
        
        /// <summary>
        /// Setting for CopyClipboard12; setting 142 gives filler 143 and entries 144 and 145.
        /// Adding a CopyClipboard13 would mean a new setting, filler and two entry builders on the
        /// same pattern.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control142() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            global::Telerik.Web.UI.AjaxSetting __parser54 = new global::Telerik.Web.UI.AjaxSetting();
            __parser54.AjaxControlID = "CopyClipboard12";

                __BuildControl__control143(__parser54.UpdatedControls);
            __ctrl = __parser54;
            return __ctrl;
        }
    }
}
