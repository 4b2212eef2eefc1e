Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP

    <Global.System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()> _
    Public Class passwords_shared_viewhistory_aspx
        Inherits Global.passwords_Shared_viewhistory

        Public Sub New()
            Me.AppRelativeVirtualPath = "~/passwords/shared/viewhistory.aspx"
            Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        Private Function BuildMeta() As HtmlMeta
            Dim ctrl As New HtmlMeta()
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("http-equiv", "X-UA-Compatible")
            ctrl.Content = "IE=EmulateIE8"
            Return ctrl
        End Function

        Private Function BuildStyleLink() As HtmlLink
            Dim ctrl As New HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet.css"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        Private Function BuildTitle() As HtmlTitle
            Dim ctrl As New HtmlTitle()
            Return ctrl
        End Function

        Private Function BuildRadCodeBlock2() As RadCodeBlock
            Dim ctrl As New RadCodeBlock()
            RadCodeBlock2 = ctrl
            ctrl.ID = "RadCodeBlock2"
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf RenderRadCodeBlock2))
            Return ctrl
        End Function

        Private Sub RenderRadCodeBlock2(writer As HtmlTextWriter, parameterContainer As Control)
            writer.Write(vbCrLf & "        <script type=""text/javascript"">" & vbCrLf & vbCrLf &
                         "        function Close_Window() {" & vbCrLf & vbCrLf &
                         "            window.parent.CloseAndRebind(null, null, null);" & vbCrLf & vbCrLf &
                         "        }" & vbCrLf &
                         "        // The following code will maintain the session state for auto log off of inactivity" & vbCrLf &
                         "        var notLoggedInWarningLocation = '")
            writer.Write(Session("BrowserHeight"))
            writer.Write("';" & vbCrLf & "    </script>" & vbCrLf & "        ")
        End Sub

        Private Function BuildHead1() As HtmlHead
            Dim ctrl As New HtmlHead("head")
            Head1 = ctrl
            ctrl.ID = "Head1"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<!-- Compatibility Mode for IE 9 needs to be set for 8 as it shows vertical scrollbars without it. Also helps with the Password Strength graphic showing across multiple pages in the RadTabStrip -->" & vbCrLf))
            Dim meta As HtmlMeta = BuildMeta()
            parser.AddParsedSubObject(meta)
            Dim styleLink As HtmlLink = BuildStyleLink()
            parser.AddParsedSubObject(styleLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.4.4.min.js""></script>" & vbCrLf & "    "))
            Dim pageTitle As HtmlTitle = BuildTitle()
            parser.AddParsedSubObject(pageTitle)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    "))
            Dim codeBlock As RadCodeBlock = BuildRadCodeBlock2()
            parser.AddParsedSubObject(codeBlock)
            Return ctrl
        End Function

        Private Function BuildRadScriptManager1() As RadScriptManager
            Dim ctrl As New RadScriptManager()
            RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            Return ctrl
        End Function

        Private Function BuildRadToolTipManager1() As RadToolTipManager
            Dim ctrl As New RadToolTipManager()
            RadToolTipManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadToolTipManager1"
            ctrl.Skin = "Windows7"
            ctrl.AutoTooltipify = True
            ctrl.OffsetY = 15
            ctrl.Position = ToolTipPosition.BottomRight
            Return ctrl
        End Function

        Private Function BuildRadAjaxManager1() As RadAjaxManager
            Dim ctrl As New RadAjaxManager()
            RadAjaxManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            Return ctrl
        End Function

        Private Function BuildImage2() As Image
            Dim ctrl As New Image()
            Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/viewmembership.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        Private Function BuildRadCodeBlock1() As RadCodeBlock
            Dim ctrl As New RadCodeBlock()
            RadCodeBlock1 = ctrl
            ctrl.ID = "RadCodeBlock1"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <script type=""text/javascript"">" & vbCrLf & vbCrLf & "            </script>" & vbCrLf & "        "))
            Return ctrl
        End Function

        Private Function BuildDateChanged1() As Label
            Dim ctrl As New Label()
            DateChanged1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DateChanged1"
            ctrl.Text = ""
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "color: #494949; font-weight: bold;")
            Return ctrl
        End Function

        Private Function BuildDateChanged2() As Label
            Dim ctrl As New Label()
            DateChanged2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DateChanged2"
            ctrl.Text = ""
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "color: #494949; font-weight: bold;")
            Return ctrl
        End Function

        Private Function BuildHeaderDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            HeaderDiv = ctrl
            ctrl.ID = "HeaderDiv"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 20px;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div style=""float: left; width: 120px; height: 20px;""></div>" & vbCrLf & "                <div style=""float: left; width: 275px; height: 20px;"">"))
            Dim leftDate As Label = BuildDateChanged1()
            parser.AddParsedSubObject(leftDate)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"" style=""width: 25px;"">&nbsp;</div>" & vbCrLf & "                <div style=""float: left; width: 275px; height: 20px;"">"))
            Dim rightDate As Label = BuildDateChanged2()
            parser.AddParsedSubObject(rightDate)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return ctrl
        End Function

        Private Function BuildImage3() As Image
            Dim ctrl As New Image()
            Image3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image3"
            ctrl.ImageUrl = "~/images/spacer.gif"
            ctrl.ImageAlign = ImageAlign.TextTop
            ctrl.Width = New Unit(1.0, UnitType.Pixel)
            ctrl.Height = New Unit(1.0, UnitType.Pixel)
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
            Return ctrl
        End Function

        Private Function BuildTopHorizLine() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            TopHorizLine = ctrl
            ctrl.ID = "TopHorizLine"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 5px; padding-left: 10px;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div style=""float: left; width: 275px; height: 1px; border-top: 1px solid #abc8e7; padding-right: 3px;""></div>" & vbCrLf & "                <div class=""spacerColumn"" style=""width: 10px;"">"))
            Dim spacer As Image = BuildImage3()
            parser.AddParsedSubObject(spacer)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div style=""float: left; width: 275px; height: 1px; border-top: 1px solid #abc8e7; padding-left: 5px; padding-right: 3px;""></div>" & vbCrLf & "            "))
            Return ctrl
        End Function

        Private Function BuildChangedByLabel() As Label
            Dim ctrl As New Label()
            ChangedByLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ChangedByLabel"
            ctrl.Text = "Changed By"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        Private Function BuildChangedBy1() As Label
            Dim ctrl As New Label()
            ChangedBy1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ChangedBy1"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline;")
            Return ctrl
        End Function

        Private Function BuildChangedByImage() As Image
            Dim ctrl As New Image()
            ChangedByImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ChangedByImage"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        Private Function BuildChangedBy2() As Label
            Dim ctrl As New Label()
            ChangedBy2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ChangedBy2"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return ctrl
        End Function

        Private Function BuildChangedByDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            ChangedByDiv = ctrl
            ctrl.ID = "ChangedByDiv"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">"))
            Dim fieldLabel As Label = BuildChangedByLabel()
            parser.AddParsedSubObject(fieldLabel)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            Dim leftValue As Label = BuildChangedBy1()
            parser.AddParsedSubObject(leftValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">"))
            Dim compareImage As Image = BuildChangedByImage()
            parser.AddParsedSubObject(compareImage)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            Dim rightValue As Label = BuildChangedBy2()
            parser.AddParsedSubObject(rightValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return ctrl
        End Function

        Private Function BuildTitleLabel() As Label
            Dim ctrl As New Label()
            TitleLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "TitleLabel"
            ctrl.Text = "Title"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        Private Function BuildTitle1() As Label
            Dim ctrl As New Label()
            Title1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Title1"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return ctrl
        End Function

        Private Function BuildTitleImage() As Image
            Dim ctrl As New Image()
            TitleImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "TitleImage"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        Private Function BuildTitle2() As Label
            Dim ctrl As New Label()
            Title2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Title2"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return ctrl
        End Function

        Private Function BuildTitleDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            TitleDiv = ctrl
            ctrl.ID = "TitleDiv"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">"))
            Dim fieldLabel As Label = BuildTitleLabel()
            parser.AddParsedSubObject(fieldLabel)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            Dim leftValue As Label = BuildTitle1()
            parser.AddParsedSubObject(leftValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">"))
            Dim compareImage As Image = BuildTitleImage()
            parser.AddParsedSubObject(compareImage)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            Dim rightValue As Label = BuildTitle2()
            parser.AddParsedSubObject(rightValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return ctrl
        End Function

        Private Function BuildUserNameLabel() As Label
            Dim ctrl As New Label()
            UserNameLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UserNameLabel"
            ctrl.Text = "Username"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        Private Function BuildUserName1() As Label
            Dim ctrl As New Label()
            UserName1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UserName1"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return ctrl
        End Function

        Private Function BuildUserNameImage() As Image
            Dim ctrl As New Image()
            UserNameImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UserNameImage"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        Private Function BuildUserName2() As Label
            Dim ctrl As New Label()
            UserName2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UserName2"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return ctrl
        End Function

        Private Function BuildUserNameDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            UserNameDiv = ctrl
            ctrl.ID = "UserNameDiv"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">"))
            Dim fieldLabel As Label = BuildUserNameLabel()
            parser.AddParsedSubObject(fieldLabel)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            Dim leftValue As Label = BuildUserName1()
            parser.AddParsedSubObject(leftValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">"))
            Dim compareImage As Image = BuildUserNameImage()
            parser.AddParsedSubObject(compareImage)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            Dim rightValue As Label = BuildUserName2()
            parser.AddParsedSubObject(rightValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return ctrl
        End Function

        Private Function BuildDescriptionLabel() As Label
            Dim ctrl As New Label()
            DescriptionLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DescriptionLabel"
            ctrl.Text = "Description"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        Private Function BuildDescription1() As Label
            Dim ctrl As New Label()
            Description1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Description1"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return ctrl
        End Function

        Private Function BuildDescriptionImage() As Image
            Dim ctrl As New Image()
            DescriptionImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DescriptionImage"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        Private Function BuildDescription2() As Label
            Dim ctrl As New Label()
            Description2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Description2"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return ctrl
        End Function

        Private Function BuildDescriptionDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            DescriptionDiv = ctrl
            ctrl.ID = "DescriptionDiv"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">"))
            Dim fieldLabel As Label = BuildDescriptionLabel()
            parser.AddParsedSubObject(fieldLabel)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            Dim leftValue As Label = BuildDescription1()
            parser.AddParsedSubObject(leftValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">"))
            Dim compareImage As Image = BuildDescriptionImage()
            parser.AddParsedSubObject(compareImage)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            Dim rightValue As Label = BuildDescription2()
            parser.AddParsedSubObject(rightValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return ctrl
        End Function

        Private Function BuildGenericField1Label() As Label
            Dim ctrl As New Label()
            GenericField1Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField1Label"
            ctrl.Text = "Generic Field 1"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        Private Function BuildGenericField1_1() As Label
            Dim ctrl As New Label()
            GenericField1_1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField1_1"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return ctrl
        End Function

        Private Function BuildGenericField1Image() As Image
            Dim ctrl As New Image()
            GenericField1Image = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField1Image"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        Private Function BuildGenericField1_2() As Label
            Dim ctrl As New Label()
            GenericField1_2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField1_2"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return ctrl
        End Function

        Private Function BuildGenericField1Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            GenericField1Div = ctrl
            ctrl.ID = "GenericField1Div"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">"))
            Dim fieldLabel As Label = BuildGenericField1Label()
            parser.AddParsedSubObject(fieldLabel)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            Dim leftValue As Label = BuildGenericField1_1()
            parser.AddParsedSubObject(leftValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">"))
            Dim compareImage As Image = BuildGenericField1Image()
            parser.AddParsedSubObject(compareImage)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            Dim rightValue As Label = BuildGenericField1_2()
            parser.AddParsedSubObject(rightValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return ctrl
        End Function

        Private Function BuildGenericField2Label() As Label
            Dim ctrl As New Label()
            GenericField2Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField2Label"
            ctrl.Text = "Generic Field 2"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        Private Function BuildGenericField2_1() As Label
            Dim ctrl As New Label()
            GenericField2_1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField2_1"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return ctrl
        End Function

        Private Function BuildGenericField2Image() As Image
            Dim ctrl As New Image()
            GenericField2Image = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField2Image"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        Private Function BuildGenericField2_2() As Label
            Dim ctrl As New Label()
            GenericField2_2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField2_2"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return ctrl
        End Function

        Private Function BuildGenericField2Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            GenericField2Div = ctrl
            ctrl.ID = "GenericField2Div"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">"))
            Dim fieldLabel As Label = BuildGenericField2Label()
            parser.AddParsedSubObject(fieldLabel)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            Dim leftValue As Label = BuildGenericField2_1()
            parser.AddParsedSubObject(leftValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">"))
            Dim compareImage As Image = BuildGenericField2Image()
            parser.AddParsedSubObject(compareImage)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            Dim rightValue As Label = BuildGenericField2_2()
            parser.AddParsedSubObject(rightValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return ctrl
        End Function

        Private Function BuildGenericField3Label() As Label
            Dim ctrl As New Label()
            GenericField3Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField3Label"
            ctrl.Text = "Generic Field 3"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        Private Function BuildGenericField3_1() As Label
            Dim ctrl As New Label()
            GenericField3_1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField3_1"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return ctrl
        End Function

        Private Function BuildGenericField3Image() As Image
            Dim ctrl As New Image()
            GenericField3Image = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField3Image"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        Private Function BuildGenericField3_2() As Label
            Dim ctrl As New Label()
            GenericField3_2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField3_2"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return ctrl
        End Function

        Private Function BuildGenericField3Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            GenericField3Div = ctrl
            ctrl.ID = "GenericField3Div"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">"))
            Dim fieldLabel As Label = BuildGenericField3Label()
            parser.AddParsedSubObject(fieldLabel)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            Dim leftValue As Label = BuildGenericField3_1()
            parser.AddParsedSubObject(leftValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">"))
            Dim compareImage As Image = BuildGenericField3Image()
            parser.AddParsedSubObject(compareImage)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            Dim rightValue As Label = BuildGenericField3_2()
            parser.AddParsedSubObject(rightValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return ctrl
        End Function

        Private Function BuildAccountTypeLabel() As Label
            Dim ctrl As New Label()
            AccountTypeLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AccountTypeLabel"
            ctrl.Text = "Account Type"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        Private Function BuildAccountType1Image() As Image
            Dim ctrl As New Image()
            AccountType1Image = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AccountType1Image"
            ctrl.ImageAlign = ImageAlign.AbsMiddle
            ctrl.ImageUrl = "~/images/spacer.gif"
            Return ctrl
        End Function

        Private Function BuildAccountType1() As Label
            Dim ctrl As New Label()
            AccountType1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AccountType1"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return ctrl
        End Function

        Private Function BuildAccountTypeImage() As Image
            Dim ctrl As New Image()
            AccountTypeImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AccountTypeImage"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        Private Function BuildAccountType2Image() As Image
            Dim ctrl As New Image()
            AccountType2Image = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AccountType2Image"
            ctrl.ImageAlign = ImageAlign.AbsMiddle
            ctrl.ImageUrl = "~/images/spacer.gif"
            Return ctrl
        End Function

        Private Function BuildAccountType2() As Label
            Dim ctrl As New Label()
            AccountType2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AccountType2"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return ctrl
        End Function

        Private Function BuildAccountTypeDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            AccountTypeDiv = ctrl
            ctrl.ID = "AccountTypeDiv"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">"))
            Dim fieldLabel As Label = BuildAccountTypeLabel()
            parser.AddParsedSubObject(fieldLabel)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            Dim leftIcon As Image = BuildAccountType1Image()
            parser.AddParsedSubObject(leftIcon)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
            Dim leftValue As Label = BuildAccountType1()
            parser.AddParsedSubObject(leftValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">"))
            Dim compareImage As Image = BuildAccountTypeImage()
            parser.AddParsedSubObject(compareImage)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            Dim rightIcon As Image = BuildAccountType2Image()
            parser.AddParsedSubObject(rightIcon)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
            Dim rightValue As Label = BuildAccountType2()
            parser.AddParsedSubObject(rightValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return ctrl
        End Function

        Private Function BuildURLLabel() As Label
            Dim ctrl As New Label()
            URLLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "URLLabel"
            ctrl.Text = "URL"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        Private Function BuildURL1() As Label
            Dim ctrl As New Label()
            URL1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "URL1"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return ctrl
        End Function

        Private Function BuildURLImage() As Image
            Dim ctrl As New Image()
            URLImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "URLImage"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        Private Function BuildURL2() As Label
            Dim ctrl As New Label()
            URL2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "URL2"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return ctrl
        End Function

        Private Function BuildURLDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            URLDiv = ctrl
            ctrl.ID = "URLDiv"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">"))
            Dim fieldLabel As Label = BuildURLLabel()
            parser.AddParsedSubObject(fieldLabel)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            Dim leftValue As Label = BuildURL1()
            parser.AddParsedSubObject(leftValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">"))
            Dim compareImage As Image = BuildURLImage()
            parser.AddParsedSubObject(compareImage)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            Dim rightValue As Label = BuildURL2()
            parser.AddParsedSubObject(rightValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return ctrl
        End Function

        Private Function BuildPasswordLabel() As Label
            Dim ctrl As New Label()
            PasswordLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PasswordLabel"
            ctrl.Text = "Password"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        Private Function BuildPassword1() As Label
            Dim ctrl As New Label()
            Password1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Password1"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return ctrl
        End Function

        Private Function BuildPasswordImage() As Image
            Dim ctrl As New Image()
            PasswordImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PasswordImage"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        Private Function BuildPassword2() As Label
            Dim ctrl As New Label()
            Password2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Password2"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline")
            Return ctrl
        End Function

        Private Function BuildPasswordDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            PasswordDiv = ctrl
            ctrl.ID = "PasswordDiv"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">"))
            Dim fieldLabel As Label = BuildPasswordLabel()
            parser.AddParsedSubObject(fieldLabel)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            Dim leftValue As Label = BuildPassword1()
            parser.AddParsedSubObject(leftValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">"))
            Dim compareImage As Image = BuildPasswordImage()
            parser.AddParsedSubObject(compareImage)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            Dim rightValue As Label = BuildPassword2()
            parser.AddParsedSubObject(rightValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return ctrl
        End Function

        Private Function BuildExpiryDateLabel() As Label
            Dim ctrl As New Label()
            ExpiryDateLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ExpiryDateLabel"
            ctrl.Text = "Expiry Date"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        Private Function BuildExpiryDate1() As Label
            Dim ctrl As New Label()
            ExpiryDate1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ExpiryDate1"
            Return ctrl
        End Function

        Private Function BuildExpiryDateImage() As Image
            Dim ctrl As New Image()
            ExpiryDateImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ExpiryDateImage"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        Private Function BuildExpiryDate2() As Label
            Dim ctrl As New Label()
            ExpiryDate2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ExpiryDate2"
            Return ctrl
        End Function

        Private Function BuildExpiryDateDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            ExpiryDateDiv = ctrl
            ctrl.ID = "ExpiryDateDiv"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""fieldColumn"">"))
            Dim fieldLabel As Label = BuildExpiryDateLabel()
            parser.AddParsedSubObject(fieldLabel)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            Dim leftValue As Label = BuildExpiryDate1()
            parser.AddParsedSubObject(leftValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">"))
            Dim compareImage As Image = BuildExpiryDateImage()
            parser.AddParsedSubObject(compareImage)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"">"))
            Dim rightValue As Label = BuildExpiryDate2()
            parser.AddParsedSubObject(rightValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return ctrl
        End Function

        Private Function BuildNotesLabel() As Label
            Dim ctrl As New Label()
            NotesLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NotesLabel"
            ctrl.Text = "Notes"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        Private Function BuildNotes1() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Notes1 = ctrl
            ctrl.ID = "Notes1"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 100px;")
            Return ctrl
        End Function

        Private Function BuildNotesImage() As Image
            Dim ctrl As New Image()
            NotesImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NotesImage"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        Private Function BuildNotes2() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Notes2 = ctrl
            ctrl.ID = "Notes2"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 100px;")
            Return ctrl
        End Function

        Private Function BuildNotesDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            NotesDiv = ctrl
            ctrl.ID = "NotesDiv"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 105px;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""fieldColumn"" >"))
            Dim fieldLabel As Label = BuildNotesLabel()
            parser.AddParsedSubObject(fieldLabel)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"" style=""height: 105px;"">"))
            Dim leftValue As HtmlGenericControl = BuildNotes1()
            parser.AddParsedSubObject(leftValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"">"))
            Dim compareImage As Image = BuildNotesImage()
            parser.AddParsedSubObject(compareImage)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""recordColumn"" style=""height: 105px;"">"))
            Dim rightValue As HtmlGenericControl = BuildNotes2()
            parser.AddParsedSubObject(rightValue)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return ctrl
        End Function

        Private Function BuildImage1() As Image
            Dim ctrl As New Image()
            Image1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image1"
            ctrl.ImageUrl = "~/images/spacer.gif"
            ctrl.ImageAlign = ImageAlign.TextTop
            ctrl.Width = New Unit(1.0, UnitType.Pixel)
            ctrl.Height = New Unit(1.0, UnitType.Pixel)
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
            Return ctrl
        End Function

        Private Function BuildBottomHorizLine() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            BottomHorizLine = ctrl
            ctrl.ID = "BottomHorizLine"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 1px; padding-left: 10px;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div style=""float: left; width: 275px; height: 1px; border-top: 1px solid #abc8e7; padding-right: 5px; padding-left: 3px;""></div>" & vbCrLf & "                <div style=""float: left; width: 10px; height: 1px;"">"))
            Dim spacer As Image = BuildImage1()
            parser.AddParsedSubObject(spacer)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div style=""float: left; width: 275px; height: 1px; border-top: 1px solid #abc8e7; padding-left: 5px; padding-right: 3px;""></div>" & vbCrLf & "            "))
            Return ctrl
        End Function

        Private Sub BuildPreviousButtonIcon(icon As RadButtonIcon)
            icon.PrimaryIconUrl = "~/images/button_previous.png"
            icon.PrimaryIconTop = New Unit(6.0, UnitType.Pixel)
            icon.PrimaryIconLeft = New Unit(10.0, UnitType.Pixel)
        End Sub

        Private Function BuildPreviousButton() As RadButton
            Dim ctrl As New RadButton()
            PreviousButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PreviousButton"
            ctrl.Skin = "Windows7"
            ctrl.Text = "Previous"
            BuildPreviousButtonIcon(ctrl.Icon)
            Return ctrl
        End Function

        Private Sub BuildNextButtonIcon(icon As RadButtonIcon)
            icon.SecondaryIconUrl = "~/images/button_next.png"
            icon.SecondaryIconTop = New Unit(6.0, UnitType.Pixel)
            icon.SecondaryIconRight = New Unit(5.0, UnitType.Pixel)
        End Sub

        Private Function BuildNextButton() As RadButton
            Dim ctrl As New RadButton()
            NextButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NextButton"
            ctrl.Skin = "Windows7"
            ctrl.Text = "Next"
            BuildNextButtonIcon(ctrl.Icon)
            Return ctrl
        End Function

        Private Function BuildCloseButton() As RadButton
            Dim ctrl As New RadButton()
            CloseButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CloseButton"
            ctrl.Skin = "Windows7"
            ctrl.Text = "Close"
            ctrl.OnClientClicked = "Close_Window"
            Return ctrl
        End Function

        Private Function BuildRadAjaxPanel1() As RadAjaxPanel
            Dim ctrl As New RadAjaxPanel()
            RadAjaxPanel1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxPanel1"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 30px;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""wrapper"" style=""width: 100%; height: 100%; text-align: left; overflow: hidden;"">" & vbCrLf & vbCrLf & "            "))
            Dim headerRow As HtmlGenericControl = BuildHeaderDiv()
            parser.AddParsedSubObject(headerRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            Dim topLine As HtmlGenericControl = BuildTopHorizLine()
            parser.AddParsedSubObject(topLine)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            Dim changedByRow As HtmlGenericControl = BuildChangedByDiv()
            parser.AddParsedSubObject(changedByRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            Dim titleRow As HtmlGenericControl = BuildTitleDiv()
            parser.AddParsedSubObject(titleRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim userNameRow As HtmlGenericControl = BuildUserNameDiv()
            parser.AddParsedSubObject(userNameRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim descriptionRow As HtmlGenericControl = BuildDescriptionDiv()
            parser.AddParsedSubObject(descriptionRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim genericField1Row As HtmlGenericControl = BuildGenericField1Div()
            parser.AddParsedSubObject(genericField1Row)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim genericField2Row As HtmlGenericControl = BuildGenericField2Div()
            parser.AddParsedSubObject(genericField2Row)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim genericField3Row As HtmlGenericControl = BuildGenericField3Div()
            parser.AddParsedSubObject(genericField3Row)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim accountTypeRow As HtmlGenericControl = BuildAccountTypeDiv()
            parser.AddParsedSubObject(accountTypeRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim urlRow As HtmlGenericControl = BuildURLDiv()
            parser.AddParsedSubObject(urlRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim passwordRow As HtmlGenericControl = BuildPasswordDiv()
            parser.AddParsedSubObject(passwordRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            " & vbCrLf & "            "))
            Dim expiryDateRow As HtmlGenericControl = BuildExpiryDateDiv()
            parser.AddParsedSubObject(expiryDateRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        " & vbCrLf & "            "))
            Dim notesRow As HtmlGenericControl = BuildNotesDiv()
            parser.AddParsedSubObject(notesRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                              " & vbCrLf & "            "))
            Dim bottomLine As HtmlGenericControl = BuildBottomHorizLine()
            parser.AddParsedSubObject(bottomLine)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "             <div style=""text-align: center; padding-top: 20px;"">" & vbCrLf & "                "))
            Dim previous As RadButton = BuildPreviousButton()
            parser.AddParsedSubObject(previous)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Dim nextRecord As RadButton = BuildNextButton()
            parser.AddParsedSubObject(nextRecord)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Dim closeDialog As RadButton = BuildCloseButton()
            parser.AddParsedSubObject(closeDialog)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </div>" & vbCrLf & "        </div>" & vbCrLf & "       "))
            Return ctrl
        End Function

        Private Function BuildMainPanel() As RadAjaxPanel
            Dim ctrl As New RadAjaxPanel()
            MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            ctrl.Width = New Unit(100.0, UnitType.Percentage)
            ctrl.Height = New Unit(100.0, UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & "     " & vbCrLf & "    <div class=""title"">"))
            Dim titleImage As Image = BuildImage2()
            parser.AddParsedSubObject(titleImage)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;Compare Password History</div> " & vbCrLf & "    <div class=""line"" style=""width: 220px; margin-top: 2px;""></div>  " & vbCrLf & "        <br />" & vbCrLf & "        "))
            Dim codeBlock As RadCodeBlock = BuildRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        "))
            Dim comparePanel As RadAjaxPanel = BuildRadAjaxPanel1()
            parser.AddParsedSubObject(comparePanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "     </div>" & vbCrLf & "    "))
            Return ctrl
        End Function

        Private Function BuildLeftPasswordHistoryID() As TextBox
            Dim ctrl As New TextBox()
            LeftPasswordHistoryID = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LeftPasswordHistoryID"
            ctrl.Visible = False
            Return ctrl
        End Function

        Private Function BuildRightPasswordHistoryID() As TextBox
            Dim ctrl As New TextBox()
            RightPasswordHistoryID = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RightPasswordHistoryID"
            ctrl.Visible = False
            Return ctrl
        End Function

        Private Function BuildForm1() As HtmlForm
            Dim ctrl As New HtmlForm()
            form1 = ctrl
            ctrl.ID = "form1"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Dim scriptManager As RadScriptManager = BuildRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim toolTipManager As RadToolTipManager = BuildRadToolTipManager1()
            parser.AddParsedSubObject(toolTipManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim ajaxManager As RadAjaxManager = BuildRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    <table cellpadding=""0"" cellspacing=""0"" border=""0"" style=""position: absolute; width: 800px;"">" & vbCrLf & "    <tr>" & vbCrLf & "    <td valign=""top"">" & vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            Dim mainContent As RadAjaxPanel = BuildMainPanel()
            parser.AddParsedSubObject(mainContent)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <!-- We use a hidden field to track the PasswordHistoryID record value so we can cycle through the records -->" & vbCrLf & "        "))
            Dim leftHistoryId As TextBox = BuildLeftPasswordHistoryID()
            parser.AddParsedSubObject(leftHistoryId)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim rightHistoryId As TextBox = BuildRightPasswordHistoryID()
            parser.AddParsedSubObject(rightHistoryId)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & vbCrLf & "    </td>" & vbCrLf & "    </tr>" & vbCrLf & "    </table>" & vbCrLf & "    "))
            Return ctrl
        End Function

        Private Sub BuildControlTree(pageControl As passwords_shared_viewhistory_aspx)
            pageControl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim parser As IParserAccessor = pageControl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            Dim head As HtmlHead = BuildHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            Dim form As HtmlForm = BuildForm1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf & vbCrLf))
        End Sub

        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            BuildControlTree(Me)
            Request.ValidateInput()
        End Sub

        Public Overrides Function GetTypeHashCode() As Integer
            Return 204751041
        End Function

        Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class
End Namespace
