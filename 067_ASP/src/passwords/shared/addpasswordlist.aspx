<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="addpasswordlist.aspx.vb" Inherits="passwords_Shared_addpasswordlist" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <script type="text/javascript" src="/App_JScript/jquery-1.4.4.min.js"></script>
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script type="text/javascript">
    // The list's own password is typed only for that authentication type (Save keys on the item's text too).
    function showHideAuthPassword() {
        var combo = document.getElementById('<%= AuthenticationType.ClientID %>');
        document.getElementById('<%= AuthPassword.ClientID %>').style.display = (combo.options[combo.selectedIndex].text == 'Use Separate Password') ? 'block' : 'none';
    }

    function PreventPasswordReuseClicked() {
        document.getElementById('<%= PreventPasswordReuse.ClientID %>').disabled = !document.getElementById('<%= PreventPasswordReuseCheckBox.ClientID %>').checked;
    }

    function ResetExpiryDateClicked() {
        var value = document.getElementById('<%= ExpiryDateResetOption.ClientID %>').checked;
        document.getElementById('<%= ResetExpiryDate.ClientID %>').disabled = !value;
        document.getElementById('<%= ResetExpiryDate.ClientID %>').value = value ? '90' : '0';
    }
    </script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
     <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
     <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" Skin="Windows7" AutoTooltipify="true" OffsetY="15" AutoCloseDelay="20000" Position="BottomRight" />
     <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
        <AjaxSettings>
            <telerik:AjaxSetting AjaxControlID="ImageComboBox">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="NodeImagePanel" />
                </UpdatedControls>
            </telerik:AjaxSetting>
        </AjaxSettings>
     </telerik:RadAjaxManager>
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">

         <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/plus.png" ImageAlign="AbsMiddle" style="margin-right: 7px;" />Add Password List</div>
         <div>You will be granted <asp:Label ID="DefaultPermissions" runat="server" ForeColor="#CC0033" Text="'Administrator'" /> permissions to the Password List once it is created (unless you're copying permissions from another Password List).<br /><br />
        </div>

        <table>
            <tr><td style="padding-left: 3px;">
            <telerik:RadTabStrip ID="RadTabStrip1" runat="server" Orientation="HorizontalTop" SelectedIndex="0" MultiPageID="RadMultiPage1" Skin="Windows7" CausesValidation="false">
                <Tabs>
                    <telerik:RadTab Text="Password List Details" />
                    <telerik:RadTab Text="Customize Fields" />
                    <telerik:RadTab Text="Guide" />
                </Tabs>
            </telerik:RadTabStrip>
            <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0" CssClass="multiPage" BorderStyle="Solid" BorderWidth="2px" BorderColor="#DFE9F5">
                <telerik:RadPageView ID="PasswordListDetailsPage" runat="server">
                    <table>
                    <tr><td><asp:Image ID="Image5" runat="server" ImageUrl="~/images/comment.png" ToolTip="Specify general details about the Password List here, then appropriate &lt;br/&gt; fields/settings in the 'Customize Fields' and 'Guide' tabs." /></td><td></td></tr>
                    <tr><td><asp:Label ID="Label1" runat="server" Text="Password List" /><span class="requiredField">*</span>
                        </td>
                        <td style="height: 35px;"><asp:TextBox ID="PasswordList" runat="server" Width="300px" MaxLength="50" /></td></tr>
                    <tr><td><asp:Label ID="Label3" runat="server" Text="Description" /><span class="requiredField">*</span>
                        </td>
                        <td style="height: 35px;"><asp:TextBox ID="Description" runat="server" Width="300px" MaxLength="255" /></td></tr>
                    <tr><td><asp:Label ID="Label4" runat="server" Text="Image" />
                        </td>
                        <td valign="top" style="height: 35px;">
                        <telerik:RadAjaxPanel ID="NodeImagePanel" runat="server" Width="100%" Height="100%">
                            <asp:Image ID="NodeImage" runat="server" ImageAlign="AbsMiddle" />
                            <telerik:RadComboBox ID="ImageComboBox" runat="server" Skin="Windows7" Width="307px" AutoPostBack="true" CausesValidation="false" MaxHeight="220px">
                                <Items>
                                    <telerik:RadComboBoxItem Text="- Select Image -" Value="" Font-Italic="true" />
                                </Items>
                            </telerik:RadComboBox>
                            &nbsp;<asp:Image ID="HintButton" runat="server" ImageUrl="~/images/viewguide.png" ImageAlign="AbsMiddle" ToolTip="You can add more images to this dropdown list by asking a Security Administrator." />
                            <br /><br />
                        </telerik:RadAjaxPanel></td></tr>
                    <tr><td><asp:Label ID="Label5" runat="server" Text="Password Strength Policy" /><span class="requiredField">*</span>
                        </td>
                        <td valign="top" style="height: 35px;">
                        <telerik:RadAjaxPanel ID="StrengthPolicyPanel" runat="server" Width="100%" Height="100%">
                            <telerik:RadComboBox ID="PasswordStrengthComboBox" runat="server" Skin="Windows7" Width="307px" AutoPostBack="true" CausesValidation="false" MaxHeight="220px" />
                            &nbsp;<asp:Image ID="Image6" runat="server" ImageUrl="~/images/viewguide.png" ImageAlign="AbsMiddle" ToolTip="Select which Password Strength Policy you would like applied to this Password List" />
                            &nbsp;<asp:ImageButton ID="PasswordStrengthImage" runat="server" ImageUrl="~/images/passwordstrength.png" ImageAlign="AbsMiddle" CausesValidation="false" ToolTip="Click to view Password Strength Policy for this selection" OnClientClick="PreviewPasswordStrengthPolicy(); return false;" />
                            <br /><br />
                        </telerik:RadAjaxPanel></td></tr>
                    <tr><td><asp:Label ID="Label6" runat="server" Text="Password Generator" /><span class="requiredField">*</span>
                        </td>
                        <td valign="top" style="height: 35px;">
                        <telerik:RadAjaxPanel ID="PasswordGeneratorPanel" runat="server" Width="100%" Height="100%">
                            <telerik:RadComboBox ID="PasswordGeneratorComboBox" runat="server" Skin="Windows7" Width="307px" AutoPostBack="true" CausesValidation="false" MaxHeight="220px" />
                            &nbsp;<asp:Image ID="Image7" runat="server" ImageUrl="~/images/viewguide.png" ImageAlign="AbsMiddle" ToolTip="Select which Password Generator you would like applied to this Password List" />
                            &nbsp;<asp:ImageButton ID="GeneratePasswordButton" runat="server" BorderStyle="None" BorderWidth="0px" CausesValidation="false" ImageUrl="~/images/generatepassword_embedded.png" ToolTip="Click to view Password Generator options for this selection" OnClientClick="PreviewPasswordGeneratorOptions(); return false;" style="margin-top: 2px; position: absolute;" />
                            <br /><br />
                        </telerik:RadAjaxPanel></td></tr>
                    <tr><td><asp:Label ID="Label7" runat="server" Text="Code Page" /><span class="requiredField">*</span>
                        </td>
                        <td valign="top" style="height: 35px;">
                        <telerik:RadAjaxPanel ID="CodePagePanel" runat="server" Width="100%" Height="100%">
                            <telerik:RadComboBox ID="CodePage" runat="server" Skin="Windows7" AutoPostBack="true" CausesValidation="false" Width="307px" MaxHeight="220px">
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
                            &nbsp;<asp:Image ID="Image8" runat="server" ImageUrl="~/images/viewguide.png" ImageAlign="AbsMiddle" ToolTip="Select which Code Page to use when importing and exporting data" />
                            <br /><br />
                        </telerik:RadAjaxPanel></td></tr>
                    <tr><td><asp:Label ID="Label8" runat="server" Text="Additional Authentication" />
                        </td>
                        <td valign="top">
                        <telerik:RadAjaxPanel ID="RadAjaxPanel1" runat="server" Width="100%" Height="100%">
                            <telerik:RadComboBox ID="AuthenticationType" runat="server" Skin="Windows7" CausesValidation="false" Width="307px" MaxHeight="220px" OnClientSelectedIndexChanged="showHideAuthPassword">
                                <Items>
                                    <telerik:RadComboBoxItem Text="None Required" Value="0" Selected="true" />
                                    <telerik:RadComboBoxItem Text="" IsSeparator="true" />
                                    <telerik:RadComboBoxItem Text="Use Separate Password" Value="1" />
                                    <telerik:RadComboBoxItem Text="Use Active Directory Authentication" Value="2" />
                                    <telerik:RadComboBoxItem Text="Use ScramblePad Authentication" Value="3" />
                                    <telerik:RadComboBoxItem Text="Use Forms Based Authentication" Value="4" />
                                </Items>
                            </telerik:RadComboBox>
                            &nbsp;<asp:Image ID="Image9" runat="server" ImageUrl="~/images/viewguide.png" ImageAlign="AbsMiddle" ToolTip="Choose an additional authentication method which must be met prior to the Password List being display on the screen." />
                            <br /><br />
                            <div id="AuthPassword" runat="server" style="display: block;">
                                <asp:TextBox ID="Password" runat="server" Width="300px" MaxLength="100" TextMode="Password" AutoCompleteType="Disabled" /><span class="requiredField">*</span>
                                <br /><br />
                            </div>
                        </telerik:RadAjaxPanel></td></tr>
                    </table>
                    <fieldset>
                        <legend>Password List Options <asp:Image ID="Image13" runat="server" ImageUrl="~/images/comment.png" ToolTip="Please choose which options you would like applied to the Password List." /></legend>
                        <br />
                        <asp:CheckBox ID="AllowExport" runat="server" Checked="true" /> Allow Password List to be Exported&nbsp;<asp:Image ID="AllowExportImage" runat="server" ImageUrl="~/images/viewguide.png" ToolTip="Only Password List Administrators and Security Administrators are able to export Password Lists" />
                        <br />
                        <div id="MarkAsPrivateDiv" runat="server">
                            <asp:CheckBox ID="PrivatePasswordList" runat="server" AutoPostBack="true" CausesValidation="false" /> Mark as Private&nbsp;<asp:Image ID="PrivatePasswordListImage" runat="server" ImageUrl="~/images/viewguide.png" ToolTip="Marking as Private hides the Password List from Security Administrators" />
                            <br />
                        </div>
                        <asp:CheckBox ID="TimeBasedAccessRequired" runat="server" /> Time Based Access Mandatory&nbsp;<asp:Image ID="Image3" runat="server" ImageUrl="~/images/viewguide.png" ToolTip="By selecting this option you will enforce Time Based Access to all Passwords in the List" />
                        <br />
                        <asp:CheckBox ID="HandshakeApprovalRequired" runat="server" /> Handshake Approval Mandatory&nbsp;<asp:Image ID="Image4" runat="server" ImageUrl="~/images/viewguide.png" ToolTip="By selecting this option you will enforce dual Handshake Approval as a requirement for granting all levels of access" />
                        <br />
                        <asp:CheckBox ID="PreventPasswordReuseCheckBox" runat="server" Checked="true" onclick="PreventPasswordReuseClicked();" /> Prevent Password reuse for the last
                        <asp:TextBox ID="PreventPasswordReuse" runat="server" Width="30px" MaxLength="255" Text="5" />
                        passwords
                        <br />
                        <asp:CheckBox ID="PreventDragDrop" runat="server" Checked="true" /> Prevent Non-Admin users from Dragging and Dropping this Password List&nbsp;<asp:Image ID="Image12" runat="server" ImageUrl="~/images/viewguide.png" ToolTip="Prevent Drag and Drop in the Navigation Tree on the left hand pane." />
                        <br />
                        <asp:CheckBox ID="PreventBadPasswordUse" runat="server" Checked="true" /> Prevent saving of Password records if a 'Bad' password is detected&nbsp;<asp:Image ID="Image11" runat="server" ImageUrl="~/images/viewguide.png" ToolTip="A list of Bad Passwords are maintained by the Security Administrators." />
                        <br />
                        <asp:CheckBox ID="ProvideAccessReason" runat="server" Checked="false" /> Users must first specify a reason why they need to view, edit or copy passwords
                        <br />
                        <asp:CheckBox ID="PreventExpiryDateModification" runat="server" Checked="false" /> Prevent Non-Admin users from manually changing values in Expiry Date fields
                        <br />
                        <asp:CheckBox ID="ExpiryDateResetOption" runat="server" Checked="false" onclick="ResetExpiryDateClicked();" /> Reset Expiry Date field to Current Date +
                        <asp:TextBox ID="ResetExpiryDate" runat="server" Width="30px" MaxLength="255" Text="0" /> Days when Password updated
                        <br />
                        <asp:CheckBox ID="AuthenticationPerSession" runat="server" /> Additional Authentication only required once per session&nbsp;<asp:Image ID="Image10" runat="server" ImageUrl="~/images/viewguide.png" ToolTip="If this option is not selected, the Additional Authentication is required every time the user wishes to access the Password List." />
                    </fieldset>
                    <fieldset>
                        <legend>Copy Settings <asp:Image ID="Image1" runat="server" ImageUrl="~/images/comment.png" ToolTip="Use these options to quicly create a new Password List &lt;br/&gt;based on a Template or existing Password List." /></legend>
                        <telerik:RadComboBox ID="CopyTemplate" runat="server" Skin="Windows7" Width="380px" AutoPostBack="true" CausesValidation="false">
                            <Items>
                                <telerik:RadComboBoxItem Text="- Copy Settings From Template -" Font-Italic="true" Value="0" />
                            </Items>
                        </telerik:RadComboBox>
                        <br /><br />
                        <telerik:RadComboBox ID="CopyPasswordList" runat="server" Skin="Windows7" Width="380px" AutoPostBack="true" CausesValidation="false">
                            <Items>
                                <telerik:RadComboBoxItem Text="- Copy Settings from Password List -" Font-Italic="true" Value="0" />
                            </Items>
                        </telerik:RadComboBox>
                    </fieldset>
                    <fieldset>
                        <legend>Copy Permissions <asp:Image ID="Image14" runat="server" ImageUrl="~/images/comment.png" ToolTip="Select which Password List or Password List Template you would like to apply the same permissions from." /></legend>
                        <telerik:RadComboBox ID="CopyPermissionsTemplate" runat="server" Skin="Windows7" Width="380px" AutoPostBack="true" CausesValidation="false">
                            <Items>
                                <telerik:RadComboBoxItem Text="- Copy Permissions from Template -" Font-Italic="true" Value="0" />
                            </Items>
                        </telerik:RadComboBox>
                        <br /><br />
                        <telerik:RadComboBox ID="CopyPermissionsPasswordList" runat="server" Skin="Windows7" Width="380px" AutoPostBack="true" CausesValidation="false">
                            <Items>
                                <telerik:RadComboBoxItem Text="- Copy Permissions from Password List -" Font-Italic="true" Value="0" />
                            </Items>
                        </telerik:RadComboBox>
                    </fieldset>
                </telerik:RadPageView>
                <telerik:RadPageView ID="CustomizeFieldsPage" runat="server">
                    <table><tr><td valign="top">Visible Fields:<br />
                    <telerik:RadListBox ID="RadListBox1" runat="server" CheckBoxes="true" Width="160px" Skin="Windows7" BorderStyle="None" BorderWidth="0px" OnClientItemChecked="onVisibleItemChecked">
                        <Items>
                            <telerik:RadListBoxItem Text="Title" Value="Title" Checked="true" Enabled="false" />
                            <telerik:RadListBoxItem Text="User Name" Value="UserName" />
                            <telerik:RadListBoxItem Text="Description" Value="Description" />
                            <telerik:RadListBoxItem Text="Generic Field 1" Value="GenericField1" />
                            <telerik:RadListBoxItem Text="Generic Field 2" Value="GenericField2" />
                            <telerik:RadListBoxItem Text="Generic Field 3" Value="GenericField3" />
                            <telerik:RadListBoxItem Text="Account Type" Value="AccountType" />
                            <telerik:RadListBoxItem Text="URL" Value="URL" />
                            <telerik:RadListBoxItem Text="Password" Value="Password" />
                            <telerik:RadListBoxItem Text="Password Strength" Value="PasswordStrength" />
                            <telerik:RadListBoxItem Text="Expiry Date" Value="ExpiryDate" />
                            <telerik:RadListBoxItem Text="Notes" Value="Notes" />
                        </Items>
                    </telerik:RadListBox>
                    </td><td valign="top">Required Fields:<br />
                    <telerik:RadListBox ID="RadListBox2" runat="server" CheckBoxes="true" Width="160px" Skin="Windows7" BorderStyle="None" BorderWidth="0px" OnClientItemChecked="onRequiredFieldsItemChecked">
                        <Items>
                            <telerik:RadListBoxItem Text="Title" Value="Title" Checked="false" Enabled="false" />
                            <telerik:RadListBoxItem Text="User Name" Value="UserName" />
                            <telerik:RadListBoxItem Text="Description" Value="Description" />
                            <telerik:RadListBoxItem Text="Generic Field 1" Value="GenericField1" />
                            <telerik:RadListBoxItem Text="Generic Field 2" Value="GenericField2" />
                            <telerik:RadListBoxItem Text="Generic Field 3" Value="GenericField3" />
                            <telerik:RadListBoxItem Text="Account Type" Value="AccountType" />
                            <telerik:RadListBoxItem Text="URL" Value="URL" />
                            <telerik:RadListBoxItem Text="Password" Value="Password" />
                            <telerik:RadListBoxItem Text="Expiry Date" Value="ExpiryDate" />
                            <telerik:RadListBoxItem Text="Notes" Value="Notes" />
                        </Items>
                    </telerik:RadListBox>
                    </td><td valign="top">
                            Generic Field 1:<br />
                            <asp:TextBox ID="GenericField1" runat="server" Width="165px" MaxLength="100" /><br />
                            Generic Field 2:<br />
                            <asp:TextBox ID="GenericField2" runat="server" Width="165px" MaxLength="100" /><br />
                            Generic Field 3:<br />
                            <asp:TextBox ID="GenericField3" runat="server" Width="165px" MaxLength="100" />
                    </td></tr></table>
                </telerik:RadPageView>
                <telerik:RadPageView ID="GuidePage" runat="server">
                    <telerik:RadEditor ID="RadEditor1" runat="server" Skin="Windows7" Height="480px" AutoResizeHeight="false" Width="715px" ToolsFile="~/App_Data/RadEditorToolbarBasic.xml" ToolbarMode="Floating" EnableResize="false" BorderStyle="None" StripFormattingOnPaste="MSWordRemoveAll" />
                </telerik:RadPageView>
            </telerik:RadMultiPage>
            </td></tr>
            <tr><td align="right">
                <div style="margin-top: 3px;">
                <asp:LinkButton ID="HelpButton" runat="server" CssClass="stLink" CausesValidation="false" OnClientClick="top.openMyRadWindow('/help/passwords/shared/addpasswordlist.aspx', '850', '630'); return false;">Help</asp:LinkButton>&nbsp;|&nbsp;
                <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink" CausesValidation="false">Cancel</asp:LinkButton>&nbsp;|&nbsp;
                <asp:LinkButton ID="SaveAddButton" runat="server" CssClass="stLink">Save &amp; Add Another</asp:LinkButton>&nbsp;|&nbsp;
                <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink">Save</asp:LinkButton>
                </div>
            </td></tr>
            </table>

        <!-- Beginning Hidden Fields -->
        <asp:TextBox ID="HiddenSelectedTreeNode" runat="server" style="display: none;" /> <!-- Used so we can store the selected tree node value from the page /navigation/passwords/aspx -->
        <!-- End Hidden Fields -->

        <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="PasswordList" Display="None" ErrorMessage="Password List is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator2" runat="server" ControlToValidate="Description" Display="None" ErrorMessage="Description is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator3" runat="server" ControlToValidate="Password" Display="None" Enabled="false" ErrorMessage="Password is a required field" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator1" runat="server" ControlToValidate="PreventPasswordReuse" Display="None" ValidationExpression="^[+]?[1-9]\d*\.?[0]*$" ErrorMessage="Please enter a positive integer value for the Prevent Password Reuse field" />
        <asp:RegularExpressionValidator ID="RegularExpressionValidator2" runat="server" ControlToValidate="ResetExpiryDate" Display="None" ValidationExpression="^[+]?[0-9]\d*\.?[0]*$" ErrorMessage="Please enter a positive integer value for the Reset Expiry Date field" />
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" Height="67px" ShowMessageBox="true" ShowSummary="false" />

        </div>
       </telerik:RadAjaxPanel>

        </div>
    </form>
</body>
</html>
