<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="viewhistory.aspx.vb" Inherits="passwords_Shared_viewhistory" %>
<%@ Register Assembly="Telerik.Web.UI" Namespace="Telerik.Web.UI" TagPrefix="telerik" %>
<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">

<!-- Compatibility Mode for IE 9 needs to be set for 8 as it shows vertical scrollbars without it. Also helps with the Password Strength graphic showing across multiple pages in the RadTabStrip -->
<meta http-equiv="X-UA-Compatible" content="IE=EmulateIE8" />

    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />

    <script type="text/javascript" src="/App_JScript/jquery-1.4.4.min.js"></script>
    
    <title></title>

    <telerik:RadCodeBlock runat="server" ID="RadCodeBlock2">
	    <script type="text/javascript">

	    function Close_Window() {

            // A window of its own (window.open) closes; inside a RadWindow the parent page closes it.
            if (window.parent == window) { window.close(); return; }
            window.parent.CloseAndRebind(null, null, null);
			
        }
        // The following code will maintain the session state for auto log off of inactivity
	    var notLoggedInWarningLocation = '<%=Session("BrowserHeight")%>';
    </script>
		</telerik:RadCodeBlock>

</head>

<body>
    <form id="form1" runat="server">

    <telerik:RadScriptManager ID="RadScriptManager1" runat="server"></telerik:RadScriptManager>
    <telerik:RadToolTipManager runat="server" ID="RadToolTipManager1" Skin="Windows7" AutoTooltipify="true" OffsetY="15" Position="BottomRight"></telerik:RadToolTipManager>
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" ></telerik:RadAjaxManager>

    <table cellpadding="0" cellspacing="0" border="0" style="position: absolute; width: 800px;">
    <tr>
    <td valign="top">

    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel runat="server" ID="MainPanel" CssClass="mainPanel" Width="100%" Height="100%">
        
            <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">
     
	        <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/viewmembership.png" ImageAlign="TextTop" />&nbsp;&nbsp;Compare Password History</div> 
	        <div class="line" style="width: 220px; margin-top: 2px;"></div>  
            <br />
	        <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
                <script type="text/javascript">

                </script>
	        </telerik:RadCodeBlock>

            <telerik:RadAjaxPanel runat="server" ID="RadAjaxPanel1" style="padding-top: 30px;">
            <div id="wrapper" style="width: 100%; height: 100%; text-align: left; overflow: hidden;">

                <div id="HeaderDiv" runat="server" style="height: 20px;">
                    <div style="float: left; width: 120px; height: 20px;"></div>
                    <div style="float: left; width: 275px; height: 20px;"><asp:Label ID="DateChanged1" runat="server" Text="" style="color: #494949; font-weight: bold;"></asp:Label></div>
                    <div class="spacerColumn" style="width: 25px;">&nbsp;</div>
                    <div style="float: left; width: 275px; height: 20px;"><asp:Label ID="DateChanged2" runat="server" Text="" style="color: #494949; font-weight: bold;"></asp:Label></div>
                </div>

                <div id="TopHorizLine" runat="server" style="height: 5px; padding-left: 10px;">
                    <div style="float: left; width: 275px; height: 1px; border-top: 1px solid #abc8e7; padding-right: 3px;"></div>
                    <div class="spacerColumn" style="width: 10px;"><asp:Image ID="Image3" runat="server" ImageUrl="~/images/spacer.gif" ImageAlign="TextTop" style="float: left;" Width="1px" Height="1px" /></div>
                    <div style="float: left; width: 275px; height: 1px; border-top: 1px solid #abc8e7; padding-left: 5px; padding-right: 3px;"></div>
                </div>

                <div id="ChangedByDiv" runat="server" style="height: 30px;">
                    <div class="fieldColumn"><asp:Label ID="ChangedByLabel" runat="server" Text="Changed By" style="font-weight: 700;"></asp:Label></div>
                    <div class="recordColumn"><asp:Label ID="ChangedBy1" runat="server" style="display:inline;"></asp:Label></div>
                    <div class="spacerColumn"><asp:Image ID="ChangedByImage" runat="server" ImageUrl="~/images/compare_same.png" ImageAlign="TextTop" /></div>
                    <div class="recordColumn"><asp:Label ID="ChangedBy2" runat="server" style="display:inline"></asp:Label></div>
                </div>

                <div id="TitleDiv" runat="server" style="height: 30px;">
                    <div class="fieldColumn"><asp:Label ID="TitleLabel" runat="server" Text="Title" style="font-weight: 700;"></asp:Label></div>
                    <div class="recordColumn"><asp:Label ID="Title1" runat="server" style="display:inline"></asp:Label></div>
                    <div class="spacerColumn"><asp:Image ID="TitleImage" runat="server" ImageUrl="~/images/compare_same.png" ImageAlign="TextTop" /></div>
                    <div class="recordColumn"><asp:Label ID="Title2" runat="server" style="display:inline"></asp:Label></div>
                </div>
                <div id="UserNameDiv" runat="server" style="height: 30px;">
                    <div class="fieldColumn"><asp:Label ID="UserNameLabel" runat="server" Text="Username" style="font-weight: 700;"></asp:Label></div>
                    <div class="recordColumn"><asp:Label ID="UserName1" runat="server" style="display:inline"></asp:Label></div>
                    <div class="spacerColumn"><asp:Image ID="UserNameImage" runat="server" ImageUrl="~/images/compare_same.png" ImageAlign="TextTop" /></div>
                    <div class="recordColumn"><asp:Label ID="UserName2" runat="server" style="display:inline"></asp:Label></div>
                </div>
                <div id="DescriptionDiv" runat="server" style="height: 30px;">
                    <div class="fieldColumn"><asp:Label ID="DescriptionLabel" runat="server" Text="Description" style="font-weight: 700;"></asp:Label></div>
                    <div class="recordColumn"><asp:Label ID="Description1" runat="server" style="display:inline"></asp:Label></div>
                    <div class="spacerColumn"><asp:Image ID="DescriptionImage" runat="server" ImageUrl="~/images/compare_same.png" ImageAlign="TextTop" /></div>
                    <div class="recordColumn"><asp:Label ID="Description2" runat="server" style="display:inline"></asp:Label></div>
                </div>
                <div id="GenericField1Div" runat="server" style="height: 30px;">
                    <div class="fieldColumn"><asp:Label ID="GenericField1Label" runat="server" Text="Generic Field 1" style="font-weight: 700;"></asp:Label></div>
                    <div class="recordColumn"><asp:Label ID="GenericField1_1" runat="server" style="display:inline"></asp:Label></div>
                    <div class="spacerColumn"><asp:Image ID="GenericField1Image" runat="server" ImageUrl="~/images/compare_same.png" ImageAlign="TextTop" /></div>
                    <div class="recordColumn"><asp:Label ID="GenericField1_2" runat="server" style="display:inline"></asp:Label></div>
                </div>
                <div id="GenericField2Div" runat="server" style="height: 30px;">
                    <div class="fieldColumn"><asp:Label ID="GenericField2Label" runat="server" Text="Generic Field 2" style="font-weight: 700;"></asp:Label></div>
                    <div class="recordColumn"><asp:Label ID="GenericField2_1" runat="server" style="display:inline"></asp:Label></div>
                    <div class="spacerColumn"><asp:Image ID="GenericField2Image" runat="server" ImageUrl="~/images/compare_same.png" ImageAlign="TextTop" /></div>
                    <div class="recordColumn"><asp:Label ID="GenericField2_2" runat="server" style="display:inline"></asp:Label></div>
                </div>
                <div id="GenericField3Div" runat="server" style="height: 30px;">
                    <div class="fieldColumn"><asp:Label ID="GenericField3Label" runat="server" Text="Generic Field 3" style="font-weight: 700;"></asp:Label></div>
                    <div class="recordColumn"><asp:Label ID="GenericField3_1" runat="server" style="display:inline"></asp:Label></div>
                    <div class="spacerColumn"><asp:Image ID="GenericField3Image" runat="server" ImageUrl="~/images/compare_same.png" ImageAlign="TextTop" /></div>
                    <div class="recordColumn"><asp:Label ID="GenericField3_2" runat="server" style="display:inline"></asp:Label></div>
                </div>
                <div id="AccountTypeDiv" runat="server" style="height: 30px;">
                    <div class="fieldColumn"><asp:Label ID="AccountTypeLabel" runat="server" Text="Account Type" style="font-weight: 700;"></asp:Label></div>
                    <div class="recordColumn"><asp:Image ID="AccountType1Image" runat="server" ImageAlign="AbsMiddle" ImageUrl="~/images/spacer.gif" />&nbsp;<asp:Label ID="AccountType1" runat="server" style="display:inline"></asp:Label></div>
                    <div class="spacerColumn"><asp:Image ID="AccountTypeImage" runat="server" ImageUrl="~/images/compare_same.png" ImageAlign="TextTop" /></div>
                    <div class="recordColumn"><asp:Image ID="AccountType2Image" runat="server" ImageAlign="AbsMiddle" ImageUrl="~/images/spacer.gif" />&nbsp;<asp:Label ID="AccountType2" runat="server" style="display:inline"></asp:Label></div>
                </div>
                <div id="URLDiv" runat="server" style="height: 30px;">
                    <div class="fieldColumn"><asp:Label ID="URLLabel" runat="server" Text="URL" style="font-weight: 700;"></asp:Label></div>
                    <div class="recordColumn"><asp:Label ID="URL1" runat="server" style="display:inline"></asp:Label></div>
                    <div class="spacerColumn"><asp:Image ID="URLImage" runat="server" ImageUrl="~/images/compare_same.png" ImageAlign="TextTop" /></div>
                    <div class="recordColumn"><asp:Label ID="URL2" runat="server" style="display:inline"></asp:Label></div>
                </div>
                <div id="PasswordDiv" runat="server" style="height: 30px;">
                    <div class="fieldColumn"><asp:Label ID="PasswordLabel" runat="server" Text="Password" style="font-weight: 700;"></asp:Label></div>
                    <div class="recordColumn"><asp:Label ID="Password1" runat="server" style="display:inline"></asp:Label></div>
                    <div class="spacerColumn"><asp:Image ID="PasswordImage" runat="server" ImageUrl="~/images/compare_same.png" ImageAlign="TextTop" /></div>
                    <div class="recordColumn"><asp:Label ID="Password2" runat="server" style="display:inline"></asp:Label></div>
                </div>
            
                <div id="ExpiryDateDiv" runat="server" style="height: 30px;">
                    <div class="fieldColumn"><asp:Label ID="ExpiryDateLabel" runat="server" Text="Expiry Date" style="font-weight: 700;"></asp:Label></div>
                    <div class="recordColumn"><asp:Label ID="ExpiryDate1" runat="server"></asp:Label></div>
                    <div class="spacerColumn"><asp:Image ID="ExpiryDateImage" runat="server" ImageUrl="~/images/compare_same.png" ImageAlign="TextTop" /></div>
                    <div class="recordColumn"><asp:Label ID="ExpiryDate2" runat="server"></asp:Label></div>
                </div>
        
                <div id="NotesDiv" runat="server" style="height: 105px;">
                    <div class="fieldColumn" ><asp:Label ID="NotesLabel" runat="server" Text="Notes" style="font-weight: 700;"></asp:Label></div>
                    <div class="recordColumn" style="height: 105px;"><div id="Notes1" runat="server" style="height: 100px;"></div></div>
                    <div class="spacerColumn"><asp:Image ID="NotesImage" runat="server" ImageUrl="~/images/compare_same.png" ImageAlign="TextTop" /></div>
                    <div class="recordColumn" style="height: 105px;"><div id="Notes2" runat="server" style="height: 100px;"></div></div>
                </div>
                              
                <div id="BottomHorizLine" runat="server" style="height: 1px; padding-left: 10px;">
                    <div style="float: left; width: 275px; height: 1px; border-top: 1px solid #abc8e7; padding-right: 5px; padding-left: 3px;"></div>
                    <div style="float: left; width: 10px; height: 1px;"><asp:Image ID="Image1" runat="server" ImageUrl="~/images/spacer.gif" ImageAlign="TextTop" style="float: left;" Width="1px" Height="1px" /></div>
                    <div style="float: left; width: 275px; height: 1px; border-top: 1px solid #abc8e7; padding-left: 5px; padding-right: 3px;"></div>
                </div>

             <div style="text-align: center; padding-top: 20px;">
                <telerik:RadButton ID="PreviousButton" runat="server" Skin="Windows7" Text="Previous">
                    <Icon PrimaryIconUrl="~/images/button_previous.png" PrimaryIconTop="6px" PrimaryIconLeft="10px" />
                </telerik:RadButton>
                <telerik:RadButton ID="NextButton" runat="server" Skin="Windows7" Text="Next">
                    <Icon SecondaryIconUrl="~/images/button_next.png" SecondaryIconTop="6px" SecondaryIconRight="5px" />
                </telerik:RadButton>
                <telerik:RadButton ID="CloseButton" runat="server" Skin="Windows7" Text="Close" OnClientClicked="Close_Window"></telerik:RadButton>
            </div>
        </div>
       </telerik:RadAjaxPanel>

     </div>
    </telerik:RadAjaxPanel>
    <!-- We use a hidden field to track the PasswordHistoryID record value so we can cycle through the records -->
        <asp:TextBox ID="LeftPasswordHistoryID" runat="server" Visible="False"></asp:TextBox>
        <asp:TextBox ID="RightPasswordHistoryID" runat="server" Visible="False"></asp:TextBox>
    </div>

    </td>
    </tr>
    </table>
    </form>
</body>
</html>
