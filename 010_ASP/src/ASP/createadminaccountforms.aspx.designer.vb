Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class setup_createadminaccountforms_aspx
        Inherits Global.setup_createadminaccountforms

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/setup/createadminaccountforms.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/setup/createadminaccountforms.aspx"
                dependencies(1) = "~/setup/createadminaccountforms.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim ctrl As New HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            Dim ctrl As New HtmlTitle()
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim ctrl As New HtmlHead("head")
            Head1 = ctrl
            ctrl.ID = "Head1"
            Dim link As HtmlLink = Me.__BuildControl__control2()
            Dim title As HtmlTitle
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script src=""/App_JScript/jquery-1.4.4.min.js"" type=""text/javascript""></script>" & vbCrLf & "    "))
            title = Me.__BuildControl__control3()
            parser.AddParsedSubObject(title)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<style type=""text/css"">" & vbCrLf & vbCrLf & "    .style1" & vbCrLf & "    {" & vbCrLf & "        width: 176px;" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    </style>" & vbCrLf & "<script type=""text/javascript"" language=""javascript"">" & vbCrLf & vbCrLf & "    function pageLoad() {" & vbCrLf & "        parent.goNav('Create Admin Account');" & vbCrLf & "    }" & vbCrLf & vbCrLf & "</script>" & vbCrLf))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim ctrl As New RadScriptManager()
            RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadToolTipManager1() As RadToolTipManager
            Dim ctrl As New RadToolTipManager()
            RadToolTipManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadToolTipManager1"
            ctrl.Skin = "Windows7"
            ctrl.AutoTooltipify = True
            ctrl.OffsetY = 15
            ctrl.AutoCloseDelay = 20000
            ctrl.Position = ToolTipPosition.BottomRight
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
            Dim ctrl As New RadAjaxManager()
            RadAjaxManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As Image
            Dim ctrl As New Image()
            Image1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image1"
            ctrl.ImageUrl = "~/images/setup_createadminaccount.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel5() As Label
            Dim ctrl As New Label()
            Label5 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label5"
            ctrl.Text = "UserID"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUserID() As TextBox
            Dim ctrl As New TextBox()
            UserID = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UserID"
            ctrl.Width = New Unit(200.0R, UnitType.Pixel)
            ctrl.MaxLength = 30
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel1() As Label
            Dim ctrl As New Label()
            Label1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label1"
            ctrl.Text = "First Name"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlFirstName() As TextBox
            Dim ctrl As New TextBox()
            FirstName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "FirstName"
            ctrl.Width = New Unit(200.0R, UnitType.Pixel)
            ctrl.MaxLength = 50
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel3() As Label
            Dim ctrl As New Label()
            Label3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label3"
            ctrl.Text = "Surname"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSurname() As TextBox
            Dim ctrl As New TextBox()
            Surname = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Surname"
            ctrl.Width = New Unit(200.0R, UnitType.Pixel)
            ctrl.MaxLength = 50
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel4() As Label
            Dim ctrl As New Label()
            Label4 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label4"
            ctrl.Text = "Email Address"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlEmailAddress() As TextBox
            Dim ctrl As New TextBox()
            EmailAddress = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "EmailAddress"
            ctrl.Width = New Unit(200.0R, UnitType.Pixel)
            ctrl.MaxLength = 100
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel6() As Label
            Dim ctrl As New Label()
            Label6 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label6"
            ctrl.Text = "Password"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPassword() As TextBox
            Dim ctrl As New TextBox()
            Password = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Password"
            ctrl.Width = New Unit(200.0R, UnitType.Pixel)
            ctrl.MaxLength = 100
            ctrl.TextMode = TextBoxMode.Password
            ctrl.AutoCompleteType = AutoCompleteType.Disabled
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel2() As Label
            Dim ctrl As New Label()
            Label2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label2"
            ctrl.Text = "Confirm Password"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlConfirmPassword() As TextBox
            Dim ctrl As New TextBox()
            ConfirmPassword = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ConfirmPassword"
            ctrl.Width = New Unit(200.0R, UnitType.Pixel)
            ctrl.MaxLength = 100
            ctrl.TextMode = TextBoxMode.Password
            ctrl.AutoCompleteType = AutoCompleteType.Disabled
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlNextButton() As LinkButton
            Dim ctrl As New LinkButton()
            NextButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NextButton"
            ctrl.CssClass = "stLink"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Next"))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As RadAjaxPanel
            Dim ctrl As New RadAjaxPanel()
            MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            Dim imageControl As Image
            Dim passwordLabel As Label
            Dim passwordBox As TextBox
            Dim confirmLabel As Label
            Dim confirmBox As TextBox
            Dim nextLink As LinkButton
            Dim userIdLabel As Label
            Dim userIdBox As TextBox
            Dim firstNameLabel As Label
            Dim firstNameBox As TextBox
            Dim surnameLabel As Label
            Dim surnameBox As TextBox
            Dim emailLabel As Label
            Dim emailBox As TextBox
            Dim parser As IParserAccessor
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            ctrl.Height = New Unit(100.0R, UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            parser = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & vbCrLf & "         <div class=""helpTitle"">"))
            imageControl = Me.__BuildControlImage1()
            parser.AddParsedSubObject(imageControl)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(586, 756, True))
            userIdLabel = Me.__BuildControlLabel5()
            parser.AddParsedSubObject(userIdLabel)
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span></td>" & vbCrLf & "                                <td style=""height: 25px;"">"))
            userIdBox = Me.__BuildControlUserID()
            parser.AddParsedSubObject(userIdBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & vbTab & "                        <tr>" & vbCrLf & vbTab & "                            <td style=""height: 25px; width: 125px;"">"))
            firstNameLabel = Me.__BuildControlLabel1()
            parser.AddParsedSubObject(firstNameLabel)
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span></td>" & vbCrLf & vbTab & "                            <td style=""height: 25px;"">"))
            firstNameBox = Me.__BuildControlFirstName()
            parser.AddParsedSubObject(firstNameBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & vbTab & "                        </tr>" & vbCrLf & vbTab & "                        <tr>" & vbCrLf & vbTab & "                            <td style=""height: 25px; width: 125px;"">"))
            surnameLabel = Me.__BuildControlLabel3()
            parser.AddParsedSubObject(surnameLabel)
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span></td>" & vbCrLf & vbTab & "                            <td style=""height: 25px;"">"))
            surnameBox = Me.__BuildControlSurname()
            parser.AddParsedSubObject(surnameBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & vbTab & "                        </tr>" & vbCrLf & vbTab & "                        <tr>" & vbCrLf & vbTab & "                            <td style=""height: 25px; width: 125px;"">"))
            emailLabel = Me.__BuildControlLabel4()
            parser.AddParsedSubObject(emailLabel)
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span></td>" & vbCrLf & vbTab & "                            <td style=""height: 25px;"">"))
            emailBox = Me.__BuildControlEmailAddress()
            parser.AddParsedSubObject(emailBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & vbTab & "                        </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""height: 25px; width: 125px;"">"))
            passwordLabel = Me.__BuildControlLabel6()
            parser.AddParsedSubObject(passwordLabel)
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span></td>" & vbCrLf & "                                <td style=""height: 25px;"">"))
            passwordBox = Me.__BuildControlPassword()
            parser.AddParsedSubObject(passwordBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""height: 25px; width: 125px;"">"))
            confirmLabel = Me.__BuildControlLabel2()
            parser.AddParsedSubObject(confirmLabel)
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span></td>" & vbCrLf & "                                <td style=""height: 25px;"">"))
            confirmBox = Me.__BuildControlConfirmPassword()
            parser.AddParsedSubObject(confirmBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & vbTab & "                    </table>" & vbCrLf & "                </td>" & vbCrLf & "             </tr>" & vbCrLf & "             <tr><td><div class=""line""></div></td></tr>" & vbCrLf & "             <tr><td align=""right"">"))
            nextLink = Me.__BuildControlNextButton()
            parser.AddParsedSubObject(nextLink)
            parser.AddParsedSubObject(New LiteralControl("</td></tr>" & vbCrLf & "        </table>" & vbCrLf & vbCrLf & "        " & vbCrLf & "        <!-- End of Content Area -->" & vbCrLf & "        <br /><br />" & vbCrLf & "        </div>" & vbCrLf & "        "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            RequiredFieldValidator1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator1"
            ctrl.ControlToValidate = "FirstName"
            ctrl.Enabled = False
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "First Name is a required field"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator2() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            RequiredFieldValidator2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator2"
            ctrl.ControlToValidate = "Surname"
            ctrl.Enabled = False
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Surname is a required field"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator3() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            RequiredFieldValidator3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator3"
            ctrl.ControlToValidate = "EmailAddress"
            ctrl.Enabled = False
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Email Address is a required field"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPassword_RequiredFieldValidator() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Password_RequiredFieldValidator = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Password_RequiredFieldValidator"
            ctrl.ControlToValidate = "Password"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Password is a required field"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCompareValidator1() As CompareValidator
            Dim ctrl As New CompareValidator()
            CompareValidator1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CompareValidator1"
            ctrl.ControlToValidate = "ConfirmPassword"
            ctrl.ControlToCompare = "Password"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "The Password and Confirm Password fields must match."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCompareValidator2() As CompareValidator
            Dim ctrl As New CompareValidator()
            CompareValidator2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CompareValidator2"
            ctrl.ControlToValidate = "Password"
            ctrl.ControlToCompare = "ConfirmPassword"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "The Password and Confirm Password fields must match."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlEmailValidate() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            EmailValidate = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "EmailValidate"
            ctrl.ControlToValidate = "EmailAddress"
            ctrl.Enabled = False
            ctrl.Display = ValidatorDisplay.None
            ctrl.ValidationExpression = "^([\w-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([\w-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$"
            ctrl.ErrorMessage = "Email Address format is invalid. Please try again"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlValidationSummary1() As ValidationSummary
            Dim ctrl As New ValidationSummary()
            ValidationSummary1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ValidationSummary1"
            ctrl.Height = New Unit(67.0R, UnitType.Pixel)
            ctrl.ShowMessageBox = True
            ctrl.ShowSummary = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim ctrl As New HtmlForm()
            form1 = ctrl
            ctrl.ID = "form1"
            Dim scriptManager As RadScriptManager
            Dim compare2 As CompareValidator
            Dim emailValidator As RegularExpressionValidator
            Dim summary As ValidationSummary
            Dim toolTipManager As RadToolTipManager
            Dim ajaxManager As RadAjaxManager
            Dim panel As RadAjaxPanel
            Dim required1, required2, required3, passwordRequired As RequiredFieldValidator
            Dim compare1 As CompareValidator
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
            scriptManager = Me.__BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            toolTipManager = Me.__BuildControlRadToolTipManager1()
            parser.AddParsedSubObject(toolTipManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ajaxManager = Me.__BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            panel = Me.__BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        "))
            required1 = Me.__BuildControlRequiredFieldValidator1()
            parser.AddParsedSubObject(required1)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            required2 = Me.__BuildControlRequiredFieldValidator2()
            parser.AddParsedSubObject(required2)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            required3 = Me.__BuildControlRequiredFieldValidator3()
            parser.AddParsedSubObject(required3)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            passwordRequired = Me.__BuildControlPassword_RequiredFieldValidator()
            parser.AddParsedSubObject(passwordRequired)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            compare1 = Me.__BuildControlCompareValidator1()
            parser.AddParsedSubObject(compare1)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "        "))
            compare2 = Me.__BuildControlCompareValidator2()
            parser.AddParsedSubObject(compare2)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            emailValidator = Me.__BuildControlEmailValidate()
            parser.AddParsedSubObject(emailValidator)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "        "))
            summary = Me.__BuildControlValidationSummary1()
            parser.AddParsedSubObject(summary)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        </div>" & vbCrLf & "    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As setup_createadminaccountforms_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = Me.__BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body class=""helpBody"">" & vbCrLf & "    "))
            form = Me.__BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 649863351
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
