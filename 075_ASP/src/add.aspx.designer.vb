Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class admin_customimages_add_aspx
        Inherits Global.admin_customimages_add

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/admin/customimages/add.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/customimages/add.aspx"
                dependencies(1) = "~/admin/customimages/add.aspx.vb"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Dim result As Boolean = False
                Return result
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlMeta
            Dim result As HtmlMeta
            Dim built As New HtmlMeta()
            DirectCast(built, IAttributeAccessor).SetAttribute("http-equiv", "X-UA-Compatible")
            built.Content = "IE=EmulateIE8"
            result = built
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim result As HtmlLink
            Dim built As New HtmlLink()
            built.Href = "~/App_Themes/stylesheet.css"
            DirectCast(built, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(built, IAttributeAccessor).SetAttribute("type", "text/css")
            result = built
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlLink
            Dim result As HtmlLink
            Dim built As New HtmlLink()
            built.Href = "~/App_Themes/Menu.Action.css"
            DirectCast(built, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(built, IAttributeAccessor).SetAttribute("type", "text/css")
            result = built
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlTitle
            Dim result As HtmlTitle
            Dim built As New HtmlTitle()
            result = built
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim result As Telerik.Web.UI.RadCodeBlock
            Dim built As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = built
            built.ID = "RadCodeBlock1"
            built.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
            result = built
            Return result
        End Function

        Private Sub __RenderRadCodeBlock1(__w As HtmlTextWriter, parameterContainer As Control)
            __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function pageLoad() {" & vbCrLf & "        //Give the RadComboBox focus - we need a delay for IE8 - seems to be a known issue" & vbCrLf & "        setTimeout(function () {" & vbCrLf & "            document.getElementById('")
            __w.Write(AccountType.ClientID)
            __w.Write("').focus();" & vbCrLf & "        }, 500);" & vbCrLf & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function validateRadUpload(source, e) {" & vbCrLf & "        e.IsValid = false;" & vbCrLf & vbCrLf & "        var upload = $find(""")
            __w.Write(RadUpload1.ClientID)
            Me.WriteUTF8ResourceString(__w, 0, 353, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim result As HtmlHead
            Dim built As New HtmlHead("head")
            Head1 = built
            built.ID = "Head1"
            Dim parser As IParserAccessor = built
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<!-- Select button for image doesn't show without the following command -->" & vbCrLf))
            Dim meta As HtmlMeta = __BuildControl__control2()
            parser.AddParsedSubObject(meta)
            Dim styleLink As HtmlLink = __BuildControl__control3()
            parser.AddParsedSubObject(styleLink)
            Dim menuLink As HtmlLink = __BuildControl__control4()
            parser.AddParsedSubObject(menuLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.4.4.min.js""></script>" & vbCrLf))
            Dim pageTitle As HtmlTitle = __BuildControl__control5()
            parser.AddParsedSubObject(pageTitle)
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            result = built
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim result As Telerik.Web.UI.RadScriptManager
            Dim built As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = built
            built.ID = "RadScriptManager1"
            result = built
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadToolTipManager1() As Telerik.Web.UI.RadToolTipManager
            Dim result As Telerik.Web.UI.RadToolTipManager
            Dim built As New Telerik.Web.UI.RadToolTipManager()
            RadToolTipManager1 = built
            built.ApplyStyleSheetSkin(Me)
            built.ID = "RadToolTipManager1"
            built.Skin = "Windows7"
            built.AutoTooltipify = True
            built.OffsetY = 15
            built.Position = Telerik.Web.UI.ToolTipPosition.BottomRight
            result = built
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
            Dim result As System.Web.UI.WebControls.Image
            Dim built As New System.Web.UI.WebControls.Image()
            Image2 = built
            built.ApplyStyleSheetSkin(Me)
            built.ID = "Image2"
            built.ImageUrl = "~/images/picture.png"
            built.ImageAlign = ImageAlign.TextTop
            result = built
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel2() As Label
            Dim result As Label
            Dim built As New Label()
            Label2 = built
            built.ApplyStyleSheetSkin(Me)
            built.ID = "Label2"
            built.Text = "Custom Image Name"
            result = built
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlAccountType() As TextBox
            Dim result As TextBox
            Dim built As New TextBox()
            AccountType = built
            built.ApplyStyleSheetSkin(Me)
            built.ID = "AccountType"
            Dim width As New Unit(220.0R, UnitType.Pixel)
            built.Width = width
            built.MaxLength = 50
            result = built
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel1() As Label
            Dim result As Label
            Dim built As New Label()
            Label1 = built
            built.ApplyStyleSheetSkin(Me)
            built.ID = "Label1"
            built.Text = "Upload Image"
            result = built
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadUpload1() As Telerik.Web.UI.RadUpload
            Dim result As Telerik.Web.UI.RadUpload
            Dim built As New Telerik.Web.UI.RadUpload()
            RadUpload1 = built
            built.ApplyStyleSheetSkin(Me)
            built.ID = "RadUpload1"
            built.ControlObjectsVisibility = Telerik.Web.UI.ControlObjectsVisibility.None
            built.OverwriteExistingFiles = True
            built.Skin = "Windows7"
            built.TargetFolder = "~/images/lookupimages/"
            Dim extensions(2) As String
            extensions(0) = ".png"
            extensions(1) = ".gif"
            extensions(2) = ".jpg"
            built.AllowedFileExtensions = extensions
            built.MaxFileInputsCount = 1
            Dim width As New Unit(150.0R, UnitType.Pixel)
            built.Width = width
            result = built
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCustomValidator1() As CustomValidator
            Dim result As CustomValidator
            Dim built As New CustomValidator()
            CustomValidator1 = built
            built.ApplyStyleSheetSkin(Me)
            built.ID = "CustomValidator1"
            built.ClientValidationFunction = "validateRadUpload"
            built.Display = ValidatorDisplay.None
            built.ErrorMessage = "Please select an image file first."
            result = built
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCancelButton() As LinkButton
            Dim result As LinkButton
            Dim built As New LinkButton()
            CancelButton = built
            built.ApplyStyleSheetSkin(Me)
            built.ID = "CancelButton"
            built.CssClass = "stLink"
            built.CausesValidation = False
            Dim parser As IParserAccessor = built
            parser.AddParsedSubObject(New LiteralControl("Cancel"))
            result = built
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSaveButton() As LinkButton
            Dim result As LinkButton
            Dim built As New LinkButton()
            SaveButton = built
            built.ApplyStyleSheetSkin(Me)
            built.ID = "SaveButton"
            built.CssClass = "stLink"
            built.CausesValidation = True
            built.ToolTip = "Save the new Account Type Image"
            Dim parser As IParserAccessor = built
            parser.AddParsedSubObject(New LiteralControl("Save"))
            result = built
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(__ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div class=""title"">" & vbCrLf & "                Uploaded files in the target folder:</div>" & vbCrLf & "        "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As DataBoundLiteralControl
            Dim result As DataBoundLiteralControl
            Dim built As New DataBoundLiteralControl(3, 2)
            built.TemplateControl = Me
            built.SetStaticString(0, vbCrLf & "            ")
            built.SetStaticString(1, vbCrLf & "            ")
            built.SetStaticString(2, vbCrLf & "            <br />" & vbCrLf & "        ")
            AddHandler built.DataBinding, AddressOf __DataBind__control8
            result = built
            Return result
        End Function

        Public Sub __DataBind__control8(sender As Object, e As EventArgs)
            Dim container As RepeaterItem
            Dim target As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(target.BindingContainer, RepeaterItem)
            target.SetDataBoundString(0, Convert.ToString(DataBinder.Eval(container.DataItem, "FileName"), System.Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(1, Convert.ToString(DataBinder.Eval(container.DataItem, "ContentLength").ToString() & " bytes", System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control7(__ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control8()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlrepeaterResults() As Repeater
            Dim result As Repeater
            Dim built As New Repeater()
            repeaterResults = built
            built.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control6))
            built.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control7))
            built.ID = "repeaterResults"
            built.Visible = False
            result = built
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllabelNoInvalidResults1() As Label
            Dim result As Label
            Dim built As New Label()
            labelNoInvalidResults1 = built
            built.ApplyStyleSheetSkin(Me)
            built.ID = "labelNoInvalidResults1"
            built.Visible = False
            DirectCast(built, IAttributeAccessor).SetAttribute("Style", "color: green;")
            Dim parser As IParserAccessor = built
            parser.AddParsedSubObject(New LiteralControl("No invalid files"))
            result = built
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(__ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            Invalid files:<br>" & vbCrLf & "        "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As DataBoundLiteralControl
            Dim result As DataBoundLiteralControl
            Dim built As New DataBoundLiteralControl(4, 3)
            built.TemplateControl = Me
            built.SetStaticString(0, vbCrLf & "            File:" & vbCrLf & "            ")
            built.SetStaticString(1, vbCrLf & "            <br />" & vbCrLf & "            File Size:" & vbCrLf & "            ")
            built.SetStaticString(2, vbCrLf & "            <br />" & vbCrLf & "            Mime-type:" & vbCrLf & "            ")
            built.SetStaticString(3, vbCrLf & "            <br />" & vbCrLf & "            <br />" & vbCrLf & "        ")
            AddHandler built.DataBinding, AddressOf __DataBind__control11
            result = built
            Return result
        End Function

        Public Sub __DataBind__control11(sender As Object, e As EventArgs)
            Dim container As RepeaterItem
            Dim target As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(target.BindingContainer, RepeaterItem)
            target.SetDataBoundString(0, Convert.ToString(DataBinder.Eval(container.DataItem, "FileName"), System.Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(1, Convert.ToString(DataBinder.Eval(container.DataItem, "ContentLength").ToString() & " bytes", System.Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(2, Convert.ToString(DataBinder.Eval(container.DataItem, "ContentType").ToString(), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(__ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control11()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlrepeaterInvalidResults1() As Repeater
            Dim result As Repeater
            Dim built As New Repeater()
            repeaterInvalidResults1 = built
            built.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control9))
            built.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control10))
            built.ID = "repeaterInvalidResults1"
            built.Visible = False
            result = built
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlAccountTypeFieldValidator() As RequiredFieldValidator
            Dim result As RequiredFieldValidator
            Dim built As New RequiredFieldValidator()
            AccountTypeFieldValidator = built
            built.ApplyStyleSheetSkin(Me)
            built.ID = "AccountTypeFieldValidator"
            built.ControlToValidate = "AccountType"
            built.Display = ValidatorDisplay.None
            built.ErrorMessage = "Account Type is a required field"
            result = built
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlValidationSummary1() As ValidationSummary
            Dim result As ValidationSummary
            Dim built As New ValidationSummary()
            ValidationSummary1 = built
            built.ApplyStyleSheetSkin(Me)
            built.ID = "ValidationSummary1"
            built.ShowMessageBox = True
            built.ShowSummary = False
            result = built
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlpopupmessage() As HtmlGenericControl
            Dim result As HtmlGenericControl
            Dim built As New HtmlGenericControl("div")
            popupmessage = built
            built.ID = "popupmessage"
            DirectCast(built, IAttributeAccessor).SetAttribute("class", "popupmessage")
            result = built
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim result As HtmlForm
            Dim built As New HtmlForm()
            form1 = built
            built.ID = "form1"
            Dim parser As IParserAccessor = built
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim scriptManager As Telerik.Web.UI.RadScriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
            Dim toolTipManager As Telerik.Web.UI.RadToolTipManager = __BuildControlRadToolTipManager1()
            parser.AddParsedSubObject(toolTipManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & vbCrLf & "         <div class=""title"">"))
            Dim titleImage As System.Web.UI.WebControls.Image = __BuildControlImage2()
            parser.AddParsedSubObject(titleImage)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(353, 714, True))
            Dim nameLabel As Label = __BuildControlLabel2()
            parser.AddParsedSubObject(nameLabel)
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span> " & vbCrLf & "        </td>" & vbCrLf & "        <td valign=""top"">" & vbCrLf & "        "))
            Dim nameBox As TextBox = __BuildControlAccountType()
            parser.AddParsedSubObject(nameBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td valign=""top"">" & vbCrLf & "        "))
            Dim uploadLabel As Label = __BuildControlLabel1()
            parser.AddParsedSubObject(uploadLabel)
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span> " & vbCrLf & "        </td>" & vbCrLf & "        <td valign=""top"" width=""220px"">" & vbCrLf & "            "))
            Dim upload As Telerik.Web.UI.RadUpload = __BuildControlRadUpload1()
            parser.AddParsedSubObject(upload)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "            "))
            Dim uploadValidator As CustomValidator = __BuildControlCustomValidator1()
            parser.AddParsedSubObject(uploadValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    </table>" & vbCrLf & "     <br />" & vbCrLf & "    <div class=""line"" style=""width: 375px;""></div>" & vbCrLf & "    <div style=""margin-top: 8px; width: 375px; text-align: right;"">" & vbCrLf & "    "))
            Dim cancelLink As LinkButton = __BuildControlCancelButton()
            parser.AddParsedSubObject(cancelLink)
            parser.AddParsedSubObject(New LiteralControl(" | " & vbCrLf & "    "))
            Dim saveLink As LinkButton = __BuildControlSaveButton()
            parser.AddParsedSubObject(saveLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "</div>" & vbCrLf & vbCrLf & "        "))
            Dim resultsRepeater As Repeater = __BuildControlrepeaterResults()
            parser.AddParsedSubObject(resultsRepeater)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim noInvalidLabel As Label = __BuildControllabelNoInvalidResults1()
            parser.AddParsedSubObject(noInvalidLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim invalidRepeater As Repeater = __BuildControlrepeaterInvalidResults1()
            parser.AddParsedSubObject(invalidRepeater)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    "))
            Dim nameValidator As RequiredFieldValidator = __BuildControlAccountTypeFieldValidator()
            parser.AddParsedSubObject(nameValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim summary As ValidationSummary = __BuildControlValidationSummary1()
            parser.AddParsedSubObject(summary)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- popupmessage is used to display a message from the bottom of the screen informing the user of certain progress to their actions -->" & vbCrLf & "        "))
            Dim popup As HtmlGenericControl = __BuildControlpopupmessage()
            parser.AddParsedSubObject(popup)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
            result = built
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(__ctrl As admin_customimages_add_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            Dim head As HtmlHead = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            Dim form As HtmlForm = __BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            AddWrappedFileDependencies(__fileDependencies)
            Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Dim result As Integer = -1731457816
            Return result
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
