<%@ Page Language="vb" AutoEventWireup="false" Async="true" CodeBehind="viewpassword.aspx.vb" Inherits="passwords_shared_viewpassword" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link href="~/App_Themes/stylesheetv6.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/ZeroClipboard.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library.min.js"></script>
<script type="text/javascript" src="/App_JScript/jquery-1.8.2.min.js"></script>
    <title>Passwordstate</title>
     <style type="text/css">
        html,body,form 
        { 
        	/* We need to change the autoflow here compare to stylesheetv6.css as we are using a table to wrap all content so the Password Strength image will scroll with the page. 
               To ensure the image scrolls we need 'position: absolute' on the wrapping table */
	        overflow: auto; 
	        height: 100%;
            margin: 0;
            padding: 0;
        } 
    </style>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script type="text/javascript">

        function popupPassword() {
            $('#popup').show();
            $('#disable').show();
            disableSF();
        }

        function returnPasswordToTempJS() {
            jQuery.ajax({
                type: "POST", dataType: "json",
                url: '<%= ResolveUrl("viewpassword.aspx/returnPasswordToTempServerMethod") %>',
                data: "",
                contentType: "application/json; charset=utf-8",
                success: function () {
                    window.location = window.location.href.split('?')[0];
                },
                error: function (xhr, desc, exceptionobj) {
                    alert(xhr.responseText);
                }
            });
        }

    </script>
</telerik:RadCodeBlock>
