Option Strict On
Option Explicit On


Namespace ASP

    <Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class passwords_shared_emailpasswordlink_aspx
        Inherits Global.passwords_shared_emailpasswordlink

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

        Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image

        Protected WithEvents Label1 As Global.System.Web.UI.WebControls.Label

        Protected WithEvents SqlDataSource1 As Global.System.Web.UI.WebControls.SqlDataSource

        Protected WithEvents Label3 As Global.System.Web.UI.WebControls.Label

        Protected WithEvents EmailSubject As Global.System.Web.UI.WebControls.TextBox

        Protected WithEvents d_clip_button As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Protected WithEvents RequiredFieldValidator1 As Global.System.Web.UI.WebControls.RequiredFieldValidator

        Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary

        Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/passwords/shared/emailpasswordlink.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies As String() = New String(1) {}
                dependencies(0) = "~/passwords/shared/emailpasswordlink.aspx"
                dependencies(1) = "~/passwords/shared/emailpasswordlink.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As Global.System.Web.UI.HtmlControls.HtmlLink
            Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet.css"
            DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As Global.System.Web.UI.HtmlControls.HtmlTitle
            Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTitle()
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Global.Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Global.Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = ctrl
            ctrl.ID = "RadCodeBlock1"
            ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf __RenderRadCodeBlock1))
            Return ctrl
        End Function

        Private Sub __RenderRadCodeBlock1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
            Me.WriteUTF8ResourceString(__w, 5194, 625, True)
            __w.Write(Session("SiteURL"))
            __w.Write("/pid=")
            __w.Write(Global.System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordID")))
            Me.WriteUTF8ResourceString(__w, 5819, 1197, True)
            __w.Write(Session("BrowserHeight"))
            Me.WriteUTF8ResourceString(__w, 7016, 1292, True)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As Global.System.Web.UI.HtmlControls.HtmlHead
            Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlHead("head")
            Head1 = ctrl
            ctrl.ID = "Head1"
            Dim link As Global.System.Web.UI.HtmlControls.HtmlLink = __BuildControl__control2()
            Dim title As Global.System.Web.UI.HtmlControls.HtmlTitle
            Dim codeBlock As Global.Telerik.Web.UI.RadCodeBlock
            Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/ZeroClipboard.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.4.4.min.js""></script>" & vbCrLf & "    "))
            title = __BuildControl__control3()
            parser.AddParsedSubObject(title)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8308, 409, True))
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
            Dim ctrl As New Global.Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
            Dim ctrl As New Global.System.Web.UI.WebControls.Image()
            Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/web_link.png"
            ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.TextTop
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel1() As Global.System.Web.UI.WebControls.Label
            Dim ctrl As New Global.System.Web.UI.WebControls.Label()
            Label1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label1"
            ctrl.Text = "Select Email Address"
            ctrl.Font.Bold = True
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUserCombobox() As Global.Telerik.Web.UI.RadComboBox
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
            UserCombobox = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UserCombobox"
            ctrl.AllowCustomText = True
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(350.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.Height = New Global.System.Web.UI.WebControls.Unit(150.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.Skin = "Windows7"
            ctrl.DataSourceID = "SqlDataSource1"
            ctrl.DataTextField = "UserDetails"
            ctrl.DataValueField = "EmailAddress"
            ctrl.EmptyMessage = "Search for people..."
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSqlDataSource1() As Global.System.Web.UI.WebControls.SqlDataSource
            Dim ctrl As New Global.System.Web.UI.WebControls.SqlDataSource()
            SqlDataSource1 = ctrl
            ctrl.ID = "SqlDataSource1"
            ctrl.ProviderName = "System.Data.SqlClient"
            ctrl.SelectCommand = "SELECT FirstName + ' ' + Surname + '(' + EmailAddress + ')' AS UserDetails, EmailAddress FROM [UserAccounts] WHERE (EmailAddress <> '') AND (Enabled = 1) ORDER BY FirstName, Surname"
            ctrl.ConnectionString = Global.System.Convert.ToString(Global.System.Web.Compilation.ConnectionStringsExpressionBuilder.GetConnectionString("PasswordstateConnectionString"), Global.System.Globalization.CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel3() As Global.System.Web.UI.WebControls.Label
            Dim ctrl As New Global.System.Web.UI.WebControls.Label()
            Label3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label3"
            ctrl.Text = "Subject"
            ctrl.Font.Bold = True
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlEmailSubject() As Global.System.Web.UI.WebControls.TextBox
            Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
            EmailSubject = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "EmailSubject"
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(345.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.MaxLength = 100
            ctrl.Text = "Password Permalink"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadEditor1() As Global.Telerik.Web.UI.RadEditor
            Dim ctrl As New Global.Telerik.Web.UI.RadEditor()
            RadEditor1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadEditor1"
            ctrl.Skin = "Windows7"
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(630.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.Height = New Global.System.Web.UI.WebControls.Unit(250.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.AutoResizeHeight = False
            ctrl.ToolbarMode = Global.Telerik.Web.UI.EditorToolbarMode.Floating
            ctrl.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
            ctrl.StripFormattingOnPaste = Global.Telerik.Web.UI.EditorStripFormattingOptions.MSWordRemoveAll
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCloseButton() As Global.Telerik.Web.UI.RadButton
            Dim ctrl As New Global.Telerik.Web.UI.RadButton()
            CloseButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CloseButton"
            ctrl.Skin = "Windows7"
            ctrl.Text = "Close"
            ctrl.OnClientClicked = "Close_Window"
            ctrl.CausesValidation = False
            DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: right;")
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControld_clip_button() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            d_clip_button = ctrl
            ctrl.ID = "d_clip_button"
            DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "copypermalink")
            DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "copyToClipboard()")
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSendEmailButton() As Global.Telerik.Web.UI.RadButton
            Dim ctrl As New Global.Telerik.Web.UI.RadButton()
            SendEmailButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SendEmailButton"
            ctrl.Skin = "Windows7"
            ctrl.Text = "Send Email"
            DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("OnClientClick", "return checkPageValid()")
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator1() As Global.System.Web.UI.WebControls.RequiredFieldValidator
            Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
            RequiredFieldValidator1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator1"
            ctrl.ControlToValidate = "UserCombobox"
            ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            ctrl.ErrorMessage = "Email Address is a required field"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlValidationSummary1() As Global.System.Web.UI.WebControls.ValidationSummary
            Dim ctrl As New Global.System.Web.UI.WebControls.ValidationSummary()
            ValidationSummary1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ValidationSummary1"
            ctrl.Height = New Global.System.Web.UI.WebControls.Unit(67.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.ShowMessageBox = True
            ctrl.ShowSummary = False
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Global.Telerik.Web.UI.RadAjaxPanel()
            MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            Dim image As Global.System.Web.UI.WebControls.Image
            Dim sendButton As Global.Telerik.Web.UI.RadButton
            Dim validator As Global.System.Web.UI.WebControls.RequiredFieldValidator
            Dim summary As Global.System.Web.UI.WebControls.ValidationSummary
            Dim emailLabel As Global.System.Web.UI.WebControls.Label
            Dim combo As Global.Telerik.Web.UI.RadComboBox
            Dim dataSource As Global.System.Web.UI.WebControls.SqlDataSource
            Dim subjectLabel As Global.System.Web.UI.WebControls.Label
            Dim subjectBox As Global.System.Web.UI.WebControls.TextBox
            Dim editor As Global.Telerik.Web.UI.RadEditor
            Dim closeButtonControl As Global.Telerik.Web.UI.RadButton
            Dim clipButton As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim parser As Global.System.Web.UI.IParserAccessor
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0, Global.System.Web.UI.WebControls.UnitType.Percentage)
            ctrl.Height = New Global.System.Web.UI.WebControls.Unit(100.0, Global.System.Web.UI.WebControls.UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            parser = ctrl
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"">" & vbCrLf & vbCrLf & "         <div class=""title"">"))
            image = __BuildControlImage2()
            parser.AddParsedSubObject(image)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8717, 675, True))
            emailLabel = __BuildControlLabel1()
            parser.AddParsedSubObject(emailLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9392, 458, True))
            combo = __BuildControlUserCombobox()
            parser.AddParsedSubObject(combo)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                 "))
            dataSource = __BuildControlSqlDataSource1()
            parser.AddParsedSubObject(dataSource)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 160px;"">"))
            subjectLabel = __BuildControlLabel3()
            parser.AddParsedSubObject(subjectLabel)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
            subjectBox = __BuildControlEmailSubject()
            parser.AddParsedSubObject(subjectBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9850, 328, True))
            editor = __BuildControlRadEditor1()
            parser.AddParsedSubObject(editor)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10178, 345, True))
            closeButtonControl = __BuildControlCloseButton()
            parser.AddParsedSubObject(closeButtonControl)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                <td>&nbsp;</td>" & vbCrLf & "                                <td><div id=""d_clip_container"">"))
            clipButton = __BuildControld_clip_button()
            parser.AddParsedSubObject(clipButton)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div></td>" & vbCrLf & "                                <td>&nbsp;</td>" & vbCrLf & "                                <td>"))
            sendButton = __BuildControlSendEmailButton()
            parser.AddParsedSubObject(sendButton)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>         " & vbCrLf & "                   </td>" & vbCrLf & "                </tr>" & vbCrLf & "                </table>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "        "))
            validator = __BuildControlRequiredFieldValidator1()
            parser.AddParsedSubObject(validator)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
            summary = __BuildControlValidationSummary1()
            parser.AddParsedSubObject(summary)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        "))
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPopUpMessage() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            PopUpMessage = ctrl
            ctrl.ID = "PopUpMessage"
            DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "popupmessage")
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm
            Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlForm()
            form1 = ctrl
            ctrl.ID = "form1"
            Dim scriptManager As Global.Telerik.Web.UI.RadScriptManager
            Dim panel As Global.Telerik.Web.UI.RadAjaxPanel
            Dim popup As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "     "))
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            panel = __BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "         "))
            popup = __BuildControlPopUpMessage()
            parser.AddParsedSubObject(popup)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_emailpasswordlink_aspx)
            __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim head As Global.System.Web.UI.HtmlControls.HtmlHead
            Dim form As Global.System.Web.UI.HtmlControls.HtmlForm
            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & vbCrLf & vbCrLf & "    "))
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Request.ValidateInput()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 1503652583
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
