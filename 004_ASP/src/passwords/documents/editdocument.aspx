<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="editdocument.aspx.vb"
    Inherits="passwords_documents_editdocument" EnableViewState="true" %>

<%@ Register Assembly="Telerik.Web.UI" Namespace="Telerik.Web.UI" TagPrefix="telerik" %>
<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<script type="text/javascript" src="/App_JScript/jquery-1.4.4.min.js"></script>
<link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" /><title></title>

    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
        <script type="text/javascript">
            function Cancel_Clicked(sender, eventArgs) {
                var elementCancel = document.getElementById("Body_CancelButton");
                var dialog = $find(elementCancel.value);
                var dialogArguments = dialog.get_argument();

                closeDialog(false);
            }

            function Save_Document_Clicked(sender, eventArgs) {
                var quill = Editor.quill;
                var documentname = $('#' + "Body_DocumentName").val().trim().replace(/[&]/g, "~");
                var desc = $('#' + "Body_Description").val().trim().replace(/[&]/g, "~");

                if (documentname == "") {
                    alert("Enter file name before saving the file.", "error", "");
                }
                else if (quill.getText().trim() == "") {
                    alert("There is no content available to save.<br />Enter appropriate content in the editor and save the document.", "error", "");
                }
                else {
                    var elementSave = document.getElementById("Body_SaveButton");
                    var dialog = $find(elementSave.value);
                    var dialogArguments = dialog.get_argument();

                    var elem = document.getElementById("Body_LinkID");
                    var linkid = elem.value;

                    // create base64 indicator...
                    var fileExtension = GetExtension("Save");

                    // create base64 extension for document...
                    var base64IndicatorExtension = GetBase64Extension(fileExtension);

                    // clean up from potentially existing base64 extension...
                    documentname = CleanFileName(documentname, base64IndicatorExtension);

                    // start saving...
                    RunSaveMethod(quill, documentname, desc, linkid, base64IndicatorExtension);

                    closeDialog(true);
                }

            }

            function Save_Changes() {
                var quill = Editor.quill;
                document.getElementById("Body_SaveChangesButton").click();
            }
            
        </script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
<telerik:RadScriptManager ID="RadScriptManager1" runat="server">
    </telerik:RadScriptManager>
    <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" Skin="Windows7"
        AutoTooltipify="true" OffsetY="15" Position="BottomRight">
    </telerik:RadToolTipManager>
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
    </telerik:RadAjaxManager>
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">
     
    <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/action_document.png" />&nbsp;&nbsp;Edit Document Properties</div> 
    <div class="line" style="width: 180px; margin-top: 2px;"></div>  
        <div style="padding-left: 4px; padding-right: 4px;">
                        <telerik:RadCodeBlock ID="RadCodeBlock3" runat="server">
                        To edit the document properties, please specify appropriate values below and click on the 'Save' button.
                        <br /><br />
                        </telerik:RadCodeBlock>
		                 <fieldset id="MyFieldSet" runat="server" style="width: 500px; height: 120px;">
                            <legend>Document Properties : </legend>

                            <div style="padding: 15px;">
                            
                                <div id="FileNameDIV" runat="server" style="height: 15px;">
                                    <div style="float: left; width: 80px;"><asp:Label ID="Label1" runat="server" Text="FileName:" /></div>
                                    <div style="float: left; width: 275px;"><asp:TextBox ID="DocumentName" runat="server" 
                                            Width="380px" maxlength="100"></asp:TextBox></div>
                                </div>
                                <br />
                                <div style="float: left; width: 80px;"><asp:Label ID="Label7" runat="server" Text="Description:" /></div>
                                <div style="float: left; width: 275px;"><asp:TextBox ID="Description" 
                                        runat="server" Width="380px" maxlength="100"></asp:TextBox></div>
                            </div>
                        </fieldset>                       
		            </div>          
    <div style="text-align: center; padding-top: 15px;">
   <telerik:RadButton ID="CancelButton" runat="server" Text="Cancel" CausesValidation="false"
        OnClientClicked="Cancel_Clicked" Skin="Windows7" />
   <telerik:RadButton ID="SaveButton" runat="server" Text="Save"  
       CausesValidation="false" Skin="Windows7"/>	
    <asp:LinkButton ID="SaveChangesButton" runat="server" Text="" style="display: none;" />
    </div>
     </div>
    </telerik:RadAjaxPanel>
    </div>
      <asp:TextBox ID="HiddenDocumentName" runat="server" Visible="false" CausesValidation="false"></asp:TextBox>
      <asp:TextBox ID="HiddenDescription" runat="server" Visible="false" CausesValidation="false"></asp:TextBox>
      <asp:TextBox ID="LinkID" runat="server" Visible="false" CausesValidation="false"></asp:TextBox>
</form>
</body>
</html>
