/*
 * Builds the server control tree for a system settings admin page, starting from
 * FrameworkInitialize. FrameworkInitialize calls __BuildControlTree, which adds the top-level
 * nodes to the page in order: a literal, the head, a literal, the form and a closing literal. The
 * form builder adds script and ajax managers, a script block, the main ajax panel and a popup div,
 * and each container builder creates its children the same way. Each builder creates one control,
 * stores it in a page field where the page keeps one, sets its ID and attributes, and appends
 * children with AddParsedSubObject. The order of those calls is the order of the page's child
 * collections and of the rendered markup.
 */
namespace ASP {
    /// <summary>
    /// admin_systemsettings_default_aspx
    /// </summary>
    public partial class admin_systemsettings_default_aspx : global::admin_systemsettings_default {

        /// <summary>
        /// Creates the RadAjaxPanel that holds the editable settings content and returns it to
        /// __BuildControlform1. It sets the panel's size, class and inline style. It then appends
        /// an image, a tab strip and a multipage, then two save link buttons, a run of
        /// required-field and regular-expression validators, a validation summary and four text
        /// boxes. Literal text sits between these children, and every child is built by its own
        /// builder method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadAjaxPanel @__BuildControlMainPanel() {
            // The variable that is returned; it is assigned only at the end, after the panel is
            // fully populated.
            global::Telerik.Web.UI.RadAjaxPanel @__ctrl;
            global::Telerik.Web.UI.RadAjaxPanel @__ctrl1;
            // One panel instance is created per call, and it is stored in MainPanel before any
            // child is added. Page code that reads MainPanel therefore gets the same object that
            // ends up in the form's control tree.
            @__ctrl1 = new global::Telerik.Web.UI.RadAjaxPanel();
            this.MainPanel = @__ctrl1;
            // The page's stylesheet-theme skin is applied before the explicit property assignments
            // below. The Width, Height and CssClass values set afterwards therefore take
            // precedence over any values the skin sets.
            @__ctrl1.ApplyStyleSheetSkin(this);
            // The ID must be set for FindControl and naming-container lookups to reach this panel.
            // Its children's client IDs are derived under the page, not under the panel, because a
            // RadAjaxPanel is not a naming container unless it says so itself.
            @__ctrl1.ID = "MainPanel";
            // __ctrl2 and __ctrl3 are not new controls. Both alias __ctrl1, so setting Width
            // through __ctrl2 and Height through __ctrl3 changes the same panel.
            global::Telerik.Web.UI.RadAjaxPanel @__ctrl2;
            @__ctrl2 = @__ctrl1;

#line 38 "..\..\admin\systemsettings\default.aspx"
            // Makes the panel span 100 percent of its container's width. UnitType.Percentage
            // renders the value as "100%" rather than pixels.
            @__ctrl2.Width = new global::System.Web.UI.WebControls.Unit(100D, global::System.Web.UI.WebControls.UnitType.Percentage);

#line default
#line hidden

#line 38 "..\..\admin\systemsettings\default.aspx"
            // The height value is built first into a temporary Unit and assigned a few steps later
            // through the __ctrl3 alias. The net effect is that Height is also 100 percent, the
            // same as Width.
            global::System.Web.UI.WebControls.Unit @__unitTemp0 = new global::System.Web.UI.WebControls.Unit(100D, global::System.Web.UI.WebControls.UnitType.Percentage);

#line default
#line hidden
            global::Telerik.Web.UI.RadAjaxPanel @__ctrl3;
            @__ctrl3 = @__ctrl1;

#line 38 "..\..\admin\systemsettings\default.aspx"
            @__ctrl3.Height = @__unitTemp0;

#line default
#line hidden

#line 38 "..\..\admin\systemsettings\default.aspx"
            // A web control renders CssClass as its HTML class attribute. The inline overflow
            // style set right after is added through IAttributeAccessor, so it is written out as a
            // raw style attribute next to the class.
            @__ctrl1.CssClass = "mainPanel";

#line default
#line hidden

#line 38 "..\..\admin\systemsettings\default.aspx"
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl1)).SetAttribute("style", "overflow: auto;");

#line default
#line hidden

#line 38 "..\..\admin\systemsettings\default.aspx"
            // The first child is a literal built by its own method. Literal text here is emitted
            // verbatim, so its position among the siblings decides where that markup appears in
            // the panel's output.
            global::System.Web.UI.LiteralControl @__ctrl4 = this.@__BuildControl__control26();

#line default
#line hidden
            // Children are appended through IParserAccessor.AddParsedSubObject, the same entry
            // point the page uses for declarative content. Each call adds the object to the
            // panel's Controls collection at the end, so the sequence of calls below is the render
            // order.
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl1));
            @__parser.AddParsedSubObject(@__ctrl4);

#line 38 "..\..\admin\systemsettings\default.aspx"
            // The image builder returns a WebControls.Image that is placed between the first two
            // literals, so it renders ahead of the tab strip.
            global::System.Web.UI.WebControls.Image @__ctrl5 = this.@__BuildControlImage2();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl5);

#line 51 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl6 = this.@__BuildControl__control27();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl6);

#line 61 "..\..\admin\systemsettings\default.aspx"
            // The RadTabStrip is appended before the RadMultiPage at 88, with one literal between
            // them. Moving either call changes where the tabs render relative to the pages they
            // sit above.
            global::Telerik.Web.UI.RadTabStrip @__ctrl7 = this.@__BuildControlRadTabStrip1();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl7);

#line 198 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl8 = this.@__BuildControl__control42();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl8);

#line 199 "..\..\admin\systemsettings\default.aspx"
            // The RadMultiPage is returned fully built by its own method, with all of its page
            // views and their fields. Only the top-level multipage object is attached here.
            global::Telerik.Web.UI.RadMultiPage @__ctrl9 = this.@__BuildControlRadMultiPage1();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl9);

#line 1304 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl10 = this.@__BuildControl__control659();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl10);

#line 1305 "..\..\admin\systemsettings\default.aspx"
            // The two save actions are LinkButtons. They post back through client script, so they
            // must sit inside the server form that __BuildControlform1 builds; this panel is
            // placed inside that form.
            global::System.Web.UI.WebControls.LinkButton @__ctrl11 = this.@__BuildControlSaveButton();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl11);

#line 1307 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl12 = this.@__BuildControl__control661();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl12);

#line 1308 "..\..\admin\systemsettings\default.aspx"
            // The second LinkButton follows the first, with a literal between them. Both are built
            // and attached in the same way, differing only by their builder.
            global::System.Web.UI.WebControls.LinkButton @__ctrl13 = this.@__BuildControlSaveCloseButton();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl13);

#line 1310 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl14 = this.@__BuildControl__control663();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl14);

#line 1398 "..\..\admin\systemsettings\default.aspx"
            // The validators are attached directly to the panel rather than beside the fields they
            // check. Each one registers with the page during its own Init, and Init follows tree
            // order. The order of these calls is therefore the order of Page.Validators, which the
            // ValidationSummary walks when it lists messages.
            global::System.Web.UI.WebControls.RequiredFieldValidator @__ctrl15 = this.@__BuildControlRequiredFieldValidator1();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl15);

#line 1398 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl16 = this.@__BuildControl__control664();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl16);

#line 1399 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RequiredFieldValidator @__ctrl17 = this.@__BuildControlRequiredFieldValidator2();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl17);

#line 1399 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl18 = this.@__BuildControl__control665();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl18);

#line 1401 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RequiredFieldValidator @__ctrl19 = this.@__BuildControlRequiredFieldValidator3();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl19);

#line 1401 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl20 = this.@__BuildControl__control666();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl20);

#line 1407 "..\..\admin\systemsettings\default.aspx"
            // RequiredFieldValidator6 is added before RequiredFieldValidator4 and
            // RequiredFieldValidator5. The sequence here is not numeric, so the numeric suffixes
            // do not predict the order of error messages in the summary.
            global::System.Web.UI.WebControls.RequiredFieldValidator @__ctrl21 = this.@__BuildControlRequiredFieldValidator6();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl21);

#line 1407 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl22 = this.@__BuildControl__control667();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl22);

#line 1404 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RequiredFieldValidator @__ctrl23 = this.@__BuildControlRequiredFieldValidator4();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl23);

#line 1404 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl24 = this.@__BuildControl__control668();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl24);

#line 1406 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RequiredFieldValidator @__ctrl25 = this.@__BuildControlRequiredFieldValidator5();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl25);

#line 1406 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl26 = this.@__BuildControl__control669();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl26);

#line 1409 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RequiredFieldValidator @__ctrl27 = this.@__BuildControlRequiredFieldValidator7();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl27);

#line 1409 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl28 = this.@__BuildControl__control670();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl28);

#line 1412 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RequiredFieldValidator @__ctrl29 = this.@__BuildControlRequiredFieldValidator8();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl29);

#line 1412 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl30 = this.@__BuildControl__control671();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl30);

#line 1415 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RequiredFieldValidator @__ctrl31 = this.@__BuildControlRequiredFieldValidator9();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl31);

#line 1415 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl32 = this.@__BuildControl__control672();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl32);

#line 1418 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RequiredFieldValidator @__ctrl33 = this.@__BuildControlRequiredFieldValidator10();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl33);

#line 1418 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl34 = this.@__BuildControl__control673();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl34);

#line 1621 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RequiredFieldValidator @__ctrl35 = this.@__BuildControlRequiredFieldValidator11();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl35);

#line 1621 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl36 = this.@__BuildControl__control674();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl36);

#line 1810 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RequiredFieldValidator @__ctrl37 = this.@__BuildControlRequiredFieldValidator12();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl37);

#line 1810 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl38 = this.@__BuildControl__control675();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl38);

#line 1829 "..\..\admin\systemsettings\default.aspx"
            // RequiredFieldValidator20 sits between numbers 12 and 13. Renumbering or reordering
            // these calls changes the order of messages the validation summary shows.
            global::System.Web.UI.WebControls.RequiredFieldValidator @__ctrl39 = this.@__BuildControlRequiredFieldValidator20();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl39);

#line 1829 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl40 = this.@__BuildControl__control676();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl40);

#line 1848 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RequiredFieldValidator @__ctrl41 = this.@__BuildControlRequiredFieldValidator13();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl41);

#line 1848 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl42 = this.@__BuildControl__control677();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl42);

#line 1866 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RequiredFieldValidator @__ctrl43 = this.@__BuildControlRequiredFieldValidator14();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl43);

#line 1866 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl44 = this.@__BuildControl__control678();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl44);

#line 1883 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RequiredFieldValidator @__ctrl45 = this.@__BuildControlRequiredFieldValidator15();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl45);

#line 1883 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl46 = this.@__BuildControl__control679();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl46);

#line 1890 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RequiredFieldValidator @__ctrl47 = this.@__BuildControlRequiredFieldValidator16();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl47);

#line 1890 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl48 = this.@__BuildControl__control680();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl48);

#line 1901 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RequiredFieldValidator @__ctrl49 = this.@__BuildControlRequiredFieldValidator17();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl49);

#line 1901 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl50 = this.@__BuildControl__control681();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl50);

#line 1913 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RequiredFieldValidator @__ctrl51 = this.@__BuildControlRequiredFieldValidator18();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl51);

#line 1913 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl52 = this.@__BuildControl__control682();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl52);

#line 2019 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RequiredFieldValidator @__ctrl53 = this.@__BuildControlRequiredFieldValidator19();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl53);

#line 2019 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl54 = this.@__BuildControl__control683();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl54);

#line 1399 "..\..\admin\systemsettings\default.aspx"
            // The regular-expression validators follow all the required-field validators, again
            // each with a trailing literal. A field that has both kinds of validator reports the
            // required-field message first in the summary's list.
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl55 = this.@__BuildControlRegularExpressionValidator1();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl55);

#line 1399 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl56 = this.@__BuildControl__control684();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl56);

#line 1401 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl57 = this.@__BuildControlRegularExpressionValidator2();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl57);

#line 1401 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl58 = this.@__BuildControl__control685();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl58);

#line 1404 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl59 = this.@__BuildControlRegularExpressionValidator3();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl59);

#line 1404 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl60 = this.@__BuildControl__control686();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl60);

#line 1406 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl61 = this.@__BuildControlRegularExpressionValidator4();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl61);

#line 1406 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl62 = this.@__BuildControl__control687();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl62);

#line 1416 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl63 = this.@__BuildControlRegularExpressionValidator5();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl63);

#line 1416 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl64 = this.@__BuildControl__control688();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl64);

#line 1416 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl65 = this.@__BuildControlRegularExpressionValidator6();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl65);

#line 1416 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl66 = this.@__BuildControl__control689();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl66);

#line 1416 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl67 = this.@__BuildControlRegularExpressionValidator7();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl67);

#line 1416 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl68 = this.@__BuildControl__control690();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl68);

#line 1416 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl69 = this.@__BuildControlRegularExpressionValidator8();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl69);

#line 1416 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl70 = this.@__BuildControl__control691();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl70);

#line 1416 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl71 = this.@__BuildControlRegularExpressionValidator9();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl71);

#line 1416 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl72 = this.@__BuildControl__control692();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl72);

#line 1416 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl73 = this.@__BuildControlRegularExpressionValidator10();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl73);

#line 1416 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl74 = this.@__BuildControl__control693();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl74);

#line 1416 "..\..\admin\systemsettings\default.aspx"
            // RegularExpressionValidator18 is added directly after number 10 and before 11. This
            // is another place where the call order differs from the numeric order.
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl75 = this.@__BuildControlRegularExpressionValidator18();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl75);

#line 1416 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl76 = this.@__BuildControl__control694();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl76);

#line 1622 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl77 = this.@__BuildControlRegularExpressionValidator11();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl77);

#line 1622 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl78 = this.@__BuildControl__control695();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl78);

#line 1629 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl79 = this.@__BuildControlRegularExpressionValidator12();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl79);

#line 1629 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl80 = this.@__BuildControl__control696();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl80);

#line 1818 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl81 = this.@__BuildControlRegularExpressionValidator13();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl81);

#line 1818 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl82 = this.@__BuildControl__control697();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl82);

#line 1837 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl83 = this.@__BuildControlRegularExpressionValidator14();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl83);

#line 1837 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl84 = this.@__BuildControl__control698();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl84);

#line 1855 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl85 = this.@__BuildControlRegularExpressionValidator15();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl85);

#line 1855 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl86 = this.@__BuildControl__control699();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl86);

#line 1872 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl87 = this.@__BuildControlRegularExpressionValidator16();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl87);

#line 1872 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl88 = this.@__BuildControl__control700();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl88);

#line 1883 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl89 = this.@__BuildControlRegularExpressionValidator17();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl89);

#line 1883 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl90 = this.@__BuildControl__control701();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl90);

#line 1890 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl91 = this.@__BuildControlRegularExpressionValidator19();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl91);

#line 1890 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl92 = this.@__BuildControl__control702();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl92);

#line 1901 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl93 = this.@__BuildControlRegularExpressionValidator20();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl93);

#line 1901 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl94 = this.@__BuildControl__control703();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl94);

#line 1908 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl95 = this.@__BuildControlRegularExpressionValidator21();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl95);

#line 1908 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl96 = this.@__BuildControl__control704();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl96);

#line 1919 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl97 = this.@__BuildControlRegularExpressionValidator22();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl97);

#line 1919 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl98 = this.@__BuildControl__control705();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl98);

#line 1931 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl99 = this.@__BuildControlRegularExpressionValidator23();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl99);

#line 1931 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl100 = this.@__BuildControl__control706();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl100);

#line 1933 "..\..\admin\systemsettings\default.aspx"
            // The ValidationSummary is added after every validator. It gathers messages from
            // Page.Validators when it renders, so it lists the errors of all the validators above,
            // whatever their position in the tree.
            global::System.Web.UI.WebControls.ValidationSummary @__ctrl101 = this.@__BuildControlValidationSummary1();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl101);

#line 1934 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl102 = this.@__BuildControl__control707();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl102);

#line 1939 "..\..\admin\systemsettings\default.aspx"
            // Four TextBox controls come after the summary: HiddenTitleLogoFileName,
            // TitleLogoChanged, HiddenDialogLogoFileName and DialogLogoChanged. Each is built by
            // its own method and followed by a literal, so the panel ends with literal text.
            global::System.Web.UI.WebControls.TextBox @__ctrl103 = this.@__BuildControlHiddenTitleLogoFileName();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl103);

#line 1939 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl104 = this.@__BuildControl__control708();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl104);

#line 1940 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.TextBox @__ctrl105 = this.@__BuildControlTitleLogoChanged();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl105);

#line 1940 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl106 = this.@__BuildControl__control709();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl106);

#line 1942 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.TextBox @__ctrl107 = this.@__BuildControlHiddenDialogLogoFileName();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl107);

#line 1942 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl108 = this.@__BuildControl__control710();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl108);

#line 1943 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.WebControls.TextBox @__ctrl109 = this.@__BuildControlDialogLogoChanged();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl109);

#line 1943 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl110 = this.@__BuildControl__control711();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl110);

#line 38 "..\..\admin\systemsettings\default.aspx"
            // Records trace data for the finished panel. Element builders such as this one, the
            // popup and the form pass false as the last argument, and the literal builders pass
            // true.
            this.__PageInspector_SetTraceData(@__ctrl1, null, 19194, 118674, false);

#line default
#line hidden
            // Returns the same instance already stored in MainPanel, now with all its children
            // attached. The caller adds it to the form.
            @__ctrl = @__ctrl1;

            return @__ctrl;
        }
        
        /// <summary>
        /// Each call creates a new LiteralControl holding only line breaks and spaces. The text
        /// does not affect the page's behaviour, but it is emitted verbatim between the main panel
        /// and the popup div.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control712() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n\r\n       ");

#line 139 "..\..\admin\systemsettings\default.aspx"
            this.__PageInspector_SetTraceData(@__ctrl, null, 137868, 11, true);

#line default
#line hidden
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the popup element as an HtmlGenericControl for a "div" tag and stores it in
        /// PopUpMessage. Server code can then reach its attributes and content through that field.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlGenericControl @__BuildControlPopUpMessage() {
            global::System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            global::System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl2;
            @__ctrl2 = new global::System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.PopUpMessage = @__ctrl2;
            @__ctrl2.ID = "PopUpMessage";

#line 143 "..\..\admin\systemsettings\default.aspx"
            // HtmlGenericControl has no CssClass property, so the class is written straight into
            // its Attributes collection. It renders as class="popupmessage".
            @__ctrl2.Attributes.Add("class", "popupmessage");

#line default
#line hidden

#line 143 "..\..\admin\systemsettings\default.aspx"
            this.__PageInspector_SetTraceData(@__ctrl2, null, 137879, 65, false);

#line default
#line hidden
            @__ctrl = @__ctrl2;

            return @__ctrl;
        }
        
        /// <summary>
        /// This literal contains a closing div tag. It renders right after the popup div, so that
        /// closing tag pairs with a div opened by earlier markup in render order. Moving this call
        /// or the popup call breaks the nesting of the output HTML.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control713() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n\r\n       </div>\r\n    ");

#line 148 "..\..\admin\systemsettings\default.aspx"
            this.__PageInspector_SetTraceData(@__ctrl, null, 137944, 23, true);

#line default
#line hidden
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the server HtmlForm, stores it in form1 and returns it to __BuildControlTree.
        /// Every postback control on the page is a descendant of this one form.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlForm @__BuildControlform1() {
            global::System.Web.UI.HtmlControls.HtmlForm @__ctrl;
            global::System.Web.UI.HtmlControls.HtmlForm @__ctrl2;
            @__ctrl2 = new global::System.Web.UI.HtmlControls.HtmlForm();
            this.form1 = @__ctrl2;
            @__ctrl2.ID = "form1";

#line 5 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl3 = this.@__BuildControl__control9();

#line default
#line hidden
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl2));
            @__parser.AddParsedSubObject(@__ctrl3);

#line 8 "..\..\admin\systemsettings\default.aspx"
            // The RadScriptManager is the first control added after the opening literal. It comes
            // ahead of the RadAjaxManager, the script block and the RadAjaxPanel, all of which
            // depend on the page's script manager.
            global::Telerik.Web.UI.RadScriptManager @__ctrl4 = this.@__BuildControlRadScriptManager1();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl4);

#line 13 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl5 = this.@__BuildControl__control10();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl5);

#line 20 "..\..\admin\systemsettings\default.aspx"
            // The RadAjaxManager is built by its own method and placed before the main panel in
            // the form's child list.
            global::Telerik.Web.UI.RadAjaxManager @__ctrl6 = this.@__BuildControlRadAjaxManager1();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl6);

#line 28 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl7 = this.@__BuildControl__control24();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl7);

#line 30 "..\..\admin\systemsettings\default.aspx"
            // A RadScriptBlock holds inline script markup so that the script stays in place when
            // ajax requests update regions of the page. It is added before the main panel.
            global::Telerik.Web.UI.RadScriptBlock @__ctrl8 = this.@__BuildControlRadScriptBlock1();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl8);

#line 33 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl9 = this.@__BuildControl__control25();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl9);

#line 36 "..\..\admin\systemsettings\default.aspx"
            // The main panel is placed inside the form. This placement is what lets its
            // LinkButtons and validators post back; controls that post back throw at render time
            // if they are outside a server form.
            global::Telerik.Web.UI.RadAjaxPanel @__ctrl10 = this.@__BuildControlMainPanel();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl10);

#line 137 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl11 = this.@__BuildControl__control712();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl11);

#line 143 "..\..\admin\systemsettings\default.aspx"
            // The popup div is a sibling that follows the main panel inside the form, not a child
            // of the panel. Its content is not part of what the panel's own markup wraps.
            global::System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl12 = this.@__BuildControlPopUpMessage();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl12);

#line 148 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl13 = this.@__BuildControl__control713();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl13);

#line 4 "..\..\admin\systemsettings\default.aspx"
            // Records trace data for the form after its children are attached, using false as the
            // last argument, the same as the other element builders.
            this.__PageInspector_SetTraceData(@__ctrl2, null, 14428, 123546, false);

#line default
#line hidden
            @__ctrl = @__ctrl2;

            return @__ctrl;
        }
        
        /// <summary>
        /// The final literal closes the body and html elements. It must stay the last child added
        /// to the page, or later top-level output would render after the closing html tag.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control714() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n</body>\r\n</html>");

#line 154 "..\..\admin\systemsettings\default.aspx"
            this.__PageInspector_SetTraceData(@__ctrl, null, 137974, 18, true);

#line default
#line hidden
            return @__ctrl;
        }
        
        /// <summary>
        /// Populates the page itself. It applies page-level settings first and then appends the
        /// five top-level children in document order: a literal, the HtmlHead, a literal, the form
        /// and the closing literal. Nothing else is added at this level.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControlTree(global::ASP.admin_systemsettings_default_aspx @__ctrl) {
            // ViewStateEncryptionMode.Always encrypts this page's view state on every response,
            // whether or not any control asks for encryption. A value posted back without that
            // encryption fails to load.
            @__ctrl.ViewStateEncryptionMode = global::System.Web.UI.ViewStateEncryptionMode.Always;
            // InitializeCulture runs before any child control is created. A culture it sets on the
            // thread is therefore already in effect while the builders below set their property
            // values.
            this.InitializeCulture();

#line 1 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl1 = this.@__BuildControl__control2();

#line default
#line hidden
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);

#line 1 "..\..\admin\systemsettings\default.aspx"
            // The HtmlHead is added before the form, and the body markup comes from the literal
            // between them. The page's Header property refers to this head control during the
            // lifecycle.
            global::System.Web.UI.HtmlControls.HtmlHead @__ctrl2 = this.@__BuildControlHead1();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl2);

#line 2 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl3 = this.@__BuildControl__control8();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl3);

#line 4 "..\..\admin\systemsettings\default.aspx"
            // The whole form subtree, including the main panel and popup, is built by this one
            // call and attached as a single child.
            global::System.Web.UI.HtmlControls.HtmlForm @__ctrl4 = this.@__BuildControlform1();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl4);

#line 154 "..\..\admin\systemsettings\default.aspx"
            global::System.Web.UI.LiteralControl @__ctrl5 = this.@__BuildControl__control714();

#line default
#line hidden
            @__parser.AddParsedSubObject(@__ctrl5);
        }

        /// <summary>
        /// Runs once per page instance when processing starts, before Init. It builds the entire
        /// control tree, so every control exists before any lifecycle event or postback data
        /// loading touches it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void FrameworkInitialize() {
            // The base implementation runs first, so the page's own framework setup is done before
            // any child controls are built.
            base.FrameworkInitialize();
            // Points the page at this class's shared string resource before the tree is built. The
            // offset 0 is passed as given.
            this.SetStringResourcePointer( ASP.admin_systemsettings_default_aspx.@__stringResource, 0);
            // The page passes itself as the root, so every top-level AddParsedSubObject call in
            // __BuildControlTree adds to the page's own Controls collection.
            this.@__BuildControlTree(this);
            // Registers the class's list of file dependencies with the page after the tree is
            // built.
            this.AddWrappedFileDependencies(ASP.admin_systemsettings_default_aspx.@__fileDependencies);
            // Turns on request validation for this request. Later reads of form, query string or
            // cookie values are checked for potentially dangerous markup and throw
            // HttpRequestValidationException if it is found. Post data loading happens after this
            // method, so those reads are covered.
            this.Request.ValidateInput();
        }
        
        /// <summary>
        /// Returns a fixed constant rather than computing a value. ASP.NET uses the page type's
        /// hash code when it checks posted view state, so the value has to stay the same for the
        /// page type; changing it makes view state from previously rendered copies of the page fail
        /// to load.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override int GetTypeHashCode() {

#line 1 "..\..\admin\systemsettings\default.aspx"
            return -191477720;

#line default
#line hidden
        }
        
        /// <summary>
        /// Only delegates to the base Page implementation, which runs the full page lifecycle,
        /// including FrameworkInitialize and the tree construction above.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override void ProcessRequest(global::System.Web.HttpContext context) {
            base.ProcessRequest(context);
        }
    }
}

#pragma warning restore 1591
