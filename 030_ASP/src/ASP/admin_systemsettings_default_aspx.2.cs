/*
 * Builds part of the admin system-settings page's control tree: the email options page view, the
 * proxy and syslog page view, and the Active Directory radio lists that follow. Each builder
 * creates one control, applies the page skin, sets its ID and properties, stores it in a page
 * field where one exists, and returns it. The page-view builders call these builders in a fixed
 * order and hand each result to AddParsedSubObject, so static HTML literals and input controls
 * interleave into one stream of markup. Yes/No radio lists get their items from helper methods
 * that fill the list's Items collection.
 */
namespace ASP {
    using System.Text.RegularExpressions;
    using System.Web;
    using System.Web.Caching;
    using System.Web.Profile;
    using System.Web.Security;
    using System.Web.SessionState;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    
    
    /// <summary>
    ///admin_systemsettings_default_aspx class.
    ///</summary>
    public partial class admin_systemsettings_default_aspx : global::admin_systemsettings_default {
        
        /// <summary>
        /// Assembles the email options tab as a Telerik RadPageView. The page view is stored in
        /// EmailOptionsPage before any child is built, so the field is already set while the
        /// children are created. Children are added through IParserAccessor in the exact order the
        /// markup needs. The HTML literals open and close table cells around each input, so moving
        /// one AddParsedSubObject call breaks the rendered layout. Like every method here, it
        /// carries DebuggerNonUserCodeAttribute, so a debugger with Just My Code steps over it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadPageView __BuildControlEmailOptionsPage() {
            Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadPageView();
            this.EmailOptionsPage = @__ctrl;
            // The skin is applied before ID and other properties are set, so any value set
            // explicitly afterwards overrides the skin's value for that property.
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "EmailOptionsPage";
            System.Web.UI.LiteralControl __ctrl1;
            System.Web.UI.WebControls.TextBox __ctrl2;
            System.Web.UI.LiteralControl __ctrl3;
            Telerik.Web.UI.RadComboBox __ctrl4;
            System.Web.UI.LiteralControl __ctrl5;
            Telerik.Web.UI.RadComboBox __ctrl6;
            System.Web.UI.LiteralControl __ctrl7;
            Telerik.Web.UI.RadComboBox __ctrl8;
            System.Web.UI.LiteralControl __ctrl9;
            System.Web.UI.WebControls.TextBox __ctrl10;
            System.Web.UI.LiteralControl __ctrl11;
            System.Web.UI.WebControls.RadioButtonList __ctrl12;
            System.Web.UI.WebControls.TextBox __ctrl13;
            System.Web.UI.LiteralControl __ctrl14;
            System.Web.UI.WebControls.TextBox __ctrl15;
            System.Web.UI.LiteralControl __ctrl16;
            System.Web.UI.WebControls.RadioButtonList __ctrl17;
            System.Web.UI.LiteralControl __ctrl18;
            System.Web.UI.WebControls.RadioButtonList __ctrl19;
            System.Web.UI.LiteralControl __ctrl20;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl21;
            System.Web.UI.LiteralControl __ctrl213;
            System.Web.UI.WebControls.LinkButton __ctrl214;
            System.Web.UI.LiteralControl __ctrl215;
            System.Web.UI.WebControls.TextBox __ctrl216;
            System.Web.UI.LiteralControl __ctrl217;
            System.Web.UI.WebControls.TextBox __ctrl218;
            System.Web.UI.LiteralControl __ctrl219;
            System.Web.UI.WebControls.TextBox __ctrl220;
            System.Web.UI.LiteralControl __ctrl221;
            
            #line 117 "..\..\admin\systemsettings_default.aspx"
            // The page view is reached through its IParserAccessor interface, and
            // AddParsedSubObject appends each child in call order.
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            
            #line default
            #line hidden
            // The locals are not filled in declaration order. The FailedLoginAttemptsAlert radio
            // list goes into the __ctrl12 slot early, and the later slots are used out of
            // sequence. Only the order of the AddParsedSubObject calls decides what renders.
            __ctrl1 = this.__BuildControl__control398();
            @__parser.AddParsedSubObject(__ctrl1);
            __ctrl12 = this.__BuildControlFailedLoginAttemptsAlert();
            @__parser.AddParsedSubObject(__ctrl12);
            // __ctrl213 is filled here and again further down. Each value is added to the page
            // view before the local is overwritten, so both literals stay in the tree.
            __ctrl213 = this.__BuildControl__control402();
            @__parser.AddParsedSubObject(__ctrl213);
            __ctrl216 = this.__BuildControlFailedLoginThresholdCount();
            @__parser.AddParsedSubObject(__ctrl216);
            __ctrl217 = this.__BuildControl__control403();
            @__parser.AddParsedSubObject(__ctrl217);
            __ctrl218 = this.__BuildControlFailedLoginThresholdTime();
            @__parser.AddParsedSubObject(__ctrl218);
            __ctrl219 = this.__BuildControl__control404();
            @__parser.AddParsedSubObject(__ctrl219);
            __ctrl220 = this.__BuildControlExcessiveEvents();
            @__parser.AddParsedSubObject(__ctrl220);
            __ctrl221 = this.__BuildControl__control405();
            @__parser.AddParsedSubObject(__ctrl221);
            __ctrl2 = this.__BuildControlExcessiveMinutes();
            @__parser.AddParsedSubObject(__ctrl2);
            __ctrl3 = this.__BuildControl__control406();
            @__parser.AddParsedSubObject(__ctrl3);
            __ctrl4 = this.__BuildControlSendAccessRequestsTo();
            @__parser.AddParsedSubObject(__ctrl4);
            __ctrl5 = this.__BuildControl__control425();
            @__parser.AddParsedSubObject(__ctrl5);
            __ctrl6 = this.__BuildControlExportPasswordsAlert();
            @__parser.AddParsedSubObject(__ctrl6);
            __ctrl7 = this.__BuildControl__control445();
            @__parser.AddParsedSubObject(__ctrl7);
            __ctrl8 = this.__BuildControlSendAuditLogTamperAlertsTo();
            @__parser.AddParsedSubObject(__ctrl8);
            __ctrl9 = this.__BuildControl__control464();
            @__parser.AddParsedSubObject(__ctrl9);
            __ctrl10 = this.__BuildControlEmailServer();
            @__parser.AddParsedSubObject(__ctrl10);
            __ctrl11 = this.__BuildControl__control465();
            @__parser.AddParsedSubObject(__ctrl11);
            __ctrl13 = this.__BuildControlPortNumber();
            @__parser.AddParsedSubObject(__ctrl13);
            __ctrl14 = this.__BuildControl__control466();
            @__parser.AddParsedSubObject(__ctrl14);
            __ctrl15 = this.__BuildControlMB_SMTPAddress();
            @__parser.AddParsedSubObject(__ctrl15);
            __ctrl16 = this.__BuildControl__control467();
            @__parser.AddParsedSubObject(__ctrl16);
            __ctrl17 = this.__BuildControlUseMailboxtoSend();
            @__parser.AddParsedSubObject(__ctrl17);
            __ctrl18 = this.__BuildControl__control471();
            @__parser.AddParsedSubObject(__ctrl18);
            __ctrl19 = this.__BuildControlMailTLS();
            @__parser.AddParsedSubObject(__ctrl19);
            __ctrl20 = this.__BuildControl__control475();
            @__parser.AddParsedSubObject(__ctrl20);
            __ctrl21 = this.__BuildControlMailboxSettings();
            @__parser.AddParsedSubObject(__ctrl21);
            // This is the second use of __ctrl213. The earlier literal is already a child of the
            // page view, so replacing the local's value does not remove it.
            __ctrl213 = this.__BuildControl__control480();
            @__parser.AddParsedSubObject(__ctrl213);
            __ctrl214 = this.__BuildControlTestButton();
            @__parser.AddParsedSubObject(__ctrl214);
            __ctrl215 = this.__BuildControl__control482();
            @__parser.AddParsedSubObject(__ctrl215);
            // The pair 73825 and 15584 sums to 89409, which is the first number passed by
            // __BuildControl__control483, the literal that follows this tab.
            this.__PageInspector_SetTraceData(@__ctrl, null, 73825, 15584, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Static markup that closes the email tab and opens the proxy and syslog tab. It holds
        /// only HTML comments and whitespace, but its position between the two page views keeps the
        /// surrounding markup in order.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control483() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                <!-- End of Email Options Tab -->\r\n\r\n                <" +
                    "!-- Beginning of Proxy & Syslog Servers Tab -->\r\n                ");
            // Literal builders pass true as the last argument here; builders of input controls and
            // page views pass false. 89409 + 137 = 89546, the first number used by the proxy page
            // view.
            this.__PageInspector_SetTraceData(@__ctrl, null, 89409, 137, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Opening markup for the proxy tab: a padded div, a heading, an explanation, and the first
        /// row of a three-column table. The string ends inside the value cell, so the ProxyServer
        /// text box added next lands in that cell.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control484() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
                    <div style=""padding: 10px;"">
                        <br />
                        <div style=""font-weight: 600; padding-bottom: 5px;"">Proxy Server Details</div>
                        If your organisation uses a proxy server to access the Internet, please specify the details below (used for checking for new builds of Passwordstate):
                        <br /><br /><br />
                        <table border=""0"" cellpadding=""0"" cellspacing=""0"">
                        <tr>
                            <td style=""width: 120px; height: 25px; vertical-align: top;"">
                                Proxy Server :
                            </td>
                            <td style=""width: 15px; height: 25px; vertical-align: top;"">
                            </td>
                            <td style=""height: 25px; vertical-align: top;"">
                                ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 89603, 922, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Text box for the proxy address. The literal after it tells the user to enter
        /// ServerName:PortNumber. MaxLength 100 is enforced by the browser as the input's
        /// maxlength; server code reading Text still gets whatever was posted.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.TextBox __BuildControlProxyServer() {
            System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.TextBox();
            // Stored in the page's ProxyServer field so page code can read the posted value by
            // name.
            this.ProxyServer = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "ProxyServer";
            @__ctrl.MaxLength = 100;
            // 170D with UnitType.Pixel renders as a 170px width. The other text boxes in this tab
            // use the same width so the column lines up.
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(170D, System.Web.UI.WebControls.UnitType.Pixel);
            this.__PageInspector_SetTraceData(@__ctrl, null, 90525, 89, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the proxy server cell with a format hint, then opens the User Name row and ends
        /// inside its value cell, where the ProxyUserName box is placed.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control485() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@" Format is ""ServerName:PortNumber""
                            </td>
                        </tr>
                        <tr>
                            <td style=""width: 120px; height: 25px; vertical-align: top;"">
                                User Name :
                            </td>
                            <td style=""width: 15px; height: 25px; vertical-align: top;"">
                            </td>
                            <td style=""height: 25px; vertical-align: top;"">
                                ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 90614, 537, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Text box for the proxy user name. The following literal says a user name and password
        /// are only needed when the proxy requires authentication, so an empty value is expected.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.TextBox __BuildControlProxyUserName() {
            System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.TextBox();
            this.ProxyUserName = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "ProxyUserName";
            @__ctrl.MaxLength = 100;
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(170D, System.Web.UI.WebControls.UnitType.Pixel);
            this.__PageInspector_SetTraceData(@__ctrl, null, 91151, 91, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the user name row with the authentication hint and opens the Password row, ending
        /// inside the value cell that receives ProxyPassword.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control486() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@" Only specify Username/Password if you need to authenticate
                            </td>
                        </tr>
                        <tr>
                            <td style=""width: 120px; height: 25px; vertical-align: top;"">
                                Password :
                            </td>
                            <td style=""width: 15px; height: 25px; vertical-align: top;"">
                            </td>
                            <td style=""height: 25px; vertical-align: top;"">
                                ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 91242, 561, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Text box for the proxy password. It is configured like the other proxy boxes, plus the
        /// two settings below that change how it renders.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.TextBox __BuildControlProxyPassword() {
            System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.TextBox();
            this.ProxyPassword = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "ProxyPassword";
            @__ctrl.MaxLength = 100;
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(170D, System.Web.UI.WebControls.UnitType.Pixel);
            // TextBoxMode.Password renders an input of type password. ASP.NET does not write the
            // Text of a password box back into the page, so a value set on the server is not shown
            // after a postback.
            @__ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.Password;
            // Disabled autocomplete asks the browser not to offer stored entries for this field.
            @__ctrl.AutoCompleteType = System.Web.UI.WebControls.AutoCompleteType.Disabled;
            this.__PageInspector_SetTraceData(@__ctrl, null, 91803, 139, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace only. It separates the password box from the visibility button in the same
        /// cell so the two render with a gap.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control487() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 91942, 34, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Image button placed next to the proxy password box, with a tooltip about toggling
        /// password visibility. Clicking it posts back; what it toggles is up to the page's click
        /// handling.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.ImageButton __BuildControlVisibilityButton() {
            System.Web.UI.WebControls.ImageButton @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.ImageButton();
            this.VisibilityButton = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "VisibilityButton";
            // The ~/ prefix is resolved against the application root, so the image path does not
            // depend on the folder this page lives in.
            @__ctrl.ImageUrl = "~/images/zoomin.png";
            @__ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsMiddle;
            @__ctrl.ToolTip = "Click to toggle password visibility";
            // TabIndex is cast to short because WebControl.TabIndex is a short property.
            @__ctrl.TabIndex = ((short)(101));
            // With CausesValidation false, clicking the button does not run the page's validators,
            // so a half-filled form can still post back.
            @__ctrl.CausesValidation = false;
            this.__PageInspector_SetTraceData(@__ctrl, null, 91976, 196, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the proxy table and opens the syslog section. Its text warns that setting a
        /// syslog server for the first time sends all existing audit records. The string ends
        /// inside the Syslog Server value cell.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control488() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"&nbsp;
                            </td>
                        </tr>
                        </table>

                        <br /><br />
                        <div style=""font-weight: 600; padding-bottom: 5px;"">Syslog Server Details</div>
                        If you would like to send all Audit log details to a Syslog server, please specify a Host Name and Port number below:<br />
                        (Note: Specifying a syslog server for the first time will send all audit records to your syslog server)<br /><br />
                        <table border=""0"" cellpadding=""0"" cellspacing=""0"">
                         <tr>
                            <td style=""width: 120px; height: 25px; vertical-align: top;"">
                                Syslog Server :
                            </td>
                            <td style=""width: 15px; height: 25px; vertical-align: top;"">
                            </td>
                            <td style=""height: 25px; vertical-align: top;"">
                                ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 92172, 1059, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Text box for the syslog host name, built with the same length and width as the proxy
        /// fields.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.TextBox __BuildControlSyslogServer() {
            System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.TextBox();
            this.SyslogServer = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "SyslogServer";
            @__ctrl.MaxLength = 100;
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(170D, System.Web.UI.WebControls.UnitType.Pixel);
            this.__PageInspector_SetTraceData(@__ctrl, null, 93231, 90, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the syslog server row and opens the row labelled Port Number (UDP), ending inside
        /// its value cell.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control489() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                            </td>\r\n                        </tr>\r\n   " +
                    "                     <tr>\r\n                            <td style=\"width: 120px; height" +
                    ": 25px; vertical-align: top;\">\r\n                                Port Number (UDP):" +
                    "\r\n                            </td>\r\n                            <td style=\"width:" +
                    " 15px; height: 25px; vertical-align: top;\">\r\n                            </td>\r\n  " +
                    "                          <td style=\"height: 25px; vertical-align: top;\">\r\n        " +
                    "                        ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 93321, 510, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Text box for the syslog port. Its Text starts as "514", so a new page shows that value
        /// until page code or a postback replaces it. The value is plain text, and MaxLength 100
        /// does not limit it to digits.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.TextBox __BuildControlSyslogServerPort() {
            System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.TextBox();
            this.SyslogServerPort = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "SyslogServerPort";
            @__ctrl.MaxLength = 100;
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(170D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Text = "514";
            this.__PageInspector_SetTraceData(@__ctrl, null, 93831, 97, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the port cell, row, table and the padded div opened by
        /// __BuildControl__control484, which finishes the proxy tab's markup.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control490() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                            </td>\r\n                        </tr>\r\n    " +
                    "                    </table>\r\n                        </div>\r\n                ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 93928, 150, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Assembles the proxy and syslog tab. Twelve children alternate between a markup literal
        /// and an input control, in this order: the proxy server, user name and password boxes with
        /// their hints, the visibility button, then the syslog server and port boxes. Each literal
        /// closes the previous table cell and opens the next one. Inserting a control without a
        /// matching literal, or reordering calls, leaves cells unbalanced.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadPageView __BuildControlProxyServerPage() {
            Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadPageView();
            this.ProxyServerPage = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "ProxyServerPage";
            System.Web.UI.LiteralControl __ctrl1;
            System.Web.UI.WebControls.TextBox __ctrl2;
            System.Web.UI.LiteralControl __ctrl3;
            System.Web.UI.WebControls.TextBox __ctrl4;
            System.Web.UI.LiteralControl __ctrl5;
            System.Web.UI.WebControls.TextBox __ctrl6;
            System.Web.UI.LiteralControl __ctrl7;
            System.Web.UI.WebControls.ImageButton __ctrl8;
            System.Web.UI.LiteralControl __ctrl9;
            
            #line 327 "..\..\admin\systemsettings_default.aspx"
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            
            #line default
            #line hidden
            // Within this page view the number pairs chain. For example, 89603 + 922 = 90525,
            // which is the first number used by ProxyServer. Then 90525 + 89 = 90614, the first
            // number of the literal after it.
            __ctrl1 = this.__BuildControl__control484();
            @__parser.AddParsedSubObject(__ctrl1);
            __ctrl2 = this.__BuildControlProxyServer();
            @__parser.AddParsedSubObject(__ctrl2);
            __ctrl3 = this.__BuildControl__control485();
            @__parser.AddParsedSubObject(__ctrl3);
            __ctrl4 = this.__BuildControlProxyUserName();
            @__parser.AddParsedSubObject(__ctrl4);
            __ctrl5 = this.__BuildControl__control486();
            @__parser.AddParsedSubObject(__ctrl5);
            __ctrl6 = this.__BuildControlProxyPassword();
            @__parser.AddParsedSubObject(__ctrl6);
            __ctrl7 = this.__BuildControl__control487();
            @__parser.AddParsedSubObject(__ctrl7);
            __ctrl8 = this.__BuildControlVisibilityButton();
            @__parser.AddParsedSubObject(__ctrl8);
            __ctrl9 = this.__BuildControl__control488();
            @__parser.AddParsedSubObject(__ctrl9);
            // __ctrl2 through __ctrl5 are reused for the syslog controls. Each earlier control was
            // already added, so only the locals are overwritten, not the tree.
            __ctrl2 = this.__BuildControlSyslogServer();
            @__parser.AddParsedSubObject(__ctrl2);
            __ctrl3 = this.__BuildControl__control489();
            @__parser.AddParsedSubObject(__ctrl3);
            __ctrl4 = this.__BuildControlSyslogServerPort();
            @__parser.AddParsedSubObject(__ctrl4);
            __ctrl5 = this.__BuildControl__control490();
            @__parser.AddParsedSubObject(__ctrl5);
            // 89546 + 4554 = 94100, the first number used by __BuildControl__control491, the
            // literal after this tab.
            this.__PageInspector_SetTraceData(@__ctrl, null, 89546, 4554, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Static markup that closes the proxy tab and opens the Active Directory options tab. It
        /// holds only HTML comments and whitespace.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control491() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                <!-- End of Proxy Server Tab -->\r\n\r\n                <!-" +
                    "- Beginning of Active Directory Options Tab -->\r\n                ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 94100, 138, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Opening markup for the Active Directory tab: a padded div, an intro line, and the bold
        /// question about automatically adding user accounts found in security groups. The
        /// ADSyncAutoAddUsers list follows it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control492() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
                    <div style=""padding: 10px;"">

                    Please specify appropriate settings for various Active Directory synchronization options.
                    <br /><br /><br />
                                       
                    <strong>If a User Account is found within a Security Group which hasn't already been added to Passwordstate, would you like to automatically add the User Account:</strong>&nbsp;
                    ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 94299, 465, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Yes item for ADSyncAutoAddUsers. Its Value "True" matches the text that bool.Parse
        /// accepts. It is not preselected.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control494() {
            System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "True";
            @__ctrl.Text = "Yes";
            return @__ctrl;
        }
        
        /// <summary>
        /// No item for ADSyncAutoAddUsers. It is Selected, so a fresh page defaults this option to
        /// "False".
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control495() {
            System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "False";
            @__ctrl.Selected = true;
            @__ctrl.Text = "No";
            return @__ctrl;
        }
        
        /// <summary>
        /// Fills the given Items collection with Yes then No. That order sets their left-to-right
        /// position in a horizontal list. ListItem is not a Control, so these items get no skin and
        /// no trace data.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control493(System.Web.UI.WebControls.ListItemCollection @__ctrl) {
            System.Web.UI.WebControls.ListItem __ctrl1;
            __ctrl1 = this.__BuildControl__control494();
            @__ctrl.Add(__ctrl1);
            System.Web.UI.WebControls.ListItem __ctrl2;
            __ctrl2 = this.__BuildControl__control495();
            @__ctrl.Add(__ctrl2);
        }
        
        /// <summary>
        /// Radio list asking whether users found in a security group are added automatically. It is
        /// stored in ADSyncAutoAddUsers and filled by __BuildControl__control493. With Horizontal
        /// repeat direction, Yes and No render side by side.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.RadioButtonList __BuildControlADSyncAutoAddUsers() {
            System.Web.UI.WebControls.RadioButtonList @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.RadioButtonList();
            this.ADSyncAutoAddUsers = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "ADSyncAutoAddUsers";
            @__ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal;
            this.__BuildControl__control493(@__ctrl.Items);
            this.__PageInspector_SetTraceData(@__ctrl, null, 94764, 291, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Markup between two radio lists: line breaks, then the bold question about synchronizing
        /// the enabled or disabled status of directory accounts.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control496() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n                    <br /><br />\r\n\r\n                    <strong>Synchronize" +
                    " the enabled/disabled status of Active Directory user accounts with the user accou" +
                    "nts in Passwordstate:</strong>&nbsp;<br />\r\n                        ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 95055, 229, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Yes item for SyncADEnabledStatus. It is preselected, so this option defaults to "True",
        /// the opposite default from the auto-add list.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control498() {
            System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "True";
            @__ctrl.Selected = true;
            @__ctrl.Text = "Yes";
            return @__ctrl;
        }
        
        /// <summary>
        /// No item for SyncADEnabledStatus, with value "False" and not selected.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control499() {
            System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "False";
            @__ctrl.Text = "No";
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds Yes then No to the SyncADEnabledStatus items, fixing their display order.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control497(System.Web.UI.WebControls.ListItemCollection @__ctrl) {
            System.Web.UI.WebControls.ListItem __ctrl1;
            __ctrl1 = this.__BuildControl__control498();
            @__ctrl.Add(__ctrl1);
            System.Web.UI.WebControls.ListItem __ctrl2;
            __ctrl2 = this.__BuildControl__control499();
            @__ctrl.Add(__ctrl2);
        }
        
        /// <summary>
        /// Radio list for synchronizing account enabled status, stored in SyncADEnabledStatus. It
        /// is built the same way as the auto-add list, but its own items default to Yes.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.RadioButtonList __BuildControlSyncADEnabledStatus() {
            System.Web.UI.WebControls.RadioButtonList @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.RadioButtonList();
            this.SyncADEnabledStatus = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "SyncADEnabledStatus";
            @__ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal;
            this.__BuildControl__control497(@__ctrl.Items);
            this.__PageInspector_SetTraceData(@__ctrl, null, 95284, 292, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Markup before the question about checking that passwords match before a synced password
        /// is changed.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control500() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n                    <br /><br />\r\n\r\n                    <strong>When s" +
                    "ynchronizing passwords with Active Directory or Windows Server, validates the pas" +
                    "swords match before allowing a password to be changed:</strong>&nbsp;<br />\r\n    " +
                    "                    ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 95576, 256, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Yes item for ValidateADPasswordsInSync. It is preselected, so a fresh page defaults to
        /// "True".
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control502() {
            System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "True";
            @__ctrl.Selected = true;
            @__ctrl.Text = "Yes";
            return @__ctrl;
        }
        
        /// <summary>
        /// No item for ValidateADPasswordsInSync, with value "False".
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control503() {
            System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "False";
            @__ctrl.Text = "No";
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds Yes then No to the ValidateADPasswordsInSync items.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control501(System.Web.UI.WebControls.ListItemCollection @__ctrl) {
            System.Web.UI.WebControls.ListItem __ctrl1;
            __ctrl1 = this.__BuildControl__control502();
            @__ctrl.Add(__ctrl1);
            System.Web.UI.WebControls.ListItem __ctrl2;
            __ctrl2 = this.__BuildControl__control503();
            @__ctrl.Add(__ctrl2);
        }
        
        /// <summary>
        /// Radio list for the password-match check, stored in ValidateADPasswordsInSync and
        /// defaulting to Yes. Its pair 95832 + 298 = 96130 is the first number of the literal after
        /// it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.RadioButtonList __BuildControlValidateADPasswordsInSync() {
            System.Web.UI.WebControls.RadioButtonList @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.RadioButtonList();
            this.ValidateADPasswordsInSync = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "ValidateADPasswordsInSync";
            @__ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal;
            this.__BuildControl__control501(@__ctrl.Items);
            this.__PageInspector_SetTraceData(@__ctrl, null, 95832, 298, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Markup before the question about allowing the Password List setting that shows directory
        /// and Windows actions for passwords enabled for sync.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control504() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n                    <br /><br />\r\n\r\n                    <strong>Allo" +
                    "w the Password List setting of \'Show Active Directory & Windows Actions for Passw" +
                    "ords which are enabled for Sync\':</strong>&nbsp;<br />\r\n                        ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 96130, 233, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Yes item with Value "True", preselected so this option starts as Yes.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control506() {
            System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "True";
            @__ctrl.Selected = true;
            @__ctrl.Text = "Yes";
            return @__ctrl;
        }
        
        /// <summary>
        /// No item with Value "False" and not selected. Together with the Yes item above, it forms
        /// the pair for the question in the preceding literal.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control507() {
            System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "False";
            @__ctrl.Text = "No";
            return @__ctrl;
        }
    }
}
