<%@ Page Title="View Passwords" Language="vb" AutoEventWireup="false" MasterPageFile="passwords.master" CodeBehind="View_Passwords.aspx.vb" Inherits="passwords_Shared_viewpasswords" %>

<asp:Content ID="Content4" ContentPlaceHolderID="AdditionalHeadContent" runat="server">
    <link href="css/passwords.css" type="text/css" rel="stylesheet" />
</asp:Content>
<asp:content id="Content2" contentplaceholderid="MainContent" runat="Server">
    
    <input type="hidden" id="gridSelectedRows" name="gridSelectedRows" assignedrows="0" runat="server" />
    <table id="PasswordsWrapperTable"
        style="width: 100%; height: 95%; display: table; table-layout: fixed; margin: 0px; border-collapse: collapse;">
        <tr>
            <td id="LeftSideToolbarRow" style="display: none; width: 48px; vertical-align: top;"
                class="verticalToolbar style2">
             
            </td>
            <td style="vertical-align: top;" runat="server" id="PrimaryPanelRow">
                <div id="PrimaryContentPanel" style="width: 100%;
                    height: 100%; display: block; box-sizing: border-box; top: 0px; left: 0px;">
                 
                     <telerik:RadGrid ID="RadGrid1" runat="server" AllowMultiRowSelection="true" BorderStyle="NotSet" BorderWidth="0px" AllowSorting="True" AllowFilteringByColumn="true" AllowFilteringByColumn2="false" OnPreRender="RadGrid1_PreRender" OnDeleteCommand="RadGrid1_DeleteCommand" OnItemCommand="RadGrid1_ItemCommand" OnItemDataBound="RadGrid1_ItemDataBound" OnNeedDataSource="RadGrid1_NeedDataSource" PageSize="18" Width="100%" GridLines="None" Skin="Metro">
                         <GroupingSettings ShowUnGroupButton="True" />
                <MasterTableView PagerStyle-Mode="Slider" PagerStyle-PageSizeControlType="RadComboBox" PagerStyle-ShowPagerText="false" PagerStyle-HorizontalAlign="Left" PageSize="18"
                    DataKeyNames="ClientID" HeaderStyle-Wrap="false" NoMasterRecordsText="No passwords found." CommandItemDisplay="Top" AllowSorting="True"  AllowFilteringByColumn="false">
                  <PagerStyle AlwaysVisible="True" Mode="NextPrevAndNumeric" PageSizeControlType="RadComboBox" ShowPagerText="False"></PagerStyle>

                    <CommandItemTemplate>
                             <div class="filter toolbar">
                            <div class="toolbar-outer ">
                                 
                                  <ul class="toolbar-actions">
                                   
                                      <li id="Li1" name="actions" runat="server"><a><img class="display-state" src="images/action2.png" /><asp:Image ID="approvalImage" ClientIDMode="Static" ImageUrl="/images/spacer.gif" style="width: 16px; height: 16px; vertical-align: middle; " runat="server" CssClass="state-icon" />Actions</a>
                                          <ul id="ActionsDropdown" class="dropdown-menu filter-option dropdown-menu-left inner" runat="server">
                                             
                                              <li class="divider"></li>
                                              <li class="dropdown-menu-title"><div style="padding: 2px 0px 2px 5px; font-weight: bold; width: 100%; ">Actions<button tabindex="-1" type="button" class="close close-dropdown icon"><img src="./images/black-close-16.png" /></button></div></li>
                                              <li><a id="printExportContainer" runat="server" class="small"><asp:Image ID="printExportImage" ClientIDMode="Static" runat="server" AlternateText="Print/Export" CssClass="menu-icon" />Print/Export</a></li>
                                            
                                              <li><a id="addPasswordContainer" runat="server" class="small" onclick="onAddPasswordsClicked();return false;"><asp:Image ID="addPasswordImage" runat="server" AlternateText="Add Password" CssClass="menu-icon" />Add Password</a></li>
                                             <li><a id="delegatePasswordContainer" runat="server" class="small" onclick="onDelegateClicked();return false;"><asp:Image ID="deletePasswordImage" runat="server" AlternateText="Delegate Password" CssClass="menu-icon" />Delegate Password</a></li>
                                               <li class="divider"></li>
                                              <li><a id="createQuickLinkContainer" runat="server" class="small" onclick="onCreateQuickLinkClicked();return false;"><asp:Image ID="quickLinkImage" runat="server" AlternateText="Create Quick Link" CssClass="menu-icon" />Create Quick Link</a></li>
                                               <li class="divider"></li>
                                              <li><a id="emailLinkToPasswordContainer" runat="server" class="small" onclick="onEmailClicked();return false;"><asp:Image ID="emailLinkImage" runat="server" AlternateText="Email Link To Password" CssClass="menu-icon" />Email Link To Password</a></li>
                                               <li><a id="emailPasswordViaEmailContainer" runat="server" class="small" onclick="onSendPasswordClicked();return false;"><asp:Image ID="sendPasswordImage" runat="server" AlternateText="Send Password Via Email" CssClass="menu-icon" />Send Password Via Email</a></li>
                                                <li class="divider"></li>
                                                     <li><a id="updatePasswordContainer" runat="server" class="small" onclick="onUpdatePasswordClicked();return false;"><asp:Image ID="updatePasswordImage" runat="server" AlternateText="Update Password" CssClass="menu-icon" />Update Password</a></li>
                                                <li><a id="expirePasswordContainer" runat="server" class="small" onclick="onExpirePasswordNowClicked();return false;"><asp:Image ID="expirePasswordImage" runat="server" AlternateText="Expire Password Now" CssClass="menu-icon" />Expire Password Now</a></li>
                                              <li><a id="viewDocumentsContainer" runat="server" class="small" onclick="onViewDocumentsClicked();return false;"><asp:Image ID="viewDocumentsImage" runat="server" AlternateText="View Documents" CssClass="menu-icon" />View Documents</a></li>
                                              <li class="divider"></li>
                                               <li>  <asp:LinkButton ID="LinkButton3" runat="server" CssClass="small" CommandName="DeleteSelected" UseSubmitBehavior="false" OnClientClick="if(!confirm('Are you sure you want to delete these password(s)? This will remove all views, notes, and documents attached to the password(s).')){ return false}"><asp:Image ID="Image3" runat="server" AlternateText="Delete Password" CssClass="menu-icon" />Delete Password</asp:LinkButton>
                                                  </li>
                                          </ul>
                                      </li>
                                  </ul>
                            </div>


                        </div>
                    </CommandItemTemplate>                       
 
                     <Columns>
                          <telerik:GridTemplateColumn UniqueName="ActionsColumn" HeaderText="Actions" AllowFiltering="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Left" HeaderStyle-Width="60" ItemStyle-Width="60">
                            <ItemTemplate>
                                <telerik:RadMenu ID="RadMenu1" runat="server" Skin="Metro" OnClientItemClicking="onGridMenuClicked" BorderColor="Transparent" BackColor="Transparent" ForeColor="Transparent" ClickToOpen="true" ExpandAnimation-Duration="1" CollapseAnimation-Duration="1" Style="padding-left: 15px; z-index: 10;" OnItemClick="RadMenu1_ItemClick">
                                    <Items>
                                        <telerik:RadMenuItem GroupSettings-OffsetY="2" GroupSettings-OffsetX="1" PostBack="false" Style="height: 18px; margin-top: -2px; cursor: pointer;" ImageUrl="~/images/action2.png" HoveredImageUrl="~/images/action2_hover.png" ExpandedImageUrl="~/images/action2_expanded.png" Value="RootMenu">
                                            <Items>
                                                <telerik:RadMenuItem Text="Print/Export" ImageUrl="~/images/black-print-16.png" Style="">
                                                </telerik:RadMenuItem>
                                                <telerik:RadMenuItem IsSeparator="true"></telerik:RadMenuItem>
                                               
                                                <telerik:RadMenuItem Text="Add Password" ImageUrl="~/images/black-add-password-16.png" Style="cursor: pointer;">
                                                </telerik:RadMenuItem>
                                                 <telerik:RadMenuItem Text="Delegate Password" ImageUrl="~/images/black-delegate-16.png" Style="cursor: pointer;">
                                                 </telerik:RadMenuItem>
                                                <telerik:RadMenuItem IsSeparator="true"></telerik:RadMenuItem>
                                                <telerik:RadMenuItem Text="Create Quick Link" ImageUrl="~/images/black-quick-link-16.png" Style="cursor: pointer;">
                                                </telerik:RadMenuItem>
                                                <telerik:RadMenuItem IsSeparator="true"></telerik:RadMenuItem>
                                                <telerik:RadMenuItem Text="Email Link To Password" ImageUrl="~/images/black-email-link-16.png" Style="cursor: pointer;">
                                                </telerik:RadMenuItem>
                                                 <telerik:RadMenuItem Text="Send Password Via Email" ImageUrl="~/images/black-email-password-16.png" Style="cursor: pointer;">
                                                 </telerik:RadMenuItem>
                                                <telerik:RadMenuItem IsSeparator="true"></telerik:RadMenuItem>
                                                <telerik:RadMenuItem Text="Update Password" ImageUrl="~/images/black-update-password-16.png" Style="cursor: pointer;">
                                                </telerik:RadMenuItem>
                                                <telerik:RadMenuItem Text="Expire Password Now" ImageUrl="~/images/black-calendar-16.png" Style="cursor: pointer;">
                                                </telerik:RadMenuItem>
                                                 <telerik:RadMenuItem Text="View Documents" ImageUrl="~/images/black-view-document-16.png" Style="cursor: pointer;">
                                                 </telerik:RadMenuItem>
                                                 <telerik:RadMenuItem Text="Delete" ImageUrl="~/images/black-delete-16.png" Style="cursor: pointer;">
                                                 </telerik:RadMenuItem>
                                            </Items>
                                        </telerik:RadMenuItem>
                                    </Items>
                                </telerik:RadMenu>

                                        </ItemTemplate>
                             
                        </telerik:GridTemplateColumn>
                         <telerik:GridTemplateColumn UniqueName="PasswordID" DataField="PasswordID" SortExpression="PasswordID" HeaderText="PasswordID" DataType="System.Int32" HeaderStyle-Width="60" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" HeaderStyle-ForeColor="#ff3333" ItemStyle-ForeColor="#ff3333" Visible="false">
                            <ItemTemplate>
                                <%# Convert.ToString(Eval("PasswordID")) %>
                            </ItemTemplate>
                            <ItemStyle />
                        </telerik:GridTemplateColumn>
                        <telerik:GridTemplateColumn UniqueName="Title" DataField="Title" SortExpression="Title" HeaderText="Title" DataType="System.String" HeaderStyle-Width="200">
                            <ItemTemplate>
                                
                                <asp:LinkButton ID="LinkButton1" runat="server" CssClass="GridHyperlink" CommandArgument='<%# String.Format("{0}¿{1}", Eval("PasswordID"), Eval("Permissions")) %>' CommandName="EditPassword"><%# HttpUtility.HtmlEncode(Eval("Title")) %></asp:LinkButton>
                                
                                <asp:Image ID="NotesImage" runat="server" ImageUrl='<%# Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "Notes").ToString Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "Notes").ToString = "", "~/images/spacer.gif", "~/images/comment.png")) %>' Visible='<%# Convert.ToString(IIf((DataBinder.Eval(Container.DataItem, "Notes").ToString Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "Notes").ToString = "") Or Session("Notes_Visible") = "False", "false", "true")) %>' BorderWidth="0px" style="vertical-align: middle;" />
                                <telerik:RadToolTip ID="RadToolTip1" runat="server" CssClass="NotesRadToolTip" TargetControlID="NotesImage" RelativeTo="Element" ManualClose="true" Position="BottomCenter" Skin="Metro" Sticky="true"><%# HttpUtility.HtmlEncode(Convert.ToString(Eval("Notes").ToString)) %></telerik:RadToolTip>
                                
                                <asp:Image ID="Favorite" runat="server" title="Favorite Password" ImageUrl='<%# Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "FavoritePassword").ToString = "0", "~/images/spacer.gif", "~/images/favorite.png")) %>' BorderWidth="0px" style="vertical-align: middle;" Visible='<%# Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "FavoritePassword").ToString() = "0", "false", "true")) %>' />
                                
                                <asp:ImageButton ID="DocumentButton" BorderWidth="0px" runat="server" OnClientClick="viewPasswordDocuments(this.id); return false;" style="vertical-align: middle;" />
                            </ItemTemplate>
                            <ItemStyle HorizontalAlign="Left" />
                        </telerik:GridTemplateColumn>
                          <telerik:GridTemplateColumn UniqueName="Rotation" DataField="Rotation" SortExpression="Rotation" HeaderStyle-Width="130" HeaderText="Rotation" DataType="System.Int32" AllowFiltering="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center">
                            <ItemTemplate>
                               
                                <%# IIf(Convert.ToString(Eval("Rotation")) = "" Or Convert.ToString(Eval("Rotation")) = DBNull.Value, "N/A", Convert.ToString(Eval("Rotation"))+" Days") %>
                        
                                    
                            </ItemTemplate>


                        </telerik:GridTemplateColumn>
                        <telerik:GridTemplateColumn UniqueName="Site" DataField="C_Site" SortExpression="C_Site" HeaderText="Site" DataType="System.String" HeaderStyle-Width="150" AllowFiltering="false">
                            <ItemTemplate>
                                <%# HttpUtility.HtmlEncode(Convert.ToString(Eval("C_Site"))) %>
                            </ItemTemplate>
                             
                        </telerik:GridTemplateColumn>
                         <telerik:GridTemplateColumn UniqueName="Department" DataField="C_Department" HeaderText="Department" SortExpression="C_Dept" DataType="System.String" HeaderStyle-Width="200" AllowFiltering="false">
                            <ItemTemplate>
                                <%#HttpUtility.HtmlEncode(Convert.ToString(Eval("C_Department"))) %> 
                            </ItemTemplate>
                             
                        </telerik:GridTemplateColumn>
                       
                        <telerik:GridTemplateColumn UniqueName="PRCNumber" DataField="PRCNumber" SortExpression="PRCNumber" HeaderText="PRC" DataType="System.String" HeaderStyle-Width="150" AllowFiltering="false">
                            <ItemTemplate>
                                <%# HttpUtility.HtmlEncode(Convert.ToString(Eval("PRCNumber")).Replace(".0","")) %>
                            </ItemTemplate>
                             
                        </telerik:GridTemplateColumn>
                        <telerik:GridTemplateColumn UniqueName="Equipment" DataField="Equipment" SortExpression="Equipment" HeaderText="Equipment" DataType="System.String" HeaderStyle-Width="200" AllowFiltering="false">
                             
                            <ItemTemplate>
                                <%# HttpUtility.HtmlEncode(Convert.ToString(Eval("Equipment"))) %>
                            </ItemTemplate>
                        </telerik:GridTemplateColumn>
                          <telerik:GridTemplateColumn UniqueName="EndUser" DataField="EndUser" SortExpression="EndUser" HeaderText="End User" DataType="System.String" HeaderStyle-Width="200" AllowFiltering="false">
                             
                            <ItemTemplate>
                                <%# HttpUtility.HtmlEncode(Convert.ToString(Eval("EndUser"))) %>
                            </ItemTemplate>
                        </telerik:GridTemplateColumn>
                         <telerik:GridTemplateColumn UniqueName="LastUpdated" DataField="LastUpdated" DataType="System.DateTime" SortExpression="LastUpdated" HeaderText="Last Updated" DataFormatString="{0:d}" HeaderStyle-Width="130" AllowFiltering="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center">
                            <ItemTemplate>
                                <%# Convert.ToString(Eval("LastUpdated")) %>
                            </ItemTemplate>
                        
                             
                        </telerik:GridTemplateColumn>
                        <telerik:GridTemplateColumn UniqueName="ExpiresOn" DataField="ExpiresOn" DataType="System.DateTime" SortExpression="ExpiresOn" HeaderText="Expires On" DataFormatString="{0:d}" HeaderStyle-Width="130" AllowFiltering="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center">
                            <ItemTemplate>
                                <%# Convert.ToString(Eval("ExpiresOn")) %>
                            </ItemTemplate>
                          
                             
                        </telerik:GridTemplateColumn>
                        
                     </Columns>
                         </MasterTableView>
                </telerik:RadGrid>
                </div>
            </td>
            <td runat="server" id="SecondaryPaneRow" style="vertical-align: top; width: 200px;
                visibility: hidden;">
                <div id="SecondaryContentPanel" style="display: none; width: 100%; height: 100%;
                    box-sizing: border-box; padding: 5px;">
                </div>
            </td>
            <td id="rightSideToolbarRow" style="display: none; width: 48px;" class="verticalToolbar style1">
             
            </td>
            <td style="display: none; width: 214px; visibility: hidden;" runat="server" id="RightColumn">
                <div id="RightColumnPin">
                </div>
                <div id="RightColumnWrapper" runat="server">
                    <asp:PlaceHolder ID="pinnedControlPlaceHolder" runat="server"></asp:PlaceHolder>
            
                 </div>
            </td>
        </tr>
    </table>
     
    <script type="text/javascript" language="javascript">
        var selectedDocumentArray = new Array();
        var selectedPasswordArray = new Array();
        var selectedExpiredArray = new Array();
      
    </script>
</asp:content>
