' Builds part of the control tree for the page that adds a password list. The controls are a code
' page combo box with its item list, an authentication type combo box with the password box shown
' under it, and several option check boxes, each with a help icon. Every builder creates one
' control, stores it in the matching page field, applies the stylesheet skin, sets its ID and
' properties, and returns it. Container builders call their child builders in layout order and put
' literal text between the children. Because AddParsedSubObject and Items.Add both append, the
' order of the calls fixes the order of the rendered output.
Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_addpasswordlist_aspx
    Inherits Global.passwords_Shared_addpasswordlist

    ''' <summary>
    ''' Fills the code page combo box's item collection with 144 items, one from each item builder
    ''' numbered 15 through 158. Each pair of lines builds one item and appends it. The drop-down
    ''' therefore lists them in exactly the order of these calls. To insert an item at a given
    ''' position, put its build-and-add pair at that point rather than at the end.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control14(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        ' Items are added one at a time as soon as each is built. An item that fails to build
        ' stops the loop, and the collection keeps only the items added before it.
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control15
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control16
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control17
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control18
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control19
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control20
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control21
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control22
        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control23
        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control24
        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control25
        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control26
        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control27
        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control28
        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control29
        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control30
        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control31
        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control32
        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control33
        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control34
        __ctrl.Add(__ctrl20)

        Dim __ctrl21 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control35
        __ctrl.Add(__ctrl21)

        Dim __ctrl22 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control36
        __ctrl.Add(__ctrl22)

        Dim __ctrl23 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control37
        __ctrl.Add(__ctrl23)

        Dim __ctrl24 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control38
        __ctrl.Add(__ctrl24)

        Dim __ctrl25 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control39
        __ctrl.Add(__ctrl25)

        Dim __ctrl26 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control40
        __ctrl.Add(__ctrl26)

        Dim __ctrl27 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control41
        __ctrl.Add(__ctrl27)

        Dim __ctrl28 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control42
        __ctrl.Add(__ctrl28)

        Dim __ctrl29 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control43
        __ctrl.Add(__ctrl29)

        Dim __ctrl30 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control44
        __ctrl.Add(__ctrl30)

        Dim __ctrl31 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control45
        __ctrl.Add(__ctrl31)

        Dim __ctrl32 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control46
        __ctrl.Add(__ctrl32)

        Dim __ctrl33 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control47
        __ctrl.Add(__ctrl33)

        Dim __ctrl34 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control48
        __ctrl.Add(__ctrl34)

        Dim __ctrl35 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control49
        __ctrl.Add(__ctrl35)

        Dim __ctrl36 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control50
        __ctrl.Add(__ctrl36)

        Dim __ctrl37 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control51
        __ctrl.Add(__ctrl37)

        Dim __ctrl38 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control52
        __ctrl.Add(__ctrl38)

        Dim __ctrl39 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control53
        __ctrl.Add(__ctrl39)

        Dim __ctrl40 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control54
        __ctrl.Add(__ctrl40)

        Dim __ctrl41 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control55
        __ctrl.Add(__ctrl41)

        Dim __ctrl42 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control56
        __ctrl.Add(__ctrl42)

        Dim __ctrl43 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control57
        __ctrl.Add(__ctrl43)

        Dim __ctrl44 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control58
        __ctrl.Add(__ctrl44)

        Dim __ctrl45 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control59
        __ctrl.Add(__ctrl45)

        Dim __ctrl46 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control60
        __ctrl.Add(__ctrl46)

        Dim __ctrl47 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control61
        __ctrl.Add(__ctrl47)

        Dim __ctrl48 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control62
        __ctrl.Add(__ctrl48)

        Dim __ctrl49 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control63
        __ctrl.Add(__ctrl49)

        Dim __ctrl50 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control64
        __ctrl.Add(__ctrl50)

        Dim __ctrl51 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control65
        __ctrl.Add(__ctrl51)

        Dim __ctrl52 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control66
        __ctrl.Add(__ctrl52)

        Dim __ctrl53 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control67
        __ctrl.Add(__ctrl53)

        Dim __ctrl54 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control68
        __ctrl.Add(__ctrl54)

        Dim __ctrl55 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control69
        __ctrl.Add(__ctrl55)

        Dim __ctrl56 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control70
        __ctrl.Add(__ctrl56)

        Dim __ctrl57 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control71
        __ctrl.Add(__ctrl57)

        Dim __ctrl58 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control72
        __ctrl.Add(__ctrl58)

        Dim __ctrl59 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control73
        __ctrl.Add(__ctrl59)

        Dim __ctrl60 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control74
        __ctrl.Add(__ctrl60)

        Dim __ctrl61 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control75
        __ctrl.Add(__ctrl61)

        Dim __ctrl62 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control76
        __ctrl.Add(__ctrl62)

        Dim __ctrl63 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control77
        __ctrl.Add(__ctrl63)

        Dim __ctrl64 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control78
        __ctrl.Add(__ctrl64)

        Dim __ctrl65 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control79
        __ctrl.Add(__ctrl65)

        Dim __ctrl66 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control80
        __ctrl.Add(__ctrl66)

        Dim __ctrl67 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control81
        __ctrl.Add(__ctrl67)

        Dim __ctrl68 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control82
        __ctrl.Add(__ctrl68)

        Dim __ctrl69 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control83
        __ctrl.Add(__ctrl69)

        Dim __ctrl70 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control84
        __ctrl.Add(__ctrl70)

        Dim __ctrl71 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control85
        ' Halfway point, item 71 of 144. The numbering of the local variables (__ctrlN) runs 14
        ' behind the builder numbers throughout, so __ctrl71 comes from builder 85.
        __ctrl.Add(__ctrl71)

        Dim __ctrl72 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control86
        __ctrl.Add(__ctrl72)

        Dim __ctrl73 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control87
        __ctrl.Add(__ctrl73)

        Dim __ctrl74 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control88
        __ctrl.Add(__ctrl74)

        Dim __ctrl75 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control89
        __ctrl.Add(__ctrl75)

        Dim __ctrl76 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control90
        __ctrl.Add(__ctrl76)

        Dim __ctrl77 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control91
        __ctrl.Add(__ctrl77)

        Dim __ctrl78 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control92
        __ctrl.Add(__ctrl78)

        Dim __ctrl79 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control93
        __ctrl.Add(__ctrl79)

        Dim __ctrl80 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control94
        __ctrl.Add(__ctrl80)

        Dim __ctrl81 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control95
        __ctrl.Add(__ctrl81)

        Dim __ctrl82 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control96
        __ctrl.Add(__ctrl82)

        Dim __ctrl83 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control97
        __ctrl.Add(__ctrl83)

        Dim __ctrl84 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control98
        __ctrl.Add(__ctrl84)

        Dim __ctrl85 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control99
        __ctrl.Add(__ctrl85)

        Dim __ctrl86 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control100
        __ctrl.Add(__ctrl86)

        Dim __ctrl87 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control101
        __ctrl.Add(__ctrl87)

        Dim __ctrl88 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control102
        __ctrl.Add(__ctrl88)

        Dim __ctrl89 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control103
        __ctrl.Add(__ctrl89)

        Dim __ctrl90 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control104
        __ctrl.Add(__ctrl90)

        Dim __ctrl91 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control105
        __ctrl.Add(__ctrl91)

        Dim __ctrl92 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control106
        __ctrl.Add(__ctrl92)

        Dim __ctrl93 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control107
        __ctrl.Add(__ctrl93)

        Dim __ctrl94 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control108
        __ctrl.Add(__ctrl94)

        Dim __ctrl95 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control109
        __ctrl.Add(__ctrl95)

        Dim __ctrl96 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control110
        __ctrl.Add(__ctrl96)

        Dim __ctrl97 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control111
        __ctrl.Add(__ctrl97)

        Dim __ctrl98 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control112
        __ctrl.Add(__ctrl98)

        Dim __ctrl99 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control113
        __ctrl.Add(__ctrl99)

        Dim __ctrl100 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control114
        __ctrl.Add(__ctrl100)

        Dim __ctrl101 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control115
        __ctrl.Add(__ctrl101)

        Dim __ctrl102 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control116
        __ctrl.Add(__ctrl102)

        Dim __ctrl103 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control117
        __ctrl.Add(__ctrl103)

        Dim __ctrl104 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control118
        __ctrl.Add(__ctrl104)

        Dim __ctrl105 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control119
        __ctrl.Add(__ctrl105)

        Dim __ctrl106 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control120
        __ctrl.Add(__ctrl106)

        Dim __ctrl107 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control121
        __ctrl.Add(__ctrl107)

        Dim __ctrl108 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control122
        __ctrl.Add(__ctrl108)

        Dim __ctrl109 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control123
        __ctrl.Add(__ctrl109)

        Dim __ctrl110 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control124
        __ctrl.Add(__ctrl110)

        Dim __ctrl111 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control125
        __ctrl.Add(__ctrl111)

        Dim __ctrl112 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control126
        __ctrl.Add(__ctrl112)

        Dim __ctrl113 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control127
        __ctrl.Add(__ctrl113)

        Dim __ctrl114 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control128
        __ctrl.Add(__ctrl114)

        Dim __ctrl115 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control129
        __ctrl.Add(__ctrl115)

        Dim __ctrl116 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control130
        __ctrl.Add(__ctrl116)

        Dim __ctrl117 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control131
        __ctrl.Add(__ctrl117)

        Dim __ctrl118 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control132
        __ctrl.Add(__ctrl118)

        Dim __ctrl119 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control133
        __ctrl.Add(__ctrl119)

        Dim __ctrl120 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control134
        __ctrl.Add(__ctrl120)

        Dim __ctrl121 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control135
        __ctrl.Add(__ctrl121)

        Dim __ctrl122 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control136
        __ctrl.Add(__ctrl122)

        Dim __ctrl123 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control137
        __ctrl.Add(__ctrl123)

        Dim __ctrl124 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control138
        __ctrl.Add(__ctrl124)

        Dim __ctrl125 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control139
        __ctrl.Add(__ctrl125)

        Dim __ctrl126 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control140
        __ctrl.Add(__ctrl126)

        Dim __ctrl127 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control141
        __ctrl.Add(__ctrl127)

        Dim __ctrl128 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control142
        __ctrl.Add(__ctrl128)

        Dim __ctrl129 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control143
        __ctrl.Add(__ctrl129)

        Dim __ctrl130 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control144
        __ctrl.Add(__ctrl130)

        Dim __ctrl131 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control145
        __ctrl.Add(__ctrl131)

        Dim __ctrl132 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control146
        __ctrl.Add(__ctrl132)

        Dim __ctrl133 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control147
        __ctrl.Add(__ctrl133)

        Dim __ctrl134 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control148
        __ctrl.Add(__ctrl134)

        Dim __ctrl135 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control149
        __ctrl.Add(__ctrl135)

        Dim __ctrl136 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control150
        __ctrl.Add(__ctrl136)

        Dim __ctrl137 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control151
        __ctrl.Add(__ctrl137)

        Dim __ctrl138 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control152
        __ctrl.Add(__ctrl138)

        Dim __ctrl139 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control153
        __ctrl.Add(__ctrl139)

        Dim __ctrl140 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control154
        __ctrl.Add(__ctrl140)

        Dim __ctrl141 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control155
        __ctrl.Add(__ctrl141)

        Dim __ctrl142 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control156
        __ctrl.Add(__ctrl142)

        Dim __ctrl143 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control157
        __ctrl.Add(__ctrl143)

        Dim __ctrl144 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control158
        ' Final item. After this call the collection holds 144 entries, and no default selection
        ' is set here, so the combo box's own rules decide which entry shows first.
        __ctrl.Add(__ctrl144)

    End Sub

#Region "     Code Page Definition"
    ''' <summary>
    ''' Creates the code page combo box, configures it, and fills its items last. It is called only
    ''' from __BuildControlCodePagePanel, which places the combo box as the first child of that
    ''' panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCodePage() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        ' The field is assigned before any property is set, so page code that reads CodePage sees
        ' this same instance from the start.
        Me.CodePage = __ctrl

        ' The stylesheet skin is applied before the explicit settings below. Any value set later
        ' in this method therefore overrides what the skin supplied.
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "CodePage"

        __ctrl.Skin = "Windows7"

        ' Picking a code page posts back to the server at once. Because validation is off, the
        ' postback is handled even when other fields on the page are still empty.
        __ctrl.AutoPostBack = True

        __ctrl.CausesValidation = False

        ' Fixed 307-pixel width to match the authentication combo box. MaxHeight caps the open
        ' drop-down at 220 pixels, so the long item list scrolls instead of running down the page.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(307.0, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0, System.Web.UI.WebControls.UnitType.Pixel)

        ' The Items collection is filled only after the control's own properties are set. Adding
        ' items does not depend on those settings.
        Me.__BuildControl__control14(__ctrl.Items)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Help icon placed after the code page combo box. AbsMiddle lines it up vertically with the
    ''' combo box text, and the tooltip carries the explanation shown on hover.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage8() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image8 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Image8"

        __ctrl.ImageUrl = "~/images/viewguide.png"

        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsMiddle

        __ctrl.ToolTip = "Select which Code Page to use when importing and exporting data"

        Return __ctrl

    End Function

    ''' <summary>
    ''' Wraps the code page combo box and its help icon in a Telerik AJAX panel that fills its
    ''' container (100% by 100%). Postbacks raised by controls inside it, such as the CodePage
    ''' AutoPostBack, are handled as partial updates of this panel rather than full page reloads.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCodePagePanel() As Global.Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel

        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel

        Me.CodePagePanel = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "CodePagePanel"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)

        __ctrl.Height = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)

        ' Children are added through IParserAccessor, the same path markup parsing uses. They
        ' render in exactly the order added here: whitespace, combo box, non-breaking space, icon,
        ' then two line breaks.
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' This literal is only a line break and indentation copied from the markup. It changes the
        ' HTML's whitespace, not the layout.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlCodePage

        ' The combo box is added first so it renders before the spacer and the help icon.
        parser.AddParsedSubObject(__ctrl1)

        ' The "&nbsp;" entity is split across two string pieces. Joined, they give one
        ' non-breaking space between the list and its help icon, so keep both halves together when
        ' editing.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        &n" & _
                    "bsp;"))

        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage8

        parser.AddParsedSubObject(__ctrl2)

        ' The two breaks push the next section below this row; removing them would run the
        ' following content onto the same line as the icon.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        <br" & _
                    " /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds a plain label with a fixed caption and returns it to its caller. Only its ID and text
    ''' are set, so it takes all other styling from the skin.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel8() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label8 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Label8"

        __ctrl.Text = "Additional Authentication"

        Return __ctrl

    End Function

#End Region
    ''' <summary>
    ''' Default authentication item. Value "0" with Selected True means this entry shows when the
    ''' form first renders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control160() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "None Required"

        __ctrl.Value = "0"

        __ctrl.Selected = True

        Return __ctrl

    End Function

    ''' <summary>
    ''' A separator item with empty text and no Value. Telerik renders it as a divider line that
    ''' cannot be selected, splitting the default entry from the actual methods.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control161() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = ""

        __ctrl.IsSeparator = True

        Return __ctrl

    End Function

    ''' <summary>
    ''' The first real method. Like every item in this list, its Value is a string ("1" here), so
    ''' code reading the selected value gets text, not a number.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control162() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Use Separate Password"

        __ctrl.Value = "1"

        Return __ctrl

    End Function

    ''' <summary>
    ''' Value "2". The values run consecutively from "0" to "4", skipping the separator, which has
    ''' none.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control163() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Use Active Directory Authentication"

        __ctrl.Value = "2"

        Return __ctrl

    End Function

    ''' <summary>
    ''' Value "3".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control164() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Use ScramblePad Authentication"

        __ctrl.Value = "3"

        Return __ctrl

    End Function

    ''' <summary>
    ''' Value "4", the last method in the list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control165() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Use Forms Based Authentication"

        __ctrl.Value = "4"

        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills the authentication combo box in display order: the default entry, the separator, then
    ''' the four methods. That makes six entries in all, and only the first is marked Selected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control159(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control160

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control161

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control162

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control163

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control164

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control165

        __ctrl.Add(__ctrl6)

    End Sub

    ''' <summary>
    ''' Builds the authentication type combo box. Unlike CodePage it has no AutoPostBack, so
    ''' changing the selection does not reach the server until the form is submitted. The only
    ''' immediate reaction is the client-side handler named below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAuthenticationType() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        ' Assigned to the page field before configuration, as in every builder here, so the page
        ' works with this same instance.
        Me.AuthenticationType = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "AuthenticationType"

        __ctrl.Skin = "Windows7"

        __ctrl.CausesValidation = False

        __ctrl.Width = New System.Web.UI.WebControls.Unit(307.0, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0, System.Web.UI.WebControls.UnitType.Pixel)

        ' This string is the name of a browser-side script function called on each selection
        ' change. It must match a function on the rendered page exactly, or selecting an item runs
        ' no handler.
        __ctrl.OnClientSelectedIndexChanged = "showHideAuthPassword"

        ' The six items are added after the handler is set. The order does not matter to the
        ' handler, since it fires only on user selection changes.
        Me.__BuildControl__control159(__ctrl.Items)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Help icon for the authentication choice. Its tooltip text contains &lt;br /&gt; tags split
    ''' across several string pieces, so edit the pieces together to keep the tags intact.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage9() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image9 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Image9"

        __ctrl.ImageUrl = "~/images/viewguide.png"

        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsMiddle

        __ctrl.ToolTip = "Choose an additional authentication method which must be met prior to the  <br />Pass" & _
            "word List being display on the screen. Note: When searching via Passwords Home" & _
            " <br />page or Password Folders, search results for the Password List will be ex" & _
            "cluded."

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the password text box that sits inside the AuthPassword div.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPassword() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.Password = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Password"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(300.0, System.Web.UI.WebControls.UnitType.Pixel)

        ' MaxLength becomes the input's maxlength attribute and limits typing in the browser only.
        ' It does nothing to a value posted by other means.
        __ctrl.MaxLength = 100

        ' Password mode renders a masked input. ASP.NET also does not write the entered value back
        ' into the box after a postback, so the user must retype it.
        __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.Password

        ' Asks the browser not to offer previously saved entries for this box.
        __ctrl.AutoCompleteType = System.Web.UI.WebControls.AutoCompleteType.Disabled

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds a server-side div holding the password text box and its required marker. Because the
    ''' div has an ID, the whole group can be shown or hidden as one unit.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAuthPassword() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.AuthPassword = __ctrl

        __ctrl.ID = "AuthPassword"

        ' The inline style is written as a raw attribute and starts as display: block. The div is
        ' therefore visible on first render even though the default selection is "None Required".
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block;")

        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            " & _
                    "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlPassword

        parser.AddParsedSubObject(__ctrl1)

        ' The asterisk span follows the text box directly, with no whitespace in between. It is
        ' markup only and adds no validation.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<span class=""requiredField"">*</span>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            " & _
                    "                                 <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            " & _
                    "                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the AJAX panel for the authentication row. It holds the combo box, a non-breaking
    ''' space, the help icon, two breaks, and then the AuthPassword div, so the password box renders
    ''' below the combo box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadAjaxPanel1() As Global.Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel

        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel

        Me.RadAjaxPanel1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RadAjaxPanel1"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)

        __ctrl.Height = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)

        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        ' The combo box is built and added first, so its row renders above the password div added
        ' later in this method.
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlAuthenticationType

        parser.AddParsedSubObject(__ctrl1)

        ' Same split non-breaking space as in the code page panel. It is one &nbsp; entity across
        ' the two pieces, and both halves must stay together.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        &n" & _
                    "bsp;"))

        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage9

        parser.AddParsedSubObject(__ctrl2)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        <br" & _
                    " /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        ' The password div comes last in the panel, after the line breaks, so it appears on its
        ' own line under the authentication choice.
        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlAuthPassword

        parser.AddParsedSubObject(__ctrl3)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Comment icon for the options section. Unlike the help icons, it sets no ImageAlign, so it
    ''' uses the browser's default alignment.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage13() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image13 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Image13"

        __ctrl.ImageUrl = "~/images/comment.png"

        __ctrl.ToolTip = "Please choose which options you would like applied to the Password List."

        Return __ctrl

    End Function

    ''' <summary>
    ''' Export is allowed by default (Checked True). With no AutoPostBack, its state reaches the
    ''' server only when the form is submitted.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAllowExport() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.AllowExport = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "AllowExport"

        __ctrl.Checked = True

        Return __ctrl

    End Function

    ''' <summary>
    ''' Help icon next to the export option. Its tooltip names the roles that may export, and its
    ''' text is split across two string pieces.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAllowExportImage() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.AllowExportImage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "AllowExportImage"

        __ctrl.ImageUrl = "~/images/viewguide.png"

        __ctrl.ToolTip = "Only Password List Administrators and Security Administrators are able to export Pa" & _
            "ssword Lists"

        Return __ctrl

    End Function

    ''' <summary>
    ''' Toggling this check box posts back to the server at once, and validation is skipped. The
    ''' change is therefore handled even when required fields such as the password are still empty.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPrivatePasswordList() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.PrivatePasswordList = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "PrivatePasswordList"

        __ctrl.AutoPostBack = True

        __ctrl.CausesValidation = False

        Return __ctrl

    End Function

    ''' <summary>
    ''' Help icon for the private option, stored in its own page field so it can be changed apart
    ''' from the check box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPrivatePasswordListImage() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.PrivatePasswordListImage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "PrivatePasswordListImage"

        __ctrl.ImageUrl = "~/images/viewguide.png"

        __ctrl.ToolTip = "Marking as Private hides the Password List from Security Administrators"

        Return __ctrl

    End Function

    ''' <summary>
    ''' Groups the private check box, its caption, and its help icon in one server-side div. Setting
    ''' this control's visibility shows or hides the whole row together.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMarkAsPrivateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.MarkAsPrivateDiv = __ctrl

        __ctrl.ID = "MarkAsPrivateDiv"

        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlPrivatePasswordList

        parser.AddParsedSubObject(__ctrl1)

        ' The check box has no Text of its own, so this literal is the visible caption. It is not
        ' a label element, so clicking the words does not toggle the box.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" Mark as Private&nbsp;"))

        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlPrivatePasswordListImage

        parser.AddParsedSubObject(__ctrl2)

        ' The trailing break ends the private row. Removing it would place the next option on the
        ' same line.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        " & _
                    "<br /> " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Time-based access check box, unchecked by default and without AutoPostBack. Its state
    ''' reaches the server with the next submit.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTimeBasedAccessRequired() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.TimeBasedAccessRequired = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "TimeBasedAccessRequired"

        Return __ctrl

    End Function

    ''' <summary>
    ''' Help icon for the time-based access option. Its tooltip text is split across two string
    ''' pieces.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage3() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image3 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Image3"

        __ctrl.ImageUrl = "~/images/viewguide.png"

        __ctrl.ToolTip = "By selecting this option you will enforce Time Based Access to all Passwords in the " & _
            "List"

        Return __ctrl

    End Function

    ''' <summary>
    ''' Handshake approval check box, unchecked by default. Like the time-based option, it sets no
    ''' AutoPostBack and no CausesValidation, so it keeps the CheckBox defaults.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHandshakeApprovalRequired() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.HandshakeApprovalRequired = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "HandshakeApprovalRequired"

        Return __ctrl

    End Function
End Class
End Namespace
