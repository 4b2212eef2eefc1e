Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTheValue() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        TheValue = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TheValue"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 106186
        traceData(3) = 79
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control451() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 106265
        traceData(3) = 10
        traceData(4) = True
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlObjectID() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        ObjectID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ObjectID"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 106275
        traceData(3) = 79
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control452() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 106354
        traceData(3) = 10
        traceData(4) = True
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlObjectValue() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        ObjectValue = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ObjectValue"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 106364
        traceData(3) = 82
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control453() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 106446
        traceData(3) = 10
        traceData(4) = True
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordID() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        PasswordID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordID"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 106456
        traceData(3) = 81
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control454() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 106537
        traceData(3) = 10
        traceData(4) = True
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGetValueButton() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        GetValueButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GetValueButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 106547
        traceData(3) = 134
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control455() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(" " & vbCrLf & "        ")
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 106681
        traceData(3) = 11
        traceData(4) = True
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOneTimeAccessButton() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        OneTimeAccessButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OneTimeAccessButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 106692
        traceData(3) = 139
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control456() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("        " & vbCrLf & "        ")
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 106831
        traceData(3) = 18
        traceData(4) = True
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhiddenPasswordField() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hiddenPasswordField = ctrl
        ctrl.ID = "hiddenPasswordField"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 106849
        traceData(3) = 63
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control457() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 106912
        traceData(3) = 10
        traceData(4) = True
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordViewedLink() As System.Web.UI.HtmlControls.HtmlAnchor
        Dim ctrl As System.Web.UI.HtmlControls.HtmlAnchor = New System.Web.UI.HtmlControls.HtmlAnchor()
        PasswordViewedLink = ctrl
        ctrl.ID = "PasswordViewedLink"
        ctrl.HRef = "#"
        AddHandler ctrl.ServerClick, AddressOf Me.AddPasswordViewedEvent
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 106922
        traceData(3) = 94
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control458() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 107016
        traceData(3) = 10
        traceData(4) = True
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAddAuditLink() As System.Web.UI.HtmlControls.HtmlAnchor
        Dim ctrl As System.Web.UI.HtmlControls.HtmlAnchor = New System.Web.UI.HtmlControls.HtmlAnchor()
        AddAuditLink = ctrl
        ctrl.ID = "AddAuditLink"
        ctrl.HRef = "#"
        AddHandler ctrl.ServerClick, AddressOf Me.AddAuditEvent
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 107026
        traceData(3) = 79
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control459() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 107105
        traceData(3) = 10
        traceData(4) = True
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPopUpMessage() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        PopUpMessage = ctrl
        ctrl.ID = "PopUpMessage"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "popupmessage")
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 107115
        traceData(3) = 65
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control460() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "    ")
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 107180
        traceData(3) = 6
        traceData(4) = True
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlouterPageContainer() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        outerPageContainer = ctrl
        ctrl.ID = "outerPageContainer"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "outerPageContainer")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; height: 100%;")
        Dim literal86 As System.Web.UI.LiteralControl = __BuildControl__control86()
        Dim minLengthCtl As System.Web.UI.WebControls.TextBox
        Dim literal433 As System.Web.UI.LiteralControl
        Dim maxLengthCtl As System.Web.UI.WebControls.TextBox
        Dim literal434 As System.Web.UI.LiteralControl
        Dim lowerCaseCharsCtl As System.Web.UI.WebControls.CheckBox
        Dim literal435 As System.Web.UI.LiteralControl
        Dim upperCaseCharsCtl As System.Web.UI.WebControls.CheckBox
        Dim literal436 As System.Web.UI.LiteralControl
        Dim numberCharsCtl As System.Web.UI.WebControls.CheckBox
        Dim literal437 As System.Web.UI.LiteralControl
        Dim mainPanelCtl As Telerik.Web.UI.RadAjaxPanel
        Dim includeHigherAlphaRatioCtl As System.Web.UI.WebControls.CheckBox
        Dim literal438 As System.Web.UI.LiteralControl
        Dim includeAmbiguousCharsCtl As System.Web.UI.WebControls.CheckBox
        Dim literal439 As System.Web.UI.LiteralControl
        Dim includeSpecialCharsCtl As System.Web.UI.WebControls.CheckBox
        Dim literal440 As System.Web.UI.LiteralControl
        Dim specialCharsCtl As System.Web.UI.WebControls.TextBox
        Dim literal441 As System.Web.UI.LiteralControl
        Dim includeBracketsCtl As System.Web.UI.WebControls.CheckBox
        Dim literal442, literal429 As System.Web.UI.LiteralControl
        Dim bracketCharsCtl As System.Web.UI.WebControls.TextBox
        Dim literal443 As System.Web.UI.LiteralControl
        Dim numberOfWordsCtl As System.Web.UI.WebControls.TextBox
        Dim literal444 As System.Web.UI.LiteralControl
        Dim maximumWordLengthCtl As System.Web.UI.WebControls.TextBox
        Dim literal445 As System.Web.UI.LiteralControl
        Dim prefixAppendWordsCtl As System.Web.UI.WebControls.TextBox
        Dim literal446 As System.Web.UI.LiteralControl
        Dim separateWordsWithCtl As System.Web.UI.WebControls.TextBox
        Dim literal447 As System.Web.UI.LiteralControl
        Dim radCodeBlock4Ctl As Telerik.Web.UI.RadCodeBlock
        Dim graphTypeCtl As System.Web.UI.WebControls.TextBox
        Dim literal448 As System.Web.UI.LiteralControl
        Dim graphStackedCtl As System.Web.UI.WebControls.TextBox
        Dim literal449 As System.Web.UI.LiteralControl
        Dim graphStyleCtl As System.Web.UI.WebControls.TextBox
        Dim literal450 As System.Web.UI.LiteralControl
        Dim theValueCtl As System.Web.UI.WebControls.TextBox
        Dim literal451 As System.Web.UI.LiteralControl
        Dim objectIdCtl As System.Web.UI.WebControls.TextBox
        Dim literal452, literal430 As System.Web.UI.LiteralControl
        Dim objectValueCtl As System.Web.UI.WebControls.TextBox
        Dim literal453 As System.Web.UI.LiteralControl
        Dim passwordIdCtl As System.Web.UI.WebControls.TextBox
        Dim literal454 As System.Web.UI.LiteralControl
        Dim getValueButtonCtl As System.Web.UI.WebControls.LinkButton
        Dim literal455 As System.Web.UI.LiteralControl
        Dim oneTimeAccessButtonCtl As System.Web.UI.WebControls.LinkButton
        Dim literal456 As System.Web.UI.LiteralControl
        Dim hiddenPasswordFieldCtl As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim literal457 As System.Web.UI.LiteralControl
        Dim includeAlphaSpecialCtl As System.Web.UI.WebControls.CheckBox
        Dim passwordViewedLinkCtl As System.Web.UI.HtmlControls.HtmlAnchor
        Dim literal458 As System.Web.UI.LiteralControl
        Dim addAuditLinkCtl As System.Web.UI.HtmlControls.HtmlAnchor
        Dim literal459 As System.Web.UI.LiteralControl
        Dim popUpMessageCtl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim literal460, literal431 As System.Web.UI.LiteralControl
        Dim includeWordPhrasesCtl As System.Web.UI.WebControls.CheckBox
        Dim literal432 As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal86)
        mainPanelCtl = __BuildControlMainPanel()
        parser.AddParsedSubObject(mainPanelCtl)
        literal429 = __BuildControl__control429()
        parser.AddParsedSubObject(literal429)
        radCodeBlock4Ctl = __BuildControlRadCodeBlock4()
        parser.AddParsedSubObject(radCodeBlock4Ctl)
        literal430 = __BuildControl__control430()
        parser.AddParsedSubObject(literal430)
        includeAlphaSpecialCtl = __BuildControlPG_IncludeAlphaSpecial()
        parser.AddParsedSubObject(includeAlphaSpecialCtl)
        literal431 = __BuildControl__control431()
        parser.AddParsedSubObject(literal431)
        includeWordPhrasesCtl = __BuildControlPG_IncludeWordPhrases()
        parser.AddParsedSubObject(includeWordPhrasesCtl)
        literal432 = __BuildControl__control432()
        parser.AddParsedSubObject(literal432)
        minLengthCtl = __BuildControlMinLength()
        parser.AddParsedSubObject(minLengthCtl)
        literal433 = __BuildControl__control433()
        parser.AddParsedSubObject(literal433)
        maxLengthCtl = __BuildControlMaxLength()
        parser.AddParsedSubObject(maxLengthCtl)
        literal434 = __BuildControl__control434()
        parser.AddParsedSubObject(literal434)
        lowerCaseCharsCtl = __BuildControlLowerCaseChars()
        parser.AddParsedSubObject(lowerCaseCharsCtl)
        literal435 = __BuildControl__control435()
        parser.AddParsedSubObject(literal435)
        upperCaseCharsCtl = __BuildControlUpperCaseChars()
        parser.AddParsedSubObject(upperCaseCharsCtl)
        literal436 = __BuildControl__control436()
        parser.AddParsedSubObject(literal436)
        numberCharsCtl = __BuildControlNumberChars()
        parser.AddParsedSubObject(numberCharsCtl)
        literal437 = __BuildControl__control437()
        parser.AddParsedSubObject(literal437)
        includeHigherAlphaRatioCtl = __BuildControlIncludeHigherAlphaRatio()
        parser.AddParsedSubObject(includeHigherAlphaRatioCtl)
        literal438 = __BuildControl__control438()
        parser.AddParsedSubObject(literal438)
        includeAmbiguousCharsCtl = __BuildControlIncludeAmbiguousChars()
        parser.AddParsedSubObject(includeAmbiguousCharsCtl)
        literal439 = __BuildControl__control439()
        parser.AddParsedSubObject(literal439)
        includeSpecialCharsCtl = __BuildControlIncludeSpecialChars()
        parser.AddParsedSubObject(includeSpecialCharsCtl)
        literal440 = __BuildControl__control440()
        parser.AddParsedSubObject(literal440)
        specialCharsCtl = __BuildControlSpecialChars()
        parser.AddParsedSubObject(specialCharsCtl)
        literal441 = __BuildControl__control441()
        parser.AddParsedSubObject(literal441)
        includeBracketsCtl = __BuildControlIncludeBrackets()
        parser.AddParsedSubObject(includeBracketsCtl)
        literal442 = __BuildControl__control442()
        parser.AddParsedSubObject(literal442)
        bracketCharsCtl = __BuildControlBracketChars()
        parser.AddParsedSubObject(bracketCharsCtl)
        literal443 = __BuildControl__control443()
        parser.AddParsedSubObject(literal443)
        numberOfWordsCtl = __BuildControlPG_NumberOfWords()
        parser.AddParsedSubObject(numberOfWordsCtl)
        literal444 = __BuildControl__control444()
        parser.AddParsedSubObject(literal444)
        maximumWordLengthCtl = __BuildControlPG_MaximumWordLength()
        parser.AddParsedSubObject(maximumWordLengthCtl)
        literal445 = __BuildControl__control445()
        parser.AddParsedSubObject(literal445)
        prefixAppendWordsCtl = __BuildControlPG_PrefixAppendWords()
        parser.AddParsedSubObject(prefixAppendWordsCtl)
        literal446 = __BuildControl__control446()
        parser.AddParsedSubObject(literal446)
        separateWordsWithCtl = __BuildControlPG_SeparateWordsWith()
        parser.AddParsedSubObject(separateWordsWithCtl)
        literal447 = __BuildControl__control447()
        parser.AddParsedSubObject(literal447)
        graphTypeCtl = __BuildControlgraphType()
        parser.AddParsedSubObject(graphTypeCtl)
        literal448 = __BuildControl__control448()
        parser.AddParsedSubObject(literal448)
        graphStackedCtl = __BuildControlgraphStacked()
        parser.AddParsedSubObject(graphStackedCtl)
        literal449 = __BuildControl__control449()
        parser.AddParsedSubObject(literal449)
        graphStyleCtl = __BuildControlgraphStyle()
        parser.AddParsedSubObject(graphStyleCtl)
        literal450 = __BuildControl__control450()
        parser.AddParsedSubObject(literal450)
        theValueCtl = __BuildControlTheValue()
        parser.AddParsedSubObject(theValueCtl)
        literal451 = __BuildControl__control451()
        parser.AddParsedSubObject(literal451)
        objectIdCtl = __BuildControlObjectID()
        parser.AddParsedSubObject(objectIdCtl)
        literal452 = __BuildControl__control452()
        parser.AddParsedSubObject(literal452)
        objectValueCtl = __BuildControlObjectValue()
        parser.AddParsedSubObject(objectValueCtl)
        literal453 = __BuildControl__control453()
        parser.AddParsedSubObject(literal453)
        passwordIdCtl = __BuildControlPasswordID()
        parser.AddParsedSubObject(passwordIdCtl)
        literal454 = __BuildControl__control454()
        parser.AddParsedSubObject(literal454)
        getValueButtonCtl = __BuildControlGetValueButton()
        parser.AddParsedSubObject(getValueButtonCtl)
        literal455 = __BuildControl__control455()
        parser.AddParsedSubObject(literal455)
        oneTimeAccessButtonCtl = __BuildControlOneTimeAccessButton()
        parser.AddParsedSubObject(oneTimeAccessButtonCtl)
        literal456 = __BuildControl__control456()
        parser.AddParsedSubObject(literal456)
        hiddenPasswordFieldCtl = __BuildControlhiddenPasswordField()
        parser.AddParsedSubObject(hiddenPasswordFieldCtl)
        literal457 = __BuildControl__control457()
        parser.AddParsedSubObject(literal457)
        passwordViewedLinkCtl = __BuildControlPasswordViewedLink()
        parser.AddParsedSubObject(passwordViewedLinkCtl)
        literal458 = __BuildControl__control458()
        parser.AddParsedSubObject(literal458)
        addAuditLinkCtl = __BuildControlAddAuditLink()
        parser.AddParsedSubObject(addAuditLinkCtl)
        literal459 = __BuildControl__control459()
        parser.AddParsedSubObject(literal459)
        popUpMessageCtl = __BuildControlPopUpMessage()
        parser.AddParsedSubObject(popUpMessageCtl)
        literal460 = __BuildControl__control460()
        parser.AddParsedSubObject(literal460)
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 29557
        traceData(3) = 77635
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control461() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "    ")
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 107192
        traceData(3) = 6
        traceData(4) = True
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        Dim ctrl As System.Web.UI.HtmlControls.HtmlForm = New System.Web.UI.HtmlControls.HtmlForm()
        form1 = ctrl
        ctrl.ID = "form1"
        Dim literal11 As System.Web.UI.LiteralControl = __BuildControl__control11()
        Dim outerPageContainerCtl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim literal461 As System.Web.UI.LiteralControl
        Dim timer1Ctl As System.Web.UI.Timer
        Dim literal12 As System.Web.UI.LiteralControl
        Dim radScriptManager1Ctl As Telerik.Web.UI.RadScriptManager
        Dim literal13 As System.Web.UI.LiteralControl
        Dim radFilter1Ctl As Telerik.Web.UI.RadFilter
        Dim literal14 As System.Web.UI.LiteralControl
        Dim radAjaxManager1Ctl As Telerik.Web.UI.RadAjaxManager
        Dim literal85 As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal11)
        timer1Ctl = __BuildControlTimer1()
        parser.AddParsedSubObject(timer1Ctl)
        literal12 = __BuildControl__control12()
        parser.AddParsedSubObject(literal12)
        radScriptManager1Ctl = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(radScriptManager1Ctl)
        literal13 = __BuildControl__control13()
        parser.AddParsedSubObject(literal13)
        radFilter1Ctl = __BuildControlRadFilter1()
        parser.AddParsedSubObject(radFilter1Ctl)
        literal14 = __BuildControl__control14()
        parser.AddParsedSubObject(literal14)
        radAjaxManager1Ctl = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(radAjaxManager1Ctl)
        literal85 = __BuildControl__control85()
        parser.AddParsedSubObject(literal85)
        outerPageContainerCtl = __BuildControlouterPageContainer()
        parser.AddParsedSubObject(outerPageContainerCtl)
        literal461 = __BuildControl__control461()
        parser.AddParsedSubObject(literal461)
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 23226
        traceData(3) = 83979
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control462() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
        Dim thisPage As passwords_shared_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 107205
        traceData(3) = 18
        traceData(4) = True
        thisPage.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_default_aspx)
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim literal2 As System.Web.UI.LiteralControl = __BuildControl__control2()
        Dim head1Ctl As System.Web.UI.HtmlControls.HtmlHead
        Dim literal10 As System.Web.UI.LiteralControl
        Dim form1Ctl As System.Web.UI.HtmlControls.HtmlForm
        Dim literal462 As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal2)
        head1Ctl = __BuildControlHead1()
        parser.AddParsedSubObject(head1Ctl)
        literal10 = __BuildControl__control10()
        parser.AddParsedSubObject(literal10)
        form1Ctl = __BuildControlform1()
        parser.AddParsedSubObject(form1Ctl)
        literal462 = __BuildControl__control462()
        parser.AddParsedSubObject(literal462)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        ValidateRequestMode = System.Web.UI.ValidateRequestMode.Disabled
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 236450860
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
