<%@ page Title="" Language="vb" AutoEventWireup="false" CodeBehind="viewpasswords.aspx.vb" Inherits="passwords_Shared_viewpasswords" %>

<!DOCTYPE html>

<html>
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

   .rcbSeparator
     {
         height: 2px !important;
     }

   /*So the RadListboxes don't wrap their text */
   div.RadListBox .rlbText{
        white-space: nowrap;
    }
</style>
<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">


</telerik:RadCodeBlock>
</head>
</html>
