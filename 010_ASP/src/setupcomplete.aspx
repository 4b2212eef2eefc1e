<%@ Page Language="VB" MasterPageFile="~/masterpage/InitialSetup.Master" AutoEventWireup="false" CodeBehind="setupcomplete.aspx.vb" Inherits="setup_setupcomplete" %>

<head id="Head1" runat="server">
    <title></title>
</head>
<telerik:RadScriptManager ID="RadScriptManager1" runat="server">
</telerik:RadScriptManager>
<telerik:RadToolTipManager ID="RadToolTipManager1" runat="server"></telerik:RadToolTipManager>
<telerik:RadAjaxManager ID="RadAjaxManager1" runat="server">
</telerik:RadAjaxManager>
<asp:Image ID="Image1" runat="server" />
<asp:LinkButton ID="StartButton" runat="server"></asp:LinkButton>

<telerik:RadAjaxPanel ID="MainPanel" runat="server">

</telerik:RadAjaxPanel>
