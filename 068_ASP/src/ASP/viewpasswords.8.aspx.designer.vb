Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    <DebuggerNonUserCode()>
    Private Function __BuildControlUpperCaseChars() As CheckBox
        Dim ctrl As New CheckBox()
        UpperCaseChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UpperCaseChars"
        ctrl.Text = "Upper-case"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNumberChars() As CheckBox
        Dim ctrl As New CheckBox()
        NumberChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NumberChars"
        ctrl.Text = "Numbers"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlIncludeHigherAlphaRatio() As CheckBox
        Dim ctrl As New CheckBox()
        IncludeHigherAlphaRatio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeHigherAlphaRatio"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlIncludeAmbiguousChars() As CheckBox
        Dim ctrl As New CheckBox()
        IncludeAmbiguousChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeAmbiguousChars"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlIncludeSpecialChars() As CheckBox
        Dim ctrl As New CheckBox()
        IncludeSpecialChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeSpecialChars"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSpecialChars() As TextBox
        Dim ctrl As New TextBox()
        SpecialChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SpecialChars"
        Dim width As New Unit(250.0R, UnitType.Pixel)
        ctrl.Width = width
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlIncludeBrackets() As CheckBox
        Dim ctrl As New CheckBox()
        IncludeBrackets = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeBrackets"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlBracketChars() As TextBox
        Dim ctrl As New TextBox()
        BracketChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BracketChars"
        Dim width As New Unit(250.0R, UnitType.Pixel)
        ctrl.Width = width
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_NumberOfWords() As TextBox
        Dim ctrl As New TextBox()
        PG_NumberOfWords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_NumberOfWords"
        Dim width As New Unit(250.0R, UnitType.Pixel)
        ctrl.Width = width
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_MaximumWordLength() As TextBox
        Dim ctrl As New TextBox()
        PG_MaximumWordLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_MaximumWordLength"
        Dim width As New Unit(250.0R, UnitType.Pixel)
        ctrl.Width = width
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_PrefixAppendWords() As TextBox
        Dim ctrl As New TextBox()
        PG_PrefixAppendWords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_PrefixAppendWords"
        Dim width As New Unit(250.0R, UnitType.Pixel)
        ctrl.Width = width
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_SeparateWordsWith() As TextBox
        Dim ctrl As New TextBox()
        PG_SeparateWordsWith = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_SeparateWordsWith"
        Dim width As New Unit(250.0R, UnitType.Pixel)
        ctrl.Width = width
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExportButton() As LinkButton
        Dim ctrl As New LinkButton()
        ExportButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExportButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "return ShowReportLoading();"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Export"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExportPasswordStrengthButton() As LinkButton
        Dim ctrl As New LinkButton()
        ExportPasswordStrengthButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExportPasswordStrengthButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "return ShowReportLoading();"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Export"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExportHistoryButton() As LinkButton
        Dim ctrl As New LinkButton()
        ExportHistoryButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExportHistoryButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "return ShowReportLoading();"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Export"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExportPermissionsButton() As LinkButton
        Dim ctrl As New LinkButton()
        ExportPermissionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExportPermissionsButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "return ShowReportLoading();"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Export"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExportSyncReportButton() As LinkButton
        Dim ctrl As New LinkButton()
        ExportSyncReportButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExportSyncReportButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "return ShowReportLoading();"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Export"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlEnumeratedPermissionsButton() As LinkButton
        Dim ctrl As New LinkButton()
        EnumeratedPermissionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EnumeratedPermissionsButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "return ShowReportLoading();"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Export"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlOneTimeAccessButton() As LinkButton
        Dim ctrl As New LinkButton()
        OneTimeAccessButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OneTimeAccessButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGetValueButton() As LinkButton
        Dim ctrl As New LinkButton()
        GetValueButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GetValueButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhiddenPasswordField() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hiddenPasswordField = ctrl
        ctrl.ID = "hiddenPasswordField"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordViewedLink() As HtmlAnchor
        Dim ctrl As New HtmlAnchor()
        PasswordViewedLink = ctrl
        ctrl.ID = "PasswordViewedLink"
        ctrl.HRef = "#"
        AddHandler ctrl.ServerClick, AddressOf Me.AddPasswordViewedEvent
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAddAuditLink() As HtmlAnchor
        Dim ctrl As New HtmlAnchor()
        AddAuditLink = ctrl
        ctrl.ID = "AddAuditLink"
        ctrl.HRef = "#"
        AddHandler ctrl.ServerClick, AddressOf Me.AddAuditEvent
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPopUpMessage() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        PopUpMessage = ctrl
        ctrl.ID = "PopUpMessage"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "popupmessage")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlouterPageContainer() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        outerPageContainer = ctrl
        ctrl.ID = "outerPageContainer"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "outerPageContainer")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 100%;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlMainPanel As Telerik.Web.UI.RadAjaxPanel = __BuildControlMainPanel()
        parser.AddParsedSubObject(ctlMainPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "         <!-- Beginning Hidden Fields -->" & vbCrLf & vbCrLf & "        "))
        Dim ctlUserNameVisible As CheckBox = __BuildControlUserName_Visible()
        parser.AddParsedSubObject(ctlUserNameVisible)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlDescriptionVisible As CheckBox = __BuildControlDescription_Visible()
        parser.AddParsedSubObject(ctlDescriptionVisible)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlGenericField1Visible As CheckBox = __BuildControlGenericField1_Visible()
        parser.AddParsedSubObject(ctlGenericField1Visible)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlGenericField2Visible As CheckBox = __BuildControlGenericField2_Visible()
        parser.AddParsedSubObject(ctlGenericField2Visible)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlGenericField3Visible As CheckBox = __BuildControlGenericField3_Visible()
        parser.AddParsedSubObject(ctlGenericField3Visible)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlAccountTypeVisible As CheckBox = __BuildControlAccountType_Visible()
        parser.AddParsedSubObject(ctlAccountTypeVisible)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlUrlVisible As CheckBox = __BuildControlURL_Visible()
        parser.AddParsedSubObject(ctlUrlVisible)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlPasswordVisible As CheckBox = __BuildControlPassword_Visible()
        parser.AddParsedSubObject(ctlPasswordVisible)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlPasswordStrengthVisible As CheckBox = __BuildControlPasswordStrength_Visible()
        parser.AddParsedSubObject(ctlPasswordStrengthVisible)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlExpiryDateVisible As CheckBox = __BuildControlExpiryDate_Visible()
        parser.AddParsedSubObject(ctlExpiryDateVisible)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlNotesVisible As CheckBox = __BuildControlNotes_Visible()
        parser.AddParsedSubObject(ctlNotesVisible)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlGenericField1Label As TextBox = __BuildControlGenericField1_Label()
        parser.AddParsedSubObject(ctlGenericField1Label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlGenericField2Label As TextBox = __BuildControlGenericField2_Label()
        parser.AddParsedSubObject(ctlGenericField2Label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlGenericField3Label As TextBox = __BuildControlGenericField3_Label()
        parser.AddParsedSubObject(ctlGenericField3Label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlPasswordAuditingFilter As TextBox = __BuildControlPasswordAuditingFilter()
        parser.AddParsedSubObject(ctlPasswordAuditingFilter)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlTheValue As TextBox = __BuildControlTheValue()
        parser.AddParsedSubObject(ctlTheValue)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlObjectID As TextBox = __BuildControlObjectID()
        parser.AddParsedSubObject(ctlObjectID)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlObjectValue As TextBox = __BuildControlObjectValue()
        parser.AddParsedSubObject(ctlObjectValue)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlPasswordID As TextBox = __BuildControlPasswordID()
        parser.AddParsedSubObject(ctlPasswordID)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <!-- End Hidden Fields -->" & vbCrLf & vbCrLf & "         <!-- Beginning of Hidden Password Generator Fields -->" & vbCrLf & "        "))
        Dim ctlIncludeAlphaSpecial As CheckBox = __BuildControlPG_IncludeAlphaSpecial()
        parser.AddParsedSubObject(ctlIncludeAlphaSpecial)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlIncludeWordPhrases As CheckBox = __BuildControlPG_IncludeWordPhrases()
        parser.AddParsedSubObject(ctlIncludeWordPhrases)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlMinLength As TextBox = __BuildControlMinLength()
        parser.AddParsedSubObject(ctlMinLength)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlMaxLength As TextBox = __BuildControlMaxLength()
        parser.AddParsedSubObject(ctlMaxLength)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlLowerCaseChars As CheckBox = __BuildControlLowerCaseChars()
        parser.AddParsedSubObject(ctlLowerCaseChars)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlUpperCaseChars As CheckBox = __BuildControlUpperCaseChars()
        parser.AddParsedSubObject(ctlUpperCaseChars)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlNumberChars As CheckBox = __BuildControlNumberChars()
        parser.AddParsedSubObject(ctlNumberChars)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlIncludeHigherAlphaRatio As CheckBox = __BuildControlIncludeHigherAlphaRatio()
        parser.AddParsedSubObject(ctlIncludeHigherAlphaRatio)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlIncludeAmbiguousChars As CheckBox = __BuildControlIncludeAmbiguousChars()
        parser.AddParsedSubObject(ctlIncludeAmbiguousChars)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlIncludeSpecialChars As CheckBox = __BuildControlIncludeSpecialChars()
        parser.AddParsedSubObject(ctlIncludeSpecialChars)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlSpecialChars As TextBox = __BuildControlSpecialChars()
        parser.AddParsedSubObject(ctlSpecialChars)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlIncludeBrackets As CheckBox = __BuildControlIncludeBrackets()
        parser.AddParsedSubObject(ctlIncludeBrackets)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlBracketChars As TextBox = __BuildControlBracketChars()
        parser.AddParsedSubObject(ctlBracketChars)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlNumberOfWords As TextBox = __BuildControlPG_NumberOfWords()
        parser.AddParsedSubObject(ctlNumberOfWords)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlMaximumWordLength As TextBox = __BuildControlPG_MaximumWordLength()
        parser.AddParsedSubObject(ctlMaximumWordLength)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlPrefixAppendWords As TextBox = __BuildControlPG_PrefixAppendWords()
        parser.AddParsedSubObject(ctlPrefixAppendWords)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlSeparateWordsWith As TextBox = __BuildControlPG_SeparateWordsWith()
        parser.AddParsedSubObject(ctlSeparateWordsWith)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(39705, 300, True))
        Dim ctlExportButton As LinkButton = __BuildControlExportButton()
        parser.AddParsedSubObject(ctlExportButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlExportPasswordStrengthButton As LinkButton = __BuildControlExportPasswordStrengthButton()
        parser.AddParsedSubObject(ctlExportPasswordStrengthButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlExportHistoryButton As LinkButton = __BuildControlExportHistoryButton()
        parser.AddParsedSubObject(ctlExportHistoryButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlExportPermissionsButton As LinkButton = __BuildControlExportPermissionsButton()
        parser.AddParsedSubObject(ctlExportPermissionsButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlExportSyncReportButton As LinkButton = __BuildControlExportSyncReportButton()
        parser.AddParsedSubObject(ctlExportSyncReportButton)
        parser.AddParsedSubObject(New LiteralControl("        " & vbCrLf & "        "))
        Dim ctlEnumeratedPermissionsButton As LinkButton = __BuildControlEnumeratedPermissionsButton()
        parser.AddParsedSubObject(ctlEnumeratedPermissionsButton)
        parser.AddParsedSubObject(New LiteralControl("        " & vbCrLf & "        "))
        Dim ctlOneTimeAccessButton As LinkButton = __BuildControlOneTimeAccessButton()
        parser.AddParsedSubObject(ctlOneTimeAccessButton)
        parser.AddParsedSubObject(New LiteralControl("        " & vbCrLf & "        "))
        Dim ctlGetValueButton As LinkButton = __BuildControlGetValueButton()
        parser.AddParsedSubObject(ctlGetValueButton)
        parser.AddParsedSubObject(New LiteralControl("        " & vbCrLf & "        "))
        Dim ctlHiddenPasswordField As HtmlInputHidden = __BuildControlhiddenPasswordField()
        parser.AddParsedSubObject(ctlHiddenPasswordField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlPasswordViewedLink As HtmlAnchor = __BuildControlPasswordViewedLink()
        parser.AddParsedSubObject(ctlPasswordViewedLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlAddAuditLink As HtmlAnchor = __BuildControlAddAuditLink()
        parser.AddParsedSubObject(ctlAddAuditLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlPopUpMessage As HtmlGenericControl = __BuildControlPopUpMessage()
        parser.AddParsedSubObject(ctlPopUpMessage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim ctrl As New HtmlForm()
        form1 = ctrl
        ctrl.ID = "form1"
        ctrl.Name = "form1"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("    " & vbCrLf & "    "))
        Dim ctlTimer1 As System.Web.UI.Timer = __BuildControlTimer1()
        parser.AddParsedSubObject(ctlTimer1)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Dim ctlScriptManager As Telerik.Web.UI.RadScriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(ctlScriptManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Dim ctlToolTipManager As Telerik.Web.UI.RadToolTipManager = __BuildControlRadToolTipManager1()
        parser.AddParsedSubObject(ctlToolTipManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Dim ctlFilter As Telerik.Web.UI.RadFilter = __BuildControlRadFilter1()
        parser.AddParsedSubObject(ctlFilter)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <!-- onRequestStart Client Event is required to cancel the ajax request when the Export option is selected -->" & vbCrLf & "    "))
        Dim ctlAjaxManager As Telerik.Web.UI.RadAjaxManager = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ctlAjaxManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ctlOuterPageContainer As HtmlGenericControl = __BuildControlouterPageContainer()
        parser.AddParsedSubObject(ctlOuterPageContainer)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_viewpasswords_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim head As HtmlHead = __BuildControlHead1()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(head)
        Dim form As HtmlForm = __BuildControlform1()
        parser.AddParsedSubObject(form)
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control1))
    End Sub

    Private Sub __Render__control1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __w.Write(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(vbCrLf & "<body id=""body"">" & vbCrLf & "    ")
        parameterContainer.Controls(1).RenderControl(__w)
        __w.Write(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -206575842
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
