Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class admin_auditing_comparetamper_aspx
        Inherits Global.admin_auditing_comparetamper

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/admin/auditing/comparetamper.aspx"
            If Not admin_auditing_comparetamper_aspx.__initialized Then
                admin_auditing_comparetamper_aspx.__stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/auditing/comparetamper.aspx"
                dependencies(1) = "~/admin/auditing/comparetamper.aspx.vb"
                admin_auditing_comparetamper_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                admin_auditing_comparetamper_aspx.__initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim __ctrl As New HtmlLink()
            __ctrl.Href = "~/App_Themes/stylesheet.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            Dim __ctrl As New HtmlTitle()
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim __ctrl As New HtmlHead("head")
            Me.Head1 = __ctrl
            __ctrl.ID = "Head1"
            Dim __ctrl1 As HtmlLink = Me.__BuildControl__control2()
            Dim __ctrl2 As HtmlTitle
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.4.4.min.js""></script>" & vbCrLf & "    "))
            __ctrl2 = Me.__BuildControl__control3()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 1315, True))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
            Dim __ctrl As New Global.Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = __ctrl
            __ctrl.ID = "RadScriptManager1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadToolTipManager1() As Global.Telerik.Web.UI.RadToolTipManager
            Dim __ctrl As New Global.Telerik.Web.UI.RadToolTipManager()
            Me.RadToolTipManager1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadToolTipManager1"
            __ctrl.Skin = "Windows7"
            __ctrl.AutoTooltipify = True
            __ctrl.OffsetY = 15
            __ctrl.Position = Global.Telerik.Web.UI.ToolTipPosition.BottomRight
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
            Dim __ctrl As New Global.Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadAjaxManager1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim __ctrl As New Image()
            Me.Image2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image2"
            __ctrl.ImageUrl = "~/images/tree_auditing.png"
            __ctrl.ImageAlign = ImageAlign.TextTop
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Global.Telerik.Web.UI.RadCodeBlock
            Dim __ctrl As New Global.Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock1 = __ctrl
            __ctrl.ID = "RadCodeBlock1"
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div style=""display: inline;"">" & vbCrLf & "            Any differences in audit data will be highlighted in <div style=""display: inline; font-weight: bold; color: White; background-color: #4f81bd;"">Dark Blue</div>." & vbCrLf & "        </div>" & vbCrLf & "        "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRecord1Label() As Label
            Dim __ctrl As New Label()
            Me.Record1Label = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Record1Label"
            __ctrl.Text = ""
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "color: #494949; font-weight: bold;")
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl("Original Record"))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRecord2Label() As Label
            Dim __ctrl As New Label()
            Me.Record2Label = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Record2Label"
            __ctrl.Text = ""
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "color: #494949; font-weight: bold;")
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl("Modified Record"))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHeaderDiv() As HtmlGenericControl
            Dim __ctrl As New HtmlGenericControl("div")
            Me.HeaderDiv = __ctrl
            __ctrl.ID = "HeaderDiv"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 20px;")
            Dim __ctrl1, __ctrl2 As Label
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div style=""float: left; width: 125px; height: 20px;""></div>" & vbCrLf & "                <div style=""float: left; width: 275px; height: 20px;"">"))
            __ctrl1 = Me.__BuildControlRecord1Label()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn""></div>" & vbCrLf & "                <div style=""float: left; width: 275px; height: 20px; padding-left: 28px;"">"))
            __ctrl2 = Me.__BuildControlRecord2Label()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage3() As Image
            Dim __ctrl As New Image()
            Me.Image3 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image3"
            __ctrl.ImageUrl = "~/images/spacer.gif"
            __ctrl.ImageAlign = ImageAlign.TextTop
            __ctrl.Width = New Unit(1.0R, UnitType.Pixel)
            __ctrl.Height = New Unit(1.0R, UnitType.Pixel)
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTopHorizLine() As HtmlGenericControl
            Dim __ctrl As New HtmlGenericControl("div")
            Me.TopHorizLine = __ctrl
            __ctrl.ID = "TopHorizLine"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 5px; padding-left: 10px;")
            Dim __ctrl1 As Image
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1315, 392, True))
            __ctrl1 = Me.__BuildControlImage3()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1707, 259, True))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAuditIDLabel() As Label
            Dim __ctrl As New Label()
            Me.AuditIDLabel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AuditIDLabel"
            __ctrl.Text = "AuditID"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAuditID1() As Label
            Dim __ctrl As New Label()
            Me.AuditID1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AuditID1"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAuditIDImage() As Image
            Dim __ctrl As New Image()
            Me.AuditIDImage = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AuditIDImage"
            __ctrl.ImageUrl = "~/images/compare_same.png"
            __ctrl.ImageAlign = ImageAlign.TextTop
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAuditID2() As Label
            Dim __ctrl As New Label()
            Me.AuditID2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AuditID2"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAudtIDDiv() As HtmlGenericControl
            Dim __ctrl As New HtmlGenericControl("div")
            Me.AudtIDDiv = __ctrl
            __ctrl.ID = "AudtIDDiv"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim __ctrl1, __ctrl2 As Label
            Dim __ctrl3 As Image
            Dim __ctrl4 As Label
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">"))
            __ctrl1 = Me.__BuildControlAuditIDLabel()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            __ctrl2 = Me.__BuildControlAuditID1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">"))
            __ctrl3 = Me.__BuildControlAuditIDImage()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            __ctrl4 = Me.__BuildControlAuditID2()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAuditDateLabel() As Label
            Dim __ctrl As New Label()
            Me.AuditDateLabel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AuditDateLabel"
            __ctrl.Text = "Audit Date"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAuditDate1() As Label
            Dim __ctrl As New Label()
            Me.AuditDate1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AuditDate1"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAuditDateImage() As Image
            Dim __ctrl As New Image()
            Me.AuditDateImage = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AuditDateImage"
            __ctrl.ImageUrl = "~/images/compare_same.png"
            __ctrl.ImageAlign = ImageAlign.TextTop
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAuditDate2() As Label
            Dim __ctrl As New Label()
            Me.AuditDate2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AuditDate2"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAuditDateDiv() As HtmlGenericControl
            Dim __ctrl As New HtmlGenericControl("div")
            Me.AuditDateDiv = __ctrl
            __ctrl.ID = "AuditDateDiv"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim __ctrl1, __ctrl2 As Label
            Dim __ctrl3 As Image
            Dim __ctrl4 As Label
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">"))
            __ctrl1 = Me.__BuildControlAuditDateLabel()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            __ctrl2 = Me.__BuildControlAuditDate1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">"))
            __ctrl3 = Me.__BuildControlAuditDateImage()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            __ctrl4 = Me.__BuildControlAuditDate2()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUserIDLabel() As Label
            Dim __ctrl As New Label()
            Me.UserIDLabel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "UserIDLabel"
            __ctrl.Text = "UserID"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUserID1() As Label
            Dim __ctrl As New Label()
            Me.UserID1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "UserID1"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUserIDImage() As Image
            Dim __ctrl As New Image()
            Me.UserIDImage = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "UserIDImage"
            __ctrl.ImageUrl = "~/images/compare_same.png"
            __ctrl.ImageAlign = ImageAlign.TextTop
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUserID2() As Label
            Dim __ctrl As New Label()
            Me.UserID2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "UserID2"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUserIDDiv() As HtmlGenericControl
            Dim __ctrl As New HtmlGenericControl("div")
            Me.UserIDDiv = __ctrl
            __ctrl.ID = "UserIDDiv"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim __ctrl1, __ctrl2 As Label
            Dim __ctrl3 As Image
            Dim __ctrl4 As Label
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">"))
            __ctrl1 = Me.__BuildControlUserIDLabel()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            __ctrl2 = Me.__BuildControlUserID1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">"))
            __ctrl3 = Me.__BuildControlUserIDImage()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            __ctrl4 = Me.__BuildControlUserID2()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFirstNameLabel() As Label
            Dim __ctrl As New Label()
            Me.FirstNameLabel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "FirstNameLabel"
            __ctrl.Text = "FirstName"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFirstName1() As Label
            Dim __ctrl As New Label()
            Me.FirstName1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "FirstName1"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFirstNameImage() As Image
            Dim __ctrl As New Image()
            Me.FirstNameImage = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "FirstNameImage"
            __ctrl.ImageUrl = "~/images/compare_same.png"
            __ctrl.ImageAlign = ImageAlign.TextTop
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFirstName2() As Label
            Dim __ctrl As New Label()
            Me.FirstName2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "FirstName2"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFirstNameDiv() As HtmlGenericControl
            Dim __ctrl As New HtmlGenericControl("div")
            Me.FirstNameDiv = __ctrl
            __ctrl.ID = "FirstNameDiv"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim __ctrl1, __ctrl2 As Label
            Dim __ctrl3 As Image
            Dim __ctrl4 As Label
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">"))
            __ctrl1 = Me.__BuildControlFirstNameLabel()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            __ctrl2 = Me.__BuildControlFirstName1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">"))
            __ctrl3 = Me.__BuildControlFirstNameImage()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            __ctrl4 = Me.__BuildControlFirstName2()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSurnameLabel() As Label
            Dim __ctrl As New Label()
            Me.SurnameLabel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SurnameLabel"
            __ctrl.Text = "Surname"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSurname1() As Label
            Dim __ctrl As New Label()
            Me.Surname1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Surname1"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSurnameImage() As Image
            Dim __ctrl As New Image()
            Me.SurnameImage = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SurnameImage"
            __ctrl.ImageUrl = "~/images/compare_same.png"
            __ctrl.ImageAlign = ImageAlign.TextTop
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSurname2() As Label
            Dim __ctrl As New Label()
            Me.Surname2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Surname2"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSurnameDiv() As HtmlGenericControl
            Dim __ctrl As New HtmlGenericControl("div")
            Me.SurnameDiv = __ctrl
            __ctrl.ID = "SurnameDiv"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim __ctrl1, __ctrl2 As Label
            Dim __ctrl3 As Image
            Dim __ctrl4 As Label
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">"))
            __ctrl1 = Me.__BuildControlSurnameLabel()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            __ctrl2 = Me.__BuildControlSurname1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">"))
            __ctrl3 = Me.__BuildControlSurnameImage()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            __ctrl4 = Me.__BuildControlSurname2()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlActivityLabel() As Label
            Dim __ctrl As New Label()
            Me.ActivityLabel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ActivityLabel"
            __ctrl.Text = "Activity"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlActivity1() As Label
            Dim __ctrl As New Label()
            Me.Activity1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Activity1"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlActivityImage() As Image
            Dim __ctrl As New Image()
            Me.ActivityImage = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ActivityImage"
            __ctrl.ImageUrl = "~/images/compare_same.png"
            __ctrl.ImageAlign = ImageAlign.TextTop
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlActivity2() As Label
            Dim __ctrl As New Label()
            Me.Activity2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Activity2"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlActivityDiv() As HtmlGenericControl
            Dim __ctrl As New HtmlGenericControl("div")
            Me.ActivityDiv = __ctrl
            __ctrl.ID = "ActivityDiv"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim __ctrl1, __ctrl2 As Label
            Dim __ctrl3 As Image
            Dim __ctrl4 As Label
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">"))
            __ctrl1 = Me.__BuildControlActivityLabel()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            __ctrl2 = Me.__BuildControlActivity1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">"))
            __ctrl3 = Me.__BuildControlActivityImage()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            __ctrl4 = Me.__BuildControlActivity2()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDescriptionLabel() As Label
            Dim __ctrl As New Label()
            Me.DescriptionLabel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "DescriptionLabel"
            __ctrl.Text = "Description"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDescription1() As Label
            Dim __ctrl As New Label()
            Me.Description1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Description1"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDescriptionImage() As Image
            Dim __ctrl As New Image()
            Me.DescriptionImage = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "DescriptionImage"
            __ctrl.ImageUrl = "~/images/compare_same.png"
            __ctrl.ImageAlign = ImageAlign.TextTop
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDescription2() As Label
            Dim __ctrl As New Label()
            Me.Description2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Description2"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDescriptionDiv() As HtmlGenericControl
            Dim __ctrl As New HtmlGenericControl("div")
            Me.DescriptionDiv = __ctrl
            __ctrl.ID = "DescriptionDiv"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim __ctrl1, __ctrl2 As Label
            Dim __ctrl3 As Image
            Dim __ctrl4 As Label
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">"))
            __ctrl1 = Me.__BuildControlDescriptionLabel()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"" style=""height: 105px;"">"))
            __ctrl2 = Me.__BuildControlDescription1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">"))
            __ctrl3 = Me.__BuildControlDescriptionImage()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"" style=""height: 105px;"">"))
            __ctrl4 = Me.__BuildControlDescription2()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlIPAddressLabel() As Label
            Dim __ctrl As New Label()
            Me.IPAddressLabel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "IPAddressLabel"
            __ctrl.Text = "IP Address"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlIPAddress1() As Label
            Dim __ctrl As New Label()
            Me.IPAddress1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "IPAddress1"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlIPAddressImage() As Image
            Dim __ctrl As New Image()
            Me.IPAddressImage = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "IPAddressImage"
            __ctrl.ImageUrl = "~/images/compare_same.png"
            __ctrl.ImageAlign = ImageAlign.TextTop
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlIPAddress2() As Label
            Dim __ctrl As New Label()
            Me.IPAddress2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "IPAddress2"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlIPAddressDiv() As HtmlGenericControl
            Dim __ctrl As New HtmlGenericControl("div")
            Me.IPAddressDiv = __ctrl
            __ctrl.ID = "IPAddressDiv"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 105px;")
            Dim __ctrl1, __ctrl2 As Label
            Dim __ctrl3 As Image
            Dim __ctrl4 As Label
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""fieldColumn"" >"))
            __ctrl1 = Me.__BuildControlIPAddressLabel()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            __ctrl2 = Me.__BuildControlIPAddress1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">"))
            __ctrl3 = Me.__BuildControlIPAddressImage()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            __ctrl4 = Me.__BuildControlIPAddress2()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordListIDLabel() As Label
            Dim __ctrl As New Label()
            Me.PasswordListIDLabel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PasswordListIDLabel"
            __ctrl.Text = "PasswordListID"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordListID1() As Label
            Dim __ctrl As New Label()
            Me.PasswordListID1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PasswordListID1"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordListIDImage() As Image
            Dim __ctrl As New Image()
            Me.PasswordListIDImage = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PasswordListIDImage"
            __ctrl.ImageUrl = "~/images/compare_same.png"
            __ctrl.ImageAlign = ImageAlign.TextTop
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordListID2() As Label
            Dim __ctrl As New Label()
            Me.PasswordListID2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PasswordListID2"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordListIDDiv() As HtmlGenericControl
            Dim __ctrl As New HtmlGenericControl("div")
            Me.PasswordListIDDiv = __ctrl
            __ctrl.ID = "PasswordListIDDiv"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim __ctrl1, __ctrl2 As Label
            Dim __ctrl3 As Image
            Dim __ctrl4 As Label
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">"))
            __ctrl1 = Me.__BuildControlPasswordListIDLabel()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            __ctrl2 = Me.__BuildControlPasswordListID1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">"))
            __ctrl3 = Me.__BuildControlPasswordListIDImage()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            __ctrl4 = Me.__BuildControlPasswordListID2()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordIDLabel() As Label
            Dim __ctrl As New Label()
            Me.PasswordIDLabel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PasswordIDLabel"
            __ctrl.Text = "PasswordID"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordID1() As Label
            Dim __ctrl As New Label()
            Me.PasswordID1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PasswordID1"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordIDImage() As Image
            Dim __ctrl As New Image()
            Me.PasswordIDImage = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PasswordIDImage"
            __ctrl.ImageUrl = "~/images/compare_same.png"
            __ctrl.ImageAlign = ImageAlign.TextTop
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordID2() As Label
            Dim __ctrl As New Label()
            Me.PasswordID2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PasswordID2"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordIDDIV() As HtmlGenericControl
            Dim __ctrl As New HtmlGenericControl("div")
            Me.PasswordIDDIV = __ctrl
            __ctrl.ID = "PasswordIDDIV"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim __ctrl1, __ctrl2 As Label
            Dim __ctrl3 As Image
            Dim __ctrl4 As Label
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">"))
            __ctrl1 = Me.__BuildControlPasswordIDLabel()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            __ctrl2 = Me.__BuildControlPasswordID1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">"))
            __ctrl3 = Me.__BuildControlPasswordIDImage()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            __ctrl4 = Me.__BuildControlPasswordID2()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As Image
            Dim __ctrl As New Image()
            Me.Image1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image1"
            __ctrl.ImageUrl = "~/images/spacer.gif"
            __ctrl.ImageAlign = ImageAlign.TextTop
            __ctrl.Width = New Unit(1.0R, UnitType.Pixel)
            __ctrl.Height = New Unit(1.0R, UnitType.Pixel)
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlBottomHorizLine() As HtmlGenericControl
            Dim __ctrl As New HtmlGenericControl("div")
            Me.BottomHorizLine = __ctrl
            __ctrl.ID = "BottomHorizLine"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 1px; padding-left: 10px;")
            Dim __ctrl1 As Image
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1966, 300, True))
            __ctrl1 = Me.__BuildControlImage1()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div style=""float: left; width: 275px; height: 1px; border-top: 1px solid #abc8e7; padding-left: 5px; padding-right: 3px;""></div>" & vbCrLf & "            "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCloseButton() As Global.Telerik.Web.UI.RadButton
            Dim __ctrl As New Global.Telerik.Web.UI.RadButton()
            Me.CloseButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "CloseButton"
            __ctrl.Skin = "Windows7"
            __ctrl.Text = "Close"
            __ctrl.OnClientClicked = "Close_Window"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxPanel1() As Global.Telerik.Web.UI.RadAjaxPanel
            Dim __ctrl As New Global.Telerik.Web.UI.RadAjaxPanel()
            Me.RadAjaxPanel1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadAjaxPanel1"
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""wrapper"" style=""width: 100%; height: 100%; text-align: left; overflow: hidden;"">" & vbCrLf & vbCrLf & "            "))
            Dim headerControl As HtmlGenericControl = Me.__BuildControlHeaderDiv()
            __parser.AddParsedSubObject(headerControl)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            Dim topLineControl As HtmlGenericControl = Me.__BuildControlTopHorizLine()
            __parser.AddParsedSubObject(topLineControl)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            Dim auditIdControl As HtmlGenericControl = Me.__BuildControlAudtIDDiv()
            __parser.AddParsedSubObject(auditIdControl)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            Dim auditDateControl As HtmlGenericControl = Me.__BuildControlAuditDateDiv()
            __parser.AddParsedSubObject(auditDateControl)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim userIdControl As HtmlGenericControl = Me.__BuildControlUserIDDiv()
            __parser.AddParsedSubObject(userIdControl)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim firstNameControl As HtmlGenericControl = Me.__BuildControlFirstNameDiv()
            __parser.AddParsedSubObject(firstNameControl)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim surnameControl As HtmlGenericControl = Me.__BuildControlSurnameDiv()
            __parser.AddParsedSubObject(surnameControl)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim activityControl As HtmlGenericControl = Me.__BuildControlActivityDiv()
            __parser.AddParsedSubObject(activityControl)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim descriptionControl As HtmlGenericControl = Me.__BuildControlDescriptionDiv()
            __parser.AddParsedSubObject(descriptionControl)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "             "))
            Dim ipAddressControl As HtmlGenericControl = Me.__BuildControlIPAddressDiv()
            __parser.AddParsedSubObject(ipAddressControl)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim passwordListIdControl As HtmlGenericControl = Me.__BuildControlPasswordListIDDiv()
            __parser.AddParsedSubObject(passwordListIdControl)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim passwordIdControl As HtmlGenericControl = Me.__BuildControlPasswordIDDIV()
            __parser.AddParsedSubObject(passwordIdControl)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                              " & vbCrLf & "            "))
            Dim bottomLineControl As HtmlGenericControl = Me.__BuildControlBottomHorizLine()
            __parser.AddParsedSubObject(bottomLineControl)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "             <div style=""text-align: center; padding-top: 20px; padding-left: 80px;"">" & vbCrLf & "                "))
            Dim closeButtonControl As Global.Telerik.Web.UI.RadButton = Me.__BuildControlCloseButton()
            __parser.AddParsedSubObject(closeButtonControl)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </div>" & vbCrLf & "        </div>" & vbCrLf & "       "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
            Dim __ctrl As New Global.Telerik.Web.UI.RadAjaxPanel()
            Me.MainPanel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "MainPanel"
            Dim __ctrl1 As Image
            Dim __ctrl2 As Global.Telerik.Web.UI.RadCodeBlock
            Dim __ctrl3 As Global.Telerik.Web.UI.RadAjaxPanel
            __ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            __ctrl.Height = New Unit(100.0R, UnitType.Percentage)
            __ctrl.CssClass = "mainPanel"
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & "     " & vbCrLf & "    <div class=""title"">"))
            __ctrl1 = Me.__BuildControlImage2()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;Compare Audit Log Record</div> " & vbCrLf & "    <div class=""line"" style=""width: 240px; margin-top: 2px;""></div>  " & vbCrLf & "        <br />" & vbCrLf & "        "))
            __ctrl2 = Me.__BuildControlRadCodeBlock1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <br /><br /><br />" & vbCrLf & vbCrLf & "        "))
            __ctrl3 = Me.__BuildControlRadAjaxPanel1()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "     </div>" & vbCrLf & "    "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim __ctrl As New HtmlForm()
            Me.form1 = __ctrl
            __ctrl.ID = "form1"
            Dim __ctrl1 As Global.Telerik.Web.UI.RadScriptManager
            Dim __ctrl2 As Global.Telerik.Web.UI.RadToolTipManager
            Dim __ctrl3 As Global.Telerik.Web.UI.RadAjaxManager
            Dim __ctrl4 As Global.Telerik.Web.UI.RadAjaxPanel
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            __ctrl1 = Me.__BuildControlRadScriptManager1()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl2 = Me.__BuildControlRadToolTipManager1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl3 = Me.__BuildControlRadAjaxManager1()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            __ctrl4 = Me.__BuildControlMainPanel()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As admin_auditing_comparetamper_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim __ctrl1 As HtmlHead
            Dim __ctrl2 As HtmlForm
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            __ctrl1 = Me.__BuildControlHead1()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            __ctrl2 = Me.__BuildControlform1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(admin_auditing_comparetamper_aspx.__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(admin_auditing_comparetamper_aspx.__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 1652164721
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
