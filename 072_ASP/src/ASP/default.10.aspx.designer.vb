Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPG_NumberOfWords() As TextBox
        Dim ctrl As New TextBox()
        PG_NumberOfWords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_NumberOfWords"
        ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        ctrl.Visible = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPG_MaximumWordLength() As TextBox
        Dim ctrl As New TextBox()
        PG_MaximumWordLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_MaximumWordLength"
        ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        ctrl.Visible = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPG_PrefixAppendWords() As TextBox
        Dim ctrl As New TextBox()
        PG_PrefixAppendWords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_PrefixAppendWords"
        ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        ctrl.Visible = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPG_SeparateWordsWith() As TextBox
        Dim ctrl As New TextBox()
        PG_SeparateWordsWith = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_SeparateWordsWith"
        ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        ctrl.Visible = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTheValue() As TextBox
        Dim ctrl As New TextBox()
        TheValue = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TheValue"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlObjectID() As TextBox
        Dim ctrl As New TextBox()
        ObjectID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ObjectID"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlObjectValue() As TextBox
        Dim ctrl As New TextBox()
        ObjectValue = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ObjectValue"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordID() As TextBox
        Dim ctrl As New TextBox()
        PasswordID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordID"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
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

    <System.Diagnostics.DebuggerNonUserCode()>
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

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhiddenPasswordField() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hiddenPasswordField = ctrl
        ctrl.ID = "hiddenPasswordField"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordViewedLink() As HtmlAnchor
        Dim ctrl As New HtmlAnchor()
        PasswordViewedLink = ctrl
        ctrl.ID = "PasswordViewedLink"
        ctrl.HRef = "#"
        AddHandler ctrl.ServerClick, AddressOf AddPasswordViewedEvent
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAddAuditLink() As HtmlAnchor
        Dim ctrl As New HtmlAnchor()
        AddAuditLink = ctrl
        ctrl.ID = "AddAuditLink"
        ctrl.HRef = "#"
        AddHandler ctrl.ServerClick, AddressOf AddAuditEvent
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPopUpMessage() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        PopUpMessage = ctrl
        ctrl.ID = "PopUpMessage"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "popupmessage")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlouterPageContainer() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        outerPageContainer = ctrl
        ctrl.ID = "outerPageContainer"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "outerPageContainer")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 100%;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim mainPanelControl As RadAjaxPanel = __BuildControlMainPanel()
        parser.AddParsedSubObject(mainPanelControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <!-- Beginning of Hidden Password Generator Fields -->" & vbCrLf & "        "))
        Dim includeAlphaSpecialControl As CheckBox = __BuildControlPG_IncludeAlphaSpecial()
        parser.AddParsedSubObject(includeAlphaSpecialControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim includeWordPhrasesControl As CheckBox = __BuildControlPG_IncludeWordPhrases()
        parser.AddParsedSubObject(includeWordPhrasesControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim minLengthControl As TextBox = __BuildControlMinLength()
        parser.AddParsedSubObject(minLengthControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim maxLengthControl As TextBox = __BuildControlMaxLength()
        parser.AddParsedSubObject(maxLengthControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim lowerCaseCharsControl As CheckBox = __BuildControlLowerCaseChars()
        parser.AddParsedSubObject(lowerCaseCharsControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim upperCaseCharsControl As CheckBox = __BuildControlUpperCaseChars()
        parser.AddParsedSubObject(upperCaseCharsControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim numberCharsControl As CheckBox = __BuildControlNumberChars()
        parser.AddParsedSubObject(numberCharsControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim includeHigherAlphaRatioControl As CheckBox = __BuildControlIncludeHigherAlphaRatio()
        parser.AddParsedSubObject(includeHigherAlphaRatioControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim includeAmbiguousCharsControl As CheckBox = __BuildControlIncludeAmbiguousChars()
        parser.AddParsedSubObject(includeAmbiguousCharsControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim includeSpecialCharsControl As CheckBox = __BuildControlIncludeSpecialChars()
        parser.AddParsedSubObject(includeSpecialCharsControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim specialCharsControl As TextBox = __BuildControlSpecialChars()
        parser.AddParsedSubObject(specialCharsControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim includeBracketsControl As CheckBox = __BuildControlIncludeBrackets()
        parser.AddParsedSubObject(includeBracketsControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim bracketCharsControl As TextBox = __BuildControlBracketChars()
        parser.AddParsedSubObject(bracketCharsControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim numberOfWordsControl As TextBox = __BuildControlPG_NumberOfWords()
        parser.AddParsedSubObject(numberOfWordsControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim maximumWordLengthControl As TextBox = __BuildControlPG_MaximumWordLength()
        parser.AddParsedSubObject(maximumWordLengthControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim prefixAppendWordsControl As TextBox = __BuildControlPG_PrefixAppendWords()
        parser.AddParsedSubObject(prefixAppendWordsControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim separateWordsWithControl As TextBox = __BuildControlPG_SeparateWordsWith()
        parser.AddParsedSubObject(separateWordsWithControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(47727, 300, True))
        Dim theValueControl As TextBox = __BuildControlTheValue()
        parser.AddParsedSubObject(theValueControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim objectIdControl As TextBox = __BuildControlObjectID()
        parser.AddParsedSubObject(objectIdControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim objectValueControl As TextBox = __BuildControlObjectValue()
        parser.AddParsedSubObject(objectValueControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim passwordIdControl As TextBox = __BuildControlPasswordID()
        parser.AddParsedSubObject(passwordIdControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim getValueButtonControl As LinkButton = __BuildControlGetValueButton()
        parser.AddParsedSubObject(getValueButtonControl)
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "        "))
        Dim oneTimeAccessButtonControl As LinkButton = __BuildControlOneTimeAccessButton()
        parser.AddParsedSubObject(oneTimeAccessButtonControl)
        parser.AddParsedSubObject(New LiteralControl("        " & vbCrLf & "        "))
        Dim hiddenPasswordFieldControl As HtmlInputHidden = __BuildControlhiddenPasswordField()
        parser.AddParsedSubObject(hiddenPasswordFieldControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim passwordViewedLinkControl As HtmlAnchor = __BuildControlPasswordViewedLink()
        parser.AddParsedSubObject(passwordViewedLinkControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim addAuditLinkControl As HtmlAnchor = __BuildControlAddAuditLink()
        parser.AddParsedSubObject(addAuditLinkControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim popUpMessageControl As HtmlGenericControl = __BuildControlPopUpMessage()
        parser.AddParsedSubObject(popUpMessageControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim ctrl As New HtmlForm()
        form1 = ctrl
        ctrl.ID = "form1"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Dim timerControl As System.Web.UI.Timer = __BuildControlTimer1()
        parser.AddParsedSubObject(timerControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Dim scriptManagerControl As RadScriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManagerControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Dim toolTipManagerControl As RadToolTipManager = __BuildControlRadToolTipManager1()
        parser.AddParsedSubObject(toolTipManagerControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim filterControl As RadFilter = __BuildControlRadFilter1()
        parser.AddParsedSubObject(filterControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim ajaxManagerControl As RadAjaxManager = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManagerControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Dim containerControl As HtmlGenericControl = __BuildControlouterPageContainer()
        parser.AddParsedSubObject(containerControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(__ctrl As passwords_shared_default_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        Dim headControl As HtmlHead = __BuildControlHead1()
        parser.AddParsedSubObject(headControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        Dim formControl As HtmlForm = __BuildControlform1()
        parser.AddParsedSubObject(formControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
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
        Return 711022615
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
