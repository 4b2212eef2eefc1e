namespace ASP {
    public partial class admin_systemsettings_default_aspx : global::admin_systemsettings_default {
        
                // ADSyncInterval control creation method
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control556(global::Telerik.Web.UI.RadComboBoxItemCollection __ctrl) {
            global::Telerik.Web.UI.RadComboBoxItem __ctrl1 = this.__BuildControl__control557();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl2;
            __ctrl2 = this.__BuildControl__control558();
            __ctrl.Add(__ctrl2);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl3;
            __ctrl3 = this.__BuildControl__control559();
            __ctrl.Add(__ctrl3);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl4;
            __ctrl4 = this.__BuildControl__control560();
            __ctrl.Add(__ctrl4);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl5;
            __ctrl5 = this.__BuildControl__control561();
            __ctrl.Add(__ctrl5);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl6;
            __ctrl6 = this.__BuildControl__control562();
            __ctrl.Add(__ctrl6);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl7;
            __ctrl7 = this.__BuildControl__control563();
            __ctrl.Add(__ctrl7);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl8;
            __ctrl8 = this.__BuildControl__control564();
            __ctrl.Add(__ctrl8);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl9;
            __ctrl9 = this.__BuildControl__control565();
            __ctrl.Add(__ctrl9);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl10;
            __ctrl10 = this.__BuildControl__control566();
            __ctrl.Add(__ctrl10);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl11;
            __ctrl11 = this.__BuildControl__control567();
            __ctrl.Add(__ctrl11);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl12;
            __ctrl12 = this.__BuildControl__control568();
            __ctrl.Add(__ctrl12);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl13;
            __ctrl13 = this.__BuildControl__control569();
            __ctrl.Add(__ctrl13);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl14;
            __ctrl14 = this.__BuildControl__control570();
            __ctrl.Add(__ctrl14);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl15;
            __ctrl15 = this.__BuildControl__control571();
            __ctrl.Add(__ctrl15);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl16;
            __ctrl16 = this.__BuildControl__control572();
            __ctrl.Add(__ctrl16);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl17;
            __ctrl17 = this.__BuildControl__control573();
            __ctrl.Add(__ctrl17);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl18;
            __ctrl18 = this.__BuildControl__control574();
            __ctrl.Add(__ctrl18);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl19;
            __ctrl19 = this.__BuildControl__control575();
            __ctrl.Add(__ctrl19);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl20;
            __ctrl20 = this.__BuildControl__control576();
            __ctrl.Add(__ctrl20);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl21;
            __ctrl21 = this.__BuildControl__control577();
            __ctrl.Add(__ctrl21);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl22;
            __ctrl22 = this.__BuildControl__control578();
            __ctrl.Add(__ctrl22);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl23;
            __ctrl23 = this.__BuildControl__control579();
            __ctrl.Add(__ctrl23);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl24;
            __ctrl24 = this.__BuildControl__control580();
            __ctrl.Add(__ctrl24);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl25;
            __ctrl25 = this.__BuildControl__control581();
            __ctrl.Add(__ctrl25);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBox __BuildControlADSyncInterval() {
            global::Telerik.Web.UI.RadComboBox @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBox();
            this.ADSyncInterval = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "ADSyncInterval";
            @__ctrl.Skin = "Metro";
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(130D, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.MaxHeight = new global::System.Web.UI.WebControls.Unit(300D, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.AutoPostBack = true;
            this.__BuildControl__control556(@__ctrl.Items);
            this.__PageInspector_SetTraceData(@__ctrl, null, 103439, 2756, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control582() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl(@"
                                </td>
                            </tr>
                            </table>


                    </div>
                ");
            this.__PageInspector_SetTraceData(@__ctrl, @__ctrl.Text, 106195, 162, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadPageView __BuildControlSynchronizationPage() {
            global::Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadPageView();
            this.SynchronizationPage = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "SynchronizationPage";
            global::System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control492();
            global::System.Web.UI.IParserAccessor __parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            global::System.Web.UI.WebControls.RadioButtonList __ctrl2;
            __ctrl2 = this.__BuildControlADSyncAutoAddUsers();
            __parser.AddParsedSubObject(__ctrl2);
            global::System.Web.UI.LiteralControl __ctrl3;
            __ctrl3 = this.__BuildControl__control496();
            __parser.AddParsedSubObject(__ctrl3);
            global::System.Web.UI.WebControls.RadioButtonList __ctrl4;
            __ctrl4 = this.__BuildControlSyncADEnabledStatus();
            __parser.AddParsedSubObject(__ctrl4);
            global::System.Web.UI.LiteralControl __ctrl5;
            __ctrl5 = this.__BuildControl__control500();
            __parser.AddParsedSubObject(__ctrl5);
            global::System.Web.UI.WebControls.RadioButtonList __ctrl6;
            __ctrl6 = this.__BuildControlValidateADPasswordsInSync();
            __parser.AddParsedSubObject(__ctrl6);
            global::System.Web.UI.LiteralControl __ctrl7;
            __ctrl7 = this.__BuildControl__control504();
            __parser.AddParsedSubObject(__ctrl7);
            global::System.Web.UI.WebControls.RadioButtonList __ctrl8;
            __ctrl8 = this.__BuildControlAllowADActions();
            __parser.AddParsedSubObject(__ctrl8);
            global::System.Web.UI.LiteralControl __ctrl9;
            __ctrl9 = this.__BuildControl__control508();
            __parser.AddParsedSubObject(__ctrl9);
            global::System.Web.UI.WebControls.RadioButtonList __ctrl10;
            __ctrl10 = this.__BuildControlSyncADDeleteStatus();
            __parser.AddParsedSubObject(__ctrl10);
            global::System.Web.UI.LiteralControl __ctrl11;
            __ctrl11 = this.__BuildControl__control513();
            __parser.AddParsedSubObject(__ctrl11);
            global::System.Web.UI.WebControls.TextBox __ctrl12;
            __ctrl12 = this.__BuildControlWindowsSyncUserID();
            __parser.AddParsedSubObject(__ctrl12);
            global::System.Web.UI.LiteralControl __ctrl13;
            __ctrl13 = this.__BuildControl__control514();
            __parser.AddParsedSubObject(__ctrl13);
            global::System.Web.UI.WebControls.TextBox __ctrl14;
            __ctrl14 = this.__BuildControlWindowsSyncPassword();
            __parser.AddParsedSubObject(__ctrl14);
            global::System.Web.UI.LiteralControl __ctrl15;
            __ctrl15 = this.__BuildControl__control515();
            __parser.AddParsedSubObject(__ctrl15);
            global::Telerik.Web.UI.RadComboBox __ctrl16;
            __ctrl16 = this.__BuildControlAD_HourRadComboBox();
            __parser.AddParsedSubObject(__ctrl16);
            global::System.Web.UI.LiteralControl __ctrl17;
            __ctrl17 = this.__BuildControl__control541();
            __parser.AddParsedSubObject(__ctrl17);
            global::Telerik.Web.UI.RadComboBox __ctrl18;
            __ctrl18 = this.__BuildControlAD_MinuteRadComboBox();
            __parser.AddParsedSubObject(__ctrl18);
            global::System.Web.UI.LiteralControl __ctrl19;
            __ctrl19 = this.__BuildControl__control555();
            __parser.AddParsedSubObject(__ctrl19);
            global::Telerik.Web.UI.RadComboBox __ctrl20;
            __ctrl20 = this.__BuildControlADSyncInterval();
            __parser.AddParsedSubObject(__ctrl20);
            global::System.Web.UI.LiteralControl __ctrl21;
            __ctrl21 = this.__BuildControl__control582();
            __parser.AddParsedSubObject(__ctrl21);
            this.__PageInspector_SetTraceData(@__ctrl, null, 94238, 12141, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control583() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl(@"
                <!-- End of Active Directory Options Tab -->

                <!-- Beginning of Authentication Options Tab -->
                ");
            this.__PageInspector_SetTraceData(@__ctrl, @__ctrl.Text, 106379, 148, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control584() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl(@"
                    <div style=""padding: 10px;"">
                    <br />
                    The default authentication option in Passwordstate is 'Passthrough AD Authentication'. This authentication option automatically passes your domain credentials from the browser to the Passwordstate web site, and does not require any input from the user.
                    <br /><br />        
                    <fieldset style=""width: 770px; height: 100%;"">
                    <legend>Web Authentication Options</legend>
                        <div style=""padding: 10px;"">

                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">
                            <tr>
                                <td valign=""top"">
                                    Please specify which 'System Wide' Authentication method will apply to users who do not have any options selected as per of their 'Preferences' or via a 'User Account Policies'.
                                    <br /><br />

                                    <strong>Authentication Option:</strong>&nbsp;<br />
                                    ");
            this.__PageInspector_SetTraceData(@__ctrl, @__ctrl.Text, 106587, 1142, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control586() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Passthrough AD Authentication";
            @__ctrl.Value = "0";
            this.__PageInspector_SetTraceData(@__ctrl, null, 107974, 74, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control587() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Manual AD Authentication";
            @__ctrl.Value = "1";
            this.__PageInspector_SetTraceData(@__ctrl, null, 108090, 69, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control588() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Manual AD and Google Authenticator";
            @__ctrl.Value = "2";
            this.__PageInspector_SetTraceData(@__ctrl, null, 108201, 79, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control589() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Manual AD and RSA SecurID Authentication";
            @__ctrl.Value = "3";
            this.__PageInspector_SetTraceData(@__ctrl, null, 108322, 85, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control590() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Manual AD and ScramblePad Authentication";
            @__ctrl.Value = "4";
            this.__PageInspector_SetTraceData(@__ctrl, null, 108449, 85, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control591() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Google Authenticator";
            @__ctrl.Value = "5";
            this.__PageInspector_SetTraceData(@__ctrl, null, 108576, 65, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control592() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "RSA SecurID Authentication";
            @__ctrl.Value = "6";
            this.__PageInspector_SetTraceData(@__ctrl, null, 108683, 71, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control593() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "ScramblePad Authentication";
            @__ctrl.Value = "7";
            this.__PageInspector_SetTraceData(@__ctrl, null, 108796, 71, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control594() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Separate Password";
            @__ctrl.Value = "8";
            this.__PageInspector_SetTraceData(@__ctrl, null, 108909, 62, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control585(global::Telerik.Web.UI.RadComboBoxItemCollection __ctrl) {
            global::Telerik.Web.UI.RadComboBoxItem __ctrl1 = this.__BuildControl__control586();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl2;
            __ctrl2 = this.__BuildControl__control587();
            __ctrl.Add(__ctrl2);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl3;
            __ctrl3 = this.__BuildControl__control588();
            __ctrl.Add(__ctrl3);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl4;
            __ctrl4 = this.__BuildControl__control589();
            __ctrl.Add(__ctrl4);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl5;
            __ctrl5 = this.__BuildControl__control590();
            __ctrl.Add(__ctrl5);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl6;
            __ctrl6 = this.__BuildControl__control591();
            __ctrl.Add(__ctrl6);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl7;
            __ctrl7 = this.__BuildControl__control592();
            __ctrl.Add(__ctrl7);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl8;
            __ctrl8 = this.__BuildControl__control593();
            __ctrl.Add(__ctrl8);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl9;
            __ctrl9 = this.__BuildControl__control594();
            __ctrl.Add(__ctrl9);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBox __BuildControlAuthenticationOption() {
            global::Telerik.Web.UI.RadComboBox @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBox();
            this.AuthenticationOption = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "AuthenticationOption";
            @__ctrl.Skin = "Metro";
            @__ctrl.CausesValidation = false;
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(330D, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.MaxHeight = new global::System.Web.UI.WebControls.Unit(300D, global::System.Web.UI.WebControls.UnitType.Pixel);
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "padding-top: 5px;");
            this.__BuildControl__control585(@__ctrl.Items);
            this.__PageInspector_SetTraceData(@__ctrl, null, 107729, 1348, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control595() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl(@"
                                </td>
                            </tr>
                            </table>
                            <br /><br />
                            <strong>If one of the Manual AD Authentication options are selected, auto-populate the UserID field based on the current logged in Active Directory account:</strong>
                            <br />
                             ");
            this.__PageInspector_SetTraceData(@__ctrl, @__ctrl.Text, 109077, 416, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem __BuildControl__control597() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "True";
            @__ctrl.Selected = true;
            @__ctrl.Text = "Yes";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem __BuildControl__control598() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "False";
            @__ctrl.Text = "No";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control596(global::System.Web.UI.WebControls.ListItemCollection __ctrl) {
            global::System.Web.UI.WebControls.ListItem __ctrl1 = this.__BuildControl__control597();
            __ctrl.Add(__ctrl1);
            global::System.Web.UI.WebControls.ListItem __ctrl2;
            __ctrl2 = this.__BuildControl__control598();
            __ctrl.Add(__ctrl2);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.RadioButtonList __BuildControlAutoPopManualUserID() {
            global::System.Web.UI.WebControls.RadioButtonList @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.RadioButtonList();
            this.AutoPopManualUserID = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "AutoPopManualUserID";
            @__ctrl.RepeatDirection = global::System.Web.UI.WebControls.RepeatDirection.Horizontal;
            this.__BuildControl__control596(@__ctrl.Items);
            this.__PageInspector_SetTraceData(@__ctrl, null, 109493, 317, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control599() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl(@"

                            <br />
                            <strong>If one of the SecurID Authentication options are selected, auto-populate the UserID field based on the current logged in user - domain suffix will be dropped if using Active Directory version of Passwordstate:</strong>
                            <br />
                             ");
            this.__PageInspector_SetTraceData(@__ctrl, @__ctrl.Text, 109810, 361, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem __BuildControl__control601() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "True";
            @__ctrl.Selected = true;
            @__ctrl.Text = "Yes";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem __BuildControl__control602() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "False";
            @__ctrl.Text = "No";
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control600(global::System.Web.UI.WebControls.ListItemCollection __ctrl) {
            global::System.Web.UI.WebControls.ListItem __ctrl1 = this.__BuildControl__control601();
            __ctrl.Add(__ctrl1);
            global::System.Web.UI.WebControls.ListItem __ctrl2;
            __ctrl2 = this.__BuildControl__control602();
            __ctrl.Add(__ctrl2);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.RadioButtonList __BuildControlAutoPopSecurIDUserID() {
            global::System.Web.UI.WebControls.RadioButtonList @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.RadioButtonList();
            this.AutoPopSecurIDUserID = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "AutoPopSecurIDUserID";
            @__ctrl.RepeatDirection = global::System.Web.UI.WebControls.RepeatDirection.Horizontal;
            this.__BuildControl__control600(@__ctrl.Items);
            this.__PageInspector_SetTraceData(@__ctrl, null, 110171, 318, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control603() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl(@"
                        </div>
                    </fieldset>

                    <br />

                    <fieldset style=""width: 770px; height: 100%; display: none;"">
                        <legend>Mobile Authentication Options</legend>
                        <div style=""padding: 10px;"">

                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">
                            <tr>
                                <td valign=""top"">
                                    Please specify which Authentication method will be used to authenticate mobile clients.
                                    <br /><br />

                                    <strong>Authentication Option:</strong>&nbsp;<br />
                                    ");
            this.__PageInspector_SetTraceData(@__ctrl, @__ctrl.Text, 110489, 777, true);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control605() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Do not allow Mobile Clients";
            @__ctrl.Value = "0";
            this.__PageInspector_SetTraceData(@__ctrl, null, 111517, 72, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control606() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Manual AD Authentication";
            @__ctrl.Value = "1";
            this.__PageInspector_SetTraceData(@__ctrl, null, 111631, 69, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control607() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Manual AD and ScramblePad Authentication";
            @__ctrl.Value = "2";
            this.__PageInspector_SetTraceData(@__ctrl, null, 111742, 85, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control608() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Forms Authentication Password";
            @__ctrl.Value = "3";
            this.__PageInspector_SetTraceData(@__ctrl, null, 111869, 74, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control609() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Forms and ScramblePad Authentication";
            @__ctrl.Value = "4";
            this.__PageInspector_SetTraceData(@__ctrl, null, 111985, 81, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control604(global::Telerik.Web.UI.RadComboBoxItemCollection __ctrl) {
            global::Telerik.Web.UI.RadComboBoxItem __ctrl1 = this.__BuildControl__control605();
            __ctrl.Add(__ctrl1);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl2;
            __ctrl2 = this.__BuildControl__control606();
            __ctrl.Add(__ctrl2);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl3;
            __ctrl3 = this.__BuildControl__control607();
            __ctrl.Add(__ctrl3);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl4;
            __ctrl4 = this.__BuildControl__control608();
            __ctrl.Add(__ctrl4);
            global::Telerik.Web.UI.RadComboBoxItem __ctrl5;
            __ctrl5 = this.__BuildControl__control609();
            __ctrl.Add(__ctrl5);
        }
    }
}
