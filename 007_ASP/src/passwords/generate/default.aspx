<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="default.aspx.vb" Inherits="passwords_generate_default" %>


<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.0 Transitional//EN" "http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1"><link runat="server" Href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/cs_library.min.js"></script>
<script type="text/javascript" src="/App_JScript/jquery-1.4.4.min.js"></script>
    <title runat="server"></title>
<script type="text/javascript">
function selectAll() { var t = document.getElementById('RandomPasswords'); t.focus(); t.select(); }
function checkPageValid() { return typeof Page_ClientValidate != 'function' || Page_ClientValidate(); }
// A section's validators (AS_..., WP_...) follow its check box (Mono's validation script reads _enabled);
// the check box's postback then switches the section's fields and validators on the server.
function ToggleAlphaSpecialValidation(checkBox) { enableValidators('AS_', checkBox.checked); }
function ToggleWordPhraseValidation(checkBox) { enableValidators('WP_', checkBox.checked); }
function enableValidators(prefix, enable) {
    for (var i = 0; i < Page_Validators.length; i++) if (Page_Validators[i].id.indexOf(prefix) == 0) Page_Validators[i]._enabled = enable;
}
</script></head>
<body>
    <form runat="server" id="form1">
     <telerik:RadScriptManager runat="server" ID="RadScriptManager1" />
    <telerik:RadAjaxManager runat="server" ID="RadAjaxManager1" EnableHistory="True"><AjaxSettings><telerik:AjaxSetting AjaxControlID="IncludeAlphaSpecial"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="MainPanel" UpdatePanelRenderMode="Inline" /></UpdatedControls></telerik:AjaxSetting><telerik:AjaxSetting AjaxControlID="IncludeWordPhrases"><UpdatedControls><telerik:AjaxUpdatedControl ControlID="MainPanel" UpdatePanelRenderMode="Inline" /></UpdatedControls></telerik:AjaxSetting></AjaxSettings></telerik:RadAjaxManager>

   <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel runat="server" ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">

         <div class="title"><asp:Image runat="server" ID="Image2" ImageUrl="~/images/generatepassword.png" ImageAlign="AbsBottom" />&nbsp;Password Generator</div> 
    <div class="line" style="width: 180px; margin-top: 2px;"></div> 
    
    Please use the various tabs below to specify options for your Personal Password Generator options.
    
    <br /><br /><br />
    
    <telerik:RadTabStrip runat="server" ID="RadTabStrip1" Orientation="HorizontalTop" Width="679px" SelectedIndex="0" MultiPageID="RadMultiPage1" Skin="Windows7" CausesValidation="False"><Tabs><telerik:RadTab Text="Generate Passwords" /><telerik:RadTab Text="Alphanumerics & Special Characters" /><telerik:RadTab Text="Word Phrases" /></Tabs></telerik:RadTabStrip>
    <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->
    <telerik:RadMultiPage runat="server" ID="RadMultiPage1" SelectedIndex="0" Width="675px" CssClass="multiPage" BorderStyle="Solid" BorderWidth="2px" BorderColor="#DFE9F5">

    <!-- Beginning of Generate Passwords Tab -->

        <telerik:RadPageView runat="server" ID="GeneratePasswordsPage">
            <div style="padding: 15px;">
                <table>
                    <tr>
                        <td style="width: 130px; height: 25px;">Number of Passwords</td>
                        <td>:</td>
                        <td><asp:TextBox runat="server" ID="NoPasswords" Width="50px" /></td>
                        <td style="padding-left: 10px;">
                            <asp:LinkButton runat="server" ID="GenerateButton" CssClass="stLink" CausesValidation="True">Generate Passwords</asp:LinkButton>&nbsp;|&nbsp;
                            <asp:LinkButton runat="server" ID="SelectAllButton" CssClass="stLink" CausesValidation="False" OnClientClick="selectAll(); return false;">Select All</asp:LinkButton>                            
                        </td>
                    </tr>
                </table>                   
                <br />
                <asp:TextBox runat="server" ID="RandomPasswords" TextMode="MultiLine" style="width: 630px; height: 335px; font-size: 13px;" />                    
            </div>
        </telerik:RadPageView>

    <!-- End of Generate Passwords Tab -->

    <!-- Beginning of Alphanumerics & Special Characters Tab -->
        <telerik:RadPageView runat="server" ID="AlphaSpecPage">
                                
            <div style="padding: 15px;">
                
                <asp:CheckBox runat="server" ID="IncludeAlphaSpecial" Text="Include Alphanumerics & Special Characters" AutoPostBack="True" onclick="ToggleAlphaSpecialValidation(this);" />
                <br /><br />

                <fieldset class="fieldset1" style="width: 480px;">
                <legend>Quantity</legend>
                    <div style="padding-top: 10px; padding-left: 5px;">
                        Length : <asp:TextBox runat="server" ID="MinLength" Width="50px" /> Min <asp:TextBox runat="server" ID="MaxLength" Width="50px" /><asp:CheckBox runat="server" ID="LowerCaseChars" Text="Lower-case" /></td>
                            <td style="width: 10px;"></td>
                            <td><asp:CheckBox runat="server" ID="UpperCaseChars" Text="Upper-case" /></td>
                            <td style="width: 10px;"></td>
                            <td><asp:CheckBox runat="server" ID="NumberChars" Text="Numbers" /></td>
                        </tr>
                    </table>

                     <table>
                        <tr>
                            <td><asp:CheckBox runat="server" ID="IncludeHigherAlphaRatio" Text="Include higher ratio of alphanumerics vs special characters" /></td>
                        </tr>
                    </table>
                    <table>
                        <tr>
                            <td><asp:CheckBox runat="server" ID="IncludeAmbiguousChars" Text="Include ambiguous alphanumerics (I, l, and 1)" /><asp:CheckBox runat="server" ID="IncludeSpecialChars" Text="Include the following special characters" /></td>
                        </tr>
                        <tr>
                            <td><asp:TextBox runat="server" ID="SpecialChars" Width="250px" MaxLength="30" /></td>
                        </tr>
                        <tr>
                            <td><br /><asp:CheckBox runat="server" ID="IncludeBrackets" Text="Include the following brackets" /></td>
                        </tr>
                        <tr>
                            <td><asp:TextBox runat="server" ID="BracketChars" Width="250px" MaxLength="15" /></td>
                        </tr>
                    </table> 
                </fieldset>                      
            </div>

        </telerik:RadPageView>

    <!-- End of Alphanumerics & Special Characters Tab -->

    <!-- Beginning of Word Phrases Tab -->
        <telerik:RadPageView runat="server" ID="WordPhrasePage">
        <div style="padding: 15px;">
        
            <asp:CheckBox runat="server" ID="IncludeWordPhrases" Text="Include Word Phrases" AutoPostBack="True" onclick="ToggleWordPhraseValidation(this);" /><asp:TextBox runat="server" ID="NumberOfWords" Width="50px" /></td>
                        </tr>
                        <tr>
                            <td style="width: 150px;">Maximum Word Length : </td>
                            <td><asp:TextBox runat="server" ID="MaxWordLength" Width="50px" /><asp:RadioButtonList runat="server" ID="PrefixAppend" RepeatDirection="Vertical" AutoPostBack="False"><asp:ListItem Value="P" Text="Prefix Words to Alphanumerics & Special Characters" /><asp:ListItem Value="A" Text="Append Words to Alphanumerics & Special Characters" /><asp:ListItem Value="I" Text="Insert Randomly into Alphanumerics & Special Characters" /></asp:RadioButtonList><asp:RadioButtonList runat="server" ID="SeparateWords" RepeatDirection="Vertical" AutoPostBack="False"><asp:ListItem Value="D" Text="Separate Words with Dashes" /><asp:ListItem Value="S" Text="Separate Words with Spaces" /><asp:ListItem Value="N" Text="No Separation" /></asp:RadioButtonList>
                </fieldset>
                </td>               
            </tr>
            </table>  
                                          
        </div>                                                        
        </telerik:RadPageView>

    <!-- End of Word Phrases Tab -->
    </telerik:RadMultiPage> 
        <div style="width: 679px; text-align: right; float: left; padding-top: 5px;">
            <asp:LinkButton runat="server" ID="HelpButton" CssClass="stLink" CausesValidation="False" ToolTip="Show help information" OnClientClick="top.openMyRadWindow('/help/passwords/generate/default.aspx', '850', '320'); return false;">Help</asp:LinkButton>&nbsp;|&nbsp;
            <asp:LinkButton runat="server" ID="SaveButton" CssClass="stLink" CausesValidation="True" ToolTip="Save the password generation options" OnClientClick="return checkPageValid()">Save Options</asp:LinkButton>
        </div>
        <div style="width: 321px; text-align: right; float: left;"></div>
        </div>
    </telerik:RadAjaxPanel>

    </div>
    <asp:RegularExpressionValidator runat="server" ID="NumberPasswords_ExpressionValidator" ControlToValidate="NoPasswords" Display="None" ValidationExpression="\b\d+\b" ErrorMessage="Please enter a positive integer value for Number of Passwords - Generate Passwords Tab" />
    <asp:RequiredFieldValidator runat="server" ID="NumberPasswords_RequiredFieldValidator" ControlToValidate="NoPasswords" Display="None" ErrorMessage="Number of Passwords is a required field - Generate Passwords Tab" />
    
    <asp:RegularExpressionValidator runat="server" ID="AS_MinLength_ExpressionsValidator" ControlToValidate="MinLength" Display="None" ValidationExpression="\b\d+\b" ErrorMessage="Please enter a positive integer value for Min Length - Alpha & Numerics Tab" />
    <asp:RegularExpressionValidator runat="server" ID="AS_MaxLength_ExpressionValidator" ControlToValidate="MaxLength" Display="None" ValidationExpression="\b\d+\b" ErrorMessage="Please enter a positive integer value for Max Length - Alpha & Numerics Tab" />
    <asp:RequiredFieldValidator runat="server" ID="AS_MinLength_RequiredFieldValidator" ControlToValidate="MinLength" Display="None" ErrorMessage="Min Length is a required field - Alpha & Numerics Tab" />
    <asp:RequiredFieldValidator runat="server" ID="AS_MaxLength_RequiredFieldValidator" ControlToValidate="MaxLength" Display="None" ErrorMessage="Max Length is a required field - Alpha & Numerics Tab" />

    <asp:RegularExpressionValidator runat="server" ID="WP_NumberWords_RegularExpressionValidator" ControlToValidate="NumberOfWords" Display="None" ValidationExpression="\b\d+\b" ErrorMessage="Please enter a positive integer value for Number Of Words - Word Phrases Tab" />
    <asp:RegularExpressionValidator runat="server" ID="WP_MaximumWords_RegularExpressionValidator" ControlToValidate="MaxWordLength" Display="None" ValidationExpression="\b\d+\b" ErrorMessage="Please enter a positive integer value for Maximum Word Length - Word Phrases Tab" />
    <asp:RequiredFieldValidator runat="server" ID="WP_NumberWords_RequiredFieldValidator" ControlToValidate="NumberOfWords" Display="None" ErrorMessage="Number Of Words is a required field - Word Phrases Tab" />
    <asp:RequiredFieldValidator runat="server" ID="WP_MaximumWords_RequiredFieldValidator" ControlToValidate="MaxWordLength" Display="None" ErrorMessage="Maximum Word Length is a required field - Word Phrases Tab" />
        
    <asp:ValidationSummary runat="server" ID="ValidationSummary1" ShowMessageBox="True" ShowSummary="False" />

    <div runat="server" id="PopUpMessage" class="popupmessage"></div>
 </form>
</body>
</html>