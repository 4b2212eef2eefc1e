/*
 * Builds part of the page's server control tree in code: each builder creates one control, stores
 * it in the page field of the same name where there is one, sets its properties and returns it so
 * a parent can add it. The two RadAjaxPanel builders collect their children through
 * AddParsedChildren, and MainPanel nests RadAjaxPanel1 among its own children. LiteralControl
 * builders supply the HTML text that sits between the server controls. The hidden TextBox builders
 * create the field-type and history-ID holders that Page_Load in the code-behind later fills from
 * the session and the database.
 */
using System.Web.UI;
using System.Web.UI.WebControls;

namespace ASP
{
    public partial class passwords_shared_viewhistory_aspx : global::passwords_Shared_viewhistory
    {
        /// <summary>
        /// Adds each child through the parent's IParserAccessor in argument order, so the order of
        /// the arguments is the order in which the pieces render; a Control converts to
        /// IParserAccessor implicitly, which is why no cast appears.
        /// </summary>
        private static void AddParsedChildren(Control parent, params Control[] children)
        {
            IParserAccessor accessor = parent;
            foreach (Control child in children)
            {
                accessor.AddParsedSubObject(child);
            }
        }

        /// <summary>
        /// Gives every hidden box the same setup: skin from this page first, then the ID, then
        /// Visible set to false so the box is not rendered to the browser while its Text stays
        /// readable from server code.
        /// </summary>
        private TextBox NewHiddenTextBox(string id)
        {
            TextBox box = new TextBox();
            box.ApplyStyleSheetSkin(this);
            box.ID = id;
            box.Visible = false;
            return box;
        }

        /// <summary>
        /// Starts each field-type box at "1"; Page_Load replaces that text with the row's
        /// genericfieldNfieldtype value when exactly one history row is found, so "1" is what the
        /// box holds until a row is read.
        /// </summary>
        private TextBox NewHiddenFieldTypeBox(string id)
        {
            TextBox box = NewHiddenTextBox(id);
            box.Text = "1";
            return box;
        }

        /// <summary>
        /// Builds the inner panel that holds the history record's display: header, change details,
        /// title, user name, description, the ten generic-field blocks, account type, URL,
        /// password, expiry date and notes, then the Previous, Next and Close buttons, with a
        /// literal between each pair.
        /// </summary>
        private Telerik.Web.UI.RadAjaxPanel __BuildControlRadAjaxPanel1()
        {
            Telerik.Web.UI.RadAjaxPanel panel = new Telerik.Web.UI.RadAjaxPanel();
            // The page field is assigned before the children are built, so RadAjaxPanel1 is
            // already set while the child builders below run.
            RadAjaxPanel1 = panel;
            panel.ApplyStyleSheetSkin(this);
            panel.ID = "RadAjaxPanel1";
            panel.Attributes["style"] = "padding-top: 30px;";

            // All children are built as arguments first and only then added, so if one child
            // builder throws, none of them is added to the panel.
            AddParsedChildren(panel,
                __BuildControl__control16(),
                __BuildControlHeaderDiv(),
                __BuildControl__control20(),
                __BuildControlTopHorizLine(),
                __BuildControl__control23(),
                __BuildControlChangedByDiv(),
                __BuildControl__control29(),
                __BuildControlTitleDiv(),
                __BuildControl__control35(),
                __BuildControlUserNameDiv(),
                __BuildControl__control41(),
                __BuildControlDescriptionDiv(),
                __BuildControl__control47(),
                __BuildControlGenericField1Div(),
                __BuildControl__control53(),
                __BuildControlGenericField2Div(),
                __BuildControl__control59(),
                __BuildControlGenericField3Div(),
                __BuildControl__control65(),
                __BuildControlGenericField4Div(),
                __BuildControl__control71(),
                __BuildControlGenericField5Div(),
                __BuildControl__control77(),
                __BuildControlGenericField6Div(),
                __BuildControl__control83(),
                __BuildControlGenericField7Div(),
                __BuildControl__control89(),
                __BuildControlGenericField8Div(),
                __BuildControl__control95(),
                __BuildControlGenericField9Div(),
                __BuildControl__control101(),
                __BuildControlGenericField10Div(),
                __BuildControl__control107(),
                __BuildControlAccountTypeDiv(),
                __BuildControl__control115(),
                __BuildControlURLDiv(),
                __BuildControl__control121(),
                __BuildControlPasswordDiv(),
                __BuildControl__control127(),
                __BuildControlExpiryDateDiv(),
                __BuildControl__control133(),
                __BuildControlNotesDiv(),
                __BuildControl__control139(),
                __BuildControlBottomHorizLine(),
                __BuildControl__control142(),
                __BuildControlPreviousButton(),
                __BuildControl__control144(),
                __BuildControlNextButton(),
                __BuildControl__control146(),
                __BuildControlCloseButton(),
                __BuildControl__control147(),
                __BuildControlbottomPositionDiv(),
                __BuildControl__control148());

            return panel;
        }

        /// <summary>
        /// Closes two open div elements after RadAjaxPanel1 in MainPanel's output.
        /// </summary>
        private LiteralControl __BuildControl__control149()
        {
            return new LiteralControl("\r\n\r\n     </div>\r\n            </div>\r\n    ");
        }

        /// <summary>
        /// Builds the outer panel, which fills its container at 100% by 100% and scrolls through
        /// overflow auto; EnableAJAX is false, so this panel does not turn postbacks into partial
        /// updates. RadAjaxPanel1 is built here as one of its children, so the inner panel renders
        /// inside this one.
        /// </summary>
        private Telerik.Web.UI.RadAjaxPanel __BuildControlMainPanel()
        {
            Telerik.Web.UI.RadAjaxPanel panel = new Telerik.Web.UI.RadAjaxPanel();
            MainPanel = panel;
            panel.ApplyStyleSheetSkin(this);
            panel.ID = "MainPanel";
            panel.Width = new Unit(100d, UnitType.Percentage);
            panel.Height = new Unit(100d, UnitType.Percentage);
            panel.CssClass = "mainPanel";
            panel.EnableAJAX = false;
            panel.Attributes["style"] = "overflow: auto;";

            AddParsedChildren(panel,
                __BuildControl__control12(),
                __BuildControlImage2(),
                __BuildControl__control13(),
                __BuildControlRadCodeBlock1(),
                __BuildControl__control15(),
                __BuildControlRadAjaxPanel1(),
                __BuildControl__control149());

            return panel;
        }

        /// <summary>
        /// Closes the table layout that wraps the panels; the hidden boxes built after this point
        /// follow this markup in the output.
        /// </summary>
        private LiteralControl __BuildControl__control150()
        {
            return new LiteralControl("\r\n    </div>\r\n    </td>\r\n    </tr>\r\n    </table>\r\n    <!-- We use a hidden field to track the PasswordHistoryID record value so we can cycle through the records -->\r\n        ");
        }

        /// <summary>
        /// Each GenericFieldNFieldType builder stores its box in the matching page field, which is
        /// the name Page_Load writes through.
        /// </summary>
        private TextBox __BuildControlGenericField1FieldType()
        {
            GenericField1FieldType = NewHiddenFieldTypeBox("GenericField1FieldType");
            return GenericField1FieldType;
        }

        /// <summary>
        /// The "\r\n" literals between the hidden boxes only keep line breaks between them in the
        /// rendered output.
        /// </summary>
        private LiteralControl __BuildControl__control151()
        {
            return new LiteralControl("\r\n        ");
        }

        private TextBox __BuildControlGenericField2FieldType()
        {
            GenericField2FieldType = NewHiddenFieldTypeBox("GenericField2FieldType");
            return GenericField2FieldType;
        }

        private LiteralControl __BuildControl__control152()
        {
            return new LiteralControl("\r\n        ");
        }

        private TextBox __BuildControlGenericField3FieldType()
        {
            GenericField3FieldType = NewHiddenFieldTypeBox("GenericField3FieldType");
            return GenericField3FieldType;
        }

        private LiteralControl __BuildControl__control153()
        {
            return new LiteralControl("\r\n        ");
        }

        private TextBox __BuildControlGenericField4FieldType()
        {
            GenericField4FieldType = NewHiddenFieldTypeBox("GenericField4FieldType");
            return GenericField4FieldType;
        }

        private LiteralControl __BuildControl__control154()
        {
            return new LiteralControl("\r\n        ");
        }

        private TextBox __BuildControlGenericField5FieldType()
        {
            GenericField5FieldType = NewHiddenFieldTypeBox("GenericField5FieldType");
            return GenericField5FieldType;
        }

        private LiteralControl __BuildControl__control155()
        {
            return new LiteralControl("\r\n        ");
        }

        private TextBox __BuildControlGenericField6FieldType()
        {
            GenericField6FieldType = NewHiddenFieldTypeBox("GenericField6FieldType");
            return GenericField6FieldType;
        }

        private LiteralControl __BuildControl__control156()
        {
            return new LiteralControl("\r\n        ");
        }

        private TextBox __BuildControlGenericField7FieldType()
        {
            GenericField7FieldType = NewHiddenFieldTypeBox("GenericField7FieldType");
            return GenericField7FieldType;
        }

        private LiteralControl __BuildControl__control157()
        {
            return new LiteralControl("\r\n        ");
        }

        private TextBox __BuildControlGenericField8FieldType()
        {
            GenericField8FieldType = NewHiddenFieldTypeBox("GenericField8FieldType");
            return GenericField8FieldType;
        }

        private LiteralControl __BuildControl__control158()
        {
            return new LiteralControl("\r\n        ");
        }

        private TextBox __BuildControlGenericField9FieldType()
        {
            GenericField9FieldType = NewHiddenFieldTypeBox("GenericField9FieldType");
            return GenericField9FieldType;
        }

        private LiteralControl __BuildControl__control159()
        {
            return new LiteralControl("\r\n        ");
        }

        private TextBox __BuildControlGenericField10FieldType()
        {
            GenericField10FieldType = NewHiddenFieldTypeBox("GenericField10FieldType");
            return GenericField10FieldType;
        }

        private LiteralControl __BuildControl__control160()
        {
            return new LiteralControl("\r\n        ");
        }

        /// <summary>
        /// The two history-ID boxes get no starting text, so both read as empty until Page_Load
        /// copies one of them from the session; Page_Load's checks for neither or both being filled
        /// depend on that empty start.
        /// </summary>
        private TextBox __BuildControlLeftPasswordHistoryID()
        {
            LeftPasswordHistoryID = NewHiddenTextBox("LeftPasswordHistoryID");
            return LeftPasswordHistoryID;
        }

        private LiteralControl __BuildControl__control161()
        {
            return new LiteralControl("\r\n        ");
        }

        private TextBox __BuildControlRightPasswordHistoryID()
        {
            RightPasswordHistoryID = NewHiddenTextBox("RightPasswordHistoryID");
            return RightPasswordHistoryID;
        }

        /// <summary>
        /// Trailing whitespace after the last hidden box.
        /// </summary>
        private LiteralControl __BuildControl__control162()
        {
            return new LiteralControl(" \r\n    ");
        }
    }
}
