<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="editpasswordlist.aspx.vb" Inherits="passwords_shared_editpasswordlist" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title></title>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">
        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/edit.png" ImageAlign="AbsMiddle" />&nbsp;Edit Password List Properties</div>
        <div id="LinkedTemplateAlert" runat="server"><asp:Image ID="Image17" runat="server" ImageUrl="~/images/comment.png" ImageAlign="AbsMiddle" /> This Password List is linked to the Password List Template '<span id="LinkedTemplate" runat="server"></span>', so its settings can only be changed in the template.</div>
        <div id="PopUpMessage" runat="server"></div>
        <table>
            <tr><td>
            <telerik:RadTabStrip ID="RadTabStrip1" runat="server" SelectedIndex="0" MultiPageID="RadMultiPage1" CausesValidation="false">
                <Tabs>
                    <telerik:RadTab Text="Password List Details" />
                    <telerik:RadTab Text="Customize Fields" />
                    <telerik:RadTab Text="Guide" />
                    <telerik:RadTab Text="API Key" />
                </Tabs>
            </telerik:RadTabStrip>
            <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0" CssClass="multiPage">
                <telerik:RadPageView ID="PasswordListDetailsPage" runat="server">
                    <table>
                    <tr><td><asp:Image ID="Image14" runat="server" ImageUrl="~/images/comment.png" ToolTip="Specify general details about the Password List here." /></td><td></td></tr>
                    <tr><td><asp:Label ID="Label1" runat="server" Text="Password List" /><span class="requiredField">*</span></td>
                        <td><asp:TextBox ID="PasswordList" runat="server" Width="300px" MaxLength="50" /></td></tr>
                    <tr><td><asp:Label ID="Label3" runat="server" Text="Description" /><span class="requiredField">*</span></td>
                        <td><asp:TextBox ID="Description" runat="server" Width="300px" MaxLength="255" /></td></tr>
                    <tr><td><asp:Label ID="Label4" runat="server" Text="Image" /></td>
                        <td><telerik:RadAjaxPanel ID="NodeImagePanel" runat="server">
                            <asp:Image ID="NodeImage" runat="server" ImageAlign="AbsMiddle" />
                            <telerik:RadComboBox ID="ImageComboBox" runat="server" Width="307px" AutoPostBack="true" CausesValidation="false">
                                <Items>
                                    <telerik:RadComboBoxItem Text="- Select Image -" Value="" />
                                </Items>
                            </telerik:RadComboBox>
                            <asp:Image ID="HintButton" runat="server" ImageUrl="~/images/viewguide.png" ImageAlign="AbsMiddle" />
                        </telerik:RadAjaxPanel></td></tr>
                    <tr><td><asp:Label ID="Label5" runat="server" Text="Password Strength Policy" /><span class="requiredField">*</span></td>
                        <td><telerik:RadAjaxPanel ID="StrengthPolicyPanel" runat="server">
                            <telerik:RadComboBox ID="PasswordStrengthComboBox" runat="server" Width="307px" CausesValidation="false" />
                            <asp:Image ID="Image1" runat="server" ImageUrl="~/images/viewguide.png" ImageAlign="AbsMiddle" />
                            <asp:ImageButton ID="PasswordStrengthImage" runat="server" ImageUrl="~/images/passwordstrength.png" ImageAlign="AbsMiddle" CausesValidation="false" OnClientClick="return false;" />
                        </telerik:RadAjaxPanel></td></tr>
                    <tr><td><asp:Label ID="Label6" runat="server" Text="Password Generator" /><span class="requiredField">*</span></td>
                        <td><telerik:RadAjaxPanel ID="PasswordGeneratorPanel" runat="server">
                            <telerik:RadComboBox ID="PasswordGeneratorComboBox" runat="server" Width="307px" CausesValidation="false" />
                            <asp:Image ID="Image6" runat="server" ImageUrl="~/images/viewguide.png" ImageAlign="AbsMiddle" />
                            <asp:ImageButton ID="GeneratePasswordButton" runat="server" ImageUrl="~/images/generatepassword_embedded.png" CausesValidation="false" OnClientClick="return false;" />
                        </telerik:RadAjaxPanel></td></tr>
                    <tr><td><asp:Label ID="Label7" runat="server" Text="Code Page" /><span class="requiredField">*</span></td>
                        <td><telerik:RadAjaxPanel ID="CodePagePanel" runat="server">
                            <telerik:RadComboBox ID="CodePage" runat="server" Width="307px" CausesValidation="false">
                                <Items>
                                    <telerik:RadComboBoxItem Text="Use Default Code Page" Value="" Selected="True" />
                                    <telerik:RadComboBoxItem Text="Use Web Server Default Code Page" Value="0" />
                                    <telerik:RadComboBoxItem Text="" IsSeparator="True" />
                                    <telerik:RadComboBoxItem Text="Arabic (864)" Value="IBM864" />
                                    <telerik:RadComboBoxItem Text="Arabic (ASMO 708)" Value="ASMO-708" />
                                    <telerik:RadComboBoxItem Text="Arabic (DOS)" Value="DOS-720" />
                                    <telerik:RadComboBoxItem Text="Arabic (ISO)" Value="iso-8859-6" />
                                    <telerik:RadComboBoxItem Text="Arabic (Mac)" Value="x-mac-arabic" />
                                    <telerik:RadComboBoxItem Text="Arabic (Windows)" Value="windows-1256" />
                                    <telerik:RadComboBoxItem Text="Baltic (DOS)" Value="ibm775" />
                                    <telerik:RadComboBoxItem Text="Baltic (ISO)" Value="iso-8859-4" />
                                    <telerik:RadComboBoxItem Text="Baltic (Windows)" Value="windows-1257" />
                                    <telerik:RadComboBoxItem Text="Central European (DOS)" Value="ibm852" />
                                    <telerik:RadComboBoxItem Text="Central European (ISO)" Value="iso-8859-2" />
                                    <telerik:RadComboBoxItem Text="Central European (Mac)" Value="x-mac-ce" />
                                    <telerik:RadComboBoxItem Text="Central European (Windows)" Value="windows-1250" />
                                    <telerik:RadComboBoxItem Text="Chinese Simplified (EUC)" Value="EUC-CN" />
                                    <telerik:RadComboBoxItem Text="Chinese Simplified (GB18030)" Value="GB18030" />
                                    <telerik:RadComboBoxItem Text="Chinese Simplified (GB2312)" Value="gb2312" />
                                    <telerik:RadComboBoxItem Text="Chinese Simplified (GB2312-80)" Value="x-cp20936" />
                                    <telerik:RadComboBoxItem Text="Chinese Simplified (HZ)" Value="hz-gb-2312" />
                                    <telerik:RadComboBoxItem Text="Chinese Simplified (ISO-2022)" Value="x-cp50227" />
                                    <telerik:RadComboBoxItem Text="Chinese Simplified (Mac)" Value="x-mac-chinesesimp" />
                                    <telerik:RadComboBoxItem Text="Chinese Traditional (Big5)" Value="big5" />
                                    <telerik:RadComboBoxItem Text="Chinese Traditional (CNS)" Value="x-Chinese-CNS" />
                                    <telerik:RadComboBoxItem Text="Chinese Traditional (Eten)" Value="x-Chinese-Eten" />
                                    <telerik:RadComboBoxItem Text="Chinese Traditional (Mac)" Value="x-mac-chinesetrad" />
                                    <telerik:RadComboBoxItem Text="Croatian (Mac)" Value="x-mac-croatian" />
                                    <telerik:RadComboBoxItem Text="Cyrillic (DOS)" Value="cp866" />
                                    <telerik:RadComboBoxItem Text="Cyrillic (ISO)" Value="iso-8859-5" />
                                    <telerik:RadComboBoxItem Text="Cyrillic (KOI8-R)" Value="koi8-r" />
                                    <telerik:RadComboBoxItem Text="Cyrillic (KOI8-U)" Value="koi8-u" />
                                    <telerik:RadComboBoxItem Text="Cyrillic (Mac)" Value="x-mac-cyrillic" />
                                    <telerik:RadComboBoxItem Text="Cyrillic (Windows)" Value="windows-1251" />
                                    <telerik:RadComboBoxItem Text="Estonian (ISO)" Value="iso-8859-13" />
                                    <telerik:RadComboBoxItem Text="Europa" Value="x-Europa" />
                                    <telerik:RadComboBoxItem Text="French Canadian (DOS)" Value="IBM863" />
                                    <telerik:RadComboBoxItem Text="German (IA5)" Value="x-IA5-German" />
                                    <telerik:RadComboBoxItem Text="Greek (DOS)" Value="ibm737" />
                                    <telerik:RadComboBoxItem Text="Greek (ISO)" Value="iso-8859-7" />
                                    <telerik:RadComboBoxItem Text="Greek (Mac)" Value="x-mac-greek" />
                                    <telerik:RadComboBoxItem Text="Greek (Windows)" Value="windows-1253" />
                                    <telerik:RadComboBoxItem Text="Greek, Modern (DOS)" Value="ibm869" />
                                    <telerik:RadComboBoxItem Text="Hebrew (DOS)" Value="DOS-862" />
                                    <telerik:RadComboBoxItem Text="Hebrew (ISO-Logical)" Value="iso-8859-8-I" />
                                    <telerik:RadComboBoxItem Text="Hebrew (ISO-Visual)" Value="iso-8859-8" />
                                    <telerik:RadComboBoxItem Text="Hebrew (Mac)" Value="x-mac-hebrew" />
                                    <telerik:RadComboBoxItem Text="Hebrew (Windows)" Value="windows-1255" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Arabic)" Value="IBM420" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Cyrillic Russian)" Value="IBM880" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Cyrillic Serbian-Bulgarian)" Value="cp1025" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Denmark-Norway)" Value="IBM277" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Denmark-Norway-Euro)" Value="IBM01142" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Finland-Sweden)" Value="IBM278" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Finland-Sweden-Euro)" Value="IBM01143" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (France)" Value="IBM297" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (France-Euro)" Value="IBM01147" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Germany)" Value="IBM273" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Germany-Euro)" Value="IBM01141" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Greek Modern)" Value="cp875" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Greek)" Value="IBM423" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Hebrew)" Value="IBM424" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Icelandic)" Value="IBM871" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Icelandic-Euro)" Value="IBM01149" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (International)" Value="IBM500" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (International-Euro)" Value="IBM01148" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Italy)" Value="IBM280" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Italy-Euro)" Value="IBM01144" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Japanese katakana)" Value="IBM290" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Korean Extended)" Value="x-EBCDIC-KoreanExtended" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Multilingual Latin-2)" Value="IBM870" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Spain)" Value="IBM284" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Spain-Euro)" Value="IBM01145" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Thai)" Value="IBM-Thai" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Turkish Latin-5)" Value="IBM1026" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (Turkish)" Value="IBM905" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (UK)" Value="IBM285" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (UK-Euro)" Value="IBM01146" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (US-Canada)" Value="IBM037" />
                                    <telerik:RadComboBoxItem Text="IBM EBCDIC (US-Canada-Euro)" Value="IBM01140" />
                                    <telerik:RadComboBoxItem Text="IBM Latin-1" Value="IBM01047" />
                                    <telerik:RadComboBoxItem Text="IBM Latin-1" Value="IBM00924" />
                                    <telerik:RadComboBoxItem Text="Icelandic (DOS)" Value="ibm861" />
                                    <telerik:RadComboBoxItem Text="IBM5550 Taiwan" Value="x-cp20003" />
                                    <telerik:RadComboBoxItem Text="Icelandic (DOS)" Value="ibm861" />
                                    <telerik:RadComboBoxItem Text="Icelandic (Mac)" Value="x-mac-icelandic" />
                                    <telerik:RadComboBoxItem Text="ISCII Assamese" Value="x-iscii-as" />
                                    <telerik:RadComboBoxItem Text="ISCII Bengali" Value="x-iscii-be" />
                                    <telerik:RadComboBoxItem Text="ISCII Devanagari" Value="x-iscii-de" />
                                    <telerik:RadComboBoxItem Text="ISCII Gujarati" Value="x-iscii-gu" />
                                    <telerik:RadComboBoxItem Text="ISCII Kannada" Value="x-iscii-ka" />
                                    <telerik:RadComboBoxItem Text="ISCII Malayalam" Value="x-iscii-ma" />
                                    <telerik:RadComboBoxItem Text="ISCII Oriya" Value="x-iscii-or" />
                                    <telerik:RadComboBoxItem Text="ISCII Punjabi" Value="x-iscii-pa" />
                                    <telerik:RadComboBoxItem Text="ISCII Tamil" Value="x-iscii-ta" />
                                    <telerik:RadComboBoxItem Text="ISCII Telugu" Value="x-iscii-te" />
                                    <telerik:RadComboBoxItem Text="ISO-6937" Value="x-cp20269" />
                                    <telerik:RadComboBoxItem Text="Japanese (EUC)" Value="euc-jp" />
                                    <telerik:RadComboBoxItem Text="Japanese (JIS 0208-1990 and 0212-1990)" Value="EUC-JP" />
                                    <telerik:RadComboBoxItem Text="Japanese (JIS)" Value="iso-2022-jp" />
                                    <telerik:RadComboBoxItem Text="Japanese (JIS-Allow 1 byte Kana - SO/SI)" Value="iso-2022-jp" />
                                    <telerik:RadComboBoxItem Text="Japanese (JIS-Allow 1 byte Kana)" Value="csISO2022JP" />
                                    <telerik:RadComboBoxItem Text="Japanese (Mac)" Value="x-mac-japanese" />
                                    <telerik:RadComboBoxItem Text="Japanese (Shift-JIS)" Value="shift_jis" />
                                    <telerik:RadComboBoxItem Text="Korean" Value="ks_c_5601-1987" />
                                    <telerik:RadComboBoxItem Text="Korean (EUC)" Value="euc-kr" />
                                    <telerik:RadComboBoxItem Text="Korean (ISO)" Value="iso-2022-kr" />
                                    <telerik:RadComboBoxItem Text="Korean (Johab)" Value="Johab" />
                                    <telerik:RadComboBoxItem Text="Korean (Mac)" Value="x-mac-korean" />
                                    <telerik:RadComboBoxItem Text="Korean Wansung" Value="x-cp20949" />
                                    <telerik:RadComboBoxItem Text="Latin 3 (ISO)" Value="iso-8859-3" />
                                    <telerik:RadComboBoxItem Text="Latin 9 (ISO)" Value="iso-8859-15" />
                                    <telerik:RadComboBoxItem Text="Nordic (DOS)" Value="IBM865" />
                                    <telerik:RadComboBoxItem Text="Norwegian (IA5)" Value="x-IA5-Norwegian" />
                                    <telerik:RadComboBoxItem Text="OEM Cyrillic" Value="IBM855" />
                                    <telerik:RadComboBoxItem Text="OEM Multilingual Latin I" Value="IBM00858" />
                                    <telerik:RadComboBoxItem Text="OEM United States" Value="IBM437" />
                                    <telerik:RadComboBoxItem Text="Portuguese (DOS)" Value="IBM860" />
                                    <telerik:RadComboBoxItem Text="Romanian (Mac)" Value="x-mac-romanian" />
                                    <telerik:RadComboBoxItem Text="Swedish (IA5)" Value="x-IA5-Swedish" />
                                    <telerik:RadComboBoxItem Text="T.61" Value="x-cp20261" />
                                    <telerik:RadComboBoxItem Text="TCA Taiwan" Value="x-cp20001" />
                                    <telerik:RadComboBoxItem Text="TeleText Taiwan" Value="x-cp20004" />
                                    <telerik:RadComboBoxItem Text="Thai (Mac)" Value="x-mac-thai" />
                                    <telerik:RadComboBoxItem Text="Thai (Windows)" Value="windows-874" />
                                    <telerik:RadComboBoxItem Text="Turkish (DOS)" Value="ibm857" />
                                    <telerik:RadComboBoxItem Text="Turkish (ISO)" Value="iso-8859-9" />
                                    <telerik:RadComboBoxItem Text="Turkish (Mac)" Value="x-mac-turkish" />
                                    <telerik:RadComboBoxItem Text="Turkish (Windows)" Value="windows-1254" />
                                    <telerik:RadComboBoxItem Text="Ukrainian (Mac)" Value="x-mac-ukrainian" />
                                    <telerik:RadComboBoxItem Text="Unicode" Value="utf-16" />
                                    <telerik:RadComboBoxItem Text="Unicode (Big endian)" Value="unicodeFFFE" />
                                    <telerik:RadComboBoxItem Text="Unicode (UTF-32 Big endian)" Value="utf-32BE" />
                                    <telerik:RadComboBoxItem Text="Unicode (UTF-32)" Value="utf-32" />
                                    <telerik:RadComboBoxItem Text="Unicode (UTF-7)" Value="utf-7" />
                                    <telerik:RadComboBoxItem Text="Unicode (UTF-8)" Value="utf-8" />
                                    <telerik:RadComboBoxItem Text="US-ASCII" Value="us-ascii" />
                                    <telerik:RadComboBoxItem Text="Vietnamese (Windows)" Value="windows-1258" />
                                    <telerik:RadComboBoxItem Text="Wang Taiwan" Value="x-cp20005" />
                                    <telerik:RadComboBoxItem Text="Western European (DOS)" Value="ibm850" />
                                    <telerik:RadComboBoxItem Text="Western European (IA5)" Value="x-IA5" />
                                    <telerik:RadComboBoxItem Text="Western European (ISO)" Value="iso-8859-1" />
                                    <telerik:RadComboBoxItem Text="Western European (Mac)" Value="macintosh" />
                                    <telerik:RadComboBoxItem Text="Western European (Windows)" Value="Windows-1252" />
                                </Items>
                            </telerik:RadComboBox>
                            <asp:Image ID="Image8" runat="server" ImageUrl="~/images/viewguide.png" ImageAlign="AbsMiddle" />
                        </telerik:RadAjaxPanel></td></tr>
                    <tr><td><asp:Label ID="Label9" runat="server" Text="Synchronize Passwords With" /></td>
                        <td><telerik:RadAjaxPanel ID="SyncPasswordsPanel" runat="server">
                            <telerik:RadComboBox ID="SyncPasswordsWith" runat="server" Width="307px" AutoPostBack="true" CausesValidation="false">
                                <Items>
                                    <telerik:RadComboBoxItem Text="- No Synchronization -" Value="" Selected="true" />
                                    <telerik:RadComboBoxItem Text="Active Directory or Windows Server" Value="AD" />
                                </Items>
                            </telerik:RadComboBox>
                            <asp:Image ID="Image16" runat="server" ImageUrl="~/images/viewguide.png" ImageAlign="AbsMiddle" />
                        </telerik:RadAjaxPanel></td></tr>
                    <tr><td><asp:Label ID="Label8" runat="server" Text="Additional Authentication" /></td>
                        <td><telerik:RadAjaxPanel ID="RadAjaxPanel1" runat="server">
                            <telerik:RadComboBox ID="AuthenticationType" runat="server" Width="307px" CausesValidation="false">
                                <Items>
                                    <telerik:RadComboBoxItem Text="None Required" Value="0" Selected="true" />
                                    <telerik:RadComboBoxItem Text="" IsSeparator="true" />
                                    <telerik:RadComboBoxItem Text="Use Separate Password" Value="1" />
                                    <telerik:RadComboBoxItem Text="Use Active Directory Authentication" Value="2" />
                                    <telerik:RadComboBoxItem Text="Use ScramblePad Authentication" Value="3" />
                                    <telerik:RadComboBoxItem Text="Use Forms Based Authentication" Value="4" />
                                </Items>
                            </telerik:RadComboBox>
                            <asp:Image ID="Image7" runat="server" ImageUrl="~/images/viewguide.png" ImageAlign="AbsMiddle" />
                            <div id="AuthPassword" runat="server" style="display: block;">
                                <asp:TextBox ID="Password" runat="server" Width="300px" MaxLength="100" TextMode="Password" /><span class="requiredField">*</span>
                            </div>
                        </telerik:RadAjaxPanel></td></tr>
                    </table>
                    <fieldset>
                        <legend>Password List Options <asp:Image ID="Image13" runat="server" ImageUrl="~/images/comment.png" /></legend>
                        <asp:CheckBox ID="AllowExport" runat="server" /> Allow Password List to be Exported <asp:Image ID="AllowExportImage" runat="server" ImageUrl="~/images/viewguide.png" /><br />
                        <div id="MarkAsPrivateDiv" runat="server"><asp:CheckBox ID="PrivatePasswordList" runat="server" /> Mark as Private <asp:Image ID="Image5" runat="server" ImageUrl="~/images/viewguide.png" /></div>
                        <asp:CheckBox ID="TimeBasedAccessRequired" runat="server" /> Time Based Access Mandatory <asp:Image ID="Image3" runat="server" ImageUrl="~/images/viewguide.png" /><br />
                        <asp:CheckBox ID="HandshakeApprovalRequired" runat="server" /> Handshake Approval Mandatory <asp:Image ID="Image4" runat="server" ImageUrl="~/images/viewguide.png" /><br />
                        <asp:CheckBox ID="PreventPasswordReuseCheckBox" runat="server" /> Prevent Password reuse for the last <asp:TextBox ID="PreventPasswordReuse" runat="server" Width="30px" Text="5" /> passwords<br />
                        <asp:CheckBox ID="PreventDragDrop" runat="server" /> Prevent Non-Admin users from Dragging and Dropping this Password List <asp:Image ID="Image12" runat="server" ImageUrl="~/images/viewguide.png" /><br />
                        <asp:CheckBox ID="PreventBadPasswordUse" runat="server" /> Prevent saving of Password records if a 'Bad' password is detected <asp:Image ID="Image11" runat="server" ImageUrl="~/images/viewguide.png" /><br />
                        <asp:CheckBox ID="ProvideAccessReason" runat="server" /> Users must first specify a reason why they need to view, edit or copy passwords<br />
                        <asp:CheckBox ID="PreventExpiryDateModification" runat="server" /> Prevent Non-Admin users from manually changing values in Expiry Date fields<br />
                        <asp:CheckBox ID="SetExpiryDateOption" runat="server" /> Set Expiry Date field to Current Date + <asp:TextBox ID="SetExpiryDate" runat="server" Width="30px" Text="0" /> Days when Password added<br />
                        <asp:CheckBox ID="ExpiryDateResetOption" runat="server" /> Reset Expiry Date field to Current Date + <asp:TextBox ID="ResetExpiryDate" runat="server" Width="30px" Text="0" /> Days when Password updated<br />
                        <asp:CheckBox ID="AuthenticationPerSession" runat="server" /> Additional Authentication only required once per session <asp:Image ID="Image9" runat="server" ImageUrl="~/images/viewguide.png" /><br />
                        <asp:CheckBox ID="ShowActiveDirectoryActions" runat="server" /> Show Active Directory actions on Password records <asp:Image ID="Image10" runat="server" ImageUrl="~/images/viewguide.png" />
                    </fieldset>
                    <fieldset>
                        <legend>Copy Settings and Permissions <asp:Image ID="Image15" runat="server" ImageUrl="~/images/comment.png" /></legend>
                        <telerik:RadComboBox ID="CopyTemplate" runat="server" Width="380px" AutoPostBack="true" CausesValidation="false">
                            <Items><telerik:RadComboBoxItem Text="- Copy Settings From Template -" Value="0" /></Items>
                        </telerik:RadComboBox><br />
                        <telerik:RadComboBox ID="CopyPasswordList" runat="server" Width="380px" AutoPostBack="true" CausesValidation="false">
                            <Items><telerik:RadComboBoxItem Text="- Copy Settings from Password List -" Value="0" /></Items>
                        </telerik:RadComboBox><br />
                        <telerik:RadComboBox ID="CopyPermissionsTemplate" runat="server" Width="380px" AutoPostBack="true" CausesValidation="false">
                            <Items><telerik:RadComboBoxItem Text="- Copy Permissions from Template -" Value="0" /></Items>
                        </telerik:RadComboBox><br />
                        <telerik:RadComboBox ID="CopyPermissionsPasswordList" runat="server" Width="380px" AutoPostBack="true" CausesValidation="false">
                            <Items><telerik:RadComboBoxItem Text="- Copy Permissions from Password List -" Value="0" /></Items>
                        </telerik:RadComboBox>
                    </fieldset>
                    <fieldset>
                        <legend>Automatic Password Resets <asp:Image ID="Image19" runat="server" ImageUrl="~/images/comment.png" /></legend>
                        <asp:CheckBox ID="AutoGenerateExpiredPassword" runat="server" AutoPostBack="true" CausesValidation="false" /> Generate a new password when a password expires, at
                        <telerik:RadComboBox ID="AG_HourRadComboBox" runat="server" Width="50px">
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
                        </telerik:RadComboBox> :
                        <telerik:RadComboBox ID="AG_MinuteRadComboBox" runat="server" Width="50px">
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
                                <telerik:RadComboBoxItem Text="24" Value="24" />
                                <telerik:RadComboBoxItem Text="25" Value="25" />
                                <telerik:RadComboBoxItem Text="26" Value="26" />
                                <telerik:RadComboBoxItem Text="27" Value="27" />
                                <telerik:RadComboBoxItem Text="28" Value="28" />
                                <telerik:RadComboBoxItem Text="29" Value="29" />
                                <telerik:RadComboBoxItem Text="30" Value="30" />
                                <telerik:RadComboBoxItem Text="31" Value="31" />
                                <telerik:RadComboBoxItem Text="32" Value="32" />
                                <telerik:RadComboBoxItem Text="33" Value="33" />
                                <telerik:RadComboBoxItem Text="34" Value="34" />
                                <telerik:RadComboBoxItem Text="35" Value="35" />
                                <telerik:RadComboBoxItem Text="36" Value="36" />
                                <telerik:RadComboBoxItem Text="37" Value="37" />
                                <telerik:RadComboBoxItem Text="38" Value="38" />
                                <telerik:RadComboBoxItem Text="39" Value="39" />
                                <telerik:RadComboBoxItem Text="40" Value="40" />
                                <telerik:RadComboBoxItem Text="41" Value="41" />
                                <telerik:RadComboBoxItem Text="42" Value="42" />
                                <telerik:RadComboBoxItem Text="43" Value="43" />
                                <telerik:RadComboBoxItem Text="44" Value="44" />
                                <telerik:RadComboBoxItem Text="45" Value="45" />
                                <telerik:RadComboBoxItem Text="46" Value="46" />
                                <telerik:RadComboBoxItem Text="47" Value="47" />
                                <telerik:RadComboBoxItem Text="48" Value="48" />
                                <telerik:RadComboBoxItem Text="49" Value="49" />
                                <telerik:RadComboBoxItem Text="50" Value="50" />
                                <telerik:RadComboBoxItem Text="51" Value="51" />
                                <telerik:RadComboBoxItem Text="52" Value="52" />
                                <telerik:RadComboBoxItem Text="53" Value="53" />
                                <telerik:RadComboBoxItem Text="54" Value="54" />
                                <telerik:RadComboBoxItem Text="55" Value="55" />
                                <telerik:RadComboBoxItem Text="56" Value="56" />
                                <telerik:RadComboBoxItem Text="57" Value="57" />
                                <telerik:RadComboBoxItem Text="58" Value="58" />
                                <telerik:RadComboBoxItem Text="59" Value="59" />
                            </Items>
                        </telerik:RadComboBox>
                        and set the Expiry Date to Current Date + <asp:TextBox ID="AutoGenerateAddDays" runat="server" Width="30px" Text="90" /> Days<br />
                        <div id="Div1" runat="server">
                            <asp:CheckBox ID="AutoGenerateUnlockAD" runat="server" /> Also unlock the Active Directory account
                            <asp:CheckBoxList ID="AutoGenerateEmailAlerts" runat="server">
                                <asp:ListItem Text="Send an e-mail alert when the password is reset" Value="Success" />
                                <asp:ListItem Text="Send an e-mail alert when the reset fails" Value="Failure" />
                            </asp:CheckBoxList>
                        </div>
                    </fieldset>
                </telerik:RadPageView>
                <telerik:RadPageView ID="CustomizeFieldsPage" runat="server">
                    <table>
                    <tr><th>Visible</th><th>Field</th><th>Required</th><th>Field Type</th><th>Options</th></tr>
                    <tr><td><asp:CheckBox ID="TitleCheckBox" runat="server" /></td><td>Title</td><td><asp:CheckBox ID="TitleRequiredCheckBox" runat="server" /></td><td></td><td></td></tr>
                    <tr><td><asp:CheckBox ID="UsernameCheckBox" runat="server" /></td><td>User Name</td><td><asp:CheckBox ID="UsernameRequiredCheckBox" runat="server" /></td><td></td><td></td></tr>
                    <tr><td><asp:CheckBox ID="DescriptionCheckBox" runat="server" /></td><td>Description</td><td><asp:CheckBox ID="DescriptionRequiredCheckBox" runat="server" /></td><td></td><td></td></tr>
                    <tr><td><asp:CheckBox ID="AccountTypeCheckBox" runat="server" /></td><td>Account Type</td><td><asp:CheckBox ID="AccountTypeRequiredCheckBox" runat="server" /></td><td></td><td></td></tr>
                    <tr><td><asp:CheckBox ID="URLCheckBox" runat="server" /></td><td>URL</td><td><asp:CheckBox ID="URLRequiredCheckBox" runat="server" /></td><td></td><td></td></tr>
                    <tr><td><asp:CheckBox ID="PasswordCheckBox" runat="server" /></td><td>Password</td><td><asp:CheckBox ID="PasswordRequiredCheckBox" runat="server" /></td><td></td><td></td></tr>
                    <tr><td><asp:CheckBox ID="PasswordStrengthCheckBox" runat="server" /></td><td>Password Strength</td><td><asp:CheckBox ID="PasswordStrengthRequiredCheckBox" runat="server" /></td><td></td><td></td></tr>
                    <tr><td><asp:CheckBox ID="ExpiryDateCheckBox" runat="server" /></td><td>Expiry Date</td><td><asp:CheckBox ID="ExpiryDateRequiredCheckBox" runat="server" /></td><td></td><td></td></tr>
                    <tr><td><asp:CheckBox ID="NotesCheckBox" runat="server" /></td><td>Notes</td><td><asp:CheckBox ID="NotesRequiredCheckBox" runat="server" /></td><td></td><td></td></tr>
                    <tr><td><asp:CheckBox ID="GenericField1CheckBox" runat="server" /></td>
                        <td><asp:Label ID="GenericField1Label" runat="server" Text="Generic Field 1" /><br /><asp:TextBox ID="GenericField1Textbox" runat="server" Width="150px" MaxLength="100" /></td>
                        <td><asp:CheckBox ID="GenericField1RequiredCheckBox" runat="server" /></td>
                        <td><telerik:RadComboBox ID="GenField1FieldType" runat="server" Width="150px">
                            <Items>
                                <telerik:RadComboBoxItem Text="Text Box" Value="1" Selected="true" />
                                <telerik:RadComboBoxItem Text="HyperLink" Value="2" />
                                <telerik:RadComboBoxItem Text="Password" Value="3" />
                                <telerik:RadComboBoxItem Text="Select List" Value="4" />
                                <telerik:RadComboBoxItem Text="Radio Button List" Value="5" />
                                <telerik:RadComboBoxItem Text="Date" Value="6" />
                            </Items>
                        </telerik:RadComboBox>
                        <asp:TextBox ID="GenericField1FieldType" runat="server" style="display: none;" /></td>
                        <td><div id="PasswordField1Settings" runat="server" style="display: none;">Strength Policy: <telerik:RadComboBox ID="GenField1PasswordStrengthPolicy" runat="server" Width="150px" /> Generator: <telerik:RadComboBox ID="GenField1PasswordGenerator" runat="server" Width="150px" /></div>
                            <div id="SelectField1Settings" runat="server" style="display: none;">Values: <asp:TextBox ID="SelectField1Values" runat="server" Width="300px" /></div>
                            <div id="RadioField1Settings" runat="server" style="display: none;">Values: <asp:TextBox ID="RadioField1Values" runat="server" Width="300px" /></div></td></tr>
                    <tr><td><asp:CheckBox ID="GenericField2CheckBox" runat="server" /></td>
                        <td><asp:Label ID="GenericField2Label" runat="server" Text="Generic Field 2" /><br /><asp:TextBox ID="GenericField2Textbox" runat="server" Width="150px" MaxLength="100" /></td>
                        <td><asp:CheckBox ID="GenericField2RequiredCheckBox" runat="server" /></td>
                        <td><telerik:RadComboBox ID="GenField2FieldType" runat="server" Width="150px">
                            <Items>
                                <telerik:RadComboBoxItem Text="Text Box" Value="1" Selected="true" />
                                <telerik:RadComboBoxItem Text="HyperLink" Value="2" />
                                <telerik:RadComboBoxItem Text="Password" Value="3" />
                                <telerik:RadComboBoxItem Text="Select List" Value="4" />
                                <telerik:RadComboBoxItem Text="Radio Button List" Value="5" />
                                <telerik:RadComboBoxItem Text="Date" Value="6" />
                            </Items>
                        </telerik:RadComboBox>
                        <asp:TextBox ID="GenericField2FieldType" runat="server" style="display: none;" /></td>
                        <td><div id="PasswordField2Settings" runat="server" style="display: none;">Strength Policy: <telerik:RadComboBox ID="GenField2PasswordStrengthPolicy" runat="server" Width="150px" /> Generator: <telerik:RadComboBox ID="GenField2PasswordGenerator" runat="server" Width="150px" /></div>
                            <div id="SelectField2Settings" runat="server" style="display: none;">Values: <asp:TextBox ID="SelectField2Values" runat="server" Width="300px" /></div>
                            <div id="RadioField2Settings" runat="server" style="display: none;">Values: <asp:TextBox ID="RadioField2Values" runat="server" Width="300px" /></div></td></tr>
                    <tr><td><asp:CheckBox ID="GenericField3CheckBox" runat="server" /></td>
                        <td><asp:Label ID="GenericField3Label" runat="server" Text="Generic Field 3" /><br /><asp:TextBox ID="GenericField3Textbox" runat="server" Width="150px" MaxLength="100" /></td>
                        <td><asp:CheckBox ID="GenericField3RequiredCheckBox" runat="server" /></td>
                        <td><telerik:RadComboBox ID="GenField3FieldType" runat="server" Width="150px">
                            <Items>
                                <telerik:RadComboBoxItem Text="Text Box" Value="1" Selected="true" />
                                <telerik:RadComboBoxItem Text="HyperLink" Value="2" />
                                <telerik:RadComboBoxItem Text="Password" Value="3" />
                                <telerik:RadComboBoxItem Text="Select List" Value="4" />
                                <telerik:RadComboBoxItem Text="Radio Button List" Value="5" />
                                <telerik:RadComboBoxItem Text="Date" Value="6" />
                            </Items>
                        </telerik:RadComboBox>
                        <asp:TextBox ID="GenericField3FieldType" runat="server" style="display: none;" /></td>
                        <td><div id="PasswordField3Settings" runat="server" style="display: none;">Strength Policy: <telerik:RadComboBox ID="GenField3PasswordStrengthPolicy" runat="server" Width="150px" /> Generator: <telerik:RadComboBox ID="GenField3PasswordGenerator" runat="server" Width="150px" /></div>
                            <div id="SelectField3Settings" runat="server" style="display: none;">Values: <asp:TextBox ID="SelectField3Values" runat="server" Width="300px" /></div>
                            <div id="RadioField3Settings" runat="server" style="display: none;">Values: <asp:TextBox ID="RadioField3Values" runat="server" Width="300px" /></div></td></tr>
                    <tr><td><asp:CheckBox ID="GenericField4CheckBox" runat="server" /></td>
                        <td><asp:Label ID="GenericField4Label" runat="server" Text="Generic Field 4" /><br /><asp:TextBox ID="GenericField4Textbox" runat="server" Width="150px" MaxLength="100" /></td>
                        <td><asp:CheckBox ID="GenericField4RequiredCheckBox" runat="server" /></td>
                        <td><telerik:RadComboBox ID="GenField4FieldType" runat="server" Width="150px">
                            <Items>
                                <telerik:RadComboBoxItem Text="Text Box" Value="1" Selected="true" />
                                <telerik:RadComboBoxItem Text="HyperLink" Value="2" />
                                <telerik:RadComboBoxItem Text="Password" Value="3" />
                                <telerik:RadComboBoxItem Text="Select List" Value="4" />
                                <telerik:RadComboBoxItem Text="Radio Button List" Value="5" />
                                <telerik:RadComboBoxItem Text="Date" Value="6" />
                            </Items>
                        </telerik:RadComboBox>
                        <asp:TextBox ID="GenericField4FieldType" runat="server" style="display: none;" /></td>
                        <td><div id="PasswordField4Settings" runat="server" style="display: none;">Strength Policy: <telerik:RadComboBox ID="GenField4PasswordStrengthPolicy" runat="server" Width="150px" /> Generator: <telerik:RadComboBox ID="GenField4PasswordGenerator" runat="server" Width="150px" /></div>
                            <div id="SelectField4Settings" runat="server" style="display: none;">Values: <asp:TextBox ID="SelectField4Values" runat="server" Width="300px" /></div>
                            <div id="RadioField4Settings" runat="server" style="display: none;">Values: <asp:TextBox ID="RadioField4Values" runat="server" Width="300px" /></div></td></tr>
                    <tr><td><asp:CheckBox ID="GenericField5CheckBox" runat="server" /></td>
                        <td><asp:Label ID="GenericField5Label" runat="server" Text="Generic Field 5" /><br /><asp:TextBox ID="GenericField5Textbox" runat="server" Width="150px" MaxLength="100" /></td>
                        <td><asp:CheckBox ID="GenericField5RequiredCheckBox" runat="server" /></td>
                        <td><telerik:RadComboBox ID="GenField5FieldType" runat="server" Width="150px">
                            <Items>
                                <telerik:RadComboBoxItem Text="Text Box" Value="1" Selected="true" />
                                <telerik:RadComboBoxItem Text="HyperLink" Value="2" />
                                <telerik:RadComboBoxItem Text="Password" Value="3" />
                                <telerik:RadComboBoxItem Text="Select List" Value="4" />
                                <telerik:RadComboBoxItem Text="Radio Button List" Value="5" />
                                <telerik:RadComboBoxItem Text="Date" Value="6" />
                            </Items>
                        </telerik:RadComboBox>
                        <asp:TextBox ID="GenericField5FieldType" runat="server" style="display: none;" /></td>
                        <td><div id="PasswordField5Settings" runat="server" style="display: none;">Strength Policy: <telerik:RadComboBox ID="GenField5PasswordStrengthPolicy" runat="server" Width="150px" /> Generator: <telerik:RadComboBox ID="GenField5PasswordGenerator" runat="server" Width="150px" /></div>
                            <div id="SelectField5Settings" runat="server" style="display: none;">Values: <asp:TextBox ID="SelectField5Values" runat="server" Width="300px" /></div>
                            <div id="RadioField5Settings" runat="server" style="display: none;">Values: <asp:TextBox ID="RadioField5Values" runat="server" Width="300px" /></div></td></tr>
                    <tr><td><asp:CheckBox ID="GenericField6CheckBox" runat="server" /></td>
                        <td><asp:Label ID="GenericField6Label" runat="server" Text="Generic Field 6" /><br /><asp:TextBox ID="GenericField6Textbox" runat="server" Width="150px" MaxLength="100" /></td>
                        <td><asp:CheckBox ID="GenericField6RequiredCheckBox" runat="server" /></td>
                        <td><telerik:RadComboBox ID="GenField6FieldType" runat="server" Width="150px">
                            <Items>
                                <telerik:RadComboBoxItem Text="Text Box" Value="1" Selected="true" />
                                <telerik:RadComboBoxItem Text="HyperLink" Value="2" />
                                <telerik:RadComboBoxItem Text="Password" Value="3" />
                                <telerik:RadComboBoxItem Text="Select List" Value="4" />
                                <telerik:RadComboBoxItem Text="Radio Button List" Value="5" />
                                <telerik:RadComboBoxItem Text="Date" Value="6" />
                            </Items>
                        </telerik:RadComboBox>
                        <asp:TextBox ID="GenericField6FieldType" runat="server" style="display: none;" /></td>
                        <td><div id="PasswordField6Settings" runat="server" style="display: none;">Strength Policy: <telerik:RadComboBox ID="GenField6PasswordStrengthPolicy" runat="server" Width="150px" /> Generator: <telerik:RadComboBox ID="GenField6PasswordGenerator" runat="server" Width="150px" /></div>
                            <div id="SelectField6Settings" runat="server" style="display: none;">Values: <asp:TextBox ID="SelectField6Values" runat="server" Width="300px" /></div>
                            <div id="RadioField6Settings" runat="server" style="display: none;">Values: <asp:TextBox ID="RadioField6Values" runat="server" Width="300px" /></div></td></tr>
                    <tr><td><asp:CheckBox ID="GenericField7CheckBox" runat="server" /></td>
                        <td><asp:Label ID="GenericField7Label" runat="server" Text="Generic Field 7" /><br /><asp:TextBox ID="GenericField7Textbox" runat="server" Width="150px" MaxLength="100" /></td>
                        <td><asp:CheckBox ID="GenericField7RequiredCheckBox" runat="server" /></td>
                        <td><telerik:RadComboBox ID="GenField7FieldType" runat="server" Width="150px">
                            <Items>
                                <telerik:RadComboBoxItem Text="Text Box" Value="1" Selected="true" />
                                <telerik:RadComboBoxItem Text="HyperLink" Value="2" />
                                <telerik:RadComboBoxItem Text="Password" Value="3" />
                                <telerik:RadComboBoxItem Text="Select List" Value="4" />
                                <telerik:RadComboBoxItem Text="Radio Button List" Value="5" />
                                <telerik:RadComboBoxItem Text="Date" Value="6" />
                            </Items>
                        </telerik:RadComboBox>
                        <asp:TextBox ID="GenericField7FieldType" runat="server" style="display: none;" /></td>
                        <td><div id="PasswordField7Settings" runat="server" style="display: none;">Strength Policy: <telerik:RadComboBox ID="GenField7PasswordStrengthPolicy" runat="server" Width="150px" /> Generator: <telerik:RadComboBox ID="GenField7PasswordGenerator" runat="server" Width="150px" /></div>
                            <div id="SelectField7Settings" runat="server" style="display: none;">Values: <asp:TextBox ID="SelectField7Values" runat="server" Width="300px" /></div>
                            <div id="RadioField7Settings" runat="server" style="display: none;">Values: <asp:TextBox ID="RadioField7Values" runat="server" Width="300px" /></div></td></tr>
                    <tr><td><asp:CheckBox ID="GenericField8CheckBox" runat="server" /></td>
                        <td><asp:Label ID="GenericField8Label" runat="server" Text="Generic Field 8" /><br /><asp:TextBox ID="GenericField8Textbox" runat="server" Width="150px" MaxLength="100" /></td>
                        <td><asp:CheckBox ID="GenericField8RequiredCheckBox" runat="server" /></td>
                        <td><telerik:RadComboBox ID="GenField8FieldType" runat="server" Width="150px">
                            <Items>
                                <telerik:RadComboBoxItem Text="Text Box" Value="1" Selected="true" />
                                <telerik:RadComboBoxItem Text="HyperLink" Value="2" />
                                <telerik:RadComboBoxItem Text="Password" Value="3" />
                                <telerik:RadComboBoxItem Text="Select List" Value="4" />
                                <telerik:RadComboBoxItem Text="Radio Button List" Value="5" />
                                <telerik:RadComboBoxItem Text="Date" Value="6" />
                            </Items>
                        </telerik:RadComboBox>
                        <asp:TextBox ID="GenericField8FieldType" runat="server" style="display: none;" /></td>
                        <td><div id="PasswordField8Settings" runat="server" style="display: none;">Strength Policy: <telerik:RadComboBox ID="GenField8PasswordStrengthPolicy" runat="server" Width="150px" /> Generator: <telerik:RadComboBox ID="GenField8PasswordGenerator" runat="server" Width="150px" /></div>
                            <div id="SelectField8Settings" runat="server" style="display: none;">Values: <asp:TextBox ID="SelectField8Values" runat="server" Width="300px" /></div>
                            <div id="RadioField8Settings" runat="server" style="display: none;">Values: <asp:TextBox ID="RadioField8Values" runat="server" Width="300px" /></div></td></tr>
                    <tr><td><asp:CheckBox ID="GenericField9CheckBox" runat="server" /></td>
                        <td><asp:Label ID="GenericField9Label" runat="server" Text="Generic Field 9" /><br /><asp:TextBox ID="GenericField9Textbox" runat="server" Width="150px" MaxLength="100" /></td>
                        <td><asp:CheckBox ID="GenericField9RequiredCheckBox" runat="server" /></td>
                        <td><telerik:RadComboBox ID="GenField9FieldType" runat="server" Width="150px">
                            <Items>
                                <telerik:RadComboBoxItem Text="Text Box" Value="1" Selected="true" />
                                <telerik:RadComboBoxItem Text="HyperLink" Value="2" />
                                <telerik:RadComboBoxItem Text="Password" Value="3" />
                                <telerik:RadComboBoxItem Text="Select List" Value="4" />
                                <telerik:RadComboBoxItem Text="Radio Button List" Value="5" />
                                <telerik:RadComboBoxItem Text="Date" Value="6" />
                            </Items>
                        </telerik:RadComboBox>
                        <asp:TextBox ID="GenericField9FieldType" runat="server" style="display: none;" /></td>
                        <td><div id="PasswordField9Settings" runat="server" style="display: none;">Strength Policy: <telerik:RadComboBox ID="GenField9PasswordStrengthPolicy" runat="server" Width="150px" /> Generator: <telerik:RadComboBox ID="GenField9PasswordGenerator" runat="server" Width="150px" /></div>
                            <div id="SelectField9Settings" runat="server" style="display: none;">Values: <asp:TextBox ID="SelectField9Values" runat="server" Width="300px" /></div>
                            <div id="RadioField9Settings" runat="server" style="display: none;">Values: <asp:TextBox ID="RadioField9Values" runat="server" Width="300px" /></div></td></tr>
                    <tr><td><asp:CheckBox ID="GenericField10CheckBox" runat="server" /></td>
                        <td><asp:Label ID="GenericField10Label" runat="server" Text="Generic Field 10" /><br /><asp:TextBox ID="GenericField10Textbox" runat="server" Width="150px" MaxLength="100" /></td>
                        <td><asp:CheckBox ID="GenericField10RequiredCheckBox" runat="server" /></td>
                        <td><telerik:RadComboBox ID="GenField10FieldType" runat="server" Width="150px">
                            <Items>
                                <telerik:RadComboBoxItem Text="Text Box" Value="1" Selected="true" />
                                <telerik:RadComboBoxItem Text="HyperLink" Value="2" />
                                <telerik:RadComboBoxItem Text="Password" Value="3" />
                                <telerik:RadComboBoxItem Text="Select List" Value="4" />
                                <telerik:RadComboBoxItem Text="Radio Button List" Value="5" />
                                <telerik:RadComboBoxItem Text="Date" Value="6" />
                            </Items>
                        </telerik:RadComboBox>
                        <asp:TextBox ID="GenericField10FieldType" runat="server" style="display: none;" /></td>
                        <td><div id="PasswordField10Settings" runat="server" style="display: none;">Strength Policy: <telerik:RadComboBox ID="GenField10PasswordStrengthPolicy" runat="server" Width="150px" /> Generator: <telerik:RadComboBox ID="GenField10PasswordGenerator" runat="server" Width="150px" /></div>
                            <div id="SelectField10Settings" runat="server" style="display: none;">Values: <asp:TextBox ID="SelectField10Values" runat="server" Width="300px" /></div>
                            <div id="RadioField10Settings" runat="server" style="display: none;">Values: <asp:TextBox ID="RadioField10Values" runat="server" Width="300px" /></div></td></tr>
                    </table>
                </telerik:RadPageView>
                <telerik:RadPageView ID="GuidePage" runat="server">
                    <telerik:RadEditor ID="RadEditor1" runat="server" Height="480px" Width="715px" />
                </telerik:RadPageView>
                <telerik:RadPageView ID="APIKeyPage" runat="server">
                    <asp:Label ID="Label2" runat="server" Text="API Key" />
                    <asp:TextBox ID="APIKey" runat="server" Width="300px" />
                    <asp:LinkButton ID="GenerateNewKeyButton" runat="server" CausesValidation="false">Generate New Key</asp:LinkButton><br />
                    <asp:CheckBox ID="API_RetrievePasswords" runat="server" Text="Retrieve Passwords" /><br />
                    <asp:CheckBox ID="API_UpdatePasswords" runat="server" Text="Update Passwords" /><br />
                    <asp:CheckBox ID="API_AddPasswords" runat="server" Text="Add Passwords" /><br />
                    <asp:CheckBox ID="API_RetrieveHistory" runat="server" Text="Retrieve Password History" /><br />
                    <asp:CheckBox ID="API_ReturnBlankPasswords" runat="server" Text="Return blank Passwords" /><br />
                    <asp:CheckBox ID="API_ReturnBlankPasswordsGenericFields" runat="server" Text="Return blank password-type Generic Fields" />
                </telerik:RadPageView>
            </telerik:RadMultiPage>
            </td></tr>
            <tr><td align="right">
                <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink" CausesValidation="false">Cancel</asp:LinkButton>&nbsp;|&nbsp;
                <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink">Save</asp:LinkButton>&nbsp;|&nbsp;
                <asp:LinkButton ID="SaveCloseButton" runat="server" CssClass="stLink">Save &amp; Close</asp:LinkButton>
            </td></tr>
        </table>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="PasswordList" Display="None" ErrorMessage="Password List is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator2" runat="server" ControlToValidate="Description" Display="None" ErrorMessage="Description is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator3" runat="server" ControlToValidate="Password" Display="None" Enabled="false" ErrorMessage="Password is a required field" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator1" runat="server" ControlToValidate="PreventPasswordReuse" Display="None" ValidationExpression="^[+]?[1-9]\d*\.?[0]*$" ErrorMessage="Please enter a positive integer value for the Prevent Password Reuse field" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator2" runat="server" ControlToValidate="ResetExpiryDate" Display="None" ValidationExpression="^[+]?[0-9]\d*\.?[0]*$" ErrorMessage="Please enter a positive integer value for the Reset Expiry Date field" />
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="true" ShowSummary="false" />
        </div>
        </telerik:RadAjaxPanel>
    </div>
    <asp:CheckBox ID="HD_UserName" runat="server" style="display: none;" />
    <asp:CheckBox ID="HD_Description" runat="server" style="display: none;" />
    <asp:CheckBox ID="HD_AccountType" runat="server" style="display: none;" />
    <asp:CheckBox ID="HD_URL" runat="server" style="display: none;" />
    <asp:CheckBox ID="HD_Password" runat="server" style="display: none;" />
    <asp:CheckBox ID="HD_PasswordStrength" runat="server" style="display: none;" />
    <asp:CheckBox ID="HD_ExpiryDate" runat="server" style="display: none;" />
    <asp:CheckBox ID="HD_GenericField1" runat="server" style="display: none;" />
    <asp:CheckBox ID="HD_GenericField2" runat="server" style="display: none;" />
    <asp:CheckBox ID="HD_GenericField3" runat="server" style="display: none;" />
    <asp:CheckBox ID="HD_GenericField4" runat="server" style="display: none;" />
    <asp:CheckBox ID="HD_GenericField5" runat="server" style="display: none;" />
    <asp:CheckBox ID="HD_GenericField6" runat="server" style="display: none;" />
    <asp:CheckBox ID="HD_GenericField7" runat="server" style="display: none;" />
    <asp:CheckBox ID="HD_GenericField8" runat="server" style="display: none;" />
    <asp:CheckBox ID="HD_GenericField9" runat="server" style="display: none;" />
    <asp:CheckBox ID="HD_GenericField10" runat="server" style="display: none;" />
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script type="text/javascript">
        function PasswordListSettingsSaved(redirect) {
            if (redirect == 'True') document.location.href = 'viewpasswords.aspx?RefreshTree=True&passwordlistid=<%= HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")) %>';
        }
    </script>
    </telerik:RadCodeBlock>
    <telerik:RadCodeBlock ID="RadCodeBlock2" runat="server" />
    </form>
</body>
</html>
