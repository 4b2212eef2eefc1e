/*
 * Builds part of a system-settings admin page's control tree: an action drop-down with its entries
 * and group separators, followed by HTML headings, a tooltip image, and Yes/No option lists for
 * several settings. Each builder creates one control, applies the page's stylesheet skin, sets its
 * properties, reports the control to `__PageInspector_SetTraceData` and returns it. Parent
 * builders call child builders and add the results in call order, so that order is the order shown
 * on the page. Builders that own a named control also store it in a page field, such as
 * `UserActions1` or `AllowAuditPurging`, so page logic reads the same instance that is rendered.
 */
namespace ASP
{
    using System.Diagnostics;
    using System.Web.UI;
    using System.Web.UI.WebControls;
    using Telerik.Web.UI;

    public partial class admin_systemsettings_default_aspx : admin_systemsettings_default
    {
        /// <summary>
        /// Builds the "Add Folder" entry. The stylesheet skin is applied before any property is
        /// set, so the explicit Text, Value and ImageUrl below override skin defaults rather than
        /// being overwritten by them.
        /// </summary>
        [DebuggerNonUserCode]
        private RadComboBoxItem __BuildControl__control106()
        {
            RadComboBoxItem item = new RadComboBoxItem();
            ((Control) item).ApplyStyleSheetSkin(this);
            item.Text = "Add Folder";
            // The Value, not the Text, is the key a selection reports, so renaming the label is
            // harmless but changing this string changes which action a selection maps to.
            item.Value = "PasswordFolders";
            // The path starts with "/", so it resolves from the site root, not the application
            // root. The `Image1` builder instead uses "~/", which ASP.NET resolves against the
            // application path.
            item.ImageUrl = "/images/black-password-folders-16.png";
            // Hands the finished item to the page inspector with fixed position values. The item
            // itself is returned unchanged.
            this.__PageInspector_SetTraceData(new object[] { item, null, 0x7584, 0x76, false });
            return item;
        }

        /// <summary>
        /// Builds the private password list entry. It follows the same create, skin, configure,
        /// trace, return sequence as the other action items.
        /// </summary>
        [DebuggerNonUserCode]
        private RadComboBoxItem __BuildControl__control107()
        {
            RadComboBoxItem item = new RadComboBoxItem();
            ((Control) item).ApplyStyleSheetSkin(this);
            item.Text = "Add Private Password List";
            item.Value = "PrivatePasswordLists";
            item.ImageUrl = "/images/black-add-password-list-16.png";
            this.__PageInspector_SetTraceData(new object[] { item, null, 0x7614, 0x8b, false });
            return item;
        }

        [DebuggerNonUserCode]
        private RadComboBoxItem __BuildControl__control108()
        {
            RadComboBoxItem item = new RadComboBoxItem();
            ((Control) item).ApplyStyleSheetSkin(this);
            item.Text = "Add Shared Password List";
            item.Value = "SharedPasswordLists";
            // Same icon as the private list entry, so the two entries are told apart only by Text
            // and Value.
            item.ImageUrl = "/images/black-add-password-list-16.png";
            this.__PageInspector_SetTraceData(new object[] { item, null, 0x76b9, 0x89, false });
            return item;
        }

        /// <summary>
        /// Builds the bulk permissions entry, keyed by "BulkPermissions".
        /// </summary>
        [DebuggerNonUserCode]
        private RadComboBoxItem __BuildControl__control109()
        {
            RadComboBoxItem item = new RadComboBoxItem();
            ((Control) item).ApplyStyleSheetSkin(this);
            item.Text = "Administer Bulk Permissions";
            item.Value = "BulkPermissions";
            item.ImageUrl = "/images/black-bulk-permissions-16.png";
            this.__PageInspector_SetTraceData(new object[] { item, null, 0x775c, 0x87, false });
            return item;
        }

        /// <summary>
        /// Builds the calendar entry. Its Value differs from its Text, so any code that matches on
        /// this entry must use "ExpiringPasswordsCalendar".
        /// </summary>
        [DebuggerNonUserCode]
        private RadComboBoxItem __BuildControl__control110()
        {
            RadComboBoxItem item = new RadComboBoxItem();
            ((Control) item).ApplyStyleSheetSkin(this);
            item.Text = "Expiring Passwords Calendar";
            item.Value = "ExpiringPasswordsCalendar";
            item.ImageUrl = "/images/black-calendar-16.png";
            this.__PageInspector_SetTraceData(new object[] { item, null, 0x77fd, 0x89, false });
            return item;
        }

        /// <summary>
        /// Builds the templates entry, keyed "AdministerTemplates" even though its label reads
        /// "Password List Templates".
        /// </summary>
        [DebuggerNonUserCode]
        private RadComboBoxItem __BuildControl__control111()
        {
            RadComboBoxItem item = new RadComboBoxItem();
            ((Control) item).ApplyStyleSheetSkin(this);
            item.Text = "Password List Templates";
            item.Value = "AdministerTemplates";
            item.ImageUrl = "/images/black-password-list-templates-16.png";
            this.__PageInspector_SetTraceData(new object[] { item, null, 0x78a0, 0x8e, false });
            return item;
        }

        /// <summary>
        /// Builds the request-access entry for whole password lists. It shares its icon with the
        /// individual-password entry near the end of the menu, and only the Value strings
        /// "RequestAccessPasswordLists" and "RequestAccessPasswords" separate them.
        /// </summary>
        [DebuggerNonUserCode]
        private RadComboBoxItem __BuildControl__control112()
        {
            RadComboBoxItem item = new RadComboBoxItem();
            ((Control) item).ApplyStyleSheetSkin(this);
            item.Text = "Request Access to Passwords";
            item.Value = "RequestAccessPasswordLists";
            item.ImageUrl = "/images/black-request-access-16.png";
            this.__PageInspector_SetTraceData(new object[] { item, null, 0x7948, 0x90, false });
            return item;
        }

        /// <summary>
        /// Builds the visibility toggle entry, keyed "ToggleVisibility".
        /// </summary>
        [DebuggerNonUserCode]
        private RadComboBoxItem __BuildControl__control113()
        {
            RadComboBoxItem item = new RadComboBoxItem();
            ((Control) item).ApplyStyleSheetSkin(this);
            item.Text = "Toggle All Password Lists Visibility";
            item.Value = "ToggleVisibility";
            item.ImageUrl = "/images/black-toggle-visibility-16.png";
            this.__PageInspector_SetTraceData(new object[] { item, null, 0x79f2, 0x92, false });
            return item;
        }

        /// <summary>
        /// Builds a separator rather than an action. It sets no Value or ImageUrl, and its Text
        /// serves as the heading for the help entries that follow it in the list.
        /// </summary>
        [DebuggerNonUserCode]
        private RadComboBoxItem __BuildControl__control114()
        {
            RadComboBoxItem item = new RadComboBoxItem();
            ((Control) item).ApplyStyleSheetSkin(this);
            item.Text = "Help Menu Items";
            // Marking the item as a separator makes it a group divider instead of a selectable
            // action.
            item.IsSeparator = true;
            this.__PageInspector_SetTraceData(new object[] { item, null, 0x7a9e, 0x45, false });
            return item;
        }

        /// <summary>
        /// Builds the first entry under the help heading. Its placement under that heading depends
        /// only on being added right after the separator.
        /// </summary>
        [DebuggerNonUserCode]
        private RadComboBoxItem __BuildControl__control115()
        {
            RadComboBoxItem item = new RadComboBoxItem();
            ((Control) item).ApplyStyleSheetSkin(this);
            item.Text = "Security Administrators Manual";
            item.Value = "SecurityAdministratorsManual";
            item.ImageUrl = "/images/black-security-admins-16.png";
            this.__PageInspector_SetTraceData(new object[] { item, null, 0x7afd, 150, false });
            return item;
        }

        /// <summary>
        /// Builds the Web API documentation entry, keyed "WebAPIDocumentation".
        /// </summary>
        [DebuggerNonUserCode]
        private RadComboBoxItem __BuildControl__control116()
        {
            RadComboBoxItem item = new RadComboBoxItem();
            ((Control) item).ApplyStyleSheetSkin(this);
            item.Text = "Web API Documentation";
            item.Value = "WebAPIDocumentation";
            item.ImageUrl = "/images/black-web-api-16.png";
            this.__PageInspector_SetTraceData(new object[] { item, null, 0x7bad, 0x7c, false });
            return item;
        }

        /// <summary>
        /// Second separator. Like the help separator it carries only Text, and it heads the entries
        /// added after it.
        /// </summary>
        [DebuggerNonUserCode]
        private RadComboBoxItem __BuildControl__control117()
        {
            RadComboBoxItem item = new RadComboBoxItem();
            ((Control) item).ApplyStyleSheetSkin(this);
            item.Text = "Other Miscellaneous Features";
            item.IsSeparator = true;
            this.__PageInspector_SetTraceData(new object[] { item, null, 0x7c43, 0x52, false });
            return item;
        }

        /// <summary>
        /// Builds the request-access entry for individual passwords, grouped under the
        /// miscellaneous heading because it is added after that separator.
        /// </summary>
        [DebuggerNonUserCode]
        private RadComboBoxItem __BuildControl__control118()
        {
            RadComboBoxItem item = new RadComboBoxItem();
            ((Control) item).ApplyStyleSheetSkin(this);
            item.Text = "Request Access to Individual Passwords";
            item.Value = "RequestAccessPasswords";
            item.ImageUrl = "/images/black-request-access-16.png";
            this.__PageInspector_SetTraceData(new object[] { item, null, 0x7caf, 0x97, false });
            return item;
        }

        /// <summary>
        /// Builds the drag-and-drop entry, the last item added to the menu.
        /// </summary>
        [DebuggerNonUserCode]
        private RadComboBoxItem __BuildControl__control119()
        {
            RadComboBoxItem item = new RadComboBoxItem();
            ((Control) item).ApplyStyleSheetSkin(this);
            item.Text = "Drag and Drop Password Lists in Navigation Tree";
            item.Value = "DragDropPasswordLists";
            item.ImageUrl = "/images/black-dragdrop-16.png";
            this.__PageInspector_SetTraceData(new object[] { item, null, 0x7d60, 0x99, false });
            return item;
        }

        /// <summary>
        /// Fills the drop-down's item collection with twenty items, from `control100` through
        /// `control119`, one `Add` per item. Display order, and therefore which entries fall under
        /// each separator, is exactly this call order. Inserting a new entry means adding a call at
        /// the matching position.
        /// </summary>
        [DebuggerNonUserCode]
        private void __BuildControl__control99(RadComboBoxItemCollection __ctrl)
        {
            __ctrl.Add(this.__BuildControl__control100());
            __ctrl.Add(this.__BuildControl__control101());
            __ctrl.Add(this.__BuildControl__control102());
            __ctrl.Add(this.__BuildControl__control103());
            __ctrl.Add(this.__BuildControl__control104());
            __ctrl.Add(this.__BuildControl__control105());
            __ctrl.Add(this.__BuildControl__control106());
            __ctrl.Add(this.__BuildControl__control107());
            __ctrl.Add(this.__BuildControl__control108());
            __ctrl.Add(this.__BuildControl__control109());
            __ctrl.Add(this.__BuildControl__control110());
            __ctrl.Add(this.__BuildControl__control111());
            __ctrl.Add(this.__BuildControl__control112());
            __ctrl.Add(this.__BuildControl__control113());
            __ctrl.Add(this.__BuildControl__control114());
            __ctrl.Add(this.__BuildControl__control115());
            __ctrl.Add(this.__BuildControl__control116());
            __ctrl.Add(this.__BuildControl__control117());
            __ctrl.Add(this.__BuildControl__control118());
            __ctrl.Add(this.__BuildControl__control119());
        }

        /// <summary>
        /// Builds the `UserActions1` drop-down and fills it. The populated box is returned to the
        /// caller, which places it in the page tree.
        /// </summary>
        [DebuggerNonUserCode]
        private RadComboBox __BuildControlUserActions1()
        {
            RadComboBox box2 = new RadComboBox();
            // The field is assigned before configuration, so it refers to this same instance
            // throughout and page logic sees every property set below.
            this.UserActions1 = box2;
            ((Control) box2).ApplyStyleSheetSkin(this);
            ((Control) box2).ID = "UserActions1";
            // "Metro" names the Telerik visual skin. This is a control property, separate from the
            // page theme skin applied just above it.
            box2.Skin = "Metro";
            // A fixed 330-pixel width. Long labels such as the drag-and-drop entry must fit within
            // it.
            box2.Width = new Unit(330.0, UnitType.Pixel);
            // With postback enabled, choosing an entry submits the page, so server-side handling
            // of the selected Value runs on each selection.
            box2.AutoPostBack = true;
            // Names a client-side JavaScript function that runs when the selection changes. The
            // string must match a function defined in the page script, or the client call fails.
            box2.OnClientSelectedIndexChanged = "onSelectedIndexChanged";
            // Names the client function run when the combo box loads on the client. It has the
            // same name-matching requirement as the selection handler.
            box2.OnClientLoad = "showFirstItemImage";
            ((IAttributeAccessor) box2).SetAttribute("style", "padding-top: 10px;");
            // Items are added after all box properties are set. The box is then traced and
            // returned with its full menu.
            this.__BuildControl__control99(box2.Items);
            this.__PageInspector_SetTraceData(new object[] { box2, null, 0x7190, 0xcb7, false });
            return box2;
        }

        [DebuggerNonUserCode]
        private LiteralControl __BuildControl__control120()
        {
            // The trailing &nbsp; keeps the tooltip image on the same line as the bold label.
            LiteralControl control = new LiteralControl("\r\n                    <br /><br />\r\n\r\n                    <strong>Use regular expressions when matching 'Bad Passwords':</strong>&nbsp;");
            // Reports the heading literal to the page inspector. Literal builders do not apply a
            // skin, since plain markup has no skinnable properties.
            this.__PageInspector_SetTraceData(new object[] { control, null, 0x7e47, 0x87, true });
            return control;
        }

        /// <summary>
        /// Builds the tooltip icon that sits beside the regular-expression heading.
        /// </summary>
        [DebuggerNonUserCode]
        private Image __BuildControlImage1()
        {
            Image image2 = new Image();
            this.Image1 = image2;
            image2.ApplyStyleSheetSkin(this);
            image2.ID = "Image1";
            image2.ImageUrl = "~/images/comment.png";
            // AbsMiddle aligns the icon vertically with the surrounding heading text.
            image2.ImageAlign = ImageAlign.AbsMiddle;
            // The explanation is shown only as a hover tooltip, so users see the example only when
            // they point at the icon.
            image2.ToolTip = "For example, Password01 would be a bad password as the word 'password' is deemed to be bad";
            this.__PageInspector_SetTraceData(new object[] { image2, null, 0x7ece, 0xc4, false });
            return image2;
        }

        [DebuggerNonUserCode]
        private LiteralControl __BuildControl__control121()
        {
            // Closes the heading line with a break, so the radio list that follows starts on its
            // own line.
            LiteralControl control = new LiteralControl("<br />\r\n                    ");
            this.__PageInspector_SetTraceData(new object[] { control, null, 0x7f92, 0x1c, true });
            return control;
        }

        /// <summary>
        /// Builds the "Yes" option. The Value is the string "True", so server code reading
        /// SelectedValue gets text that parses as a boolean.
        /// </summary>
        [DebuggerNonUserCode]
        private ListItem __BuildControl__control123()
        {
            // List items are created without a skin call or trace call, unlike the controls that
            // contain them.
            ListItem item = new ListItem();
            item.Value = "True";
            item.Text = "Yes";
            return item;
        }

        [DebuggerNonUserCode]
        private ListItem __BuildControl__control124()
        {
            // The "No" option carries "False", the counterpart of the "Yes" option's "True".
            ListItem item = new ListItem();
            item.Value = "False";
            item.Text = "No";
            return item;
        }

        /// <summary>
        /// Adds "Yes" then "No", so index 0 is True and index 1 is False. Code that selects by
        /// index depends on this order.
        /// </summary>
        [DebuggerNonUserCode]
        private void __BuildControl__control122(ListItemCollection __ctrl)
        {
            ListItem child = this.__BuildControl__control123();
            __ctrl.Add(child);
            ListItem item2 = this.__BuildControl__control124();
            __ctrl.Add(item2);
        }

        /// <summary>
        /// Builds the radio list for regular-expression matching of bad passwords and stores it in
        /// `UseRegExMatchingBadPasswords`.
        /// </summary>
        [DebuggerNonUserCode]
        private RadioButtonList __BuildControlUseRegExMatchingBadPasswords()
        {
            RadioButtonList list2 = new RadioButtonList();
            this.UseRegExMatchingBadPasswords = list2;
            list2.ApplyStyleSheetSkin(this);
            list2.ID = "UseRegExMatchingBadPasswords";
            // Horizontal repeat places "Yes" and "No" side by side on one line.
            list2.RepeatDirection = RepeatDirection.Horizontal;
            this.__BuildControl__control122(list2.Items);
            this.__PageInspector_SetTraceData(new object[] { list2, null, 0x7fae, 0x11d, false });
            return list2;
        }

        [DebuggerNonUserCode]
        private LiteralControl __BuildControl__control125()
        {
            // Heading for the audit-purging setting. Its trailing break puts the option list below
            // the label.
            LiteralControl control = new LiteralControl("\r\n\r\n                    <br /><br />\r\n\r\n                    <strong>Enable option for purging of Auditing records:</strong><br />\r\n                    ");
            this.__PageInspector_SetTraceData(new object[] { control, null, 0x80cb, 0x97, true });
            return control;
        }

        [DebuggerNonUserCode]
        private ListItem __BuildControl__control127()
        {
            ListItem item = new ListItem();
            item.Value = "True";
            item.Text = "Yes";
            return item;
        }

        [DebuggerNonUserCode]
        private ListItem __BuildControl__control128()
        {
            ListItem item = new ListItem();
            item.Value = "False";
            item.Text = "No";
            return item;
        }

        /// <summary>
        /// Adds "Yes" then "No" for audit purging, the same True/False order as the
        /// regular-expression list.
        /// </summary>
        [DebuggerNonUserCode]
        private void __BuildControl__control126(ListItemCollection __ctrl)
        {
            ListItem child = this.__BuildControl__control127();
            __ctrl.Add(child);
            ListItem item2 = this.__BuildControl__control128();
            __ctrl.Add(item2);
        }

        /// <summary>
        /// Builds the audit-purging radio list and stores it in `AllowAuditPurging`.
        /// </summary>
        [DebuggerNonUserCode]
        private RadioButtonList __BuildControlAllowAuditPurging()
        {
            RadioButtonList list2 = new RadioButtonList();
            this.AllowAuditPurging = list2;
            list2.ApplyStyleSheetSkin(this);
            list2.ID = "AllowAuditPurging";
            list2.RepeatDirection = RepeatDirection.Horizontal;
            this.__BuildControl__control126(list2.Items);
            this.__PageInspector_SetTraceData(new object[] { list2, null, 0x8162, 0x112, false });
            return list2;
        }

        [DebuggerNonUserCode]
        private LiteralControl __BuildControl__control129()
        {
            // Heading for the fields hidden during access requests. It introduces a multi-select
            // checkbox list rather than a Yes/No choice.
            LiteralControl control = new LiteralControl("\r\n\r\n                    <br /><br />\r\n\r\n                    <strong>When users are 'Requesting Access' to passwords, hide the following fields due to possible sensitive information being stored in them:</strong><br />\r\n                    ");
            this.__PageInspector_SetTraceData(new object[] { control, null, 0x8274, 0xef, true });
            return control;
        }

        /// <summary>
        /// Builds the Username checkbox. Its Value is "True", as are the Description and Notes
        /// values.
        /// </summary>
        [DebuggerNonUserCode]
        private ListItem __BuildControl__control131()
        {
            ListItem item = new ListItem();
            item.Value = "True";
            item.Text = "Username";
            return item;
        }

        [DebuggerNonUserCode]
        private ListItem __BuildControl__control132()
        {
            ListItem item = new ListItem();
            item.Value = "True";
            item.Text = "Description";
            return item;
        }

        [DebuggerNonUserCode]
        private ListItem __BuildControl__control133()
        {
            ListItem item = new ListItem();
            item.Value = "True";
            item.Text = "Notes";
            return item;
        }

        /// <summary>
        /// Adds Username, Description and Notes in that order. All three share the Value "True", so
        /// the items differ only by Text and index.
        /// </summary>
        [DebuggerNonUserCode]
        private void __BuildControl__control130(ListItemCollection __ctrl)
        {
            ListItem child = this.__BuildControl__control131();
            __ctrl.Add(child);
            ListItem item2 = this.__BuildControl__control132();
            __ctrl.Add(item2);
            ListItem item3 = this.__BuildControl__control133();
            __ctrl.Add(item3);
        }

        /// <summary>
        /// Builds the checkbox list of hideable fields and stores it in `HideFieldsRequestAccess`.
        /// Any number of the three boxes can be checked at once.
        /// </summary>
        [DebuggerNonUserCode]
        private CheckBoxList __BuildControlHideFieldsRequestAccess()
        {
            CheckBoxList list2 = new CheckBoxList();
            this.HideFieldsRequestAccess = list2;
            list2.ApplyStyleSheetSkin(this);
            list2.ID = "HideFieldsRequestAccess";
            list2.RepeatDirection = RepeatDirection.Horizontal;
            this.__BuildControl__control130(list2.Items);
            this.__PageInspector_SetTraceData(new object[] { list2, null, 0x8363, 360, false });
            return list2;
        }

        [DebuggerNonUserCode]
        private LiteralControl __BuildControl__control134()
        {
            // Heading for allowing a permission to be applied more than once to the same target.
            LiteralControl control = new LiteralControl("\r\n\r\n                    <br /><br />                 \r\n\r\n                    <strong>Allow permissions to be applied multiple times for a user/security group to the same Password or Password List:</strong><br />\r\n                    ");
            this.__PageInspector_SetTraceData(new object[] { control, null, 0x84cb, 0xe9, true });
            return control;
        }

        [DebuggerNonUserCode]
        private ListItem __BuildControl__control136()
        {
            ListItem item = new ListItem();
            item.Value = "True";
            item.Text = "Yes";
            return item;
        }

        [DebuggerNonUserCode]
        private ListItem __BuildControl__control137()
        {
            ListItem item = new ListItem();
            item.Value = "False";
            item.Text = "No";
            return item;
        }

        /// <summary>
        /// Adds "Yes" then "No" for repeated permissions, keeping the True-first order.
        /// </summary>
        [DebuggerNonUserCode]
        private void __BuildControl__control135(ListItemCollection __ctrl)
        {
            ListItem child = this.__BuildControl__control136();
            __ctrl.Add(child);
            ListItem item2 = this.__BuildControl__control137();
            __ctrl.Add(item2);
        }

        /// <summary>
        /// Builds the repeated-permissions radio list and stores it in `AllowMultiplePermissions`.
        /// </summary>
        [DebuggerNonUserCode]
        private RadioButtonList __BuildControlAllowMultiplePermissions()
        {
            RadioButtonList list2 = new RadioButtonList();
            this.AllowMultiplePermissions = list2;
            list2.ApplyStyleSheetSkin(this);
            list2.ID = "AllowMultiplePermissions";
            list2.RepeatDirection = RepeatDirection.Horizontal;
            this.__BuildControl__control135(list2.Items);
            this.__PageInspector_SetTraceData(new object[] { list2, null, 0x85b4, 0x119, false });
            return list2;
        }

        [DebuggerNonUserCode]
        private LiteralControl __BuildControl__control138()
        {
            // Heading for letting users who are not list administrators view Password List
            // permissions.
            LiteralControl control = new LiteralControl("\r\n\r\n                    <br /><br />    \r\n\r\n                    <strong>Allow users to view Password List permissions when they are not Administrators of the Password List:</strong><br />\r\n                    ");
            this.__PageInspector_SetTraceData(new object[] { control, null, 0x86cd, 0xd1, true });
            return control;
        }

        [DebuggerNonUserCode]
        private ListItem __BuildControl__control140()
        {
            ListItem item = new ListItem();
            item.Value = "True";
            item.Text = "Yes";
            return item;
        }

        [DebuggerNonUserCode]
        private ListItem __BuildControl__control141()
        {
            ListItem item = new ListItem();
            item.Value = "False";
            item.Text = "No";
            return item;
        }

        /// <summary>
        /// Adds "Yes" then "No" for permission visibility.
        /// </summary>
        [DebuggerNonUserCode]
        private void __BuildControl__control139(ListItemCollection __ctrl)
        {
            ListItem child = this.__BuildControl__control140();
            __ctrl.Add(child);
            ListItem item2 = this.__BuildControl__control141();
            __ctrl.Add(item2);
        }

        /// <summary>
        /// Builds the permission-visibility radio list and stores it in
        /// `AllowViewPasswordListPermissions`.
        /// </summary>
        [DebuggerNonUserCode]
        private RadioButtonList __BuildControlAllowViewPasswordListPermissions()
        {
            RadioButtonList list2 = new RadioButtonList();
            this.AllowViewPasswordListPermissions = list2;
            list2.ApplyStyleSheetSkin(this);
            list2.ID = "AllowViewPasswordListPermissions";
            list2.RepeatDirection = RepeatDirection.Horizontal;
            this.__BuildControl__control139(list2.Items);
            this.__PageInspector_SetTraceData(new object[] { list2, null, 0x879e, 0x121, false });
            return list2;
        }

        [DebuggerNonUserCode]
        private LiteralControl __BuildControl__control142()
        {
            // Heading for how URL columns appear in grids. The choices that follow describe
            // display styles rather than yes or no.
            LiteralControl control = new LiteralControl("\r\n\r\n                    <br /><br /> \r\n                        \r\n                    <strong>When displaying URL columns in grids, display the URL value as a:</strong><br />\r\n                    ");
            this.__PageInspector_SetTraceData(new object[] { control, null, 0x88bf, 0xc3, true });
            return control;
        }

        /// <summary>
        /// Builds the "Icon Hyperlink" choice. Its Value is "True", so this URL display option is
        /// stored as a boolean string even though its label names a style.
        /// </summary>
        [DebuggerNonUserCode]
        private ListItem __BuildControl__control144()
        {
            ListItem item = new ListItem();
            item.Value = "True";
            item.Text = "Icon Hyperlink";
            return item;
        }
    }
}
