Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Public Class admin_auditing_comparetamper_aspx
    Inherits Global.admin_auditing_comparetamper

    Private Shared initialized As Boolean
    Private Shared fileDependencies As Object

    '''<summary>
    '''Head1 control.
    '''</summary>
    Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead

    '''<summary>
    '''form1 control.
    '''</summary>
    Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm

    '''<summary>
    '''Image2 control.
    '''</summary>
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''HeaderDiv control.
    '''</summary>
    Protected WithEvents HeaderDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''Record1Label control.
    '''</summary>
    Protected WithEvents Record1Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''Record2Label control.
    '''</summary>
    Protected WithEvents Record2Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''TopHorizLine control.
    '''</summary>
    Protected WithEvents TopHorizLine As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''Image3 control.
    '''</summary>
    Protected WithEvents Image3 As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''AudtIDDiv control.
    '''</summary>
    Protected WithEvents AudtIDDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''AuditIDLabel control.
    '''</summary>
    Protected WithEvents AuditIDLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''AuditID1 control.
    '''</summary>
    Protected WithEvents AuditID1 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''AuditIDImage control.
    '''</summary>
    Protected WithEvents AuditIDImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''AuditID2 control.
    '''</summary>
    Protected WithEvents AuditID2 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''AuditDateDiv control.
    '''</summary>
    Protected WithEvents AuditDateDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''AuditDateLabel control.
    '''</summary>
    Protected WithEvents AuditDateLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''AuditDate1 control.
    '''</summary>
    Protected WithEvents AuditDate1 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''AuditDateImage control.
    '''</summary>
    Protected WithEvents AuditDateImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''AuditDate2 control.
    '''</summary>
    Protected WithEvents AuditDate2 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''UserIDDiv control.
    '''</summary>
    Protected WithEvents UserIDDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UserIDLabel control.
    '''</summary>
    Protected WithEvents UserIDLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''UserID1 control.
    '''</summary>
    Protected WithEvents UserID1 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''UserIDImage control.
    '''</summary>
    Protected WithEvents UserIDImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''UserID2 control.
    '''</summary>
    Protected WithEvents UserID2 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''FirstNameDiv control.
    '''</summary>
    Protected WithEvents FirstNameDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''FirstNameLabel control.
    '''</summary>
    Protected WithEvents FirstNameLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''FirstName1 control.
    '''</summary>
    Protected WithEvents FirstName1 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''FirstNameImage control.
    '''</summary>
    Protected WithEvents FirstNameImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''FirstName2 control.
    '''</summary>
    Protected WithEvents FirstName2 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''SurnameDiv control.
    '''</summary>
    Protected WithEvents SurnameDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''SurnameLabel control.
    '''</summary>
    Protected WithEvents SurnameLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''Surname1 control.
    '''</summary>
    Protected WithEvents Surname1 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''SurnameImage control.
    '''</summary>
    Protected WithEvents SurnameImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''Surname2 control.
    '''</summary>
    Protected WithEvents Surname2 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''ActivityDiv control.
    '''</summary>
    Protected WithEvents ActivityDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''ActivityLabel control.
    '''</summary>
    Protected WithEvents ActivityLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''Activity1 control.
    '''</summary>
    Protected WithEvents Activity1 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''ActivityImage control.
    '''</summary>
    Protected WithEvents ActivityImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''Activity2 control.
    '''</summary>
    Protected WithEvents Activity2 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''DescriptionDiv control.
    '''</summary>
    Protected WithEvents DescriptionDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''DescriptionLabel control.
    '''</summary>
    Protected WithEvents DescriptionLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''Description1 control.
    '''</summary>
    Protected WithEvents Description1 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''DescriptionImage control.
    '''</summary>
    Protected WithEvents DescriptionImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''Description2 control.
    '''</summary>
    Protected WithEvents Description2 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''IPAddressDiv control.
    '''</summary>
    Protected WithEvents IPAddressDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''IPAddressLabel control.
    '''</summary>
    Protected WithEvents IPAddressLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''IPAddress1 control.
    '''</summary>
    Protected WithEvents IPAddress1 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''IPAddressImage control.
    '''</summary>
    Protected WithEvents IPAddressImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''IPAddress2 control.
    '''</summary>
    Protected WithEvents IPAddress2 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''PasswordListIDDiv control.
    '''</summary>
    Protected WithEvents PasswordListIDDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''PasswordListIDLabel control.
    '''</summary>
    Protected WithEvents PasswordListIDLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''PasswordListID1 control.
    '''</summary>
    Protected WithEvents PasswordListID1 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''PasswordListIDImage control.
    '''</summary>
    Protected WithEvents PasswordListIDImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''PasswordListID2 control.
    '''</summary>
    Protected WithEvents PasswordListID2 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''PasswordIDDIV control.
    '''</summary>
    Protected WithEvents PasswordIDDIV As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''PasswordIDLabel control.
    '''</summary>
    Protected WithEvents PasswordIDLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''PasswordID1 control.
    '''</summary>
    Protected WithEvents PasswordID1 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''PasswordIDImage control.
    '''</summary>
    Protected WithEvents PasswordIDImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''PasswordID2 control.
    '''</summary>
    Protected WithEvents PasswordID2 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''BottomHorizLine control.
    '''</summary>
    Protected WithEvents BottomHorizLine As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''Image1 control.
    '''</summary>
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image

    Public Sub New()
        Me.AppRelativeVirtualPath = "~/admin/auditing/comparetamper.aspx"
        If Not initialized Then
            Dim dependencies(1) As String
            dependencies(0) = "~/admin/auditing/comparetamper.aspx"
            dependencies(1) = "~/admin/auditing/comparetamper.aspx.vb"
            fileDependencies = GetWrappedFileDependencies(dependencies)
            initialized = True
        End If
        Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    Private Function __BuildControl__control2() As LiteralControl
        Return New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
    End Function

    Private Function __BuildControl__control3() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "~/App_Themes/stylesheetv6.css"
        CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    Private Function __BuildControl__control4() As LiteralControl
        Return New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library.min.js""></script>" & vbCrLf &
                                  "<script type=""text/javascript"" src=""/App_JScript/jquery-1.8.2.min.js""></script>" & vbCrLf & "    ")
    End Function

    Private Function __BuildControl__control6() As LiteralControl
        Return New LiteralControl("Passwordstate")
    End Function

    Private Function __BuildControl__control5() As HtmlTitle
        Dim pageTitle As New HtmlTitle()
        Dim parser As IParserAccessor = pageTitle
        parser.AddParsedSubObject(__BuildControl__control6())
        Return pageTitle
    End Function

    Private Function __BuildControl__control7() As LiteralControl
        Return New LiteralControl(vbCrLf &
            "<style type=""text/css"">" & vbCrLf &
            ".fieldColumn " & vbCrLf &
            "{" & vbCrLf &
            "    float: left; " & vbCrLf &
            "    width: 110px; " & vbCrLf &
            "    height: 30px;" & vbCrLf &
            "    text-align: right;" & vbCrLf &
            "    padding-right: 10px;" & vbCrLf &
            "}" & vbCrLf &
            vbCrLf &
            ".recordColumn " & vbCrLf &
            "{" & vbCrLf &
            "    float: left; " & vbCrLf &
            "    width: 275px; " & vbCrLf &
            "    height: 30px;" & vbCrLf &
            "    padding-left: 3px;" & vbCrLf &
            "    padding-right: 3px;" & vbCrLf &
            "    background-color: #e7f1fb;" & vbCrLf &
            "    border-left: 1px solid #abc8e7;" & vbCrLf &
            "    border-right: 1px solid #abc8e7;" & vbCrLf &
            "}" & vbCrLf &
            ".spacerColumn " & vbCrLf &
            "{" & vbCrLf &
            "    float: left; " & vbCrLf &
            "    width: 20px;" & vbCrLf &
            "    padding-left: 5px;" & vbCrLf &
            "}" & vbCrLf &
            "</style>" & vbCrLf &
            "<script type=""text/javascript"">" & vbCrLf &
            "    //This code is used to provide a reference to the radwindow ""wrapper""" & vbCrLf &
            "    function GetRadWindow() {" & vbCrLf &
            "        var oWindow = null;" & vbCrLf &
            "        if (window.radWindow) oWindow = window.radWindow;" & vbCrLf &
            "        else if (window.frameElement.radWindow) oWindow = window.frameElement.radWindow;" & vbCrLf &
            "        return oWindow;" & vbCrLf &
            "    }" & vbCrLf &
            vbCrLf &
            "    function Close_Window() {" & vbCrLf &
            "        var oWindow = GetRadWindow();" & vbCrLf &
            "        oWindow.close(""Confirmed"");" & vbCrLf &
            "    }" & vbCrLf &
            vbCrLf &
            "    function pageLoad() {" & vbCrLf &
            "        //We need to resize the window as there are a variable number of fields which can be displayed" & vbCrLf &
            "        var innerPageHeight = document.getElementById('innerPageContainer').offsetHeight" & vbCrLf &
            "        var oWindow = GetRadWindow();" & vbCrLf &
            "        oWindow.setSize(800, innerPageHeight + 60);" & vbCrLf &
            "        oWindow.center();" & vbCrLf &
            "    }" & vbCrLf &
            vbTab & vbCrLf &
            "</script>" & vbCrLf)
    End Function

    Private Function __BuildControlHead1() As HtmlHead
        Dim head As New HtmlHead("head")
        Head1 = head
        head.ID = "Head1"
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(__BuildControl__control3())
        parser.AddParsedSubObject(__BuildControl__control4())
        parser.AddParsedSubObject(__BuildControl__control5())
        parser.AddParsedSubObject(__BuildControl__control7())
        Return head
    End Function

    Private Function __BuildControl__control8() As LiteralControl
        Return New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
    End Function

    Private Function __BuildControl__control9() As LiteralControl
        Return New LiteralControl(vbCrLf)
    End Function

    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
        RadScriptManager1 = scriptManager
        scriptManager.ID = "RadScriptManager1"
        Return scriptManager
    End Function

    Private Function __BuildControl__control10() As LiteralControl
        Return New LiteralControl(vbCrLf & "    ")
    End Function

    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim ajaxManager As New Telerik.Web.UI.RadAjaxManager()
        RadAjaxManager1 = ajaxManager
        ajaxManager.ApplyStyleSheetSkin(Me)
        ajaxManager.ID = "RadAjaxManager1"
        Return ajaxManager
    End Function

    Private Function __BuildControl__control11() As LiteralControl
        Return New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        ")
    End Function

    Private Function __BuildControl__control12() As LiteralControl
        Return New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf &
                                  "     <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf &
                                  "    <div class=""title"">")
    End Function

    Private Function __BuildControlImage2() As WebControls.Image
        Dim newImage As New WebControls.Image()
        Image2 = newImage
        newImage.ApplyStyleSheetSkin(Me)
        newImage.ID = "Image2"
        newImage.ImageUrl = "~/images/black-auditing-16.png"
        newImage.ImageAlign = ImageAlign.Baseline
        Return newImage
    End Function

    Private Function __BuildControl__control13() As LiteralControl
        Return New LiteralControl("&nbsp;&nbsp;Compare Audit Log Record</div> " & vbCrLf &
                                  "    <div class=""line"" style=""width: 240px;""></div>  " & vbCrLf &
                                  "        <br />" & vbCrLf & "        ")
    End Function

    Private Function __BuildControl__control14() As LiteralControl
        Return New LiteralControl(vbCrLf & "        <div style=""display: inline;"">" & vbCrLf &
                                  "            Any differences in audit data will be highlighted in <div style=""display: inline; font-weight: bold; color: White; background-color: #4f81bd;"">Dark Blue</div>." & vbCrLf &
                                  "        </div>" & vbCrLf & "        ")
    End Function

    Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
        Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock1 = codeBlock
        codeBlock.ID = "RadCodeBlock1"
        Dim parser As IParserAccessor = codeBlock
        parser.AddParsedSubObject(__BuildControl__control14())
        Return codeBlock
    End Function

    Private Function __BuildControl__control15() As LiteralControl
        Return New LiteralControl(vbCrLf & "        <br /><br /><br />" & vbCrLf & vbCrLf & "        ")
    End Function

    Private Function __BuildControl__control16() As LiteralControl
        Return New LiteralControl(vbCrLf & "        <div id=""wrapper"" style=""width: 100%; height: 100%; text-align: left; overflow: hidden;"">" & vbCrLf & vbCrLf & "            ")
    End Function

    Private Function __BuildControl__control17() As LiteralControl
        Return New LiteralControl(vbCrLf & "                <div style=""float: left; width: 125px; height: 20px;""></div>" & vbCrLf &
                                  "                <div style=""float: left; width: 275px; height: 20px;"">")
    End Function

    Private Function __BuildControl__control18() As LiteralControl
        Return New LiteralControl("Original Record")
    End Function

    Private Function __BuildControlRecord1Label() As Label
        Dim newLabel As New Label()
        Record1Label = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "Record1Label"
        newLabel.Text = ""
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "color: #494949; font-weight: bold;")
        Dim parser As IParserAccessor = newLabel
        parser.AddParsedSubObject(__BuildControl__control18())
        Return newLabel
    End Function

    Private Function __BuildControl__control19() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn""></div>" & vbCrLf &
                                  "                <div style=""float: left; width: 275px; height: 20px; padding-left: 28px;"">")
    End Function

    Private Function __BuildControl__control20() As LiteralControl
        Return New LiteralControl("Modified Record")
    End Function

    Private Function __BuildControlRecord2Label() As Label
        Dim newLabel As New Label()
        Record2Label = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "Record2Label"
        newLabel.Text = ""
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "color: #494949; font-weight: bold;")
        Dim parser As IParserAccessor = newLabel
        parser.AddParsedSubObject(__BuildControl__control20())
        Return newLabel
    End Function

    Private Function __BuildControl__control21() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "            ")
    End Function

    Private Function __BuildControlHeaderDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        HeaderDiv = div
        div.ID = "HeaderDiv"
        CType(div, IAttributeAccessor).SetAttribute("style", "height: 20px;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(__BuildControl__control17())
        parser.AddParsedSubObject(__BuildControlRecord1Label())
        parser.AddParsedSubObject(__BuildControl__control19())
        parser.AddParsedSubObject(__BuildControlRecord2Label())
        parser.AddParsedSubObject(__BuildControl__control21())
        Return div
    End Function

    Private Function __BuildControl__control22() As LiteralControl
        Return New LiteralControl(vbCrLf & vbCrLf & "            ")
    End Function

    Private Function __BuildControl__control23() As LiteralControl
        Return New LiteralControl(vbCrLf & "                <div style=""float: left; width: 110px; height: 5px;""></div>" & vbCrLf &
                                  "                <div style=""float: left; width: 273px; height: 5px; border-top: 1px solid #abc8e7; border-left: 1px solid #abc8e7; border-right: 1px solid #abc8e7; background-color: #e7f1fb; padding-left: 5px; padding-right: 3px;""></div>" & vbCrLf &
                                  "                <div style=""float: left; width: 20px; padding-left: 5px;"">")
    End Function

    Private Function __BuildControlImage3() As WebControls.Image
        Dim newImage As New WebControls.Image()
        Image3 = newImage
        newImage.ApplyStyleSheetSkin(Me)
        newImage.ID = "Image3"
        newImage.ImageUrl = "~/images/spacer.gif"
        newImage.ImageAlign = ImageAlign.TextTop
        newImage.Width = New Unit(1.0, UnitType.Pixel)
        newImage.Height = New Unit(1.0, UnitType.Pixel)
        CType(newImage, IAttributeAccessor).SetAttribute("style", "float: left;")
        Return newImage
    End Function

    Private Function __BuildControl__control24() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf &
                                  "                <div style=""float: left; width: 273px; height: 5px; border-top: 1px solid #abc8e7; border-left: 1px solid #abc8e7; border-right: 1px solid #abc8e7; background-color: #e7f1fb; padding-left: 5px; padding-right: 3px;""></div>" & vbCrLf &
                                  "            ")
    End Function

    Private Function __BuildControlTopHorizLine() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        TopHorizLine = div
        div.ID = "TopHorizLine"
        CType(div, IAttributeAccessor).SetAttribute("style", "height: 5px; padding-left: 10px;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(__BuildControl__control23())
        parser.AddParsedSubObject(__BuildControlImage3())
        parser.AddParsedSubObject(__BuildControl__control24())
        Return div
    End Function

    Private Function __BuildControl__control25() As LiteralControl
        Return New LiteralControl(vbCrLf & vbCrLf & "            ")
    End Function

    Private Function __BuildControl__control26() As LiteralControl
        Return New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">")
    End Function

    Private Function __BuildControlAuditIDLabel() As Label
        Dim newLabel As New Label()
        AuditIDLabel = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "AuditIDLabel"
        newLabel.Text = "AuditID"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Return newLabel
    End Function

    Private Function __BuildControl__control27() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">")
    End Function

    Private Function __BuildControlAuditID1() As Label
        Dim newLabel As New Label()
        AuditID1 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "AuditID1"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "display:inline;")
        Return newLabel
    End Function

    Private Function __BuildControl__control28() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">")
    End Function

    Private Function __BuildControlAuditIDImage() As WebControls.Image
        Dim newImage As New WebControls.Image()
        AuditIDImage = newImage
        newImage.ApplyStyleSheetSkin(Me)
        newImage.ID = "AuditIDImage"
        newImage.ImageUrl = "~/images/compare_same.png"
        newImage.ImageAlign = ImageAlign.TextTop
        Return newImage
    End Function

    Private Function __BuildControl__control29() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">")
    End Function

    Private Function __BuildControlAuditID2() As Label
        Dim newLabel As New Label()
        AuditID2 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "AuditID2"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "display:inline")
        Return newLabel
    End Function

    Private Function __BuildControl__control30() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "            ")
    End Function

    Private Function __BuildControlAudtIDDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        AudtIDDiv = div
        div.ID = "AudtIDDiv"
        CType(div, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(__BuildControl__control26())
        parser.AddParsedSubObject(__BuildControlAuditIDLabel())
        parser.AddParsedSubObject(__BuildControl__control27())
        parser.AddParsedSubObject(__BuildControlAuditID1())
        parser.AddParsedSubObject(__BuildControl__control28())
        parser.AddParsedSubObject(__BuildControlAuditIDImage())
        parser.AddParsedSubObject(__BuildControl__control29())
        parser.AddParsedSubObject(__BuildControlAuditID2())
        parser.AddParsedSubObject(__BuildControl__control30())
        Return div
    End Function

    Private Function __BuildControl__control31() As LiteralControl
        Return New LiteralControl(vbCrLf & vbCrLf & "            ")
    End Function

    Private Function __BuildControl__control32() As LiteralControl
        Return New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">")
    End Function

    Private Function __BuildControlAuditDateLabel() As Label
        Dim newLabel As New Label()
        AuditDateLabel = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "AuditDateLabel"
        newLabel.Text = "Audit Date"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Return newLabel
    End Function

    Private Function __BuildControl__control33() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">")
    End Function

    Private Function __BuildControlAuditDate1() As Label
        Dim newLabel As New Label()
        AuditDate1 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "AuditDate1"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "display:inline")
        Return newLabel
    End Function

    Private Function __BuildControl__control34() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">")
    End Function

    Private Function __BuildControlAuditDateImage() As WebControls.Image
        Dim newImage As New WebControls.Image()
        AuditDateImage = newImage
        newImage.ApplyStyleSheetSkin(Me)
        newImage.ID = "AuditDateImage"
        newImage.ImageUrl = "~/images/compare_same.png"
        newImage.ImageAlign = ImageAlign.TextTop
        Return newImage
    End Function

    Private Function __BuildControl__control35() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">")
    End Function

    Private Function __BuildControlAuditDate2() As Label
        Dim newLabel As New Label()
        AuditDate2 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "AuditDate2"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "display:inline")
        Return newLabel
    End Function

    Private Function __BuildControl__control36() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "            ")
    End Function

    Private Function __BuildControlAuditDateDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        AuditDateDiv = div
        div.ID = "AuditDateDiv"
        CType(div, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(__BuildControl__control32())
        parser.AddParsedSubObject(__BuildControlAuditDateLabel())
        parser.AddParsedSubObject(__BuildControl__control33())
        parser.AddParsedSubObject(__BuildControlAuditDate1())
        parser.AddParsedSubObject(__BuildControl__control34())
        parser.AddParsedSubObject(__BuildControlAuditDateImage())
        parser.AddParsedSubObject(__BuildControl__control35())
        parser.AddParsedSubObject(__BuildControlAuditDate2())
        parser.AddParsedSubObject(__BuildControl__control36())
        Return div
    End Function

    Private Function __BuildControl__control37() As LiteralControl
        Return New LiteralControl(vbCrLf & "            ")
    End Function

    Private Function __BuildControl__control38() As LiteralControl
        Return New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">")
    End Function

    Private Function __BuildControlUserIDLabel() As Label
        Dim newLabel As New Label()
        UserIDLabel = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "UserIDLabel"
        newLabel.Text = "UserID"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Return newLabel
    End Function

    Private Function __BuildControl__control39() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">")
    End Function

    Private Function __BuildControlUserID1() As Label
        Dim newLabel As New Label()
        UserID1 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "UserID1"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "display:inline")
        Return newLabel
    End Function

    Private Function __BuildControl__control40() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">")
    End Function

    Private Function __BuildControlUserIDImage() As WebControls.Image
        Dim newImage As New WebControls.Image()
        UserIDImage = newImage
        newImage.ApplyStyleSheetSkin(Me)
        newImage.ID = "UserIDImage"
        newImage.ImageUrl = "~/images/compare_same.png"
        newImage.ImageAlign = ImageAlign.TextTop
        Return newImage
    End Function

    Private Function __BuildControl__control41() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">")
    End Function

    Private Function __BuildControlUserID2() As Label
        Dim newLabel As New Label()
        UserID2 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "UserID2"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "display:inline")
        Return newLabel
    End Function

    Private Function __BuildControl__control42() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "            ")
    End Function

    Private Function __BuildControlUserIDDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        UserIDDiv = div
        div.ID = "UserIDDiv"
        CType(div, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(__BuildControl__control38())
        parser.AddParsedSubObject(__BuildControlUserIDLabel())
        parser.AddParsedSubObject(__BuildControl__control39())
        parser.AddParsedSubObject(__BuildControlUserID1())
        parser.AddParsedSubObject(__BuildControl__control40())
        parser.AddParsedSubObject(__BuildControlUserIDImage())
        parser.AddParsedSubObject(__BuildControl__control41())
        parser.AddParsedSubObject(__BuildControlUserID2())
        parser.AddParsedSubObject(__BuildControl__control42())
        Return div
    End Function

    Private Function __BuildControl__control43() As LiteralControl
        Return New LiteralControl(vbCrLf & "            ")
    End Function

    Private Function __BuildControl__control44() As LiteralControl
        Return New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">")
    End Function

    Private Function __BuildControlFirstNameLabel() As Label
        Dim newLabel As New Label()
        FirstNameLabel = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "FirstNameLabel"
        newLabel.Text = "FirstName"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Return newLabel
    End Function

    Private Function __BuildControl__control45() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">")
    End Function

    Private Function __BuildControlFirstName1() As Label
        Dim newLabel As New Label()
        FirstName1 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "FirstName1"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "display:inline")
        Return newLabel
    End Function

    Private Function __BuildControl__control46() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">")
    End Function

    Private Function __BuildControlFirstNameImage() As WebControls.Image
        Dim newImage As New WebControls.Image()
        FirstNameImage = newImage
        newImage.ApplyStyleSheetSkin(Me)
        newImage.ID = "FirstNameImage"
        newImage.ImageUrl = "~/images/compare_same.png"
        newImage.ImageAlign = ImageAlign.TextTop
        Return newImage
    End Function

    Private Function __BuildControl__control47() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">")
    End Function

    Private Function __BuildControlFirstName2() As Label
        Dim newLabel As New Label()
        FirstName2 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "FirstName2"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "display:inline")
        Return newLabel
    End Function

    Private Function __BuildControl__control48() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "            ")
    End Function

    Private Function __BuildControlFirstNameDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        FirstNameDiv = div
        div.ID = "FirstNameDiv"
        CType(div, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(__BuildControl__control44())
        parser.AddParsedSubObject(__BuildControlFirstNameLabel())
        parser.AddParsedSubObject(__BuildControl__control45())
        parser.AddParsedSubObject(__BuildControlFirstName1())
        parser.AddParsedSubObject(__BuildControl__control46())
        parser.AddParsedSubObject(__BuildControlFirstNameImage())
        parser.AddParsedSubObject(__BuildControl__control47())
        parser.AddParsedSubObject(__BuildControlFirstName2())
        parser.AddParsedSubObject(__BuildControl__control48())
        Return div
    End Function

    Private Function __BuildControl__control49() As LiteralControl
        Return New LiteralControl(vbCrLf & "            ")
    End Function

    Private Function __BuildControl__control50() As LiteralControl
        Return New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">")
    End Function

    Private Function __BuildControlSurnameLabel() As Label
        Dim newLabel As New Label()
        SurnameLabel = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "SurnameLabel"
        newLabel.Text = "Surname"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Return newLabel
    End Function

    Private Function __BuildControl__control51() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">")
    End Function

    Private Function __BuildControlSurname1() As Label
        Dim newLabel As New Label()
        Surname1 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "Surname1"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "display:inline")
        Return newLabel
    End Function

    Private Function __BuildControl__control52() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">")
    End Function

    Private Function __BuildControlSurnameImage() As WebControls.Image
        Dim newImage As New WebControls.Image()
        SurnameImage = newImage
        newImage.ApplyStyleSheetSkin(Me)
        newImage.ID = "SurnameImage"
        newImage.ImageUrl = "~/images/compare_same.png"
        newImage.ImageAlign = ImageAlign.TextTop
        Return newImage
    End Function

    Private Function __BuildControl__control53() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">")
    End Function

    Private Function __BuildControlSurname2() As Label
        Dim newLabel As New Label()
        Surname2 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "Surname2"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "display:inline")
        Return newLabel
    End Function

    Private Function __BuildControl__control54() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "            ")
    End Function

    Private Function __BuildControlSurnameDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        SurnameDiv = div
        div.ID = "SurnameDiv"
        CType(div, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(__BuildControl__control50())
        parser.AddParsedSubObject(__BuildControlSurnameLabel())
        parser.AddParsedSubObject(__BuildControl__control51())
        parser.AddParsedSubObject(__BuildControlSurname1())
        parser.AddParsedSubObject(__BuildControl__control52())
        parser.AddParsedSubObject(__BuildControlSurnameImage())
        parser.AddParsedSubObject(__BuildControl__control53())
        parser.AddParsedSubObject(__BuildControlSurname2())
        parser.AddParsedSubObject(__BuildControl__control54())
        Return div
    End Function

    Private Function __BuildControl__control55() As LiteralControl
        Return New LiteralControl(vbCrLf & "            ")
    End Function

    Private Function __BuildControl__control56() As LiteralControl
        Return New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">")
    End Function

    Private Function __BuildControlActivityLabel() As Label
        Dim newLabel As New Label()
        ActivityLabel = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "ActivityLabel"
        newLabel.Text = "Activity"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Return newLabel
    End Function

    Private Function __BuildControl__control57() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">")
    End Function

    Private Function __BuildControlActivity1() As Label
        Dim newLabel As New Label()
        Activity1 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "Activity1"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "display:inline")
        Return newLabel
    End Function

    Private Function __BuildControl__control58() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">")
    End Function

    Private Function __BuildControlActivityImage() As WebControls.Image
        Dim newImage As New WebControls.Image()
        ActivityImage = newImage
        newImage.ApplyStyleSheetSkin(Me)
        newImage.ID = "ActivityImage"
        newImage.ImageUrl = "~/images/compare_same.png"
        newImage.ImageAlign = ImageAlign.TextTop
        Return newImage
    End Function

    Private Function __BuildControl__control59() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">")
    End Function

    Private Function __BuildControlActivity2() As Label
        Dim newLabel As New Label()
        Activity2 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "Activity2"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "display:inline")
        Return newLabel
    End Function

    Private Function __BuildControl__control60() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "            ")
    End Function

    Private Function __BuildControlActivityDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        ActivityDiv = div
        div.ID = "ActivityDiv"
        CType(div, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(__BuildControl__control56())
        parser.AddParsedSubObject(__BuildControlActivityLabel())
        parser.AddParsedSubObject(__BuildControl__control57())
        parser.AddParsedSubObject(__BuildControlActivity1())
        parser.AddParsedSubObject(__BuildControl__control58())
        parser.AddParsedSubObject(__BuildControlActivityImage())
        parser.AddParsedSubObject(__BuildControl__control59())
        parser.AddParsedSubObject(__BuildControlActivity2())
        parser.AddParsedSubObject(__BuildControl__control60())
        Return div
    End Function

    Private Function __BuildControl__control61() As LiteralControl
        Return New LiteralControl(vbCrLf & "            ")
    End Function

    Private Function __BuildControl__control62() As LiteralControl
        Return New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">")
    End Function

    Private Function __BuildControlDescriptionLabel() As Label
        Dim newLabel As New Label()
        DescriptionLabel = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "DescriptionLabel"
        newLabel.Text = "Description"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Return newLabel
    End Function

    Private Function __BuildControl__control63() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"" style=""height: 105px;"">")
    End Function

    Private Function __BuildControlDescription1() As Label
        Dim newLabel As New Label()
        Description1 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "Description1"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "display:inline")
        Return newLabel
    End Function

    Private Function __BuildControl__control64() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">")
    End Function

    Private Function __BuildControlDescriptionImage() As WebControls.Image
        Dim newImage As New WebControls.Image()
        DescriptionImage = newImage
        newImage.ApplyStyleSheetSkin(Me)
        newImage.ID = "DescriptionImage"
        newImage.ImageUrl = "~/images/compare_same.png"
        newImage.ImageAlign = ImageAlign.TextTop
        Return newImage
    End Function

    Private Function __BuildControl__control65() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"" style=""height: 105px;"">")
    End Function

    Private Function __BuildControlDescription2() As Label
        Dim newLabel As New Label()
        Description2 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "Description2"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "display:inline")
        Return newLabel
    End Function

    Private Function __BuildControl__control66() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "            ")
    End Function

    Private Function __BuildControlDescriptionDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        DescriptionDiv = div
        div.ID = "DescriptionDiv"
        CType(div, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(__BuildControl__control62())
        parser.AddParsedSubObject(__BuildControlDescriptionLabel())
        parser.AddParsedSubObject(__BuildControl__control63())
        parser.AddParsedSubObject(__BuildControlDescription1())
        parser.AddParsedSubObject(__BuildControl__control64())
        parser.AddParsedSubObject(__BuildControlDescriptionImage())
        parser.AddParsedSubObject(__BuildControl__control65())
        parser.AddParsedSubObject(__BuildControlDescription2())
        parser.AddParsedSubObject(__BuildControl__control66())
        Return div
    End Function

    Private Function __BuildControl__control67() As LiteralControl
        Return New LiteralControl(vbCrLf & "             ")
    End Function

    Private Function __BuildControl__control68() As LiteralControl
        Return New LiteralControl(vbCrLf & "                <div class=""fieldColumn"" >")
    End Function

    Private Function __BuildControlIPAddressLabel() As Label
        Dim newLabel As New Label()
        IPAddressLabel = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "IPAddressLabel"
        newLabel.Text = "IP Address"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Return newLabel
    End Function

    Private Function __BuildControl__control69() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">")
    End Function

    Private Function __BuildControlIPAddress1() As Label
        Dim newLabel As New Label()
        IPAddress1 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "IPAddress1"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "display:inline")
        Return newLabel
    End Function

    Private Function __BuildControl__control70() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">")
    End Function

    Private Function __BuildControlIPAddressImage() As WebControls.Image
        Dim newImage As New WebControls.Image()
        IPAddressImage = newImage
        newImage.ApplyStyleSheetSkin(Me)
        newImage.ID = "IPAddressImage"
        newImage.ImageUrl = "~/images/compare_same.png"
        newImage.ImageAlign = ImageAlign.TextTop
        Return newImage
    End Function

    Private Function __BuildControl__control71() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">")
    End Function

    Private Function __BuildControlIPAddress2() As Label
        Dim newLabel As New Label()
        IPAddress2 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "IPAddress2"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "display:inline")
        Return newLabel
    End Function

    Private Function __BuildControl__control72() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "            ")
    End Function

    Private Function __BuildControlIPAddressDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        IPAddressDiv = div
        div.ID = "IPAddressDiv"
        CType(div, IAttributeAccessor).SetAttribute("style", "height: 105px;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(__BuildControl__control68())
        parser.AddParsedSubObject(__BuildControlIPAddressLabel())
        parser.AddParsedSubObject(__BuildControl__control69())
        parser.AddParsedSubObject(__BuildControlIPAddress1())
        parser.AddParsedSubObject(__BuildControl__control70())
        parser.AddParsedSubObject(__BuildControlIPAddressImage())
        parser.AddParsedSubObject(__BuildControl__control71())
        parser.AddParsedSubObject(__BuildControlIPAddress2())
        parser.AddParsedSubObject(__BuildControl__control72())
        Return div
    End Function

    Private Function __BuildControl__control73() As LiteralControl
        Return New LiteralControl(vbCrLf & "            ")
    End Function

    Private Function __BuildControl__control74() As LiteralControl
        Return New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">")
    End Function

    Private Function __BuildControlPasswordListIDLabel() As Label
        Dim newLabel As New Label()
        PasswordListIDLabel = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "PasswordListIDLabel"
        newLabel.Text = "PasswordListID"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Return newLabel
    End Function

    Private Function __BuildControl__control75() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">")
    End Function

    Private Function __BuildControlPasswordListID1() As Label
        Dim newLabel As New Label()
        PasswordListID1 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "PasswordListID1"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "display:inline")
        Return newLabel
    End Function

    Private Function __BuildControl__control76() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">")
    End Function

    Private Function __BuildControlPasswordListIDImage() As WebControls.Image
        Dim newImage As New WebControls.Image()
        PasswordListIDImage = newImage
        newImage.ApplyStyleSheetSkin(Me)
        newImage.ID = "PasswordListIDImage"
        newImage.ImageUrl = "~/images/compare_same.png"
        newImage.ImageAlign = ImageAlign.TextTop
        Return newImage
    End Function

    Private Function __BuildControl__control77() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">")
    End Function

    Private Function __BuildControlPasswordListID2() As Label
        Dim newLabel As New Label()
        PasswordListID2 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "PasswordListID2"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "display:inline")
        Return newLabel
    End Function

    Private Function __BuildControl__control78() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "            ")
    End Function

    Private Function __BuildControlPasswordListIDDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        PasswordListIDDiv = div
        div.ID = "PasswordListIDDiv"
        CType(div, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(__BuildControl__control74())
        parser.AddParsedSubObject(__BuildControlPasswordListIDLabel())
        parser.AddParsedSubObject(__BuildControl__control75())
        parser.AddParsedSubObject(__BuildControlPasswordListID1())
        parser.AddParsedSubObject(__BuildControl__control76())
        parser.AddParsedSubObject(__BuildControlPasswordListIDImage())
        parser.AddParsedSubObject(__BuildControl__control77())
        parser.AddParsedSubObject(__BuildControlPasswordListID2())
        parser.AddParsedSubObject(__BuildControl__control78())
        Return div
    End Function

    Private Function __BuildControl__control79() As LiteralControl
        Return New LiteralControl(vbCrLf & "            ")
    End Function

    Private Function __BuildControl__control80() As LiteralControl
        Return New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">")
    End Function

    Private Function __BuildControlPasswordIDLabel() As Label
        Dim newLabel As New Label()
        PasswordIDLabel = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "PasswordIDLabel"
        newLabel.Text = "PasswordID"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Return newLabel
    End Function

    Private Function __BuildControl__control81() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">")
    End Function

    Private Function __BuildControlPasswordID1() As Label
        Dim newLabel As New Label()
        PasswordID1 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "PasswordID1"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "display:inline")
        Return newLabel
    End Function

    Private Function __BuildControl__control82() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">")
    End Function

    Private Function __BuildControlPasswordIDImage() As WebControls.Image
        Dim newImage As New WebControls.Image()
        PasswordIDImage = newImage
        newImage.ApplyStyleSheetSkin(Me)
        newImage.ID = "PasswordIDImage"
        newImage.ImageUrl = "~/images/compare_same.png"
        newImage.ImageAlign = ImageAlign.TextTop
        Return newImage
    End Function

    Private Function __BuildControl__control83() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">")
    End Function

    Private Function __BuildControlPasswordID2() As Label
        Dim newLabel As New Label()
        PasswordID2 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "PasswordID2"
        CType(newLabel, IAttributeAccessor).SetAttribute("style", "display:inline")
        Return newLabel
    End Function

    Private Function __BuildControl__control84() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf & "            ")
    End Function

    Private Function __BuildControlPasswordIDDIV() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        PasswordIDDIV = div
        div.ID = "PasswordIDDIV"
        CType(div, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(__BuildControl__control80())
        parser.AddParsedSubObject(__BuildControlPasswordIDLabel())
        parser.AddParsedSubObject(__BuildControl__control81())
        parser.AddParsedSubObject(__BuildControlPasswordID1())
        parser.AddParsedSubObject(__BuildControl__control82())
        parser.AddParsedSubObject(__BuildControlPasswordIDImage())
        parser.AddParsedSubObject(__BuildControl__control83())
        parser.AddParsedSubObject(__BuildControlPasswordID2())
        parser.AddParsedSubObject(__BuildControl__control84())
        Return div
    End Function

    Private Function __BuildControl__control85() As LiteralControl
        Return New LiteralControl(vbCrLf & "                              " & vbCrLf & "            ")
    End Function

    Private Function __BuildControl__control86() As LiteralControl
        Return New LiteralControl(vbCrLf & "                <div style=""float: left; width: 110px; height: 1px;""></div>" & vbCrLf &
                                  "                <div style=""float: left; width: 275px; height: 1px; border-top: 1px solid #abc8e7; padding-left: 5px; padding-right: 3px;""></div>" & vbCrLf &
                                  "                <div style=""float: left; width: 20px; padding-left: 5px;"">")
    End Function

    Private Function __BuildControlImage1() As WebControls.Image
        Dim newImage As New WebControls.Image()
        Image1 = newImage
        newImage.ApplyStyleSheetSkin(Me)
        newImage.ID = "Image1"
        newImage.ImageUrl = "~/images/spacer.gif"
        newImage.ImageAlign = ImageAlign.TextTop
        newImage.Width = New Unit(1.0, UnitType.Pixel)
        newImage.Height = New Unit(1.0, UnitType.Pixel)
        CType(newImage, IAttributeAccessor).SetAttribute("style", "float: left;")
        Return newImage
    End Function

    Private Function __BuildControl__control87() As LiteralControl
        Return New LiteralControl("</div>" & vbCrLf &
                                  "                <div style=""float: left; width: 275px; height: 1px; border-top: 1px solid #abc8e7; padding-left: 5px; padding-right: 3px;""></div>" & vbCrLf &
                                  "            ")
    End Function

    Private Function __BuildControlBottomHorizLine() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        BottomHorizLine = div
        div.ID = "BottomHorizLine"
        CType(div, IAttributeAccessor).SetAttribute("style", "height: 1px; padding-left: 10px;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(__BuildControl__control86())
        parser.AddParsedSubObject(__BuildControlImage1())
        parser.AddParsedSubObject(__BuildControl__control87())
        Return div
    End Function

    Private Function __BuildControl__control88() As LiteralControl
        Return New LiteralControl(vbCrLf & vbCrLf & "             <div style=""text-align: center; padding-top: 20px; padding-left: 80px;"">" & vbCrLf & "                ")
    End Function

    Private Function __BuildControlCloseButton() As Telerik.Web.UI.RadButton
        Dim button As New Telerik.Web.UI.RadButton()
        CloseButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "CloseButton"
        button.Skin = "Metro"
        button.Text = "Close"
        button.OnClientClicked = "Close_Window"
        Return button
    End Function

    Private Function __BuildControl__control89() As LiteralControl
        Return New LiteralControl(vbCrLf & "            </div>" & vbCrLf & "        </div>" & vbCrLf & "       ")
    End Function

    Private Function __BuildControlRadAjaxPanel1() As Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Telerik.Web.UI.RadAjaxPanel()
        RadAjaxPanel1 = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "RadAjaxPanel1"
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(__BuildControl__control16())
        parser.AddParsedSubObject(__BuildControlHeaderDiv())
        parser.AddParsedSubObject(__BuildControl__control22())
        parser.AddParsedSubObject(__BuildControlTopHorizLine())
        parser.AddParsedSubObject(__BuildControl__control25())
        parser.AddParsedSubObject(__BuildControlAudtIDDiv())
        parser.AddParsedSubObject(__BuildControl__control31())
        parser.AddParsedSubObject(__BuildControlAuditDateDiv())
        parser.AddParsedSubObject(__BuildControl__control37())
        parser.AddParsedSubObject(__BuildControlUserIDDiv())
        parser.AddParsedSubObject(__BuildControl__control43())
        parser.AddParsedSubObject(__BuildControlFirstNameDiv())
        parser.AddParsedSubObject(__BuildControl__control49())
        parser.AddParsedSubObject(__BuildControlSurnameDiv())
        parser.AddParsedSubObject(__BuildControl__control55())
        parser.AddParsedSubObject(__BuildControlActivityDiv())
        parser.AddParsedSubObject(__BuildControl__control61())
        parser.AddParsedSubObject(__BuildControlDescriptionDiv())
        parser.AddParsedSubObject(__BuildControl__control67())
        parser.AddParsedSubObject(__BuildControlIPAddressDiv())
        parser.AddParsedSubObject(__BuildControl__control73())
        parser.AddParsedSubObject(__BuildControlPasswordListIDDiv())
        parser.AddParsedSubObject(__BuildControl__control79())
        parser.AddParsedSubObject(__BuildControlPasswordIDDIV())
        parser.AddParsedSubObject(__BuildControl__control85())
        parser.AddParsedSubObject(__BuildControlBottomHorizLine())
        parser.AddParsedSubObject(__BuildControl__control88())
        parser.AddParsedSubObject(__BuildControlCloseButton())
        parser.AddParsedSubObject(__BuildControl__control89())
        Return panel
    End Function

    Private Function __BuildControl__control90() As LiteralControl
        Return New LiteralControl(vbCrLf & "         </div>" & vbCrLf & "     </div>" & vbCrLf & "    ")
    End Function

    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Telerik.Web.UI.RadAjaxPanel()
        MainPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "MainPanel"
        CType(panel, WebControl).Width = New Unit(100.0, UnitType.Percentage)
        CType(panel, WebControl).Height = New Unit(100.0, UnitType.Percentage)
        CType(panel, WebControl).CssClass = "mainPanel"
        CType(panel, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(__BuildControl__control12())
        parser.AddParsedSubObject(__BuildControlImage2())
        parser.AddParsedSubObject(__BuildControl__control13())
        parser.AddParsedSubObject(__BuildControlRadCodeBlock1())
        parser.AddParsedSubObject(__BuildControl__control15())
        parser.AddParsedSubObject(__BuildControlRadAjaxPanel1())
        parser.AddParsedSubObject(__BuildControl__control90())
        Return panel
    End Function

    Private Function __BuildControl__control91() As LiteralControl
        Return New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    ")
    End Function

    Private Function __BuildControlform1() As HtmlForm
        Dim pageForm As New HtmlForm()
        form1 = pageForm
        pageForm.ID = "form1"
        Dim parser As IParserAccessor = pageForm
        parser.AddParsedSubObject(__BuildControl__control9())
        parser.AddParsedSubObject(__BuildControlRadScriptManager1())
        parser.AddParsedSubObject(__BuildControl__control10())
        parser.AddParsedSubObject(__BuildControlRadAjaxManager1())
        parser.AddParsedSubObject(__BuildControl__control11())
        parser.AddParsedSubObject(__BuildControlMainPanel())
        parser.AddParsedSubObject(__BuildControl__control91())
        Return pageForm
    End Function

    Private Function __BuildControl__control92() As LiteralControl
        Return New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
    End Function

    Private Sub __BuildControlTree(ByVal pageControl As admin_auditing_comparetamper_aspx)
        pageControl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim parser As IParserAccessor = pageControl
        parser.AddParsedSubObject(__BuildControl__control2())
        parser.AddParsedSubObject(__BuildControlHead1())
        parser.AddParsedSubObject(__BuildControl__control8())
        parser.AddParsedSubObject(__BuildControlform1())
        parser.AddParsedSubObject(__BuildControl__control92())
    End Sub

    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        __BuildControlTree(Me)
        AddWrappedFileDependencies(fileDependencies)
        Request.ValidateInput()
    End Sub

    Public Overrides Function GetTypeHashCode() As Integer
        Return -1246099844
    End Function

    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
