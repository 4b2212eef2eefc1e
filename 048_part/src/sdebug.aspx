<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="sdebug.aspx.vb" Inherits="error_sdebug" %>

<%@ Register Assembly="Telerik.Web.UI" Namespace="Telerik.Web.UI" TagPrefix="telerik" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link rel="shortcut icon" type="image/x-icon" href="~/images/favicon.ico" />
    <link href="~/App_Themes/stylesheetv6.css" rel="stylesheet" type="text/css" />
    <title>Passwordstate</title>
<style type="text/css">
html, body, form 
    {
    height:100%;
    margin:0;
    padding:0;
    overflow:hidden;
    }

    #wrapper {
    width: 100%;
    height: 100%;
    margin: auto;
    position: relative;
    }

    #header {
    height: 72px;
    color: #fff;
    }

    #content {
    position:absolute;
    bottom:55px;
    top: 72px;
    width:100%;
    overflow: auto;
    background-color: #fff;
    }

    #footer {
    height: 55px;
    width:100%;
    position:absolute;
    bottom:0;
    background-color: #249fd9;
    color: #fff;
    }        
</style>
</head>
<body style="background-color: #249fd9;">
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server"></telerik:RadScriptManager>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <div id="wrapper">
        <div id="header">
            <img id="PasswordstateLogo" runat="server" src="/images/logos/passwordstate_logo.png" alt="Passwordstate Home Page" style="float: left; border-style: none; margin-left: -3px; padding-right: 10px;" />
        </div>
        <div id="content">
            <div>
        &nbsp;<asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-error-16.png" ImageAlign="Baseline" />&nbsp;Session Debug Information</div> 
                    <div class="line" style="width: 220px;"></div>
                    Below are all active session variables for the authenticated User Account.<br /><br />

                    <%
                        Dim I As Integer
                        Dim strKeyName As String
                        For I = 0 To Session.Count - 1
                            strKeyName = Session.Keys(I)
                            Select Case strKeyName
                                Case "MB_Password"
                                    ' don't want to display it, so just display a message instead
                                    Response.Write(HttpUtility.HtmlEncode(strKeyName) & "=" & "Intentionally Left Blank" & "<br />")
                                Case "ProxyPassword"
                                    Response.Write(HttpUtility.HtmlEncode(strKeyName) & "=" & "Intentionally Left Blank" & "<br />")
                                Case Else
                                    Response.Write(HttpUtility.HtmlEncode(strKeyName) & "=" & HttpUtility.HtmlEncode(Session(strKeyName)) & "<br />")
                            End Select
                        Next
                    %>

        </div>
        <div id="footer"></div>
    </div>
    </telerik:RadCodeBlock>
</form>            
</body>
</html>
