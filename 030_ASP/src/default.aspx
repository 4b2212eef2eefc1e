<%@ Page Title="System Options" Language="C#" MasterPageFile="~/mpMain.master" AutoEventWireup="true" CodeBehind="default.aspx.cs" Inherits="admin_systemsettings_default" %>

<%-- Licensing --%>
<%@ Import Namespace="System.Collections.Generic" %>
<%@ Import Namespace="System.IO" %>
<%@ Import Namespace="System.Reflection" %>
<%@ Import Namespace="System.Data" %>
<%@ Import Namespace="System.Data.SqlClient" %>
<%@ Import Namespace="System.Data.SqlTypes" %>
<%@ Import Namespace="System.Net" %>
<%@ Import Namespace="System.Xml.XPath" %>


<asp:Content ID="Content2" ContentPlaceHolderID="AdminBodyPlaceHolder" runat="Server">
<asp:MultiView ID="MultiViewMain" runat="server">
    <asp:View ID="ViewMain" runat="server">
        

        <telerik:RadMultiPage ID="RadMultiPage1" SelectedIndex="0" runat="server" BorderStyle="Solid" BorderWidth="2px" BorderColor="#DFE9F5" Width="1016px" CssClass="multiPage">

            <!-- Miscellaneous Tab -->
            <telerik:RadPageView ID="MiscellaneousPage" runat="server">
                <div class="subSectionHeader">
                    <strong>System Options</strong>
                </div>

                <table class="stmain">
                    <tr>
                        <td exportgroup="Options" exportgrouptitle="Misc Options">
                            <asp:CheckBox ID="UseAuthentication" runat="server" Text="Use Authentication" Checked="True" />
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Display Options">Welcome Text
                            <asp:TextBox ID="WelcomeText" runat="server" MaxLength="50"></asp:TextBox>
                        </td>
                    </tr>
                    <tr>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Logout Options">
                            <div>Logout Page( http://www.passwordvault.example )
                            </div>
                            <div>
                                <asp:TextBox ID="LogoutText" runat="server" Width="90%" MaxLength="350"></asp:TextBox>
                            </div>
                        </td>
                    </tr>
                    <tr>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Logout Options">
                            <div>Session Expired Page( http://www.passwordvault.example/SessionExpired.aspx )
                            </div>
                            <div>
                                <asp:TextBox ID="SessionExpiredURLTextBox" runat="server" Width="90%" MaxLength="350"></asp:TextBox>
                            </div>
                        </td>
                    </tr>
                </table>


                <div class="subSectionHeader">
                    <br />
                    <br />
                    <strong>Display Options</strong>
                </div>

                <table class="stmain" exportgroup="Display Options">
                    <tr>
                        <td>
                            <asp:CheckBox ID="DisplayGroupFilter" runat="server" Text="Display Group Filter (If this is unchecked only the individual set of records and assigned groups will be removed.  Shared Folders and Groups would remain untoucehd.)" Checked="True" />
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td>
                            <asp:CheckBox ID="ShowTrademarks" runat="server" Text="Show Trademarks" />
                        </td>
                    </tr>
                </table>
                <div class="subSectionHeader">
                    <br />
                    <br />
                    <strong>Backup Options</strong>
                </div>

                <table class="stmain">
                    <tr>
                        <td exportgroup="Backup Options">
                            <asp:CheckBox ID="ForceBackups" runat="server" Text="Force Backups" />
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Backup Options">Number of Days between the Backup checks:
                           <asp:TextBox ID="BackupTime" runat="server" Width="24px" MaxLength="5"></asp:TextBox>
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Backup Options">Number of Active Backups to use
                            <asp:TextBox ID="ActiveBackups" runat="server" Width="24px" MaxLength="3"></asp:TextBox>
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Backup Options">
                            <asp:CheckBox ID="EmailBackup" runat="server" Text="Email Backup" />
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                </table>


                <!-- Uninstaller Tab -->
                <div class="subSectionHeader">
                    <br />
                    <br />
                    <strong>View Options</strong>
                    <br />
                    <br />
                </div>
                <table class="stmain">
                    <tr>
                        <td exportgroup="View Options">Number of Records to Display
                            <asp:DropDownList ID="RecordsToDisplay" runat="server">
                                <asp:ListItem Value="15">15</asp:ListItem>
                                <asp:ListItem Value="30">30</asp:ListItem>
                                <asp:ListItem Selected="True" Value="40">40</asp:ListItem>
                                <asp:ListItem Selected="True" Value="50" Enabled="false">50</asp:ListItem>
                                <asp:ListItem Value="60">60</asp:ListItem>
                                <asp:ListItem Value="70">70</asp:ListItem>
                                <asp:ListItem Value="80">80</asp:ListItem>
                                <asp:ListItem Value="90">90</asp:ListItem>
                                <asp:ListItem Value="100">100</asp:ListItem>
                                <asp:ListItem Value="150">150</asp:ListItem>
                                <asp:ListItem Value="200">200</asp:ListItem>
                            </asp:DropDownList>
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                </table>

                <!-- Custom URL Tab -->

                <div class="subSectionHeader">
                    <br />
                    <br />
                    <strong>Custom URL Options</strong>
                    <br />
                    <br />
                </div>

                <table class="stmain">
                    <tr>
                        <td exportgroup="Secret URL Options">
                            <asp:CheckBox ID="CustomURLUsed" runat="server" Text="Custom URL Used" />
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>

                        <td exportgroup="Secret URL Options">Custom URL Name
                            <asp:TextBox ID="CustomURLName" runat="server" Width="150px" MaxLength="50"></asp:TextBox>
                            <asp:RequiredFieldValidator ControlToValidate="CustomURLName" ID="RequiredFieldValidator13" runat="server"></asp:RequiredFieldValidator>
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Secret URL Options">Custom URL Logo
                           <asp:TextBox ID="CustomURLLogo" runat="server" Width="150px" MaxLength="50"></asp:TextBox>
                        </td>
                    </tr>
                </table>
                


                <!-- Training Codes Tab -->

                <div class="subSectionHeader">
                    <br />
                    <br />
                    <strong>Lock Options</strong>
                    <br />
                    <br />
                </div>

                <table class="stmain">
                    <tr>
                        <td exportgroup="Other Options">
                            <asp:CheckBox ID="FolderLocking" runat="server" Text="When folder is checked out view/edit rights to the folder permissions are removed." Checked="True" />
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Other Options">
                            <asp:CheckBox ID="SecretItemLocking" CssClass="stCheckboxControl" runat="server" Text="When set to ‘Do not allow other users to check out’ or when set with a ‘Check Out Interval’, ‘Others Cannot View’ is selected in the secret’s Sharing tab. " />
                        </td>
                        <td>&nbsp;</td>
                    </tr>
                </table>


                <!-- Training Codes Tab -->

                <div class="subSectionHeader">
                    <br />
                    <br />
                    <strong>Training Codes</strong>
                    <br />
                    <br />
                </div>

                <table class="stmain">
                    <tr>
                        <td exportgroup="Other Options">
                            <asp:CheckBox ID="TrainingMode" runat="server" Text="Training Mode (Users will need to enter a training code to login.)" />
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Other Options">
                            <asp:LinkButton ID="ViewTrainingCodesLinkButton" runat="server" OnClick="ViewTrainingCodesLinkButton_Click" OnClientClick="return checkPageValid()" CssClass="stLink"></asp:LinkButton>
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Other Options">
                            <asp:CheckBox ID="JustWarnButton" runat="server" Text="Don't Require Codes to login, just warn users." />
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Other Options">
                            <asp:CheckBox ID="OnlyOncePerSession" AutoPostBack="True" OnCheckedChanged="OnlyOncePerSession_CheckedChanged" runat="server" Text="Only Warn Once Per Session" />
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                </table>


                <!-- Miscellaneous Tab -->

                <div class="subSectionHeader">
                    <br />
                    <br />
                    <strong>Miscellaneous</strong>
                    <br />
                    <br />
                </div>
                <table class="stmain" exportgroup="Other Options">
                    <tr>
                        <td>
                            <asp:CheckBox ID="AllowRegularUserEmptyTrash" runat="server" Text="Allow Regular User To Empty Trash" />
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                </table>

                <br />
                <br />
                <br />
                <br />

                <style type="text/css">
                    .exportTable {
                        border-collapse: collapse;
                    }

                        .exportTable .odd td {
                            background-color: #f9f9f9;
                        }

                        .exportTable .exportTableSub td {
                            border-bottom: none;
                        }
                </style>


            </telerik:RadPageView>


            <!-- Password List Options Tab -->

            <!-- End of Miscellaneous Options -->

            <!-- Password List Options Tab -->
            <telerik:RadPageView ID="PasswordListOptionsPage" runat="server">
                <div class="subSectionHeader">
                    <strong>Password List Options</strong>
                    <br />
                    <br />
                </div>
                <table class="stmain">
                    <tr>
                        <td exportgroup="Password List Options">
                            <asp:CheckBox ID="HidePasswords" CausesValidation="False" runat="server" AutoPostBack="True" OnCheckedChanged="HidePassword_CheckedChanged" Text="Hide Passwords In Password List" />
                        </td>
                        <td exportgroup="Password List Options">
                            <asp:CheckBox ID="DisplayExtraFields" CausesValidation="False" runat="server" Text="Display Extra Fields By Default" />
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Password List Options">
                            <asp:CheckBox ID="EditLink" CausesValidation="False" runat="server" Text="Use Edit Link To The Left Of Title instead Of Hover Edit Link" />
                        </td>
                        <td exportgroup="Password List Options">
                            <asp:CheckBox ID="ShowEmailPassword" CausesValidation="False" runat="server" Text="Show Link to E-Mail Password" />
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Password List Options">
                            <asp:CheckBox ID="HideNotes" AutoPostBack="True" CausesValidation="False" OnCheckedChanged="HideNotes_OnCheckedChanged" runat="server" Text="Hide Notes Content In Password List" />
                        </td>
                        <td></td>
                    </tr>
                    <tr>
                        <td></td>
                        <td exportgroup="Password List Options">
                            <asp:CheckBox ID="HideNotesHover" CausesValidation="False" runat="server" Text="Show Notes Within a Hover" />
                        </td>
                    </tr>
                    <tr>
                        <td></td>
                        <td exportgroup="Password List Options">
                            <asp:CheckBox ID="HideNotesLink" CausesValidation="False" runat="server" Text="Add Notes Link for Those with Edit Privileges" />
                        </td>
                    </tr>
                    <tr>
                        <td></td>
                        <td exportgroup="Password List Options">Default Notes Column Length 
                            <asp:TextBox ID="NotesLength" MaxLength="4" ToolTip="leave blank for unlimited" runat="server" Width="45px"></asp:TextBox>
                        </td>
                        
                        <asp:RequiredFieldValidator ID="MyRequiredFieldValidator" ControlToValidate="NotesLength" Display="None" runat="server" />
                    </tr>

                    <tr>
                        <td exportgroup="Password List Options">
                            <asp:CheckBox ID="CheckPasswords" runat="server" Text="Automatically Check External Passwords" />
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Password List Options">
                            <asp:CheckBox ID="AutoClearClipboard" runat="server" Text="Automatically Clear Clipboard After " />
                            <asp:TextBox ID="AutoClipboardTime" MaxLength="2" runat="server" Width="45px"></asp:TextBox>
                            seconds
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Password List Options">
                            <asp:CheckBox ID="TitleConfirmation" runat="server" Text="Always Use a Title Confirmation page" />
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Password List Options">
                            <asp:CheckBox ID="EditSecondActionButton" AutoPostBack="true" OnCheckedChanged="EditSecondActionButton_OnCheckedChanged" runat="server" Text="For Users with 'Edit' Rights to a Secret, Change The Second Action Button:" />
                        </td>
                    </tr>
                    <tr>
                        <td></td>
                        <td exportgroup="Password List Options">
                            <div>
                                <asp:RadioButton ID="CheckOutRadioButton" name="secondtaskgroup" runat="server" Text="Check Out" />
                            </div>
                            <div style="display:none" >
                                <asp:RadioButton ID="RequestAccessRadioButton" name="secondtaskgroup" runat="server" Text="Request Access" />
                            </div>
                            <div>
                                <asp:RadioButton ID="HistoryRadioButton" name="secondtaskgroup" runat="server" Text="View History (make sure all data is being replicated before enabling this option)" />
                            </div>
                        </td>
                    </tr>
                </table>


                <div class="subSectionHeader">
                    <br />
                    <br />
                    <strong>Search Settings</strong>
                    <br />
                    <br />
                </div>
                <table class="stmain" exportgroup="Search Options">
                    <tr>
                        <td exportgroup="Search Options">
                            <asp:CheckBox ID="DisplaySearch" runat="server" Text="Display Search" />
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Search Options">
                            <asp:CheckBox ID="SaveSearches" runat="server" Text="Save Searches" />
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Search Options">
                            <asp:CheckBox ID="PartialSearch" runat="server" Text="Allow Partial Searches" />
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Search Options">Default Search
                        <asp:DropDownList ID="DefaultSearchOption" runat="server">
                            <asp:ListItem Selected="True" Value="0">All</asp:ListItem>
                            <asp:ListItem Value="1">Title</asp:ListItem>
                            <asp:ListItem Value="2">Notes</asp:ListItem>
                            <asp:ListItem Value="3">URLs</asp:ListItem>
                            <asp:ListItem Value="4">Usernames</asp:ListItem>
                            <asp:ListItem Value="5">Field Values</asp:ListItem>
                        </asp:DropDownList>
                        </td>
                    </tr>
                </table>

                <div class="subSectionHeader">
                    <br />
                    <br />
                    <strong>Field Options</strong>
                    <br />
                    <br />
                </div>
                <table class="stmain" exportgroup="Field Options">
                    <tr>
                        <td exportgroup="Field Options">
                            <div class="exportDescription">Username In Address Bar</div>
                            <div>
                                <asp:TextBox ID="UsernameInAddressBar" runat="server"></asp:TextBox>
                            </div>
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Field Options">
                            <div class="exportDescription">Password In Address Bar</div>
                            <div>
                                <asp:TextBox ID="PasswordInAddressBar" runat="server"></asp:TextBox>
                            </div>
                        </td>
                    </tr>
                </table>

                <div class="hidden">
                    <div class="subSectionHeader">
                        <br />
                        <br />
                        <strong>Document To Load</strong>
                    </div>
                    <table class="stmain" exportgroup="Document To Load">
                        <tr>
                            <td exportgroup="Document To Load">When a Document is Loaded, Load an .html File From the Following Relative Path: Docs/SecretDocuments/FileName.ext/
                            <asp:TextBox CssClass="stTextBoxControlDisabled" MaxLength="1000" Enabled="false" ID="DocumentLocation" runat="server" Width="100%"></asp:TextBox>
                            </td>
                        </tr>
                    </table>
                </div>

            </telerik:RadPageView>


            <!-- Password Options Tab -->

            <!-- End of Password List Options -->

            <!-- Password Options Tab -->
            <telerik:RadPageView ID="PasswordOptionsPage" runat="server">
                <div class="subSectionHeader">
                    <strong>Password Options</strong>
                    <br />
                    <br />
                    <table class="stmain" exportgroup="Password Options">
                        <tr>
                            <td exportgroup="Password Options">
                                <asp:CheckBox ID="AutoHidePasswords" AutoPostBack="True" runat="server" OnCheckedChanged="AutoHidePasswords_CheckChanged" Text="Automatically Hide Passwords After " />
                                <asp:TextBox ID="AutoHidePasswordsSec" runat="server" Width="45px" MaxLength="4"></asp:TextBox>
                            </td>
                        </tr>
                    </table>
                </div>


                <div class="subSectionHeader">
                    <br />
                    <br />
                    <strong>Strengthen Password on Logout</strong>
                    <br />
                    <br />
                </div>
                <table class="stmain winOnly hidden" exportgroup="Strengthen Password Options">
                    <tr>
                        <td exportgroup="Strengthen Password Options">
                            <asp:CheckBox ID="StrengthenPassword" AutoPostBack="True" runat="server" OnCheckedChanged="StrengthenPassword_CheckedChanged" Text="Strengthen Password on Logout" />
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Strengthen Password Options">Strengthen Password Journal Retention Days (how many days of past passwords to look for when generating)
                            <asp:TextBox ID="StrengthenPasswordJournal" runat="server" Width="30px">2</asp:TextBox>
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Strengthen Password Options">
                            <asp:CheckBox ID="AccessAflter" runat="server" Text="AccessAFlter"></asp:CheckBox>
                        </td>
                    </tr>

                </table>


                <div class="subSectionHeader">
                    <br />
                    <br />
                    <strong>Miscellaneous</strong>
                    <br />
                    <br />
                </div>
                <table class="stmain">
                    <tr>
                        <td exportgroup="Other Options">
                            <asp:CheckBox ID="UseSlimViewer" runat="server" Text="Use Slim Password Viewer" />
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Other Options">
                            <asp:CheckBox ID="CopyPassword" runat="server" Text="Copy Passwords To Clipboard" />
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                </table>
            </telerik:RadPageView>


            <!-- Email Options Tab -->

            <!-- End of Password Options -->

            <!-- Email Options Tab -->
            <telerik:RadPageView ID="EmailOptionsPage" runat="server">
                <div class="subSectionHeader">
                    <strong>Email Options</strong>
                    <br />
                    <br />
                </div>
                <table class="stmain" exportgroup="Email Options">
                    <tr>
                        <td exportgroup="Email Options">Email Server
                            <asp:TextBox ID="EmailServer" MaxLength="60" runat="server" Width="250px"></asp:TextBox>
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Email Options">From Address
                            <asp:TextBox ID="SendFromAddress" MaxLength="40" runat="server" Width="330px"></asp:TextBox>
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Email Options">Port Number
                            <asp:TextBox ID="PortNumber" MaxLength="5" runat="server" Width="60px"></asp:TextBox>
                        </td>
                    </tr>
                </table>

                <div class="subSectionHeader">
                    <strong>Authentication Options</strong>
                    <br />
                    <br />
                </div>
                <table class="stmain">
                    <tr>
                        <td exportgroup="Authentication Options">
                            <asp:CheckBox ID="CheckUseEmailAuthentication" OnCheckedChanged="CheckUseEmailAuthentication_OnCheckedChanged" AutoPostBack="True" runat="server" />
                            Use Authentication
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Authentication Options">User Name
                            <asp:TextBox ID="EmailAuthUserName" MaxLength="60" runat="server" Width="200px"></asp:TextBox>
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Authentication Options">Password
                            <asp:TextBox ID="EmailAuthPassword" MaxLength="60" runat="server" TextMode="Password" Width="200px"></asp:TextBox>
                        </td>
                    </tr>
                </table>


                <div class="subSectionHeader">
                    <br />
                    <br />
                    <strong>Heartbeat Options</strong>
                    <br />
                </div>
                <table class="stmain" exportgroup="Heartbeat Options">
                    <tr>
                        <td exportgroup="Heartbeat Options">
                            <asp:CheckBox ID="UseHeartbeat" AutoPostBack="True" OnCheckedChanged="UseHeartbeat_OnCheckedChanged" runat="server" Text="Notify My Administrator If The Secret Server Experience A Critical Error" />
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Heartbeat Options">Email Address To Notify
                            <asp:TextBox ID="NotifyEmail" MaxLength="150" runat="server" Width="300px"></asp:TextBox>
                        </td>
                    </tr>
                </table>
            </telerik:RadPageView>


            <!-- Proxy Server Tab -->

            <!-- End of Email Options -->

            <!-- Miscellaneous Tab -->
            <telerik:RadPageView ID="ProxyServerPage" runat="server">
                <div class="subSectionHeader">
                    <strong>Proxy Server Options</strong>
                    <br />
                </div>
                <table class="stmain">
                    <tr>
                        <td exportgroup="Proxy Server Options">
                            <asp:CheckBox ID="UseProxyServer" runat="server" Text="Use Proxy Server" />
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Proxy Server Options">URL
                            <asp:TextBox ID="ProxyURL" MaxLength="200" runat="server" Width="400px"></asp:TextBox>
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Proxy Server Options">User Name
                            <asp:TextBox ID="ProxyUserName" runat="server" Width="200px"></asp:TextBox>
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Proxy Server Options">Password
                            <asp:TextBox ID="ProxyServerPassword" runat="server" TextMode="Password" Width="200px"></asp:TextBox>
                        </td>
                    </tr>
                </table>
            </telerik:RadPageView>


            <!-- Synchronization Tab -->

            <!-- End of Proxy Server Tab -->

            <telerik:RadPageView ID="SynchronizationPage" runat="server">
                <div class="subSectionHeader">
                    <strong>Synchronization Settings</strong>
                    <br />
                    <br />
                </div>
                <table class="stmain">
                    <tr>
                        <td exportgroup="Synchronization Server Settings">
                            <asp:CheckBox ID="EnableReplication" runat="server" Text="Enable Replication" />
                        </td>
                    </tr>
                </table>
                <div class="subSectionHeader">
                    <strong>Password List Synchronization</strong>
                    <br />
                    <br />
                    <div style="display:none">
                        WARNING: Port 443 or whichever port the web server is set to should be open when breakglass server is used.  Being that WCF relies on the HTTPS protocol for encryption we have switched to use it instead of TCP.  Breakglass will still use 2550 and 445 and should allow users to connect without having to open additional ports on the web server.
                        <br />
                        <br />
                    </div>

                </div>
                <table class="stmain">
                    <tr>
                        <td exportgroup="Synchronization Server Settings">
                            <asp:CheckBox ID="RunAsWindows" AutoPostBack="True" OnCheckedChanged="RunAsWindows_OnCheckedChanged" runat="server" Text="Use Windows Authentication and Communicate Only Via HTTPS(Required when adding as a Password List Server)" />
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Synchronization Server Settings">Active Ports
                            <asp:CheckBoxList ID="ActivePorts" runat="server">
                                <asp:ListItem Enabled="False" exportgroup="Synchronization Server Settings" Selected="True">HTTPS</asp:ListItem>
                                <asp:ListItem Enabled="False" exportgroup="Synchronization Server Settings" Selected="True">TCP</asp:ListItem>
                                <asp:ListItem Selected="True">RabbitMQ</asp:ListItem>
                            </asp:CheckBoxList>
                            
                            <br />
                            To be able to use RabbitMQ, a password must be entered below.
                            <div><asp:RequiredFieldValidator runat="server" ControlToValidate="ActivePorts"></asp:RequiredFieldValidator></div>
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td>
                            <div>
                                <br />
                                <br />
                                This database server is a replica of the following master:
                                <asp:Label ID="MasterDatabaseLabel" Font-Bold="True" runat="server"></asp:Label>
                                <br />
                                <br />
                                
                                Host Name:
                                <asp:TextBox ID="HostName" runat="server"></asp:TextBox>
                                <asp:RequiredFieldValidator ID="RequiredFieldValidator12" runat="server" ControlToValidate="HostName"></asp:RequiredFieldValidator>
                                <br />
                                <br />
                                Site Name:
                                <asp:TextBox ID="SiteName" runat="server" Text=""></asp:TextBox>
                                <br />
                                <br />
                                
                                User Name:
                                <asp:TextBox ID="UserName2" runat="server"></asp:TextBox>
                                <br />
                                <br />
                                Password:
                                <asp:TextBox ID="Password2" runat="server" TextMode="Password"></asp:TextBox>
                            </div>
                        </td>
                    </tr>
                </table>
                
                <div class="subSectionHeader">
                    <br />
                    <br />
                    <strong>High Availability All-At-Once Synchronization</strong>
                    <br />
                    <br />
                    <div>
                        Perform an All-At-Once Synchronization, the email address specified will receive an Email once the synchronization has completed and any passwords that could not be flowed will be in this report.
                        <br />
                    </div>
                </div>
                <table class="stmain">
                    <tr>
                        <td>
                            Notify:
                            <asp:TextBox ID="NotifyAllAtOnceEmailAddress" runat="server"></asp:TextBox>
                        </td>
                    </tr>
                    <tr>
                        <td>
                            <asp:LinkButton ID="SynchronizeAllItemsLinkButton" CssClass="stLink" runat="server" OnClientClick="return checkPageValid()" OnClick="SynchronizeAllItemsLinkButton_Click" Text="Queue Synchronize All Items"></asp:LinkButton>
                        </td>
                    </tr>
                    
                </table>
                <asp:RegularExpressionValidator Display="Dynamic" runat="server" ValidationExpression="^([a-zA-Z0-9_\-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([a-zA-Z0-9\-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$" ControlToValidate="NotifyAllAtOnceEmailAddress">Please enter a valid email address</asp:RegularExpressionValidator>
            </telerik:RadPageView>


            <!-- Authentication Tab -->

            <!-- End of Synchronization Tab -->

            <!-- Authentication Tab -->
            <telerik:RadPageView ID="AuthenticationPage" runat="server">
                <div class="subSectionHeader">
                    <strong>Authentication Options</strong>
                    <br />
                    <br />
                </div>
                <table class="stmain">
                    <tr>
                        <td exportgroup="Authentication Options">Use This Active Directory Scope(s)
                            <asp:TextBox ID="ActiveDirectoryServer" MaxLength="4000" runat="server" TextMode="MultiLine" Rows="5" Columns="40"></asp:TextBox>
                            <br />
                            <br />

                            <asp:LinkButton ID="ValidateScopesButton" runat="server" OnClientClick="return checkPageValid()" CssClass="stLink" OnClick="ValidateScopesButton_Click">Validate Scopes</asp:LinkButton>
                        </td>
                    </tr>
                </table>


                <div class="subSectionHeader">
                    <br />
                    <br />
                    <strong>Active Directory Options</strong>
                    <br />
                    <br />
                </div>
                <table class="stmain">
                    <tr>
                        <td exportgroup="Active Directory Options">Search From Secret Server For Users( account/domainname )
                            <asp:TextBox ID="SearchADServer" runat="server" Width="170px"></asp:TextBox>
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Active Directory Options">Active Directory Organization Unit
                            <input type="hidden" id="ou" runat="server" />
                            <asp:ListBox ID="ListBoxOU" runat="server" SelectionMode="Multiple"></asp:ListBox>
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Active Directory Options">
                            <asp:LinkButton ID="UpdateADProfilesLinkButton" runat="server" OnClick="UpdateADProfilesLinkButton_Click" OnClientClick="return checkPageValid()" CssClass="stLink">Update Active Directory Profiles</asp:LinkButton>
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Active Directory Options"></td>
                        <td>&nbsp;
                        </td>
                    </tr>
                </table>


                <telerik:RadCodeBlock ID="RadCodeBlock2" runat="server">
                    <script type="text/javascript">
                        function ShowPasswordDialog(path) {
                            if (path.substring(path.length - 1) == "/") {
                                path = path.substring(0, path.length - 1);
                            }

                            path = escape(path);

                            window.radopen(serverPath + "/admin/systemsettings/dialogs/credential.aspx?path=" + path, "ShowPasswordDialog");
                            return false;
                        }
                    </script>
                </telerik:RadCodeBlock>
                <div class="subSectionHeader">
                    <br />
                    <br />
                    <strong>Active Directory Credential Options</strong>
                    <br />
                    <br />
                </div>
                <table class="stmain">
                    <tr>
                        <td exportgroup="Active Directory Credential Options">
                            <asp:CheckBox ID="UserADAccount" AutoPostBack="True" OnCheckedChanged="UserADAccount_CheckChanged" runat="server" Text="Use an Active Directory credential to access Active Directory" />
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Active Directory Credential Options">Active Directory Account( account@domain.example )
                            <asp:TextBox ID="ADAccount" EnableViewState="false" ReadOnly="true" AutoPostBack="true" OnTextChanged="ADAccount_TextChanged" ToolTip="To change this value go to Manage System Credentials." runat="server" Width="170px"></asp:TextBox>
                        </td>
                        <td exportgroup="Active Directory Credential Options">
                            <asp:HyperLink ID="EditNetworkAccountHyperLink" runat="server">Update Password</asp:HyperLink>
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Active Directory Credential Options">Password
                            <asp:TextBox ID="ADPassword" EnableViewState="false" ToolTip="To change this value go to Manage System Credentials." runat="server" TextMode="Password" Width="170px"></asp:TextBox>
                        </td>
                    </tr>
                </table>
            </telerik:RadPageView>


            <!-- UAP Tab -->

            <!-- End of Authentication Tab -->

            <!-- UAP Tab -->
            <telerik:RadPageView ID="UAPPage" runat="server">
                <div class="subSectionHeader">
                    <strong>User Account Provisioning</strong>
                    <br />
                    <br />
                </div>
                <table class="stmain">
                    <tr>
                        <td exportgroup="User Account Provisioning">Number of Days between User Account Provisioning
                            <asp:TextBox ID="UAPTime" runat="server" Width="24px" MaxLength="3"></asp:TextBox>
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="User Account Provisioning">
                            <asp:LinkButton ID="ImportProvisionLinkButton" CssClass="stLink" runat="server" OnClick="ImportProvisionLinkButton_Click" OnClientClick="return checkPageValid()">Import/Provision Users Now</asp:LinkButton>
                        </td>
                    </tr>
                </table>
                <div class="subSectionHeader">
                    <strong>Send Last Log Entries Report</strong>
                    <br />
                    <br />
                    <div>Configure the send an email configuration</div>
                </div>
                <table class="stmain" exportgroup="Send Last Log Entries Report">
                    <tr>
                        <td exportgroup="User Account Provisioning">
                            <asp:CheckBox ID="ImportLogReport" runat="server" Text="Send the log import results" />
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="User Account Provisioning">
                            Email the results to:
                            <asp:TextBox ID="ImportReportEmail" runat="server"></asp:TextBox>
                            <asp:RegularExpressionValidator ID="ValidateEmailAddress1" ControlToValidate="ImportReportEmail" runat="server" ErrorMessage="Please enter a valid email address" ValidationExpression="^([a-zA-Z0-9_\-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([a-zA-Z0-9\-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$"
                                Display="Dynamic" />
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="User Account Provisioning">
                            <asp:LinkButton ID="SendLogLinkButton" CssClass="stLink" runat="server" OnClientClick="return checkPageValid()" OnClick="SendLogLinkButton_Click">Send Last Log Entries Now</asp:LinkButton>
                        </td>
                    </tr>
                </table>
            </telerik:RadPageView>


            <!-- Check Updates Tab -->

            <!-- End of UAP Tab -->

            <!-- Check Updates Tab -->
            <telerik:RadPageView ID="CheckUpdatesPage" runat="server">
                <div class="subSectionHeader">
                    <strong>Check For Updates</strong>
                    <br />
                </div>
                <table class="stmain">
                    <tr>
                        <td exportgroup="Check For Updates">
                            <asp:LinkButton ID="CheckForUpdatesButton" OnClientClick="return checkPageValid()" runat="server" OnClick="CheckForUpdatesButton_Click" CssClass="stLink">Check For Updates</asp:LinkButton>
                        </td>
                        <td>&nbsp;
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td>&nbsp;
                        </td>
                        <td>&nbsp;
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Proxy Server Options">Database Version
                            <asp:TextBox ID="CheckVersion" ReadOnly="true" runat="server" Width="185px"></asp:TextBox>
                        </td>
                        <td exportgroup="Proxy Server Options">Site Version
                            <asp:TextBox ID="SiteVersion" ReadOnly="true" runat="server"></asp:TextBox>
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                </table>
            </telerik:RadPageView>


            <!-- Related Files Tab -->

            <!-- End of Check Updates Tab -->

            <!-- Custom Logo Tab -->
            <telerik:RadPageView ID="CustomLogoPage" runat="server">
                <div class="subSectionHeader">
                    <strong>Custom Logo</strong>
                    <br />
                    <br />
                </div>
                <div style="margin-top: 10px;">Upload a file to use to as the logo for your application
                </div>
                <br />
                <telerik:RadUpload ID="LogoUpload" MaxFileInputsCount="1" AllowedFileExtensions=".png,.jpg,.gif" OverwriteExistingFiles="true" TargetFolder="Logo" runat="server"></telerik:RadUpload>
            </telerik:RadPageView>


            <!-- High Availability Tab -->

            <!-- End of Custom Logo Tab -->

            <!-- High Availability Tab -->
            <telerik:RadPageView ID="HighAvailabilityPage" runat="server">
                <div class="subSectionHeader">
                    <strong>High Availability</strong>
                    <br />
                    <br />
                </div>
                <table class="stmain">
                    <tr>
                        <td exportgroup="High Availability">
                            <asp:CheckBox ID="RunConfigurationTasks" AutoPostBack="True" OnCheckedChanged="RunConfigurationTasks_Changed" runat="server" Text="Run High Availability Configuration Tasks" />
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="High Availability">Number of Days between Configuration Tasks
                            <asp:TextBox ID="ConfigurationTasksTime" runat="server" Width="24px" MaxLength="3"></asp:TextBox>
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="High Availability">Configuration Tasks Last Run:
                            <asp:Label ID="ConfigurationTasksLastRunLabel" runat="server"></asp:Label>
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="High Availability">Configuration Tasks Next Run:
                            <asp:Label ID="ConfigurationTasksNextRunLabel" runat="server"></asp:Label>
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="High Availability">
                            <asp:LinkButton ID="RunConfigurationTasksLinkButton" OnClientClick="return checkPageValid()" runat="server" CssClass="stLink" OnClick="RunConfigurationTasksLinkButton_Click">Run Now</asp:LinkButton>
                        </td>
                    </tr>
                </table>
                <div class="subSectionHeader">
                    <br />
                    <br />
                    <strong>Contact Server Settings</strong>
                    <br />
                    <br />
                </div>
                <table class="stmain">
                    <tr>
                        <td exportgroup="High Availability">
                            <asp:CheckBox ID="DatabaseConsistency" AutoPostBack="True" OnCheckedChanged="DatabaseConsistency_Changed" runat="server" Text="Verify Database Consistency" />
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="High Availability">Email Address for Database Consistency Check Results
                            <asp:TextBox ID="DatabaseConsistencyEmailAddress" runat="server" Width="200px"></asp:TextBox>
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="High Availability">
                            <asp:LinkButton ID="DatabaseConsistencyNowLinkButton" CssClass="stLink" OnClick="DatabaseConsistencyNowLinkButton_Click" OnClientClick="return checkPageValid()" runat="server">Run Now</asp:LinkButton>
                        </td>
                    </tr>
                </table>


                <div class="subSectionHeader">
                    <br />
                    <br />
                    <strong>Contact Server Settings</strong>
                    <br />
                    <br />
                </div>
                <table class="stmain">
                    <tr>
                        <td exportgroup="High Availability">
                            <asp:CheckBox ID="ContactServerSite" AutoPostBack="True" OnCheckedChanged="ContactServerSite_Changed" runat="server" Text="Verify that I am able to Contact other Servers at Other Sites" />
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="High Availability">Email Address for Results
                            <asp:TextBox ID="ContactServerSiteEmailAddress" runat="server" Width="170px"></asp:TextBox>
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="High Availability">
                            <asp:LinkButton ID="RunContactSiteNow" runat="server" CssClass="stLink" OnClick="RunContactSiteNow_Click" OnClientClick="return checkPageValid()">Run Now</asp:LinkButton>
                        </td>
                    </tr>
                </table>
            </telerik:RadPageView>

            <telerik:RadPageView ID="RadPageView1" runat="server">
                <div class="subSectionHeader">
                    <strong>Send To Syslog</strong>
                    <br />
                    <br />
                </div>
                <div class="subSectionHeader">
                    <strong>Syslog Server Settings</strong>
                    <br />
                    <br />
                </div>
                <table class="stmain">
                    <tr>
                        <td exportgroup="Syslog Server Settings">
                            <asp:CheckBox ID="SendToSyslog" runat="server" AutoPostBack="True" OnCheckedChanged="SendToSyslog_CheckedChanged" Text="Send to Syslog" />
                        </td>
                        <td>&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Syslog Server Settings">IP Address
                            <asp:TextBox ID="IPAddress" runat="server" Width="340px"></asp:TextBox>
                            <asp:RegularExpressionValidator ID="RegularExpressionValidator1" runat="server" ErrorMessage="Please enter a valid IP." ControlToValidate="IPAddress" ValidationExpression="^([01]?\d\d?|2[0-4]\d|25[0-5])\.([01]?\d\d?|2[0-4]\d|25[0-5])\.([01]?\d\d?|2[0-4]\d|25[0-5])\.([01]?\d\d?|2[0-4]\d|25[0-5])$"
                                ValidationGroup="Test" Display="Dynamic" />
                        </td>
                    </tr>
                    <tr>
                        <td exportgroup="Syslog Server Settings">Port Number
                            <asp:TextBox ID="SyslogPortNumber" runat="server" Width="128px"></asp:TextBox>
                            <asp:RangeValidator ID="RangeValidator1" runat="server" ErrorMessage="Please enter a valid port." ControlToValidate="SyslogPortNumber" MinimumValue="1" MaximumValue="65535" ValidationGroup="Test" Display="Dynamic"
                                Type="Integer" />
                        </td>
                    </tr>
                </table>
                <div class="subSectionHeader">
                    <br />
                    <br />
                    <strong>Syslog Heartbeat Options</strong>
                    <br />
                    <br />
                </div>
                <div>
                    Please note that the syslog below must be configured to accept the Heartbeat message.
                    <br />
                </div>
                <br />
                <table class="stmain">
                    <tr>
                        <td exportgroup="Syslog Server Settings">Heartbeat Interval (minutes)
                            <asp:TextBox ID="SyslogHeartbeatMinutes" runat="server"></asp:TextBox>
                            <asp:RangeValidator ID="RangeValidator3" runat="server" ErrorMessage="Please enter an interval between 1 and 1440 minutes." ControlToValidate="SyslogHeartbeatMinutes" MaximumValue="1440" MinimumValue="1"
                                ValidationGroup="Test" />
                        </td>
                    </tr>
                </table>
            </telerik:RadPageView>

            <!-- End of Related Files Tab -->

            <%-- API KEY Stuff Starts --%>
            <telerik:RadPageView ID="APIKeyPage" runat="server">
                <div class="subSectionHeader">
                    <strong>API Key</strong>                    
                </div>

                <div class="subsection">
                    <table>
                        <tr>
                            <td>
                                <asp:Label ID="Label2" runat="server">API Key</asp:Label>
                                <asp:TextBox ID="APIKey" TextMode="Password" runat="server" Width="350px"></asp:TextBox>
                                <asp:LinkButton ID="GenerateNewKeyButton" runat="server" CssClass="stLink">Generate New Key</asp:LinkButton>
                                    <br /><br />
                                    <strong>Warning:</strong> Resetting the API Key will break existing applications using it.
                                </td>
                            </tr>
                        </table>

                        <br /><br /><br /><br />
                    </div>
                </telerik:RadPageView>

            <!-- End of API Key Tab -->
            </telerik:RadMultiPage>


        <div style="width: 1020px; padding-top: 10px;">
        <div style="float:right;">
        <asp:LinkButton ID="SaveButton" OnClientClick="return checkPageValid()" runat="server" CausesValidation="False" CssClass="stLink">Save</asp:LinkButton>&nbsp;|&nbsp;
        <asp:LinkButton ID="SaveCloseButton" OnClientClick="return checkPageValid()" runat="server" CssClass="stLink">Save & Close</asp:LinkButton>
        </div>
        </div>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator1" ControlToValidate="EmailServer" Display="None" runat="server" ErrorMessage="Email Server is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator2" ControlToValidate="PortNumber" Display="None" runat="server" ErrorMessage="Port Number is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator3" ControlToValidate="InactivityTimeout" Display="None" runat="server" ErrorMessage="Inactivity Time Out is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator6" ControlToValidate="AutoClearClipboard" Display="None" runat="server" ErrorMessage="Automatically Clear Clipboard is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator4" ControlToValidate="UserName" Display="None" runat="server" ErrorMessage="UserName is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator5" ControlToValidate="Password" Display="None" runat="server" ErrorMessage="Password is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator7" ControlToValidate="AutoHidePasswords" Enabled="False" Display="None" runat="server" ErrorMessage="Set Time is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator8" ControlToValidate="VeryPoorComplexity" Enabled="False" Display="None" runat="server" ErrorMessage="Very Poor Password Complexity is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator9" ControlToValidate="WeakComplexity" Enabled="False" Display="None" runat="server" ErrorMessage="Weak Password Complexity is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator10" ControlToValidate="AverageComplexity" Enabled="False" Display="None" runat="server" ErrorMessage="Average Password Complexity is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator11" ControlToValidate="StrongComplexity" Enabled="False" Display="None" runat="server" ErrorMessage="Strong Password Complexity is a required field" />
        </asp:View>
</asp:MultiView>
</asp:Content>
