<%@ Page Language="VB" AutoEventWireup="false" EnableSessionState="True" CodeBehind="Default.aspx.vb" Inherits="setup_navigation_default" Theme="" StylesheetTheme="" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link rel="stylesheet" href="~/App_Themes/stylesheet.css" type="text/css" />
    <title></title>
    <telerik:radcodeblock runat="server" id="RadCodeBlock1">
        <script type="text/javascript">
            function onNodeClicking(sender, args) {
                var node = args.get_node();
                var switchNodesActing = false;
                var nodeValue = node.get_value();

                if (nodeValue.indexOf('switch') > -1) {
                    switchNodesActing = true;
                }

                if (node.get_expanded() || switchNodesActing) {
                    switch (node.get_text()) {

                        //********************** PASSIVE VERSION (START) **********************
                        case 'Introduction':
                            parent.setContentPaneUrl('Introduction', '/setup/introduction.aspx');
                            break;

        <% If Session("PassiveNode") = True Then %>
        enableDisableTreeNodes('hide');
        <% End If %><% If Session("FormsBasedAuthentication") = True Then %>
        enableDisableFormsAuthenticationNodes('hide');
        <% End If %>

                        //********************** PASSIVE VERSION (END) **********************

                        case 'Switch to Passive' :
                            parent.switchNodes('Passive');
                            break;
                        case 'Switch to Active' :
                            parent.switchNodes('Active');
                            break;
                        case 'Database Settings' :
                            parent.setContentPaneUrl('Database Settings', '/setup/databasesettings.aspx');
                            break;
                        case 'Registration Details' :
                            parent.setContentPaneUrl('Registration Details', '/setup/registrationdetails.aspx');
                            break;
                        case 'System Settings' :
                            parent.setContentPaneUrl('System Settings', '/setup/systemsettings.aspx');
                            break;
                        case 'Link to FME' :
                            parent.setContentPaneUrl('Link to FME', '/google_earth/google_earth_view.aspx?FME_LoginSetup=1');
                            break;

                        case 'Create Admin Account' :
                <% If Session("FormsBasedAuthentication") = True Then %>
                    parent.setContentPaneUrl('Create Admin Account', '/setup/createadminaccountforms.aspx');
                <% Else %>
                    parent.setContentPaneUrl('Create Admin Account', '/setup/createadminaccount.aspx');
                <% End If %>
                            break;
                        case 'Setup Complete' :
                            parent.setContentPaneUrl('Setup Complete', '/setup/setupcomplete.aspx');
                            break;
                        case 'Back to Setup Introduction Page' :
                            parent.setContentPaneUrl('Introduction', '/setup/introduction.aspx');
                            break;
                    }
                }
            }
        </script>
    </telerik:radcodeblock>
</head>
<body>
<form id="form1" runat="server">
<div>
<telerik:RadScriptManager ID="RadScriptManager1" runat="server">
        </telerik:RadScriptManager>
<telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
            <AjaxSettings>
                <telerik:AjaxSetting AjaxControlID="RadTreeView1">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="RadTreeView1" UpdatePanelHeight="" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
            </AjaxSettings>
        </telerik:RadAjaxManager>
<div style="height: 20px;"></div>
        <telerik:RadTreeView ID="RadTreeView1" Runat="server" Skin="Windows7" CssClass="navTree" OnClientNodeClicking="onNodeClicking">
            <Nodes>
                <telerik:RadTreeNode Text="Welcome" Value="Welcome" ImageUrl="~/images/ps_logo_16x14.png" Expanded="true">
                    <Nodes>
                        <telerik:RadTreeNode Text="Introduction" Value="Introduction" ImageUrl="~/images/setup_introduction.png" Selected="true"></telerik:RadTreeNode>
                        <telerik:RadTreeNode Text="Database Settings" Value="Database Settings" ImageUrl="~/images/setup_database.png"></telerik:RadTreeNode>
                        <telerik:RadTreeNode Text="Registration Details" Value="Registration Details" ImageUrl="~/images/setup_registration.png"></telerik:RadTreeNode>
                        <telerik:RadTreeNode Text="System Settings" Value="System Settings" ImageUrl="~/images/setup_settings.png"></telerik:RadTreeNode>
                        <telerik:RadTreeNode Text="Create Admin Account" Value="Create Admin Account" ImageUrl="~/images/setup_createadminaccount.png"></telerik:RadTreeNode>
                        <telerik:RadTreeNode Text="Upgrade from V4.5" Value="Upgrade from V4.5" Visible="false" ImageUrl="~/images/setup_upgrade.png"></telerik:RadTreeNode>
                        <telerik:RadTreeNode Text="Setup Complete" Value="Setup Complete" ImageUrl="~/images/setup_complete.png"></telerik:RadTreeNode>
                    </Nodes>
                </telerik:RadTreeNode>
            </Nodes>
            <CollapseAnimation Type="OutQuint" Duration="100"></CollapseAnimation>
            <ExpandAnimation Duration="100"></ExpandAnimation>
        </telerik:RadTreeView>
    </div>
    </form>
</body>
</html>
