<%@ Page Language="VB" AutoEventWireup="false" EnableSessionState="True"
    CodeBehind="default.aspx.vb" Inherits="admin_default" %>

<%@ Register Assembly="Telerik.Web.UI" Namespace="Telerik.Web.UI" TagPrefix="telerik" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" type="text/css" rel="stylesheet" />
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script type="text/javascript">

        function pageLoad() {
            <% If Request.QueryString("RefreshAdminTree")="true" Then %>
            //Path is up to /defaultshell.aspx, down to /navshell.aspx, then down to /navigation/administration.aspx
            window.parent.RefreshAdminTree();
            <% End If %>
        }
</script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
        <telerik:RadStyleSheetManager ID="RadStyleSheetManager1" runat="server" />
        <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" EnableHistory="True">
    </telerik:RadAjaxManager>
       <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">
    <div class="title">
                <asp:Image ID="Image1" runat="server" ImageUrl="~/images/administration.png" ImageAlign="AbsBottom" />
                <b>Administration Home</b>
                <br />
                <br />
            </div>
            <p>
                The administration section contains options for managing the user and shared password database used by SharedPasswords
                .Net.
            </p>
            <br />
            <table border="0" cellspacing="0" cellpadding="0" width="100%">
                <tr style="vertical-align: top;">
                    <td style="white-space: nowrap;">
                        <asp:Image ID="Image3" runat="server" ImageUrl="~/images/about.gif" ImageAlign="AbsBottom" />
                    </td>
                    <td valign="bottom" align="right">
                        <asp:Image ID="Image2" runat="server" ImageUrl="~/images/statistics.gif" ImageAlign="AbsBottom" />
                        &nbsp;&nbsp;<b>Statistics:&nbsp;</b>&nbsp;&nbsp;
                    </td>
                </tr>
                <tr style="vertical-align: top;">
                    <td colspan="2">
                        <table cellspacing="0">
                        <tr>
                            <td class="style16">
                                <asp:Label ID="VersionLabel" runat="server" Text=""></asp:Label></td>
                        </tr>
                        <tr>
                            <td class="style16">
                                Build Number : <asp:Label ID="BuildNoLabel" runat="server" Text=""></asp:Label>
                            </td>
                        </tr>
                        <tr id="tr2">
                            <td class="style16">
                                1) High Level Features :
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                &nbsp;&nbsp;- Views shared and master password databases.
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                &nbsp;&nbsp;- Insertion, editing, sharing and deletion control of passwords.
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                &nbsp;&nbsp;- Administers user security roles and permissions.
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                &nbsp;&nbsp;- User login authentication.
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                &nbsp;&nbsp;- Individual audit trail of user opperations.
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                &nbsp;&nbsp;- Reports to review existing user access, user modifications and password
                                expirations.
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                2) Database :
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                &nbsp;&nbsp;- It supports per-record transactional protection with isolation levels
                                    on changes with rollback support. When a change to the data is operated transactions
                                    stage multiple changes in the data table. Each change is associated with a unique
                                    transaction Id enabling transaction isolation levels on changes. Changes are only
                                    seen within a transaction by the operator making the change until operations are
                                    complete. When operations are complete without errors, the data is updated as an
                                    atomic transaction on the data source.
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                3) Encryption :
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                &nbsp;&nbsp;- Public private key pairing is utilised for data transfer of
                                    end-user related data. Three types of operations are supported including; password
                                    copy operations (non-displayed), change password operations and the retrieving of
                                    keypairs.
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                4) Users :
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                &nbsp;&nbsp;- Supports Default Built-in Security Groups: The built-in user security 
                                    roles have specifically defined permissions assigned to protect unauthorised access 
                                    to password information.
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                &nbsp;&nbsp;- Adding New User &amp; Resetting A User Password When adding a new user or 
                                    resetting a users password, the CoreSecurityAdmin role can either enter a password 
                                    for the user, or send a randomly generated password to the users email address 
                                    stored with their record. By default, upon a users initial login, they will be prompted 
                                    to change the password prior to being allowed access to the system, the security 
                                    administrator can disable this functionality, or enforce this functionality.
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                5) Passwords :
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                &nbsp;&nbsp;- Stored Password Composition Rules Passwords are composed of a Display 
                                    Name, Username, Password, Expires In, Authorised Persons and a set of Notes. Independent 
                                    from the Password field, each field is encrypted on the client-side prior to inserting 
                                    a password. When decrypting a password, meta data about the password is first decrypted, 
                                    once decrypted the password can be displayed. However, the actual password itself 
                                    is not displayed, it is only decrypted when the user requests to copy the password 
                                    into their clipboard, at which point a client-side function performs the decryption. 
                                    Each time a password is copied to the clipboard, an individual event is generated 
                                    within the audit trail
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                &nbsp;&nbsp;- Changing Stored Passwords When a request is made to change a password, 
                                    a new modal page is opened where the user initiating the change enters the new password. 
                                    Once the password is entered, an event is raised to the web page behind it, and 
                                    the password is entered into the original web form, ready to be submitted to the 
                                    server
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                6) Reports (Statistics) :
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                &nbsp;&nbsp;- Displays three types of reports including; password history, daily modifications
                                    and a list of expired passwords
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                Total Users:
                                <asp:Label ID="UsersLabel" runat="server" Text=""></asp:Label>
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                Security Administrators:
                                <asp:Label ID="SecurityAdministratorsLabel" runat="server" Text=""></asp:Label>
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                Total Shared Password Lists:
                                <asp:Label ID="SharedPasswordListsLabel" runat="server" Text=""></asp:Label>
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                Total Shared Passwords:
                                <asp:Label ID="SharedPasswordsLabel" runat="server" Text=""></asp:Label>
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                Total Expired Shared Passwords:
                                <asp:Label ID="ExpiredSharedPasswordsLabel" runat="server" Text=""></asp:Label>
                            </td>
                        </tr>
                        <tr>
                            <td class="style16">
                                Total Audit Events:
                                <asp:Label ID="AuditEventsLabel" runat="server" Text=""></asp:Label>
                            </td>
                        </tr>
                    </table>
                </td>
            </tr>
        </table>
        </div>
        </telerik:RadAjaxPanel>
        </div>
    </form>
</body>
</html>
