' Builds the full control tree for the shared password view page by adding controls, in document
' order, to the page and to its form. FrameworkInitialize sets up the string resource, then calls
' __BuildControlTree. That method appends leading markup, the head, the form and the closing
' markup. __BuildControlform1 fills the form: Telerik script and Ajax managers, the MainPanel, a
' long run of checkboxes and text boxes, hidden inputs, an audit link button and a popup element,
' each separated by literal markup. Each builder creates one control, records trace data for it
' and returns it to its caller, and the order of the AddParsedSubObject calls is the order in
' which the controls render.
Namespace ASP

Partial Public Class passwords_shared_viewpassword_aspx
    Inherits Global.passwords_shared_viewpassword
    
    ''' <summary>
    ''' Creates the page's server form and fills it with its child controls. Each child comes from
    ''' its own builder method and is added to the form as soon as it returns, so the sequence of
    ''' calls below is the order of the form's Controls collection and of the rendered HTML. The
    ''' form is finished before it is returned, so __BuildControlTree receives a fully populated
    ''' form.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlForm
        __ctrl = New System.Web.UI.HtmlControls.HtmlForm()
        ' The form is stored in the page's form1 field before any children are added, so page code
        ' that uses form1 works with this same instance.
        Me.form1 = __ctrl
        __ctrl.ID = "form1"
        ' AddParsedSubObject on a control appends the given child to that control's Controls
        ' collection. Casting the form to IParserAccessor once lets every child below be added
        ' through the same reference.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        ' The literal builder is called inline here instead of through a local variable; the child
        ' is still added first, ahead of the script manager.
        __parser.AddParsedSubObject(Me.__BuildControl__control9)
        Dim __ctrl1 As Telerik.Web.UI.RadScriptManager
        ' The RadScriptManager is added before the RadAjaxManager and the RadAjaxPanel. Telerik's
        ' Ajax controls expect a script manager to appear on the page before them.
        __ctrl1 = Me.__BuildControlRadScriptManager1()
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control10()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.RadAjaxManager
        __ctrl3 = Me.__BuildControlRadAjaxManager1()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control67()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Telerik.Web.UI.RadAjaxPanel
        ' MainPanel is a RadAjaxPanel whose own contents come from its builder. The checkboxes and
        ' text boxes added after it are children of the form, not of the panel.
        __ctrl5 = Me.__BuildControlMainPanel()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As System.Web.UI.LiteralControl
        __ctrl6 = Me.__BuildControl__control281()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl8 As System.Web.UI.WebControls.CheckBox
        ' This run of checkboxes and text boxes, down to PG_SeparateWordsWith, sits directly on
        ' the form with a literal between each pair of controls. To move one control in the
        ' output, move its build call together with the literal calls around it.
        __ctrl8 = Me.__BuildControlPG_IncludeAlphaSpecial()
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control282()
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl12 As System.Web.UI.WebControls.CheckBox
        __ctrl12 = Me.__BuildControlPG_IncludeWordPhrases()
        __parser.AddParsedSubObject(__ctrl12)
        Dim __ctrl17 As System.Web.UI.LiteralControl
        __ctrl17 = Me.__BuildControl__control283()
        __parser.AddParsedSubObject(__ctrl17)
        Dim __ctrl20 As System.Web.UI.WebControls.TextBox
        __ctrl20 = Me.__BuildControlMinLength()
        __parser.AddParsedSubObject(__ctrl20)
        Dim __ctrl21 As System.Web.UI.LiteralControl
        __ctrl21 = Me.__BuildControl__control284()
        __parser.AddParsedSubObject(__ctrl21)
        Dim __ctrl22 As System.Web.UI.WebControls.TextBox
        __ctrl22 = Me.__BuildControlMaxLength()
        __parser.AddParsedSubObject(__ctrl22)
        Dim __ctrl23 As System.Web.UI.LiteralControl
        __ctrl23 = Me.__BuildControl__control285()
        __parser.AddParsedSubObject(__ctrl23)
        Dim __ctrl24 As System.Web.UI.WebControls.CheckBox
        __ctrl24 = Me.__BuildControlLowerCaseChars()
        __parser.AddParsedSubObject(__ctrl24)
        Dim __ctrl25 As System.Web.UI.LiteralControl
        __ctrl25 = Me.__BuildControl__control286()
        __parser.AddParsedSubObject(__ctrl25)
        Dim __ctrl26 As System.Web.UI.WebControls.CheckBox
        __ctrl26 = Me.__BuildControlUpperCaseChars()
        __parser.AddParsedSubObject(__ctrl26)
        Dim __ctrl27 As System.Web.UI.LiteralControl
        __ctrl27 = Me.__BuildControl__control287()
        __parser.AddParsedSubObject(__ctrl27)
        Dim __ctrl28 As System.Web.UI.WebControls.CheckBox
        __ctrl28 = Me.__BuildControlNumberChars()
        __parser.AddParsedSubObject(__ctrl28)
        Dim __ctrl29 As System.Web.UI.LiteralControl
        __ctrl29 = Me.__BuildControl__control288()
        __parser.AddParsedSubObject(__ctrl29)
        Dim __ctrl30 As System.Web.UI.WebControls.CheckBox
        __ctrl30 = Me.__BuildControlIncludeHigherAlphaRatio()
        __parser.AddParsedSubObject(__ctrl30)
        Dim __ctrl31 As System.Web.UI.LiteralControl
        __ctrl31 = Me.__BuildControl__control289()
        __parser.AddParsedSubObject(__ctrl31)
        Dim __ctrl38 As System.Web.UI.WebControls.CheckBox
        __ctrl38 = Me.__BuildControlIncludeAmbiguousChars()
        __parser.AddParsedSubObject(__ctrl38)
        Dim __ctrl39 As System.Web.UI.LiteralControl
        __ctrl39 = Me.__BuildControl__control290()
        __parser.AddParsedSubObject(__ctrl39)
        Dim __ctrl40 As System.Web.UI.WebControls.CheckBox
        __ctrl40 = Me.__BuildControlIncludeSpecialChars()
        __parser.AddParsedSubObject(__ctrl40)
        Dim __ctrl41 As System.Web.UI.LiteralControl
        __ctrl41 = Me.__BuildControl__control291()
        __parser.AddParsedSubObject(__ctrl41)
        Dim __ctrl42 As System.Web.UI.WebControls.TextBox
        __ctrl42 = Me.__BuildControlSpecialChars()
        __parser.AddParsedSubObject(__ctrl42)
        Dim __ctrl43 As System.Web.UI.LiteralControl
        __ctrl43 = Me.__BuildControl__control292()
        __parser.AddParsedSubObject(__ctrl43)
        Dim __ctrl45 As System.Web.UI.WebControls.CheckBox
        __ctrl45 = Me.__BuildControlIncludeBrackets()
        __parser.AddParsedSubObject(__ctrl45)
        Dim __ctrl46 As System.Web.UI.LiteralControl
        __ctrl46 = Me.__BuildControl__control293()
        __parser.AddParsedSubObject(__ctrl46)
        Dim __ctrl47 As System.Web.UI.WebControls.TextBox
        __ctrl47 = Me.__BuildControlBracketChars()
        __parser.AddParsedSubObject(__ctrl47)
        Dim __ctrl48 As System.Web.UI.LiteralControl
        __ctrl48 = Me.__BuildControl__control294()
        __parser.AddParsedSubObject(__ctrl48)
        Dim __ctrl49 As System.Web.UI.WebControls.TextBox
        __ctrl49 = Me.__BuildControlPG_NumberOfWords()
        __parser.AddParsedSubObject(__ctrl49)
        Dim __ctrl50 As System.Web.UI.LiteralControl
        __ctrl50 = Me.__BuildControl__control295()
        __parser.AddParsedSubObject(__ctrl50)
        Dim __ctrl51 As System.Web.UI.WebControls.TextBox
        __ctrl51 = Me.__BuildControlPG_MaximumWordLength()
        __parser.AddParsedSubObject(__ctrl51)
        Dim __ctrl52 As System.Web.UI.LiteralControl
        __ctrl52 = Me.__BuildControl__control296()
        __parser.AddParsedSubObject(__ctrl52)
        Dim __ctrl53 As System.Web.UI.WebControls.TextBox
        __ctrl53 = Me.__BuildControlPG_PrefixAppendWords()
        __parser.AddParsedSubObject(__ctrl53)
        Dim __ctrl54 As System.Web.UI.LiteralControl
        __ctrl54 = Me.__BuildControl__control297()
        __parser.AddParsedSubObject(__ctrl54)
        Dim __ctrl57 As System.Web.UI.WebControls.TextBox
        __ctrl57 = Me.__BuildControlPG_SeparateWordsWith()
        __parser.AddParsedSubObject(__ctrl57)
        Dim __ctrl58 As System.Web.UI.LiteralControl
        __ctrl58 = Me.__BuildControl__control298()
        __parser.AddParsedSubObject(__ctrl58)
        Dim __ctrl59 As System.Web.UI.WebControls.TextBox
        ' OriginalPassword, the ten OriginalGenericFieldNPassword boxes and OriginalUsername
        ' follow the same pattern of one text box, then one literal. Field numbering runs 1
        ' through 10 in call order.
        __ctrl59 = Me.__BuildControlOriginalPassword()
        __parser.AddParsedSubObject(__ctrl59)
        Dim __ctrl60 As System.Web.UI.LiteralControl
        __ctrl60 = Me.__BuildControl__control299()
        __parser.AddParsedSubObject(__ctrl60)
        Dim __ctrl61 As System.Web.UI.WebControls.TextBox
        __ctrl61 = Me.__BuildControlOriginalGenericField1Password()
        __parser.AddParsedSubObject(__ctrl61)
        Dim __ctrl62 As System.Web.UI.LiteralControl
        __ctrl62 = Me.__BuildControl__control300()
        __parser.AddParsedSubObject(__ctrl62)
        Dim __ctrl63 As System.Web.UI.WebControls.TextBox
        __ctrl63 = Me.__BuildControlOriginalGenericField2Password()
        __parser.AddParsedSubObject(__ctrl63)
        Dim __ctrl64 As System.Web.UI.LiteralControl
        __ctrl64 = Me.__BuildControl__control301()
        __parser.AddParsedSubObject(__ctrl64)
        Dim __ctrl65 As System.Web.UI.WebControls.TextBox
        __ctrl65 = Me.__BuildControlOriginalGenericField3Password()
        __parser.AddParsedSubObject(__ctrl65)
        Dim __ctrl66 As System.Web.UI.LiteralControl
        __ctrl66 = Me.__BuildControl__control302()
        __parser.AddParsedSubObject(__ctrl66)
        Dim __ctrl68 As System.Web.UI.WebControls.TextBox
        __ctrl68 = Me.__BuildControlOriginalGenericField4Password()
        __parser.AddParsedSubObject(__ctrl68)
        Dim __ctrl69 As System.Web.UI.LiteralControl
        __ctrl69 = Me.__BuildControl__control303()
        __parser.AddParsedSubObject(__ctrl69)
        Dim __ctrl70 As System.Web.UI.WebControls.TextBox
        __ctrl70 = Me.__BuildControlOriginalGenericField5Password()
        __parser.AddParsedSubObject(__ctrl70)
        Dim __ctrl71 As System.Web.UI.LiteralControl
        __ctrl71 = Me.__BuildControl__control304()
        __parser.AddParsedSubObject(__ctrl71)
        Dim __ctrl72 As System.Web.UI.WebControls.TextBox
        __ctrl72 = Me.__BuildControlOriginalGenericField6Password()
        __parser.AddParsedSubObject(__ctrl72)
        Dim __ctrl73 As System.Web.UI.LiteralControl
        __ctrl73 = Me.__BuildControl__control305()
        __parser.AddParsedSubObject(__ctrl73)
        Dim __ctrl74 As System.Web.UI.WebControls.TextBox
        __ctrl74 = Me.__BuildControlOriginalGenericField7Password()
        __parser.AddParsedSubObject(__ctrl74)
        Dim __ctrl75 As System.Web.UI.LiteralControl
        __ctrl75 = Me.__BuildControl__control306()
        __parser.AddParsedSubObject(__ctrl75)
        Dim __ctrl76 As System.Web.UI.WebControls.TextBox
        __ctrl76 = Me.__BuildControlOriginalGenericField8Password()
        __parser.AddParsedSubObject(__ctrl76)
        Dim __ctrl77 As System.Web.UI.LiteralControl
        __ctrl77 = Me.__BuildControl__control307()
        __parser.AddParsedSubObject(__ctrl77)
        Dim __ctrl78 As System.Web.UI.WebControls.TextBox
        __ctrl78 = Me.__BuildControlOriginalGenericField9Password()
        __parser.AddParsedSubObject(__ctrl78)
        Dim __ctrl79 As System.Web.UI.LiteralControl
        __ctrl79 = Me.__BuildControl__control308()
        __parser.AddParsedSubObject(__ctrl79)
        Dim __ctrl80 As System.Web.UI.WebControls.TextBox
        __ctrl80 = Me.__BuildControlOriginalGenericField10Password()
        __parser.AddParsedSubObject(__ctrl80)
        Dim __ctrl81 As System.Web.UI.LiteralControl
        __ctrl81 = Me.__BuildControl__control309()
        __parser.AddParsedSubObject(__ctrl81)
        Dim __ctrl82 As System.Web.UI.WebControls.TextBox
        __ctrl82 = Me.__BuildControlOriginalUsername()
        __parser.AddParsedSubObject(__ctrl82)
        Dim __ctrl83 As System.Web.UI.LiteralControl
        __ctrl83 = Me.__BuildControl__control310()
        __parser.AddParsedSubObject(__ctrl83)
        Dim __ctrl84 As System.Web.UI.WebControls.TextBox
        ' BadPasswords, BadPasswordFound and the three …Visible text boxes are ordinary TextBox
        ' controls. They post their Text back with the form like the other inputs.
        __ctrl84 = Me.__BuildControlBadPasswords()
        __parser.AddParsedSubObject(__ctrl84)
        Dim __ctrl85 As System.Web.UI.LiteralControl
        __ctrl85 = Me.__BuildControl__control311()
        __parser.AddParsedSubObject(__ctrl85)
        Dim __ctrl86 As System.Web.UI.WebControls.TextBox
        __ctrl86 = Me.__BuildControlBadPasswordFound()
        __parser.AddParsedSubObject(__ctrl86)
        Dim __ctrl87 As System.Web.UI.LiteralControl
        __ctrl87 = Me.__BuildControl__control312()
        __parser.AddParsedSubObject(__ctrl87)
        Dim __ctrl88 As System.Web.UI.WebControls.TextBox
        __ctrl88 = Me.__BuildControlPasswordVisible()
        __parser.AddParsedSubObject(__ctrl88)
        Dim __ctrl89 As System.Web.UI.LiteralControl
        __ctrl89 = Me.__BuildControl__control313()
        __parser.AddParsedSubObject(__ctrl89)
        Dim __ctrl90 As System.Web.UI.WebControls.TextBox
        __ctrl90 = Me.__BuildControlUsernameVisible()
        __parser.AddParsedSubObject(__ctrl90)
        Dim __ctrl91 As System.Web.UI.LiteralControl
        __ctrl91 = Me.__BuildControl__control314()
        __parser.AddParsedSubObject(__ctrl91)
        Dim __ctrl92 As System.Web.UI.WebControls.TextBox
        __ctrl92 = Me.__BuildControlPasswordStrengthVisible()
        __parser.AddParsedSubObject(__ctrl92)
        Dim __ctrl93 As System.Web.UI.LiteralControl
        __ctrl93 = Me.__BuildControl__control315()
        __parser.AddParsedSubObject(__ctrl93)
        Dim __ctrl94 As System.Web.UI.WebControls.CheckBox
        ' The ten GenericFieldN_Visible checkboxes are added in field order 1 to 10. The local
        ' variable numbers jump, for example from __ctrl95 to __ctrl107. Render order comes only
        ' from the order of the calls, never from those numbers.
        __ctrl94 = Me.__BuildControlGenericField1_Visible()
        __parser.AddParsedSubObject(__ctrl94)
        Dim __ctrl95 As System.Web.UI.LiteralControl
        __ctrl95 = Me.__BuildControl__control316()
        __parser.AddParsedSubObject(__ctrl95)
        Dim __ctrl107 As System.Web.UI.WebControls.CheckBox
        __ctrl107 = Me.__BuildControlGenericField2_Visible()
        __parser.AddParsedSubObject(__ctrl107)
        Dim __ctrl108 As System.Web.UI.LiteralControl
        __ctrl108 = Me.__BuildControl__control317()
        __parser.AddParsedSubObject(__ctrl108)
        Dim __ctrl109 As System.Web.UI.WebControls.CheckBox
        __ctrl109 = Me.__BuildControlGenericField3_Visible()
        __parser.AddParsedSubObject(__ctrl109)
        Dim __ctrl110 As System.Web.UI.LiteralControl
        __ctrl110 = Me.__BuildControl__control318()
        __parser.AddParsedSubObject(__ctrl110)
        Dim __ctrl111 As System.Web.UI.WebControls.CheckBox
        __ctrl111 = Me.__BuildControlGenericField4_Visible()
        __parser.AddParsedSubObject(__ctrl111)
        Dim __ctrl112 As System.Web.UI.LiteralControl
        __ctrl112 = Me.__BuildControl__control319()
        __parser.AddParsedSubObject(__ctrl112)
        Dim __ctrl113 As System.Web.UI.WebControls.CheckBox
        __ctrl113 = Me.__BuildControlGenericField5_Visible()
        __parser.AddParsedSubObject(__ctrl113)
        Dim __ctrl114 As System.Web.UI.LiteralControl
        __ctrl114 = Me.__BuildControl__control320()
        __parser.AddParsedSubObject(__ctrl114)
        Dim __ctrl115 As System.Web.UI.WebControls.CheckBox
        __ctrl115 = Me.__BuildControlGenericField6_Visible()
        __parser.AddParsedSubObject(__ctrl115)
        Dim __ctrl116 As System.Web.UI.LiteralControl
        __ctrl116 = Me.__BuildControl__control321()
        __parser.AddParsedSubObject(__ctrl116)
        Dim __ctrl117 As System.Web.UI.WebControls.CheckBox
        __ctrl117 = Me.__BuildControlGenericField7_Visible()
        __parser.AddParsedSubObject(__ctrl117)
        Dim __ctrl118 As System.Web.UI.LiteralControl
        __ctrl118 = Me.__BuildControl__control322()
        __parser.AddParsedSubObject(__ctrl118)
        Dim __ctrl119 As System.Web.UI.WebControls.CheckBox
        __ctrl119 = Me.__BuildControlGenericField8_Visible()
        __parser.AddParsedSubObject(__ctrl119)
        Dim __ctrl120 As System.Web.UI.LiteralControl
        __ctrl120 = Me.__BuildControl__control323()
        __parser.AddParsedSubObject(__ctrl120)
        Dim __ctrl121 As System.Web.UI.WebControls.CheckBox
        __ctrl121 = Me.__BuildControlGenericField9_Visible()
        __parser.AddParsedSubObject(__ctrl121)
        Dim __ctrl122 As System.Web.UI.LiteralControl
        __ctrl122 = Me.__BuildControl__control324()
        __parser.AddParsedSubObject(__ctrl122)
        Dim __ctrl123 As System.Web.UI.WebControls.CheckBox
        __ctrl123 = Me.__BuildControlGenericField10_Visible()
        __parser.AddParsedSubObject(__ctrl123)
        Dim __ctrl124 As System.Web.UI.LiteralControl
        __ctrl124 = Me.__BuildControl__control325()
        __parser.AddParsedSubObject(__ctrl124)
        Dim __ctrl125 As System.Web.UI.WebControls.TextBox
        ' The ten GenericFieldNFieldType text boxes follow, again in field order 1 to 10, each
        ' followed by its literal.
        __ctrl125 = Me.__BuildControlGenericField1FieldType()
        __parser.AddParsedSubObject(__ctrl125)
        Dim __ctrl126 As System.Web.UI.LiteralControl
        __ctrl126 = Me.__BuildControl__control326()
        __parser.AddParsedSubObject(__ctrl126)
        Dim __ctrl127 As System.Web.UI.WebControls.TextBox
        __ctrl127 = Me.__BuildControlGenericField2FieldType()
        __parser.AddParsedSubObject(__ctrl127)
        Dim __ctrl128 As System.Web.UI.LiteralControl
        __ctrl128 = Me.__BuildControl__control327()
        __parser.AddParsedSubObject(__ctrl128)
        ' Low local names such as __ctrl7, __ctrl10 and __ctrl11 reappear here, well after
        ' __ctrl128. They are only variable names and have no effect on position.
        Dim __ctrl7 As System.Web.UI.WebControls.TextBox
        __ctrl7 = Me.__BuildControlGenericField3FieldType()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl10 As System.Web.UI.LiteralControl
        __ctrl10 = Me.__BuildControl__control328()
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As System.Web.UI.WebControls.TextBox
        __ctrl11 = Me.__BuildControlGenericField4FieldType()
        __parser.AddParsedSubObject(__ctrl11)
        Dim __ctrl13 As System.Web.UI.LiteralControl
        __ctrl13 = Me.__BuildControl__control329()
        __parser.AddParsedSubObject(__ctrl13)
        Dim __ctrl14 As System.Web.UI.WebControls.TextBox
        __ctrl14 = Me.__BuildControlGenericField5FieldType()
        __parser.AddParsedSubObject(__ctrl14)
        Dim __ctrl15 As System.Web.UI.LiteralControl
        __ctrl15 = Me.__BuildControl__control330()
        __parser.AddParsedSubObject(__ctrl15)
        Dim __ctrl16 As System.Web.UI.WebControls.TextBox
        __ctrl16 = Me.__BuildControlGenericField6FieldType()
        __parser.AddParsedSubObject(__ctrl16)
        Dim __ctrl18 As System.Web.UI.LiteralControl
        __ctrl18 = Me.__BuildControl__control331()
        __parser.AddParsedSubObject(__ctrl18)
        Dim __ctrl19 As System.Web.UI.WebControls.TextBox
        __ctrl19 = Me.__BuildControlGenericField7FieldType()
        __parser.AddParsedSubObject(__ctrl19)
        Dim __ctrl32 As System.Web.UI.LiteralControl
        __ctrl32 = Me.__BuildControl__control332()
        __parser.AddParsedSubObject(__ctrl32)
        Dim __ctrl33 As System.Web.UI.WebControls.TextBox
        __ctrl33 = Me.__BuildControlGenericField8FieldType()
        __parser.AddParsedSubObject(__ctrl33)
        Dim __ctrl34 As System.Web.UI.LiteralControl
        __ctrl34 = Me.__BuildControl__control333()
        __parser.AddParsedSubObject(__ctrl34)
        Dim __ctrl35 As System.Web.UI.WebControls.TextBox
        __ctrl35 = Me.__BuildControlGenericField9FieldType()
        __parser.AddParsedSubObject(__ctrl35)
        Dim __ctrl36 As System.Web.UI.LiteralControl
        __ctrl36 = Me.__BuildControl__control334()
        __parser.AddParsedSubObject(__ctrl36)
        Dim __ctrl37 As System.Web.UI.WebControls.TextBox
        __ctrl37 = Me.__BuildControlGenericField10FieldType()
        __parser.AddParsedSubObject(__ctrl37)
        Dim __ctrl96 As System.Web.UI.LiteralControl
        __ctrl96 = Me.__BuildControl__control335()
        __parser.AddParsedSubObject(__ctrl96)
        Dim __ctrl97 As System.Web.UI.HtmlControls.HtmlInputHidden
        ' hiddenPasswordField, hidingClass and DomainorHostField are HtmlInputHidden controls.
        ' Their values travel with each postback of the form, and none of them is displayed.
        __ctrl97 = Me.__BuildControlhiddenPasswordField()
        __parser.AddParsedSubObject(__ctrl97)
        Dim __ctrl98 As System.Web.UI.LiteralControl
        __ctrl98 = Me.__BuildControl__control336()
        __parser.AddParsedSubObject(__ctrl98)
        Dim __ctrl99 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl99 = Me.__BuildControlhidingClass()
        __parser.AddParsedSubObject(__ctrl99)
        Dim __ctrl100 As System.Web.UI.LiteralControl
        __ctrl100 = Me.__BuildControl__control337()
        __parser.AddParsedSubObject(__ctrl100)
        Dim __ctrl101 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl101 = Me.__BuildControlDomainorHostField()
        __parser.AddParsedSubObject(__ctrl101)
        Dim __ctrl102 As System.Web.UI.LiteralControl
        __ctrl102 = Me.__BuildControl__control338()
        __parser.AddParsedSubObject(__ctrl102)
        Dim __ctrl103 As System.Web.UI.WebControls.LinkButton
        ' AddAuditLink is a LinkButton, so clicking it posts the form back. All inputs above it
        ' are submitted together with that postback.
        __ctrl103 = Me.__BuildControlAddAuditLink()
        __parser.AddParsedSubObject(__ctrl103)
        Dim __ctrl104 As System.Web.UI.LiteralControl
        __ctrl104 = Me.__BuildControl__control339()
        __parser.AddParsedSubObject(__ctrl104)
        Dim __ctrl105 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' PopUpMessage is an HtmlGenericControl added after every input. It renders last inside
        ' the form, followed only by the closing literal from __BuildControl__control340.
        __ctrl105 = Me.__BuildControlPopUpMessage()
        __parser.AddParsedSubObject(__ctrl105)
        Dim __ctrl106 As System.Web.UI.LiteralControl
        __ctrl106 = Me.__BuildControl__control340()
        __parser.AddParsedSubObject(__ctrl106)
        ' Trace data is recorded only after every child has been added. The array holds the
        ' finished form, Nothing, two fixed numeric values and False. The literal builder below
        ' passes True in that last slot.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, &H6507, &HAA99, False})
        ' The caller adds the returned form to the page itself; this method attaches it only to
        ' the form1 field.
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Produces the closing body and html tags as one LiteralControl. __BuildControlTree adds it
    ''' after the form, so it is the last thing the page renders.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control341() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' vbCrLf puts a line break before each closing tag, so the emitted markup keeps its line
        ' structure.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
        ' As with other literal controls, trace data is recorded with True in the last slot of the
        ' array before the control is returned.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, &H10FA0, &H12, True})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Assembles the page's top-level children in order: leading literal, head, a literal, the form
    ''' and the closing literal. View state encryption and culture are set before any child is
    ''' built, so every child is created under those settings.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_viewpassword_aspx)
        ' Always makes ASP.NET encrypt this page's view state on every request, whether or not any
        ' control asks for it. That covers the values the text boxes and checkboxes keep in view
        ' state.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        ' InitializeCulture runs before any control is constructed. Anything set there is already
        ' in effect while the builders below create their controls.
        Me.InitializeCulture()
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control2()
        ' The page itself is cast to IParserAccessor, so the controls below become top-level
        ' children of the page rather than of the form.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlHead
        ' The head control is added before the form, which matches the order of head and body in
        ' the rendered document.
        __ctrl2 = Me.__BuildControlHead1()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl16 As System.Web.UI.LiteralControl
        __ctrl16 = Me.__BuildControl__control8()
        __parser.AddParsedSubObject(__ctrl16)
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlForm
        ' __BuildControlform1 returns a fully populated form. Adding it here attaches the whole
        ' subtree to the page in a single call.
        __ctrl3 = Me.__BuildControlform1()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.LiteralControl
        ' The closing literal must be added after the form. Adding it earlier would emit the
        ' closing body and html tags ahead of the form's markup.
        __ctrl4 = Me.__BuildControl__control341()
        __parser.AddParsedSubObject(__ctrl4)
    End Sub
    
    ''' <summary>
    ''' Runs when ASP.NET initializes the page. The order matters. The base setup runs first. Next,
    ''' the shared string resource is registered at offset 0, and only then is the control tree
    ''' built. File dependencies and the request validation mode are set after the tree exists.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub FrameworkInitialize()
        ' The base FrameworkInitialize runs before anything here, so the page's own setup is
        ' complete before the tree is built.
        MyBase.FrameworkInitialize()
        ' The string resource is registered before __BuildControlTree, so it is already in place
        ' when the control builders run.
        Me.SetStringResourcePointer(Global.ASP.passwords_shared_viewpassword_aspx.__stringResource, 0)
        Me.__BuildControlTree(Me)
        ' Registers the page's file dependencies with ASP.NET, so that changes to those files can
        ' be detected for this page type.
        Me.AddWrappedFileDependencies(Global.ASP.passwords_shared_viewpassword_aspx.__fileDependencies)
        ' Request validation is switched off for this page. It is set after the tree is built, as
        ' the final step of initialization.
        Me.ValidateRequestMode = System.Web.UI.ValidateRequestMode.Disabled
    End Sub
    
    ''' <summary>
    ''' Returns a fixed value that ASP.NET uses as the hash code for this page type. The same value
    ''' comes back on every call and for every instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function GetTypeHashCode() As Integer
        Return -32128021
    End Function
    
    ''' <summary>
    ''' ProcessRequest only delegates to the base class, which runs the normal page life cycle for
    ''' each request.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace

Namespace __ASP

''' <summary>
''' A factory that creates instances of the page class. Its only public member is a Shared method,
''' and the private constructor keeps the class itself from being instantiated.
''' </summary>
Friend Class FastObjectFactory_app_web_viewpassword_aspx_408d15b8
    
    ''' <summary>
    ''' Private, so the factory can't be created with New. It is used only through its Shared
    ''' method.
    ''' </summary>
    Private Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Returns a new page instance on every call, typed as Object, so callers must cast it before
    ''' using page members. No instance is cached or reused between calls.
    ''' </summary>
    Public Shared Function Create_ASP_passwords_shared_viewpassword_aspx() As Object
        Dim o As Object = New ASP.passwords_shared_viewpassword_aspx()
        Return o
    End Function
End Class
End Namespace
