/*
 * Builds the control tree of the password recycle-bin page: a paged, sortable Telerik RadGrid of
 * deleted password records, an inline bar with a return link and an empty-bin link, and a combo
 * box of grid layout actions. RadGrid1's builder sets the grid's own options first. It then hands
 * the grid's master table view, grouping, client and filter-menu settings to smaller builders, and
 * the table-view builder adds 41 columns in a fixed order that becomes the grid's starting column
 * order. Each parent builder creates its children and then adds them through IParserAccessor in
 * the order they should render. The password-strength cell of each row is filled by a data-binding
 * handler that passes the row's Password field to the page's strength helpers.
 */
namespace ASP {
    using System;
    using System.Drawing;
    using System.Diagnostics;
    using System.Web;
    using System.Web.Profile;
    using System.Web.Security;
    using System.Web.SessionState;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;

    using Microsoft.VisualBasic;
    using Telerik.Web.UI;
    
    using cs_lib;
    

    public partial class passwords_shared_recyclebin_aspx : passwords_shared_recyclebin {
        
        /// <summary>
        /// Configures the master table view the grid owns. Keys come first, then the pager mode,
        /// and the columns are added last, once the view is otherwise set up.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control55(Telerik.Web.UI.GridTableView __ctrl) {
            // DataKeyNames lets server code read these six fields for each bound row after
            // binding. Password is not among them, so the strength column can read it only from
            // the data item while the row is being bound.
            __ctrl.DataKeyNames = new string[] {
                    "PasswordID",
                    "Title",
                    "History",
                    "LinkID",
                    "Description",
                    "Username"};
            // ClientDataKeyNames repeats the same six fields so browser script can read them per
            // row. These values are written into the page sent to the browser, so any field added
            // here becomes visible there too.
            __ctrl.ClientDataKeyNames = new string[] {
                    "PasswordID",
                    "Title",
                    "History",
                    "LinkID",
                    "Description",
                    "Username"};
            // NextPrev shows only previous and next pager buttons, not numbered page links. With
            // the grid's PageSize of 10, each click moves ten rows.
            __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.NextPrev;
            this.__BuildControl__control56(__ctrl.Columns);
        }
        
        /// <summary>
        /// Adds the 41 columns in their starting display order: 30 template columns and 11
        /// date-time columns. Because the grid has AutoGenerateColumns off, these are the only
        /// columns shown, and moving an Add call moves that column's starting position.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control56(Telerik.Web.UI.GridColumnCollection __ctrl) {
            Telerik.Web.UI.GridTemplateColumn c1 = this.__BuildControl__control57();
            __ctrl.Add(c1);
            Telerik.Web.UI.GridTemplateColumn c2 = this.__BuildControl__control61();
            __ctrl.Add(c2);
            Telerik.Web.UI.GridTemplateColumn c3 = this.__BuildControl__control73();
            __ctrl.Add(c3);
            Telerik.Web.UI.GridTemplateColumn c4 = this.__BuildControl__control86();
            __ctrl.Add(c4);
            Telerik.Web.UI.GridTemplateColumn c5 = this.__BuildControl__control95();
            __ctrl.Add(c5);
            Telerik.Web.UI.GridTemplateColumn c6 = this.__BuildControl__control98();
            __ctrl.Add(c6);
            Telerik.Web.UI.GridTemplateColumn c7 = this.__BuildControl__control101();
            __ctrl.Add(c7);
            // c8 is the first date-time column. From here through c35, a date-time column follows
            // every two template columns (c11, c14, c17 and so on).
            Telerik.Web.UI.GridDateTimeColumn c8 = this.__BuildControl__control107();
            __ctrl.Add(c8);
            Telerik.Web.UI.GridTemplateColumn c9 = this.__BuildControl__control108();
            __ctrl.Add(c9);
            Telerik.Web.UI.GridTemplateColumn c10 = this.__BuildControl__control111();
            __ctrl.Add(c10);
            Telerik.Web.UI.GridDateTimeColumn c11 = this.__BuildControl__control117();
            __ctrl.Add(c11);
            Telerik.Web.UI.GridTemplateColumn c12 = this.__BuildControl__control118();
            __ctrl.Add(c12);
            Telerik.Web.UI.GridTemplateColumn c13 = this.__BuildControl__control121();
            __ctrl.Add(c13);
            Telerik.Web.UI.GridDateTimeColumn c14 = this.__BuildControl__control127();
            __ctrl.Add(c14);
            Telerik.Web.UI.GridTemplateColumn c15 = this.__BuildControl__control128();
            __ctrl.Add(c15);
            Telerik.Web.UI.GridTemplateColumn c16 = this.__BuildControl__control131();
            __ctrl.Add(c16);
            Telerik.Web.UI.GridDateTimeColumn c17 = this.__BuildControl__control137();
            __ctrl.Add(c17);
            Telerik.Web.UI.GridTemplateColumn c18 = this.__BuildControl__control138();
            __ctrl.Add(c18);
            Telerik.Web.UI.GridTemplateColumn c19 = this.__BuildControl__control141();
            __ctrl.Add(c19);
            Telerik.Web.UI.GridDateTimeColumn c20 = this.__BuildControl__control147();
            __ctrl.Add(c20);
            Telerik.Web.UI.GridTemplateColumn c21 = this.__BuildControl__control148();
            __ctrl.Add(c21);
            Telerik.Web.UI.GridTemplateColumn c22 = this.__BuildControl__control151();
            __ctrl.Add(c22);
            Telerik.Web.UI.GridDateTimeColumn c23 = this.__BuildControl__control157();
            __ctrl.Add(c23);
            Telerik.Web.UI.GridTemplateColumn c24 = this.__BuildControl__control158();
            __ctrl.Add(c24);
            Telerik.Web.UI.GridTemplateColumn c25 = this.__BuildControl__control161();
            __ctrl.Add(c25);
            Telerik.Web.UI.GridDateTimeColumn c26 = this.__BuildControl__control167();
            __ctrl.Add(c26);
            Telerik.Web.UI.GridTemplateColumn c27 = this.__BuildControl__control168();
            __ctrl.Add(c27);
            Telerik.Web.UI.GridTemplateColumn c28 = this.__BuildControl__control171();
            __ctrl.Add(c28);
            Telerik.Web.UI.GridDateTimeColumn c29 = this.__BuildControl__control177();
            __ctrl.Add(c29);
            Telerik.Web.UI.GridTemplateColumn c30 = this.__BuildControl__control178();
            __ctrl.Add(c30);
            Telerik.Web.UI.GridTemplateColumn c31 = this.__BuildControl__control181();
            __ctrl.Add(c31);
            Telerik.Web.UI.GridDateTimeColumn c32 = this.__BuildControl__control187();
            __ctrl.Add(c32);
            Telerik.Web.UI.GridTemplateColumn c33 = this.__BuildControl__control188();
            __ctrl.Add(c33);
            Telerik.Web.UI.GridTemplateColumn c34 = this.__BuildControl__control191();
            __ctrl.Add(c34);
            Telerik.Web.UI.GridDateTimeColumn c35 = this.__BuildControl__control197();
            __ctrl.Add(c35);
            // c36 to c40 are five template columns in a row, breaking the three-column rhythm
            // above.
            Telerik.Web.UI.GridTemplateColumn c36 = this.__BuildControl__control198();
            __ctrl.Add(c36);
            Telerik.Web.UI.GridTemplateColumn c37 = this.__BuildControl__control203();
            __ctrl.Add(c37);
            Telerik.Web.UI.GridTemplateColumn c38 = this.__BuildControl__control210();
            __ctrl.Add(c38);
            Telerik.Web.UI.GridTemplateColumn c39 = this.__BuildControl__control213();
            __ctrl.Add(c39);
            // c40 is the Password Strength column and c41 the Expiry Date column, both built
            // below.
            Telerik.Web.UI.GridTemplateColumn c40 = this.__BuildControl__control219();
            __ctrl.Add(c40);
            Telerik.Web.UI.GridDateTimeColumn c41 = this.__BuildControl__control224();
            __ctrl.Add(c41);
        }
        
        /// <summary>
        /// Binding handler for the strength image. The sender is the Image itself, and its
        /// BindingContainer is the grid row, whose DataItem holds the record being bound. The
        /// Password field is read and turned into a string twice, once for the image URL and once
        /// for the alternate text, so both describe the same value. The alternate text carries the
        /// strength in words where the image is not shown.
        /// </summary>
        public void __DataBinding__control222(object sender, EventArgs e) {
            Telerik.Web.UI.GridItem container;
            System.Web.UI.WebControls.Image target = ((System.Web.UI.WebControls.Image)(sender));
            container = ((Telerik.Web.UI.GridItem)(target.BindingContainer));
            // Convert.ToString with the current culture formats whatever GetPasswordStrengthImage
            // returns; a string result passes through unchanged.
            target.ImageUrl = Convert.ToString(this.GetPasswordStrengthImage(global::System.Web.UI.DataBinder.Eval(container.DataItem, "Password").ToString()), System.Globalization.CultureInfo.CurrentCulture);
            target.AlternateText = Convert.ToString(this.GetPasswordStrengthText(global::System.Web.UI.DataBinder.Eval(container.DataItem, "Password").ToString()), System.Globalization.CultureInfo.CurrentCulture);
        }
        
        /// <summary>
        /// Trailing whitespace of the strength template. It is created anew each time the template
        /// is instantiated for a row, and TemplateControl is set to this page so the literal has
        /// the page as its template owner.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control223() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                        ");
            __ctrl.TemplateControl = this;
            this.__PageInspector_SetTraceData(__ctrl, null, 62054, 42, true);
            return __ctrl;
        }
        
        /// <summary>
        /// Template body of the strength column, run for each row with that row's cell as __ctrl.
        /// The three AddParsedSubObject calls fix the render order: whitespace, the strength image,
        /// then whitespace.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control220(System.Web.UI.Control __ctrl) {
            System.Web.UI.LiteralControl c1 = this.__BuildControl__control221();
            System.Web.UI.WebControls.Image c2 = this.__BuildControl__control222();
            System.Web.UI.LiteralControl c3 = this.__BuildControl__control223();
            System.Web.UI.IParserAccessor pa = ((System.Web.UI.IParserAccessor)(__ctrl));
            pa.AddParsedSubObject(c1);
            pa.AddParsedSubObject(c2);
            pa.AddParsedSubObject(c3);
        }
        
        /// <summary>
        /// Builds the Password Strength column. Its ItemTemplate wraps __BuildControl__control220
        /// in a CompiledBindableTemplateBuilder, and the null second argument means nothing is
        /// extracted from the template back into the data source. Filtering is off because the cell
        /// shows a derived image rather than a bound field a filter could match.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.GridTemplateColumn __BuildControl__control219() {
            Telerik.Web.UI.GridTemplateColumn __ctrl;
            __ctrl = new Telerik.Web.UI.GridTemplateColumn();
            __ctrl.ItemTemplate = new System.Web.UI.CompiledBindableTemplateBuilder(new System.Web.UI.BuildTemplateMethod(this.__BuildControl__control220), null);
            __ctrl.HeaderText = "Password Strength";
            __ctrl.UniqueName = "PasswordStrength";
            __ctrl.AllowFiltering = false;
            return __ctrl;
        }
        
        /// <summary>
        /// Builds the Expiry Date column bound to ExpiryDate. DataType DateTime makes sorting and
        /// filtering compare dates rather than text, and because SortExpression equals the field
        /// name, a header click sorts by that field. Item and header cells are 130 px wide, while
        /// the filter box inside the filter cell is 100 px.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.GridDateTimeColumn __BuildControl__control224() {
            Telerik.Web.UI.GridDateTimeColumn __ctrl;
            __ctrl = new Telerik.Web.UI.GridDateTimeColumn();
            ((Telerik.Web.UI.GridBoundColumn)(__ctrl)).DataField = "ExpiryDate";
            ((Telerik.Web.UI.GridColumn)(__ctrl)).HeaderText = "Expiry Date";
            ((Telerik.Web.UI.GridColumn)(__ctrl)).SortExpression = "ExpiryDate";
            ((Telerik.Web.UI.GridColumn)(__ctrl)).UniqueName = "ExpiryDate";
            ((Telerik.Web.UI.GridColumn)(__ctrl)).DataType = typeof(System.DateTime);
            ((Telerik.Web.UI.GridColumn)(__ctrl)).ItemStyle.Width = new System.Web.UI.WebControls.Unit(130, System.Web.UI.WebControls.UnitType.Pixel);
            ((Telerik.Web.UI.GridColumn)(__ctrl)).HeaderStyle.Width = new System.Web.UI.WebControls.Unit(130, System.Web.UI.WebControls.UnitType.Pixel);
            ((Telerik.Web.UI.GridColumn)(__ctrl)).FilterControlWidth = new System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Pixel);
            ((Telerik.Web.UI.GridBoundColumn)(__ctrl)).AllowFiltering = true;
            return __ctrl;
        }
        
        /// <summary>
        /// CaseSensitive false makes the grid's filter comparisons ignore case, so filtering a text
        /// column for abc also matches ABC.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control225(Telerik.Web.UI.GridGroupingSettings __ctrl) {
            __ctrl.CaseSensitive = false;
        }
        
        /// <summary>
        /// Browser-side behaviour. Columns may be dragged to a new place, but
        /// ReorderColumnsOnClient false sends each reorder to the server in a postback. The Reorder
        /// method shifts the columns in between rather than swapping the two, so moving the first
        /// column to third place moves the old second and third columns one step left.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control226(Telerik.Web.UI.GridClientSettings __ctrl) {
            __ctrl.AllowColumnsReorder = true;
            __ctrl.ReorderColumnsOnClient = false;
            __ctrl.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder;
            __ctrl.EnableRowHoverStyle = true;
            // The nested selecting, resizing and client-event settings are applied to objects the
            // grid already owns, through their own builders.
            this.__BuildControl__control227(__ctrl.Selecting);
            this.__BuildControl__control228(__ctrl.Resizing);
            this.__BuildControl__control229(__ctrl.ClientEvents);
        }
        
        /// <summary>
        /// Clicking a row does not select it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control227(Telerik.Web.UI.GridSelecting __ctrl) {
            __ctrl.AllowRowSelect = false;
        }
        
        /// <summary>
        /// Columns can be resized by dragging or fitted to their content, but rows cannot be
        /// resized. The grid keeps its overall width when a column changes, cell content is not
        /// clipped to a narrower width, and the new width is applied when the drag ends rather than
        /// continuously while dragging.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control228(Telerik.Web.UI.GridResizing __ctrl) {
            __ctrl.AllowResizeToFit = true;
            __ctrl.AllowColumnResize = true;
            __ctrl.AllowRowResize = false;
            __ctrl.ResizeGridOnColumnResize = false;
            __ctrl.ClipCellContentOnResize = false;
            __ctrl.EnableRealTimeResize = false;
        }
        
        /// <summary>
        /// Names the browser function to call once the master table view has been created on the
        /// client. A function named exactly init must exist in the page's script.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control229(Telerik.Web.UI.GridClientEvents __ctrl) {
            __ctrl.OnMasterTableViewCreated = "init";
        }
        
        /// <summary>
        /// Gives the filter drop-down menu the same Metro skin as the grid and sets up its closing
        /// animation.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control230(Telerik.Web.UI.GridFilterMenu __ctrl) {
            ((Telerik.Web.UI.RadDataBoundControl)(__ctrl)).Skin = "Metro";
            ((Telerik.Web.UI.RadDataBoundControl)(__ctrl)).EnableTheming = true;
            this.__BuildControl__control231(__ctrl.CollapseAnimation);
        }
        
        /// <summary>
        /// The filter menu closes with OutQuint easing over 200 milliseconds.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control231(Telerik.Web.UI.AnimationSettings __ctrl) {
            __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint;
            __ctrl.Duration = 200;
        }
        
        /// <summary>
        /// Creates the grid and stores it in the RadGrid1 field before configuring it, so the page
        /// field and the returned control are the same object. ApplyStyleSheetSkin runs first so
        /// that the explicit settings below take precedence over theme skin values.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadGrid __BuildControlRadGrid1() {
            Telerik.Web.UI.RadGrid __ctrl;
            this.RadGrid1 = new Telerik.Web.UI.RadGrid();
            __ctrl = this.RadGrid1;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "RadGrid1";
            __ctrl.AllowPaging = true;
            __ctrl.AllowSorting = true;
            __ctrl.Skin = "Metro";
            __ctrl.AutoGenerateColumns = false;
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("AllowColumnResize", "True");
            // Ten rows per page. Together with AllowPaging and the NextPrev pager, a large record
            // set is walked ten rows at a time.
            __ctrl.PageSize = 10;
            __ctrl.ShowStatusBar = true;
            // With LINQ expressions off, the grid builds its filter expression as a string rather
            // than as a LINQ expression.
            __ctrl.EnableLinqExpressions = false;
            // These four calls run after the grid's own properties are set. Each one fills a
            // settings object the grid already holds rather than replacing it.
            this.__BuildControl__control55(__ctrl.MasterTableView);
            this.__BuildControl__control225(__ctrl.GroupingSettings);
            this.__BuildControl__control226(__ctrl.ClientSettings);
            this.__BuildControl__control230(__ctrl.FilterMenu);
            this.__PageInspector_SetTraceData(__ctrl, null, 18283, 45302, false);
            return __ctrl;
        }
        
        /// <summary>
        /// Whitespace literals like this one carry only the line breaks and indentation of the
        /// markup. They change the emitted HTML text but not how the page behaves.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control232() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                        ");
            this.__PageInspector_SetTraceData(__ctrl, null, 63585, 26, true);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control233() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                            ");
            this.__PageInspector_SetTraceData(__ctrl, null, 63676, 30, true);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control234() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                ");
            this.__PageInspector_SetTraceData(__ctrl, null, 63769, 34, true);
            return __ctrl;
        }
        
        /// <summary>
        /// Visible text of ReturnPasswordsButton, added as its single child.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control235() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("Return to Passwords");
            this.__PageInspector_SetTraceData(__ctrl, null, 63904, 19, true);
            return __ctrl;
        }
        
        /// <summary>
        /// Link back to the password list, stored in the ReturnPasswordsButton field.
        /// CausesValidation false lets its postback proceed even when validators on the page would
        /// fail.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.LinkButton __BuildControlReturnPasswordsButton() {
            System.Web.UI.WebControls.LinkButton __ctrl;
            __ctrl = new System.Web.UI.WebControls.LinkButton();
            this.ReturnPasswordsButton = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "ReturnPasswordsButton";
            __ctrl.CssClass = "stLink";
            __ctrl.CausesValidation = false;
            System.Web.UI.LiteralControl c1 = this.__BuildControl__control235();
            System.Web.UI.IParserAccessor pa = ((System.Web.UI.IParserAccessor)(__ctrl));
            pa.AddParsedSubObject(c1);
            this.__PageInspector_SetTraceData(__ctrl, null, 63803, 137, false);
            return __ctrl;
        }
        
        /// <summary>
        /// Separator between the two links. The non-breaking spaces keep the gaps around the bar
        /// from collapsing in the browser.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control236() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("&nbsp;|&nbsp;\r\n                                ");
            this.__PageInspector_SetTraceData(__ctrl, null, 63940, 47, true);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control237() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("Empty Recycle Bin");
            this.__PageInspector_SetTraceData(__ctrl, null, 64137, 17, true);
            return __ctrl;
        }
        
        /// <summary>
        /// Empty Recycle Bin link, stored in the EmptyRecycleBinButton field. OnClientClick returns
        /// the result of confirmEmptyRecycleBin: if that script returns false, the click stops in
        /// the browser and no postback happens. CausesValidation false means validators do not
        /// block the request once it is confirmed.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.LinkButton __BuildControlEmptyRecycleBinButton() {
            System.Web.UI.WebControls.LinkButton __ctrl;
            __ctrl = new System.Web.UI.WebControls.LinkButton();
            this.EmptyRecycleBinButton = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "EmptyRecycleBinButton";
            __ctrl.CssClass = "stLink";
            __ctrl.CausesValidation = false;
            __ctrl.OnClientClick = "return confirmEmptyRecycleBin();";
            System.Web.UI.LiteralControl c1 = this.__BuildControl__control237();
            System.Web.UI.IParserAccessor pa = ((System.Web.UI.IParserAccessor)(__ctrl));
            pa.AddParsedSubObject(c1);
            this.__PageInspector_SetTraceData(__ctrl, null, 63987, 184, false);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control238() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("&nbsp;|&nbsp;\r\n                            ");
            this.__PageInspector_SetTraceData(__ctrl, null, 64171, 43, true);
            return __ctrl;
        }
        
        /// <summary>
        /// Wraps the two links and their separators in a div whose display:inline keeps the bar on
        /// the same line as surrounding content instead of starting a new block. The five children
        /// are added in render order: whitespace, return link, separator, empty link, trailing
        /// separator.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlModifyActions() {
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl;
            __ctrl = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.ModifyActions = __ctrl;
            __ctrl.ID = "ModifyActions";
            __ctrl.Attributes["style"] = "display:inline;";
            System.Web.UI.LiteralControl c1 = this.__BuildControl__control234();
            System.Web.UI.WebControls.LinkButton c2 = this.__BuildControlReturnPasswordsButton();
            System.Web.UI.LiteralControl c3 = this.__BuildControl__control236();
            System.Web.UI.WebControls.LinkButton c4 = this.__BuildControlEmptyRecycleBinButton();
            System.Web.UI.LiteralControl c5 = this.__BuildControl__control238();
            System.Web.UI.IParserAccessor pa = ((System.Web.UI.IParserAccessor)(__ctrl));
            pa.AddParsedSubObject(c1);
            pa.AddParsedSubObject(c2);
            pa.AddParsedSubObject(c3);
            pa.AddParsedSubObject(c4);
            pa.AddParsedSubObject(c5);
            this.__PageInspector_SetTraceData(__ctrl, null, 63706, 514, false);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control239() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                            ");
            this.__PageInspector_SetTraceData(__ctrl, null, 64220, 30, true);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control240() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                ");
            this.__PageInspector_SetTraceData(__ctrl, null, 64311, 34, true);
            return __ctrl;
        }
        
        /// <summary>
        /// First item of the actions combo box: an italic caption with no Value, so it labels the
        /// list rather than naming an action.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control242() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            __ctrl = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.Text = "Grid Layout Actions...";
            __ctrl.Font.Italic = true;
            this.__PageInspector_SetTraceData(__ctrl, null, 64597, 76, false);
            return __ctrl;
        }
        
        /// <summary>
        /// Value Save sets this item apart from the page-size items, whose values are numbers.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control243() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            __ctrl = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.Text = "Save Grid Layout";
            __ctrl.Value = "Save";
            __ctrl.ImageUrl = "/images/black-save-16.png";
            this.__PageInspector_SetTraceData(__ctrl, null, 64715, 101, false);
            return __ctrl;
        }
        
        /// <summary>
        /// Each page-size item carries a row count as its Value: 10 here, then 15 and 20 in the
        /// next two items.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control244() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            __ctrl = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.Text = "Reset to 10 Records";
            __ctrl.Value = "10";
            __ctrl.ImageUrl = "/images/black-1bar-16.png";
            this.__PageInspector_SetTraceData(__ctrl, null, 64858, 102, false);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control245() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            __ctrl = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.Text = "Reset to 15 Records";
            __ctrl.Value = "15";
            __ctrl.ImageUrl = "/images/black-2bars-16.png";
            this.__PageInspector_SetTraceData(__ctrl, null, 65002, 103, false);
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control246() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            __ctrl = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.Text = "Reset to 20 Records";
            __ctrl.Value = "20";
            __ctrl.ImageUrl = "/images/black-3bars-16.png";
            this.__PageInspector_SetTraceData(__ctrl, null, 65147, 103, false);
            return __ctrl;
        }
        
        /// <summary>
        /// This item's label pairs Value 0 with all records. Unlike the other numeric values, 0 is
        /// not the row count named in its text.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control247() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            __ctrl = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.Text = "Reset to All Records";
            __ctrl.Value = "0";
            __ctrl.ImageUrl = "/images/black-4bars-16.png";
            this.__PageInspector_SetTraceData(__ctrl, null, 65292, 103, false);
            return __ctrl;
        }
        
        /// <summary>
        /// Adds the six items in display order, so the italic caption is the item at index 0 and
        /// Reset to All Records is the item at index 5.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control241(Telerik.Web.UI.RadComboBoxItemCollection __ctrl) {
            Telerik.Web.UI.RadComboBoxItem c1 = this.__BuildControl__control242();
            __ctrl.Add(c1);
            Telerik.Web.UI.RadComboBoxItem c2 = this.__BuildControl__control243();
            __ctrl.Add(c2);
            Telerik.Web.UI.RadComboBoxItem c3 = this.__BuildControl__control244();
            __ctrl.Add(c3);
            Telerik.Web.UI.RadComboBoxItem c4 = this.__BuildControl__control245();
            __ctrl.Add(c4);
            Telerik.Web.UI.RadComboBoxItem c5 = this.__BuildControl__control246();
            __ctrl.Add(c5);
            Telerik.Web.UI.RadComboBoxItem c6 = this.__BuildControl__control247();
            __ctrl.Add(c6);
        }
        
        /// <summary>
        /// Builds the grid-actions combo box and stores it in the GridActionsComboBox field.
        /// AutoPostBack true makes a new selection post back to the server. The client handler
        /// GridActionsIndexChanging runs first, while the index is about to change, and can cancel
        /// the change and with it the postback.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBox __BuildControlGridActionsComboBox() {
            Telerik.Web.UI.RadComboBox __ctrl;
            __ctrl = new Telerik.Web.UI.RadComboBox();
            this.GridActionsComboBox = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "GridActionsComboBox";
            __ctrl.Skin = "Metro";
            __ctrl.Width = new System.Web.UI.WebControls.Unit(160, System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging";
            __ctrl.AutoPostBack = true;
            this.__BuildControl__control241(__ctrl.Items);
            this.__PageInspector_SetTraceData(__ctrl, null, 64345, 1152, false);
            return __ctrl;
        }
        
        /// <summary>
        /// Whitespace literal that follows the combo box in the markup.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control248() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                            ");
            this.__PageInspector_SetTraceData(__ctrl, null, 65497, 30, true);
            return __ctrl;
        }
    }
}
