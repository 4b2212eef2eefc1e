<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="databasesettings.aspx.vb" Inherits="setup_databasesettings" ViewStateEncryptionMode="Always" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link rel="stylesheet" type="text/css" href="~/App_Themes/stylesheet.css" />
<script src="/App_JScript/jquery-1.4.4.min.js" type="text/javascript"></script>
    <title></title>

<style type="text/css">

    .style1
    {
        width: 176px;
    }

    </style>
<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
<script type="text/javascript">
    function pageLoad() {
        parent.goNav('Database Settings');
    }
    // Next is only valid once Test Connection has ticked the box
    function ValidateRadio(source, args) {
        args.IsValid = document.getElementById('<%= DatabaseConnectivityTested.ClientID %>_0').checked;
    }
    function showHideConnectionProblems() {
        var d = document.getElementById('<%= ConnectionFailureReasons.ClientID %>');
        d.style.display = (d.style.display == 'none') ? 'block' : 'none';
    }
    function testDatabaseSettings() {
        document.getElementById('LoadingImage').style.display = 'block';
        return true;
    }
    function showLoadingMessageImage() {
        document.getElementById('LoadingImage').style.display = 'block';
        return true;
    }
</script>
</telerik:RadCodeBlock>
</head>
<body class="helpBody">
    <form id="form1" runat="server">
     <telerik:RadScriptManager ID="RadScriptManager1" runat="server"></telerik:RadScriptManager>
    <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" AutoTooltipify="True" 
        Skin="Windows7" OffsetY="15" AutoCloseDelay="20000" Position="BottomRight">
    </telerik:RadToolTipManager>
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
    </telerik:RadAjaxManager>
     <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" CssClass="mainPanel" Height="100%" Width="100%">
            <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">

         <div class="helpTitle"><asp:Image ID="Image1" runat="server" ImageUrl="~/images/setup_database.png" ImageAlign="TextTop" />Database Settings</div>
        <asp:LinkButton ID="LinkButton1" runat="server" CssClass="stLink" CausesValidation="False"
            OnClientClick="showHideConnectionProblems(); return false;">Possible Connection Failure Reasons.</asp:LinkButton>
        <div id="ConnectionFailureReasons" runat="server" style="display: none;"></div>
        <table border="0" cellpadding="0" cellspacing="1">
            <tr>
                <td class="style1">Database Server</td>
                <td><telerik:RadComboBox ID="SQLServerVersion" runat="server" Skin="Windows7" Width="245px" OnClientSelectedIndexChanged="checkDBVersion">
                    <Items>
                        <telerik:RadComboBoxItem Text="SQL Server 2005" Value="SQL2005" />
                        <telerik:RadComboBoxItem Text="SQL Server 2008" Value="SQL2008" Selected="true" />
                        <telerik:RadComboBoxItem Text="SQL Server 2012" Value="SQL2012" />
                        <telerik:RadComboBoxItem Text="SQL Server 2005 Express" Value="SQL2005Express" />
                        <telerik:RadComboBoxItem Text="SQL Server 2008 Express" Value="SQL2008Express" />
                        <telerik:RadComboBoxItem Text="SQL Server 2012 Express" Value="SQL2012Express" />
                    </Items>
                </telerik:RadComboBox>&nbsp;
                    <asp:Image ID="HintButton" runat="server" ImageUrl="~/images/viewguide.png" ImageAlign="AbsMiddle"
                        ToolTip="<br />SQL Server can be either 32bit or 64bit, or any of the normal <br />variations i.e. Standard, Enterprise, etc.<br /><br />" /></td>
            </tr>
            <tr>
                <td class="style1">Database Server Name</td>
                <td><asp:TextBox ID="DatabaseServerName" runat="server" Width="240px" />&nbsp;
                  <asp:Image ID="Image3" runat="server" ImageUrl="~/images/viewguide.png" ImageAlign="AbsMiddle"
                      ToolTip="<br />The name of the server hosting your SQL Database<br /><br />" /></td>
            </tr>
            <tr>
                <td class="style1">Instance Name</td>
                <td><asp:TextBox ID="InstanceName" runat="server" Width="240px" />&nbsp;
                  <asp:Image ID="Image2" runat="server" ImageUrl="~/images/viewguide.png" ImageAlign="AbsMiddle"
                      ToolTip="<br />If your SQL Server has been installed with an Instance Name, then you need to specify it here.<br /><br />By default, SQL Express installs with the Instance Name SQLExpress.<br /><br />" /></td>
            </tr>
            <tr>
                <td class="style1">SQL Login Name (Database Creation)</td>
                <td><asp:TextBox ID="SQLLoginName" runat="server" Width="240px" Text="sa" />&nbsp;
                  <asp:Image ID="Image4" runat="server" ImageUrl="~/images/viewguide.png" ImageAlign="AbsMiddle"
                      ToolTip="<br />You must specify an SQL Account with sufficient privileages to create a new database. <br /><br />Please do not specify a Windows account here.<br /><br />" /></td>
            </tr>
            <tr>
                <td class="style1">Password (Database Creation)</td>
                <td><asp:TextBox ID="Password" runat="server" Width="240px" TextMode="Password" AutoCompleteType="Disabled" /></td>
            </tr>
            <tr>
                <td colspan="2"><asp:CheckBoxList ID="DatabaseConnectivityTested" runat="server" RepeatDirection="Horizontal">
                    <asp:ListItem Value="True" Selected="False" onclick="this.checked = false;" Text="I have clicked on the 'Test Connection' link" />
                </asp:CheckBoxList></td>
            </tr>
        </table>
        <table width="100%"><tr>
       <td><div><asp:Label ID="StatusLabel" runat="server" Text="Not tested" style="float: left;" /><img id="LoadingImage" src="/images/loading.gif" alt="" style="display: none; float: left; padding-left: 5px;" />
       </div></td>
       <td><div style="text-align: right">
        <asp:LinkButton ID="TestConnectionButton" runat="server" Text="Test Connection" CssClass="stLink" CausesValidation="False"
            OnClientClick="return testDatabaseSettings()" ToolTip="Next button will be enabled after a successful Test Connection" />&nbsp;|&nbsp;
        <asp:LinkButton ID="NextButton" runat="server" Text="Next" CssClass="stLink" OnClientClick="return showLoadingMessageImage()" Enabled="False" />
        </div></td>
       </tr>
        </table>

    <br /><br />
    <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="DatabaseServerName" Display="None"
        ErrorMessage="Database Server Name is a required field"></asp:RequiredFieldValidator>
    <asp:RequiredFieldValidator ID="RequiredFieldValidator2" runat="server" ControlToValidate="SQLLoginName" Display="None"
        ErrorMessage="SQL Login Name (Database Creation) is a required field"></asp:RequiredFieldValidator>
    <asp:RequiredFieldValidator ID="RequiredFieldValidator3" runat="server" ControlToValidate="Password" Display="None"
        ErrorMessage="Password (Database Creation) is a required field"></asp:RequiredFieldValidator>
    <asp:CustomValidator ID="CustomValidator1" runat="server" ClientValidationFunction="ValidateRadio" Display="None"
        ErrorMessage="Please test your database connectivity settings before clicking 'Next'"></asp:CustomValidator>
    <asp:ValidationSummary ID="ValidationSummary1" runat="server" Height="67px" ShowMessageBox="True" ShowSummary="False" />

        <!-- End of Content Area -->
        <br /><br />
        </div>
        </telerik:RadAjaxPanel>
        </div>
    </form>
</body>
</html>
