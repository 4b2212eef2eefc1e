/*
 * Assembles the add-password page's server control tree and supplies a way to create the page.
 * When the framework initializes the page, the tree is built in one pass. The page receives
 * leading markup, the head, the form and closing markup in that order. The form builder then
 * creates each child control through its own builder and attaches it, with literal markup
 * fragments in between that keep the page layout around each control. Before returning, each
 * builder shown reports its new control to the page's trace hook. A small factory class creates
 * the page with a plain constructor call. The assembly attribute on this line sets the assembly
 * version to 0.0.0.0.
 */
[assembly: global::System.Reflection.AssemblyVersionAttribute("0.0.0.0")]
namespace ASP {
    using System.Web;
    using System.Web.Security;
    using System.Web.SessionState;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    using Telerik.Web.UI;
    using Telerik.Web.UI.Calendar;
    
    
    public partial class passwords_shared_addpassword_aspx : global::passwords_shared_addpassword {
        
        /// <summary>
        /// Builds the page's HtmlForm and fills it with every server control the form holds,
        /// returning it fully populated. Children are attached in the order they are called here,
        /// and that order is the order they render in. Moving a pair of calls therefore moves that
        /// content on the page. The calls alternate between a literal markup fragment and a server
        /// control, and keeping that alternation intact keeps the surrounding markup next to the
        /// right control. It is called from the tree builder after the head has been added.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlForm __BuildControlform1() {
            System.Web.UI.HtmlControls.HtmlForm @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlForm();
            // Stores the form in the page's form1 field as soon as it exists. Page code using
            // form1 therefore gets this same instance, which later receives all the children.
            this.form1 = @__ctrl;
            // Gives the form a fixed server ID, set before any child is attached.
            @__ctrl.ID = "form1";
            System.Web.UI.LiteralControl __ctrl1 = this.__BuildControl__control10();
            // Children are added through IParserAccessor.AddParsedSubObject, the same route the
            // framework uses for parsed markup. Each call appends the object to the form's
            // Controls collection, so the call order below is the child order.
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(__ctrl1);
            // The Telerik script manager is attached ahead of the Ajax manager, the panel and
            // everything else in the form. It is therefore already in the tree before any control
            // that relies on it for client script.
            Telerik.Web.UI.RadScriptManager __ctrl2 = this.__BuildControlRadScriptManager1();
            @__parser.AddParsedSubObject(__ctrl2);
            System.Web.UI.LiteralControl __ctrl3 = this.__BuildControl__control11();
            @__parser.AddParsedSubObject(__ctrl3);
            // The Ajax manager comes directly after the script manager it relies on, and before
            // MainPanel and the rest of the form's controls.
            Telerik.Web.UI.RadAjaxManager __ctrl4 = this.__BuildControlRadAjaxManager1();
            @__parser.AddParsedSubObject(__ctrl4);
            System.Web.UI.LiteralControl __ctrl5 = this.__BuildControl__control161();
            @__parser.AddParsedSubObject(__ctrl5);
            // MainPanel is built complete, with whatever its own builder places inside it, before
            // being attached here. The generator settings, validators and hidden fields that
            // follow are its siblings directly under the form, not its children.
            Telerik.Web.UI.RadAjaxPanel __ctrl6 = this.__BuildControlMainPanel();
            @__parser.AddParsedSubObject(__ctrl6);
            System.Web.UI.LiteralControl __ctrl7 = this.__BuildControl__control610();
            @__parser.AddParsedSubObject(__ctrl7);
            // The option controls start here. They are checkboxes and text boxes for word phrases,
            // minimum and maximum length, character classes, special and bracket characters, word
            // settings and bad-password lists. Each one is followed by a literal fragment that
            // holds the markup up to the next control.
            System.Web.UI.WebControls.CheckBox __ctrl8 = this.__BuildControlPG_IncludeAlphaSpecial();
            @__parser.AddParsedSubObject(__ctrl8);
            System.Web.UI.LiteralControl __ctrl9 = this.__BuildControl__control611();
            @__parser.AddParsedSubObject(__ctrl9);
            System.Web.UI.WebControls.CheckBox __ctrl10 = this.__BuildControlPG_IncludeWordPhrases();
            @__parser.AddParsedSubObject(__ctrl10);
            System.Web.UI.LiteralControl __ctrl11 = this.__BuildControl__control612();
            @__parser.AddParsedSubObject(__ctrl11);
            // MinLength and MaxLength are separate TextBox controls with one literal between them.
            // Nothing in these builders ties the two values together or checks that minimum is
            // below maximum.
            System.Web.UI.WebControls.TextBox __ctrl12 = this.__BuildControlMinLength();
            @__parser.AddParsedSubObject(__ctrl12);
            System.Web.UI.LiteralControl __ctrl13 = this.__BuildControl__control613();
            @__parser.AddParsedSubObject(__ctrl13);
            System.Web.UI.WebControls.TextBox __ctrl14 = this.__BuildControlMaxLength();
            @__parser.AddParsedSubObject(__ctrl14);
            System.Web.UI.LiteralControl __ctrl15 = this.__BuildControl__control614();
            @__parser.AddParsedSubObject(__ctrl15);
            System.Web.UI.WebControls.CheckBox __ctrl16 = this.__BuildControlLowerCaseChars();
            @__parser.AddParsedSubObject(__ctrl16);
            System.Web.UI.LiteralControl __ctrl17 = this.__BuildControl__control615();
            @__parser.AddParsedSubObject(__ctrl17);
            System.Web.UI.WebControls.CheckBox __ctrl18 = this.__BuildControlUpperCaseChars();
            @__parser.AddParsedSubObject(__ctrl18);
            System.Web.UI.LiteralControl __ctrl19 = this.__BuildControl__control616();
            @__parser.AddParsedSubObject(__ctrl19);
            System.Web.UI.WebControls.CheckBox __ctrl20 = this.__BuildControlNumberChars();
            @__parser.AddParsedSubObject(__ctrl20);
            System.Web.UI.LiteralControl __ctrl21 = this.__BuildControl__control617();
            @__parser.AddParsedSubObject(__ctrl21);
            System.Web.UI.WebControls.CheckBox __ctrl22 = this.__BuildControlIncludeHigherAlphaRatio();
            @__parser.AddParsedSubObject(__ctrl22);
            System.Web.UI.LiteralControl __ctrl23 = this.__BuildControl__control618();
            @__parser.AddParsedSubObject(__ctrl23);
            System.Web.UI.WebControls.CheckBox __ctrl24 = this.__BuildControlIncludeAmbiguousChars();
            @__parser.AddParsedSubObject(__ctrl24);
            System.Web.UI.LiteralControl __ctrl25 = this.__BuildControl__control619();
            @__parser.AddParsedSubObject(__ctrl25);
            // Each of these options is a pair: the IncludeSpecialChars checkbox is followed, after
            // one literal, by the SpecialChars text box. IncludeBrackets and BracketChars below
            // follow the same checkbox-then-text-box pattern.
            System.Web.UI.WebControls.CheckBox __ctrl26 = this.__BuildControlIncludeSpecialChars();
            @__parser.AddParsedSubObject(__ctrl26);
            System.Web.UI.LiteralControl __ctrl27 = this.__BuildControl__control620();
            @__parser.AddParsedSubObject(__ctrl27);
            System.Web.UI.WebControls.TextBox __ctrl28 = this.__BuildControlSpecialChars();
            @__parser.AddParsedSubObject(__ctrl28);
            System.Web.UI.LiteralControl __ctrl29 = this.__BuildControl__control621();
            @__parser.AddParsedSubObject(__ctrl29);
            System.Web.UI.WebControls.CheckBox __ctrl30 = this.__BuildControlIncludeBrackets();
            @__parser.AddParsedSubObject(__ctrl30);
            System.Web.UI.LiteralControl __ctrl31 = this.__BuildControl__control622();
            @__parser.AddParsedSubObject(__ctrl31);
            System.Web.UI.WebControls.TextBox __ctrl32 = this.__BuildControlBracketChars();
            @__parser.AddParsedSubObject(__ctrl32);
            System.Web.UI.LiteralControl __ctrl33 = this.__BuildControl__control623();
            @__parser.AddParsedSubObject(__ctrl33);
            // PG_NumberOfWords, PG_MaximumWordLength, PG_PrefixAppendWords and
            // PG_SeparateWordsWith are four text boxes in a row, each followed by a literal. Their
            // posted values arrive as text, so any numeric use has to parse them.
            System.Web.UI.WebControls.TextBox __ctrl34 = this.__BuildControlPG_NumberOfWords();
            @__parser.AddParsedSubObject(__ctrl34);
            System.Web.UI.LiteralControl __ctrl35 = this.__BuildControl__control624();
            @__parser.AddParsedSubObject(__ctrl35);
            System.Web.UI.WebControls.TextBox __ctrl36 = this.__BuildControlPG_MaximumWordLength();
            @__parser.AddParsedSubObject(__ctrl36);
            System.Web.UI.LiteralControl __ctrl37 = this.__BuildControl__control625();
            @__parser.AddParsedSubObject(__ctrl37);
            System.Web.UI.WebControls.TextBox __ctrl38 = this.__BuildControlPG_PrefixAppendWords();
            @__parser.AddParsedSubObject(__ctrl38);
            System.Web.UI.LiteralControl __ctrl39 = this.__BuildControl__control626();
            @__parser.AddParsedSubObject(__ctrl39);
            System.Web.UI.WebControls.TextBox __ctrl40 = this.__BuildControlPG_SeparateWordsWith();
            @__parser.AddParsedSubObject(__ctrl40);
            System.Web.UI.LiteralControl __ctrl41 = this.__BuildControl__control627();
            @__parser.AddParsedSubObject(__ctrl41);
            // BadPasswords and BadPasswordFound are both text boxes. So are PasswordVisible,
            // UsernameVisible and PasswordStrengthVisible, despite their flag-like names, so any
            // check of their values works on strings rather than booleans.
            System.Web.UI.WebControls.TextBox __ctrl42 = this.__BuildControlBadPasswords();
            @__parser.AddParsedSubObject(__ctrl42);
            System.Web.UI.LiteralControl __ctrl43 = this.__BuildControl__control628();
            @__parser.AddParsedSubObject(__ctrl43);
            System.Web.UI.WebControls.TextBox __ctrl44 = this.__BuildControlBadPasswordFound();
            @__parser.AddParsedSubObject(__ctrl44);
            System.Web.UI.LiteralControl __ctrl45 = this.__BuildControl__control629();
            @__parser.AddParsedSubObject(__ctrl45);
            System.Web.UI.WebControls.TextBox __ctrl46 = this.__BuildControlPasswordVisible();
            @__parser.AddParsedSubObject(__ctrl46);
            System.Web.UI.LiteralControl __ctrl47 = this.__BuildControl__control630();
            @__parser.AddParsedSubObject(__ctrl47);
            System.Web.UI.WebControls.TextBox __ctrl48 = this.__BuildControlUsernameVisible();
            @__parser.AddParsedSubObject(__ctrl48);
            System.Web.UI.LiteralControl __ctrl49 = this.__BuildControl__control631();
            @__parser.AddParsedSubObject(__ctrl49);
            System.Web.UI.WebControls.TextBox __ctrl50 = this.__BuildControlPasswordStrengthVisible();
            @__parser.AddParsedSubObject(__ctrl50);
            System.Web.UI.LiteralControl __ctrl51 = this.__BuildControl__control632();
            @__parser.AddParsedSubObject(__ctrl51);
            // Ten GenericFieldN_Visible checkboxes follow, for N from 1 to 10 in ascending order.
            // Each generic field number ends up with one checkbox here, plus one text box in each
            // of the two groups of ten that follow.
            System.Web.UI.WebControls.CheckBox __ctrl52 = this.__BuildControlGenericField1_Visible();
            @__parser.AddParsedSubObject(__ctrl52);
            System.Web.UI.LiteralControl __ctrl53 = this.__BuildControl__control633();
            @__parser.AddParsedSubObject(__ctrl53);
            System.Web.UI.WebControls.CheckBox __ctrl54 = this.__BuildControlGenericField2_Visible();
            @__parser.AddParsedSubObject(__ctrl54);
            System.Web.UI.LiteralControl __ctrl55 = this.__BuildControl__control634();
            @__parser.AddParsedSubObject(__ctrl55);
            System.Web.UI.WebControls.CheckBox __ctrl56 = this.__BuildControlGenericField3_Visible();
            @__parser.AddParsedSubObject(__ctrl56);
            System.Web.UI.LiteralControl __ctrl57 = this.__BuildControl__control635();
            @__parser.AddParsedSubObject(__ctrl57);
            System.Web.UI.WebControls.CheckBox __ctrl58 = this.__BuildControlGenericField4_Visible();
            @__parser.AddParsedSubObject(__ctrl58);
            System.Web.UI.LiteralControl __ctrl59 = this.__BuildControl__control636();
            @__parser.AddParsedSubObject(__ctrl59);
            System.Web.UI.WebControls.CheckBox __ctrl60 = this.__BuildControlGenericField5_Visible();
            @__parser.AddParsedSubObject(__ctrl60);
            System.Web.UI.LiteralControl __ctrl61 = this.__BuildControl__control637();
            @__parser.AddParsedSubObject(__ctrl61);
            System.Web.UI.WebControls.CheckBox __ctrl62 = this.__BuildControlGenericField6_Visible();
            @__parser.AddParsedSubObject(__ctrl62);
            System.Web.UI.LiteralControl __ctrl63 = this.__BuildControl__control638();
            @__parser.AddParsedSubObject(__ctrl63);
            System.Web.UI.WebControls.CheckBox __ctrl64 = this.__BuildControlGenericField7_Visible();
            @__parser.AddParsedSubObject(__ctrl64);
            System.Web.UI.LiteralControl __ctrl65 = this.__BuildControl__control639();
            @__parser.AddParsedSubObject(__ctrl65);
            System.Web.UI.WebControls.CheckBox __ctrl66 = this.__BuildControlGenericField8_Visible();
            @__parser.AddParsedSubObject(__ctrl66);
            System.Web.UI.LiteralControl __ctrl67 = this.__BuildControl__control640();
            @__parser.AddParsedSubObject(__ctrl67);
            System.Web.UI.WebControls.CheckBox __ctrl68 = this.__BuildControlGenericField9_Visible();
            @__parser.AddParsedSubObject(__ctrl68);
            System.Web.UI.LiteralControl __ctrl69 = this.__BuildControl__control641();
            @__parser.AddParsedSubObject(__ctrl69);
            System.Web.UI.WebControls.CheckBox __ctrl70 = this.__BuildControlGenericField10_Visible();
            @__parser.AddParsedSubObject(__ctrl70);
            System.Web.UI.LiteralControl __ctrl71 = this.__BuildControl__control642();
            @__parser.AddParsedSubObject(__ctrl71);
            // The FieldType text boxes repeat the 1 to 10 numbering of the checkboxes above, one
            // per generic field, in the same ascending order.
            System.Web.UI.WebControls.TextBox __ctrl72 = this.__BuildControlGenericField1FieldType();
            @__parser.AddParsedSubObject(__ctrl72);
            System.Web.UI.LiteralControl __ctrl73 = this.__BuildControl__control643();
            @__parser.AddParsedSubObject(__ctrl73);
            System.Web.UI.WebControls.TextBox __ctrl74 = this.__BuildControlGenericField2FieldType();
            @__parser.AddParsedSubObject(__ctrl74);
            System.Web.UI.LiteralControl __ctrl75 = this.__BuildControl__control644();
            @__parser.AddParsedSubObject(__ctrl75);
            System.Web.UI.WebControls.TextBox __ctrl76 = this.__BuildControlGenericField3FieldType();
            @__parser.AddParsedSubObject(__ctrl76);
            System.Web.UI.LiteralControl __ctrl77 = this.__BuildControl__control645();
            @__parser.AddParsedSubObject(__ctrl77);
            System.Web.UI.WebControls.TextBox __ctrl78 = this.__BuildControlGenericField4FieldType();
            @__parser.AddParsedSubObject(__ctrl78);
            System.Web.UI.LiteralControl __ctrl79 = this.__BuildControl__control646();
            @__parser.AddParsedSubObject(__ctrl79);
            System.Web.UI.WebControls.TextBox __ctrl80 = this.__BuildControlGenericField5FieldType();
            @__parser.AddParsedSubObject(__ctrl80);
            System.Web.UI.LiteralControl __ctrl81 = this.__BuildControl__control647();
            @__parser.AddParsedSubObject(__ctrl81);
            System.Web.UI.WebControls.TextBox __ctrl82 = this.__BuildControlGenericField6FieldType();
            @__parser.AddParsedSubObject(__ctrl82);
            System.Web.UI.LiteralControl __ctrl83 = this.__BuildControl__control648();
            @__parser.AddParsedSubObject(__ctrl83);
            System.Web.UI.WebControls.TextBox __ctrl84 = this.__BuildControlGenericField7FieldType();
            @__parser.AddParsedSubObject(__ctrl84);
            System.Web.UI.LiteralControl __ctrl85 = this.__BuildControl__control649();
            @__parser.AddParsedSubObject(__ctrl85);
            System.Web.UI.WebControls.TextBox __ctrl86 = this.__BuildControlGenericField8FieldType();
            @__parser.AddParsedSubObject(__ctrl86);
            System.Web.UI.LiteralControl __ctrl87 = this.__BuildControl__control650();
            @__parser.AddParsedSubObject(__ctrl87);
            System.Web.UI.WebControls.TextBox __ctrl88 = this.__BuildControlGenericField9FieldType();
            @__parser.AddParsedSubObject(__ctrl88);
            System.Web.UI.LiteralControl __ctrl89 = this.__BuildControl__control651();
            @__parser.AddParsedSubObject(__ctrl89);
            System.Web.UI.WebControls.TextBox __ctrl90 = this.__BuildControlGenericField10FieldType();
            @__parser.AddParsedSubObject(__ctrl90);
            System.Web.UI.LiteralControl __ctrl91 = this.__BuildControl__control652();
            @__parser.AddParsedSubObject(__ctrl91);
            // The PasswordGeneratorID text boxes are the third group of ten, again numbered 1 to
            // 10. This completes three controls per generic field number.
            System.Web.UI.WebControls.TextBox __ctrl92 = this.__BuildControlGenericField1PasswordGeneratorID();
            @__parser.AddParsedSubObject(__ctrl92);
            System.Web.UI.LiteralControl __ctrl93 = this.__BuildControl__control653();
            @__parser.AddParsedSubObject(__ctrl93);
            System.Web.UI.WebControls.TextBox __ctrl94 = this.__BuildControlGenericField2PasswordGeneratorID();
            @__parser.AddParsedSubObject(__ctrl94);
            System.Web.UI.LiteralControl __ctrl95 = this.__BuildControl__control654();
            @__parser.AddParsedSubObject(__ctrl95);
            System.Web.UI.WebControls.TextBox __ctrl96 = this.__BuildControlGenericField3PasswordGeneratorID();
            @__parser.AddParsedSubObject(__ctrl96);
            System.Web.UI.LiteralControl __ctrl97 = this.__BuildControl__control655();
            @__parser.AddParsedSubObject(__ctrl97);
            System.Web.UI.WebControls.TextBox __ctrl98 = this.__BuildControlGenericField4PasswordGeneratorID();
            @__parser.AddParsedSubObject(__ctrl98);
            System.Web.UI.LiteralControl __ctrl99 = this.__BuildControl__control656();
            @__parser.AddParsedSubObject(__ctrl99);
            System.Web.UI.WebControls.TextBox __ctrl100 = this.__BuildControlGenericField5PasswordGeneratorID();
            @__parser.AddParsedSubObject(__ctrl100);
            System.Web.UI.LiteralControl __ctrl101 = this.__BuildControl__control657();
            @__parser.AddParsedSubObject(__ctrl101);
            System.Web.UI.WebControls.TextBox __ctrl102 = this.__BuildControlGenericField6PasswordGeneratorID();
            @__parser.AddParsedSubObject(__ctrl102);
            System.Web.UI.LiteralControl __ctrl103 = this.__BuildControl__control658();
            @__parser.AddParsedSubObject(__ctrl103);
            System.Web.UI.WebControls.TextBox __ctrl104 = this.__BuildControlGenericField7PasswordGeneratorID();
            @__parser.AddParsedSubObject(__ctrl104);
            System.Web.UI.LiteralControl __ctrl105 = this.__BuildControl__control659();
            @__parser.AddParsedSubObject(__ctrl105);
            System.Web.UI.WebControls.TextBox __ctrl106 = this.__BuildControlGenericField8PasswordGeneratorID();
            @__parser.AddParsedSubObject(__ctrl106);
            System.Web.UI.LiteralControl __ctrl107 = this.__BuildControl__control660();
            @__parser.AddParsedSubObject(__ctrl107);
            System.Web.UI.WebControls.TextBox __ctrl108 = this.__BuildControlGenericField9PasswordGeneratorID();
            @__parser.AddParsedSubObject(__ctrl108);
            System.Web.UI.LiteralControl __ctrl109 = this.__BuildControl__control661();
            @__parser.AddParsedSubObject(__ctrl109);
            System.Web.UI.WebControls.TextBox __ctrl110 = this.__BuildControlGenericField10PasswordGeneratorID();
            @__parser.AddParsedSubObject(__ctrl110);
            System.Web.UI.LiteralControl __ctrl111 = this.__BuildControl__control662();
            @__parser.AddParsedSubObject(__ctrl111);
            // Validators start after all the input settings. Required-field validators come first
            // for Title, UserName and Description, then one per generic field from 1 to 10.
            // AccountType, URL, Password, ConfirmPassword, ExpiryDate and Notes follow. A
            // validator finds its target by control ID when validation runs, so its place in the
            // tree decides where its message renders, not which control it checks.
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl112 = this.__BuildControlTitle_RequiredFieldValidator();
            @__parser.AddParsedSubObject(__ctrl112);
            System.Web.UI.LiteralControl __ctrl113 = this.__BuildControl__control663();
            @__parser.AddParsedSubObject(__ctrl113);
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl114 = this.__BuildControlUserName_RequiredFieldValidator();
            @__parser.AddParsedSubObject(__ctrl114);
            System.Web.UI.LiteralControl __ctrl115 = this.__BuildControl__control664();
            @__parser.AddParsedSubObject(__ctrl115);
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl116 = this.__BuildControlDescription_RequiredFieldValidator();
            @__parser.AddParsedSubObject(__ctrl116);
            System.Web.UI.LiteralControl __ctrl117 = this.__BuildControl__control665();
            @__parser.AddParsedSubObject(__ctrl117);
            // These ten validators match the generic field numbers 1 to 10 above, one per field,
            // in the same order.
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl118 = this.__BuildControlGenericField1_RequiredFieldValidator();
            @__parser.AddParsedSubObject(__ctrl118);
            System.Web.UI.LiteralControl __ctrl119 = this.__BuildControl__control666();
            @__parser.AddParsedSubObject(__ctrl119);
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl120 = this.__BuildControlGenericField2_RequiredFieldValidator();
            @__parser.AddParsedSubObject(__ctrl120);
            System.Web.UI.LiteralControl __ctrl121 = this.__BuildControl__control667();
            @__parser.AddParsedSubObject(__ctrl121);
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl122 = this.__BuildControlGenericField3_RequiredFieldValidator();
            @__parser.AddParsedSubObject(__ctrl122);
            System.Web.UI.LiteralControl __ctrl123 = this.__BuildControl__control668();
            @__parser.AddParsedSubObject(__ctrl123);
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl124 = this.__BuildControlGenericField4_RequiredFieldValidator();
            @__parser.AddParsedSubObject(__ctrl124);
            System.Web.UI.LiteralControl __ctrl125 = this.__BuildControl__control669();
            @__parser.AddParsedSubObject(__ctrl125);
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl126 = this.__BuildControlGenericField5_RequiredFieldValidator();
            @__parser.AddParsedSubObject(__ctrl126);
            System.Web.UI.LiteralControl __ctrl127 = this.__BuildControl__control670();
            @__parser.AddParsedSubObject(__ctrl127);
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl128 = this.__BuildControlGenericField6_RequiredFieldValidator();
            @__parser.AddParsedSubObject(__ctrl128);
            System.Web.UI.LiteralControl __ctrl129 = this.__BuildControl__control671();
            @__parser.AddParsedSubObject(__ctrl129);
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl130 = this.__BuildControlGenericField7_RequiredFieldValidator();
            @__parser.AddParsedSubObject(__ctrl130);
            System.Web.UI.LiteralControl __ctrl131 = this.__BuildControl__control672();
            @__parser.AddParsedSubObject(__ctrl131);
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl132 = this.__BuildControlGenericField8_RequiredFieldValidator();
            @__parser.AddParsedSubObject(__ctrl132);
            System.Web.UI.LiteralControl __ctrl133 = this.__BuildControl__control673();
            @__parser.AddParsedSubObject(__ctrl133);
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl134 = this.__BuildControlGenericField9_RequiredFieldValidator();
            @__parser.AddParsedSubObject(__ctrl134);
            System.Web.UI.LiteralControl __ctrl135 = this.__BuildControl__control674();
            @__parser.AddParsedSubObject(__ctrl135);
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl136 = this.__BuildControlGenericField10_RequiredFieldValidator();
            @__parser.AddParsedSubObject(__ctrl136);
            System.Web.UI.LiteralControl __ctrl137 = this.__BuildControl__control675();
            @__parser.AddParsedSubObject(__ctrl137);
            // Despite its name, this is a CustomValidator rather than a RequiredFieldValidator. It
            // passes or fails according to its validation handler, not by a plain test for an
            // empty value.
            System.Web.UI.WebControls.CustomValidator __ctrl138 = this.__BuildControlAccountType_RequiredFieldValidator();
            @__parser.AddParsedSubObject(__ctrl138);
            System.Web.UI.LiteralControl __ctrl139 = this.__BuildControl__control676();
            @__parser.AddParsedSubObject(__ctrl139);
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl140 = this.__BuildControlURL_RequiredFieldValidator();
            @__parser.AddParsedSubObject(__ctrl140);
            System.Web.UI.LiteralControl __ctrl141 = this.__BuildControl__control677();
            @__parser.AddParsedSubObject(__ctrl141);
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl142 = this.__BuildControlPassword_RequiredFieldValidator();
            @__parser.AddParsedSubObject(__ctrl142);
            System.Web.UI.LiteralControl __ctrl143 = this.__BuildControl__control678();
            @__parser.AddParsedSubObject(__ctrl143);
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl144 = this.__BuildControlConfirmPassword_RequiredFieldValidator();
            @__parser.AddParsedSubObject(__ctrl144);
            System.Web.UI.LiteralControl __ctrl145 = this.__BuildControl__control679();
            @__parser.AddParsedSubObject(__ctrl145);
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl146 = this.__BuildControlExpiryDate_RequiredFieldValidator();
            @__parser.AddParsedSubObject(__ctrl146);
            System.Web.UI.LiteralControl __ctrl147 = this.__BuildControl__control680();
            @__parser.AddParsedSubObject(__ctrl147);
            System.Web.UI.WebControls.RequiredFieldValidator __ctrl148 = this.__BuildControlNotes_RequiredFieldValidator();
            @__parser.AddParsedSubObject(__ctrl148);
            System.Web.UI.LiteralControl __ctrl149 = this.__BuildControl__control681();
            @__parser.AddParsedSubObject(__ctrl149);
            // The CompareValidator and the RegularExpressionValidator come after all the
            // required-field validators. As with those, their position only affects where their
            // messages appear.
            System.Web.UI.WebControls.CompareValidator __ctrl150 = this.__BuildControlCompareValidator1();
            @__parser.AddParsedSubObject(__ctrl150);
            System.Web.UI.LiteralControl __ctrl151 = this.__BuildControl__control682();
            @__parser.AddParsedSubObject(__ctrl151);
            System.Web.UI.WebControls.RegularExpressionValidator __ctrl152 = this.__BuildControlRegularExpressionValidator1();
            @__parser.AddParsedSubObject(__ctrl152);
            System.Web.UI.LiteralControl __ctrl153 = this.__BuildControl__control683();
            @__parser.AddParsedSubObject(__ctrl153);
            // The ValidationSummary is placed after every validator. It lists the error messages
            // of the failing validators in its validation group and does not validate anything
            // itself.
            System.Web.UI.WebControls.ValidationSummary __ctrl154 = this.__BuildControlValidationSummary1();
            @__parser.AddParsedSubObject(__ctrl154);
            System.Web.UI.LiteralControl __ctrl155 = this.__BuildControl__control684();
            @__parser.AddParsedSubObject(__ctrl155);
            // Three hidden inputs begin here. Their values are sent to the browser and come back
            // with each postback of the form, so client script can set them and server code can
            // read them on the next request.
            System.Web.UI.HtmlControls.HtmlInputHidden __ctrl156 = this.__BuildControlhiddenPasswordField();
            @__parser.AddParsedSubObject(__ctrl156);
            System.Web.UI.LiteralControl __ctrl157 = this.__BuildControl__control685();
            @__parser.AddParsedSubObject(__ctrl157);
            // hidingClass is another HtmlInputHidden. Like the one before it, it carries a value
            // round trip between browser and server but shows nothing on the page.
            System.Web.UI.HtmlControls.HtmlInputHidden __ctrl158 = this.__BuildControlhidingClass();
            @__parser.AddParsedSubObject(__ctrl158);
            System.Web.UI.LiteralControl __ctrl159 = this.__BuildControl__control686();
            @__parser.AddParsedSubObject(__ctrl159);
            // DomainorHostField is the third hidden input and the last one before the link button.
            System.Web.UI.HtmlControls.HtmlInputHidden __ctrl160 = this.__BuildControlDomainorHostField();
            @__parser.AddParsedSubObject(__ctrl160);
            System.Web.UI.LiteralControl __ctrl161 = this.__BuildControl__control687();
            @__parser.AddParsedSubObject(__ctrl161);
            // The LinkButton renders as a link whose click posts the form back through client
            // script, so it only works with script enabled in the browser.
            System.Web.UI.WebControls.LinkButton __ctrl162 = this.__BuildControlAddAuditLink();
            @__parser.AddParsedSubObject(__ctrl162);
            System.Web.UI.LiteralControl __ctrl163 = this.__BuildControl__control688();
            @__parser.AddParsedSubObject(__ctrl163);
            // PopUpMessage is an HtmlGenericControl, a server-side handle on a plain HTML element.
            // It is the last server control in the form before the final literal.
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl164 = this.__BuildControlPopUpMessage();
            @__parser.AddParsedSubObject(__ctrl164);
            System.Web.UI.LiteralControl __ctrl165 = this.__BuildControl__control689();
            @__parser.AddParsedSubObject(__ctrl165);
            // The completed form, a null, two fixed integers and a false flag are packed into an
            // array for the trace hook. This happens after every child has been attached, so the
            // reported control already holds its whole subtree.
            passwords_shared_addpassword_aspx __parameterReference = this;
            object[] __parameterValues = new object[] {
                    @__ctrl,
                    null,
                    28408,
                    100413,
                    false};
            __parameterReference.__PageInspector_SetTraceData(__parameterValues);
            // The form is returned to the tree builder. The tree builder attaches it to the page
            // after the literal that follows the head and before the closing markup.
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the final literal that closes the body and html elements. The tree builder
        /// attaches it last, so its text is the end of the page output. Its trace call passes true
        /// where the form's call passes false.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control690() {
            System.Web.UI.LiteralControl @__ctrl;
            // The string starts with a carriage return and line feed, so a line break comes before
            // the closing tags in the output.
            @__ctrl = new System.Web.UI.LiteralControl("\r\n</body>\r\n</html>");
            passwords_shared_addpassword_aspx __parameterReference = this;
            object[] __parameterValues = new object[] {
                    @__ctrl,
                    null,
                    128821,
                    18,
                    true};
            __parameterReference.__PageInspector_SetTraceData(__parameterValues);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the page's top-level tree on the instance passed in, which FrameworkInitialize
        /// supplies as this page. Five children are added in order: a leading literal, the head, a
        /// literal, the populated form and the closing literal. That order is the page's output
        /// order.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControlTree(passwords_shared_addpassword_aspx __ctrl) {
            // Set before any child control exists, so view state for the whole page is always
            // encrypted, whatever individual controls request.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always;
            // Culture initialization runs before any control is built. Culture-sensitive values
            // read while controls are created therefore follow the culture chosen here rather than
            // the default.
            this.InitializeCulture();
            System.Web.UI.LiteralControl __ctrl1 = this.__BuildControl__control2();
            // Uses the same attach route as the form builder: each call appends to the page's own
            // Controls collection.
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            @__parser.AddParsedSubObject(__ctrl1);
            System.Web.UI.HtmlControls.HtmlHead __ctrl2 = this.__BuildControlHead1();
            @__parser.AddParsedSubObject(__ctrl2);
            System.Web.UI.LiteralControl __ctrl3 = this.__BuildControl__control9();
            @__parser.AddParsedSubObject(__ctrl3);
            // The form builder finishes all its child work before returning. The page therefore
            // receives a form that already holds every one of its controls.
            System.Web.UI.HtmlControls.HtmlForm __ctrl4 = this.__BuildControlform1();
            @__parser.AddParsedSubObject(__ctrl4);
            System.Web.UI.LiteralControl __ctrl5 = this.__BuildControl__control690();
            @__parser.AddParsedSubObject(__ctrl5);
        }
        
        /// <summary>
        /// Sets up the page before the request lifecycle events run. It initializes the base page,
        /// registers the string resource, builds the whole control tree, registers file
        /// dependencies and switches off request validation. Building the tree here means every
        /// control exists by the time the page's Init stage starts.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void FrameworkInitialize() {
            // Base initialization runs first, so the page infrastructure is ready before the
            // resource pointer is set and the tree is built.
            base.FrameworkInitialize();
            // __stringResource is registered at offset 0 before the tree is built, so it is in
            // place before any control is created.
            this.SetStringResourcePointer(__stringResource, 0);
            this.__BuildControlTree(this);
            // Runs only after the tree is complete and registers the file paths held in
            // __fileDependencies with the page.
            this.AddWrappedFileDependencies(__fileDependencies);
            // Turns off request validation for this page. Posted values that look like markup are
            // not rejected by the framework before page code sees them, so any check of such input
            // falls to the page's own code and validators.
            this.ValidateRequestMode = System.Web.UI.ValidateRequestMode.Disabled;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override int GetTypeHashCode() {
            // Returns a fixed value that is the same for every instance of this page. The
            // framework uses the page's type hash when it processes view state, so the value must
            // stay stable between the request that renders the page and the postback.
            return -1258261698;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override void ProcessRequest(System.Web.HttpContext context) {
            // Passes the context straight to the base page, which runs the full page lifecycle on
            // this instance, including the tree built in FrameworkInitialize.
            base.ProcessRequest(context);
        }
    }
}

namespace __ASP {
    /// <summary>
    ///FastObjectFactory_app_web_addpassword_aspx_408d15b8 class.
    ///This class is used to create instance of ASP.passwords_shared_addpassword_aspx
    ///class without using reflection.
    ///</summary>
    internal class FastObjectFactory_app_web_addpassword_aspx_408d15b8 {
        
        /// <summary>
        ///Private constructor. This prevents accidentally creating instances of this
        ///class.
        ///</summary>
        private FastObjectFactory_app_web_addpassword_aspx_408d15b8() {
        }
        
        /// <summary>
        ///Creates an instance of ASP.passwords_shared_addpassword_aspx class.
        ///</summary>
        public static object Create_ASP_passwords_shared_addpassword_aspx() {
            // Creates a new page object on every call, so this factory never shares a page
            // instance between requests.
            object o = new ASP.passwords_shared_addpassword_aspx();
            return o;
        }
    }
}
