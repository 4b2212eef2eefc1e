/*
 * Builds part of the control tree for a settings page out of ASP.NET Web Forms and Telerik
 * controls: list items, radio button lists, literal HTML blocks, a RadPageView tab and
 * RadComboBoxItem entries for text code pages. Every builder creates a fresh object, sets its
 * properties and returns it. A parent builder then appends the results in a fixed sequence,
 * through AddParsedSubObject for the tab or ListItemCollection.Add for radio lists. Named controls
 * are stored in fields of the page class as soon as they exist, so the page's other code works on
 * the same instances that sit in the tree. The order of the append calls is the order in which
 * content renders, so reordering calls reorders the page.
 */
namespace ASP {
    
    
    public partial class admin_systemsettings_default_aspx : global::admin_systemsettings_default {
        
        /// <summary>
        /// Creates the choice with Value "False" and label "Text Hyperlink" for the
        /// ShowIconForURLFields list; it sets no Selected flag, so nothing here makes it start
        /// checked. Like every builder here, it carries DebuggerNonUserCodeAttribute, so a debugger
        /// running with Just My Code steps over it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem @__BuildControl__control145() {
            
            #line 197 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            // A new item is made on every call, so no ListItem instance is ever shared between two
            // lists.
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            
            #line default
            #line hidden
            
            #line 197 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.WebControls.ListItem)(@__ctrl)).Value = "False";
            
            #line default
            #line hidden
            
            #line 197 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.WebControls.ListItem)(@__ctrl)).Text = "Text Hyperlink";
            
            #line default
            #line hidden
            // The caller, __BuildControl__control143, appends this item second, giving it index 1
            // in the list.
            return @__ctrl;
        }
        
        /// <summary>
        /// Fills the Items collection it is handed rather than making a new one, so the radio list
        /// keeps ownership of its own collection. Items are appended in call order, which is also
        /// the order the buttons render: index 0 comes from __BuildControl__control144 and index 1
        /// from __BuildControl__control145. Swapping the two calls swaps the buttons on screen and
        /// changes which item any index-based lookup finds.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control143(global::System.Web.UI.WebControls.ListItemCollection @__ctrl) {
            
            #line 196 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.ListItem @__ctrl0 = this.@__BuildControl__control144();
            
            #line default
            #line hidden
            // ListItemCollection.Add neither sorts nor checks for a repeated Value, so the
            // position and uniqueness of each item rest entirely on these calls.
            @__ctrl.Add(@__ctrl0);
            
            #line 197 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.ListItem @__ctrl1 = this.@__BuildControl__control145();
            
            #line default
            #line hidden
            @__ctrl.Add(@__ctrl1);
        }
        
        /// <summary>
        /// Creates the ShowIconForURLFields radio list in a fixed sequence: publish it in the page
        /// field, apply the skin, set ID and layout, then fill its items and record trace data.
        /// __BuildControlMiscellaneousPage calls it once and adds the result as a child of the tab.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.RadioButtonList @__BuildControlShowIconForURLFields() {
            
            #line 192 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RadioButtonList @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.RadioButtonList();
            
            #line default
            #line hidden
            
            #line 192 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            // Assigning the field before anything else means the page's own code and the control
            // tree refer to one and the same instance; without this line the field would not point
            // at the list that is actually rendered and posted back.
            this.ShowIconForURLFields = @__ctrl;
            
            #line default
            #line hidden
            
            #line 192 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 192 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ID = "ShowIconForURLFields";
            
            #line default
            #line hidden
            
            #line 192 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            // ApplyStyleSheetSkin runs before the explicit settings, so any skin values act as
            // defaults that the settings made here override. Horizontal lays the radio buttons out
            // side by side instead of stacking them.
            @__ctrl.RepeatDirection = global::System.Web.UI.WebControls.RepeatDirection.Horizontal;
            
            #line default
            #line hidden
            
            #line 196 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            // The list's own Items collection is passed in, so the helper adds the two ListItems
            // straight into this control; this has to come after the constructor, since that
            // collection only exists once the list does.
            this.@__BuildControl__control143(@__ctrl.Items);
            
            #line default
            #line hidden
            
            #line 192 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
 // The finished list, with its items in place, is handed to __PageInspector_SetTraceData along
 // with fixed numeric and boolean arguments just before it is returned.
 __PageInspector_SetTraceData(
 @__ctrl, null, 35202, 300, 
false
); 
            // Returned to __BuildControlMiscellaneousPage, which places it after one literal block
            // and before the closing block from __BuildControl__control146.
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds a static markup fragment of two line breaks and a closing div tag. LiteralControl
        /// writes its text without encoding, so these tags reach the browser as real markup; the
        /// div this closes must be opened by content placed before it, and the two have to stay
        /// paired.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control146() {
            
            #line 203 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl;
            // The verbatim string keeps its newlines and indentation exactly as written; they are
            // emitted too, but between tags the browser collapses them, so they only change the
            // page source.
            @__ctrl = new global::System.Web.UI.LiteralControl(@"

                    <br /><br />     

                </div>
                ");
            
            #line default
            #line hidden
            
            #line 203 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
 // Trace data for literal blocks is recorded with true as the last argument, whereas the input
 // controls and combo items in this file pass false.
 __PageInspector_SetTraceData(
 @__ctrl, null, 35502, 85, 
true
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Assembles the MiscellaneousPage tab view. After it is stored in its page field and given
        /// its skin and ID, one builder is called per child and each result is appended with
        /// AddParsedSubObject, alternating literal markup with input controls. The call order is
        /// the render order inside the tab, so moving a pair of calls moves that setting on screen.
        /// A builder that stores its result in a page field, as __BuildControlShowIconForURLFields
        /// does, should run only once, or the field moves to the newer copy.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadPageView @__BuildControlMiscellaneousPage() {
            
            #line 74 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadPageView();
            
            #line default
            #line hidden
            
            #line 74 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            // Stored before any child is added, so the page field already names the container that
            // ends up holding every control built below.
            this.MiscellaneousPage = @__ctrl;
            
            #line default
            #line hidden
            
            #line 74 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 74 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ID = "MiscellaneousPage";
            
            #line default
            #line hidden
            
            #line 75 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            // The first child is static markup from __BuildControl__control44; the literal blocks
            // carry the text and layout tags between the inputs, so each should stay next to the
            // control that its text introduces.
            global::System.Web.UI.LiteralControl @__ctrl0 = this.@__BuildControl__control44();
            
            #line default
            #line hidden
            // Each AddParsedSubObject call appends one child after those already present, so the
            // sequence of these calls fixes the order of the tab's children.
            @__ctrl.AddParsedSubObject(@__ctrl0);
            
            #line 115 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            // The locale choice is a Telerik RadComboBox whose own builder sets it up; here it is
            // only appended as the next child after the opening markup.
            global::Telerik.Web.UI.RadComboBox @__ctrl9 = this.@__BuildControlLocaleComboBox();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl9);
            
            #line 120 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl25 = this.@__BuildControl__control45();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl25);
            
            #line 128 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            // InactivityTimeout is a plain TextBox, so its value arrives as a string; nothing in
            // this builder limits it to digits or to a range.
            global::System.Web.UI.WebControls.TextBox @__ctrl29 = this.@__BuildControlInactivityTimeout();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl29);
            
            #line 130 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl30 = this.@__BuildControl__control46();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl30);
            
            #line 136 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            // The hour and minute combo boxes are separate children with the markup of
            // __BuildControl__control72 between them, so that literal is what appears between the
            // two choices.
            global::Telerik.Web.UI.RadComboBox @__ctrl37 = this.@__BuildControlHourRadComboBox();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl37);
            
            #line 137 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl38 = this.@__BuildControl__control72();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl38);
            
            #line 148 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBox @__ctrl39 = this.@__BuildControlMinuteRadComboBox();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl39);
            
            #line 151 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl40 = this.@__BuildControl__control86();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl40);
            
            #line 155 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            // SiteURL is another free-text TextBox; as with the timeout box, its content is not
            // checked in this builder.
            global::System.Web.UI.WebControls.TextBox @__ctrl41 = this.@__BuildControlSiteURL();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl41);
            
            #line 156 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl42 = this.@__BuildControl__control87();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl42);
            
            #line 158 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            // ForceSSL is a RadioButtonList, so at most one of its options can be chosen at a
            // time, in contrast to the check box lists appended later in this tab.
            global::System.Web.UI.WebControls.RadioButtonList @__ctrl43 = this.@__BuildControlForceSSL();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl43);
            
            #line 163 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl48 = this.@__BuildControl__control91();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl48);
            
            #line 168 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            // ShowRecentActivityGridTo is a CheckBoxList, so any number of its options, none
            // included, can be ticked at once.
            global::System.Web.UI.WebControls.CheckBoxList @__ctrl53 = this.@__BuildControlShowRecentActivityGridTo();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl53);
            
            #line 173 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl58 = this.@__BuildControl__control98();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl58);
            
            #line 175 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBox @__ctrl59 = this.@__BuildControlUserActions1();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl59);
            
            #line 175 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl60 = this.@__BuildControl__control120();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl60);
            
            #line 189 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.Image @__ctrl77 = this.@__BuildControlImage1();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl77);
            
            #line 191 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl78 = this.@__BuildControl__control121();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl78);
            
            #line 192 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            // UseRegExMatchingBadPasswords, AllowAuditPurging, AllowMultiplePermissions and
            // AllowViewPasswordListPermissions are all RadioButtonLists appended with a literal
            // between each pair, so every option gets its own label block.
            global::System.Web.UI.WebControls.RadioButtonList @__ctrl79 = this.@__BuildControlUseRegExMatchingBadPasswords();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl79);
            
            #line 194 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl80 = this.@__BuildControl__control125();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl80);
            
            #line 196 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RadioButtonList @__ctrl81 = this.@__BuildControlAllowAuditPurging();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl81);
            
            #line 199 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl82 = this.@__BuildControl__control129();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl82);
            
            #line 201 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            // HideFieldsRequestAccess is the second CheckBoxList in the tab, allowing several of
            // its options to be ticked together.
            global::System.Web.UI.WebControls.CheckBoxList @__ctrl83 = this.@__BuildControlHideFieldsRequestAccess();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl83);
            
            #line 204 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl84 = this.@__BuildControl__control134();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl84);
            
            #line 206 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RadioButtonList @__ctrl85 = this.@__BuildControlAllowMultiplePermissions();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl85);
            
            #line 209 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl86 = this.@__BuildControl__control138();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl86);
            
            #line 211 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RadioButtonList @__ctrl87 = this.@__BuildControlAllowViewPasswordListPermissions();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl87);
            
            #line 213 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl88 = this.@__BuildControl__control142();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl88);
            
            #line 215 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            // Calls __BuildControlShowIconForURLFields, which also writes the ShowIconForURLFields
            // page field; a second call anywhere would build another list and repoint that field,
            // leaving the copy added here unreachable through it.
            global::System.Web.UI.WebControls.RadioButtonList @__ctrl89 = this.@__BuildControlShowIconForURLFields();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl89);
            
            #line 217 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            // The closing literal, with its closing div tag, is appended last so that tag follows
            // every control added above.
            global::System.Web.UI.LiteralControl @__ctrl90 = this.@__BuildControl__control146();
            
            #line default
            #line hidden
            @__ctrl.AddParsedSubObject(@__ctrl90);
            
            #line 74 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
 // Trace data for the tab view is recorded only after all its children are in place.
 __PageInspector_SetTraceData(
 @__ctrl, null, 21545, 14064, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Emits two HTML comments marking where one tab's markup ends and the next begins;
        /// browsers display nothing from them, though they stay visible in the page source.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control147() {
            
            #line 220 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl;
            // The comment text passes through unchanged, so editing it affects only what appears
            // in the source view.
            @__ctrl = new global::System.Web.UI.LiteralControl(@"
                <!-- End of Miscellaneous Tab -->


                <!-- Beginning of Password List Options Tab -->
                ");
            
            #line default
            #line hidden
            
            #line 220 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
 __PageInspector_SetTraceData(
 @__ctrl, null, 35609, 138, 
true
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Opens the Password List Options content with a padded div, an introductory sentence and
        /// the bold prompt for the export option, ending with a non-breaking space before the
        /// control that follows.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control148() {
            
            #line 225 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl;
            // Doubled quotes inside the verbatim string yield single quote characters, so the
            // output carries the attribute style="padding: 10px;".
            @__ctrl = new global::System.Web.UI.LiteralControl(@"

                    <div style=""padding: 10px;"">
                        Please select appropriate options for how Password Lists are used in Passwordstate.<br /><br /><br />

                        <strong>Allow users to export details from their private Password Lists:</strong>&nbsp;
                        ");
            
            #line default
            #line hidden
            
            #line 225 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
 __PageInspector_SetTraceData(
 @__ctrl, null, 35812, 320, 
true
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the "Yes" choice with Value "True" and Selected set to true, so it is the
        /// checked option when the list is first rendered unless the selection is changed
        /// afterwards.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem @__BuildControl__control150() {
            
            #line 241 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            
            #line default
            #line hidden
            
            #line 241 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.WebControls.ListItem)(@__ctrl)).Value = "True";
            
            #line default
            #line hidden
            
            #line 241 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.WebControls.ListItem)(@__ctrl)).Selected = true;
            
            #line default
            #line hidden
            
            #line 241 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.WebControls.ListItem)(@__ctrl)).Text = "Yes";
            
            #line default
            #line hidden
            // __BuildControl__control149 adds this item first, so the preselected choice sits at
            // index 0.
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the "No" choice with Value "False" and no Selected flag. The two Values are
        /// spelled exactly as Boolean.ToString produces them, "True" and "False", so bool.Parse on
        /// the selected Value accepts either one.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem @__BuildControl__control151() {
            
            #line 242 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            
            #line default
            #line hidden
            
            #line 242 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.WebControls.ListItem)(@__ctrl)).Value = "False";
            
            #line default
            #line hidden
            
            #line 242 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.WebControls.ListItem)(@__ctrl)).Text = "No";
            
            #line default
            #line hidden
            return @__ctrl;
        }
        
        /// <summary>
        /// Appends Yes then No to the export list's collection; only the first sets Selected, so
        /// the list starts with a single checked button.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control149(global::System.Web.UI.WebControls.ListItemCollection @__ctrl) {
            
            #line 238 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.ListItem @__ctrl0 = this.@__BuildControl__control150();
            
            #line default
            #line hidden
            @__ctrl.Add(@__ctrl0);
            
            #line 240 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.ListItem @__ctrl1 = this.@__BuildControl__control151();
            
            #line default
            #line hidden
            @__ctrl.Add(@__ctrl1);
        }
        
        /// <summary>
        /// Builds the ExportPrivatePasswordLists radio list in the same sequence as the
        /// ShowIconForURLFields list: field, skin, ID, horizontal layout, items, trace data.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.RadioButtonList @__BuildControlExportPrivatePasswordLists() {
            
            #line 234 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RadioButtonList @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.RadioButtonList();
            
            #line default
            #line hidden
            
            #line 234 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            // Storing it in the page field before configuration keeps the page's code and the
            // rendered tree on one instance; each call to this builder replaces whatever the field
            // held before.
            this.ExportPrivatePasswordLists = @__ctrl;
            
            #line default
            #line hidden
            
            #line 234 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 234 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ID = "ExportPrivatePasswordLists";
            
            #line default
            #line hidden
            
            #line 234 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            // Horizontal layout puts Yes and No next to each other after the prompt text.
            @__ctrl.RepeatDirection = global::System.Web.UI.WebControls.RepeatDirection.Horizontal;
            
            #line default
            #line hidden
            
            #line 238 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            // The helper receives this list's live Items collection, so the Yes and No items are
            // added directly into it.
            this.@__BuildControl__control149(@__ctrl.Items);
            
            #line default
            #line hidden
            
            #line 234 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
 __PageInspector_SetTraceData(
 @__ctrl, null, 36132, 311, 
false
); 
            // The list, now holding Yes (selected) and No, goes back to the caller ready to be
            // appended.
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds spacing after the export option and the bold prompt for the code page choice; the
        /// trailing line break makes the control that follows start on its own line under the
        /// label.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control152() {
            
            #line 245 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl(@"

                        <br /><br />

                        <strong>Select which Code Page to use when Importing or Exporting data:</strong>&nbsp;
                        <br />
                        ");
            
            #line default
            #line hidden
            
            #line 245 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
 __PageInspector_SetTraceData(
 @__ctrl, null, 36443, 212, 
true
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the first code page entry. Its Value "0" sets it apart from the named entries,
        /// whose Values are encoding names, and its Text links it to the web server's default code
        /// page; unlike the named entries it has no ToolTip.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control154() {
            
            #line 260 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            // ApplyStyleSheetSkin runs first so the Text and Value set next take precedence over
            // anything a skin provides.
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 260 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 260 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Use Web Server Default Code Page";
            
            #line default
            #line hidden
            
            #line 260 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "0";
            
            #line default
            #line hidden
 // Each combo item, like the controls above, goes through __PageInspector_SetTraceData once its
 // properties are set and just before it is returned.
 __PageInspector_SetTraceData(
 @__ctrl, null, 36848, 77, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds a separator entry: IsSeparator is set and neither Value nor ToolTip is assigned,
        /// so this item divides the list visually instead of standing for a code page.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control155() {
            
            #line 261 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            // The separator also receives the skin, so it is styled the same way as the entries
            // around it.
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 261 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 261 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "";
            
            #line default
            #line hidden
            
            #line 261 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).IsSeparator = true;
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 36938, 54, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// From here on every named entry follows one pattern: skin, display Text, a Value holding
        /// the encoding name, and a ToolTip made of "CodePage = " followed by that same Value.
        /// Nothing derives the ToolTip from the Value, so editing one entry means changing both
        /// strings together. The numbered builders also follow the alphabetical order of their
        /// Text, starting with the "864" label since digits sort before letters.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control156() {
            
            #line 262 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 262 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 262 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Arabic (864)";
            
            #line default
            #line hidden
            
            #line 262 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "IBM864";
            
            #line default
            #line hidden
            
            #line 262 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).ToolTip = "CodePage = IBM864";
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 37026, 90, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Arabic (ASMO 708): the Text writes the name with a space, while Value "ASMO-708" and the
        /// ToolTip use a hyphen.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control157() {
            
            #line 263 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 263 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 263 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Arabic (ASMO 708)";
            
            #line default
            #line hidden
            
            #line 263 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "ASMO-708";
            
            #line default
            #line hidden
            
            #line 263 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).ToolTip = "CodePage = ASMO-708";
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 37150, 99, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Arabic (DOS) maps to Value "DOS-720"; the number appears only in Value and ToolTip, not
        /// in the visible label.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control158() {
            
            #line 264 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 264 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 264 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Arabic (DOS)";
            
            #line default
            #line hidden
            
            #line 264 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "DOS-720";
            
            #line default
            #line hidden
            
            #line 264 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).ToolTip = "CodePage = DOS-720";
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 37283, 92, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Arabic (ISO) uses the lower-case Value "iso-8859-6"; every ISO entry here uses this
        /// lower-case iso-8859 form.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control159() {
            
            #line 265 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 265 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 265 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Arabic (ISO)";
            
            #line default
            #line hidden
            
            #line 265 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "iso-8859-6";
            
            #line default
            #line hidden
            
            #line 265 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).ToolTip = "CodePage = iso-8859-6";
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 37409, 98, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Arabic (Mac) maps to "x-mac-arabic", one of several entries whose Value begins with
        /// "x-".
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control160() {
            
            #line 266 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 266 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 266 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Arabic (Mac)";
            
            #line default
            #line hidden
            
            #line 266 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "x-mac-arabic";
            
            #line default
            #line hidden
            
            #line 266 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).ToolTip = "CodePage = x-mac-arabic";
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 37541, 102, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Arabic (Windows) maps to "windows-1256" and is the last Arabic entry, so the next
        /// builder starts the Baltic group.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control161() {
            
            #line 267 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 267 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 267 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Arabic (Windows)";
            
            #line default
            #line hidden
            
            #line 267 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "windows-1256";
            
            #line default
            #line hidden
            
            #line 267 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).ToolTip = "CodePage = windows-1256";
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 37677, 106, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Baltic (DOS) uses lower-case "ibm775", while the Arabic (864) entry uses upper-case
        /// "IBM864"; Values are not case-normalized anywhere in this file.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control162() {
            
            #line 268 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 268 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 268 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Baltic (DOS)";
            
            #line default
            #line hidden
            
            #line 268 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "ibm775";
            
            #line default
            #line hidden
            
            #line 268 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).ToolTip = "CodePage = ibm775";
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 37817, 90, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Baltic (ISO) maps to "iso-8859-4"; its ToolTip repeats that Value exactly.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control163() {
            
            #line 269 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 269 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 269 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Baltic (ISO)";
            
            #line default
            #line hidden
            
            #line 269 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "iso-8859-4";
            
            #line default
            #line hidden
            
            #line 269 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).ToolTip = "CodePage = iso-8859-4";
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 37941, 98, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Baltic (Windows) maps to "windows-1257" and closes the Baltic group of three entries
        /// (DOS, ISO, Windows), which has no Mac variant.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control164() {
            
            #line 270 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 270 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 270 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Baltic (Windows)";
            
            #line default
            #line hidden
            
            #line 270 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "windows-1257";
            
            #line default
            #line hidden
            
            #line 270 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).ToolTip = "CodePage = windows-1257";
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 38073, 106, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Central European (DOS) maps to lower-case "ibm852", matching the case style of the
        /// Baltic DOS entry.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control165() {
            
            #line 271 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 271 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 271 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Central European (DOS)";
            
            #line default
            #line hidden
            
            #line 271 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "ibm852";
            
            #line default
            #line hidden
            
            #line 271 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).ToolTip = "CodePage = ibm852";
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 38213, 100, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Central European (ISO) maps to "iso-8859-2", following the same Text, Value and ToolTip
        /// pattern as the other ISO entries.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control166() {
            
            #line 272 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 272 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 272 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Central European (ISO)";
            
            #line default
            #line hidden
            
            #line 272 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "iso-8859-2";
            
            #line default
            #line hidden
            
            #line 272 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).ToolTip = "CodePage = iso-8859-2";
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 38347, 108, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Central European (Mac) maps to "x-mac-ce"; the label spells out the region while the
        /// Value abbreviates it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control167() {
            
            #line 273 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 273 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 273 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Central European (Mac)";
            
            #line default
            #line hidden
            
            #line 273 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "x-mac-ce";
            
            #line default
            #line hidden
            
            #line 273 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).ToolTip = "CodePage = x-mac-ce";
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 38489, 104, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Central European (Windows) maps to "windows-1250" and ends that group of four entries.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control168() {
            
            #line 274 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 274 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 274 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Central European (Windows)";
            
            #line default
            #line hidden
            
            #line 274 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "windows-1250";
            
            #line default
            #line hidden
            
            #line 274 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).ToolTip = "CodePage = windows-1250";
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 38627, 116, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Chinese Simplified (EUC) maps to upper-case "EUC-CN" and opens the Chinese Simplified
        /// group of seven entries.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control169() {
            
            #line 275 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 275 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 275 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Chinese Simplified (EUC)";
            
            #line default
            #line hidden
            
            #line 275 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "EUC-CN";
            
            #line default
            #line hidden
            
            #line 275 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).ToolTip = "CodePage = EUC-CN";
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 38777, 102, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// In the GB18030 entry the Text, Value and ToolTip all carry the same name, so the label
        /// already shows the stored Value.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control170() {
            
            #line 276 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 276 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 276 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Chinese Simplified (GB18030)";
            
            #line default
            #line hidden
            
            #line 276 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "GB18030";
            
            #line default
            #line hidden
            
            #line 276 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).ToolTip = "CodePage = GB18030";
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 38913, 108, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// In the GB2312 entry the label uses upper-case "GB2312", while Value and ToolTip use
        /// lower-case "gb2312".
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control171() {
            
            #line 277 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 277 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 277 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Chinese Simplified (GB2312)";
            
            #line default
            #line hidden
            
            #line 277 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "gb2312";
            
            #line default
            #line hidden
            
            #line 277 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).ToolTip = "CodePage = gb2312";
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 39055, 105, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// The GB2312-80 entry maps to "x-cp20936", a Value that shares no text with its label, so
        /// the ToolTip is where that stored name becomes visible.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control172() {
            
            #line 278 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 278 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 278 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Chinese Simplified (GB2312-80)";
            
            #line default
            #line hidden
            
            #line 278 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "x-cp20936";
            
            #line default
            #line hidden
            
            #line 278 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).ToolTip = "CodePage = x-cp20936";
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 39194, 114, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Chinese Simplified (HZ) maps to "hz-gb-2312", pairing the label's HZ with a GB 2312 name
        /// in the Value.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control173() {
            
            #line 279 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 279 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 279 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Chinese Simplified (HZ)";
            
            #line default
            #line hidden
            
            #line 279 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "hz-gb-2312";
            
            #line default
            #line hidden
            
            #line 279 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).ToolTip = "CodePage = hz-gb-2312";
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 39342, 109, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Chinese Simplified (ISO-2022) maps to "x-cp50227", another Value whose form differs from
        /// its label.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control174() {
            
            #line 280 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 280 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 280 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Chinese Simplified (ISO-2022)";
            
            #line default
            #line hidden
            
            #line 280 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "x-cp50227";
            
            #line default
            #line hidden
            
            #line 280 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).ToolTip = "CodePage = x-cp50227";
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 39485, 113, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Chinese Simplified (Mac) maps to "x-mac-chinesesimp" and ends the Chinese Simplified
        /// group.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control175() {
            
            #line 281 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 281 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 281 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Chinese Simplified (Mac)";
            
            #line default
            #line hidden
            
            #line 281 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "x-mac-chinesesimp";
            
            #line default
            #line hidden
            
            #line 281 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).ToolTip = "CodePage = x-mac-chinesesimp";
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 39632, 124, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Chinese Traditional (Big5) maps to lower-case "big5" and starts the Chinese Traditional
        /// entries.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control176() {
            
            #line 282 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 282 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 282 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Chinese Traditional (Big5)";
            
            #line default
            #line hidden
            
            #line 282 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "big5";
            
            #line default
            #line hidden
            
            #line 282 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).ToolTip = "CodePage = big5";
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 39790, 100, 
false
); 
            return @__ctrl;
        }
        
        /// <summary>
        /// Chinese Traditional (CNS) maps to "x-Chinese-CNS", the only Value here that mixes upper
        /// and lower case within one name.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control177() {
            
            #line 283 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            
            #line default
            #line hidden
            
            #line 283 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            
            #line default
            #line hidden
            
            #line 283 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Text = "Chinese Traditional (CNS)";
            
            #line default
            #line hidden
            
            #line 283 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).Value = "x-Chinese-CNS";
            
            #line default
            #line hidden
            
            #line 283 "C:\PasswordState\Password Safe\admin\systemsettings\default.aspx"
            ((global::Telerik.Web.UI.RadComboBoxItem)(@__ctrl)).ToolTip = "CodePage = x-Chinese-CNS";
            
            #line default
            #line hidden
 __PageInspector_SetTraceData(
 @__ctrl, null, 39924, 117, 
false
); 
            return @__ctrl;
        }
    }
}
