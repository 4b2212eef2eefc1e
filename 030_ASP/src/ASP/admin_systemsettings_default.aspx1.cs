#pragma warning disable 1591

namespace ASP {
    
    
    /// <summary>
    /// admin_systemsettings_default_aspx class.
    /// </summary>
    /// <remarks>
    /// Auto-generated class.
    /// </remarks>
    public partial class admin_systemsettings_default_aspx : global::admin_systemsettings_default {
        
        /// <summary>
        /// DebuggerNonUserCode makes the debugger step over this builder and every other builder
        /// that carries the attribute. This one returns static HTML: a link to the title template
        /// plus size hints, followed by an opening div with a blue background.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control635() {
            // @__ctrl is an ordinary local; the @ prefix has no effect on a name that is not a
            // keyword, so @__ctrl and __ctrl in other builders are used the same way.
            global::System.Web.UI.LiteralControl @__ctrl;
            // The div opened at the end of this text is closed by the literal from
            // __BuildControl__control636. The custom logo tab adds the logo image between the two,
            // which places the image inside the blue box. Moving either literal in the parent's
            // add sequence would leave the div unbalanced.
            @__ctrl = new global::System.Web.UI.LiteralControl(" (for light blue background - <a href=\"/images/logos/TitleTemplate.psd\" title=\"\">/" +
                    "images/logos/TitleTemplate.psd</a>. Template size = 380W x 53H, recommended sa" +
                    "ve size = 192W x 28H)\r\n                        <div style=\"padding: 10px; bor" +
                    "der: 1px; background-color: #249fd9; margin-top: 5px; margin-bottom: 25px;\">\r\n  " +
                    "                          ");
            // The two integers chain from one control to the next: 118291 + 343 = 118634, which is
            // the value passed for the logo image built next, and 118634 + 93 = 118727 for the
            // literal after that. The final flag is true for every LiteralControl in this class
            // and false for every other control.
            this.__PageInspector_SetTraceData(@__ctrl, null, 118291, 343, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlImage __BuildControlPasswordstateLogo() {
            // Builds the image that previews the title logo on the blue background. It has no
            // children, so it only sets attributes.
            global::System.Web.UI.HtmlControls.HtmlImage @__ctrl;
            @__ctrl = new global::System.Web.UI.HtmlControls.HtmlImage();
            
            #line 125 "DocumentInfo.[16][XLASPX]"
            this.PasswordstateLogo = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ID = "PasswordstateLogo";
            @__ctrl.Src = "";
            @__ctrl.Alt = "Passwordstate Home Page";
            // Border = 0 renders border="0" on the img tag, so the logo gets no frame.
            @__ctrl.Border = 0;
            this.__PageInspector_SetTraceData(@__ctrl, null, 118634, 93, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control636() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // Closes the blue preview div opened by __BuildControl__control635, then adds
            // whitespace before the restore button.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                        </div>\r\n\r\n                        ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 118727, 60, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadButton __BuildControlRestoreLogoButton() {
            // Builds the button that restores the default title logo. It is mirrored by
            // __BuildControlRestoreDialogLogoButton for the dialog logo.
            global::Telerik.Web.UI.RadButton @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadButton();
            
            #line 128 "DocumentInfo.[16][XLASPX]"
            this.RestoreLogoButton = @__ctrl;
            
            #line default
            #line hidden
            // ApplyStyleSheetSkin runs first so that the page's stylesheet-theme skin supplies
            // defaults, and the properties assigned afterwards override them. Calling it after the
            // assignments would let the skin overwrite the values set here.
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RestoreLogoButton";
            ((global::Telerik.Web.UI.RadWebControl)(@__ctrl)).Skin = "Metro";
            @__ctrl.Text = "Restore Default Logo";
            // OnClientClicked names a browser-side JavaScript function to run on click. The 1 in
            // restoreButton1Pressed ties it to the title logo; the dialog logo button uses
            // restoreButton2Pressed.
            @__ctrl.OnClientClicked = "restoreButton1Pressed";
            // With CausesValidation false, a postback from this button does not run the page's
            // validators, so a restore can go through even if other fields on the page are
            // invalid.
            @__ctrl.CausesValidation = false;
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "margin-right: 5px; float: left;");
            this.__PageInspector_SetTraceData(@__ctrl, null, 118787, 223, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control637() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // Whitespace between the restore button and the upload control. As a literal it is
            // rendered exactly as written.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n\r\n                        ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 119010, 28, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control638(global::Telerik.Web.UI.AsyncUploadStrings __ctrl) {
            
            #line 138 "DocumentInfo.[16][XLASPX]"
            __ctrl.Select = "Upload New Logo";
            
            #line default
            #line hidden
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadAsyncUpload __BuildControlAsyncUpload1() {
            global::Telerik.Web.UI.RadAsyncUpload @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadAsyncUpload();
            
            #line 134 "DocumentInfo.[16][XLASPX]"
            this.AsyncUpload1 = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "AsyncUpload1";
            ((global::Telerik.Web.UI.RadWebControl)(@__ctrl)).Skin = "Metro";
            // onUploadFailed and onFileSelected are shared by both upload controls. The uploaded
            // and removed handlers carry a 1 here and a 2 on AsyncUpload2, so the script can tell
            // which logo a file belongs to.
            @__ctrl.OnClientFileUploadFailed = "onUploadFailed";
            @__ctrl.OnClientFileSelected = "onFileSelected";
            @__ctrl.OnClientFileUploaded = "onFileUploaded1";
            @__ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved1";
            // MaxFileInputsCount = 1 allows one file input, so each logo slot takes a single image
            // at a time.
            @__ctrl.MaxFileInputsCount = 1;
            // The TimeSpan arguments are days, hours, minutes, seconds and milliseconds, so (0, 0,
            // 5, 0, 0) is five minutes. After that the control discards its temporary copy of the
            // upload.
            @__ctrl.TemporaryFileExpiration = new global::System.TimeSpan(0, 0, 5, 0, 0);
            // TargetFolder is app-relative (~). It names the same /images/logos/ folder that the
            // template links in the literals point to.
            @__ctrl.TargetFolder = "~/images/logos/";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "float: left;");
            // Localization is configured after the other properties by handing the control's own
            // Localization object to the helper, which sets its Select text in place.
            this.__BuildControl__control638(@__ctrl.Localization);
            this.__PageInspector_SetTraceData(@__ctrl, null, 119038, 470, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control639() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // Four line breaks add vertical space below the floated button and upload control
            // before the dialog logo section starts.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                        \r\n                        <br /><br /><br /><br />\r\n\r\n                        ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 119508, 104, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control640() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // The text "Dialog Logo" becomes the content of DialogLabel when it is added as a
            // parsed child in __BuildControlDialogLabel.
            @__ctrl = new global::System.Web.UI.LiteralControl("Dialog Logo");
            this.__PageInspector_SetTraceData(@__ctrl, null, 119672, 11, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Label __BuildControlDialogLabel() {
            global::System.Web.UI.WebControls.Label @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Label();
            
            #line 146 "DocumentInfo.[16][XLASPX]"
            this.DialogLabel = @__ctrl;
            
            #line default
            #line hidden
            // Same ordering as the other builders: the skin is applied before the explicit ID and
            // CssClass are set.
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "DialogLabel";
            // CssClass "title" renders as class="title" on the label's span.
            @__ctrl.CssClass = "title";
            global::System.Web.UI.LiteralControl __ctrl1;
            // The label's caption is not set through its Text property; it comes from a child
            // literal added through IParserAccessor. The label then renders that child as its
            // content.
            __ctrl1 = this.__BuildControl__control640();
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(__ctrl1);
            this.__PageInspector_SetTraceData(@__ctrl, null, 119612, 83, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control641() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // Unlike the blue box, this preview div is white with a solid grey #BBBBBB border, for
            // logos meant for white backgrounds. It is closed by the literal from
            // __BuildControl__control642.
            @__ctrl = new global::System.Web.UI.LiteralControl(" (for white backgrounds - <a href=\"/images/logos/DialogTemplate.psd\" title=\"\">/i" +
                    "mages/logos/DialogTemplate.psd</a>. Template size = 392W x 60H, recommended sav" +
                    "e size = 196W x 30H)\r\n                        <div style=\"padding: 10px; borde" +
                    "r: 1px; border-style: solid; border-color: #BBBBBB; background-color: #ffffff; m" +
                    "argin-top: 5px; margin-bottom: 25px;\">\r\n                            ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 119695, 385, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlImage __BuildControlDialogLogo() {
            global::System.Web.UI.HtmlControls.HtmlImage @__ctrl;
            @__ctrl = new global::System.Web.UI.HtmlControls.HtmlImage();
            
            #line 149 "DocumentInfo.[16][XLASPX]"
            this.DialogLogo = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ID = "DialogLogo";
            @__ctrl.Src = "";
            @__ctrl.Alt = "";
            @__ctrl.Border = 0;
            this.__PageInspector_SetTraceData(@__ctrl, null, 120080, 63, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control642() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // Closes the white preview div and adds whitespace before the second restore button.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                        </div>\r\n\r\n                        ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 120143, 60, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadButton __BuildControlRestoreDialogLogoButton() {
            global::Telerik.Web.UI.RadButton @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadButton();
            
            #line 153 "DocumentInfo.[16][XLASPX]"
            this.RestoreDialogLogoButton = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RestoreDialogLogoButton";
            ((global::Telerik.Web.UI.RadWebControl)(@__ctrl)).Skin = "Metro";
            @__ctrl.Text = "Restore Default Logo";
            @__ctrl.OnClientClicked = "restoreButton2Pressed";
            @__ctrl.CausesValidation = false;
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "margin-right: 5px; float: left;");
            this.__PageInspector_SetTraceData(@__ctrl, null, 120203, 229, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control643() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // Whitespace between the second restore button and the second upload control.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n\r\n                         ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 120432, 29, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control644(global::Telerik.Web.UI.AsyncUploadStrings __ctrl) {
            
            #line 163 "DocumentInfo.[16][XLASPX]"
            __ctrl.Select = "Upload New Logo";
            
            #line default
            #line hidden
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadAsyncUpload __BuildControlAsyncUpload2() {
            global::Telerik.Web.UI.RadAsyncUpload @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadAsyncUpload();
            
            #line 159 "DocumentInfo.[16][XLASPX]"
            this.AsyncUpload2 = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "AsyncUpload2";
            ((global::Telerik.Web.UI.RadWebControl)(@__ctrl)).Skin = "Metro";
            @__ctrl.OnClientFileUploadFailed = "onUploadFailed";
            @__ctrl.OnClientFileSelected = "onFileSelected";
            @__ctrl.OnClientFileUploaded = "onFileUploaded2";
            @__ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved2";
            @__ctrl.MaxFileInputsCount = 1;
            @__ctrl.TemporaryFileExpiration = new global::System.TimeSpan(0, 0, 5, 0, 0);
            @__ctrl.TargetFolder = "~/images/logos/";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "float: left;");
            // As in the first upload builder, the localization helper is called last, on this
            // control's own Localization object.
            this.__BuildControl__control644(@__ctrl.Localization);
            this.__PageInspector_SetTraceData(@__ctrl, null, 120461, 470, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control645() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // Adds spacing after the second upload and closes the remaining open div, which ends
            // this tab's markup.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n\r\n                         <br /><br />\r\n                    </div>\r\n                ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 120931, 87, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadPageView __BuildControlCustomLogoPage() {
            global::Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadPageView();
            
            #line 98 "DocumentInfo.[16][XLASPX]"
            this.CustomLogoPage = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "CustomLogoPage";
            global::System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control633();
            // The IParserAccessor cast is done once, and every later child goes through the same
            // @__parser reference.
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(__ctrl1);
            global::System.Web.UI.WebControls.Label __ctrl2;
            __ctrl2 = this.__BuildControlTitleLabel();
            @__parser.AddParsedSubObject(__ctrl2);
            global::System.Web.UI.LiteralControl __ctrl3;
            __ctrl3 = this.__BuildControl__control635();
            @__parser.AddParsedSubObject(__ctrl3);
            global::System.Web.UI.HtmlControls.HtmlImage __ctrl4;
            __ctrl4 = this.__BuildControlPasswordstateLogo();
            @__parser.AddParsedSubObject(__ctrl4);
            global::System.Web.UI.LiteralControl __ctrl5;
            __ctrl5 = this.__BuildControl__control636();
            @__parser.AddParsedSubObject(__ctrl5);
            global::Telerik.Web.UI.RadButton __ctrl6;
            __ctrl6 = this.__BuildControlRestoreLogoButton();
            @__parser.AddParsedSubObject(__ctrl6);
            global::System.Web.UI.LiteralControl __ctrl7;
            __ctrl7 = this.__BuildControl__control637();
            @__parser.AddParsedSubObject(__ctrl7);
            global::Telerik.Web.UI.RadAsyncUpload __ctrl8;
            __ctrl8 = this.__BuildControlAsyncUpload1();
            @__parser.AddParsedSubObject(__ctrl8);
            global::System.Web.UI.LiteralControl __ctrl9;
            __ctrl9 = this.__BuildControl__control639();
            @__parser.AddParsedSubObject(__ctrl9);
            global::System.Web.UI.WebControls.Label __ctrl10;
            __ctrl10 = this.__BuildControlDialogLabel();
            @__parser.AddParsedSubObject(__ctrl10);
            global::System.Web.UI.LiteralControl __ctrl11;
            __ctrl11 = this.__BuildControl__control641();
            @__parser.AddParsedSubObject(__ctrl11);
            global::System.Web.UI.HtmlControls.HtmlImage __ctrl12;
            __ctrl12 = this.__BuildControlDialogLogo();
            @__parser.AddParsedSubObject(__ctrl12);
            global::System.Web.UI.LiteralControl __ctrl13;
            __ctrl13 = this.__BuildControl__control642();
            @__parser.AddParsedSubObject(__ctrl13);
            global::Telerik.Web.UI.RadButton __ctrl14;
            __ctrl14 = this.__BuildControlRestoreDialogLogoButton();
            @__parser.AddParsedSubObject(__ctrl14);
            global::System.Web.UI.LiteralControl __ctrl15;
            __ctrl15 = this.__BuildControl__control643();
            @__parser.AddParsedSubObject(__ctrl15);
            global::Telerik.Web.UI.RadAsyncUpload __ctrl16;
            __ctrl16 = this.__BuildControlAsyncUpload2();
            @__parser.AddParsedSubObject(__ctrl16);
            global::System.Web.UI.LiteralControl __ctrl17;
            __ctrl17 = this.__BuildControl__control645();
            @__parser.AddParsedSubObject(__ctrl17);
            // The span reported for the whole tab covers its children: 117780 + 3260 = 121040, the
            // value passed for the literal that follows the tab.
            this.__PageInspector_SetTraceData(@__ctrl, null, 117780, 3260, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control646() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // The HTML comments are sent to the browser as part of this literal. They mark the
            // boundary between the logo tab and the high availability tab.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                <!-- End of Custom Logos Tab -->\r\n\r\n                 <!-- Beginning " +
                    "of High Availability Options Tab -->\r\n                ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 121040, 140, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control647() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // The instruction text asks for the check interval in minutes. The asterisk span is
            // only a visual marker; this builder attaches no validator to the text box.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                    <div style=\"padding: 10px;\">\r\n                        <br />\r\n           " +
                    "             Please specify how often the High Availability instance of Passwordstat" +
                    "e should check for new or updated Custom Images and Logos:\r\n                    " +
                    "    <br /><br />\r\n                        Check every (mins) <span class=\"requ" +
                    "iredField\">*</span>\r\n                        ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 121242, 382, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox __BuildControlHACheckForImages() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            
            #line 185 "DocumentInfo.[16][XLASPX]"
            this.HACheckForImages = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "HACheckForImages";
            // MaxLength = 4 renders a maxlength attribute, so the browser limits typing to four
            // characters (at most 9999 if only digits are entered). It is enforced only on the
            // client, and nothing here checks that the value is numeric.
            @__ctrl.MaxLength = 4;
            // Unit(30D, Pixel) gives a fixed 30px width, enough for about four characters.
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(30D, global::System.Web.UI.WebControls.UnitType.Pixel);
            this.__PageInspector_SetTraceData(@__ctrl, null, 121624, 91, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control648() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // Spacing after the interval box, then the closing div of the tab's padded wrapper.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                        <br /><br /><br />\r\n                    </div>\r\n           " +
                    "     ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 121715, 90, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadPageView __BuildControlHighAvailabilityPage() {
            global::Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadPageView();
            
            #line 172 "DocumentInfo.[16][XLASPX]"
            this.HighAvailabilityPage = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "HighAvailabilityPage";
            global::System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control647();
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(__ctrl1);
            global::System.Web.UI.WebControls.TextBox __ctrl2;
            __ctrl2 = this.__BuildControlHACheckForImages();
            @__parser.AddParsedSubObject(__ctrl2);
            global::System.Web.UI.LiteralControl __ctrl3;
            __ctrl3 = this.__BuildControl__control648();
            @__parser.AddParsedSubObject(__ctrl3);
            // 121180 + 647 = 121827, which is the value passed for the literal after this tab. The
            // tab's span therefore ends where the next sibling begins.
            this.__PageInspector_SetTraceData(@__ctrl, null, 121180, 647, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control649() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // More HTML comments rendered to the browser, marking the end of the high availability
            // tab and the start of the allowed IP ranges tab.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                <!-- End of High Availability Options Tab -->\r\n\r\n                 " +
                    "<!-- Beginning of Allowed IP Address Ranges Tab -->\r\n                ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 121827, 153, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control650() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // The instructions accept wildcard ranges, start-end ranges and single addresses, one
            // per line, and note that some access paths are always allowed. The table cell opened
            // at the end holds the text box, and __BuildControl__control651 closes it.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                    <div style=\"padding: 10px;\">   \r\n\r\n                       If you" +
                    " would like to restrict which IP Addresses and Subnet Ranges can access the Pass" +
                    "wordstate web site, you can <strong>specify the Allowed IP Ranges below</strong" +
                    ">.<br /><br />\r\n                        <strong>Note 1:</strong> You can s" +
                    "pecify ranges in the format of 192.168.1.*, 192.168.1.1-192.168.2.254, or you ca" +
                    "n specify individual IP Addresses such as 192.168.1.50<br />\r\n                 " +
                    "       <strong>Note 2:</strong> Specify one IP Address or range per line<br />\r\n" +
                    "                        <strong>Note 3:</strong> Regardless of the settings be" +
                    "low, you will always be able to access Passwordstate if logged into your web ser" +
                    "ver directly, or via the Emergency Access account<br /><br />\r\n\r\n             " +
                    "           <table cellpadding=\"0\" cellspacing=\"0\">\r\n                           " +
                    " <tr>\r\n                                <td valign=\"top\" style=\"height: 35px;\">" +
                    "");
            this.__PageInspector_SetTraceData(@__ctrl, null, 122034, 951, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox __BuildControlAllowedIPRanges() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            
            #line 211 "DocumentInfo.[16][XLASPX]"
            this.AllowedIPRanges = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "AllowedIPRanges";
            // 950px wide. With TextMode MultiLine the box renders as a textarea, and Rows = 20
            // sets its visible height to twenty lines.
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(950D, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.TextMode = global::System.Web.UI.WebControls.TextBoxMode.MultiLine;
            // Rows only affects the visible height; it does not limit how many lines can be
            // entered, and this control does not check the format of each line.
            @__ctrl.Rows = 20;
            this.__PageInspector_SetTraceData(@__ctrl, null, 122985, 108, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control651() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // Closes the table cell, row, table and padded div opened by the instruction literal,
            // in reverse order of opening.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                </td>\r\n                            </tr" +
                    ">\r\n                        </table>\r\n                    </div>\r\n               " +
                    " ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 123093, 154, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadPageView __BuildControlRadPageView1() {
            global::Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadPageView();
            
            #line 196 "DocumentInfo.[16][XLASPX]"
            this.RadPageView1 = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RadPageView1";
            global::System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control650();
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(__ctrl1);
            global::System.Web.UI.WebControls.TextBox __ctrl2;
            __ctrl2 = this.__BuildControlAllowedIPRanges();
            @__parser.AddParsedSubObject(__ctrl2);
            global::System.Web.UI.LiteralControl __ctrl3;
            __ctrl3 = this.__BuildControl__control651();
            @__parser.AddParsedSubObject(__ctrl3);
            // 121980 + 1289 = 123269, which is the value passed for the literal that begins the
            // API key section.
            this.__PageInspector_SetTraceData(@__ctrl, null, 121980, 1289, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control652() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // Rendered comment markers ending the IP ranges tab and starting the API key tab.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n\r\n                <!-- End of Allowed IP Address Ranges Tab -->\r\n\r\n                <!" +
                    "-- Beginning of API Key Tab -->\r\n                ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 123269, 136, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control653() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // The text warns that the key gives outside programs full access to certain
            // system-wide queries. It then opens a table whose first cell is 65px wide to hold the
            // "API Key" label.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                    <div style=\"padding: 10px;\">   \r\n\r\n                        Clic" +
                    "k on the <strong>Generate New Key</strong> button below to create a new API Key." +
                    " Please note this key will give 3rd party programs<br /> full access to certain" +
                    " system wide queries via the Passwordstate API, so it is important this key is n" +
                    "ot given to unauthorized users.<br /><br />\r\n                        <table cel" +
                    "lpadding=\"0\" cellspacing=\"0\">\r\n                            <tr>\r\n             " +
                    "                   <td valign=\"top\" style=\"height: 35px; width: 65px;\">");
            this.__PageInspector_SetTraceData(@__ctrl, null, 123457, 552, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Label __BuildControlLabel2() {
            global::System.Web.UI.WebControls.Label @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Label();
            
            #line 232 "DocumentInfo.[16][XLASPX]"
            this.Label2 = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Label2";
            @__ctrl.Text = "API Key";
            this.__PageInspector_SetTraceData(@__ctrl, null, 124009, 65, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control654() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // Ends the label cell and opens the next cell, 35px high, which holds the key text
            // box.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                </td>\r\n                                <td " +
                    "valign=\"top\" style=\"height: 35px;\">");
            this.__PageInspector_SetTraceData(@__ctrl, null, 124074, 112, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox __BuildControlAPIKey() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            
            #line 234 "DocumentInfo.[16][XLASPX]"
            this.APIKey = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "APIKey";
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(300D, global::System.Web.UI.WebControls.UnitType.Pixel);
            this.__PageInspector_SetTraceData(@__ctrl, null, 124186, 68, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control655() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // Only whitespace; it keeps the indentation between the key box and the content that
            // follows in the same cell.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                        ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 124254, 42, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control656() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // Static caption text "Generate New Key". It matches the button name in the
            // instruction literal above.
            @__ctrl = new global::System.Web.UI.LiteralControl("Generate New Key");
            this.__PageInspector_SetTraceData(@__ctrl, null, 124371, 16, true);
            return @__ctrl;
        }
    }
}

#pragma warning restore 1591
