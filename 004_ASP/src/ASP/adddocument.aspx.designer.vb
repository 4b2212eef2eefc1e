Option Strict On
Option Explicit On

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class passwords_documents_adddocument_aspx
        Inherits Global.passwords_documents_adddocument

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/passwords/documents/adddocument.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/documents/adddocument.aspx"
                dependencies(1) = "~/passwords/documents/adddocument.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlLink
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet.css"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlTitle
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlTitle()
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock1 = ctrl
            ctrl.ID = "RadCodeBlock1"
            ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
            Return ctrl
        End Function

        Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            Me.WriteUTF8ResourceString(__w, 1686, 988, True)
            __w.Write(Session("BrowserHeight"))
            Me.WriteUTF8ResourceString(__w, 2674, 1351, True)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlHead("head")
            Me.Head1 = ctrl
            ctrl.ID = "Head1"
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.4.4.min.js""></script>" & vbCrLf))
            Dim link As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control2()
            parser.AddParsedSubObject(link)
            Dim pageTitle As System.Web.UI.HtmlControls.HtmlTitle = Me.__BuildControl__control3()
            parser.AddParsedSubObject(pageTitle)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4025, 497, True))
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim ctrl As New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadToolTipManager1() As Telerik.Web.UI.RadToolTipManager
            Dim ctrl As New Telerik.Web.UI.RadToolTipManager()
            Me.RadToolTipManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadToolTipManager1"
            ctrl.Skin = "Windows7"
            ctrl.AutoTooltipify = True
            ctrl.OffsetY = 15
            ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomRight
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ctrl As New Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptBlock1() As Telerik.Web.UI.RadScriptBlock
            Dim ctrl As New Telerik.Web.UI.RadScriptBlock()
            Me.RadScriptBlock1 = ctrl
            ctrl.ID = "RadScriptBlock1"
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4522, 897, True))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
            Dim ctrl As New System.Web.UI.WebControls.Image()
            Me.Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/action_document.png"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock3() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock3 = ctrl
            ctrl.ID = "RadCodeBlock3"
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5419, 325, True))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel1() As System.Web.UI.WebControls.Label
            Dim ctrl As New System.Web.UI.WebControls.Label()
            Me.Label1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label1"
            ctrl.Text = "FileName:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDocumentName() As System.Web.UI.WebControls.TextBox
            Dim ctrl As New System.Web.UI.WebControls.TextBox()
            Me.DocumentName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DocumentName"
            ctrl.Width = New System.Web.UI.WebControls.Unit(380.0R, System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.MaxLength = 100
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFileNameDIV() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.FileNameDIV = ctrl
            ctrl.ID = "FileNameDIV"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 15px;")
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    <div style=""float: left; width: 80px;"">"))
            Dim fileNameLabel As System.Web.UI.WebControls.Label = Me.__BuildControlLabel1()
            parser.AddParsedSubObject(fileNameLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                                    <div style=""float: left; width: 275px;"">"))
            Dim nameBox As System.Web.UI.WebControls.TextBox = Me.__BuildControlDocumentName()
            parser.AddParsedSubObject(nameBox)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                                "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel7() As System.Web.UI.WebControls.Label
            Dim ctrl As New System.Web.UI.WebControls.Label()
            Me.Label7 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label7"
            ctrl.Text = "Description:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDescription() As System.Web.UI.WebControls.TextBox
            Dim ctrl As New System.Web.UI.WebControls.TextBox()
            Me.Description = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Description"
            ctrl.Width = New System.Web.UI.WebControls.Unit(380.0R, System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.MaxLength = 100
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel3() As System.Web.UI.WebControls.Label
            Dim ctrl As New System.Web.UI.WebControls.Label()
            Me.Label3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label3"
            ctrl.Text = "Document:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAsyncUpload1() As Telerik.Web.UI.RadAsyncUpload
            Dim ctrl As New Telerik.Web.UI.RadAsyncUpload()
            Me.AsyncUpload1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AsyncUpload1"
            ctrl.Skin = "Windows7"
            ctrl.OnClientFileUploadFailed = "onUploadFailed"
            ctrl.OnClientFileSelected = "onFileSelected"
            ctrl.OnClientFileUploaded = "onFileUploaded"
            ctrl.MaxFileInputsCount = 1
            ctrl.TemporaryFileExpiration = System.TimeSpan.Parse("00:05:00")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAttachmentDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.AttachmentDiv = ctrl
            ctrl.ID = "AttachmentDiv"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 40px;")
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    <div style=""float: left; width: 80px;"">"))
            Dim documentLabel As System.Web.UI.WebControls.Label = Me.__BuildControlLabel3()
            parser.AddParsedSubObject(documentLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                                    <div style=""float: left; width: 275px;"">" & vbCrLf & vbTab & vbTab & vbTab & vbTab & vbTab & "                    "))
            Dim upload As Telerik.Web.UI.RadAsyncUpload = Me.__BuildControlAsyncUpload1()
            parser.AddParsedSubObject(upload)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbTab & vbTab & vbTab & vbTab & vbCrLf & vbTab & vbTab & vbTab & vbTab & "                    </div>" & vbCrLf & "                                "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMyFieldSet() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("fieldset")
            Me.MyFieldSet = ctrl
            ctrl.ID = "MyFieldSet"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 500px; height: 120px;")
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            <legend>Document Properties : </legend>" & vbCrLf & vbCrLf & "                            <div style=""padding: 15px;"">" & vbCrLf & "                            " & vbCrLf & "                                "))
            Dim fileNameDiv As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlFileNameDIV()
            parser.AddParsedSubObject(fileNameDiv)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                <br />" & vbCrLf & "                                <div style=""float: left; width: 80px;"">"))
            Dim descriptionLabel As System.Web.UI.WebControls.Label = Me.__BuildControlLabel7()
            parser.AddParsedSubObject(descriptionLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                                <div style=""float: left; width: 275px;"">"))
            Dim descriptionBox As System.Web.UI.WebControls.TextBox = Me.__BuildControlDescription()
            parser.AddParsedSubObject(descriptionBox)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                                <br /><br />" & vbCrLf & "                                "))
            Dim attachmentPanel As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlAttachmentDiv()
            parser.AddParsedSubObject(attachmentPanel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCancelButton() As Telerik.Web.UI.RadButton
            Dim ctrl As New Telerik.Web.UI.RadButton()
            Me.CancelButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CancelButton"
            ctrl.Skin = "Windows7"
            ctrl.Text = "Cancel"
            ctrl.CausesValidation = False
            ctrl.OnClientClicked = "Cancel_Clicked"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSaveButton() As Telerik.Web.UI.RadButton
            Dim ctrl As New Telerik.Web.UI.RadButton()
            Me.SaveButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SaveButton"
            ctrl.Text = "Save"
            ctrl.Skin = "Windows7"
            ctrl.CausesValidation = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSaveChangesButton() As System.Web.UI.WebControls.LinkButton
            Dim ctrl As New System.Web.UI.WebControls.LinkButton()
            Me.SaveChangesButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SaveChangesButton"
            ctrl.Text = ""
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            Me.MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            ctrl.CssClass = "mainPanel"
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & "     " & vbCrLf & "    <div class=""title"">"))
            Dim titleImage As System.Web.UI.WebControls.Image = Me.__BuildControlImage2()
            parser.AddParsedSubObject(titleImage)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp;Add New Document</div> " & vbCrLf & "    <div class=""line"" style=""width: 180px; margin-top: 2px;""></div>  " & vbCrLf & "        <div style=""padding-left: 4px; padding-right: 4px;"">" & vbCrLf & "                        "))
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock3()
            parser.AddParsedSubObject(codeBlock)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbTab & vbTab & "                 "))
            Dim fieldSet As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlMyFieldSet()
            parser.AddParsedSubObject(fieldSet)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("                       " & vbCrLf & vbTab & vbTab & "            </div>          " & vbCrLf & "    <div style=""text-align: center; padding-top: 15px;"">" & vbCrLf & "   "))
            Dim cancel As Telerik.Web.UI.RadButton = Me.__BuildControlCancelButton()
            parser.AddParsedSubObject(cancel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "   "))
            Dim save As Telerik.Web.UI.RadButton = Me.__BuildControlSaveButton()
            parser.AddParsedSubObject(save)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbTab & vbCrLf & "    "))
            Dim saveChanges As System.Web.UI.WebControls.LinkButton = Me.__BuildControlSaveChangesButton()
            parser.AddParsedSubObject(saveChanges)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "     </div>" & vbCrLf & "    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHiddenDocumentName() As System.Web.UI.WebControls.TextBox
            Dim ctrl As New System.Web.UI.WebControls.TextBox()
            Me.HiddenDocumentName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "HiddenDocumentName"
            ctrl.Visible = False
            ctrl.CausesValidation = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHiddenDescription() As System.Web.UI.WebControls.TextBox
            Dim ctrl As New System.Web.UI.WebControls.TextBox()
            Me.HiddenDescription = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "HiddenDescription"
            ctrl.Visible = False
            ctrl.CausesValidation = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkID() As System.Web.UI.WebControls.TextBox
            Dim ctrl As New System.Web.UI.WebControls.TextBox()
            Me.LinkID = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LinkID"
            ctrl.Visible = False
            ctrl.CausesValidation = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlForm()
            Me.form1 = ctrl
            ctrl.ID = "form1"
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
            Dim scriptManager As Telerik.Web.UI.RadScriptManager = Me.__BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            Dim toolTipManager As Telerik.Web.UI.RadToolTipManager = Me.__BuildControlRadToolTipManager1()
            parser.AddParsedSubObject(toolTipManager)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManager = Me.__BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            Dim scriptBlock As Telerik.Web.UI.RadScriptBlock = Me.__BuildControlRadScriptBlock1()
            parser.AddParsedSubObject(scriptBlock)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            Dim panel As Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "      "))
            Dim hiddenName As System.Web.UI.WebControls.TextBox = Me.__BuildControlHiddenDocumentName()
            parser.AddParsedSubObject(hiddenName)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "      "))
            Dim hiddenDescriptionBox As System.Web.UI.WebControls.TextBox = Me.__BuildControlHiddenDescription()
            parser.AddParsedSubObject(hiddenDescriptionBox)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "      "))
            Dim linkBox As System.Web.UI.WebControls.TextBox = Me.__BuildControlLinkID()
            parser.AddParsedSubObject(linkBox)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_documents_adddocument_aspx)
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            Dim head As System.Web.UI.HtmlControls.HtmlHead = Me.__BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            Dim pageForm As System.Web.UI.HtmlControls.HtmlForm = Me.__BuildControlform1()
            parser.AddParsedSubObject(pageForm)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -636869071
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
