<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="emailpasswordlink.aspx.vb" Inherits="passwords_shared_emailpasswordlink" %>


<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1"><link runat="server" Href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/ZeroClipboard.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library.min.js"></script>
<script type="text/javascript" src="/App_JScript/jquery-1.4.4.min.js"></script>
    <title runat="server"></title><telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">
<script type="text/javascript">
function Close_Window(refresh) {
    if (refresh && window.opener) { window.opener.location.reload(); }
    window.close();
}
function checkPageValid() { return typeof Page_ClientValidate != 'function' || Page_ClientValidate(); }
function copyToClipboard() { navigator.clipboard.writeText(<%= HttpUtility.JavaScriptStringEncode(Session("SiteURL") & "/pid=" & HttpUtility.UrlEncode(Request.QueryString("PasswordID")), True) %>); }
</script>
</telerik:RadCodeBlock></head>
<body>


    <form runat="server" id="form1">
     <telerik:RadScriptManager runat="server" ID="RadScriptManager1" />
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel runat="server" ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer">

         <div class="title"><asp:Image runat="server" ID="Image2" ImageUrl="~/images/web_link.png" ImageAlign="TextTop" /><asp:Label runat="server" ID="Label1" Text="Select Email Address" Font-Bold="True" /><telerik:RadComboBox runat="server" ID="UserCombobox" AllowCustomText="True" Width="350px" Height="150px" Skin="Windows7" DataSourceID="SqlDataSource1" DataTextField="UserDetails" DataValueField="EmailAddress" EmptyMessage="Search for people..." />
                                 <asp:SqlDataSource runat="server" ID="SqlDataSource1" ProviderName="System.Data.SqlClient" SelectCommand="SELECT FirstName + ' ' + Surname + '(' + EmailAddress + ')' AS UserDetails, EmailAddress FROM [UserAccounts] WHERE (EmailAddress <> '') AND (Enabled = 1) ORDER BY FirstName, Surname" ConnectionString="<%$ ConnectionStrings:PasswordstateConnectionString %>" />
                            </td>
                        </tr>
                        <tr>
                            <td style="height: 25px; width: 160px;"><asp:Label runat="server" ID="Label3" Text="Subject" Font-Bold="True" />
                            </td>
                            <td style="height: 25px;"><asp:TextBox runat="server" ID="EmailSubject" Width="345px" MaxLength="100" Text="Password Permalink" /><telerik:RadEditor runat="server" ID="RadEditor1" Skin="Windows7" Width="630px" Height="250px" AutoResizeHeight="False" ToolbarMode="Floating" ToolsFile="~/App_Data/RadEditorToolbarBasic.xml" StripFormattingOnPaste="MSWordRemoveAll" /><telerik:RadButton runat="server" ID="CloseButton" Skin="Windows7" Text="Close" OnClientClicked="Close_Window" CausesValidation="False" style="float: right;" /></td>
                                <td>&nbsp;</td>
                                <td><div id="d_clip_container"><div runat="server" id="d_clip_button" class="copypermalink" onclick="copyToClipboard()"></div></div></td>
                                <td>&nbsp;</td>
                                <td><telerik:RadButton runat="server" ID="SendEmailButton" Skin="Windows7" Text="Send Email" OnClientClick="return checkPageValid()" /></td>
                            </tr>
                        </table>         
                   </td>
                </tr>
                </table>
                </td>
            </tr>
        </table>
        <asp:RequiredFieldValidator runat="server" ID="RequiredFieldValidator1" ControlToValidate="UserCombobox" Display="None" ErrorMessage="Email Address is a required field" />
        <asp:ValidationSummary runat="server" ID="ValidationSummary1" Height="67px" ShowMessageBox="True" ShowSummary="False" />
        </div>
        </telerik:RadAjaxPanel>
         <div runat="server" id="PopUpMessage" class="popupmessage"></div>
        </div>
    </form>
</body>
</html>