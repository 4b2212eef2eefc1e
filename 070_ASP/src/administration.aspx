<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="administration.aspx.vb" Inherits="navigation_administration" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <link href="~/App_Themes/nav_passwords.css" rel="stylesheet" type="text/css" />
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
<script type="text/javascript">

    function selectUserAccountsNode() {
        var treeView = $find("<%= RadTreeView1.ClientID %>");

        clearTree(treeView);

        //var treeNodeCollection = treeView.get_nodes();
        var treeNodeCollection = treeView.get_nodes();

        for (var i = 0; (i < treeNodeCollection.get_count()) ; i++) {
            if (treeNodeCollection.getNode(i).get_value() == "User Accounts") {
                treeNodeCollection.getNode(i).set_selected(true);
                //alert();
                //__doPostBack('<%= RadAjaxManager1.ClientID %>', treeNodeCollection.getNode(i).get_value());
            }
        }
    }


    function onNodeClicking(sender, args) {
        //alert("click");
        //if(args.get_node().get_parent().)
        var node = args.get_node();

        var treeView = $find("<%= RadTreeView1.ClientID %>");

        // Handle Administration node
        if (args.get_node().get_text() == "Administration" && args.get_node().get_parent().get_nodes != undefined) {
            treeView.getNodeByText("User Accounts").set_selected(true);
        }



        if (node.get_parent().get_text() == "Administration") {
            node.expand();
        }

        if (args.get_domEvent().target.tagName.toLowerCase() == "img") {
            if (node.get_selected()) {

            }
            else {
                node.set_selected();
                __doPostBack('<%= RadAjaxManager1.ClientID %>', node.get_value());
            }
        }
        else {
            __doPostBack('<%= RadAjaxManager1.ClientID %>', node.get_value());
        }

    }
</script>
    </telerik:RadCodeBlock>

</head>
<body>
<form id="form1" runat="server">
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
 <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server"  CssClass="mainPanel" Height="100%" Width="100%">
        <div id="innerPageContainer" class="innerPageContainer" style="padding: 0px;">
<div style="height: 20px;"></div>
        <telerik:RadTreeView ID="RadTreeView1" runat="server" Skin="Windows7" 
            OnClientNodeClicking="onNodeClicking" CssClass="navTree">
            <Nodes>
                <telerik:RadTreeNode ImageUrl="~/images/administration.png" Text="Administration" Value="Administration" Expanded="true" Selected="true">
                    <Nodes>
                        <telerik:RadTreeNode ImageUrl="~/images/group.png" Text="User Accounts" Value="User Accounts">
                        </telerik:RadTreeNode>
                        <telerik:RadTreeNode ImageUrl="~/images/securityadministrators.png" Text="Security Administrators"
                            Value="Security Administrators">
                        </telerik:RadTreeNode>
                        <telerik:RadTreeNode ImageUrl="~/images/securitygroups.png" Text="Security Groups"
                            Value="Security Groups">
                        </telerik:RadTreeNode>
                        <telerik:RadTreeNode ImageUrl="~/images/passwordlists.png" Text="Password Lists"
                            Value="Password Lists">
                        </telerik:RadTreeNode>
                        <telerik:RadTreeNode ImageUrl="~/images/passwordlisttemplates2.png" Text="Password List Templates"
                            Value="Password List Templates">
                        </telerik:RadTreeNode>
                        <telerik:RadTreeNode ImageUrl="~/images/folder.png" Text="Password Folders" 
                            Value="Password Folders">
                        </telerik:RadTreeNode>
                        <telerik:RadTreeNode ImageUrl="~/images/picture.png" Text="Custom Images" 
                            Value="Custom Images"></telerik:RadTreeNode>
                        <telerik:RadTreeNode ImageUrl="~/images/report.png" Text="Reporting" 
                            Value="Reporting">
                        </telerik:RadTreeNode>
                        <telerik:RadTreeNode ImageUrl="~/images/export.png" Text="Export All Passwords" Value="Export Passwords">
                        </telerik:RadTreeNode>
                        <telerik:RadTreeNode ImageUrl="~/images/tree_auditing.png" Text="Auditing" 
                            Value="Auditing - Admin Area">
                        </telerik:RadTreeNode>
                        <telerik:RadTreeNode ImageUrl="~/images/email.png" Text="Email Templates" Value="Email Templates">
                        </telerik:RadTreeNode>
                        <telerik:RadTreeNode ImageUrl="~/images/emailnotificationgroups.png" Text="Email Notification Groups"
                            Value="Email Notification Groups">
                        </telerik:RadTreeNode>
                        <telerik:RadTreeNode ImageUrl="~/images/passwordstrength.png" Text="Password Strength Policies"
                            Value="Password Strength Policies">
                        </telerik:RadTreeNode>
                        <telerik:RadTreeNode ImageUrl="~/images/badpasswords.png" Text="Bad Passwords" Value="Bad Passwords">
                        </telerik:RadTreeNode>
                        <telerik:RadTreeNode ImageUrl="~/images/passwordgenerator.png" Text="Password Generators"
                            Value="Password Generators">
                        </telerik:RadTreeNode>
                        <telerik:RadTreeNode ImageUrl="~/images/activedirectory.png" Text="Active Directory Domains"
                            Value="Active Directory Domains">
                        </telerik:RadTreeNode>
                        <telerik:RadTreeNode ImageUrl="~/images/webservers.png" Text="Authorized Web Servers"
                            Value="Authorized Web Servers">
                        </telerik:RadTreeNode>
                        <telerik:RadTreeNode ImageUrl="~/images/systemsettings.png" Text="System Settings" Value="System Settings">
                        </telerik:RadTreeNode>
                        <telerik:RadTreeNode ImageUrl="~/images/tab_accesspermissions.png" Text="Emergency Access" Value="Emergency Access">
                        </telerik:RadTreeNode>
                        <telerik:RadTreeNode ImageUrl="~/images/license.gif" Text="License Information" Value="License Information">
                        </telerik:RadTreeNode>
                    </Nodes>
                </telerik:RadTreeNode>
            </Nodes>
            <CollapseAnimation Type="OutQuint" Duration="100"></CollapseAnimation>
            <ExpandAnimation Duration="100"></ExpandAnimation>
        </telerik:RadTreeView>
    </div>
    </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
