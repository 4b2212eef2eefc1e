<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="resetpassword.aspx.vb" Inherits="preferences_resetpassword" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server"><link href="~/App_Themes/stylesheet.css" type="text/css" rel="stylesheet" />
<script type="text/javascript" src="/App_JScript/cs_library.min.js"></script>
<script type="text/javascript" src="/App_JScript/ZeroClipboard.js"></script>
<script type="text/javascript" src="/App_JScript/jquery-1.4.4.min.js"></script>
    <title>Passwordstate</title>    

    <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">
        <script type="text/javascript">

            function checkPageValid()
            {
                if (Page_IsValid) {
                    if (checkStrength() == false) {
                        alert('Please choose a stronger password');
                        return false;
                    }
                }
                else {
                    return false;
                }
            }

            function checkStrength() {

                var textBox = $get("<%= Password.ClientID %>");
                var behaviors = Sys.UI.Behavior.getBehaviors(textBox);
                for (var i = 0; i < behaviors.length; i++) {
                    if (behaviors[i]._passedInnerTest) {
                        return behaviors[i]._passedInnerTest(textBox.value);
                    }
                }
                return true;
            }

        </script>
    </telerik:RadCodeBlock>    

</head>
<body onload="init();" style="overflow: hidden;">
    <form id="form1" runat="server">
    <telerik:RadScriptManager runat="server" ID="RadScriptManager1"></telerik:RadScriptManager>
    <telerik:RadToolTipManager runat="server" ID="RadToolTipManager1" OffsetY="15" AutoTooltipify="true" Skin="Windows7" AutoCloseDelay="20000" Position="BottomRight"></telerik:RadToolTipManager>    
    <telerik:RadAjaxManager runat="server" ID="RadAjaxManager1">
        <AjaxSettings>
            <telerik:AjaxSetting AjaxControlID="VisibilityButton" >
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="RadAjaxPanel1" />
                </UpdatedControls>
            </telerik:AjaxSetting>
        </AjaxSettings>
    </telerik:RadAjaxManager>
    <!-- We need to set the Body overflow to hidden, and outerPageContainer to visible as the PasswordStrength control was causing the page scrollbar to appear -->
   <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel runat="server" CssClass="mainPanel" ID="MainPanel" Width="100%" Height="100%">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">
    <div class="title"><asp:Image runat="server" ID="Image2" ImageUrl="~/images/resetpassword.png" ImageAlign="TextTop" />&nbsp;&nbsp;Reset Login Password</div> 
    <div class="line" style="width: 200px; margin-top: 2px;"></div>  

        <telerik:RadCodeBlock ID="RadCodeBlock2" runat="server">
            To reset your password for Passwordstate, please fill in the details below.<br /><br /><br />
        </telerik:RadCodeBlock>

        <telerik:RadAjaxPanel runat="server" ID="RadAjaxPanel1">
        <div id="wrapper" style="width: 100%; text-align: left;">
  
            <div style="height: 30px;" id="PasswordDiv" runat="server">
                <div style="float: left; width: 125px;"><asp:Label ID="Label17" runat="server" Text="Password" /><span class="requiredField" id="Password_Required" runat="server">*</span></div>
                <div style="float: left; width: 275px;"><asp:TextBox runat="server" ID="Password" CssClass="floatLeft" AutoCompleteType="Disabled" Width="300px" TextMode="Password" /></div>
            </div>
            <div style="height: 30px;" id="ConfirmPasswordDiv" runat="server">
                <div style="float: left; width: 125px;"><asp:Label ID="Label20" runat="server" Text="Confirm Password" /><span class="requiredField" id="ConfirmPassword_Required" runat="server">*</span></div>
                <div style="float: left; width: 275px;"><asp:TextBox runat="server" ID="ConfirmPassword" Width="300px" TextMode="Password" AutoCompleteType="Disabled" /></div>
            </div>
            <div style="height: 27px;" id="PasswordStrengthDiv" runat="server">
                <div style="float: left; width: 125px; height: 27px;"><asp:Label ID="Label1" runat="server" Text="Password Strength" Height="27px" /></div>
                <asp:Image runat="server" ID="Image3" ImageUrl="~/images/pstrength0_l.png" ImageAlign="AbsMiddle" CausesValidation="false" />
                <asp:PasswordStrength runat="server" ID="PasswordStrength" TargetControlID="Password" DisplayPosition="BelowLeft" StrengthIndicatorType="Text" TextStrengthDescriptionStyles="passwordStrength1;passwordStrength2;passwordStrength3;passwordStrength4;passwordStrength5" TextStrengthDescriptions=";;;;" PrefixText="&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" HelpStatusLabelID="StrengthHelpLabel" />
                <asp:Label ID="StrengthHelpLabel" runat="server" style="padding-left: 5px; height: 27px;" />
            </div>
            
            <div class="line" style="width: 432px; position: relative;"></div>
            <div style="width: 423px; text-align: right;" id="ButtonsDiv" runat="server"> 
                <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink" OnClientClick="top.document.location.href='/'; return false;" CausesValidation="False">Cancel</asp:LinkButton> | <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink" OnClientClick="return checkPageValid()">Save</asp:LinkButton>
            </div>
        </div>
       </telerik:RadAjaxPanel>
     </div>
     </telerik:RadAjaxPanel>

        <asp:RequiredFieldValidator ID="Password_RequiredFieldValidator" runat="server" ControlToValidate="Password" Display="None" ErrorMessage="Password is a required field" />
        <asp:RequiredFieldValidator ID="ConfirmPassword_RequiredFieldValidator" runat="server" ControlToValidate="ConfirmPassword" Display="None" ErrorMessage="Confirm Password is a required field" />
        <asp:CompareValidator ID="CompareValidator1" runat="server" ControlToValidate="ConfirmPassword" ControlToCompare="Password" Display="None" ErrorMessage="The Password and Confirm Password fields must match." /> 
        <asp:CompareValidator ID="CompareValidator2" runat="server" ControlToValidate="Password" ControlToCompare="ConfirmPassword" Display="None" ErrorMessage="The Password and Confirm Password fields must match."></asp:CompareValidator> 
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="true" ShowSummary="False" />

        <div class="popupmessage" id="PopUpMessage" runat="server"></div> 
    </div>
    </form>
</body>
</html>
