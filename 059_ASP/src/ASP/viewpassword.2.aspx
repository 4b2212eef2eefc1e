        <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0" Width="570px" CssClass="multiPage"
            BorderStyle="Solid" BorderWidth="2px" BorderColor="#DFE9F5">
        <telerik:RadPageView ID="PasswordDetailsPage" runat="server">
        <%-- Beginning of Password Details Tab --%>
        <div style="padding-left: 12px; padding-right: 7px;">

            <br />
            <%-- Height needed here otherwise the click surface area of Copy to Clipboard was significantly smaller without it --%>
            <div id="TitleDiv" runat="server" style="padding-top: 7px; height: 18px">                
            </div>
            <div id="UserNameDiv" runat="server" style="padding-top: 7px;"></div>
            <div id="DescriptionDiv" runat="server" style="padding-top: 7px;">
               <asp:Label ID="Label4" runat="server" Text="Description:" Font-Bold="True"></asp:Label></div>
            <div id="AccountTypeDiv" runat="server" style="padding-top: 7px;"></div>
            <div id="GenericField1Div" runat="server" style="padding-top: 7px;"></div>
            <div id="GenericField2Div" runat="server" style="padding-top: 7px;"></div>
            <div id="GenericField3Div" runat="server" style="padding-top: 7px;"></div>
            <div id="GenericField4Div" runat="server" style="padding-top: 7px;"></div>
            <div id="GenericField5Div" runat="server" style="padding-top: 7px;"></div>
            <div id="GenericField6Div" runat="server" style="padding-top: 7px;"></div>
            <div id="GenericField7Div" runat="server" style="padding-top: 7px;"></div>
            <div id="GenericField8Div" runat="server" style="padding-top: 7px;"></div>
            <div id="GenericField9Div" runat="server" style="padding-top: 7px;"></div>
            <div id="GenericField10Div" runat="server" style="padding-top: 7px;"></div>        
            <div id="URLDiv" runat="server" style="padding-top: 7px;"></div>
            <div id="ExpiryDateDiv" runat="server" style="padding-top: 7px;"></div>        
            <div id="line1">
                <hr size="1px" style="height: 1px; background-color: #DFE9F5; border: 0;" />        
            </div>
            <div id="PasswordDiv" runat="server" style="padding-top: 7px;">
                <%-- Don't define a Label control for Copy to Clipboard purposes--%>
            </div>
            <div id="BadPasswordDiv" runat="server" style="padding-top: 7px;"></div>
            <div id="PasswordStrengthDiv" runat="server" style="padding-top: 7px;">
            </div>
            <div id="PasswordComplianceStrengthDiv" runat="server" style="padding-top: 7px;">
            </div>
            <div id="StrengthStatusDiv" runat="server" style="padding-top: 7px;">
                <asp:Label ID="PasswordStrengthStatusLabel" runat="server" CssClass="labelTextNoColorSmall" /> <%-- Display only one of these two values above as the value displayed is the Best Strength Value --%>
                <asp:Label ID="PasswordComplianceStrengthStatusLabel" runat="server" CssClass="labelTextNoColorSmall" />
            </div>
            <div id="line2">
                <hr size="1px" style="height: 1px; background-color: #DFE9F5; border: 0;" />        
            </div>
            <%-- Height needed here otherwise the click surface area Copy to Clipboard was significantly smaller without it --%>
            <div id="AllowExportDiv" runat="server" style="padding-top: 7px;">
                <asp:Image ID="ComplianceMandatoryImage" CssClass="red" runat="server" />
                <asp:Label ID="Label13" runat="server"></asp:Label>
                <asp:Image ID="PreventBadPasswordUseImage" runat="server" />
                <asp:Label ID="Label3" runat="server"></asp:Label>
            </div>
            <div id="bottomPositionDiv" runat="server">
            </div>
        </div>
        </telerik:RadPageView>

        <!-- End of Password Details Tab -->

        <!-- Beginning of Notes Tab (need background White and style settings so ajaxToolkit:PasswordStrength doesn't show cross tab. Also have code behind for height setting as well)-->
        <telerik:RadPageView ID="NotesPage" runat="server" style="position: absolute; background-color: White; z-index: 100;">
            <div style="padding-left: 12px; padding-right: 7px;">

                <div id="NotesDiv" runat="server" style="padding-top: 7px;">
                <telerik:RadEditor ID="RadEditor1" runat="server" Skin="Metro" OnClientLoad="OnClientLoad"
                    ToolbarMode="1" ToolsFile="~/App_Data/RadEditorToolbarSmall.xml" style="position: absolute;"
                    MaxTextLength="8000" NewLineMode="4" StripFormattingOnPaste="8" EditModes="Preview"></telerik:RadEditor>
                </div>
                                    
            </div>
        </telerik:RadPageView>

        <!-- End of Notes Tab -->  
                 
        </telerik:RadMultiPage> 

             <br />
            <div id="ButtonsDiv" runat="server" style="width: 555px; height: 35px;"> <!-- Height needed here otherwise the click surface area of Copy to Clipboard was significantly smaller without it -->
                <asp:LinkButton ID="CloseButton" runat="server" CssClass="stLink" CausesValidation="false">Close</asp:LinkButton>
            </div>

    <!-- Beginning Hidden Fields -->
    <asp:CheckBox ID="PG_IncludeAlphaSpecial" runat="server" Text="" Visible="false" />
    <asp:CheckBox ID="PG_IncludeWordPhrases" runat="server" Text="" Visible="false" />
