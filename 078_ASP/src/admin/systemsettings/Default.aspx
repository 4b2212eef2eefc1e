<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="CodePage.aspx.vb" Inherits="admin_systemsettings_default" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head ID="Head1" runat="server">
    <link Href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" runat="server" />
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script type="text/javascript">
        // The Save button calls this before it posts back (it posts with CausesValidation off).
        function checkPageValid() { return typeof Page_ClientValidate != 'function' || Page_ClientValidate(); }
        // The fields of the chosen way of hiding passwords (Set Time, Complexity, Length) are shown.
        function showHidePasswordsOptions() {
            var fields = { T: '<%= HP_SetTime.ClientID %>', C: '<%= HP_Complexity.ClientID %>', L: '<%= HP_Length.ClientID %>' };
            var checked = document.querySelector('#<%= HidePasswordsRadioButton.ClientID %> input:checked');
            for (var k in fields) document.getElementById(fields[k]).style.display = (checked && checked.value == k) ? 'block' : 'none';
            // The validators of the Complexity and Length fields check them while their option is shown (Mono's validation script reads _enabled).
            for (var i = 0; i < Page_Validators.length; i++) { var f = document.getElementById(Page_Validators[i].controltovalidate).parentNode; if (f.id == fields.C || f.id == fields.L) Page_Validators[i]._enabled = f.style.display == 'block'; }
        }
        function showHideAccountSettings() {
            document.getElementById('<%= MailboxSettings.ClientID %>').style.display = document.getElementById('<%= UseMailboxtoSend.ClientID %>_0').checked ? 'block' : 'none';
        }
        // Save reads these two fields: a changed logo with no file name restores the default logo.
        function restoreButtonPressed() {
            document.getElementById('<%= HiddenCustomLogoFileName.ClientID %>').value = '';
            document.getElementById('<%= CustomLogoChanged.ClientID %>').value = 'True';
        }
        // The uploaded file (saved in /images/logos/) becomes the logo on Save.
        function onFileUploaded(sender, args) {
            document.getElementById('<%= HiddenCustomLogoFileName.ClientID %>').value = args.get_fileName();
            document.getElementById('<%= CustomLogoChanged.ClientID %>').value = 'True';
        }
    </script>
    </telerik:RadCodeBlock>
</head>
<body>
<form ID="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadToolTipManager ID="RadToolTipManager1" Skin="Windows7" AutoTooltipify="True" OffsetY="15" AutoCloseDelay="20000" Position="BottomRight" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
        <AjaxSettings>
            <telerik:AjaxSetting AjaxControlID="RadAjaxManager1">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="PasswordstateLogo" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="TestButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="MainPanel" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="SaveButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="SaveButton" UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="PasswordstateLogo" UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="ScramblePadMinPinLength" UpdatePanelRenderMode="Inline" />
                </UpdatedControls>
            </telerik:AjaxSetting>
        </AjaxSettings>
    </telerik:RadAjaxManager>
    <telerik:RadScriptBlock ID="RadScriptBlock1" runat="server" />
    <div class="title">System Settings</div>
    <telerik:RadAjaxPanel ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel" runat="server">
        <asp:Image ID="Image2" ImageUrl="~/images/systemsettings.png" ImageAlign="TextTop" runat="server" />
        <telerik:RadTabStrip ID="RadTabStrip1" Orientation="HorizontalTop" SelectedIndex="0" MultiPageID="RadMultiPage1" Skin="Windows7" CausesValidation="False" Width="920px" runat="server">
            <Tabs>
                <telerik:RadTab Text="Miscellaneous" />
                <telerik:RadTab Text="Password List Options" />
                <telerik:RadTab Text="Password Options" />
                <telerik:RadTab Text="Email Alerts & Options" />
                <telerik:RadTab Text="Proxy & Syslog Servers" />
                <telerik:RadTab Text="Active Directory Options" />
                <telerik:RadTab Text="Authentication Options" />
                <telerik:RadTab Text="User Acceptance Policy" />
                <telerik:RadTab Text="Check for Updates" />
                <telerik:RadTab Text="Custom Logo" />
                <telerik:RadTab Text="High Availability Options" />
            </Tabs>
        </telerik:RadTabStrip>
        <telerik:RadMultiPage ID="RadMultiPage1" SelectedIndex="0" Width="916px" CssClass="multiPage" BorderStyle="Solid" BorderWidth="2px" runat="server">
            <telerik:RadPageView ID="MiscellaneousPage" runat="server">
                <telerik:RadComboBox ID="LocaleComboBox" Skin="Windows7" Width="350px" MaxHeight="300px" Sort="Ascending" runat="server" />
                <asp:TextBox ID="InactivityTimeout" MaxLength="100" Width="285px" Text="0" runat="server" />
                <telerik:RadComboBox ID="HourRadComboBox" runat="server">
                    <Items>
                        <telerik:RadComboBoxItem Text="00" Value="00" />
                        <telerik:RadComboBoxItem Text="01" Value="01" />
                        <telerik:RadComboBoxItem Text="02" Value="02" />
                        <telerik:RadComboBoxItem Text="03" Value="03" />
                        <telerik:RadComboBoxItem Text="04" Value="04" />
                        <telerik:RadComboBoxItem Text="05" Value="05" />
                        <telerik:RadComboBoxItem Text="06" Value="06" />
                        <telerik:RadComboBoxItem Text="07" Value="07" />
                        <telerik:RadComboBoxItem Text="08" Value="08" />
                        <telerik:RadComboBoxItem Text="09" Value="09" />
                        <telerik:RadComboBoxItem Text="10" Value="10" />
                        <telerik:RadComboBoxItem Text="11" Value="11" />
                        <telerik:RadComboBoxItem Text="12" Value="12" />
                        <telerik:RadComboBoxItem Text="13" Value="13" />
                        <telerik:RadComboBoxItem Text="14" Value="14" />
                        <telerik:RadComboBoxItem Text="15" Value="15" />
                        <telerik:RadComboBoxItem Text="16" Value="16" />
                        <telerik:RadComboBoxItem Text="17" Value="17" />
                        <telerik:RadComboBoxItem Text="18" Value="18" />
                        <telerik:RadComboBoxItem Text="19" Value="19" />
                        <telerik:RadComboBoxItem Text="20" Value="20" />
                        <telerik:RadComboBoxItem Text="21" Value="21" />
                        <telerik:RadComboBoxItem Text="22" Value="22" />
                        <telerik:RadComboBoxItem Text="23" Value="23" />
                    </Items>
                </telerik:RadComboBox>
                <telerik:RadComboBox ID="MinuteRadComboBox" runat="server">
                    <Items>
                        <telerik:RadComboBoxItem Text="00" Value="00" />
                        <telerik:RadComboBoxItem Text="05" Value="05" />
                        <telerik:RadComboBoxItem Text="10" Value="10" />
                        <telerik:RadComboBoxItem Text="15" Value="15" />
                        <telerik:RadComboBoxItem Text="20" Value="20" />
                        <telerik:RadComboBoxItem Text="25" Value="25" />
                        <telerik:RadComboBoxItem Text="30" Value="30" />
                        <telerik:RadComboBoxItem Text="35" Value="35" />
                        <telerik:RadComboBoxItem Text="40" Value="40" />
                        <telerik:RadComboBoxItem Text="45" Value="45" />
                        <telerik:RadComboBoxItem Text="50" Value="50" />
                        <telerik:RadComboBoxItem Text="55" Value="55" />
                    </Items>
                </telerik:RadComboBox>
                <asp:CheckBoxList ID="ShowRecentActivityGridTo" RepeatDirection="Horizontal" runat="server">
                    <asp:ListItem Value="True" Text="List Administrator" />
                    <asp:ListItem Value="True" Text="Modify" />
                    <asp:ListItem Value="True" Text="View" />
                    <asp:ListItem Value="True" Text="Guest" />
                    <asp:ListItem Value="True" Text="Security Administrator" />
                </asp:CheckBoxList>
                <telerik:RadComboBox ID="UserActions1" AutoPostBack="True" OnClientSelectedIndexChanged="onSelectedIndexChanged" OnClientLoad="showFirstItemImage" style="padding-top: 10px;" runat="server">
                    <Items>
                        <telerik:RadComboBoxItem Text="      Select Option..." ImageUrl="/images/selectaction.png" />
                        <telerik:RadComboBoxItem Text="Navigation Tabs" IsSeparator="True" />
                        <telerik:RadComboBoxItem Text="Password Generator Tab" Value="PasswordGeneratorTab" ImageUrl="/images/plus.png" />
                        <telerik:RadComboBoxItem Text="Expiring Passwords Tab" Value="ExpiringPasswordsTab" ImageUrl="/images/plus.png" />
                        <telerik:RadComboBoxItem Text="Preferences Tab" Value="PreferencesTab" ImageUrl="/images/plus.png" />
                        <telerik:RadComboBoxItem Text="Auditing Tab" Value="AuditingTab" ImageUrl="/images/plus.png" />
                        <telerik:RadComboBoxItem Text="Select an Action" IsSeparator="True" />
                        <telerik:RadComboBoxItem Text="Create Shared Password Lists" Value="SharedPasswordLists" ImageUrl="/images/plus.png" />
                        <telerik:RadComboBoxItem Text="Create Private Password Lists" Value="PrivatePasswordLists" ImageUrl="/images/plus.png" />
                        <telerik:RadComboBoxItem Text="Create Password Folders" Value="PasswordFolders" ImageUrl="/images/passwordfolder.png" />
                        <telerik:RadComboBoxItem Text="Administer Password List Templates" Value="AdministerTemplates" ImageUrl="/images/passwordlisttemplates.png" />
                        <telerik:RadComboBoxItem Text="Administer Bulk Permissions" Value="BulkPermissions" ImageUrl="/images/bulkpermissions.png" />
                        <telerik:RadComboBoxItem Text="Request Access to Password Lists" Value="RequestAccessPasswordLists" ImageUrl="/images/requestaccess.png" />
                        <telerik:RadComboBoxItem Text="Request Access to Individual Passwords" Value="RequestAccessPasswords" ImageUrl="/images/requestaccess.png" />
                        <telerik:RadComboBoxItem Text="Toggle All Password Lists Visibility" Value="ToggleVisibility" ImageUrl="/images/requestaccess.png" />
                        <telerik:RadComboBoxItem Text="Drag and Drop Password Lists in Navigation Tree" Value="DragDropPasswordLists" ImageUrl="/images/requestaccess.png" />
                    </Items>
                </telerik:RadComboBox>
                <asp:Image ID="Image1" ImageUrl="~/images/comment.png" ImageAlign="AbsMiddle" ToolTip="For example, Password01 would be a bad password as the word 'password' is deemed to be bad" runat="server" />
                <asp:RadioButtonList ID="UseRegExMatchingBadPasswords" RepeatDirection="Horizontal" runat="server">
                    <asp:ListItem Value="True" Text="Yes" />
                    <asp:ListItem Value="False" Text="No" />
                </asp:RadioButtonList>
                <asp:Image ID="PurgeAuditImage" ImageUrl="~/images/comment.png" ImageAlign="AbsMiddle" ToolTip="If disabled, your DBA's may need to purge the Auditing table periodically." runat="server" />
                <asp:RadioButtonList ID="AllowAuditPurging" RepeatDirection="Horizontal" runat="server">
                    <asp:ListItem Value="True" Text="Yes" />
                    <asp:ListItem Value="False" Text="No" />
                </asp:RadioButtonList>
                <asp:CheckBoxList ID="HideFieldsRequestAccess" RepeatDirection="Horizontal" runat="server">
                    <asp:ListItem Value="True" Text="Username" />
                    <asp:ListItem Value="True" Text="Description" />
                    <asp:ListItem Value="True" Text="Notes" />
                </asp:CheckBoxList>
                <asp:RadioButtonList ID="AllowMultiplePermissions" RepeatDirection="Horizontal" runat="server">
                    <asp:ListItem Value="True" Text="Yes" />
                    <asp:ListItem Value="False" Text="No" />
                </asp:RadioButtonList>
                <asp:RadioButtonList ID="AllowViewPasswordListPermissions" RepeatDirection="Horizontal" runat="server">
                    <asp:ListItem Value="True" Text="Yes" />
                    <asp:ListItem Value="False" Text="No" />
                </asp:RadioButtonList>
            </telerik:RadPageView>
            <telerik:RadPageView ID="PasswordListOptionsPage" runat="server">
                <asp:RadioButtonList ID="ExportPrivatePasswordLists" RepeatDirection="Horizontal" runat="server">
                    <asp:ListItem Value="True" Selected="True" Text="Yes" />
                    <asp:ListItem Value="False" Text="No" />
                </asp:RadioButtonList>
                <telerik:RadComboBox ID="CodePage" Skin="Windows7" Width="370px" MaxHeight="300px" runat="server">
                    <Items>
                        <telerik:RadComboBoxItem Text="Use Web Server Default Code Page" Value="0" />
                        <telerik:RadComboBoxItem Text="" IsSeparator="True" />
                        <telerik:RadComboBoxItem Text="Arabic (864)" Value="IBM864" ToolTip="CodePage = IBM864" />
                        <telerik:RadComboBoxItem Text="Arabic (ASMO 708)" Value="ASMO-708" ToolTip="CodePage = ASMO-708" />
                        <telerik:RadComboBoxItem Text="Arabic (DOS)" Value="DOS-720" ToolTip="CodePage = DOS-720" />
                        <telerik:RadComboBoxItem Text="Arabic (ISO)" Value="iso-8859-6" ToolTip="CodePage = iso-8859-6" />
                        <telerik:RadComboBoxItem Text="Arabic (Mac)" Value="x-mac-arabic" ToolTip="CodePage = x-mac-arabic" />
                        <telerik:RadComboBoxItem Text="Arabic (Windows)" Value="windows-1256" ToolTip="CodePage = windows-1256" />
                        <telerik:RadComboBoxItem Text="Baltic (DOS)" Value="ibm775" ToolTip="CodePage = ibm775" />
                        <telerik:RadComboBoxItem Text="Baltic (ISO)" Value="iso-8859-4" ToolTip="CodePage = iso-8859-4" />
                        <telerik:RadComboBoxItem Text="Baltic (Windows)" Value="windows-1257" ToolTip="CodePage = windows-1257" />
                        <telerik:RadComboBoxItem Text="Central European (DOS)" Value="ibm852" ToolTip="CodePage = ibm852" />
                        <telerik:RadComboBoxItem Text="Central European (ISO)" Value="iso-8859-2" ToolTip="CodePage = iso-8859-2" />
                        <telerik:RadComboBoxItem Text="Central European (Mac)" Value="x-mac-ce" ToolTip="CodePage = x-mac-ce" />
                        <telerik:RadComboBoxItem Text="Central European (Windows)" Value="windows-1250" ToolTip="CodePage = windows-1250" />
                        <telerik:RadComboBoxItem Text="Chinese Simplified (EUC)" Value="EUC-CN" ToolTip="CodePage = EUC-CN" />
                        <telerik:RadComboBoxItem Text="Chinese Simplified (GB18030)" Value="GB18030" ToolTip="CodePage = GB18030" />
                        <telerik:RadComboBoxItem Text="Chinese Simplified (GB2312)" Value="gb2312" ToolTip="CodePage = gb2312" />
                        <telerik:RadComboBoxItem Text="Chinese Simplified (GB2312-80)" Value="x-cp20936" ToolTip="CodePage = x-cp20936" />
                        <telerik:RadComboBoxItem Text="Chinese Simplified (HZ)" Value="hz-gb-2312" ToolTip="CodePage = hz-gb-2312" />
                        <telerik:RadComboBoxItem Text="Chinese Simplified (ISO-2022)" Value="x-cp50227" ToolTip="CodePage = x-cp50227" />
                        <telerik:RadComboBoxItem Text="Chinese Simplified (Mac)" Value="x-mac-chinesesimp" ToolTip="CodePage = x-mac-chinesesimp" />
                        <telerik:RadComboBoxItem Text="Chinese Traditional (Big5)" Value="big5" ToolTip="CodePage = big5" />
                        <telerik:RadComboBoxItem Text="Chinese Traditional (CNS)" Value="x-Chinese-CNS" ToolTip="CodePage = x-Chinese-CNS" />
                        <telerik:RadComboBoxItem Text="Chinese Traditional (Eten)" Value="x-Chinese-Eten" ToolTip="CodePage = x-Chinese-Eten" />
                        <telerik:RadComboBoxItem Text="Chinese Traditional (Mac)" Value="x-mac-chinesetrad" ToolTip="CodePage = x-mac-chinesetrad" />
                        <telerik:RadComboBoxItem Text="Croatian (Mac)" Value="x-mac-croatian" ToolTip="CodePage = x-mac-croatian" />
                        <telerik:RadComboBoxItem Text="Cyrillic (DOS)" Value="cp866" ToolTip="CodePage = cp866" />
                        <telerik:RadComboBoxItem Text="Cyrillic (ISO)" Value="iso-8859-5" ToolTip="CodePage = iso-8859-5" />
                        <telerik:RadComboBoxItem Text="Cyrillic (KOI8-R)" Value="koi8-r" ToolTip="CodePage = koi8-r" />
                        <telerik:RadComboBoxItem Text="Cyrillic (KOI8-U)" Value="koi8-u" ToolTip="CodePage = koi8-u" />
                        <telerik:RadComboBoxItem Text="Cyrillic (Mac)" Value="x-mac-cyrillic" ToolTip="CodePage = x-mac-cyrillic" />
                        <telerik:RadComboBoxItem Text="Cyrillic (Windows)" Value="windows-1251" ToolTip="CodePage = windows-1251" />
                        <telerik:RadComboBoxItem Text="Estonian (ISO)" Value="iso-8859-13" ToolTip="CodePage = iso-8859-13" />
                        <telerik:RadComboBoxItem Text="Europa" Value="x-Europa" ToolTip="CodePage = x-Europa" />
                        <telerik:RadComboBoxItem Text="French Canadian (DOS)" Value="IBM863" ToolTip="CodePage = IBM863" />
                        <telerik:RadComboBoxItem Text="German (IA5)" Value="x-IA5-German" ToolTip="CodePage = x-IA5-German" />
                        <telerik:RadComboBoxItem Text="Greek (DOS)" Value="ibm737" ToolTip="CodePage = ibm737" />
                        <telerik:RadComboBoxItem Text="Greek (ISO)" Value="iso-8859-7" ToolTip="CodePage = iso-8859-7" />
                        <telerik:RadComboBoxItem Text="Greek (Mac)" Value="x-mac-greek" ToolTip="CodePage = x-mac-greek" />
                        <telerik:RadComboBoxItem Text="Greek (Windows)" Value="windows-1253" ToolTip="CodePage = windows-1253" />
                        <telerik:RadComboBoxItem Text="Greek, Modern (DOS)" Value="ibm869" ToolTip="CodePage = ibm869" />
                        <telerik:RadComboBoxItem Text="Hebrew (DOS)" Value="DOS-862" ToolTip="CodePage = DOS-862" />
                        <telerik:RadComboBoxItem Text="Hebrew (ISO-Logical)" Value="iso-8859-8-I" ToolTip="CodePage = iso-8859-8-I" />
                        <telerik:RadComboBoxItem Text="Hebrew (ISO-Visual)" Value="iso-8859-8" ToolTip="CodePage = iso-8859-8" />
                        <telerik:RadComboBoxItem Text="Hebrew (Mac)" Value="x-mac-hebrew" ToolTip="CodePage = x-mac-hebrew" />
                        <telerik:RadComboBoxItem Text="Hebrew (Windows)" Value="windows-1255" ToolTip="CodePage = windows-1255" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Arabic)" Value="IBM420" ToolTip="CodePage = IBM420" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Cyrillic Russian)" Value="IBM880" ToolTip="CodePage = IBM880" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Cyrillic Serbian-Bulgarian)" Value="cp1025" ToolTip="CodePage = cp1025" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Denmark-Norway)" Value="IBM277" ToolTip="CodePage = IBM277" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Denmark-Norway-Euro)" Value="IBM01142" ToolTip="CodePage = IBM01142" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Finland-Sweden)" Value="IBM278" ToolTip="CodePage = IBM278" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Finland-Sweden-Euro)" Value="IBM01143" ToolTip="CodePage = IBM01143" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (France)" Value="IBM297" ToolTip="CodePage = IBM297" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (France-Euro)" Value="IBM01147" ToolTip="CodePage = IBM01147" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Germany)" Value="IBM273" ToolTip="CodePage = IBM273" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Germany-Euro)" Value="IBM01141" ToolTip="CodePage = IBM01141" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Greek Modern)" Value="cp875" ToolTip="CodePage = cp875" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Greek)" Value="IBM423" ToolTip="CodePage = IBM423" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Hebrew)" Value="IBM424" ToolTip="CodePage = IBM424" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Icelandic)" Value="IBM871" ToolTip="CodePage = IBM871" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Icelandic-Euro)" Value="IBM01149" ToolTip="CodePage = IBM01149" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (International)" Value="IBM500" ToolTip="CodePage = IBM500" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (International-Euro)" Value="IBM01148" ToolTip="CodePage = IBM01148" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Italy)" Value="IBM280" ToolTip="CodePage = IBM280" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Italy-Euro)" Value="IBM01144" ToolTip="CodePage = IBM01144" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Japanese katakana)" Value="IBM290" ToolTip="CodePage = IBM290" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Korean Extended)" Value="x-EBCDIC-KoreanExtended" ToolTip="CodePage = x-EBCDIC-KoreanExtended" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Multilingual Latin-2)" Value="IBM870" ToolTip="CodePage = IBM870" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Spain)" Value="IBM284" ToolTip="CodePage = IBM284" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Spain-Euro)" Value="IBM01145" ToolTip="CodePage = IBM01145" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Thai)" Value="IBM-Thai" ToolTip="CodePage = IBM-Thai" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Turkish Latin-5)" Value="IBM1026" ToolTip="CodePage = IBM1026" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (Turkish)" Value="IBM905" ToolTip="CodePage = IBM905" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (UK)" Value="IBM285" ToolTip="CodePage = IBM285" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (UK-Euro)" Value="IBM01146" ToolTip="CodePage = IBM01146" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (US-Canada)" Value="IBM037" ToolTip="CodePage = IBM037" />
                        <telerik:RadComboBoxItem Text="IBM EBCDIC (US-Canada-Euro)" Value="IBM01140" ToolTip="CodePage = IBM01140" />
                        <telerik:RadComboBoxItem Text="IBM Latin-1" Value="IBM01047" ToolTip="CodePage = IBM01047" />
                        <telerik:RadComboBoxItem Text="IBM Latin-1" Value="IBM00924" ToolTip="CodePage = IBM00924" />
                        <telerik:RadComboBoxItem Text="Icelandic (DOS)" Value="ibm861" ToolTip="CodePage = ibm861" />
                        <telerik:RadComboBoxItem Text="IBM5550 Taiwan" Value="x-cp20003" ToolTip="CodePage = x-cp20003" />
                        <telerik:RadComboBoxItem Text="Icelandic (DOS)" Value="ibm861" ToolTip="CodePage = ibm861" />
                        <telerik:RadComboBoxItem Text="Icelandic (Mac)" Value="x-mac-icelandic" ToolTip="CodePage = x-mac-icelandic" />
                        <telerik:RadComboBoxItem Text="ISCII Assamese" Value="x-iscii-as" ToolTip="CodePage = x-iscii-as" />
                        <telerik:RadComboBoxItem Text="ISCII Bengali" Value="x-iscii-be" ToolTip="CodePage = x-iscii-be" />
                        <telerik:RadComboBoxItem Text="ISCII Devanagari" Value="x-iscii-de" ToolTip="CodePage = x-iscii-de" />
                        <telerik:RadComboBoxItem Text="ISCII Gujarati" Value="x-iscii-gu" ToolTip="CodePage = x-iscii-gu" />
                        <telerik:RadComboBoxItem Text="ISCII Kannada" Value="x-iscii-ka" ToolTip="CodePage = x-iscii-ka" />
                        <telerik:RadComboBoxItem Text="ISCII Malayalam" Value="x-iscii-ma" ToolTip="CodePage = x-iscii-ma" />
                        <telerik:RadComboBoxItem Text="ISCII Oriya" Value="x-iscii-or" ToolTip="CodePage = x-iscii-or" />
                        <telerik:RadComboBoxItem Text="ISCII Punjabi" Value="x-iscii-pa" ToolTip="CodePage = x-iscii-pa" />
                        <telerik:RadComboBoxItem Text="ISCII Tamil" Value="x-iscii-ta" ToolTip="CodePage = x-iscii-ta" />
                        <telerik:RadComboBoxItem Text="ISCII Telugu" Value="x-iscii-te" ToolTip="CodePage = x-iscii-te" />
                        <telerik:RadComboBoxItem Text="ISO-6937" Value="x-cp20269" ToolTip="CodePage = x-cp20269" />
                        <telerik:RadComboBoxItem Text="Japanese (EUC)" Value="euc-jp" ToolTip="CodePage = euc-jp" />
                        <telerik:RadComboBoxItem Text="Japanese (JIS 0208-1990 and 0212-1990)" Value="EUC-JP" ToolTip="CodePage = EUC-JP" />
                        <telerik:RadComboBoxItem Text="Japanese (JIS)" Value="iso-2022-jp" ToolTip="CodePage = iso-2022-jp" />
                        <telerik:RadComboBoxItem Text="Japanese (JIS-Allow 1 byte Kana - SO/SI)" Value="iso-2022-jp" ToolTip="CodePage = iso-2022-jp" />
                        <telerik:RadComboBoxItem Text="Japanese (JIS-Allow 1 byte Kana)" Value="csISO2022JP" ToolTip="CodePage = csISO2022JP" />
                        <telerik:RadComboBoxItem Text="Japanese (Mac)" Value="x-mac-japanese" ToolTip="CodePage = x-mac-japanese" />
                        <telerik:RadComboBoxItem Text="Japanese (Shift-JIS)" Value="shift_jis" ToolTip="CodePage = shift_jis" />
                        <telerik:RadComboBoxItem Text="Korean" Value="ks_c_5601-1987" ToolTip="CodePage = ks_c_5601-1987" />
                        <telerik:RadComboBoxItem Text="Korean (EUC)" Value="euc-kr" ToolTip="CodePage = euc-kr" />
                        <telerik:RadComboBoxItem Text="Korean (ISO)" Value="iso-2022-kr" ToolTip="CodePage = iso-2022-kr" />
                        <telerik:RadComboBoxItem Text="Korean (Johab)" Value="Johab" ToolTip="CodePage = Johab" />
                        <telerik:RadComboBoxItem Text="Korean (Mac)" Value="x-mac-korean" ToolTip="CodePage = x-mac-korean" />
                        <telerik:RadComboBoxItem Text="Korean Wansung" Value="x-cp20949" ToolTip="CodePage = x-cp20949" />
                        <telerik:RadComboBoxItem Text="Latin 3 (ISO)" Value="iso-8859-3" ToolTip="CodePage = iso-8859-3" />
                        <telerik:RadComboBoxItem Text="Latin 9 (ISO)" Value="iso-8859-15" ToolTip="CodePage = iso-8859-15" />
                        <telerik:RadComboBoxItem Text="Nordic (DOS)" Value="IBM865" ToolTip="CodePage = IBM865" />
                        <telerik:RadComboBoxItem Text="Norwegian (IA5)" Value="x-IA5-Norwegian" ToolTip="CodePage = x-IA5-Norwegian" />
                        <telerik:RadComboBoxItem Text="OEM Cyrillic" Value="IBM855" ToolTip="CodePage = IBM855" />
                        <telerik:RadComboBoxItem Text="OEM Multilingual Latin I" Value="IBM00858" ToolTip="CodePage = IBM00858" />
                        <telerik:RadComboBoxItem Text="OEM United States" Value="IBM437" ToolTip="CodePage = IBM437" />
                        <telerik:RadComboBoxItem Text="Portuguese (DOS)" Value="IBM860" ToolTip="CodePage = IBM860" />
                        <telerik:RadComboBoxItem Text="Romanian (Mac)" Value="x-mac-romanian" ToolTip="CodePage = x-mac-romanian" />
                        <telerik:RadComboBoxItem Text="Swedish (IA5)" Value="x-IA5-Swedish" ToolTip="CodePage = x-IA5-Swedish" />
                        <telerik:RadComboBoxItem Text="T.61" Value="x-cp20261" ToolTip="CodePage = x-cp20261" />
                        <telerik:RadComboBoxItem Text="TCA Taiwan" Value="x-cp20001" ToolTip="CodePage = x-cp20001" />
                        <telerik:RadComboBoxItem Text="TeleText Taiwan" Value="x-cp20004" ToolTip="CodePage = x-cp20004" />
                        <telerik:RadComboBoxItem Text="Thai (Mac)" Value="x-mac-thai" ToolTip="CodePage = x-mac-thai" />
                        <telerik:RadComboBoxItem Text="Thai (Windows)" Value="windows-874" ToolTip="CodePage = windows-874" />
                        <telerik:RadComboBoxItem Text="Turkish (DOS)" Value="ibm857" ToolTip="CodePage = ibm857" />
                        <telerik:RadComboBoxItem Text="Turkish (ISO)" Value="iso-8859-9" ToolTip="CodePage = iso-8859-9" />
                        <telerik:RadComboBoxItem Text="Turkish (Mac)" Value="x-mac-turkish" ToolTip="CodePage = x-mac-turkish" />
                        <telerik:RadComboBoxItem Text="Turkish (Windows)" Value="windows-1254" ToolTip="CodePage = windows-1254" />
                        <telerik:RadComboBoxItem Text="Ukrainian (Mac)" Value="x-mac-ukrainian" ToolTip="CodePage = x-mac-ukrainian" />
                        <telerik:RadComboBoxItem Text="Unicode" Value="utf-16" ToolTip="CodePage = utf-16" />
                        <telerik:RadComboBoxItem Text="Unicode (Big endian)" Value="unicodeFFFE" ToolTip="CodePage = unicodeFFFE" />
                        <telerik:RadComboBoxItem Text="Unicode (UTF-32 Big endian)" Value="utf-32BE" ToolTip="CodePage = utf-32BE" />
                        <telerik:RadComboBoxItem Text="Unicode (UTF-32)" Value="utf-32" ToolTip="CodePage = utf-32" />
                        <telerik:RadComboBoxItem Text="Unicode (UTF-7)" Value="utf-7" ToolTip="CodePage = utf-7" />
                        <telerik:RadComboBoxItem Text="Unicode (UTF-8)" Value="utf-8" ToolTip="CodePage = utf-8" />
                        <telerik:RadComboBoxItem Text="US-ASCII" Value="us-ascii" ToolTip="CodePage = us-ascii" />
                        <telerik:RadComboBoxItem Text="Vietnamese (Windows)" Value="windows-1258" ToolTip="CodePage = windows-1258" />
                        <telerik:RadComboBoxItem Text="Wang Taiwan" Value="x-cp20005" ToolTip="CodePage = x-cp20005" />
                        <telerik:RadComboBoxItem Text="Western European (DOS)" Value="ibm850" ToolTip="CodePage = ibm850" />
                        <telerik:RadComboBoxItem Text="Western European (IA5)" Value="x-IA5" ToolTip="CodePage = x-IA5" />
                        <telerik:RadComboBoxItem Text="Western European (ISO)" Value="iso-8859-1" ToolTip="CodePage = iso-8859-1" />
                        <telerik:RadComboBoxItem Text="Western European (Mac)" Value="macintosh" ToolTip="CodePage = macintosh" />
                        <telerik:RadComboBoxItem Text="Western European (Windows)" Value="Windows-1252" ToolTip="CodePage = Windows-1252" />
                    </Items>
                </telerik:RadComboBox>
                <asp:CheckBoxList ID="ModifyPermission" RepeatDirection="Horizontal" AutoPostBack="True" runat="server">
                    <asp:ListItem Value="True" Text="Add Passwords" />
                    <asp:ListItem Value="True" Text="Edit Passwords" />
                    <asp:ListItem Value="True" Text="Delete Passwords" />
                </asp:CheckBoxList>
                <asp:Image ID="Image5" ImageUrl="~/images/comment.png" ImageAlign="AbsMiddle" ToolTip="Guest permissions are applied to a Password List when <br>access to individual password records is granted" runat="server" />
                <asp:RadioButtonList ID="GuestCanCreatePasswords" RepeatDirection="Horizontal" runat="server">
                    <asp:ListItem Value="True" Selected="True" Text="Yes" />
                    <asp:ListItem Value="False" Text="No" />
                </asp:RadioButtonList>
                <asp:Image ID="Image8" ImageUrl="~/images/comment.png" ImageAlign="AbsMiddle" ToolTip="If you select No for this option, the users can only copy/move/link to <br>Password Lists they have Modify or Admin rights to" runat="server" />
                <asp:RadioButtonList ID="CopyMoveForViewAccess" RepeatDirection="Horizontal" runat="server">
                    <asp:ListItem Value="True" Text="Yes" />
                    <asp:ListItem Value="False" Selected="True" Text="No" />
                </asp:RadioButtonList>
                <asp:RadioButtonList ID="CopyMoveViewAllLists" RepeatDirection="Horizontal" runat="server">
                    <asp:ListItem Value="True" Text="Yes" />
                    <asp:ListItem Value="False" Selected="True" Text="No" />
                </asp:RadioButtonList>
                <asp:Image ID="Image4" ImageUrl="~/images/comment.png" ImageAlign="AbsMiddle" ToolTip="This only applies to the main interface that regular users have access to, and does <br>not affect Security Administrators whilst working in the 'Administration' area" runat="server" />
                <asp:RadioButtonList ID="RestrictUserSearchToCommonGroups" RepeatDirection="Horizontal" runat="server">
                    <asp:ListItem Value="True" Text="Yes" />
                    <asp:ListItem Value="False" Selected="True" Text="No" />
                </asp:RadioButtonList>
                <asp:Image ID="Image6" ImageUrl="~/images/comment.png" ImageAlign="AbsMiddle" ToolTip="Excludes Private Password Lists where user will be the List Administrator" runat="server" />
                <asp:RadioButtonList ID="NewPasswordListPermissions" RepeatDirection="Horizontal" runat="server">
                    <asp:ListItem Value="A" Selected="True" Text="List Administrator" />
                    <asp:ListItem Value="M" Text="Modify" />
                    <asp:ListItem Value="V" Text="View" />
                </asp:RadioButtonList>
                <telerik:RadComboBox ID="AutoListAdminAccess" Skin="Windows7" Width="225px" style="padding-top: 10px;" runat="server">
                    <Items>
                        <telerik:RadComboBoxItem Text="Do Not Provide Admin Access" ImageUrl="~/images/vote_no.png" Value="0" />
                        <telerik:RadComboBoxItem Text="All Security Administrators" ImageUrl="~/images/vote_yes.png" Value="1" />
                        <telerik:RadComboBoxItem IsSeparator="True" />
                        <telerik:RadComboBoxItem Text="User Accounts" ImageUrl="~/images/group.png" Value="UA" />
                        <telerik:RadComboBoxItem Text="Security Administrators" ImageUrl="~/images/securityadministrators.png" Value="SA" />
                        <telerik:RadComboBoxItem Text="Security Groups" ImageUrl="~/images/securitygroups.png" Value="SG" />
                        <telerik:RadComboBoxItem Text="Password Lists" ImageUrl="~/images/sharedlistreporting.gif" Value="PL" />
                        <telerik:RadComboBoxItem Text="Reporting" ImageUrl="~/images/report.png" Value="R" />
                        <telerik:RadComboBoxItem Text="Export All Passwords" ImageUrl="~/images/export.png" Value="EP" />
                        <telerik:RadComboBoxItem Text="Auditing" ImageUrl="~/images/tree_auditing.png" Value="A" />
                        <telerik:RadComboBoxItem Text="Email Templates" ImageUrl="~/images/email.png" Value="ET" />
                        <telerik:RadComboBoxItem Text="Password Strength Policy" ImageUrl="~/images/passwordstrength.png" Value="PS" />
                        <telerik:RadComboBoxItem Text="Bad Passwords" ImageUrl="~/images/badpasswords.png" Value="BP" />
                        <telerik:RadComboBoxItem Text="Password Generator" ImageUrl="~/images/passwordgenerator.png" Value="PG" />
                        <telerik:RadComboBoxItem Text="Active Directory Domains" ImageUrl="~/images/useracceptance.gif" Value="AD" />
                        <telerik:RadComboBoxItem Text="System Settings" ImageUrl="~/images/systemsettings.png" Value="SS" />
                        <telerik:RadComboBoxItem Text="Emergency Access" ImageUrl="~/images/tab_accesspermissions.png" Value="EA" />
                        <telerik:RadComboBoxItem Text="Licensing" ImageUrl="~/images/license.gif" Value="L" />
                    </Items>
                </telerik:RadComboBox>
            </telerik:RadPageView>
            <telerik:RadPageView ID="PasswordOptionsPage" runat="server">
                <asp:Image ID="Image7" ImageUrl="~/images/comment.png" ImageAlign="AbsMiddle" ToolTip="This includes deleting and restoring password records, but excludes the option to unlink them.<br>Deleting an entire Password List will not delete linked Passwords in other Password Lists as well." runat="server" />
                <asp:RadioButtonList ID="SyncLinkedPasswordDeleteStatus" RepeatDirection="Horizontal" runat="server">
                    <asp:ListItem Value="True" Selected="True" Text="Yes" />
                    <asp:ListItem Value="False" Text="No" />
                </asp:RadioButtonList>
                <telerik:RadComboBox ID="BadPasswordStrengthIndicator" Skin="Windows7" Width="225px" style="padding-top: 10px;" runat="server">
                    <Items>
                        <telerik:RadComboBoxItem Text="Allow Bad Passwords" Value="5" />
                        <telerik:RadComboBoxItem Text="Very Poor" Value="0" />
                        <telerik:RadComboBoxItem Text="Weak" Value="1" />
                        <telerik:RadComboBoxItem Text="Average" Value="2" />
                        <telerik:RadComboBoxItem Text="Strong" Value="3" />
                        <telerik:RadComboBoxItem Text="Excellent" Value="4" />
                    </Items>
                </telerik:RadComboBox>
                <asp:Image ID="Image3" ImageUrl="~/images/comment.png" ImageAlign="AbsMiddle" ToolTip="In Chrome and Firefox, a button will be presented to the user to manually clear the clipboard" runat="server" />
                <asp:TextBox ID="AutoClearClipboard" MaxLength="100" Width="150px" style="margin-top: 7px;" runat="server" />
                <asp:TextBox ID="PasswordMaskingLength" MaxLength="100" Width="150px" style="margin-top: 7px;" runat="server" />
                <asp:RadioButtonList ID="HidePasswordsRadioButton" RepeatDirection="Horizontal" onclick="showHidePasswordsOptions();" runat="server">
                    <asp:ListItem Value="T" Selected="True" Text="Set Time" />
                    <asp:ListItem Value="C" Text="Password Complexity" />
                    <asp:ListItem Value="L" Text="Password Length" />
                </asp:RadioButtonList>
                <div ID="HP_SetTime" Visible="True" style="padding-top: 5px; padding-left: 7px;" runat="server">
                    <asp:TextBox ID="AutoHidePasswords" MaxLength="100" Width="150px" style="margin-top: 7px;" runat="server" />
                </div>
                <div ID="HP_Complexity" style="padding-top: 5px; padding-left: 7px; display: none;" runat="server">
                    <asp:TextBox ID="VeryPoorComplexity" MaxLength="100" Width="50px" runat="server" />
                    <asp:TextBox ID="WeakComplexity" MaxLength="100" Width="50px" runat="server" />
                    <asp:TextBox ID="AverageComplexity" MaxLength="100" Width="50px" runat="server" />
                    <asp:TextBox ID="StrongComplexity" MaxLength="100" Width="50px" runat="server" />
                    <asp:TextBox ID="ExcellentComplexity" MaxLength="100" Width="50px" runat="server" />
                </div>
                <div ID="HP_Length" style="padding-top: 5px; padding-left: 7px; display: none;" runat="server">
                    <asp:TextBox ID="LengthValue1" MaxLength="100" Width="50px" Height="17px" runat="server" />
                    <asp:TextBox ID="HideIn1" MaxLength="100" Width="50px" Height="17px" runat="server" />
                    <asp:TextBox ID="LengthValue2" MaxLength="100" Width="50px" Height="17px" runat="server" />
                    <asp:TextBox ID="HideIn2" MaxLength="100" Width="50px" Height="17px" runat="server" />
                    <asp:TextBox ID="LengthValue3" MaxLength="100" Width="50px" Height="17px" runat="server" />
                    <asp:TextBox ID="HideIn3" MaxLength="100" Width="50px" Height="17px" runat="server" />
                </div>
            </telerik:RadPageView>
            <telerik:RadPageView ID="EmailOptionsPage" runat="server">
                <asp:RadioButtonList ID="FailedLoginAttemptsAlert" RepeatDirection="Horizontal" runat="server">
                    <asp:ListItem Value="True" Text="Yes" />
                    <asp:ListItem Value="False" Text="No" />
                </asp:RadioButtonList>
                <asp:TextBox ID="ExcessiveEvents" MaxLength="4" Width="30px" runat="server" />
                <asp:TextBox ID="ExcessiveMinutes" MaxLength="4" Width="30px" runat="server" />
                <telerik:RadComboBox ID="SendAccessRequestsTo" Skin="Windows7" Width="225px" style="padding-top: 10px;" runat="server">
                    <Items>
                        <telerik:RadComboBoxItem Text="All Security Administrators" ImageUrl="~/images/vote_yes.png" Value="1" />
                        <telerik:RadComboBoxItem IsSeparator="True" />
                        <telerik:RadComboBoxItem Text="User Accounts" ImageUrl="~/images/group.png" Value="UA" />
                        <telerik:RadComboBoxItem Text="Security Administrators" ImageUrl="~/images/securityadministrators.png" Value="SA" />
                        <telerik:RadComboBoxItem Text="Security Groups" ImageUrl="~/images/securitygroups.png" Value="SG" />
                        <telerik:RadComboBoxItem Text="Password Lists" ImageUrl="~/images/sharedlistreporting.gif" Value="PL" />
                        <telerik:RadComboBoxItem Text="Reporting" ImageUrl="~/images/report.png" Value="R" />
                        <telerik:RadComboBoxItem Text="Export All Passwords" ImageUrl="~/images/export.png" Value="EP" />
                        <telerik:RadComboBoxItem Text="Auditing" ImageUrl="~/images/tree_auditing.png" Value="A" />
                        <telerik:RadComboBoxItem Text="Email Templates" ImageUrl="~/images/email.png" Value="ET" />
                        <telerik:RadComboBoxItem Text="Password Strength Policy" ImageUrl="~/images/passwordstrength.png" Value="PS" />
                        <telerik:RadComboBoxItem Text="Bad Passwords" ImageUrl="~/images/badpasswords.png" Value="BP" />
                        <telerik:RadComboBoxItem Text="Password Generator" ImageUrl="~/images/passwordgenerator.png" Value="PG" />
                        <telerik:RadComboBoxItem Text="Active Directory Domains" ImageUrl="~/images/useracceptance.gif" Value="AD" />
                        <telerik:RadComboBoxItem Text="System Settings" ImageUrl="~/images/systemsettings.png" Value="SS" />
                        <telerik:RadComboBoxItem Text="Emergency Access" ImageUrl="~/images/tab_accesspermissions.png" Value="EA" />
                        <telerik:RadComboBoxItem Text="Licensing" ImageUrl="~/images/license.gif" Value="L" />
                    </Items>
                </telerik:RadComboBox>
                <telerik:RadComboBox ID="ExportPasswordsAlert" Skin="Windows7" Width="225px" style="padding-top: 10px;" runat="server">
                    <Items>
                        <telerik:RadComboBoxItem Text="Do Not Send Alerts" ImageUrl="~/images/vote_no.png" Value="0" />
                        <telerik:RadComboBoxItem Text="All Security Administrators" ImageUrl="~/images/vote_yes.png" Value="1" />
                        <telerik:RadComboBoxItem IsSeparator="True" />
                        <telerik:RadComboBoxItem Text="User Accounts" ImageUrl="~/images/group.png" Value="UA" />
                        <telerik:RadComboBoxItem Text="Security Administrators" ImageUrl="~/images/securityadministrators.png" Value="SA" />
                        <telerik:RadComboBoxItem Text="Security Groups" ImageUrl="~/images/securitygroups.png" Value="SG" />
                        <telerik:RadComboBoxItem Text="Password Lists" ImageUrl="~/images/sharedlistreporting.gif" Value="PL" />
                        <telerik:RadComboBoxItem Text="Reporting" ImageUrl="~/images/report.png" Value="R" />
                        <telerik:RadComboBoxItem Text="Export All Passwords" ImageUrl="~/images/export.png" Value="EP" />
                        <telerik:RadComboBoxItem Text="Auditing" ImageUrl="~/images/tree_auditing.png" Value="A" />
                        <telerik:RadComboBoxItem Text="Email Templates" ImageUrl="~/images/email.png" Value="ET" />
                        <telerik:RadComboBoxItem Text="Password Strength Policy" ImageUrl="~/images/passwordstrength.png" Value="PS" />
                        <telerik:RadComboBoxItem Text="Bad Passwords" ImageUrl="~/images/badpasswords.png" Value="BP" />
                        <telerik:RadComboBoxItem Text="Password Generator" ImageUrl="~/images/passwordgenerator.png" Value="PG" />
                        <telerik:RadComboBoxItem Text="Active Directory Domains" ImageUrl="~/images/useracceptance.gif" Value="AD" />
                        <telerik:RadComboBoxItem Text="System Settings" ImageUrl="~/images/systemsettings.png" Value="SS" />
                        <telerik:RadComboBoxItem Text="Emergency Access" ImageUrl="~/images/tab_accesspermissions.png" Value="EA" />
                        <telerik:RadComboBoxItem Text="Licensing" ImageUrl="~/images/license.gif" Value="L" />
                    </Items>
                </telerik:RadComboBox>
                <telerik:RadComboBox ID="SendAuditLogTamperAlertsTo" Skin="Windows7" Width="225px" style="padding-top: 10px;" runat="server">
                    <Items>
                        <telerik:RadComboBoxItem Text="All Security Administrators" ImageUrl="~/images/vote_yes.png" Value="1" />
                        <telerik:RadComboBoxItem IsSeparator="True" />
                        <telerik:RadComboBoxItem Text="User Accounts" ImageUrl="~/images/group.png" Value="UA" />
                        <telerik:RadComboBoxItem Text="Security Administrators" ImageUrl="~/images/securityadministrators.png" Value="SA" />
                        <telerik:RadComboBoxItem Text="Security Groups" ImageUrl="~/images/securitygroups.png" Value="SG" />
                        <telerik:RadComboBoxItem Text="Password Lists" ImageUrl="~/images/sharedlistreporting.gif" Value="PL" />
                        <telerik:RadComboBoxItem Text="Reporting" ImageUrl="~/images/report.png" Value="R" />
                        <telerik:RadComboBoxItem Text="Export All Passwords" ImageUrl="~/images/export.png" Value="EP" />
                        <telerik:RadComboBoxItem Text="Auditing" ImageUrl="~/images/tree_auditing.png" Value="A" />
                        <telerik:RadComboBoxItem Text="Email Templates" ImageUrl="~/images/email.png" Value="ET" />
                        <telerik:RadComboBoxItem Text="Password Strength Policy" ImageUrl="~/images/passwordstrength.png" Value="PS" />
                        <telerik:RadComboBoxItem Text="Bad Passwords" ImageUrl="~/images/badpasswords.png" Value="BP" />
                        <telerik:RadComboBoxItem Text="Password Generator" ImageUrl="~/images/passwordgenerator.png" Value="PG" />
                        <telerik:RadComboBoxItem Text="Active Directory Domains" ImageUrl="~/images/useracceptance.gif" Value="AD" />
                        <telerik:RadComboBoxItem Text="System Settings" ImageUrl="~/images/systemsettings.png" Value="SS" />
                        <telerik:RadComboBoxItem Text="Emergency Access" ImageUrl="~/images/tab_accesspermissions.png" Value="EA" />
                        <telerik:RadComboBoxItem Text="Licensing" ImageUrl="~/images/license.gif" Value="L" />
                    </Items>
                </telerik:RadComboBox>
                <asp:TextBox ID="EmailServer" MaxLength="100" Width="170px" runat="server" />
                <asp:TextBox ID="PortNumber" MaxLength="100" Width="170px" runat="server" />
                <asp:TextBox ID="MB_SMTPAddress" MaxLength="100" Width="170px" runat="server" />
                <asp:RadioButtonList ID="UseMailboxtoSend" onclick="showHideAccountSettings();" RepeatDirection="Horizontal" runat="server">
                    <asp:ListItem Value="True" Text="Yes" />
                    <asp:ListItem Selected="True" Value="False" Text="No" />
                </asp:RadioButtonList>
                <div ID="MailboxSettings" style="display: block; vertical-align: top;" runat="server">
                    <asp:TextBox ID="UserName" MaxLength="50" Width="170px" runat="server" />
                    <asp:TextBox ID="Password" MaxLength="50" TextMode="Password" AutoCompleteType="Disabled" Width="170px" runat="server" />
                    <asp:TextBox ID="DomainName" MaxLength="50" Width="170px" runat="server" />
                </div>
                <asp:LinkButton ID="TestButton" CssClass="stLink" runat="server">Test Email</asp:LinkButton>
            </telerik:RadPageView>
            <telerik:RadPageView ID="ProxyServerPage" runat="server">
                <asp:TextBox ID="ProxyServer" MaxLength="100" Width="170px" runat="server" />
                <asp:TextBox ID="ProxyUserName" MaxLength="100" Width="170px" runat="server" />
                <asp:TextBox ID="ProxyPassword" MaxLength="100" Width="170px" TextMode="Password" AutoCompleteType="Disabled" runat="server" />
                <asp:ImageButton ID="VisibilityButton" ImageUrl="~/images/zoomin.png" ImageAlign="AbsMiddle" ToolTip="Click to toggle password visibility" CausesValidation="False" runat="server" />
                <asp:TextBox ID="SyslogServer" MaxLength="100" Width="170px" runat="server" />
                <asp:TextBox ID="SyslogServerPort" MaxLength="100" Width="170px" Text="514" runat="server" />
            </telerik:RadPageView>
            <telerik:RadPageView ID="SynchronizationPage" runat="server">
                <asp:RadioButtonList ID="ADSyncAutoAddUsers" RepeatDirection="Horizontal" runat="server">
                    <asp:ListItem Value="True" Text="Yes" />
                    <asp:ListItem Value="False" Selected="True" Text="No" />
                </asp:RadioButtonList>
                <asp:RadioButtonList ID="SyncADEnabledStatus" RepeatDirection="Horizontal" runat="server">
                    <asp:ListItem Value="True" Selected="True" Text="Synchronize Account Status" />
                    <asp:ListItem Value="False" Text="Do Nothing" />
                </asp:RadioButtonList>
                <asp:RadioButtonList ID="SyncADDeleteStatus" RepeatDirection="Horizontal" runat="server">
                    <asp:ListItem Value="0" Text="Delete Passwordstate Account" />
                    <asp:ListItem Value="1" Text="Disable Passwordstate Account" />
                    <asp:ListItem Value="2" Selected="True" Text="Do Nothing" />
                </asp:RadioButtonList>
                <asp:TextBox ID="WindowsSyncUserID" MaxLength="50" Width="170px" runat="server" />
                <asp:TextBox ID="WindowsSyncPassword" MaxLength="100" Width="170px" TextMode="Password" AutoCompleteType="Disabled" runat="server" />
                <telerik:RadComboBox ID="AD_HourRadComboBox" Skin="Windows7" Width="45px" runat="server">
                    <Items>
                        <telerik:RadComboBoxItem Text="00" Value="00" />
                        <telerik:RadComboBoxItem Text="01" Value="01" />
                        <telerik:RadComboBoxItem Text="02" Value="02" />
                        <telerik:RadComboBoxItem Text="03" Value="03" />
                        <telerik:RadComboBoxItem Text="04" Value="04" />
                        <telerik:RadComboBoxItem Text="05" Value="05" />
                        <telerik:RadComboBoxItem Text="06" Value="06" />
                        <telerik:RadComboBoxItem Text="07" Value="07" />
                        <telerik:RadComboBoxItem Text="08" Value="08" />
                        <telerik:RadComboBoxItem Text="09" Value="09" />
                        <telerik:RadComboBoxItem Text="10" Value="10" />
                        <telerik:RadComboBoxItem Text="11" Value="11" />
                        <telerik:RadComboBoxItem Text="12" Value="12" />
                        <telerik:RadComboBoxItem Text="13" Value="13" />
                        <telerik:RadComboBoxItem Text="14" Value="14" />
                        <telerik:RadComboBoxItem Text="15" Value="15" />
                        <telerik:RadComboBoxItem Text="16" Value="16" />
                        <telerik:RadComboBoxItem Text="17" Value="17" />
                        <telerik:RadComboBoxItem Text="18" Value="18" />
                        <telerik:RadComboBoxItem Text="19" Value="19" />
                        <telerik:RadComboBoxItem Text="20" Value="20" />
                        <telerik:RadComboBoxItem Text="21" Value="21" />
                        <telerik:RadComboBoxItem Text="22" Value="22" />
                        <telerik:RadComboBoxItem Text="23" Value="23" />
                    </Items>
                </telerik:RadComboBox>
                <telerik:RadComboBox ID="AD_MinuteRadComboBox" Skin="Windows7" Width="45px" runat="server">
                    <Items>
                        <telerik:RadComboBoxItem Text="00" Value="00" />
                        <telerik:RadComboBoxItem Text="05" Value="05" />
                        <telerik:RadComboBoxItem Text="10" Value="10" />
                        <telerik:RadComboBoxItem Text="15" Value="15" />
                        <telerik:RadComboBoxItem Text="20" Value="20" />
                        <telerik:RadComboBoxItem Text="25" Value="25" />
                        <telerik:RadComboBoxItem Text="30" Value="30" />
                        <telerik:RadComboBoxItem Text="35" Value="35" />
                        <telerik:RadComboBoxItem Text="40" Value="40" />
                        <telerik:RadComboBoxItem Text="45" Value="45" />
                        <telerik:RadComboBoxItem Text="50" Value="50" />
                        <telerik:RadComboBoxItem Text="55" Value="55" />
                    </Items>
                </telerik:RadComboBox>
            </telerik:RadPageView>
            <telerik:RadPageView ID="AuthenticationPage" runat="server">
                <telerik:RadComboBox ID="SecondaryAuthentication" Skin="Windows7" CausesValidation="False" Width="300px" MaxHeight="300px" style="padding-top: 5px;" runat="server">
                    <Items>
                        <telerik:RadComboBoxItem Text="Only Use the default Passthrough AD Authentication" Value="0" />
                        <telerik:RadComboBoxItem Text="Use Manual AD Authentication only after logout" Value="1" />
                        <telerik:RadComboBoxItem Text="Use Manual AD Authentication always" Value="2" />
                        <telerik:RadComboBoxItem Text="Use ScramblePad Authentication" Value="3" />
                    </Items>
                </telerik:RadComboBox>
                <telerik:RadComboBox ID="ConflictingAuthentication" Skin="Windows7" CausesValidation="False" Width="310px" MaxHeight="300px" style="padding-top: 5px;" runat="server">
                    <Items>
                        <telerik:RadComboBoxItem Text="Use the default Passthrough AD Authentication" Value="0" />
                        <telerik:RadComboBoxItem Text="Use Manual AD Authentication only after logout" Value="1" />
                        <telerik:RadComboBoxItem Text="Use Manual AD Authentication always" Value="2" />
                        <telerik:RadComboBoxItem Text="Use ScramblePad Authentication" Value="3" />
                    </Items>
                </telerik:RadComboBox>
                <asp:RadioButtonList ID="GlobalAuthenticationMandatory" RepeatDirection="Horizontal" runat="server">
                    <asp:ListItem Value="True" Text="Yes" />
                    <asp:ListItem Value="False" Selected="True" Text="No" />
                </asp:RadioButtonList>
                <asp:RadioButtonList ID="AutoPopManualUserID" RepeatDirection="Horizontal" runat="server">
                    <asp:ListItem Value="True" Selected="True" Text="Yes" />
                    <asp:ListItem Value="False" Text="No" />
                </asp:RadioButtonList>
                <asp:TextBox ID="ScramblePadMinPinLength" MaxLength="100" Width="70px" Text="4" runat="server" />
            </telerik:RadPageView>
            <telerik:RadPageView ID="UAPPage" runat="server">
                <telerik:RadComboBox ID="UAPComboBox" Skin="Windows7" Width="225px" runat="server">
                    <Items>
                        <telerik:RadComboBoxItem Text="No Policy Required" Value="No Policy" />
                        <telerik:RadComboBoxItem Text="Yes - Mandatory for Each New Session" Value="Mandatory" />
                        <telerik:RadComboBoxItem Text="Yes - Acceptance Required" Value="Acceptance" />
                    </Items>
                </telerik:RadComboBox>
                <telerik:RadComboBox ID="SGPolicyAlertOption" Skin="Windows7" Width="225px" runat="server">
                    <Items>
                        <telerik:RadComboBoxItem Text="Yes - Mandatory for Each New Session" Value="Mandatory" />
                        <telerik:RadComboBoxItem Text="Yes - Acceptance Required" Value="Acceptance" />
                    </Items>
                </telerik:RadComboBox>
                <telerik:RadEditor ID="RadEditor1" Skin="Windows7" Width="100%" Height="330px" ToolsFile="~/App_Data/RadEditorToolbarBasic.xml" ToolbarMode="PageTop" StripFormattingOnPaste="MSWordRemoveAll" style="margin-top: 5px;" runat="server" />
            </telerik:RadPageView>
            <telerik:RadPageView ID="CheckUpdatesPage" runat="server">
                <telerik:RadComboBox ID="CheckForNewUpdates" Skin="Windows7" Width="225px" style="padding-top: 10px;" runat="server">
                    <Items>
                        <telerik:RadComboBoxItem Text="Do not check for new builds" Value="0" />
                        <telerik:RadComboBoxItem Text="Every 7 Days" Value="7" />
                        <telerik:RadComboBoxItem Text="Every 14 Days" Value="14" />
                        <telerik:RadComboBoxItem Text="Every 30 Days" Value="30" />
                    </Items>
                </telerik:RadComboBox>
                <asp:RadioButtonList ID="ShowNewBuildsTo" RepeatDirection="Horizontal" runat="server">
                    <asp:ListItem Value="0" Selected="True" Text="All Users of Passwordstate" />
                    <asp:ListItem Value="1" Text="Only Security Administrators" />
                </asp:RadioButtonList>
            </telerik:RadPageView>
            <telerik:RadPageView ID="CustomLogoPage" runat="server">
                <img ID="PasswordstateLogo" Src="" Alt="Passwordstate Home Page" Border="0" runat="server" />
                <telerik:RadButton ID="RestoreLogoButton" Skin="Windows7" Text="Restore Default Logo" OnClientClicked="restoreButtonPressed" CausesValidation="False" style="margin-right: 5px; float: left;" runat="server" />
                <telerik:RadAsyncUpload ID="AsyncUpload1" Skin="Windows7" OnClientFileUploadFailed="onUploadFailed" OnClientFileSelected="onFileSelected" OnClientFileUploaded="onFileUploaded" OnClientFileUploadRemoved="OnFileUploadRemoved" MaxFileInputsCount="1" TargetFolder="~/images/logos/" style="float: left;" runat="server">
                    <Localization>
                    </Localization>
                </telerik:RadAsyncUpload>
            </telerik:RadPageView>
            <telerik:RadPageView ID="HighAvailabilityPage" runat="server">
                <asp:TextBox ID="HACheckForImages" MaxLength="4" Width="30px" runat="server" />
            </telerik:RadPageView>
        </telerik:RadMultiPage>
        <asp:LinkButton ID="HelpButton" CssClass="stLink" CausesValidation="False" ToolTip="Show help information" OnClientClick="top.openMyRadWindow('/help/admin/systemsettings/default.aspx', '850', '600'); return false;" runat="server">Help</asp:LinkButton>
        <asp:LinkButton ID="SaveButton" CssClass="stLink" CausesValidation="False" OnClientClick="return checkPageValid()" runat="server">Save</asp:LinkButton>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator1" ControlToValidate="EmailServer" Display="None" ErrorMessage="Email Server is a required field" runat="server" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator2" ControlToValidate="PortNumber" Display="None" ErrorMessage="Port Number is a required field" runat="server" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator3" ControlToValidate="InactivityTimeout" Display="None" ErrorMessage="Inactivity Time Out is a required field" runat="server" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator6" ControlToValidate="AutoClearClipboard" Display="None" ErrorMessage="Automatically Clear Clipboard is a required field" runat="server" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator4" ControlToValidate="UserName" Display="None" ErrorMessage="UserName is a required field" runat="server" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator5" ControlToValidate="Password" Display="None" ErrorMessage="Password is a required field" runat="server" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator7" ControlToValidate="AutoHidePasswords" Display="None" Enabled="False" ErrorMessage="Set Time is a required field" runat="server" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator8" ControlToValidate="VeryPoorComplexity" Display="None" Enabled="False" ErrorMessage="Very Poor Password Complexity is a required field" runat="server" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator9" ControlToValidate="WeakComplexity" Display="None" Enabled="False" ErrorMessage="Weak Password Complexity is a required field" runat="server" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator10" ControlToValidate="AverageComplexity" Display="None" Enabled="False" ErrorMessage="Average Password Complexity is a required field" runat="server" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator11" ControlToValidate="StrongComplexity" Display="None" Enabled="False" ErrorMessage="Strong Password Complexity is a required field" runat="server" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator12" ControlToValidate="ExcellentComplexity" Display="None" Enabled="False" ErrorMessage="Excellent Password Complexity is a required field" runat="server" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator20" ControlToValidate="PasswordMaskingLength" Display="None" Enabled="True" ErrorMessage="Password Masking Length is a required field" runat="server" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator13" ControlToValidate="LengthValue1" Display="None" Enabled="False" ErrorMessage="Password Length 1 is a required field" runat="server" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator14" ControlToValidate="HideIn1" Display="None" Enabled="False" ErrorMessage="Hide In 1 is a required field" runat="server" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator15" ControlToValidate="LengthValue2" Display="None" Enabled="False" ErrorMessage="Password Length 2 is a required field" runat="server" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator16" ControlToValidate="HideIn2" Display="None" Enabled="False" ErrorMessage="Hide In 2 is a required field" runat="server" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator17" ControlToValidate="LengthValue3" Display="None" Enabled="False" ErrorMessage="Password Length 3 is a required field" runat="server" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator18" ControlToValidate="HideIn3" Display="None" Enabled="False" ErrorMessage="Hide In 3 is a required field" runat="server" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator19" ControlToValidate="HACheckForImages" Display="None" ErrorMessage="High Availability Image Check is a required field" runat="server" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator1" ControlToValidate="InactivityTimeout" Display="None" ValidationExpression="^[+]?[1-9]\d*\.?[0]*$" ErrorMessage="Please enter a positive integer value for the Inactivity Time Out field" runat="server" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator2" ControlToValidate="PortNumber" Display="None" ValidationExpression="^[+]?[1-9]\d*\.?[0]*$" ErrorMessage="Please enter a positive integer value for the Port Number field" runat="server" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator3" ControlToValidate="ScramblePadMinPinLength" Display="None" ValidationExpression="^[+]?[1-9]\d*\.?[0]*$" ErrorMessage="Please enter a positive integer value for the ScramblePad Minimum Pin Length" runat="server" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator4" ControlToValidate="AutoClearClipboard" Display="None" ValidationExpression="^[+]?[0-9]\d*\.?[0]*$" ErrorMessage="Please enter a positive integer value for the Automatically Clear Clipboard field" runat="server" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator5" ControlToValidate="AutoHidePasswords" Display="None" ValidationExpression="^[+]?[0-9]\d*\.?[0]*$" ErrorMessage="Please enter a positive integer value for the Set Time field" runat="server" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator6" ControlToValidate="VeryPoorComplexity" Display="None" ValidationExpression="^[+]?[0-9]\d*\.?[0]*$" Enabled="False" ErrorMessage="Please enter a positive integer value for Very Poor Password Complexity" runat="server" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator7" ControlToValidate="WeakComplexity" Display="None" ValidationExpression="^[+]?[0-9]\d*\.?[0]*$" Enabled="False" ErrorMessage="Please enter a positive integer value for Weak Password Complexity" runat="server" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator8" ControlToValidate="AverageComplexity" Display="None" ValidationExpression="^[+]?[0-9]\d*\.?[0]*$" Enabled="False" ErrorMessage="Please enter a positive integer value for Average Password Complexity" runat="server" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator9" ControlToValidate="StrongComplexity" Display="None" ValidationExpression="^[+]?[0-9]\d*\.?[0]*$" Enabled="False" ErrorMessage="Please enter a positive integer value for Strong Password Complexity" runat="server" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator10" ControlToValidate="ExcellentComplexity" Display="None" ValidationExpression="^[+]?[0-9]\d*\.?[0]*$" Enabled="False" ErrorMessage="Please enter a positive integer value for Excellent Password Complexity" runat="server" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator18" ControlToValidate="PasswordMaskingLength" Display="None" ValidationExpression="^[+]?[0-9]\d*\.?[0]*$" Enabled="True" ErrorMessage="Please enter a positive integer value for Password Masking Length" runat="server" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator11" ControlToValidate="LengthValue1" Display="None" ValidationExpression="^[+]?[0-9]\d*\.?[0]*$" Enabled="False" ErrorMessage="Please enter a positive integer value for Password Length 1" runat="server" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator12" ControlToValidate="HideIn1" Display="None" ValidationExpression="^[+]?[0-9]\d*\.?[0]*$" Enabled="False" ErrorMessage="Please enter a positive integer value for Hide In 1" runat="server" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator13" ControlToValidate="LengthValue2" Display="None" ValidationExpression="^[+]?[0-9]\d*\.?[0]*$" Enabled="False" ErrorMessage="Please enter a positive integer value for Password Length 2" runat="server" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator14" ControlToValidate="HideIn2" Display="None" ValidationExpression="^[+]?[0-9]\d*\.?[0]*$" Enabled="False" ErrorMessage="Please enter a positive integer value for Hide In 2" runat="server" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator15" ControlToValidate="LengthValue3" Display="None" ValidationExpression="^[+]?[0-9]\d*\.?[0]*$" Enabled="False" ErrorMessage="Please enter a positive integer value for Password Length 3" runat="server" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator16" ControlToValidate="HideIn3" Display="None" ValidationExpression="^[+]?[0-9]\d*\.?[0]*$" Enabled="False" ErrorMessage="Please enter a positive integer value for Hide In 3" runat="server" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator17" ControlToValidate="HACheckForImages" Display="None" ValidationExpression="^[+]?[0-9]\d*\.?[0]*$" ErrorMessage="Please enter a positive integer value for the High Availability Image Check field" runat="server" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator19" ControlToValidate="ExcessiveEvents" Display="None" ValidationExpression="^[+]?[1-9]\d*\.?[0]*$" ErrorMessage="Please enter a positive integer value for the Excessive Access Events field" runat="server" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator20" ControlToValidate="ExcessiveMinutes" Display="None" ValidationExpression="^[+]?[1-9]\d*\.?[0]*$" ErrorMessage="Please enter a positive integer value for the Excessive Access Minutes field" runat="server" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator21" ControlToValidate="SyslogServerPort" Display="None" ValidationExpression="^[+]?[1-9]\d*\.?[0]*$" ErrorMessage="Please enter a positive integer value for the Syslog Port Number field" runat="server" />
        <asp:ValidationSummary ID="ValidationSummary1" Height="67px" ShowMessageBox="True" runat="server" />
        <asp:TextBox ID="HiddenCustomLogoFileName" style="display: none;" runat="server" />
        <asp:TextBox ID="CustomLogoChanged" style="display: none;" runat="server" />
    </telerik:RadAjaxPanel>
    <div ID="PopUpMessage" runat="server" />
</form>
</body>
</html>
