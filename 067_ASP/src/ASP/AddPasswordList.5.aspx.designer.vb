Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class passwords_shared_addpasswordlist_aspx
        Inherits Global.passwords_Shared_addpasswordlist

        '''<summary>
        '''RegularExpressionValidator2 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Protected WithEvents RegularExpressionValidator2 As Global.System.Web.UI.WebControls.RegularExpressionValidator


        '''<summary>
        '''ValidationSummary1 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary


        Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator2() As RegularExpressionValidator
            Dim result As RegularExpressionValidator
            Dim validator As RegularExpressionValidator = New RegularExpressionValidator()
            RegularExpressionValidator2 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator2"
            validator.ControlToValidate = "ResetExpiryDate"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
            validator.ErrorMessage = "Please enter a positive integer value for the Reset Expiry Date field"
            result = validator
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlValidationSummary1() As ValidationSummary
            Dim result As ValidationSummary
            Dim summary As ValidationSummary = New ValidationSummary()
            ValidationSummary1 = summary
            summary.ApplyStyleSheetSkin(Me)
            summary.ID = "ValidationSummary1"
            Dim summaryForHeight As ValidationSummary = summary
            Dim height As Unit = New Unit(67.0R, UnitType.Pixel)
            summaryForHeight.Height = height
            summary.ShowMessageBox = True
            summary.ShowSummary = False
            result = summary
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim result As Telerik.Web.UI.RadAjaxPanel
            Dim panel As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            Dim panelForWidth As Telerik.Web.UI.RadAjaxPanel = panel
            Dim titleImage As Image
            Dim requiredValidator1, requiredValidator2, requiredValidator3 As RequiredFieldValidator
            Dim expressionValidator1, expressionValidator2 As RegularExpressionValidator
            Dim summary As ValidationSummary
            Dim permissionsLabel As Label
            Dim tabStrip As Telerik.Web.UI.RadTabStrip
            Dim multiPage As Telerik.Web.UI.RadMultiPage
            Dim helpButton, cancelButton, saveAddButton, saveButton As LinkButton
            Dim hiddenSelectedTreeNode As TextBox
            Dim parser As IParserAccessor
            Dim size As Unit = New Unit(100.0R, UnitType.Percentage)
            panelForWidth.Width = size
            Dim panelForHeight As Telerik.Web.UI.RadAjaxPanel = panel
            size = New Unit(100.0R, UnitType.Percentage)
            panelForHeight.Height = size
            panel.CssClass = "mainPanel"
            parser = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & vbCrLf & "         <div class=""title"">"))
            titleImage = __BuildControlImage2()
            parser.AddParsedSubObject(titleImage)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36771, 303, True))
            permissionsLabel = __BuildControlDefaultPermissions()
            parser.AddParsedSubObject(permissionsLabel)
            parser.AddParsedSubObject(New LiteralControl(" permissions to the Password List once it is created (unless you're copying permissions from another Password List).<br /><br />" & vbCrLf & "        </div>" & vbCrLf & vbCrLf & "        <table>" & vbCrLf & "            <tr><td style=""padding-left: 3px;"">" & vbCrLf & "                         " & vbCrLf & "            "))
            tabStrip = __BuildControlRadTabStrip1()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "                    "))
            multiPage = __BuildControlRadMultiPage1()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td></tr>" & vbCrLf & "            <tr><td align=""right"">" & vbCrLf & "                <div style=""margin-top: 3px;"">" & vbCrLf & "                "))
            helpButton = __BuildControlHelpButton()
            parser.AddParsedSubObject(helpButton)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                "))
            cancelButton = __BuildControlCancelButton()
            parser.AddParsedSubObject(cancelButton)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                "))
            saveAddButton = __BuildControlSaveAddButton()
            parser.AddParsedSubObject(saveAddButton)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                "))
            saveButton = __BuildControlSaveButton()
            parser.AddParsedSubObject(saveButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </div>" & vbCrLf & "            </td></tr>" & vbCrLf & "            </table>" & vbCrLf & vbCrLf & "        <!-- Beginning Hidden Fields -->" & vbCrLf & vbCrLf & "        "))
            hiddenSelectedTreeNode = __BuildControlHiddenSelectedTreeNode()
            parser.AddParsedSubObject(hiddenSelectedTreeNode)
            parser.AddParsedSubObject(New LiteralControl(" <!-- Used so we can store the selected tree node value from the page /navigation/passwords/aspx -->" & vbCrLf & "        " & vbCrLf & "        <!-- End Hidden Fields -->" & vbCrLf & vbCrLf & "        "))
            requiredValidator1 = __BuildControlRequiredFieldValidator1()
            parser.AddParsedSubObject(requiredValidator1)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            requiredValidator2 = __BuildControlRequiredFieldValidator2()
            parser.AddParsedSubObject(requiredValidator2)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            requiredValidator3 = __BuildControlRequiredFieldValidator3()
            parser.AddParsedSubObject(requiredValidator3)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            expressionValidator1 = __BuildControlRegularExpressionValidator1()
            parser.AddParsedSubObject(expressionValidator1)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            expressionValidator2 = __BuildControlRegularExpressionValidator2()
            parser.AddParsedSubObject(expressionValidator2)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            summary = __BuildControlValidationSummary1()
            parser.AddParsedSubObject(summary)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        </div>" & vbCrLf & "       "))
            result = panel
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim result As HtmlForm
            Dim form As HtmlForm = New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim toolTipManager As Telerik.Web.UI.RadToolTipManager
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
            Dim mainPanelControl As Telerik.Web.UI.RadAjaxPanel
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
            toolTipManager = __BuildControlRadToolTipManager1()
            parser.AddParsedSubObject(toolTipManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            mainPanelControl = __BuildControlMainPanel()
            parser.AddParsedSubObject(mainPanelControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        </div>" & vbCrLf & "    "))
            result = form
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(__ctrl As passwords_shared_addpasswordlist_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim head As HtmlHead = __BuildControlHead1()
            Dim form As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(head)
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control1))
        End Sub

        Private Sub __Render__control1(__w As HtmlTextWriter, parameterContainer As Control)
            __w.Write(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf & "<body>" & vbCrLf & "    ")
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write(vbCrLf & "</body>" & vbCrLf & "</html>")
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Dim hashCode As Integer = 753131178
            Return hashCode
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class
End Namespace
