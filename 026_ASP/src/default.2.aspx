<%@ Page Title="" Language="vb" AutoEventWireup="false" MasterPageFile="~/masterpages/App.master" CodeBehind="default.aspx.vb" Inherits="passwords_shared_default" %>
<%@ Register src="~/usercontrols/NavigationTree.ascx" tagname="NavigationTree" tagprefix="uc1" %>
<%@ Register src="~/usercontrols/Search.ascx" tagname="Search" tagprefix="uc2" %>
<%@ Register src="~/usercontrols/GridMenu.ascx" tagname="GridMenu" tagprefix="uc3" %>
<%@ Register src="~/usercontrols/GridPreview.ascx" tagname="GridPreview" tagprefix="uc3" %>
<%@ Register src="~/usercontrols/LookupSelect.ascx" tagname="LookupSelect" tagprefix="uc4" %>
<%@ Register src="~/usercontrols/AuditAccess.ascx" tagname="AuditAccess" tagprefix="uc5" %>
<%@ Register src="~/usercontrols/CustomEditBox.ascx" tagname="CustomEditBox" tagprefix="uc0" %>

<asp:Content ID="Content1" ContentPlaceHolderID="MainContentPlaceHolder" Runat="Server">

    <script type="text/javascript" src="/js/MM_functions.js"></script>
    <script type="text/javascript" src="/js/MM_controls.js"></script>
    <script type="text/javascript" src="/js/MM_grid_functions.js"></script>
    <script language="javascript" src="/js/image_scrollbar.js"></script>
    <link rel="stylesheet" type="text/css" media="all" href="/css/image_scroller.css" />
    <link rel="stylesheet" type="text/css" media="all" href="/css/passwords.css" />
    <script language=javascript type="text/javascript">

        // ==============================================================================
        //
        // The following block is use specifically to enable the jackbox windows
        //
        // ==============================================================================

        MM_activeX_favoriteLinks_types = new Array("all","0")//browse,edit,account access,links,default mode

        var newWinArray = new Array();
        var gotoCancel = false;


        $(document).ready(function () {

            // Check for link passed via URL and bypass readonly if necessary
            checkLinkData('<%= HttpUtility.JavaScriptStringEncode(Request.RawUrl) %>');

            // Replace layout if necessary
            MM_useSetting("LayoutPrefs", "passwords");

            // Initialize the page elements
            MM_initializePage();

            $find("masterPage_" + 'ctl00' + "_" + 'body_LaunchPasswordsPDFExport').add_clientShowing(function (sender, e) {
                popupCode = SHARED_PASSWORDS_POPUPCODE;

                MM_fireEvent('pw', 5); // response export
            });

            $find("masterPage_" + 'ctl00' + "_" + 'body_LaunchAuditAccess').add_clientShowing(function (sender, e) {
                popupCode = SHARED_PASSWORDS_POPUPCODE;

                MM_fireEvent('au', 5); // launch audit access
            });

            refreshFunctions();
            grid_afterSorting(refreshFunctions);

            // Handle CRUD status messages
            checkCrudStatus();
        });
 
        function theme_clientFormatBrowseActionsPopup() {
            // Apply custom DIV to outer form and add search classes
            var row = gridPasswords.get_masterTableView().get_selectedItems()[0];
            var itemIDValue = gridPasswords.get_masterTableView().getCellByColumnUniqueName(row, "PasswordID").innerHTML;
            var itemDescriptionValue = gridPasswords.get_masterTableView().getCellByColumnUniqueName(row, "PasswordDescriptionColumn").getElementsByTagName("A")[0].innerHTML;
            var description = gridPasswords.get_masterTableView().getCellByColumnUniqueName(row, "Description").innerHTML;

            if (description == "&nbsp;") {
                description = " ";
            }

            RadWindowManager1.getWindowByName("PasswordsPopupLink").set_title("<I>Password</I>&nbsp;&nbsp;<B>" + itemDescriptionValue + "</B>  - " + description);


            return Array(key('ak'), key('aa'), key('al'), key('ca'),
                key('cn'), key('dl'), key('vr'), key('vk'), key('hi'), key('hr'), key('pw'));
        }

        function theme_clientContextMenuShowing(sender, eventArgs) {
            // get the mouse position
            if (eventArgs == null) return false
            var coreEvent = eventArgs.get_domEvent();

            RadContextMenu1.findItemByText("Hide").set_visible(true);

            var access = theme_clientContextShouldShow(eventArgs);

            for (i = 0; i != RadContextMenu1.get_items().get_count(); i++) {
                if (access[RadContextMenu1.get_items().getItem(i).get_value()] > 0) {
                    RadContextMenu1.get_items().getItem(i).set_visible(true);
                }
                else {
                    RadContextMenu1.get_items().getItem(i).set_visible(false);
                }
            }
        }

        function theme_clientGridCreated(gridName, gridObj) {
            if ('<%= HttpUtility.JavaScriptStringEncode(Request.QueryString("CRUDID")) %>' != '') {
                theme_clientFireEvent('dr', 5);
                history.go(-1)
            }
        }

        function postNavigationTree(theCategoryID, theGroupID, theFolderID) {
            refreshFoldersStatusHash("categoryid", theCategoryID);

            window.document.location.href = "default.aspx?cid=" + theCategoryID + "&fid=" + theFolderID;
        }

        function searchPostControlCode(theTerms, theObjects, theFields) {
            var myValues = new Array();

            myValues[searchPostControlCode.arguments.length] = 0;

            window.document.location.href = "default.aspx?&search=" + theTerms;
        }

        function theme_clientFunctionFireEvent(keyEvent, eventTarget, eventArgument) {
            var checkNow;

            if (keyEvent == "addg") {
                MM_findObj("txtGroupName").value = "";

                if (MM_findObj("CategoryID").value == "") {
                    alert("Category must first be expanded or a category added before a group can be added.");
                    MM_findObj("NavPanel").collapsed == true;
                    refreshPage();
                    MM_toggleLeftTabPanel(true, false);

                    return false;
                }
            }
            else if (keyEvent == "addf") {
                MM_findObj("txtFolderName").value = "";

                if (MM_findObj("GroupID").value == "") {
                    alert("Group must first be expanded or a group added before a folder can be added.");
                    MM_findObj("NavPanel").collapsed == true;
                    MM_findObj("NavPanel2").collapsed == false;
                    refreshPage();
                    MM_toggleLeftTabPanel(true, false);

                    return false;
                }
            }
            else if (keyEvent == "hi") {
                return false;
            }

            return true;
        }

        var serverRowIndex = "0";
        var serverSelectedItemID = "";
        var serverSelectedColumn = "PasswordDescription";

        function onAreaSelected(selectedArea) {
            clearLookupFromURL();

            refreshFoldersStatusHash("folderid", selectedArea.getAttribute('fi'));

            window.document.location.href = "default.aspx?cid=" + selectedArea.getAttribute('ci') + "&gid=" + selectedArea.getAttribute('gi') + "&fid=" + selectedArea.getAttribute('fi');
        }

        function onFolderEdited(selectedArea) {
            refreshFoldersStatusHash("folderid", selectedArea.getAttribute('fi'));

            MM_setCurrentFolder(selectedArea.getAttribute('ci') + '_' + selectedArea.getAttribute('gi') + '_' + selectedArea.getAttribute('fi'), true)
            MM_refreshFramework(true, true);
        }

        function refreshFunctions() {
            $(function () {
                window.document.title = "<%= strCustomTitle %> " + ((strCurrentFolder != "") ? " " + strServerFolderDescription : "");

                $(".GridPreview_Table").popup({ placement: 'leftBottom', effect: 'slide', speed: 500 });
            });
        }

        function navigate(targetFrameName) {
            // Work with a copy of active function keys in a URL safe format
            var activeFunctionKeys = new Array();

            for (var i = 0; i < MM_activeXFunctionKeys.length; i++) {
                activeFunctionKeys.push(base64UrlSafeEncode(MM_activeXFunctionKeys[i]));
            }

            if ((targetFrameName != "") ? MM_callJScriptJAContent(targetFrameName, "", activeFunctionKeys.join()) : MM_PostButton(activeFunctionKeys.join())) {
                if (targetFrameName == ('ma' + 'in')) {
                    return true;
                } else {
                    return false;
                }
            }

            return true;
        }

        function launchDeletePopup(strCallingScript, targetFrameName) {
            if (targetFrameName == "edit") {
                alert("The DeleteConfirm URL is disabled.  Calling this URL directly seems to freeze the screen when the page is held open.");
            }

            if (strCallingScript.indexOf("askconfirm") != -1) {
                window.document.body.removeChild(newWinArray[parseInt(window.showModalDialogRetVal)]);  // remove JA call
            }
        }

        function goPage(selectedPage) {
            clearLookupFromURL();

            window.document.location.href = "default.aspx?setindex=1&cid=" + MM_getSelectedIDsider('generici2_0') + "&gid=" + MM_getSelectedIDsider('generici2_1') + "&fid=" + MM_getSelectedIDsider('generici2_2')
        }

        function clearLookupFromURL() {
            window.history.replaceState({}, document.title, window.document.location.pathname + window.document.location.search.replace(/(&)?LookupWhere=[^&]*/g, ""));
            window.document.location.href.replace(/(&)?LookupWhere=[^&]*/g, "");
        }

        function refreshRightTabs() {
            MM_fireSearchEvent(null, null, '', '', true, true);
        }

        // ==============================================================================
        //
        // The following block is not used for the to-be-completed jackbox windows
        //
        // ==============================================================================

        function MM_tab3_btn_onclick(webtab) {
            // Step #1 - submit the folder to the Master Passwords Screen
            if ((webtab == null) || (webtab == "")) {
                if (comingSoonForm.chAlert.checked = true) {
                    comingSoonCheckbox = comingSoonForm.chAlert.value;
                }
                document.comingSoonForm.btnSubmit.click();
            }
            else {
                if (webtab == "browse") {
                    // only reload if the current tab is not experience
                    if (MM_webtab != webtab) {
                        MM_Button1_OpenWin();
                    }
                }
                else {
                    MM_Mail_OpenWin();
                }
            }
        }

        function MM_emergency_btn_onclick() {
            <%= App_CC %>
        }

    </script>

    <!-- Grid Refresh Start-->
    <telerik:RadWindowManager ID="RadWindowManager2" runat="server">
    </telerik:RadWindowManager>
    <asp:TextBox ID="txtGridEventData" runat="server" Style="display: none"></asp:TextBox>
    <asp:Button ID="btnPostbackData" runat="server" Style="display: none" />
    <!-- Grid Refresh End-->
    <uc5:AuditAccess ID="AuditAccess" runat="server" InstructionText="Enter a password below to gain access to the details for the password you selected."/>
    <input type="hidden" id="hid_GridID" name="hid_GridID" runat="server" value="" />
    <input type="hidden" id="hid_Selected" name="hid_Selected" runat="server" value="" />
    <uc4:LookupSelect ID="LookupSelect" runat="server" GridID="gridPasswords" />

    <div id="GridOuterDiv" style="overflow-y: visible; overflow-x: visible;">
        <table border="0" cellspacing="0" cellpadding="0" width="100%">
            <tbody>
                <tr>
                    <td colspan="5">
                        <div style="float: left; width: 100%; clear: both;">
                            <div class="ModuleTitle" id="GridTitleBar" <%= App_Script %> style="cursor: default; float: left; width: 100%; overflow: hidden; padding: 0px 0px 0px 0px;">
                                <table border="0" cellspacing="0" cellpadding="0" width="100%">
                                    <tr>
                                        <td style="padding: 1px 0px 0px 0px; font-size: 20px;">
                                            <div style="float: left; padding-left: 5px; cursor: pointer;" onclick="MM_launchWindow('search', null, '', '', true, false);">
                                                <asp:Label ID="ModuleHeadingLabel" runat="server" Text="All Passwords"></asp:Label>
                                            </div>
                                            <div id="SearchStatus" class="ModuleNormal" style="float: left; padding-left: 5px; padding-top: 2px; font-size: 14px; font-weight: bold;">
                                            </div>
                                            <div class="ModuleSubTitle" style="float: left; padding-left: 5px; padding-top: 3px;">
                                            </div>
                                        </td>
                                        <td align="right">
                                            <div style="float: right; padding-top: 0px; padding-right: 0px;">
                                                <uc3:GridMenu ID="GridMenu" runat="server" DataObject="Passwords" PasswordDefaultsCode="ps" GridID="gridPasswords" DeleteButtonControl="Passwords.Delete_Password_v2.ascx" ScheduleAccessControl="Scheduler.WelnorenScheduler.ascx" AuditAccessControl="Audit.PasswordAccessSummary.ascx" EmailButtonControl="Email.PasswordEmail.ascx" ExportButtonControl="Export.PasswordExport.ascx" PdfExportProcessingScript="Passwords.PdfExport.ascx" LinkButtonControl="Links.PasswordLinks.ascx" ReportButtonControl="Reports.System_Generated.ascx" />
                                            </div>
                                        </td>
                                    </tr>
                                </table>
                            </div>
                        </div>
                    </td>
                </tr>
                <tr style="margin-bottom: 5px">
                    <td class="divRadGrid" style="padding-top: 7px; padding-bottom: 10px" colspan="5">
                        <telerik:RadGrid AllowAutomaticUpdates="True" AllowFilteringByColumn="True" AllowSorting="True"
                            AllowMultiRowSelection="False" AllowPaging="True" AutoGenerateColumns="False"
                            CellSpacing="0" EnableLinqExpressions="False" ID="gridPasswords"
                            runat="server" Skin="Default">
                            <GroupingSettings CollapseAllTooltip="Collapse all groups" />
                            <ClientSettings ReorderColumnsOnClient="True" EnableRowHoverStyle="True" AllowKeyboardNavigation="True" EnablePostBackOnRowClick="True" EnableAlternatingItems="False">
                                <Selecting AllowRowSelect="True" />
                                <Scrolling AllowScroll="True" ScrollHeight="376px" UseStaticHeaders="True" />
                                <ClientEvents OnRowClick="MM_rowClickHandler" />
                            </ClientSettings>
                            <PagerStyle Mode="NextPrevAndNumeric" AlwaysVisible="True" />
                            <MasterTableView ClientDataKeyNames="PasswordID,IsMyPassword" DataKeyNames="SecureID" TableLayout="Fixed" CommandItemDisplay="None">
                                <ColumnGroups>
                                    <telerik:GridColumnGroup Name="Group1" HeaderText="Generic Information" HeaderStyle-HorizontalAlign="Center" />
                                </ColumnGroups>
                                <NoRecordsTemplate>
                                    <div style="width: 100%; text-align: center">
                                        There are no passwords in this folder.
                                    </div>
                                </NoRecordsTemplate>
                                <Columns>
                                    <telerik:GridBoundColumn DataField="PasswordID" FilterControlAltText="Filter PasswordID column" HeaderText="PasswordID" UniqueName="PasswordID" ReadOnly="True" SortExpression="PasswordID" ShowFilterIcon="False" Visible="False" >
<HeaderStyle HorizontalAlign="Left" />

<ItemStyle HorizontalAlign="Left" />
</telerik:GridBoundColumn>
                                    <telerik:GridTemplateColumn>
                                        <ItemTemplate>
                                            <uc3:GridPreview runat="server" MenuSchema="Passwords.PasswordPreview.ascx" ID="GridPreview3" />
                                        </ItemTemplate>
                                    </telerik:GridTemplateColumn>
                                    <telerik:GridTemplateColumn UniqueName="PasswordDescriptionColumn" DataField="PasswordDescription" HeaderText="Password Description" SortExpression="PasswordDescription" AutoPostBackOnFilter="true">
                                        <FilterTemplate>
                                            <asp:TextBox ID="FilterPasswordDescription" runat="server" Text='<%#(CType(Container, GridItem)).OwnerTableView.GetColumn("PasswordDescriptionColumn").CurrentFilterValue%>' OnTextChanged="RadGrid_FilterChanged" Width="90%" />
                                        </FilterTemplate>
                                        <ItemTemplate>
                                            <a href="javascript:MM_openBrWindow('/passwords/preview.aspx?viewtype=popup&passwordid=<%#DataBinder.Eval(DirectCast(Container, GridItem).DataItem, "PasswordID")%>','passwords');"
                                                class="GridHyperlink" onmouseover="status=''; return true;"
                                                style="display: <%#IIf(DataBinder.Eval(DirectCast(Container, GridItem).DataItem, "IsReadOnly").ToString() = "True" Or DataBinder.Eval(DirectCast(Container, GridItem).DataItem, "IsMyPassword").ToString() = "True", "block", "none")%>">
                                                <%# HttpUtility.HtmlEncode(DataBinder.Eval(DirectCast(Container, GridItem).DataItem, "PasswordDescription"))%>
                                            </a>
                                            <asp:Label ID="Label1" runat="server" CssClass="HardLink" Style="display: <%#IIf(DataBinder.Eval(DirectCast(Container, GridItem).DataItem, "IsMyPassword").ToString() = "True", "block", "none")%>"
                                                OnClick='<%# If(DataBinder.Eval(DirectCast(Container, GridItem).DataItem, "IsMyPassword").ToString() = "True", "MM_togglePasswordsDIV(" + ctr0.Text + ", " + GridIndex2.Text + "); MM_toggleActiveMenuItemDIV(" + ctr0.Text + ", " + GridIndex2.Text + ");", true) %>'
                                                Text='<%#HttpUtility.HtmlEncode(DataBinder.Eval(DirectCast(Container, GridItem).DataItem, "PasswordDescription"))%>'
                                                Visible='<%#IIf(DataBinder.Eval(DirectCast(Container, GridItem).DataItem, "IsMyPassword").ToString() = "True", "True", "False")%>'> </asp:Label>
                                            <asp:Label ID="Label2" runat="server" CssClass="HardLink" Style="display: <%#IIf(DataBinder.Eval(DirectCast(Container, GridItem).DataItem, "IsReadOnly").ToString() = "True", "block", "none")%>"
                                                OnClick='<%# If(DataBinder.Eval(DirectCast(Container, GridItem).DataItem, "IsReadOnly").ToString() = "True", "MM_toggleJacketDIV(); MM_toggleCategoriesDIV(" + ctr0.Text + ", " + GridIndex2.Text + "," + GridIndex3.Text + "); MM_toggleActiveMenuItemDIV(" + ctr0.Text + ", " + GridIndex2.Text + ");", "") %>'
                                                Text='<%#HttpUtility.HtmlEncode(DataBinder.Eval(DirectCast(Container, GridItem).DataItem, "PasswordDescription")) %>'
                                                Visible='<%#IIf(DataBinder.Eval(DirectCast(Container, GridItem).DataItem, "IsReadOnly").ToString() = "True", "True", "False")%>'> </asp:Label>
                                        </ItemTemplate>
                                        <EditItemTemplate>
                                            <uc0:CustomEditBox ID="PasswordDescriptionEditBox" runat="server" InputType="text"
                                                InputTitle="Password Description" InputBlurb="The name of the password"
                                                InputInstructions="Required. Enter a unique designator for the password. Once saved, the password name cannot be modified."
                                                LabelWidth="132px" FieldWidth="388px" is_Required="1" db_Column="PasswordDescription"
                                                ForeColor="MaroonInput" InputText='<%#Bind("PasswordDescription") %>' CSSClass="InputText"
                                                ValidationGroup="EditPortfolio" />
                                        </EditItemTemplate>
                                        <HeaderStyle HorizontalAlign="Left" />
                                        <ItemStyle HorizontalAlign="Left" />
                                    </telerik:GridTemplateColumn>
                                    <telerik:GridTemplateColumn UniqueName="FirmColumn" DataField="Firm" SortExpression="Firm"
                                         HeaderText="Firm Preview" FilterControlWidth="90%" Visible="false" >
                                        <ItemTemplate>
                                            <uc3:GridPreview runat="server" MenuSchema="Firm.FirmPreview.ascx" ID="GridPreview6" />
                                        </ItemTemplate>
                                    </telerik:GridTemplateColumn>
                                    <telerik:GridTemplateColumn UniqueName="UserName" DataField="UserName" SortExpression="UserName" HeaderText="User Name"
                                        HeaderStyle-HorizontalAlign="Left" ItemStyle-HorizontalAlign="Left" AutoPostBackOnFilter="true" Visible="false">
                                        <ItemTemplate>
                                            <span runat="server"><%# HttpUtility.HtmlEncode(Eval("UserName").ToString())%></span>
                                        </ItemTemplate>
                                    </telerik:GridTemplateColumn>
                                    <telerik:GridTemplateColumn UniqueName="Description" DataField="Description"
                                        SortExpression="Description" HeaderText="Description" DataType="System.String"
                                        AutoPostBackOnFilter="true">
                                        <ItemTemplate>
                                <%# IIf(DataBinder.Eval(Container.DataItem, "Description").ToString() Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "Description").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("Description")))%>
                                </ItemTemplate>
                                        <ItemStyle />
                                    </telerik:GridTemplateColumn>
                                    <telerik:GridTemplateColumn UniqueName="GenericField1" DataField="GenericField1" SortExpression="GenericField1" HeaderText="Generic Field 1" DataType="System.String" AutoPostBackOnFilter="true" Visible="false" >
                                        <ItemTemplate>
                                <%# IIf(DataBinder.Eval(Container.DataItem, "GenericField1").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField1").ToString()))%>
                            </ItemTemplate>
                                    </telerik:GridTemplateColumn>
                                    <telerik:GridTemplateColumn UniqueName="GenericField2" DataField="GenericField2" SortExpression="GenericField2" HeaderText="Generic Field 2" DataType="System.String" AutoPostBackOnFilter="true" Visible="false" >
                                        <ItemTemplate>
                                <%# IIf(DataBinder.Eval(Container.DataItem, "GenericField2").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField2").ToString()))%>
                            </ItemTemplate>
                                    </telerik:GridTemplateColumn>
                                    <telerik:GridTemplateColumn UniqueName="GenericField3" DataField="GenericField3" SortExpression="GenericField3" HeaderText="Generic Field 3" DataType="System.String" AutoPostBackOnFilter="true" Visible="false" >
                                        <ItemTemplate>
                                <%# IIf(DataBinder.Eval(Container.DataItem, "GenericField3").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField3").ToString()))%>
                            </ItemTemplate>
                                    </telerik:GridTemplateColumn>
                                    <telerik:GridTemplateColumn UniqueName="AccountType" DataField="AccountType" SortExpression="AccountType"
                                        HeaderText="Account Type" DataType="System.String" AutoPostBackOnFilter="true" AllowFiltering="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" Visible="false">
                                        <ItemTemplate>
                                <asp:Image ID="AccountTypeImage" runat="server" BorderWidth="0px" ImageUrl='<%#IIf(DataBinder.Eval(DirectCast(Container, GridItem).DataItem, "ImageFileName").ToString() = "", "~/images/spacer.gif", "~/images/LookupImages/" + DataBinder.Eval(DirectCast(Container, GridItem).DataItem, "ImageFileName").ToString())%>' Style="vertical-align: text-top;" title='<%# DataBinder.Eval(Container.DataItem, "AccountType").ToString()%>' />
                            </ItemTemplate>
                                    </telerik:GridTemplateColumn>
                                    <telerik:GridTemplateColumn UniqueName="URLColumn" DataField="URL" SortExpression="URL" HeaderText="URL" AutoPostBackOnFilter="true" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" Visible="false">
                                        <ItemTemplate>
                                <a href="javascript: MM_openBrWindow('<%# HttpUtility.HtmlAttributeEncode(HttpUtility.JavaScriptStringEncode(Convert.ToString(Eval("URL"))).Replace("%", "%25"))%>');" onmouseover="status=''; return true;" style="display: <%#IIf(DataBinder.Eval(Container.DataItem, "URL").ToString() = "", "none", "block")%>;">
                                    <asp:Image ID="LaunchURLImage" runat="server" BorderWidth="0px" ImageUrl="/images/black-internet-16.png" Style="vertical-align: text-top;" title='<%# DataBinder.Eval(Container.DataItem, "URL").ToString() %>' />
                                </a>
                                <asp:Image ID="URLFiller" runat="server" BorderWidth="0px" ImageUrl="~/images/spacer.gif" title='' Visible="<%#IIf(DataBinder.Eval(Container.DataItem, "URL").ToString() = "", "True", "False")%>" />
                            </ItemTemplate>
                                    </telerik:GridTemplateColumn>
                                    <telerik:GridTemplateColumn UniqueName="PasswordColumn">
                                        <ItemTemplate>
                                <a href="javascript: MM_openBrWindow('<%# "/passwords/preview.aspx?viewtype=popup&passwordid=" & DataBinder.Eval(DirectCast(Container, GridItem).DataItem, "PasswordID") & "','passwords"%>');" class="GridHyperlink" onmouseover="status=''; return true;">
                                    <%# HttpUtility.HtmlEncode(DataBinder.Eval(DirectCast(Container, GridItem).DataItem, "Password"))%></a>
                            </ItemTemplate>
                                    </telerik:GridTemplateColumn>
                                </Columns>
                            </MasterTableView>
                            <FilterMenu>
                                <CollapseAnimation Duration="200" Type="OutQuint" />
                            </FilterMenu>
                            <HeaderContextMenu>
                                <CollapseAnimation Duration="200" Type="OutQuint" />
                            </HeaderContextMenu>
                        </telerik:RadGrid>
                    </td>
                </tr>
            </tbody>
        </table>
    </div>
</asp:Content>
