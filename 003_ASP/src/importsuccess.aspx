<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="importsuccess.aspx.vb"  Inherits="passwords_shared_importsuccess" EnableEventValidation ="false"  validateRequest ="false" EnableSessionState="True" Debug="true" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
    <script type="text/javascript" src="/App_JScript/jquery-1.4.4.min.js"></script>
    <title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script type="text/javascript">

        $(document).ready(function () {
            ResizeWindow();
            document.getElementById('<% =ContinueButton.ClientID %>').focus();
           
        });

        function Pop() {
            popAnswer = '<% =Session("ReturnValue")%>';
            ResizeWindow();
        }

        function Notelerik_PopupClosedHandler(sender, eventArgs) {

            if (popAnswer != null) {
                var answer = popAnswer;
                popAnswer = null;
            };
        };
    </script>  
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server"></telerik:RadScriptManager>
    <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server"></telerik:RadToolTipManager>
    <div id="outerPageContainer" class="outerPageContainer">
    <telerik:RadAjaxPanel ID="MainPanel" runat="server" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">
     
    <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/iconUpload.png" />&nbsp;&nbsp;Import Password(s)</div> 
    <div class="line" style="width: 250px; margin-top: 2px;"></div>  
        <div style="padding: 10px; padding-top: 20px;">
            <div id="SuccessDiv" style="width: 100%;">
                <telerik:RadButton ID="ContinueButton" runat="server" Text="Continue" 
                    Skin="Windows7"></telerik:RadButton>
            </div>
        </div>
     </div>
    </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
