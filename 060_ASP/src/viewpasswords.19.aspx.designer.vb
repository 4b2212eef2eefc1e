Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    '''<summary>
    '''__BuildControlouterPageContainer 
    '''</summary>
    Private Function __BuildControlouterPageContainer() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Me.outerPageContainer = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl = Me.outerPageContainer
        __ctrl.ID = "outerPageContainer"
        __ctrl.Attributes("class") = "outerPageContainer"
        __ctrl.Attributes("style") = "width: 100%; height: 100%;"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control124
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadAjaxPanel
        __ctrl2 = Me.__BuildControlMainPanel
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control550
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.WebControls.CheckBox
        __ctrl4 = Me.__BuildControlUserName_Visible
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control551
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As System.Web.UI.WebControls.CheckBox
        __ctrl6 = Me.__BuildControlDescription_Visible
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control552
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As System.Web.UI.WebControls.CheckBox
        __ctrl8 = Me.__BuildControlGenericField1_Visible
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control553
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As System.Web.UI.WebControls.CheckBox
        __ctrl10 = Me.__BuildControlGenericField2_Visible
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control554
        __parser.AddParsedSubObject(__ctrl11)
        Dim __ctrl12 As System.Web.UI.WebControls.CheckBox
        __ctrl12 = Me.__BuildControlGenericField3_Visible
        __parser.AddParsedSubObject(__ctrl12)
        Dim __ctrl13 As System.Web.UI.LiteralControl
        __ctrl13 = Me.__BuildControl__control555
        __parser.AddParsedSubObject(__ctrl13)
        Dim __ctrl14 As System.Web.UI.WebControls.CheckBox
        __ctrl14 = Me.__BuildControlGenericField4_Visible
        __parser.AddParsedSubObject(__ctrl14)
        Dim __ctrl15 As System.Web.UI.LiteralControl
        __ctrl15 = Me.__BuildControl__control556
        __parser.AddParsedSubObject(__ctrl15)
        Dim __ctrl16 As System.Web.UI.WebControls.CheckBox
        __ctrl16 = Me.__BuildControlGenericField5_Visible
        __parser.AddParsedSubObject(__ctrl16)
        Dim __ctrl17 As System.Web.UI.LiteralControl
        __ctrl17 = Me.__BuildControl__control557
        __parser.AddParsedSubObject(__ctrl17)
        Dim __ctrl18 As System.Web.UI.WebControls.CheckBox
        __ctrl18 = Me.__BuildControlGenericField6_Visible
        __parser.AddParsedSubObject(__ctrl18)
        Dim __ctrl19 As System.Web.UI.LiteralControl
        __ctrl19 = Me.__BuildControl__control558
        __parser.AddParsedSubObject(__ctrl19)
        Dim __ctrl20 As System.Web.UI.WebControls.CheckBox
        __ctrl20 = Me.__BuildControlGenericField7_Visible
        __parser.AddParsedSubObject(__ctrl20)
        Dim __ctrl21 As System.Web.UI.LiteralControl
        __ctrl21 = Me.__BuildControl__control559
        __parser.AddParsedSubObject(__ctrl21)
        Dim __ctrl22 As System.Web.UI.WebControls.CheckBox
        __ctrl22 = Me.__BuildControlGenericField8_Visible
        __parser.AddParsedSubObject(__ctrl22)
        Dim __ctrl23 As System.Web.UI.LiteralControl
        __ctrl23 = Me.__BuildControl__control560
        __parser.AddParsedSubObject(__ctrl23)
        Dim __ctrl24 As System.Web.UI.WebControls.CheckBox
        __ctrl24 = Me.__BuildControlGenericField9_Visible
        __parser.AddParsedSubObject(__ctrl24)
        Dim __ctrl25 As System.Web.UI.LiteralControl
        __ctrl25 = Me.__BuildControl__control561
        __parser.AddParsedSubObject(__ctrl25)
        Dim __ctrl26 As System.Web.UI.WebControls.CheckBox
        __ctrl26 = Me.__BuildControlGenericField10_Visible
        __parser.AddParsedSubObject(__ctrl26)
        Dim __ctrl27 As System.Web.UI.LiteralControl
        __ctrl27 = Me.__BuildControl__control562
        __parser.AddParsedSubObject(__ctrl27)
        Dim __ctrl28 As System.Web.UI.WebControls.CheckBox
        __ctrl28 = Me.__BuildControlAccountType_Visible
        __parser.AddParsedSubObject(__ctrl28)
        Dim __ctrl29 As System.Web.UI.LiteralControl
        __ctrl29 = Me.__BuildControl__control563
        __parser.AddParsedSubObject(__ctrl29)
        Dim __ctrl30 As System.Web.UI.WebControls.CheckBox
        __ctrl30 = Me.__BuildControlURL_Visible
        __parser.AddParsedSubObject(__ctrl30)
        Dim __ctrl31 As System.Web.UI.LiteralControl
        __ctrl31 = Me.__BuildControl__control564
        __parser.AddParsedSubObject(__ctrl31)
        Dim __ctrl32 As System.Web.UI.WebControls.CheckBox
        __ctrl32 = Me.__BuildControlPassword_Visible
        __parser.AddParsedSubObject(__ctrl32)
        Dim __ctrl33 As System.Web.UI.LiteralControl
        __ctrl33 = Me.__BuildControl__control565
        __parser.AddParsedSubObject(__ctrl33)
        Dim __ctrl34 As System.Web.UI.WebControls.CheckBox
        __ctrl34 = Me.__BuildControlPasswordStrength_Visible
        __parser.AddParsedSubObject(__ctrl34)
        Dim __ctrl35 As System.Web.UI.LiteralControl
        __ctrl35 = Me.__BuildControl__control566
        __parser.AddParsedSubObject(__ctrl35)
        Dim __ctrl36 As System.Web.UI.WebControls.CheckBox
        __ctrl36 = Me.__BuildControlExpiryDate_Visible
        __parser.AddParsedSubObject(__ctrl36)
        Dim __ctrl37 As System.Web.UI.LiteralControl
        __ctrl37 = Me.__BuildControl__control567
        __parser.AddParsedSubObject(__ctrl37)
        Dim __ctrl38 As System.Web.UI.WebControls.CheckBox
        __ctrl38 = Me.__BuildControlNotes_Visible
        __parser.AddParsedSubObject(__ctrl38)
        Dim __ctrl39 As System.Web.UI.LiteralControl
        __ctrl39 = Me.__BuildControl__control568
        __parser.AddParsedSubObject(__ctrl39)
        Dim __ctrl40 As System.Web.UI.WebControls.TextBox
        __ctrl40 = Me.__BuildControlGenericField1_Label
        __parser.AddParsedSubObject(__ctrl40)
        Dim __ctrl41 As System.Web.UI.LiteralControl
        __ctrl41 = Me.__BuildControl__control569
        __parser.AddParsedSubObject(__ctrl41)
        Dim __ctrl42 As System.Web.UI.WebControls.TextBox
        __ctrl42 = Me.__BuildControlGenericField2_Label
        __parser.AddParsedSubObject(__ctrl42)
        Dim __ctrl43 As System.Web.UI.LiteralControl
        __ctrl43 = Me.__BuildControl__control570
        __parser.AddParsedSubObject(__ctrl43)
        Dim __ctrl44 As System.Web.UI.WebControls.TextBox
        __ctrl44 = Me.__BuildControlGenericField3_Label
        __parser.AddParsedSubObject(__ctrl44)
        Dim __ctrl45 As System.Web.UI.LiteralControl
        __ctrl45 = Me.__BuildControl__control571
        __parser.AddParsedSubObject(__ctrl45)
        Dim __ctrl46 As System.Web.UI.WebControls.TextBox
        __ctrl46 = Me.__BuildControlGenericField4_Label
        __parser.AddParsedSubObject(__ctrl46)
        Dim __ctrl47 As System.Web.UI.LiteralControl
        __ctrl47 = Me.__BuildControl__control572
        __parser.AddParsedSubObject(__ctrl47)
        Dim __ctrl48 As System.Web.UI.WebControls.TextBox
        __ctrl48 = Me.__BuildControlGenericField5_Label
        __parser.AddParsedSubObject(__ctrl48)
        Dim __ctrl49 As System.Web.UI.LiteralControl
        __ctrl49 = Me.__BuildControl__control573
        __parser.AddParsedSubObject(__ctrl49)
        Dim __ctrl50 As System.Web.UI.WebControls.TextBox
        __ctrl50 = Me.__BuildControlGenericField6_Label
        __parser.AddParsedSubObject(__ctrl50)
        Dim __ctrl51 As System.Web.UI.LiteralControl
        __ctrl51 = Me.__BuildControl__control574
        __parser.AddParsedSubObject(__ctrl51)
        Dim __ctrl52 As System.Web.UI.WebControls.TextBox
        __ctrl52 = Me.__BuildControlGenericField7_Label
        __parser.AddParsedSubObject(__ctrl52)
        Dim __ctrl53 As System.Web.UI.LiteralControl
        __ctrl53 = Me.__BuildControl__control575
        __parser.AddParsedSubObject(__ctrl53)
        Dim __ctrl54 As System.Web.UI.WebControls.TextBox
        __ctrl54 = Me.__BuildControlGenericField8_Label
        __parser.AddParsedSubObject(__ctrl54)
        Dim __ctrl55 As System.Web.UI.LiteralControl
        __ctrl55 = Me.__BuildControl__control576
        __parser.AddParsedSubObject(__ctrl55)
        Dim __ctrl56 As System.Web.UI.WebControls.TextBox
        __ctrl56 = Me.__BuildControlGenericField9_Label
        __parser.AddParsedSubObject(__ctrl56)
        Dim __ctrl57 As System.Web.UI.LiteralControl
        __ctrl57 = Me.__BuildControl__control577
        __parser.AddParsedSubObject(__ctrl57)
        Dim __ctrl58 As System.Web.UI.WebControls.TextBox
        __ctrl58 = Me.__BuildControlGenericField10_Label
        __parser.AddParsedSubObject(__ctrl58)
        Dim __ctrl59 As System.Web.UI.LiteralControl
        __ctrl59 = Me.__BuildControl__control578
        __parser.AddParsedSubObject(__ctrl59)
        Dim __ctrl60 As System.Web.UI.WebControls.TextBox
        __ctrl60 = Me.__BuildControlGenericField1FieldType
        __parser.AddParsedSubObject(__ctrl60)
        Dim __ctrl61 As System.Web.UI.LiteralControl
        __ctrl61 = Me.__BuildControl__control579
        __parser.AddParsedSubObject(__ctrl61)
        Dim __ctrl62 As System.Web.UI.WebControls.TextBox
        __ctrl62 = Me.__BuildControlGenericField2FieldType
        __parser.AddParsedSubObject(__ctrl62)
        Dim __ctrl63 As System.Web.UI.LiteralControl
        __ctrl63 = Me.__BuildControl__control580
        __parser.AddParsedSubObject(__ctrl63)
        Dim __ctrl64 As System.Web.UI.WebControls.TextBox
        __ctrl64 = Me.__BuildControlGenericField3FieldType
        __parser.AddParsedSubObject(__ctrl64)
        Dim __ctrl65 As System.Web.UI.LiteralControl
        __ctrl65 = Me.__BuildControl__control581
        __parser.AddParsedSubObject(__ctrl65)
        Dim __ctrl66 As System.Web.UI.WebControls.TextBox
        __ctrl66 = Me.__BuildControlGenericField4FieldType
        __parser.AddParsedSubObject(__ctrl66)
        Dim __ctrl67 As System.Web.UI.LiteralControl
        __ctrl67 = Me.__BuildControl__control582
        __parser.AddParsedSubObject(__ctrl67)
        Dim __ctrl68 As System.Web.UI.WebControls.TextBox
        __ctrl68 = Me.__BuildControlGenericField5FieldType
        __parser.AddParsedSubObject(__ctrl68)
        Dim __ctrl69 As System.Web.UI.LiteralControl
        __ctrl69 = Me.__BuildControl__control583
        __parser.AddParsedSubObject(__ctrl69)
        Dim __ctrl70 As System.Web.UI.WebControls.TextBox
        __ctrl70 = Me.__BuildControlGenericField6FieldType
        __parser.AddParsedSubObject(__ctrl70)
        Dim __ctrl71 As System.Web.UI.LiteralControl
        __ctrl71 = Me.__BuildControl__control584
        __parser.AddParsedSubObject(__ctrl71)
        Dim __ctrl72 As System.Web.UI.WebControls.TextBox
        __ctrl72 = Me.__BuildControlGenericField7FieldType
        __parser.AddParsedSubObject(__ctrl72)
        Dim __ctrl73 As System.Web.UI.LiteralControl
        __ctrl73 = Me.__BuildControl__control585
        __parser.AddParsedSubObject(__ctrl73)
        Dim __ctrl74 As System.Web.UI.WebControls.TextBox
        __ctrl74 = Me.__BuildControlGenericField8FieldType
        __parser.AddParsedSubObject(__ctrl74)
        Dim __ctrl75 As System.Web.UI.LiteralControl
        __ctrl75 = Me.__BuildControl__control586
        __parser.AddParsedSubObject(__ctrl75)
        Dim __ctrl76 As System.Web.UI.WebControls.TextBox
        __ctrl76 = Me.__BuildControlGenericField9FieldType
        __parser.AddParsedSubObject(__ctrl76)
        Dim __ctrl77 As System.Web.UI.LiteralControl
        __ctrl77 = Me.__BuildControl__control587
        __parser.AddParsedSubObject(__ctrl77)
        Dim __ctrl78 As System.Web.UI.WebControls.TextBox
        __ctrl78 = Me.__BuildControlGenericField10FieldType
        __parser.AddParsedSubObject(__ctrl78)
        Dim __ctrl79 As System.Web.UI.LiteralControl
        __ctrl79 = Me.__BuildControl__control588
        __parser.AddParsedSubObject(__ctrl79)
        Dim __ctrl80 As System.Web.UI.WebControls.TextBox
        __ctrl80 = Me.__BuildControlPasswordAuditingFilter
        __parser.AddParsedSubObject(__ctrl80)
        Dim __ctrl81 As System.Web.UI.LiteralControl
        __ctrl81 = Me.__BuildControl__control589
        __parser.AddParsedSubObject(__ctrl81)
        Dim __ctrl82 As System.Web.UI.WebControls.TextBox
        __ctrl82 = Me.__BuildControlTheValue
        __parser.AddParsedSubObject(__ctrl82)
        Dim __ctrl83 As System.Web.UI.LiteralControl
        __ctrl83 = Me.__BuildControl__control590
        __parser.AddParsedSubObject(__ctrl83)
        Dim __ctrl84 As System.Web.UI.WebControls.TextBox
        __ctrl84 = Me.__BuildControlObjectID
        __parser.AddParsedSubObject(__ctrl84)
        Dim __ctrl85 As System.Web.UI.LiteralControl
        __ctrl85 = Me.__BuildControl__control591
        __parser.AddParsedSubObject(__ctrl85)
        Dim __ctrl86 As System.Web.UI.WebControls.TextBox
        __ctrl86 = Me.__BuildControlObjectValue
        __parser.AddParsedSubObject(__ctrl86)
        Dim __ctrl87 As System.Web.UI.LiteralControl
        __ctrl87 = Me.__BuildControl__control592
        __parser.AddParsedSubObject(__ctrl87)
        Dim __ctrl88 As System.Web.UI.WebControls.TextBox
        __ctrl88 = Me.__BuildControlPasswordID
        __parser.AddParsedSubObject(__ctrl88)
        Dim __ctrl89 As System.Web.UI.LiteralControl
        __ctrl89 = Me.__BuildControl__control593
        __parser.AddParsedSubObject(__ctrl89)
        Dim __ctrl90 As System.Web.UI.WebControls.CheckBox
        __ctrl90 = Me.__BuildControlPG_IncludeAlphaSpecial
        __parser.AddParsedSubObject(__ctrl90)
        Dim __ctrl91 As System.Web.UI.LiteralControl
        __ctrl91 = Me.__BuildControl__control594
        __parser.AddParsedSubObject(__ctrl91)
        Dim __ctrl92 As System.Web.UI.WebControls.CheckBox
        __ctrl92 = Me.__BuildControlPG_IncludeWordPhrases
        __parser.AddParsedSubObject(__ctrl92)
        Dim __ctrl93 As System.Web.UI.LiteralControl
        __ctrl93 = Me.__BuildControl__control595
        __parser.AddParsedSubObject(__ctrl93)
        Dim __ctrl94 As System.Web.UI.WebControls.TextBox
        __ctrl94 = Me.__BuildControlMinLength
        __parser.AddParsedSubObject(__ctrl94)
        Dim __ctrl95 As System.Web.UI.LiteralControl
        __ctrl95 = Me.__BuildControl__control596
        __parser.AddParsedSubObject(__ctrl95)
        Dim __ctrl96 As System.Web.UI.WebControls.TextBox
        __ctrl96 = Me.__BuildControlMaxLength
        __parser.AddParsedSubObject(__ctrl96)
        Dim __ctrl97 As System.Web.UI.LiteralControl
        __ctrl97 = Me.__BuildControl__control597
        __parser.AddParsedSubObject(__ctrl97)
        Dim __ctrl98 As System.Web.UI.WebControls.CheckBox
        __ctrl98 = Me.__BuildControlLowerCaseChars
        __parser.AddParsedSubObject(__ctrl98)
        Dim __ctrl99 As System.Web.UI.LiteralControl
        __ctrl99 = Me.__BuildControl__control598
        __parser.AddParsedSubObject(__ctrl99)
        Dim __ctrl100 As System.Web.UI.WebControls.CheckBox
        __ctrl100 = Me.__BuildControlUpperCaseChars
        __parser.AddParsedSubObject(__ctrl100)
        Dim __ctrl101 As System.Web.UI.LiteralControl
        __ctrl101 = Me.__BuildControl__control599
        __parser.AddParsedSubObject(__ctrl101)
        Dim __ctrl102 As System.Web.UI.WebControls.CheckBox
        __ctrl102 = Me.__BuildControlNumberChars
        __parser.AddParsedSubObject(__ctrl102)
        Dim __ctrl103 As System.Web.UI.LiteralControl
        __ctrl103 = Me.__BuildControl__control600
        __parser.AddParsedSubObject(__ctrl103)
        Dim __ctrl104 As System.Web.UI.WebControls.CheckBox
        __ctrl104 = Me.__BuildControlIncludeHigherAlphaRatio
        __parser.AddParsedSubObject(__ctrl104)
        Dim __ctrl105 As System.Web.UI.LiteralControl
        __ctrl105 = Me.__BuildControl__control601
        __parser.AddParsedSubObject(__ctrl105)
        Dim __ctrl106 As System.Web.UI.WebControls.CheckBox
        __ctrl106 = Me.__BuildControlIncludeAmbiguousChars
        __parser.AddParsedSubObject(__ctrl106)
        Dim __ctrl107 As System.Web.UI.LiteralControl
        __ctrl107 = Me.__BuildControl__control602
        __parser.AddParsedSubObject(__ctrl107)
        Dim __ctrl108 As System.Web.UI.WebControls.CheckBox
        __ctrl108 = Me.__BuildControlIncludeSpecialChars
        __parser.AddParsedSubObject(__ctrl108)
        Dim __ctrl109 As System.Web.UI.LiteralControl
        __ctrl109 = Me.__BuildControl__control603
        __parser.AddParsedSubObject(__ctrl109)
        Dim __ctrl110 As System.Web.UI.WebControls.TextBox
        __ctrl110 = Me.__BuildControlSpecialChars
        __parser.AddParsedSubObject(__ctrl110)
        Dim __ctrl111 As System.Web.UI.LiteralControl
        __ctrl111 = Me.__BuildControl__control604
        __parser.AddParsedSubObject(__ctrl111)
        Dim __ctrl112 As System.Web.UI.WebControls.CheckBox
        __ctrl112 = Me.__BuildControlIncludeBrackets
        __parser.AddParsedSubObject(__ctrl112)
        Dim __ctrl113 As System.Web.UI.LiteralControl
        __ctrl113 = Me.__BuildControl__control605
        __parser.AddParsedSubObject(__ctrl113)
        Dim __ctrl114 As System.Web.UI.WebControls.TextBox
        __ctrl114 = Me.__BuildControlBracketChars
        __parser.AddParsedSubObject(__ctrl114)
        Dim __ctrl115 As System.Web.UI.LiteralControl
        __ctrl115 = Me.__BuildControl__control606
        __parser.AddParsedSubObject(__ctrl115)
        Dim __ctrl116 As System.Web.UI.WebControls.TextBox
        __ctrl116 = Me.__BuildControlPG_NumberOfWords
        __parser.AddParsedSubObject(__ctrl116)
        Dim __ctrl117 As System.Web.UI.LiteralControl
        __ctrl117 = Me.__BuildControl__control607
        __parser.AddParsedSubObject(__ctrl117)
        Dim __ctrl118 As System.Web.UI.WebControls.TextBox
        __ctrl118 = Me.__BuildControlPG_MaximumWordLength
        __parser.AddParsedSubObject(__ctrl118)
        Dim __ctrl119 As System.Web.UI.LiteralControl
        __ctrl119 = Me.__BuildControl__control608
        __parser.AddParsedSubObject(__ctrl119)
        Dim __ctrl120 As System.Web.UI.WebControls.TextBox
        __ctrl120 = Me.__BuildControlPG_PrefixAppendWords
        __parser.AddParsedSubObject(__ctrl120)
        Dim __ctrl121 As System.Web.UI.LiteralControl
        __ctrl121 = Me.__BuildControl__control609
        __parser.AddParsedSubObject(__ctrl121)
        Dim __ctrl122 As System.Web.UI.WebControls.TextBox
        __ctrl122 = Me.__BuildControlPG_SeparateWordsWith
        __parser.AddParsedSubObject(__ctrl122)
        Dim __ctrl123 As System.Web.UI.LiteralControl
        __ctrl123 = Me.__BuildControl__control610
        __parser.AddParsedSubObject(__ctrl123)
        Dim __ctrl124 As System.Web.UI.WebControls.LinkButton
        __ctrl124 = Me.__BuildControlExportButton
        __parser.AddParsedSubObject(__ctrl124)
        Dim __ctrl125 As System.Web.UI.LiteralControl
        __ctrl125 = Me.__BuildControl__control612
        __parser.AddParsedSubObject(__ctrl125)
        Dim __ctrl126 As System.Web.UI.WebControls.LinkButton
        __ctrl126 = Me.__BuildControlExportPasswordStrengthButton
        __parser.AddParsedSubObject(__ctrl126)
        Dim __ctrl127 As System.Web.UI.LiteralControl
        __ctrl127 = Me.__BuildControl__control614
        __parser.AddParsedSubObject(__ctrl127)
        Dim __ctrl128 As System.Web.UI.WebControls.LinkButton
        __ctrl128 = Me.__BuildControlExportHistoryButton
        __parser.AddParsedSubObject(__ctrl128)
        Dim __ctrl129 As System.Web.UI.LiteralControl
        __ctrl129 = Me.__BuildControl__control616
        __parser.AddParsedSubObject(__ctrl129)
        Dim __ctrl130 As System.Web.UI.WebControls.LinkButton
        __ctrl130 = Me.__BuildControlExportPermissionsButton
        __parser.AddParsedSubObject(__ctrl130)
        Dim __ctrl131 As System.Web.UI.LiteralControl
        __ctrl131 = Me.__BuildControl__control618
        __parser.AddParsedSubObject(__ctrl131)
        Dim __ctrl132 As System.Web.UI.WebControls.LinkButton
        __ctrl132 = Me.__BuildControlExportSyncReportButton
        __parser.AddParsedSubObject(__ctrl132)
        Dim __ctrl133 As System.Web.UI.LiteralControl
        __ctrl133 = Me.__BuildControl__control620
        __parser.AddParsedSubObject(__ctrl133)
        Dim __ctrl134 As System.Web.UI.WebControls.LinkButton
        __ctrl134 = Me.__BuildControlEnumeratedPermissionsButton
        __parser.AddParsedSubObject(__ctrl134)
        Dim __ctrl135 As System.Web.UI.LiteralControl
        __ctrl135 = Me.__BuildControl__control622
        __parser.AddParsedSubObject(__ctrl135)
        Dim __ctrl136 As System.Web.UI.WebControls.LinkButton
        __ctrl136 = Me.__BuildControlOneTimeAccessButton
        __parser.AddParsedSubObject(__ctrl136)
        Dim __ctrl137 As System.Web.UI.LiteralControl
        __ctrl137 = Me.__BuildControl__control623
        __parser.AddParsedSubObject(__ctrl137)
        Dim __ctrl138 As System.Web.UI.WebControls.LinkButton
        __ctrl138 = Me.__BuildControlGetValueButton
        __parser.AddParsedSubObject(__ctrl138)
        Dim __ctrl139 As System.Web.UI.LiteralControl
        __ctrl139 = Me.__BuildControl__control624
        __parser.AddParsedSubObject(__ctrl139)
        Dim __ctrl140 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl140 = Me.__BuildControlhiddenPasswordField
        __parser.AddParsedSubObject(__ctrl140)
        Dim __ctrl141 As System.Web.UI.LiteralControl
        __ctrl141 = Me.__BuildControl__control625
        __parser.AddParsedSubObject(__ctrl141)
        Dim __ctrl142 As System.Web.UI.HtmlControls.HtmlAnchor
        __ctrl142 = Me.__BuildControlPasswordViewedLink
        __parser.AddParsedSubObject(__ctrl142)
        Dim __ctrl143 As System.Web.UI.LiteralControl
        __ctrl143 = Me.__BuildControl__control626
        __parser.AddParsedSubObject(__ctrl143)
        Dim __ctrl144 As System.Web.UI.HtmlControls.HtmlAnchor
        __ctrl144 = Me.__BuildControlAddAuditLink
        __parser.AddParsedSubObject(__ctrl144)
        Dim __ctrl145 As System.Web.UI.LiteralControl
        __ctrl145 = Me.__BuildControl__control627
        __parser.AddParsedSubObject(__ctrl145)
        Dim __ctrl146 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl146 = Me.__BuildControlPopUpMessage
        __parser.AddParsedSubObject(__ctrl146)
        Dim __ctrl147 As System.Web.UI.LiteralControl
        __ctrl147 = Me.__BuildControl__control628
        __parser.AddParsedSubObject(__ctrl147)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37293, 106982, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control629 
    '''</summary>
    Private Function __BuildControl__control629() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 144275, 6, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlform1 
    '''</summary>
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlForm
        Me.form1 = New System.Web.UI.HtmlControls.HtmlForm
        __ctrl = Me.form1
        __ctrl.ID = "form1"
        __ctrl.Name = "form1"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control11
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadScriptManager
        __ctrl2 = Me.__BuildControlRadScriptManager1
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control12
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.RadFilter
        __ctrl4 = Me.__BuildControlRadFilter1
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control13
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Telerik.Web.UI.RadAjaxManager
        __ctrl6 = Me.__BuildControlRadAjaxManager1
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control123
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl8 = Me.__BuildControlouterPageContainer
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control629
        __parser.AddParsedSubObject(__ctrl9)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27245, 117043, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control630 
    '''</summary>
    Private Function __BuildControl__control630() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</body>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</html>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 144288, 20, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree 
    '''</summary>
    Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_viewpasswords_aspx)
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        Me.InitializeCulture
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control2
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlHead
        __ctrl2 = Me.__BuildControlHead1
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control10
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlForm
        __ctrl4 = Me.__BuildControlform1
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control630
        __parser.AddParsedSubObject(__ctrl5)
    End Sub

    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        Me.ValidateRequestMode = System.Web.UI.ValidateRequestMode.Disabled
    End Sub

    Public Overrides Function GetTypeHashCode() As Integer
        Return 1920807037
    End Function

    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace

Namespace __ASP
Friend Class FastObjectFactory_app_web_viewpasswords_aspx_408d15b8

    Private Sub New()
    End Sub

    Public Shared Function Create_ASP_passwords_shared_viewpasswords_aspx() As Object
        Return New ASP.passwords_shared_viewpasswords_aspx()
    End Function

End Class
End Namespace
