<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="default.aspx.vb" Inherits="passwords_shared_default" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <link href="~/App_Themes/stylesheetv6.css" rel="stylesheet" type="text/css" />
    <link href="~/App_Themes/Menu.Metro.css" rel="stylesheet" type="text/css" />
    <link href="~/App_Themes/kendo.dataviz.min.css" rel="stylesheet" type="text/css" />
    <script type="text/javascript" src="/App_JScript/ZeroClipboard.js"></script>
    <script type="text/javascript" src="/App_JScript/cs_library.min.js"></script>
    <script type="text/javascript" src="/App_JScript/jquery-1.8.2.min.js"></script>
    <script type="text/javascript" src="/App_JScript/Dataviz/kendo.dataviz.min.js"></script>
    <title>Passwordstate</title>
<style type="text/css">
    
   #searchSubmit1{  
       margin-top: 2px;
       position: absolute;
	   margin-left: -21px !important;
   }  
</style>
<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
        <script language="javascript" type="text/javascript">

        function pageLoad(sender, args) {
            if (!args.get_isPartialLoad()) {

                if (top.GetCookie('default-tile-is-opened') != "yes")
                    top.OpenPageInMainPage("/help/useful_links.aspx");

                top.SetCookie('default-tile-is-opened', 'yes', 2628000000);

                setTimeout(function () {
                    <% If Request.QueryString("QuickNav") <> "true" Then%> //we only do this if we haven't navigated from the Quick Navigation listbox in /navigation/passwords.aspx
                    var comboBox = $find("<%=RadComboBox1.ClientID%>");
                    var input = comboBox.get_inputDomElement();
                    input.focus();
                    <% End If %>
                    }, 100);
            }
        }

        <% If Session("PassiveNode") = False AndAlso Session("ShowTour") = True Then %>
            //Opening the tour popup window
            top.openMyRadWindow('/help/tips/viewtour.aspx', 615, 390);

            <% End If%>

            function CheckInPasswords(c) {
                var ajaxManager = $find("<%= RadAjaxManager1.ClientID %>");
                ajaxManager.ajaxRequest(c);
            }

            $(document).ready(function () {

                <!-- idle session time handling -->
                idleTimer = null;
                idleState = false;
                checkinPasswordsOnceOff = false;

            <% If Session("AutoHidePasswords").ToString() <> "" Then%>
                timeOutValue = parseInt(<%= Session("AutoHidePasswords")%>) * 1000;
                <% End If%>

            <% If Session("AutoHidePasswordsComplexity").ToString() <> "" Then%>
                //complexity string
                var c = "<%=Session("AutoHidePasswordsComplexity")%>";
                checkinPasswordsOnceOff = true;
                <% End If%>

            <% If Session("AutoHidePasswordsLength").ToString() <> "" Then%>
                //length string
                var c = "<%=Session("AutoHidePasswordsLength")%>";
                checkinPasswordsOnceOff = true;
                <% End If %>

                function idleTimerObj() {

                    if (idleState == true) {
                        // user is coming back to the computer, so reload the page
                        if (checkinPasswordsOnceOff == false) { top.location = window.location.href; }
                    }
                    else {
                        console.log('executing CheckInPasswords')
                        // User hasn't been active for the period of time specified in the site Admin | Site Configuration
                        CheckInPasswords(c);
                        idleState = true;
                    }
                }

                idleTimer = null;
                idleState = false;
                idleWait = timeOutValue;

                (document.onclick = resetStateAndTimer)();

                <!-- end idle session handling -->

            });

        </script>
    </telerik:RadCodeBlock>
</head>
<body>
    <asp:Timer ID="Timer1" runat="server" Interval="100000" Enabled="false" />
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server"></telerik:RadScriptManager>
        <telerik:RadFilter ID="RadFilter1" runat="server" FilterContainerID="RadGrid1" Visible="false" />
        <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
            <AjaxSettings>
                <telerik:AjaxSetting AjaxControlID="someUniqueID">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="MainPanel" />
                        <telerik:AjaxUpdatedControl ControlID="graphType" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
            </AjaxSettings>
        </telerik:RadAjaxManager>
</body>
</html>
