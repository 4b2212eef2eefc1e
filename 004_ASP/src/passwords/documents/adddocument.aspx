<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="adddocument.aspx.vb" Inherits="passwords_documents_adddocument" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.1//EN" "http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<script type="text/javascript" src="/App_JScript/jquery-1.4.4.min.js"></script>
<link href="~/App_Themes/stylesheet.css" rel="stylesheet" type="text/css" /><title></title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script type="text/javascript">
        // After saving: the page that opened this window shows the new document.
        function CloseAndRebind(message) {
            if (window.opener) { window.opener.location.href = window.opener.location.href; }
            window.close();
        }
        function Cancel_Clicked() { window.close(); }
    </script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server" enctype="multipart/form-data">
<telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadToolTipManager ID="RadToolTipManager1" runat="server" Skin="Windows7" AutoTooltipify="true" OffsetY="15" Position="BottomRight" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <telerik:RadScriptBlock ID="RadScriptBlock1" runat="server" />

    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">
     
    <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/action_document.png" />&nbsp;&nbsp;Add New Document</div> 
    <div class="line" style="width: 180px; margin-top: 2px;"></div>  
        <div style="padding-left: 4px; padding-right: 4px;">
                        <telerik:RadCodeBlock ID="RadCodeBlock3" runat="server" />
		                 <fieldset id="MyFieldSet" runat="server" style="width: 500px; height: 120px;">
                            <legend>Document Properties : </legend>

                            <div style="padding: 15px;">
                            
                                <div id="FileNameDIV" runat="server" style="height: 15px;">
                                    <div style="float: left; width: 80px;"><asp:Label ID="Label1" runat="server" Text="FileName:" /></div>
                                    <div style="float: left; width: 275px;"><asp:TextBox ID="DocumentName" runat="server" Width="380px" MaxLength="100" /></div>
                                </div>
                                <br />
                                <div style="float: left; width: 80px;"><asp:Label ID="Label7" runat="server" Text="Description:" /></div>
                                <div style="float: left; width: 275px;"><asp:TextBox ID="Description" runat="server" Width="380px" MaxLength="100" /></div>
                                <br /><br />
                                <div id="AttachmentDiv" runat="server" style="height: 40px;">
                                    <div style="float: left; width: 80px;"><asp:Label ID="Label3" runat="server" Text="Document:" /></div>
                                    <div style="float: left; width: 275px;">
                                        <telerik:RadAsyncUpload ID="AsyncUpload1" runat="server" Skin="Windows7" OnClientFileUploadFailed="onUploadFailed" OnClientFileSelected="onFileSelected" OnClientFileUploaded="onFileUploaded" MaxFileInputsCount="1" TemporaryFileExpiration="00:05:00" />
                                    </div>
                                </div>
                            </div>
                        </fieldset>
		            </div>          
    <div style="text-align: center; padding-top: 15px;">
   <telerik:RadButton ID="CancelButton" runat="server" Skin="Windows7" Text="Cancel" CausesValidation="false" OnClientClicked="Cancel_Clicked" />
   <telerik:RadButton ID="SaveButton" runat="server" Text="Save" Skin="Windows7" CausesValidation="false" />
    <asp:LinkButton ID="SaveChangesButton" runat="server" Text="" style="display: none;" />
    </div>
     </div>
    </telerik:RadAjaxPanel>
    </div>
      <asp:TextBox ID="HiddenDocumentName" runat="server" Visible="false" CausesValidation="false" />
      <asp:TextBox ID="HiddenDescription" runat="server" Visible="false" CausesValidation="false" />
      <asp:TextBox ID="LinkID" runat="server" Visible="false" CausesValidation="false" />
    </form>
</body>
</html>
