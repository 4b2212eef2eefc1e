/*
 * Builds part of the server control tree for a page that adds a password entry: the block of
 * automatic-expiry options, the multipage that holds the section page views, the Cancel, Save &
 * Add Another and Save link row, the two nested Telerik AJAX panels around them, and a group of
 * invisible option controls. Each element builder creates one control and stores it in the page
 * field of the same name. It then applies the stylesheet skin, ID, style and other properties,
 * builds its children by calling further builders, and attaches them with
 * IParserAccessor.AddParsedSubObject in the order they render. Parents drive the recursion:
 * MainPanel builds RadAjaxPanel1, which builds RadMultiPage1 and ButtonsDiv, and RadMultiPage1
 * builds ExpiryOptionsTab, which builds Div1. Every builder ends by handing a five-slot array
 * holding the new control to __PageInspector_SetTraceData and then returns that control. The
 * literal builders supply the fixed HTML fragments and whitespace that sit between controls.
 */
namespace ASP {
    using System.CodeDom.Compiler;
    using System.Diagnostics;
    using System.Diagnostics.CodeAnalysis;
    using System.Drawing;
    using System.Security.Cryptography.X509Certificates;
    using System.Security.Permissions;
    using System.Security.Principal;
    using System.Web;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using System.Web.Script.Serialization;
    using System.Runtime.CompilerServices;
    using PageInspector = Microsoft.PageInspector.Recorder;
    
    
    public partial class passwords_shared_addpassword_aspx : global::passwords_shared_addpassword {
        
        /// <summary>
        /// Builds the div that holds the automatic-expiry options and returns it to
        /// __BuildControlExpiryOptionsTab, which places it between two literals.
        /// DebuggerNonUserCode lets a debugger using Just My Code step over this builder and the
        /// others like it.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlDiv1() {
            System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            // HtmlGenericControl renders whatever tag name it is given, so this becomes a plain
            // div element on the page.
            @__ctrl = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            // The instance is stored in the Div1 field before any child is attached, so page code
            // that reads Div1 later gets this same object with its complete subtree.
            this.Div1 = @__ctrl;
            // After the ID, the next statement writes a style attribute with 15 pixels of top
            // padding through IAttributeAccessor, which puts the value into the rendered tag as
            // given.
            @__ctrl.ID = "Div1";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "padding-top: 15px;");
            System.Web.UI.LiteralControl __ctrl1;
            // The first literal is built as soon as its local is declared, while the other
            // children are only declared here and built further down, each right before it is
            // attached.
            __ctrl1 = this.__BuildControl__control548();
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl2;
            System.Web.UI.LiteralControl __ctrl3;
            System.Web.UI.WebControls.CheckBoxList __ctrl4;
            System.Web.UI.LiteralControl __ctrl5;
            System.Web.UI.WebControls.CheckBox __ctrl6;
            System.Web.UI.LiteralControl __ctrl7;
            Telerik.Web.UI.RadComboBox __ctrl8;
            System.Web.UI.LiteralControl __ctrl9;
            Telerik.Web.UI.RadComboBox __ctrl10;
            System.Web.UI.LiteralControl __ctrl11;
            System.Web.UI.WebControls.TextBox __ctrl12;
            System.Web.UI.LiteralControl __ctrl13;
            // Children render in the order they are passed to AddParsedSubObject: literal548, the
            // AutoGenerateExpiredPassword checkbox, literal549, the hour combo, literal575, the
            // minute combo, literal589, the AddDays textbox, literal590, the ADAutoGenerateOptions
            // div, literal593, the AutoGenerateEmailAlerts checkbox list and literal597. __ctrl2
            // to __ctrl5 are declared before __ctrl6 but attached after __ctrl13, so the local
            // numbering does not match the rendered order.
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            // The AutoGenerateExpiredPassword checkbox is the first interactive control inside the
            // div and follows only the opening literal.
            __ctrl6 = this.__BuildControlAutoGenerateExpiredPassword();
            __parser.AddParsedSubObject(__ctrl6);
            __ctrl7 = this.__BuildControl__control549();
            __parser.AddParsedSubObject(__ctrl7);
            // The hour and minute RadComboBoxes are attached one after the other with literal575
            // between them, so the hour selector always comes before the minute selector in the
            // markup.
            __ctrl8 = this.__BuildControlAG_HourRadComboBox();
            __parser.AddParsedSubObject(__ctrl8);
            __ctrl9 = this.__BuildControl__control575();
            __parser.AddParsedSubObject(__ctrl9);
            __ctrl10 = this.__BuildControlAG_MinuteRadComboBox();
            __parser.AddParsedSubObject(__ctrl10);
            __ctrl11 = this.__BuildControl__control589();
            __parser.AddParsedSubObject(__ctrl11);
            // The AddDays TextBox is attached after both combo boxes and before the nested options
            // div.
            __ctrl12 = this.__BuildControlAutoGenerateAddDays();
            __parser.AddParsedSubObject(__ctrl12);
            __ctrl13 = this.__BuildControl__control590();
            __parser.AddParsedSubObject(__ctrl13);
            // The ADAutoGenerateOptions div is attached after the AddDays textbox even though its
            // local was declared first. Moving these two lines would move the whole nested div on
            // the page.
            __ctrl2 = this.__BuildControlADAutoGenerateOptions();
            __parser.AddParsedSubObject(__ctrl2);
            __ctrl3 = this.__BuildControl__control593();
            __parser.AddParsedSubObject(__ctrl3);
            // The AutoGenerateEmailAlerts checkbox list is the last control child, and only the
            // closing literal597 follows it.
            __ctrl4 = this.__BuildControlAutoGenerateEmailAlerts();
            __parser.AddParsedSubObject(__ctrl4);
            __ctrl5 = this.__BuildControl__control597();
            __parser.AddParsedSubObject(__ctrl5);
            // The page casts itself to its own type to call __PageInspector_SetTraceData, the same
            // step every builder here ends with.
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            // The array always has five slots: the control, a null, two integer constants and a
            // boolean flag. In this file the flag is true for every literal builder and false for
            // every other control.
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 110954;
            __ctrlTrace[3] = 6280;
            __ctrlTrace[4] = false;
            // The trace call runs after all children are attached, so the control passed in is
            // already complete. The returned object is the same instance held in Div1.
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Returns a literal with two line breaks and a closing div tag. ExpiryOptionsTab attaches
        /// it last, after Div1, so the closing tag follows the options div in the HTML.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control598() {
            System.Web.UI.LiteralControl @__ctrl;
            // The text is written out verbatim, including the CR LF pairs and the indentation
            // spaces.
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n            </div>\r\n        ");
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 117234;
            __ctrlTrace[3] = 32;
            __ctrlTrace[4] = true;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the RadPageView for the expiry options, the third page view that RadMultiPage1
        /// attaches. Its children are literal547, the Div1 block and literal598, in that order.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadPageView __BuildControlExpiryOptionsTab() {
            Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadPageView();
            // The field is set first, so page code holding ExpiryOptionsTab sees the object that
            // gets the settings that follow. ApplyStyleSheetSkin runs before the ID and the style
            // attribute, so anything a theme skin sets can still be overwritten by those explicit
            // assignments. The style gives absolute positioning, a white background and z-index
            // 101.
            this.ExpiryOptionsTab = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            ((System.Web.UI.Control)(@__ctrl)).ID = "ExpiryOptionsTab";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "position: absolute; background-color: White; z-index: 101;");
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control547();
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl2;
            System.Web.UI.LiteralControl __ctrl3;
            // Render order is literal547, the Div1 block from __BuildControlDiv1, then literal598
            // with its closing div tag. __BuildControlDiv1 builds its entire subtree before it
            // returns.
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            __ctrl2 = this.__BuildControlDiv1();
            __parser.AddParsedSubObject(__ctrl2);
            __ctrl3 = this.__BuildControl__control598();
            __parser.AddParsedSubObject(__ctrl3);
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 110742;
            __ctrlTrace[3] = 6546;
            __ctrlTrace[4] = false;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Literal placed after the last page view inside RadMultiPage1. Its text includes an HTML
        /// comment, which is sent to the browser but not displayed.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control599() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n        <!-- End of Automatic Password Rotation options Tab -->  \r\n        ");
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 117288;
            __ctrlTrace[3] = 79;
            __ctrlTrace[4] = true;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds RadMultiPage1, the container for the section page views, and returns it to
        /// __BuildControlRadAjaxPanel1, which places it after the tab strip.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadMultiPage __BuildControlRadMultiPage1() {
            Telerik.Web.UI.RadMultiPage @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadMultiPage();
            this.RadMultiPage1 = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            ((System.Web.UI.Control)(@__ctrl)).ID = "RadMultiPage1";
            // SelectedIndex 0 picks the first page view, so reordering the three page-view
            // builders below changes which section is shown when the page first renders.
            @__ctrl.SelectedIndex = 0;
            // __ctrl1 and __ctrl3 are just other names for @__ctrl. The casts to RadWebControl
            // make the assignments target that class's Width and BorderWidth properties.
            Telerik.Web.UI.RadMultiPage __ctrl1;
            __ctrl1 = @__ctrl;
            // Width is 570 pixels. Reassigning __ctrl2 to the 2-pixel border value does not change
            // Width, because Unit is a struct and Width holds its own copy.
            System.Web.UI.WebControls.Unit __ctrl2 = new System.Web.UI.WebControls.Unit(570, UnitType.Pixel);
            ((Telerik.Web.UI.RadWebControl)(__ctrl1)).Width = __ctrl2;
            Telerik.Web.UI.RadMultiPage __ctrl3;
            __ctrl3 = @__ctrl;
            __ctrl2 = new System.Web.UI.WebControls.Unit(2, UnitType.Pixel);
            ((Telerik.Web.UI.RadWebControl)(__ctrl3)).BorderWidth = __ctrl2;
            ((Telerik.Web.UI.RadWebControl)(@__ctrl)).CssClass = "multiPage";
            ((Telerik.Web.UI.RadWebControl)(@__ctrl)).BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid;
            ((Telerik.Web.UI.RadWebControl)(@__ctrl)).BorderColor = System.Drawing.Color.FromArgb(((int)(223)), ((int)(233)), ((int)(245)));
            // By this point the border is solid and 2 pixels wide, with the CSS class multiPage.
            // The border colour comes from FromArgb with three arguments, which gives an opaque
            // colour with red 223, green 233 and blue 245.
            System.Web.UI.LiteralControl __ctrl4;
            __ctrl4 = this.__BuildControl__control171();
            // Children render as literal171, PasswordDetailsPage, literal539, NotesPage,
            // literal546, ExpiryOptionsTab and literal599. Each page-view builder finishes its own
            // subtree before the next is called, so the expiry section is fully built once
            // __BuildControlExpiryOptionsTab returns.
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl4);
            Telerik.Web.UI.RadPageView __ctrl5;
            __ctrl5 = this.__BuildControlPasswordDetailsPage();
            __parser.AddParsedSubObject(__ctrl5);
            System.Web.UI.LiteralControl __ctrl6;
            __ctrl6 = this.__BuildControl__control539();
            __parser.AddParsedSubObject(__ctrl6);
            Telerik.Web.UI.RadPageView __ctrl7;
            __ctrl7 = this.__BuildControlNotesPage();
            __parser.AddParsedSubObject(__ctrl7);
            System.Web.UI.LiteralControl __ctrl8;
            __ctrl8 = this.__BuildControl__control546();
            __parser.AddParsedSubObject(__ctrl8);
            Telerik.Web.UI.RadPageView __ctrl9;
            __ctrl9 = this.__BuildControlExpiryOptionsTab();
            __parser.AddParsedSubObject(__ctrl9);
            System.Web.UI.LiteralControl __ctrl10;
            __ctrl10 = this.__BuildControl__control599();
            __parser.AddParsedSubObject(__ctrl10);
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 45097;
            __ctrlTrace[3] = 72293;
            __ctrlTrace[4] = false;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace-only literal that RadAjaxPanel1 places between RadMultiPage1 and ButtonsDiv.
        /// It renders nothing but spaces and line breaks.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control600() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("    \r\n            \r\n            ");
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 117390;
            __ctrlTrace[3] = 32;
            __ctrlTrace[4] = true;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Leading whitespace inside ButtonsDiv, attached before the Cancel button.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control601() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(" \r\n                ");
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 117517;
            __ctrlTrace[3] = 19;
            __ctrlTrace[4] = true;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Supplies the visible text Cancel as the only child of CancelButton.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control602() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("Cancel");
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 117660;
            __ctrlTrace[3] = 6;
            __ctrlTrace[4] = true;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the Cancel link button, the first of the three links in ButtonsDiv.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.LinkButton __BuildControlCancelButton() {
            System.Web.UI.WebControls.LinkButton @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.LinkButton();
            this.CancelButton = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "CancelButton";
            @__ctrl.CssClass = "stLink";
            // With CausesValidation false, a click on Cancel posts back without running the page's
            // validators, so invalid or incomplete fields do not block it.
            @__ctrl.CausesValidation = false;
            // OnClientClick renders Close_Window(); as the link's onclick script, which the
            // browser runs before the postback script the LinkButton puts in its href. A client
            // function named Close_Window must exist on the page for this call to succeed.
            @__ctrl.OnClientClick = "Close_Window();";
            System.Web.UI.LiteralControl __ctrl1;
            // The label text comes from the literal returned by __BuildControl__control602,
            // attached through AddParsedSubObject rather than set here.
            __ctrl1 = this.__BuildControl__control602();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 117536;
            __ctrlTrace[3] = 147;
            __ctrlTrace[4] = false;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Separator between Cancel and Save &amp; Add Another: a non-breaking space, a vertical
        /// bar and another non-breaking space, followed by a line break and indentation.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control603() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("&nbsp;|&nbsp;\r\n                ");
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 117683;
            __ctrlTrace[3] = 31;
            __ctrlTrace[4] = true;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Label literal for SaveAddButton, attached as its only child.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control604() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("Save & Add Another");
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 117782;
            __ctrlTrace[3] = 18;
            __ctrlTrace[4] = true;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the Save &amp; Add Another link. Unlike CancelButton, it keeps the LinkButton
        /// default of CausesValidation true and sets no client script, so a click runs the page
        /// validators on postback.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.LinkButton __BuildControlSaveAddButton() {
            System.Web.UI.WebControls.LinkButton @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.LinkButton();
            this.SaveAddButton = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "SaveAddButton";
            @__ctrl.CssClass = "stLink";
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control604();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 117714;
            __ctrlTrace[3] = 103;
            __ctrlTrace[4] = false;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Second separator, with the same text as __control603, placed between Save &amp; Add
        /// Another and Save.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control605() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("&nbsp;|&nbsp;\r\n                ");
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 117817;
            __ctrlTrace[3] = 31;
            __ctrlTrace[4] = true;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Label literal for SaveButton, attached as its only child.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control606() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("Save");
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 117913;
            __ctrlTrace[3] = 4;
            __ctrlTrace[4] = true;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the Save link, the last of the three links. Like SaveAddButton, it keeps default
        /// validation and has no client-side script.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.LinkButton __BuildControlSaveButton() {
            System.Web.UI.WebControls.LinkButton @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.LinkButton();
            this.SaveButton = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "SaveButton";
            @__ctrl.CssClass = "stLink";
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control606();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 117848;
            __ctrlTrace[3] = 86;
            __ctrlTrace[4] = false;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Trailing whitespace after SaveButton; it is the last child of ButtonsDiv.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control607() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n            ");
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 117934;
            __ctrlTrace[3] = 14;
            __ctrlTrace[4] = true;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the right-aligned div of action links, 423 pixels wide with 5 pixels of top
        /// padding. __BuildControlRadAjaxPanel1 places it after RadMultiPage1, so the links appear
        /// below the page views.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlButtonsDiv() {
            System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.ButtonsDiv = @__ctrl;
            @__ctrl.ID = "ButtonsDiv";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "width: 423px; text-align: right; padding-top: 5px;");
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control601();
            System.Web.UI.WebControls.LinkButton __ctrl2;
            System.Web.UI.LiteralControl __ctrl3;
            System.Web.UI.WebControls.LinkButton __ctrl4;
            System.Web.UI.LiteralControl __ctrl5;
            System.Web.UI.WebControls.LinkButton __ctrl6;
            System.Web.UI.LiteralControl __ctrl7;
            // Render order is Cancel, separator, Save & Add Another, separator, Save. Each button
            // builder stores its button in the CancelButton, SaveAddButton or SaveButton field as
            // it runs.
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            __ctrl2 = this.__BuildControlCancelButton();
            __parser.AddParsedSubObject(__ctrl2);
            __ctrl3 = this.__BuildControl__control603();
            __parser.AddParsedSubObject(__ctrl3);
            __ctrl4 = this.__BuildControlSaveAddButton();
            __parser.AddParsedSubObject(__ctrl4);
            __ctrl5 = this.__BuildControl__control605();
            __parser.AddParsedSubObject(__ctrl5);
            __ctrl6 = this.__BuildControlSaveButton();
            __parser.AddParsedSubObject(__ctrl6);
            __ctrl7 = this.__BuildControl__control607();
            __parser.AddParsedSubObject(__ctrl7);
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 117422;
            __ctrlTrace[3] = 532;
            __ctrlTrace[4] = false;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Literal attached after ButtonsDiv inside RadAjaxPanel1. Its closing div tag closes a div
        /// that is still open in the surrounding markup.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control608() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n        </div>\r\n           \r\n       ");
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 117954;
            __ctrlTrace[3] = 38;
            __ctrlTrace[4] = true;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the inner RadAjaxPanel1, which wraps the tab strip, the multipage and the action
        /// links, and is itself a child of MainPanel.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadAjaxPanel __BuildControlRadAjaxPanel1() {
            Telerik.Web.UI.RadAjaxPanel @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadAjaxPanel();
            this.RadAjaxPanel1 = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            ((System.Web.UI.Control)(@__ctrl)).ID = "RadAjaxPanel1";
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control165();
            Telerik.Web.UI.RadTabStrip __ctrl2;
            System.Web.UI.LiteralControl __ctrl3;
            Telerik.Web.UI.RadMultiPage __ctrl4;
            System.Web.UI.LiteralControl __ctrl5;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl6;
            System.Web.UI.LiteralControl __ctrl7;
            // Children render as literal165, RadTabStrip1, literal170, RadMultiPage1, literal600,
            // ButtonsDiv and literal608. The tab strip is built and attached before the multipage,
            // and each builder returns a complete subtree.
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            __ctrl2 = this.__BuildControlRadTabStrip1();
            __parser.AddParsedSubObject(__ctrl2);
            __ctrl3 = this.__BuildControl__control170();
            __parser.AddParsedSubObject(__ctrl3);
            __ctrl4 = this.__BuildControlRadMultiPage1();
            __parser.AddParsedSubObject(__ctrl4);
            __ctrl5 = this.__BuildControl__control600();
            __parser.AddParsedSubObject(__ctrl5);
            __ctrl6 = this.__BuildControlButtonsDiv();
            __parser.AddParsedSubObject(__ctrl6);
            __ctrl7 = this.__BuildControl__control608();
            __parser.AddParsedSubObject(__ctrl7);
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 44353;
            __ctrlTrace[3] = 73662;
            __ctrlTrace[4] = false;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Last child of MainPanel, attached after RadAjaxPanel1. Its text closes two div elements.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control609() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n     </div>\r\n            </div>\r\n     ");
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 118015;
            __ctrlTrace[3] = 40;
            __ctrlTrace[4] = true;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds MainPanel, the outer RadAjaxPanel that holds Image2, RadCodeBlock2 and
        /// RadAjaxPanel1. Calling it reaches every element builder in this file except the
        /// invisible controls from PG_IncludeAlphaSpecial to UpperCaseChars and the literals
        /// between them.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadAjaxPanel __BuildControlMainPanel() {
            Telerik.Web.UI.RadAjaxPanel @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadAjaxPanel();
            this.MainPanel = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            ((System.Web.UI.Control)(@__ctrl)).ID = "MainPanel";
            Telerik.Web.UI.RadAjaxPanel __ctrl1;
            __ctrl1 = @__ctrl;
            // Width and Height are both 100 percent. __ctrl1 and __ctrl3 are aliases of @__ctrl
            // cast to WebControl, and __ctrl2 is reused for the second Unit value.
            System.Web.UI.WebControls.Unit __ctrl2 = new System.Web.UI.WebControls.Unit(100, UnitType.Percentage);
            ((System.Web.UI.WebControls.WebControl)(__ctrl1)).Width = __ctrl2;
            Telerik.Web.UI.RadAjaxPanel __ctrl3;
            __ctrl3 = @__ctrl;
            __ctrl2 = new System.Web.UI.WebControls.Unit(100, UnitType.Percentage);
            ((System.Web.UI.WebControls.WebControl)(__ctrl3)).Height = __ctrl2;
            ((System.Web.UI.WebControls.WebControl)(@__ctrl)).CssClass = "mainPanel";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "overflow: hidden;");
            // By here the CSS class mainPanel and a raw overflow: hidden style are set, so content
            // larger than the full-size panel is clipped instead of scrolled.
            System.Web.UI.LiteralControl __ctrl4;
            __ctrl4 = this.__BuildControl__control162();
            // Children render as literal162, Image2, literal163, RadCodeBlock2, literal164,
            // RadAjaxPanel1 and literal609.
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl4);
            System.Web.UI.WebControls.Image __ctrl5;
            __ctrl5 = this.__BuildControlImage2();
            __parser.AddParsedSubObject(__ctrl5);
            System.Web.UI.LiteralControl __ctrl6;
            __ctrl6 = this.__BuildControl__control163();
            __parser.AddParsedSubObject(__ctrl6);
            Telerik.Web.UI.RadCodeBlock __ctrl7;
            __ctrl7 = this.__BuildControlRadCodeBlock2();
            __parser.AddParsedSubObject(__ctrl7);
            System.Web.UI.LiteralControl __ctrl8;
            __ctrl8 = this.__BuildControl__control164();
            __parser.AddParsedSubObject(__ctrl8);
            Telerik.Web.UI.RadAjaxPanel __ctrl9;
            __ctrl9 = this.__BuildControlRadAjaxPanel1();
            __parser.AddParsedSubObject(__ctrl9);
            System.Web.UI.LiteralControl __ctrl10;
            __ctrl10 = this.__BuildControl__control609();
            __parser.AddParsedSubObject(__ctrl10);
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 43549;
            __ctrlTrace[3] = 74529;
            __ctrlTrace[4] = false;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Literal that opens the group of invisible option controls. It carries an HTML comment
        /// marking the start of that group.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control610() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n     <!-- Beginning Hidden Fields -->\r\n        ");
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 118078;
            __ctrlTrace[3] = 49;
            __ctrlTrace[4] = true;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds a CheckBox with an empty label and stores it in PG_IncludeAlphaSpecial, so page
        /// code can read or set its Checked state on the server.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.CheckBox __BuildControlPG_IncludeAlphaSpecial() {
            System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.CheckBox();
            this.PG_IncludeAlphaSpecial = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PG_IncludeAlphaSpecial";
            @__ctrl.Text = "";
            // Visible false keeps the control out of the HTML. The browser neither shows nor
            // submits it, but the control stays in the tree for server code.
            @__ctrl.Visible = false;
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 118127;
            __ctrlTrace[3] = 83;
            __ctrlTrace[4] = false;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Line break and indentation between the invisible controls. __control612 to __control616
        /// carry the same text.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control611() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n        ");
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 118210;
            __ctrlTrace[3] = 10;
            __ctrlTrace[4] = true;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Same pattern as PG_IncludeAlphaSpecial: an unlabelled, invisible CheckBox, stored in
        /// PG_IncludeWordPhrases.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.CheckBox __BuildControlPG_IncludeWordPhrases() {
            System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.CheckBox();
            this.PG_IncludeWordPhrases = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PG_IncludeWordPhrases";
            @__ctrl.Text = "";
            @__ctrl.Visible = false;
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 118220;
            __ctrlTrace[3] = 82;
            __ctrlTrace[4] = false;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control612() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n        ");
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 118302;
            __ctrlTrace[3] = 10;
            __ctrlTrace[4] = true;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the invisible MinLength TextBox. Its 50-pixel width only matters if server code
        /// sets Visible to true, because an invisible control renders nothing.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.TextBox __BuildControlMinLength() {
            System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.TextBox();
            this.MinLength = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "MinLength";
            System.Web.UI.WebControls.Unit __ctrl1 = new System.Web.UI.WebControls.Unit(50, UnitType.Pixel);
            ((System.Web.UI.WebControls.WebControl)(@__ctrl)).Width = __ctrl1;
            @__ctrl.Visible = false;
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 118312;
            __ctrlTrace[3] = 84;
            __ctrlTrace[4] = false;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control613() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n        ");
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 118396;
            __ctrlTrace[3] = 10;
            __ctrlTrace[4] = true;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the invisible MaxLength TextBox with the same settings as MinLength. Neither
        /// builder sets Text, so each starts with the TextBox default of an empty string.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.TextBox __BuildControlMaxLength() {
            System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.TextBox();
            this.MaxLength = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "MaxLength";
            System.Web.UI.WebControls.Unit __ctrl1 = new System.Web.UI.WebControls.Unit(50, UnitType.Pixel);
            ((System.Web.UI.WebControls.WebControl)(@__ctrl)).Width = __ctrl1;
            @__ctrl.Visible = false;
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 118406;
            __ctrlTrace[3] = 84;
            __ctrlTrace[4] = false;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control614() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n        ");
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 118490;
            __ctrlTrace[3] = 10;
            __ctrlTrace[4] = true;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds an invisible CheckBox labelled Lower-case, stored in LowerCaseChars. Unlike the
        /// PG_ checkboxes it has label text, which appears only if the control is made visible.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.CheckBox __BuildControlLowerCaseChars() {
            System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.CheckBox();
            this.LowerCaseChars = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "LowerCaseChars";
            @__ctrl.Text = "Lower-case";
            @__ctrl.Visible = false;
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 118500;
            __ctrlTrace[3] = 85;
            __ctrlTrace[4] = false;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control615() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n        ");
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 118585;
            __ctrlTrace[3] = 10;
            __ctrlTrace[4] = true;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Mirror of LowerCaseChars with the label Upper-case, stored in UpperCaseChars and also
        /// hidden.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.CheckBox __BuildControlUpperCaseChars() {
            System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.CheckBox();
            this.UpperCaseChars = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "UpperCaseChars";
            @__ctrl.Text = "Upper-case";
            @__ctrl.Visible = false;
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 118595;
            __ctrlTrace[3] = 85;
            __ctrlTrace[4] = false;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
        
        /// <summary>
        /// Last whitespace literal in the invisible group, with the same text as __control611 to
        /// __control615.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control616() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n        ");
            passwords_shared_addpassword_aspx __extFld = ((passwords_shared_addpassword_aspx)(this));
            object[] __ctrlTrace = new object[5];
            __ctrlTrace[0] = @__ctrl;
            __ctrlTrace[1] = null;
            __ctrlTrace[2] = 118680;
            __ctrlTrace[3] = 10;
            __ctrlTrace[4] = true;
            __extFld.__PageInspector_SetTraceData(__ctrlTrace);
            return @__ctrl;
        }
    }
}
