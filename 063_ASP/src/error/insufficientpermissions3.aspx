<%@ Page Language="vb" AutoEventWireup="false" Inherits="error_insufficientpermissions3" CodeBehind="insufficientpermissions3.aspx.vb" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <title>Passwordstate</title>

<telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">

<script type="text/javascript">


function onSelectedIndexChanged(sender, eventArgs) 
{
    var Item = eventArgs.get_item();
    var selectedValue = Item.get_value();
    var requestAccessUrl = "/requestaccess3.aspx?PasswordListID=<%=HttpUtility.JavaScriptStringEncode(HttpUtility.UrlEncode(Request.QueryString("PasswordListID")))%>";
    
    if (selectedValue == "ViewAccess")         
        window.location = requestAccessUrl + "&AccessType=View";  

    if (selectedValue == "ModifyAccess")         
        window.location = requestAccessUrl + "&AccessType=Modify";   

    if (selectedValue == "AdminAccess")         
        window.location = requestAccessUrl + "&AccessType=Edit";   

}

function showFirstItemImage(sender)
{
    var combo = sender;      
    
    var lnkButtonClearSelection = document.getElementById("<%=MainNavActions.ClientID%>");
    combo.clearSelection();

}
</script>
 </telerik:RadCodeBlock>

</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server">
    </telerik:RadScriptManager> 
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel runat="server" ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">

         <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/error.gif" ImageAlign="AbsBottom" />&nbsp;Insufficient Privileges</div> 
    <div class="line" style="width: 200px; margin-top: 2px;"></div>  
        <br />
        <table border="0" cellpadding="0" cellspacing="0">
      <tr>
        <td>
            <telerik:RadCodeBlock runat="server" ID="RadCodeBlock2">
            It appears you do not have the correct permissions to view the Password List <strong>'<%=HttpUtility.HtmlEncode(Convert.ToString(Session("PasswordList")))%>'</strong>.<br /><br />
            </telerik:RadCodeBlock>
            <div runat="server" id="RequestListAccessDiv1">
                If you would like to request access to this Password List, please choose your preferred access level: 
                <telerik:RadComboBox ID="MainNavActions" runat="server" EnableScreenBoundaryDetection="True" OnClientSelectedIndexChanged="onSelectedIndexChanged" Skin="Windows7" Width="220px" AutoPostBack="True" OnClientLoad="showFirstItemImage">
                    <Items>
                        <telerik:RadComboBoxItem runat="server" Text="      Select Preferred Access..." ImageUrl="/images/selectaction.png" Font-Italic="True" />
                        <telerik:RadComboBoxItem runat="server" Text="" IsSeparator="True" />
                        <telerik:RadComboBoxItem runat="server" Text="Request &#39;View&#39; Access" Value="ViewAccess" ImageUrl="/images/requestaccess.png" />
                        <telerik:RadComboBoxItem runat="server" Text="Request &#39;Modify&#39; Access" Value="ModifyAccess" ImageUrl="/images/requestaccess.png" /> 
                        <telerik:RadComboBoxItem runat="server" Text="Request &#39;Admin&#39; Access" Value="AdminAccess" ImageUrl="/images/requestaccess.png" />                                            
                    </Items>
                </telerik:RadComboBox> 
            </div>

            <div runat="server" id="RequestListAccessDiv2">
                If you believe should already have access to this Password List, please contact one of your Security Administrators of Passwordstate to investigate.
            </div>
        </td>
      </tr>
      <tr>
        <td>&nbsp;</td>
      </tr>
      <tr>
        <td>&nbsp;</td>
      </tr>
    </table>
       </div>
    </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
