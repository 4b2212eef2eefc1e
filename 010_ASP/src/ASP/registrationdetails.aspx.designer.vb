Imports System.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class setup_registrationdetails_aspx
        Inherits Global.setup_registrationdetails

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/setup/registrationdetails.aspx"
            If Not setup_registrationdetails_aspx.__initialized Then
                setup_registrationdetails_aspx.__stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/setup/registrationdetails.aspx"
                dependencies(1) = "~/setup/registrationdetails.aspx.vb"
                setup_registrationdetails_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                setup_registrationdetails_aspx.__initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlControls.HtmlLink
            Dim ctrl As HtmlControls.HtmlLink = New HtmlControls.HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlControls.HtmlTitle
            Dim ctrl As HtmlControls.HtmlTitle = New HtmlControls.HtmlTitle()
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlControls.HtmlHead
            Dim ctrl As HtmlControls.HtmlHead = New HtmlControls.HtmlHead("head")
            Me.Head1 = ctrl
            ctrl.ID = "Head1"
            Dim linkCtrl As HtmlControls.HtmlLink = Me.__BuildControl__control2()
            Dim titleCtrl As HtmlControls.HtmlTitle
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(linkCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script src=""/App_JScript/jquery-1.4.4.min.js"" type=""text/javascript""></script>" & vbCrLf & "    "))
            titleCtrl = Me.__BuildControl__control3()
            parser.AddParsedSubObject(titleCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<style type=""text/css"">" & vbCrLf & vbCrLf &
                "    .style1" & vbCrLf & "    {" & vbCrLf & "        width: 176px;" & vbCrLf & "    }" & vbCrLf & vbCrLf &
                "    </style>" & vbCrLf & "<script type=""text/javascript"" language=""javascript"">" & vbCrLf & vbCrLf &
                "    function pageLoad() {" & vbCrLf & "        parent.goNav('Registration Details');" & vbCrLf &
                "    }    " & vbCrLf & "</script>" & vbCrLf))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim ctrl As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadToolTipManager1() As Telerik.Web.UI.RadToolTipManager
            Dim ctrl As Telerik.Web.UI.RadToolTipManager = New Telerik.Web.UI.RadToolTipManager()
            Me.RadToolTipManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadToolTipManager1"
            ctrl.Skin = "Windows7"
            ctrl.AutoTooltipify = True
            ctrl.OffsetY = 15
            ctrl.AutoCloseDelay = 20000
            ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomRight
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ctrl As Telerik.Web.UI.RadAjaxManager = New Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As WebControls.Image
            Dim ctrl As WebControls.Image = New WebControls.Image()
            Me.Image1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image1"
            ctrl.ImageUrl = "~/images/setup_registration.png"
            ctrl.ImageAlign = WebControls.ImageAlign.TextTop
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel2() As WebControls.Label
            Dim ctrl As WebControls.Label = New WebControls.Label()
            Me.Label2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label2"
            ctrl.Text = "License Type"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel5() As WebControls.Label
            Dim ctrl As WebControls.Label = New WebControls.Label()
            Me.Label5 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label5"
            ctrl.Text = "Registration Name"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegistrationName() As WebControls.TextBox
            Dim ctrl As WebControls.TextBox = New WebControls.TextBox()
            Me.RegistrationName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegistrationName"
            ctrl.Width = New WebControls.Unit(350.0R, WebControls.UnitType.Pixel)
            ctrl.MaxLength = 100
            ctrl.Text = ""
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel1() As WebControls.Label
            Dim ctrl As WebControls.Label = New WebControls.Label()
            Me.Label1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label1"
            ctrl.Text = "License Count"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNoLicenses() As WebControls.TextBox
            Dim ctrl As WebControls.TextBox = New WebControls.TextBox()
            Me.NoLicenses = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NoLicenses"
            ctrl.Width = New WebControls.Unit(350.0R, WebControls.UnitType.Pixel)
            ctrl.MaxLength = 100
            ctrl.Text = ""
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel3() As WebControls.Label
            Dim ctrl As WebControls.Label = New WebControls.Label()
            Me.Label3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label3"
            ctrl.Text = "Registration Key"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegistrationKey() As WebControls.TextBox
            Dim ctrl As WebControls.TextBox = New WebControls.TextBox()
            Me.RegistrationKey = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegistrationKey"
            ctrl.Width = New WebControls.Unit(350.0R, WebControls.UnitType.Pixel)
            ctrl.Rows = 10
            ctrl.TextMode = WebControls.TextBoxMode.MultiLine
            ctrl.Text = ""
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNextButton() As WebControls.LinkButton
            Dim ctrl As WebControls.LinkButton = New WebControls.LinkButton()
            Me.NextButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NextButton"
            ctrl.CssClass = "stLink"
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl("Next"))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator1() As WebControls.RequiredFieldValidator
            Dim ctrl As WebControls.RequiredFieldValidator = New WebControls.RequiredFieldValidator()
            Me.RequiredFieldValidator1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator1"
            ctrl.ControlToValidate = "RegistrationName"
            ctrl.Display = WebControls.ValidatorDisplay.None
            ctrl.ErrorMessage = "Registration Name is a required field"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator2() As WebControls.RequiredFieldValidator
            Dim ctrl As WebControls.RequiredFieldValidator = New WebControls.RequiredFieldValidator()
            Me.RequiredFieldValidator2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator2"
            ctrl.ControlToValidate = "RegistrationKey"
            ctrl.Display = WebControls.ValidatorDisplay.None
            ctrl.ErrorMessage = "Registration Key is a required field"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlValidationSummary1() As WebControls.ValidationSummary
            Dim ctrl As WebControls.ValidationSummary = New WebControls.ValidationSummary()
            Me.ValidationSummary1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ValidationSummary1"
            ctrl.Height = New WebControls.Unit(67.0R, WebControls.UnitType.Pixel)
            ctrl.ShowMessageBox = True
            ctrl.ShowSummary = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
            Me.MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            Dim imageCtrl As WebControls.Image
            Dim validator1Ctrl, validator2Ctrl As WebControls.RequiredFieldValidator
            Dim summaryCtrl As WebControls.ValidationSummary
            Dim licenseTypeLabel, registrationNameLabel As WebControls.Label
            Dim registrationNameCtrl As WebControls.TextBox
            Dim licenseCountLabel As WebControls.Label
            Dim licenseCountCtrl As WebControls.TextBox
            Dim registrationKeyLabel As WebControls.Label
            Dim registrationKeyCtrl As WebControls.TextBox
            Dim nextButtonCtrl As WebControls.LinkButton
            Dim parser As IParserAccessor
            ctrl.Width = New WebControls.Unit(100.0R, WebControls.UnitType.Percentage)
            ctrl.Height = New WebControls.Unit(100.0R, WebControls.UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            parser = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & vbCrLf &
                "         <div class=""helpTitle"">"))
            imageCtrl = Me.__BuildControlImage1()
            parser.AddParsedSubObject(imageCtrl)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 586, True))
            licenseTypeLabel = Me.__BuildControlLabel2()
            parser.AddParsedSubObject(licenseTypeLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf &
                "                        <td style=""height: 28px;"">Client Access Licenses" & vbCrLf &
                "                        </td>" & vbCrLf &
                "                    </tr>" & vbCrLf &
                "                    <tr>" & vbCrLf &
                "                        <td style=""height: 28px; width: 125px;"">"))
            registrationNameLabel = Me.__BuildControlLabel5()
            parser.AddParsedSubObject(registrationNameLabel)
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf &
                "                        </td>" & vbCrLf &
                "                        <td style=""height: 28px;"">"))
            registrationNameCtrl = Me.__BuildControlRegistrationName()
            parser.AddParsedSubObject(registrationNameCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf &
                "                    </tr>" & vbCrLf &
                "                    <tr>" & vbCrLf &
                "                        <td style=""height: 28px; width: 125px;"">"))
            licenseCountLabel = Me.__BuildControlLabel1()
            parser.AddParsedSubObject(licenseCountLabel)
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf &
                "                        </td>" & vbCrLf &
                "                        <td style=""height: 28px;"">" & vbCrLf &
                "                            "))
            licenseCountCtrl = Me.__BuildControlNoLicenses()
            parser.AddParsedSubObject(licenseCountCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf &
                "                    </tr>" & vbCrLf &
                "                    <tr>" & vbCrLf &
                "                        <td style=""height: 28px; width: 125px; vertical-align: top;"">"))
            registrationKeyLabel = Me.__BuildControlLabel3()
            parser.AddParsedSubObject(registrationKeyLabel)
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf &
                "                        </td>" & vbCrLf &
                "                        <td>"))
            registrationKeyCtrl = Me.__BuildControlRegistrationKey()
            parser.AddParsedSubObject(registrationKeyCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf &
                "                    </tr>" & vbCrLf &
                "                </table>" & vbCrLf &
                "                </td>" & vbCrLf &
                "                </tr>" & vbCrLf &
                "                <tr><td><div class=""line""></div></td></tr>" & vbCrLf &
                "                <tr><td align=""right"">" & vbCrLf &
                "                "))
            nextButtonCtrl = Me.__BuildControlNextButton()
            parser.AddParsedSubObject(nextButtonCtrl)
            parser.AddParsedSubObject(New LiteralControl("</td></tr>" & vbCrLf &
                "                </table>" & vbCrLf &
                "                </td>" & vbCrLf &
                "            </tr>" & vbCrLf &
                "        </table> " & vbCrLf & vbCrLf &
                "    <br /><br />" & vbCrLf &
                "    "))
            validator1Ctrl = Me.__BuildControlRequiredFieldValidator1()
            parser.AddParsedSubObject(validator1Ctrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            validator2Ctrl = Me.__BuildControlRequiredFieldValidator2()
            parser.AddParsedSubObject(validator2Ctrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            summaryCtrl = Me.__BuildControlValidationSummary1()
            parser.AddParsedSubObject(summaryCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        " & vbCrLf &
                "        <!-- End of Content Area -->" & vbCrLf &
                "        <br /><br />" & vbCrLf &
                "        </div>" & vbCrLf &
                "        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlControls.HtmlForm
            Dim ctrl As HtmlControls.HtmlForm = New HtmlControls.HtmlForm()
            Me.form1 = ctrl
            ctrl.ID = "form1"
            Dim scriptManagerCtrl As Telerik.Web.UI.RadScriptManager
            Dim toolTipManagerCtrl As Telerik.Web.UI.RadToolTipManager
            Dim ajaxManagerCtrl As Telerik.Web.UI.RadAjaxManager
            Dim mainPanelCtrl As Telerik.Web.UI.RadAjaxPanel
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
            scriptManagerCtrl = Me.__BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManagerCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            toolTipManagerCtrl = Me.__BuildControlRadToolTipManager1()
            parser.AddParsedSubObject(toolTipManagerCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ajaxManagerCtrl = Me.__BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManagerCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            mainPanelCtrl = Me.__BuildControlMainPanel()
            parser.AddParsedSubObject(mainPanelCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As setup_registrationdetails_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim headCtrl As HtmlControls.HtmlHead
            Dim formCtrl As HtmlControls.HtmlForm
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf &
                "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf &
                "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            headCtrl = Me.__BuildControlHead1()
            parser.AddParsedSubObject(headCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body class=""helpBody"">" & vbCrLf & "    "))
            formCtrl = Me.__BuildControlform1()
            parser.AddParsedSubObject(formCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(setup_registrationdetails_aspx.__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(setup_registrationdetails_aspx.__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 1826991654
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
