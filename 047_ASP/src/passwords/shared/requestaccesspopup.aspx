<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="requestaccesspopup.aspx.vb" Inherits="passwords_shared_requestaccesspopup" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link href="~/App_Themes/stylesheetv6.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.8.2.min.js"></script>
    <title></title>
<style type="text/css">
    html,body,form 
    { 
    overflow: auto; 
    padding: 0;
    margin: 0;
    height: 100%; 
} 
</style>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script type="text/javascript">
        function Cancel_Clicked() { window.close(); }
    </script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
<telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
     <div id="paddingContainer" class="paddingContainer">
    <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-request-access-16.png" />&nbsp;&nbsp;Request Password List Access</div> 
    <div class="line" style="width: 270px;"></div>  
        <div style="padding: 10px; padding-top: 20px;">
                        <telerik:RadCodeBlock ID="RadCodeBlock3" runat="server">
                        <% If Request.QueryString("PasswordID") <> "0" Then %>
                            To request access to the Password <strong>'<%= HttpUtility.HtmlEncode(Request.QueryString("Title")) %>' (<%= HttpUtility.HtmlEncode(Session("PasswordList")) %>)</strong> with the details below, please specify a reason why and click on the 'Submit' button.
                        <% Else %>
                            To request access to the Password List <strong>'<%= HttpUtility.HtmlEncode(Session("PasswordList")) %>'</strong> with the details below, please specify a reason why and click on the 'Submit' button.
                        <% End If %>
                        </telerik:RadCodeBlock>
                        <br /><br />
		                 <fieldset style="width: 500px; height: 280px;">
                            <legend>Request Details : </legend>

                            <div style="padding: 15px;">
                                <table cellpadding="0" cellspacing="0">
                                    <tr>
                                        <td style="height: 20px; width: 120px; vertical-align: top;"><strong>Password List :</strong></td>
                                        <td style="vertical-align: top;"><asp:Label ID="PasswordList" runat="server" />&nbsp;<asp:Label ID="Description1" runat="server" /></td>
                                    </tr>
                                    <tr>
                                        <td style="height: 20px; width: 120px; vertical-align: top;"><strong>Password Title :</strong></td>
                                        <td style="vertical-align: top;"><asp:Label ID="Title" runat="server" />&nbsp;<asp:Label ID="Description2" runat="server" /></td>
                                    </tr>
                                    <tr>
                                        <td style="height: 20px; width: 120px; vertical-align: top;"><strong>Access Type :</strong></td>
                                        <td style="vertical-align: top;"><asp:Label ID="Permissions" runat="server" /></td>
                                    </tr>
                                    <tr>
                                        <td style="height: 20px; width: 120px; vertical-align: top;"><strong>Access For :</strong></td>
                                        <td style="vertical-align: top;"><asp:Label ID="Username" runat="server" /></td>
                                    </tr>
                                    <tr>
                                        <td style="height: 20px; width: 120px; vertical-align: top;"><strong>Reason :</strong></td>
                                        <td style="vertical-align: top;"><asp:TextBox ID="Reason" runat="server" Rows="7" Width="300px" TextMode="MultiLine" /></td>
                                    </tr>
                                </table>
                            </div>
                        </fieldset>                       
		            </div>          
    <div style="text-align: center; padding-top: 15px;">
    <telerik:RadButton ID="CancelButton" runat="server" Text="Cancel" Skin="Metro" OnClientClicked="Cancel_Clicked" />
    <telerik:RadButton ID="SubmitButton" runat="server" Text="Submit" Skin="Metro" />	
    <asp:LinkButton ID="SaveChangesButton" runat="server" Text="" style="display: none;" />
    </div>
     </div>
            </div>
    </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
