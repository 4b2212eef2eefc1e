<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="recyclebin.aspx.vb" Inherits="passwords_shared_recyclebin" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <script type="text/javascript" src="/App_JScript/jquery-1.4.4.min.js"></script>
    <title></title>
    <style type="text/css">
        .multiple { float: left; width: 14px; height: 14px; border: 1px solid #999; cursor: pointer; }
    </style>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script type="text/javascript">
        var PasswordListID = <%= HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID"), True) %>;
        function OpenAddEditPasswordWindow(url) { window.open(url, '_blank', 'width=800,height=650'); }
        // Row menu items that RadMenu1_ItemClick has no branch for open their page; Delete and Restore post back.
        // Item value: PasswordID¿Title¿PasswordList¿PasswordListID¿LinkID¿Username¿Description
        function onGridMenuClicked(sender, args) {
            var text = args.get_item().get_text(), v = args.get_item().get_value().split('¿');
            if (text.indexOf('View & Compare History of Changes') == 0) OpenAddEditPasswordWindow('viewhistory.aspx?PasswordID=' + v[0] + '&PasswordListID=' + v[3] + '&Permission=Recycle');
            else if (text == 'View Linked Passwords') OpenAddEditPasswordWindow('linkedpasswords.aspx?LinkID=' + encodeURIComponent(v[4]) + '&Title=' + encodeURIComponent(v[1]));
            else return;
            args.set_cancel(true);
        }
        function confirmEmptyRecycleBin() { return confirm('Are you sure you want to empty the Recycle Bin?'); }
        // A masked password is read by GetValueButton's postback, which then calls showHidePassword; a shown one is masked again.
        function initiateShowHidePassword(id, text) {
            var v = document.getElementById(id).getAttribute('hiddenValues');
            if (text != v.split('¿')[3]) { document.getElementById(id).innerHTML = v.split('¿')[3]; return; }
            document.getElementById('ObjectID').value = id;
            document.getElementById('PasswordID').value = v.split('¿')[0];
            document.getElementById('hiddenPasswordField').value = v;
            __doPostBack('GetValueButton', '');
        }
        // The viewing is audited by AddPasswordViewedEvent: a postback into a hidden frame, as the page's ajax request did.
        function showHidePassword() {
            document.getElementById(document.getElementById('ObjectID').value).textContent = document.getElementById('TheValue').value;
            var frame = document.createElement('iframe');
            frame.name = 'PasswordViewed'; frame.style.display = 'none'; document.body.appendChild(frame);
            theForm.target = frame.name; __doPostBack('PasswordViewedLink', ''); theForm.target = ''; theForm.__EVENTTARGET.value = '';
        }
        // Copy buttons: the id is the password as cs_lib.XOREncryption("9119", value) writes it (four hex digits a character,
        // each XOR the key's character). The copy is audited by AddAuditEvent (AddAuditLink's postback), which reads the
        // button's commandargument after its first field: Title¿Description¿PasswordID¿Username.
        document.addEventListener('click', function (e) {
            var div = e.target, value = '';
            if (div.className != 'multiple') return;
            for (var i = 0; i < div.id.length; i += 4) value += String.fromCharCode(parseInt(div.id.substr(i, 4), 16) ^ '9119'.charCodeAt(i / 4 % 4));
            navigator.clipboard.writeText(value).then(function () {
                document.getElementById('hiddenPasswordField').value = div.getAttribute('commandargument').replace(/^[^¿]*¿/, '');
                __doPostBack('AddAuditLink', '');
            });
        });
        function OpenGuideWindow() { window.open('viewguide.aspx?PasswordListID=' + PasswordListID, '_blank', 'width=715,height=500'); }
        function MM_openBrWindow(url) { window.open(url); }
    </script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" Skin="Windows7" />
    <telerik:RadFilter ID="RadFilter1" runat="server" FilterContainerID="RadGrid1" Visible="false" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
        <AjaxSettings>
            <telerik:AjaxSetting AjaxControlID="RadGrid1">
                <UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid1" /></UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="AddAuditLink">
                <UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadGrid1" /></UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="PasswordViewedLink">
                <UpdatedControls><telerik:AjaxUpdatedControl ControlID="PasswordViewedLink" /></UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="GridActionsComboBox">
                <UpdatedControls><telerik:AjaxUpdatedControl ControlID="MainPanel" /></UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="SearchButton">
                <UpdatedControls><telerik:AjaxUpdatedControl ControlID="SearchButton" /><telerik:AjaxUpdatedControl ControlID="RadGrid1" /></UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="RadComboBox1">
                <UpdatedControls><telerik:AjaxUpdatedControl ControlID="RadComboBox1" /><telerik:AjaxUpdatedControl ControlID="RadGrid1" /></UpdatedControls>
            </telerik:AjaxSetting>
        </AjaxSettings>
    </telerik:RadAjaxManager>

    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
                        <telerik:RadComboBox ID="RadComboBox1" runat="server" Width="360px" Filter="Contains" Skin="Windows7" AutoPostBack="true" ShowDropDownOnTextboxClick="false" OpenDropDownOnLoad="false" ShowToggleImage="false" ShowWhileLoading="false" TabIndex="0" />
                        <asp:ImageButton ID="SearchButton" runat="server" BorderStyle="None" BorderWidth="0px" ImageUrl="~/images/search.gif" ToolTip="Click to search for one or more Passwords" CssClass="searchButton" /> 
                        <br />
                        <br />
                        
                        <!-- Beginning of Passwords Grid -->

                        <telerik:RadCodeBlock ID="RadCodeBlock2" runat="server">
                        <h3 class="passwordList" style="padding-bottom: 2px;">Recycle Bin - <%= HttpUtility.HtmlEncode(CStr(Session("PasswordList"))) %>&nbsp;<asp:Image ID="ViewGuideImage" runat="server" ImageUrl="~/images/viewguide.png" ToolTip="" onmouseover="OpenGuideWindow();" style="cursor: wait;" /></h3>
                        </telerik:RadCodeBlock>

                        <telerik:RadGrid ID="RadGrid1" runat="server" AllowPaging="true" AllowSorting="true" Skin="Windows7" AutoGenerateColumns="false" PageSize="10" ShowStatusBar="true" EnableLinqExpressions="false">
                            <MasterTableView DataKeyNames="PasswordID,Title,History,LinkID,Description,Username" ClientDataKeyNames="PasswordID,Title,History,LinkID,Description,Username">
                                <PagerStyle Mode="NextPrev" />
                                <Columns>
                                    <telerik:GridTemplateColumn DataField="PasswordID" UniqueName="PasswordID" SortExpression="PasswordID" HeaderText="PasswordID" DataType="System.Int32" Visible="false">
                                        <ItemTemplate><%# Eval("PasswordID") %></ItemTemplate>
                                    </telerik:GridTemplateColumn>
                                    <telerik:GridTemplateColumn UniqueName="ActionsColumn" HeaderText="Actions" AllowFiltering="false">
                                        <ItemTemplate>
                                            <telerik:RadMenu ID="RadMenu1" runat="server" EnableEmbeddedSkins="false" Skin="Action" style="padding-left: 15px;" OnClientItemClicking="onGridMenuClicked" ClickToOpen="true" OnItemClick="RadMenu1_ItemClick">
                                                <Items>
                                                    <telerik:RadMenuItem PostBack="false" ImageUrl="~/images/action2.png" Value="RootMenu">
                                                        <Items>
                                                            <telerik:RadMenuItem Text="View &amp; Compare History of Changes" ImageUrl="~/images/clock.png" />
                                                            <telerik:RadMenuItem Text="View Linked Passwords" ImageUrl="~/images/link.png" Visible="false" />
                                                            <telerik:RadMenuItem Text="Delete" ImageUrl="~/images/delete.gif" />
                                                            <telerik:RadMenuItem Text="Restore" ImageUrl="~/images/restore.png" />
                                                        </Items>
                                                    </telerik:RadMenuItem>
                                                </Items>
                                            </telerik:RadMenu>
                                        </ItemTemplate>
                                    </telerik:GridTemplateColumn>
                                    <telerik:GridTemplateColumn DataField="Title" UniqueName="Title" SortExpression="Title" HeaderText="Title" DataType="System.String" AutoPostBackOnFilter="true">
                                        <ItemTemplate>
                                        <asp:LinkButton ID="LinkButton1" runat="server" CommandName="ViewPassword" CommandArgument='<%# String.Format("{0}", Eval("PasswordID")) %>'><%# HttpUtility.HtmlEncode(CStr(Eval("Title"))) %></asp:LinkButton>
                                        <asp:Image ID="NotesImage" runat="server" BorderWidth="0px" style="vertical-align: middle;" ImageUrl='<%# IIf(Eval("Notes").ToString() = "", "~/images/spacer.gif", "~/images/comment.png") %>' Visible='<%# CBool(IIf(Eval("Notes").ToString() = "" Or Session("Notes_Visible") = "False", "false", "true")) %>' />
                                        <telerik:RadToolTip ID="RadToolTip1" runat="server" TargetControlID="NotesImage" RelativeTo="Element" Position="BottomCenter" Skin="Windows7" AutoCloseDelay="60000"><%# Eval("Notes").ToString() %></telerik:RadToolTip>
                                        <asp:ImageButton ID="LinkedPasswordButton" runat="server" BorderWidth="0px" AlternateText="This password record is linked to another Password List" style="vertical-align: text-top;" ImageUrl='<%# IIf(Eval("LinkID").ToString() = "", "~/images/spacer.gif", "~/images/link.png") %>' Visible='<%# CBool(IIf(Eval("LinkID").ToString() = "", "false", "true")) %>' />
                                        </ItemTemplate>
                                    </telerik:GridTemplateColumn>
                                    <telerik:GridTemplateColumn UniqueName="UserName" DataField="UserName" SortExpression="UserName" HeaderText="User Name" AutoPostBackOnFilter="true">
                                        <ItemTemplate><%# IIf(Eval("UserName").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("UserName").ToString())) %></ItemTemplate>
                                    </telerik:GridTemplateColumn>
                                    <telerik:GridTemplateColumn DataField="Description" UniqueName="Description" SortExpression="Description" HeaderText="Description" DataType="System.String" AutoPostBackOnFilter="true">
                                        <ItemTemplate><%# IIf(Eval("Description").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("Description").ToString())) %></ItemTemplate>
                                    </telerik:GridTemplateColumn>
                                    <telerik:GridTemplateColumn DataField="GenericField1" UniqueName="GenericField1" SortExpression="GenericField1" HeaderText="Field 1" DataType="System.String" AutoPostBackOnFilter="true">
                                        <ItemTemplate><%# IIf(Eval("GenericField1").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField1").ToString())) %></ItemTemplate>
                                    </telerik:GridTemplateColumn>
                                    <telerik:GridTemplateColumn DataField="GenericField2" UniqueName="GenericField2" SortExpression="GenericField2" HeaderText="Field 2" DataType="System.String" AutoPostBackOnFilter="true">
                                        <ItemTemplate><%# IIf(Eval("GenericField2").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField2").ToString())) %></ItemTemplate>
                                    </telerik:GridTemplateColumn>
                                    <telerik:GridTemplateColumn DataField="GenericField3" UniqueName="GenericField3" SortExpression="GenericField3" HeaderText="Field 3" DataType="System.String" AutoPostBackOnFilter="true">
                                        <ItemTemplate><%# IIf(Eval("GenericField3").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField3").ToString())) %></ItemTemplate>
                                    </telerik:GridTemplateColumn>
                                    <telerik:GridTemplateColumn DataField="AccountType" UniqueName="AccountType" SortExpression="AccountType" HeaderText="Account Type" DataType="System.String" AutoPostBackOnFilter="true" AllowFiltering="false">
                                        <ItemTemplate><asp:Image ID="AccountTypeImage" runat="server" BorderWidth="0px" style="vertical-align: text-top;" ImageUrl='<%# IIf(Eval("ImageFileName").ToString() = "", "~/images/spacer.gif", "~/images/LookupImages/" & Eval("ImageFileName").ToString()) %>' title='<%# Eval("AccountType").ToString() %>' /></ItemTemplate>
                                    </telerik:GridTemplateColumn>
                                    <telerik:GridTemplateColumn UniqueName="URLColumn" DataField="URL" SortExpression="URL" HeaderText="URL" AutoPostBackOnFilter="true">
                                        <ItemTemplate><a href="javascript: MM_openBrWindow('<%# HttpUtility.HtmlEncode(Uri.EscapeDataString(HttpUtility.JavaScriptStringEncode(Convert.ToString(Eval("URL"))))) %>');" onmouseover="status=''; return true;"><%# IIf(Eval("URL").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("URL").ToString())) %></a></ItemTemplate>
                                    </telerik:GridTemplateColumn>
                                    <telerik:GridTemplateColumn HeaderText="Password" UniqueName="Password" DataField="Password" AllowFiltering="false" AutoPostBackOnFilter="true">
                                        <ItemTemplate>
                                            <div style="width: 100%;">
                                                <asp:LinkButton ID="MaskedPasswordButton" runat="server" CssClass="wordwrap" ToolTip="Click to Show or Hide Password" OnClientClick="initiateShowHidePassword(this.id, this.innerHTML); return false;" style="margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;" hiddenValues='<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), Eval("Title"), "", MaskPassword(CStr(Eval("Password"))), GetPasswordStrengthText2(Eval("Password").ToString()), HttpUtility.HtmlEncode(Eval("Username").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())) %>'><%# MaskPassword(CStr(Eval("Password"))) %></asp:LinkButton>
                                                <div id="d_clip_container">
                                                    <div class="multiple" id="<%# cs_lib.XOREncryption("9119", CStr(Eval("Password"))) %>" commandargument="<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "Password", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Username").ToString())) %>" title="Copy password to clipboard"></div>
                                                </div>
                                            </div>
                                        </ItemTemplate>
                                    </telerik:GridTemplateColumn>
                                    <telerik:GridTemplateColumn HeaderText="Password Strength" UniqueName="PasswordStrength" AllowFiltering="false">
                                        <ItemTemplate><asp:Image ID="PasswordStrengthImage" runat="server" BorderWidth="0px" style="vertical-align: middle;" ImageUrl='<%# GetPasswordStrengthImage(Eval("Password").ToString()) %>' AlternateText='<%# GetPasswordStrengthText(Eval("Password").ToString()) %>' /></ItemTemplate>
                                    </telerik:GridTemplateColumn>
                                    <telerik:GridDateTimeColumn DataField="ExpiryDate" HeaderText="Expiry Date" SortExpression="ExpiryDate" UniqueName="ExpiryDate" DataType="System.DateTime" ItemStyle-Width="130px" HeaderStyle-Width="130px" FilterControlWidth="100px" AllowFiltering="true" />
                                </Columns>
                            </MasterTableView>
                        </telerik:RadGrid>
                        <div id="ActionsToolbar" runat="server" style="margin-top: 8px;">
                            <div id="ModifyActions" runat="server" style="display:inline;">
                                <asp:LinkButton ID="ReturnPasswordsButton" runat="server" CssClass="stLink" CausesValidation="false">Return to Passwords</asp:LinkButton>&nbsp;|&nbsp;
                                <asp:LinkButton ID="EmptyRecycleBinButton" runat="server" CssClass="stLink" CausesValidation="false" OnClientClick="return confirmEmptyRecycleBin();">Empty Recycle Bin</asp:LinkButton>&nbsp;|&nbsp;
                            </div>
                            <div id="GridActions" runat="server" style="display:inline;">
                                <telerik:RadComboBox ID="GridActionsComboBox" runat="server" Skin="Windows7" Width="150px" OnClientSelectedIndexChanging="GridActionsIndexChanging" AutoPostBack="true">
                                    <Items>
                                        <telerik:RadComboBoxItem Text="Grid Layout Actions..." Font-Italic="true" />
                                        <telerik:RadComboBoxItem Text="" IsSeparator="true" />
                                        <telerik:RadComboBoxItem Text="Save Grid Layout" Value="Save" ImageUrl="/images/savegridlayout.png" />
                                        <telerik:RadComboBoxItem Text="Reset to 10 Records" Value="10" ImageUrl="/images/records_10.png" />
                                        <telerik:RadComboBoxItem Text="Reset to 15 Records" Value="15" ImageUrl="/images/records_15.png" />
                                        <telerik:RadComboBoxItem Text="Reset to 20 Records" Value="20" ImageUrl="/images/records_20.png" />
                                        <telerik:RadComboBoxItem Text="Reset to All Records" Value="0" ImageUrl="/images/records_25.png" />
                                    </Items>
                                </telerik:RadComboBox>
                            </div>
                            &nbsp;
                        </div>
        </telerik:RadAjaxPanel>
         <!-- Beginning Hidden Fields -->

        <asp:CheckBox ID="UserName_Visible" runat="server" Visible="false" />
        <asp:CheckBox ID="Description_Visible" runat="server" Visible="false" />
        <asp:CheckBox ID="GenericField1_Visible" runat="server" Visible="false" />
        <asp:CheckBox ID="GenericField2_Visible" runat="server" Visible="false" />
        <asp:CheckBox ID="GenericField3_Visible" runat="server" Visible="false" />
        <asp:CheckBox ID="AccountType_Visible" runat="server" Visible="false" />
        <asp:CheckBox ID="URL_Visible" runat="server" Visible="false" />
        <asp:CheckBox ID="Password_Visible" runat="server" Visible="false" />
        <asp:CheckBox ID="PasswordStrength_Visible" runat="server" Visible="false" />
        <asp:CheckBox ID="ExpiryDate_Visible" runat="server" Visible="false" />
        <asp:CheckBox ID="Notes_Visible" runat="server" Visible="false" />
        <asp:TextBox ID="GenericField1_Label" runat="server" Text="GenericField1" Visible="false" />
        <asp:TextBox ID="GenericField2_Label" runat="server" Text="GenericField2" Visible="false" />
        <asp:TextBox ID="GenericField3_Label" runat="server" Text="GenericField3" Visible="false" />
        <asp:TextBox ID="TheValue" runat="server" style="display: none;" />
        <asp:TextBox ID="ObjectID" runat="server" style="display: none;" />
        <asp:TextBox ID="ObjectValue" runat="server" style="display: none;" />
        <asp:TextBox ID="PasswordID" runat="server" style="display: none;" />
        <asp:CheckBox ID="PG_IncludeAlphaSpecial" runat="server" Text="" Visible="false" />
        <asp:CheckBox ID="PG_IncludeWordPhrases" runat="server" Text="" Visible="false" />
        <asp:TextBox ID="MinLength" runat="server" Width="50px" Visible="false" />
        <asp:TextBox ID="MaxLength" runat="server" Width="50px" Visible="false" />
        <asp:CheckBox ID="LowerCaseChars" runat="server" Text="Lower-case" Visible="false" />
        <asp:CheckBox ID="UpperCaseChars" runat="server" Text="Upper-case" Visible="false" />
        <asp:CheckBox ID="NumberChars" runat="server" Text="Numbers" Visible="false" />
        <asp:CheckBox ID="IncludeHigherAlphaRatio" runat="server" Visible="false" />
        <asp:CheckBox ID="IncludeAmbiguousChars" runat="server" Visible="false" />
        <asp:CheckBox ID="IncludeSpecialChars" runat="server" Visible="false" />
        <asp:TextBox ID="SpecialChars" runat="server" Width="250px" Visible="false" />
        <asp:CheckBox ID="IncludeBrackets" runat="server" Visible="false" />
        <asp:TextBox ID="BracketChars" runat="server" Width="250px" Visible="false" />
        <asp:TextBox ID="PG_NumberOfWords" runat="server" Width="250px" Visible="false" />
        <asp:TextBox ID="PG_MaximumWordLength" runat="server" Width="250px" Visible="false" />
        <asp:TextBox ID="PG_PrefixAppendWords" runat="server" Width="250px" Visible="false" />
        <asp:TextBox ID="PG_SeparateWordsWith" runat="server" Width="250px" Visible="false" />
        <input id="hiddenPasswordField" runat="server" type="hidden" />
        <input id="hiddenDocumentProperties" runat="server" type="hidden" />
        <asp:LinkButton ID="GetValueButton" runat="server" CssClass="stLink" CausesValidation="false" style="display: none;" />
        <a id="PasswordViewedLink" runat="server" href="#" onserverclick="AddPasswordViewedEvent"></a>
        <a id="AddAuditLink" runat="server" href="#" onserverclick="AddAuditEvent"></a>
        <div id="PopUpMessage" runat="server" class="popupmessage"></div>
    </div>
    </form>
</body>
</html>
