/*
 * Builds the per-row controls of two grid template columns for the recycle bin page: an Actions
 * column holding a click-to-open drop-down menu, and a Title column holding the title link, a
 * notes icon with its tooltip, a linked-record icon and the user name markup. Each column wraps a
 * template method in a CompiledBindableTemplateBuilder. That method adds child controls in render
 * order, and the child builders attach DataBinding handlers that read the row's fields when the
 * grid binds. The Notes icon also reads Session["Notes_Visible"]. Menu clicks are routed to the
 * page's RadMenu1_ItemClick.
 */
using VB = Microsoft.VisualBasic;

namespace ASP
{
public partial class passwords_shared_recyclebin_aspx : global::passwords_shared_recyclebin
{
    private Telerik.Web.UI.RadMenuItem __BuildControl__control69()
    {
        Telerik.Web.UI.RadMenuItem c;
        Telerik.Web.UI.RadMenuItem t = new Telerik.Web.UI.RadMenuItem();
        // The skin is applied before any property is set, so the explicit Text, ImageUrl and style
        // below override whatever the stylesheet theme supplies.
        t.ApplyStyleSheetSkin(this);
        t.Text = "View Linked Passwords";
        t.ImageUrl = "~/images/black-link-16.png";
        // Starts hidden, so a row shows this entry only if page code later sets Visible to true on
        // it.
        t.Visible = false;
        // Inline cursor style makes the entry look clickable, because the menu's own colours are
        // made transparent.
        t.Attributes.Add("style", "cursor: pointer;");
        this.__PageInspector_SetTraceData(new object[] {
                t,
                null,
                20674,
                131,
                false});
        c = t;
        return c;
    }
    
    private Telerik.Web.UI.RadMenuItem __BuildControl__control70()
    {
        Telerik.Web.UI.RadMenuItem c;
        Telerik.Web.UI.RadMenuItem t = new Telerik.Web.UI.RadMenuItem();
        t.ApplyStyleSheetSkin(this);
        t.Text = "Delete";
        t.ImageUrl = "~/images/black-delete-16.png";
        t.Attributes.Add("style", "cursor: pointer;");
        this.__PageInspector_SetTraceData(new object[] {
                t,
                null,
                20867,
                102,
                false});
        c = t;
        return c;
    }
    
    private Telerik.Web.UI.RadMenuItem __BuildControl__control71()
    {
        Telerik.Web.UI.RadMenuItem c;
        Telerik.Web.UI.RadMenuItem t = new Telerik.Web.UI.RadMenuItem();
        t.ApplyStyleSheetSkin(this);
        t.Text = "Restore";
        t.ImageUrl = "~/images/black-undo-16.png";
        t.Attributes.Add("style", "cursor: pointer;");
        this.__PageInspector_SetTraceData(new object[] {
                t,
                null,
                21031,
                101,
                false});
        c = t;
        return c;
    }
    
    private void __BuildControl__control67(Telerik.Web.UI.RadMenuItemCollection __ctrl)
    {
        Telerik.Web.UI.RadMenuItem __ctrl1;
        // Add order fixes each item's Index inside the root item's group. The first item comes
        // from __BuildControl__control68, then View Linked Passwords at 1, Delete at 2 and Restore
        // at 3. The page's RadMenu1_ItemClick switches on e.Item.Index, so reordering these calls
        // changes which branch each item reaches.
        __ctrl1 = this.__BuildControl__control68();
        __ctrl.Add(__ctrl1);
        Telerik.Web.UI.RadMenuItem __ctrl2;
        __ctrl2 = this.__BuildControl__control69();
        __ctrl.Add(__ctrl2);
        Telerik.Web.UI.RadMenuItem __ctrl3;
        __ctrl3 = this.__BuildControl__control70();
        __ctrl.Add(__ctrl3);
        Telerik.Web.UI.RadMenuItem __ctrl4;
        __ctrl4 = this.__BuildControl__control71();
        __ctrl.Add(__ctrl4);
    }
    
    private Telerik.Web.UI.RadMenuItem __BuildControl__control66()
    {
        Telerik.Web.UI.RadMenuItem c;
        Telerik.Web.UI.RadMenuItem t = new Telerik.Web.UI.RadMenuItem();
        t.ApplyStyleSheetSkin(this);
        // Offsets of the drop-down group relative to the root item, here 1 pixel right and 2 down.
        t.GroupSettings.OffsetY = 2;
        t.GroupSettings.OffsetX = 1;
        // With PostBack off, clicking the root item only opens its group. It does not send a
        // request to the server; the child items can still raise ItemClick.
        t.PostBack = false;
        t.Attributes.Add("Style", "height: 18px; margin-top: -2px; cursor: pointer;");
        // Three images cover the idle, hover and opened states of the single action icon that each
        // row shows.
        t.ImageUrl = "~/images/action2.png";
        t.HoveredImageUrl = "~/images/action2_hover.png";
        t.ExpandedImageUrl = "~/images/action2_expanded.png";
        t.Value = "RootMenu";
        // Children are filled in before the item is returned, so the root item already owns its
        // four entries when it is added to the menu.
        this.__BuildControl__control67(t.Items);
        this.__PageInspector_SetTraceData(new object[] {
                t,
                null,
                20065,
                1269,
                false});
        c = t;
        return c;
    }
    
    private void __BuildControl__control65(Telerik.Web.UI.RadMenuItemCollection __ctrl)
    {
        Telerik.Web.UI.RadMenuItem __ctrl1;
        __ctrl1 = this.__BuildControl__control66();
        __ctrl.Add(__ctrl1);
    }
    
    private Telerik.Web.UI.RadMenu __BuildControl__control64()
    {
        Telerik.Web.UI.RadMenu c;
        Telerik.Web.UI.RadMenu t = new Telerik.Web.UI.RadMenu();
        // Ties the menu to this page as its template control, so "~" image paths and handler
        // lookups resolve against the page.
        t.TemplateControl = this;
        t.ApplyStyleSheetSkin(this);
        t.ID = "RadMenu1";
        t.Skin = "Metro";
        t.Attributes.Add("style", "padding-left: 15px; z-index: 10;");
        // Names a client-side function that runs before a click is processed; the page's
        // ItemCreated handler assigns the same name again for each editable row.
        t.OnClientItemClicking = "onGridMenuClicked";
        // Transparent border, background and text colours leave only the item images visible, so
        // the menu reads as a single icon in the cell.
        t.BorderColor = System.Drawing.Color.Transparent;
        t.BackColor = System.Drawing.Color.Transparent;
        t.ForeColor = System.Drawing.Color.Transparent;
        t.ClickToOpen = true;
        // Animation durations of 1 make the group open and close almost at once.
        t.ExpandAnimation.Duration = 1;
        t.CollapseAnimation.Duration = 1;
        this.__BuildControl__control65(t.Items);
        // Server-side clicks go to RadMenu1_ItemClick on the page class, which looks up the record
        // in the session's "Deleted" table.
        t.ItemClick += new Telerik.Web.UI.RadMenuEventHandler(this.RadMenu1_ItemClick);
        this.__PageInspector_SetTraceData(new object[] {
                t,
                null,
                19578,
                1878,
                false});
        c = t;
        return c;
    }
    
    private System.Web.UI.LiteralControl __BuildControl__control72()
    {
        System.Web.UI.LiteralControl c;
        System.Web.UI.LiteralControl t = new System.Web.UI.LiteralControl();
        t.TemplateControl = this;
        t.Text = "\r\n                                        ";
        this.__PageInspector_SetTraceData(new object[] {
                t,
                null,
                21456,
                42,
                true});
        c = t;
        return c;
    }
    
    private void __BuildControl__control62(System.Web.UI.Control __ctrl)
    {
        System.Web.UI.LiteralControl __ctrl1;
        __ctrl1 = this.__BuildControl__control63();
        Telerik.Web.UI.RadMenu __ctrl2;
        System.Web.UI.LiteralControl __ctrl3;
        // AddParsedSubObject appends in call order, which is also render order: the leading
        // literal, then the menu, then trailing whitespace.
        System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
        __parser.AddParsedSubObject(__ctrl1);
        __ctrl2 = this.__BuildControl__control64();
        __parser.AddParsedSubObject(__ctrl2);
        __ctrl3 = this.__BuildControl__control72();
        __parser.AddParsedSubObject(__ctrl3);
    }
    
    private Telerik.Web.UI.GridTemplateColumn __BuildControl__control61()
    {
        Telerik.Web.UI.GridTemplateColumn c;
        Telerik.Web.UI.GridTemplateColumn t = new Telerik.Web.UI.GridTemplateColumn();
        // The builder calls __BuildControl__control62 once per row container, so each grid row
        // gets its own menu instance with its own ID scope.
        t.ItemTemplate = new System.Web.UI.CompiledBindableTemplateBuilder(new System.Web.UI.BuildTemplateMethod(this.__BuildControl__control62), null);
        t.UniqueName = "ActionsColumn";
        t.HeaderText = "Actions";
        t.AllowFiltering = false;
        t.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center;
        t.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left;
        // Header and item widths are both fixed at 60 pixels, keeping the icon column narrow and
        // aligned.
        t.HeaderStyle.Width = new System.Web.UI.WebControls.Unit(60, System.Web.UI.WebControls.UnitType.Pixel);
        t.ItemStyle.Width = new System.Web.UI.WebControls.Unit(60, System.Web.UI.WebControls.UnitType.Pixel);
        c = t;
        return c;
    }
    
    private System.Web.UI.LiteralControl __BuildControl__control75()
    {
        System.Web.UI.LiteralControl c;
        System.Web.UI.LiteralControl t = new System.Web.UI.LiteralControl();
        t.TemplateControl = this;
        t.Text = "\r\n                                        ";
        this.__PageInspector_SetTraceData(new object[] {
                t,
                null,
                21834,
                42,
                true});
        c = t;
        return c;
    }
    
    private System.Web.UI.DataBoundLiteralControl __BuildControl__control77()
    {
        System.Web.UI.DataBoundLiteralControl c;
        // One static slot and one bound slot. Only the bound slot is filled, so the control
        // renders just the encoded title.
        System.Web.UI.DataBoundLiteralControl t = new System.Web.UI.DataBoundLiteralControl(1, 1);
        t.DataBinding +=  this.__DataBind__control77;
        this.__PageInspector_SetTraceData(new object[] {
                t,
                null,
                22042,
                43,
                false});
        c = t;
        return c;
    }
    
    public void __DataBind__control77(object sender, System.EventArgs e)
    {
        Telerik.Web.UI.GridItem Container;
        System.Web.UI.DataBoundLiteralControl target;
        target = ((System.Web.UI.DataBoundLiteralControl)(sender));
        // The cast requires the control to sit inside a grid item; binding it elsewhere would
        // throw InvalidCastException.
        Container = ((Telerik.Web.UI.GridItem)(target.BindingContainer));
        // Eval reads the Title of the row being bound, and HtmlEncode makes markup show as text.
        // For example, a title "A&B" is written as "A&amp;B".
        target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Eval("Title")), System.Globalization.CultureInfo.CurrentCulture));
    }
    
    private System.Web.UI.WebControls.LinkButton __BuildControl__control76()
    {
        System.Web.UI.WebControls.LinkButton c;
        System.Web.UI.WebControls.LinkButton t = new System.Web.UI.WebControls.LinkButton();
        t.TemplateControl = this;
        t.ApplyStyleSheetSkin(this);
        t.ID = "LinkButton1";
        t.CssClass = "GridHyperlink";
        // The CommandName together with the CommandArgument set during binding lets the grid's
        // command handling tell which record's link was clicked.
        t.CommandName = "ViewPassword";
        System.Web.UI.DataBoundLiteralControl __ctrl;
        System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(t));
        __ctrl = this.__BuildControl__control77();
        // The bound title literal becomes the link's child, so the link text is the row's title.
        __parser.AddParsedSubObject(__ctrl);
        t.DataBinding +=  this.__DataBinding__control76;
        this.__PageInspector_SetTraceData(new object[] {
                t,
                null,
                21876,
                226,
                false});
        c = t;
        return c;
    }
    
    public void __DataBinding__control76(object sender, System.EventArgs e)
    {
        Telerik.Web.UI.GridItem Container;
        System.Web.UI.WebControls.LinkButton target;
        target = ((System.Web.UI.WebControls.LinkButton)(sender));
        Container = ((Telerik.Web.UI.GridItem)(target.BindingContainer));
        // The record key becomes the button's argument. For example, PasswordID 42 gives
        // CommandArgument "42".
        target.CommandArgument = System.Convert.ToString(string.Format("{0}", Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture);
    }
    
    private System.Web.UI.LiteralControl __BuildControl__control78()
    {
        System.Web.UI.LiteralControl c;
        System.Web.UI.LiteralControl t = new System.Web.UI.LiteralControl();
        t.TemplateControl = this;
        t.Text = "\r\n                                        \r\n                                        ";
        this.__PageInspector_SetTraceData(new object[] {
                t,
                null,
                22102,
                84,
                true});
        c = t;
        return c;
    }
    
    private System.Web.UI.WebControls.Image __BuildControl__control79()
    {
        System.Web.UI.WebControls.Image c;
        System.Web.UI.WebControls.Image t = new System.Web.UI.WebControls.Image();
        t.TemplateControl = this;
        t.ApplyStyleSheetSkin(this);
        t.ID = "NotesImage";
        t.BorderWidth = new System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel);
        t.Attributes.Add("Style", "vertical-align: middle;");
        // ImageUrl and Visible are set only at binding time, from the row's Notes field and the
        // session.
        t.DataBinding +=  this.__DataBinding__control79;
        this.__PageInspector_SetTraceData(new object[] {
                t,
                null,
                22186,
                573,
                false});
        c = t;
        return c;
    }
    
    public void __DataBinding__control79(object sender, System.EventArgs e)
    {
        Telerik.Web.UI.GridItem Container;
        System.Web.UI.WebControls.Image target;
        target = ((System.Web.UI.WebControls.Image)(sender));
        Container = ((Telerik.Web.UI.GridItem)(target.BindingContainer));
        // If the Notes text is empty the image points at spacer.gif, otherwise at comment.png. IIf
        // evaluates both branches, which here are plain literals.
        target.ImageUrl = System.Convert.ToString(System.Convert.ChangeType(VB.Interaction.IIf(((object)System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString() == System.DBNull.Value || Microsoft.VisualBasic.CompilerServices.Operators.CompareString(System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString(), "", false) == 0), "~/images/spacer.gif", "~/images/comment.png"), typeof(string)), System.Globalization.CultureInfo.CurrentCulture);
        // The image is hidden when the Notes text is empty or when Session["Notes_Visible"] equals
        // "False" (case-sensitive VB comparison). The "true"/"false" string from IIf is then
        // parsed to a Boolean. For example, Notes "call back" with the session value "True" gives
        // a visible comment icon.
        target.Visible = Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(VB.Interaction.IIf(((((object)System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString() == System.DBNull.Value) || Microsoft.VisualBasic.CompilerServices.Operators.CompareString(System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString(), "", false) == 0) || Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectEqual(this.Session["Notes_Visible"], "False", false))), "false", "true"));
    }
    
    private System.Web.UI.LiteralControl __BuildControl__control80()
    {
        System.Web.UI.LiteralControl c;
        System.Web.UI.LiteralControl t = new System.Web.UI.LiteralControl();
        t.TemplateControl = this;
        t.Text = "\r\n                                        ";
        this.__PageInspector_SetTraceData(new object[] {
                t,
                null,
                22759,
                42,
                true});
        c = t;
        return c;
    }
    
    private System.Web.UI.DataBoundLiteralControl __BuildControl__control82()
    {
        System.Web.UI.DataBoundLiteralControl c;
        System.Web.UI.DataBoundLiteralControl t = new System.Web.UI.DataBoundLiteralControl(1, 1);
        t.DataBinding +=  this.__DataBind__control82;
        this.__PageInspector_SetTraceData(new object[] {
                t,
                null,
                22963,
                29,
                false});
        c = t;
        return c;
    }
    
    public void __DataBind__control82(object sender, System.EventArgs e)
    {
        Telerik.Web.UI.GridItem Container;
        System.Web.UI.DataBoundLiteralControl target;
        target = ((System.Web.UI.DataBoundLiteralControl)(sender));
        Container = ((Telerik.Web.UI.GridItem)(target.BindingContainer));
        // The row's Notes text, HTML-encoded, becomes the tooltip body, so notes holding tags
        // display literally.
        target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Eval("Notes").ToString()), System.Globalization.CultureInfo.CurrentCulture));
    }
    
    private Telerik.Web.UI.RadToolTip __BuildControl__control81()
    {
        Telerik.Web.UI.RadToolTip c;
        Telerik.Web.UI.RadToolTip t = new Telerik.Web.UI.RadToolTip();
        t.TemplateControl = this;
        t.ApplyStyleSheetSkin(this);
        t.ID = "RadToolTip1";
        // TargetControlID names the NotesImage sibling; both live in the same grid row container,
        // so each row's tooltip attaches to that row's icon.
        t.TargetControlID = "NotesImage";
        t.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element;
        t.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter;
        t.Skin = "Metro";
        // AutoCloseDelay is in milliseconds, so 60000 keeps the tooltip open for 60 seconds unless
        // the user dismisses it.
        t.AutoCloseDelay = 60000;
        System.Web.UI.DataBoundLiteralControl __ctrl;
        System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(t));
        __ctrl = this.__BuildControl__control82();
        __parser.AddParsedSubObject(__ctrl);
        this.__PageInspector_SetTraceData(new object[] {
                t,
                null,
                22801,
                212,
                false});
        c = t;
        return c;
    }
    
    private System.Web.UI.LiteralControl __BuildControl__control83()
    {
        System.Web.UI.LiteralControl c;
        System.Web.UI.LiteralControl t = new System.Web.UI.LiteralControl();
        t.TemplateControl = this;
        t.Text = "\r\n                                            \r\n                                        ";
        this.__PageInspector_SetTraceData(new object[] {
                t,
                null,
                23013,
                88,
                true});
        c = t;
        return c;
    }
    
    private System.Web.UI.WebControls.ImageButton __BuildControl__control84()
    {
        System.Web.UI.WebControls.ImageButton c;
        System.Web.UI.WebControls.ImageButton t = new System.Web.UI.WebControls.ImageButton();
        t.TemplateControl = this;
        t.ApplyStyleSheetSkin(this);
        t.ID = "LinkedPasswordButton";
        t.BorderWidth = new System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel);
        t.AlternateText = "This password record is linked to another Password List";
        t.Attributes.Add("Style", "vertical-align: text-top;");
        t.DataBinding +=  this.__DataBinding__control84;
        this.__PageInspector_SetTraceData(new object[] {
                t,
                null,
                23101,
                553,
                false});
        c = t;
        return c;
    }
    
    public void __DataBinding__control84(object sender, System.EventArgs e)
    {
        Telerik.Web.UI.GridItem Container;
        System.Web.UI.WebControls.ImageButton target;
        target = ((System.Web.UI.WebControls.ImageButton)(sender));
        Container = ((Telerik.Web.UI.GridItem)(target.BindingContainer));
        // Rows with an empty LinkID text get spacer.gif; any non-empty LinkID gets link.png.
        target.ImageUrl = System.Convert.ToString(System.Convert.ChangeType(VB.Interaction.IIf((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(System.Web.UI.DataBinder.Eval(Container.DataItem, "LinkID").ToString(), "", false) == 0), "~/images/spacer.gif", "~/images/link.png"), typeof(string)), System.Globalization.CultureInfo.CurrentCulture);
        // Visible only when LinkID has text, so rows not linked to another list show no link icon
        // at all.
        target.Visible = Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(VB.Interaction.IIf(((object)System.Web.UI.DataBinder.Eval(Container.DataItem, "LinkID").ToString() == System.DBNull.Value || Microsoft.VisualBasic.CompilerServices.Operators.CompareString(System.Web.UI.DataBinder.Eval(Container.DataItem, "LinkID").ToString(), "", false) == 0), "false", "true"));
    }
    
    private System.Web.UI.LiteralControl __BuildControl__control85()
    {
        System.Web.UI.LiteralControl c;
        System.Web.UI.LiteralControl t = new System.Web.UI.LiteralControl();
        t.TemplateControl = this;
        t.Text = "                                            \r\n                                        \r\n                                        \r\n                                        ";
        this.__PageInspector_SetTraceData(new object[] {
                t,
                null,
                23654,
                170,
                true});
        c = t;
        return c;
    }
    
    private void __BuildControl__control74(System.Web.UI.Control __ctrl)
    {
        System.Web.UI.LiteralControl __ctrl1;
        __ctrl1 = this.__BuildControl__control75();
        System.Web.UI.WebControls.LinkButton __ctrl2;
        System.Web.UI.LiteralControl __ctrl3;
        System.Web.UI.WebControls.Image __ctrl4;
        System.Web.UI.LiteralControl __ctrl5;
        Telerik.Web.UI.RadToolTip __ctrl6;
        System.Web.UI.LiteralControl __ctrl7;
        System.Web.UI.WebControls.ImageButton __ctrl8;
        System.Web.UI.LiteralControl __ctrl9;
        // Render order of the title cell: whitespace, title link, whitespace, notes icon,
        // whitespace, tooltip, whitespace, linked icon, whitespace. Changing the call order moves
        // the elements on screen.
        System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
        __parser.AddParsedSubObject(__ctrl1);
        __ctrl2 = this.__BuildControl__control76();
        __parser.AddParsedSubObject(__ctrl2);
        __ctrl3 = this.__BuildControl__control78();
        __parser.AddParsedSubObject(__ctrl3);
        __ctrl4 = this.__BuildControl__control79();
        __parser.AddParsedSubObject(__ctrl4);
        __ctrl5 = this.__BuildControl__control80();
        __parser.AddParsedSubObject(__ctrl5);
        __ctrl6 = this.__BuildControl__control81();
        __parser.AddParsedSubObject(__ctrl6);
        __ctrl7 = this.__BuildControl__control83();
        __parser.AddParsedSubObject(__ctrl7);
        __ctrl8 = this.__BuildControl__control84();
        __parser.AddParsedSubObject(__ctrl8);
        __ctrl9 = this.__BuildControl__control85();
        __parser.AddParsedSubObject(__ctrl9);
    }
    
    private Telerik.Web.UI.GridTemplateColumn __BuildControl__control73()
    {
        Telerik.Web.UI.GridTemplateColumn c;
        Telerik.Web.UI.GridTemplateColumn t = new Telerik.Web.UI.GridTemplateColumn();
        // Each row receives the controls from __BuildControl__control74; DataField and
        // SortExpression both name Title, so sorting and filtering act on that field.
        t.ItemTemplate = new System.Web.UI.CompiledBindableTemplateBuilder(new System.Web.UI.BuildTemplateMethod(this.__BuildControl__control74), null);
        t.DataField = "Title";
        t.UniqueName = "Title";
        t.SortExpression = "Title";
        t.HeaderText = "Title";
        t.DataType = typeof(string);
        // A filter change in the Title column's filter box triggers a postback straight away
        // instead of waiting for a separate filter command.
        t.AutoPostBackOnFilter = true;
        c = t;
        return c;
    }
    
    private System.Web.UI.LiteralControl __BuildControl__control88()
    {
        System.Web.UI.LiteralControl c;
        System.Web.UI.LiteralControl t = new System.Web.UI.LiteralControl();
        t.TemplateControl = this;
        t.Text = "\r\n                                            ";
        this.__PageInspector_SetTraceData(new object[] {
                t,
                null,
                24218,
                46,
                true});
        c = t;
        return c;
    }
    
    private System.Web.UI.DataBoundLiteralControl __BuildControl__control90()
    {
        System.Web.UI.DataBoundLiteralControl c;
        // Two static slots around one bound slot render as: the opening floating div, the user
        // name, then the closing div.
        System.Web.UI.DataBoundLiteralControl t = new System.Web.UI.DataBoundLiteralControl(2, 1);
        t.SetStaticString(0, "\r\n                                            <div style=\"margin-right: 16px; float: left;\">\r\n                                                ");
        t.SetStaticString(1, "\r\n                                            </div>\r\n\r\n                                            ");
        t.DataBinding +=  this.__DataBind__control90;
        this.__PageInspector_SetTraceData(new object[] {
                t,
                null,
                24326,
                281,
                false});
        c = t;
        return c;
    }
    
    public void __DataBind__control90(object sender, System.EventArgs e)
    {
        Telerik.Web.UI.GridItem Container;
        System.Web.UI.DataBoundLiteralControl target;
        target = ((System.Web.UI.DataBoundLiteralControl)(sender));
        Container = ((Telerik.Web.UI.GridItem)(target.BindingContainer));
        // An empty user name is replaced by &nbsp; so the div still has content. IIf evaluates the
        // HtmlEncode branch in either case.
        target.SetDataBoundString(0, System.Convert.ToString(VB.Interaction.IIf(Microsoft.VisualBasic.CompilerServices.Operators.CompareString(System.Web.UI.DataBinder.Eval(Container.DataItem, "UserName").ToString(), "", false) == 0, "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture));
    }
    
    private System.Web.UI.DataBoundLiteralControl __BuildControl__control92()
    {
        System.Web.UI.DataBoundLiteralControl c;
        // Three static and two bound slots interleave as static0, bound0, static1, bound1,
        // static2. That yields a div tag whose id and commandargument attributes come from the
        // row, ending with the title attribute.
        System.Web.UI.DataBoundLiteralControl t = new System.Web.UI.DataBoundLiteralControl(3, 2);
        t.SetStaticString(0, "\r\n                                                    <div class=\"multiple\" style=\"margin-top: 2px;\" id='");
        t.SetStaticString(1, "' commandargument=\"");
        t.SetStaticString(2, "\" title=\"Copy UserName to clipboard\">");
        t.DataBinding +=  this.__DataBind__control92;
        this.__PageInspector_SetTraceData(new object[] {
                t,
                null,
                24854,
                420,
                false});
        c = t;
        return c;
    }
    
    public void __DataBind__control92(object sender, System.EventArgs e)
    {
        Telerik.Web.UI.GridItem Container;
        System.Web.UI.DataBoundLiteralControl target;
        target = ((System.Web.UI.DataBoundLiteralControl)(sender));
        Container = ((Telerik.Web.UI.GridItem)(target.BindingContainer));
        // The id attribute holds the result of cs_lib.XOREncryption called with a fixed key
        // argument and the row's user name, instead of the plain name.
        target.SetDataBoundString(0, System.Convert.ToString(global::cs_lib.XOREncryption("9119", Eval("UserName").ToString()), System.Globalization.CultureInfo.CurrentCulture));
        // Five fields are joined with "¿": the literal "UserName", then the encoded Title, the
        // encoded Description, the PasswordID and the encoded Username. For example, Title "Mail",
        // Description "Inbox", PasswordID 7 and Username "amy" give "UserName¿Mail¿Inbox¿7¿amy".
        target.SetDataBoundString(1, System.Convert.ToString(string.Format("{0}¿{1}¿{2}¿{3}¿{4}", "UserName", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Username").ToString())), System.Globalization.CultureInfo.CurrentCulture));
    }
}
}
