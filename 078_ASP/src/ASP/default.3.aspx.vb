' Builds part of an administration settings page's control tree. The controls are a skinned
' drop-down of text encodings, a horizontal checkbox list of password modify rights, several
' Yes/No radio lists with preset defaults, and info icons whose tooltips explain those settings.
' Each top-level builder creates its control and stores it in the page field of the same name. It
' then applies the skin, sets the ID and layout, and hands the control's Items collection to a
' filler routine. The filler adds items in a fixed order, and each item comes from its own small
' builder, so the order of Add calls is the order users see.
Imports Telerik.Web.UI
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Creates the encoding drop-down, assigns it to the CodePage field and returns that same
    ''' object, so the caller and any code reading the field see one instance. DebuggerNonUserCode
    ''' makes the debugger step over this method, and the other builders marked the same way, when
    ''' Just My Code is on.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCodePage() As Telerik.Web.UI.RadComboBox
        Me.CodePage = New Telerik.Web.UI.RadComboBox
        ' The style sheet skin is applied before any property is set. Each explicit value below
        ' therefore overrides what the theme supplies. Moving this call after them would let the
        ' theme win instead.
        Me.CodePage.ApplyStyleSheetSkin(Me)
        ' The ID is how the page's other code and posted form data find this control again, so
        ' renaming it breaks lookups and restoring the selection on postback.
        Me.CodePage.ID = "CodePage"
        ' This names a Telerik skin. It only takes effect if a skin by that exact name is
        ' available to the control.
        Me.CodePage.Skin = "Windows7"
        Me.CodePage.Width = New System.Web.UI.WebControls.Unit(370, System.Web.UI.WebControls.UnitType.Pixel)
        ' The cap is 300 px against a list of 143 entries. The open list therefore stays short and
        ' scrolls instead of running down the page.
        Me.CodePage.MaxHeight = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        ' Going through IAttributeAccessor writes a raw style attribute string onto the rendered
        ' control rather than using the typed Style properties, so the text is emitted as written.
        CType(Me.CodePage, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' Items are added only after the control itself is configured. The filler appends to
        ' whatever the collection already holds, so calling it twice would list every encoding
        ' twice.
        Me.__BuildControl__control108(Me.CodePage.Items)
        Return Me.CodePage
    End Function 'BuildControlCodePage

    ''' <summary>
    ''' Fills the encoding list with 143 entries in one fixed sequence. The local names run item to
    ''' item142, and the builders run from control109 to control251, an offset of 109. For example,
    ''' item35 comes from control144 and item142 from control251. To insert an encoding, add a
    ''' builder and an Add call at the position where it should appear.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control108(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item As Telerik.Web.UI.RadComboBoxItem
        ' Each item is fully built, with text, value and tooltip, before Add is called, so the
        ' collection never holds a half-configured entry.
        item = Me.__BuildControl__control109
        __ctrl.Add(item)
        Dim item1 As Telerik.Web.UI.RadComboBoxItem
        item1 = Me.__BuildControl__control110
        __ctrl.Add(item1)
        Dim item2 As Telerik.Web.UI.RadComboBoxItem
        item2 = Me.__BuildControl__control111
        __ctrl.Add(item2)
        Dim item3 As Telerik.Web.UI.RadComboBoxItem
        item3 = Me.__BuildControl__control112
        __ctrl.Add(item3)
        Dim item4 As Telerik.Web.UI.RadComboBoxItem
        item4 = Me.__BuildControl__control113
        __ctrl.Add(item4)
        Dim item5 As Telerik.Web.UI.RadComboBoxItem
        item5 = Me.__BuildControl__control114
        __ctrl.Add(item5)
        Dim item6 As Telerik.Web.UI.RadComboBoxItem
        item6 = Me.__BuildControl__control115
        __ctrl.Add(item6)
        Dim item7 As Telerik.Web.UI.RadComboBoxItem
        item7 = Me.__BuildControl__control116
        __ctrl.Add(item7)
        Dim item8 As Telerik.Web.UI.RadComboBoxItem
        item8 = Me.__BuildControl__control117
        __ctrl.Add(item8)
        Dim item9 As Telerik.Web.UI.RadComboBoxItem
        item9 = Me.__BuildControl__control118
        __ctrl.Add(item9)
        Dim item10 As Telerik.Web.UI.RadComboBoxItem
        item10 = Me.__BuildControl__control119
        __ctrl.Add(item10)
        Dim item11 As Telerik.Web.UI.RadComboBoxItem
        item11 = Me.__BuildControl__control120
        __ctrl.Add(item11)
        Dim item12 As Telerik.Web.UI.RadComboBoxItem
        item12 = Me.__BuildControl__control121
        __ctrl.Add(item12)
        Dim item13 As Telerik.Web.UI.RadComboBoxItem
        item13 = Me.__BuildControl__control122
        __ctrl.Add(item13)
        Dim item14 As Telerik.Web.UI.RadComboBoxItem
        item14 = Me.__BuildControl__control123
        __ctrl.Add(item14)
        Dim item15 As Telerik.Web.UI.RadComboBoxItem
        item15 = Me.__BuildControl__control124
        __ctrl.Add(item15)
        Dim item16 As Telerik.Web.UI.RadComboBoxItem
        item16 = Me.__BuildControl__control125
        __ctrl.Add(item16)
        Dim item17 As Telerik.Web.UI.RadComboBoxItem
        item17 = Me.__BuildControl__control126
        __ctrl.Add(item17)
        Dim item18 As Telerik.Web.UI.RadComboBoxItem
        item18 = Me.__BuildControl__control127
        __ctrl.Add(item18)
        Dim item19 As Telerik.Web.UI.RadComboBoxItem
        item19 = Me.__BuildControl__control128
        __ctrl.Add(item19)
        Dim item20 As Telerik.Web.UI.RadComboBoxItem
        item20 = Me.__BuildControl__control129
        __ctrl.Add(item20)
        Dim item21 As Telerik.Web.UI.RadComboBoxItem
        item21 = Me.__BuildControl__control130
        __ctrl.Add(item21)
        Dim item22 As Telerik.Web.UI.RadComboBoxItem
        item22 = Me.__BuildControl__control131
        __ctrl.Add(item22)
        Dim item23 As Telerik.Web.UI.RadComboBoxItem
        item23 = Me.__BuildControl__control132
        __ctrl.Add(item23)
        Dim item24 As Telerik.Web.UI.RadComboBoxItem
        item24 = Me.__BuildControl__control133
        __ctrl.Add(item24)
        Dim item25 As Telerik.Web.UI.RadComboBoxItem
        item25 = Me.__BuildControl__control134
        __ctrl.Add(item25)
        Dim item26 As Telerik.Web.UI.RadComboBoxItem
        item26 = Me.__BuildControl__control135
        __ctrl.Add(item26)
        Dim item27 As Telerik.Web.UI.RadComboBoxItem
        item27 = Me.__BuildControl__control136
        __ctrl.Add(item27)
        Dim item28 As Telerik.Web.UI.RadComboBoxItem
        item28 = Me.__BuildControl__control137
        __ctrl.Add(item28)
        Dim item29 As Telerik.Web.UI.RadComboBoxItem
        item29 = Me.__BuildControl__control138
        __ctrl.Add(item29)
        Dim item30 As Telerik.Web.UI.RadComboBoxItem
        item30 = Me.__BuildControl__control139
        __ctrl.Add(item30)
        Dim item31 As Telerik.Web.UI.RadComboBoxItem
        item31 = Me.__BuildControl__control140
        __ctrl.Add(item31)
        Dim item32 As Telerik.Web.UI.RadComboBoxItem
        item32 = Me.__BuildControl__control141
        __ctrl.Add(item32)
        Dim item33 As Telerik.Web.UI.RadComboBoxItem
        item33 = Me.__BuildControl__control142
        __ctrl.Add(item33)
        Dim item34 As Telerik.Web.UI.RadComboBoxItem
        item34 = Me.__BuildControl__control143
        __ctrl.Add(item34)
        Dim item35 As Telerik.Web.UI.RadComboBoxItem
        item35 = Me.__BuildControl__control144
        __ctrl.Add(item35)
        Dim item36 As Telerik.Web.UI.RadComboBoxItem
        item36 = Me.__BuildControl__control145
        __ctrl.Add(item36)
        Dim item37 As Telerik.Web.UI.RadComboBoxItem
        item37 = Me.__BuildControl__control146
        __ctrl.Add(item37)
        Dim item38 As Telerik.Web.UI.RadComboBoxItem
        item38 = Me.__BuildControl__control147
        __ctrl.Add(item38)
        Dim item39 As Telerik.Web.UI.RadComboBoxItem
        item39 = Me.__BuildControl__control148
        __ctrl.Add(item39)
        Dim item40 As Telerik.Web.UI.RadComboBoxItem
        item40 = Me.__BuildControl__control149
        __ctrl.Add(item40)
        Dim item41 As Telerik.Web.UI.RadComboBoxItem
        item41 = Me.__BuildControl__control150
        __ctrl.Add(item41)
        Dim item42 As Telerik.Web.UI.RadComboBoxItem
        item42 = Me.__BuildControl__control151
        __ctrl.Add(item42)
        Dim item43 As Telerik.Web.UI.RadComboBoxItem
        item43 = Me.__BuildControl__control152
        __ctrl.Add(item43)
        Dim item44 As Telerik.Web.UI.RadComboBoxItem
        item44 = Me.__BuildControl__control153
        __ctrl.Add(item44)
        Dim item45 As Telerik.Web.UI.RadComboBoxItem
        item45 = Me.__BuildControl__control154
        __ctrl.Add(item45)
        Dim item46 As Telerik.Web.UI.RadComboBoxItem
        item46 = Me.__BuildControl__control155
        __ctrl.Add(item46)
        Dim item47 As Telerik.Web.UI.RadComboBoxItem
        item47 = Me.__BuildControl__control156
        __ctrl.Add(item47)
        Dim item48 As Telerik.Web.UI.RadComboBoxItem
        item48 = Me.__BuildControl__control157
        __ctrl.Add(item48)
        Dim item49 As Telerik.Web.UI.RadComboBoxItem
        item49 = Me.__BuildControl__control158
        __ctrl.Add(item49)
        Dim item50 As Telerik.Web.UI.RadComboBoxItem
        item50 = Me.__BuildControl__control159
        __ctrl.Add(item50)
        Dim item51 As Telerik.Web.UI.RadComboBoxItem
        item51 = Me.__BuildControl__control160
        __ctrl.Add(item51)
        Dim item52 As Telerik.Web.UI.RadComboBoxItem
        item52 = Me.__BuildControl__control161
        __ctrl.Add(item52)
        Dim item53 As Telerik.Web.UI.RadComboBoxItem
        item53 = Me.__BuildControl__control162
        __ctrl.Add(item53)
        Dim item54 As Telerik.Web.UI.RadComboBoxItem
        item54 = Me.__BuildControl__control163
        __ctrl.Add(item54)
        Dim item55 As Telerik.Web.UI.RadComboBoxItem
        item55 = Me.__BuildControl__control164
        __ctrl.Add(item55)
        Dim item56 As Telerik.Web.UI.RadComboBoxItem
        item56 = Me.__BuildControl__control165
        __ctrl.Add(item56)
        Dim item57 As Telerik.Web.UI.RadComboBoxItem
        item57 = Me.__BuildControl__control166
        __ctrl.Add(item57)
        Dim item58 As Telerik.Web.UI.RadComboBoxItem
        item58 = Me.__BuildControl__control167
        __ctrl.Add(item58)
        Dim item59 As Telerik.Web.UI.RadComboBoxItem
        item59 = Me.__BuildControl__control168
        __ctrl.Add(item59)
        Dim item60 As Telerik.Web.UI.RadComboBoxItem
        item60 = Me.__BuildControl__control169
        __ctrl.Add(item60)
        Dim item61 As Telerik.Web.UI.RadComboBoxItem
        item61 = Me.__BuildControl__control170
        __ctrl.Add(item61)
        Dim item62 As Telerik.Web.UI.RadComboBoxItem
        item62 = Me.__BuildControl__control171
        __ctrl.Add(item62)
        Dim item63 As Telerik.Web.UI.RadComboBoxItem
        item63 = Me.__BuildControl__control172
        __ctrl.Add(item63)
        Dim item64 As Telerik.Web.UI.RadComboBoxItem
        item64 = Me.__BuildControl__control173
        __ctrl.Add(item64)
        Dim item65 As Telerik.Web.UI.RadComboBoxItem
        item65 = Me.__BuildControl__control174
        __ctrl.Add(item65)
        Dim item66 As Telerik.Web.UI.RadComboBoxItem
        item66 = Me.__BuildControl__control175
        __ctrl.Add(item66)
        Dim item67 As Telerik.Web.UI.RadComboBoxItem
        item67 = Me.__BuildControl__control176
        __ctrl.Add(item67)
        Dim item68 As Telerik.Web.UI.RadComboBoxItem
        item68 = Me.__BuildControl__control177
        __ctrl.Add(item68)
        Dim item69 As Telerik.Web.UI.RadComboBoxItem
        item69 = Me.__BuildControl__control178
        __ctrl.Add(item69)
        Dim item70 As Telerik.Web.UI.RadComboBoxItem
        item70 = Me.__BuildControl__control179
        __ctrl.Add(item70)
        Dim item71 As Telerik.Web.UI.RadComboBoxItem
        item71 = Me.__BuildControl__control180
        __ctrl.Add(item71)
        Dim item72 As Telerik.Web.UI.RadComboBoxItem
        item72 = Me.__BuildControl__control181
        __ctrl.Add(item72)
        Dim item73 As Telerik.Web.UI.RadComboBoxItem
        item73 = Me.__BuildControl__control182
        __ctrl.Add(item73)
        Dim item74 As Telerik.Web.UI.RadComboBoxItem
        item74 = Me.__BuildControl__control183
        __ctrl.Add(item74)
        Dim item75 As Telerik.Web.UI.RadComboBoxItem
        item75 = Me.__BuildControl__control184
        __ctrl.Add(item75)
        Dim item76 As Telerik.Web.UI.RadComboBoxItem
        item76 = Me.__BuildControl__control185
        __ctrl.Add(item76)
        Dim item77 As Telerik.Web.UI.RadComboBoxItem
        item77 = Me.__BuildControl__control186
        __ctrl.Add(item77)
        Dim item78 As Telerik.Web.UI.RadComboBoxItem
        item78 = Me.__BuildControl__control187
        __ctrl.Add(item78)
        Dim item79 As Telerik.Web.UI.RadComboBoxItem
        item79 = Me.__BuildControl__control188
        __ctrl.Add(item79)
        Dim item80 As Telerik.Web.UI.RadComboBoxItem
        item80 = Me.__BuildControl__control189
        __ctrl.Add(item80)
        Dim item81 As Telerik.Web.UI.RadComboBoxItem
        item81 = Me.__BuildControl__control190
        __ctrl.Add(item81)
        Dim item82 As Telerik.Web.UI.RadComboBoxItem
        item82 = Me.__BuildControl__control191
        __ctrl.Add(item82)
        Dim item83 As Telerik.Web.UI.RadComboBoxItem
        item83 = Me.__BuildControl__control192
        __ctrl.Add(item83)
        Dim item84 As Telerik.Web.UI.RadComboBoxItem
        item84 = Me.__BuildControl__control193
        __ctrl.Add(item84)
        Dim item85 As Telerik.Web.UI.RadComboBoxItem
        item85 = Me.__BuildControl__control194
        __ctrl.Add(item85)
        Dim item86 As Telerik.Web.UI.RadComboBoxItem
        item86 = Me.__BuildControl__control195
        __ctrl.Add(item86)
        Dim item87 As Telerik.Web.UI.RadComboBoxItem
        item87 = Me.__BuildControl__control196
        __ctrl.Add(item87)
        Dim item88 As Telerik.Web.UI.RadComboBoxItem
        item88 = Me.__BuildControl__control197
        __ctrl.Add(item88)
        Dim item89 As Telerik.Web.UI.RadComboBoxItem
        item89 = Me.__BuildControl__control198
        __ctrl.Add(item89)
        Dim item90 As Telerik.Web.UI.RadComboBoxItem
        item90 = Me.__BuildControl__control199
        __ctrl.Add(item90)
        Dim item91 As Telerik.Web.UI.RadComboBoxItem
        item91 = Me.__BuildControl__control200
        __ctrl.Add(item91)
        Dim item92 As Telerik.Web.UI.RadComboBoxItem
        item92 = Me.__BuildControl__control201
        __ctrl.Add(item92)
        Dim item93 As Telerik.Web.UI.RadComboBoxItem
        item93 = Me.__BuildControl__control202
        __ctrl.Add(item93)
        Dim item94 As Telerik.Web.UI.RadComboBoxItem
        item94 = Me.__BuildControl__control203
        __ctrl.Add(item94)
        Dim item95 As Telerik.Web.UI.RadComboBoxItem
        item95 = Me.__BuildControl__control204
        __ctrl.Add(item95)
        Dim item96 As Telerik.Web.UI.RadComboBoxItem
        item96 = Me.__BuildControl__control205
        __ctrl.Add(item96)
        Dim item97 As Telerik.Web.UI.RadComboBoxItem
        item97 = Me.__BuildControl__control206
        __ctrl.Add(item97)
        Dim item98 As Telerik.Web.UI.RadComboBoxItem
        item98 = Me.__BuildControl__control207
        __ctrl.Add(item98)
        Dim item99 As Telerik.Web.UI.RadComboBoxItem
        item99 = Me.__BuildControl__control208
        __ctrl.Add(item99)
        Dim item100 As Telerik.Web.UI.RadComboBoxItem
        item100 = Me.__BuildControl__control209
        __ctrl.Add(item100)
        Dim item101 As Telerik.Web.UI.RadComboBoxItem
        item101 = Me.__BuildControl__control210
        __ctrl.Add(item101)
        Dim item102 As Telerik.Web.UI.RadComboBoxItem
        item102 = Me.__BuildControl__control211
        __ctrl.Add(item102)
        Dim item103 As Telerik.Web.UI.RadComboBoxItem
        item103 = Me.__BuildControl__control212
        __ctrl.Add(item103)
        Dim item104 As Telerik.Web.UI.RadComboBoxItem
        item104 = Me.__BuildControl__control213
        __ctrl.Add(item104)
        Dim item105 As Telerik.Web.UI.RadComboBoxItem
        item105 = Me.__BuildControl__control214
        __ctrl.Add(item105)
        Dim item106 As Telerik.Web.UI.RadComboBoxItem
        item106 = Me.__BuildControl__control215
        __ctrl.Add(item106)
        Dim item107 As Telerik.Web.UI.RadComboBoxItem
        item107 = Me.__BuildControl__control216
        __ctrl.Add(item107)
        Dim item108 As Telerik.Web.UI.RadComboBoxItem
        item108 = Me.__BuildControl__control217
        __ctrl.Add(item108)
        Dim item109 As Telerik.Web.UI.RadComboBoxItem
        item109 = Me.__BuildControl__control218
        __ctrl.Add(item109)
        Dim item110 As Telerik.Web.UI.RadComboBoxItem
        item110 = Me.__BuildControl__control219
        __ctrl.Add(item110)
        Dim item111 As Telerik.Web.UI.RadComboBoxItem
        item111 = Me.__BuildControl__control220
        __ctrl.Add(item111)
        Dim item112 As Telerik.Web.UI.RadComboBoxItem
        item112 = Me.__BuildControl__control221
        __ctrl.Add(item112)
        Dim item113 As Telerik.Web.UI.RadComboBoxItem
        item113 = Me.__BuildControl__control222
        __ctrl.Add(item113)
        Dim item114 As Telerik.Web.UI.RadComboBoxItem
        item114 = Me.__BuildControl__control223
        __ctrl.Add(item114)
        Dim item115 As Telerik.Web.UI.RadComboBoxItem
        item115 = Me.__BuildControl__control224
        __ctrl.Add(item115)
        Dim item116 As Telerik.Web.UI.RadComboBoxItem
        item116 = Me.__BuildControl__control225
        __ctrl.Add(item116)
        Dim item117 As Telerik.Web.UI.RadComboBoxItem
        item117 = Me.__BuildControl__control226
        __ctrl.Add(item117)
        Dim item118 As Telerik.Web.UI.RadComboBoxItem
        item118 = Me.__BuildControl__control227
        __ctrl.Add(item118)
        Dim item119 As Telerik.Web.UI.RadComboBoxItem
        item119 = Me.__BuildControl__control228
        __ctrl.Add(item119)
        Dim item120 As Telerik.Web.UI.RadComboBoxItem
        item120 = Me.__BuildControl__control229
        __ctrl.Add(item120)
        Dim item121 As Telerik.Web.UI.RadComboBoxItem
        item121 = Me.__BuildControl__control230
        __ctrl.Add(item121)
        Dim item122 As Telerik.Web.UI.RadComboBoxItem
        item122 = Me.__BuildControl__control231
        __ctrl.Add(item122)
        Dim item123 As Telerik.Web.UI.RadComboBoxItem
        item123 = Me.__BuildControl__control232
        __ctrl.Add(item123)
        Dim item124 As Telerik.Web.UI.RadComboBoxItem
        item124 = Me.__BuildControl__control233
        __ctrl.Add(item124)
        Dim item125 As Telerik.Web.UI.RadComboBoxItem
        item125 = Me.__BuildControl__control234
        __ctrl.Add(item125)
        Dim item126 As Telerik.Web.UI.RadComboBoxItem
        item126 = Me.__BuildControl__control235
        __ctrl.Add(item126)
        Dim item127 As Telerik.Web.UI.RadComboBoxItem
        item127 = Me.__BuildControl__control236
        __ctrl.Add(item127)
        Dim item128 As Telerik.Web.UI.RadComboBoxItem
        item128 = Me.__BuildControl__control237
        __ctrl.Add(item128)
        Dim item129 As Telerik.Web.UI.RadComboBoxItem
        item129 = Me.__BuildControl__control238
        __ctrl.Add(item129)
        Dim item130 As Telerik.Web.UI.RadComboBoxItem
        item130 = Me.__BuildControl__control239
        __ctrl.Add(item130)
        Dim item131 As Telerik.Web.UI.RadComboBoxItem
        item131 = Me.__BuildControl__control240
        __ctrl.Add(item131)
        Dim item132 As Telerik.Web.UI.RadComboBoxItem
        item132 = Me.__BuildControl__control241
        __ctrl.Add(item132)
        Dim item133 As Telerik.Web.UI.RadComboBoxItem
        item133 = Me.__BuildControl__control242
        __ctrl.Add(item133)
        Dim item134 As Telerik.Web.UI.RadComboBoxItem
        item134 = Me.__BuildControl__control243
        __ctrl.Add(item134)
        Dim item135 As Telerik.Web.UI.RadComboBoxItem
        item135 = Me.__BuildControl__control244
        __ctrl.Add(item135)
        Dim item136 As Telerik.Web.UI.RadComboBoxItem
        item136 = Me.__BuildControl__control245
        __ctrl.Add(item136)
        Dim item137 As Telerik.Web.UI.RadComboBoxItem
        item137 = Me.__BuildControl__control246
        __ctrl.Add(item137)
        Dim item138 As Telerik.Web.UI.RadComboBoxItem
        item138 = Me.__BuildControl__control247
        __ctrl.Add(item138)
        Dim item139 As Telerik.Web.UI.RadComboBoxItem
        item139 = Me.__BuildControl__control248
        __ctrl.Add(item139)
        Dim item140 As Telerik.Web.UI.RadComboBoxItem
        item140 = Me.__BuildControl__control249
        __ctrl.Add(item140)
        Dim item141 As Telerik.Web.UI.RadComboBoxItem
        item141 = Me.__BuildControl__control250
        __ctrl.Add(item141)
        Dim item142 As Telerik.Web.UI.RadComboBoxItem
        item142 = Me.__BuildControl__control251
        ' This is the last entry. The Western European (Windows) item therefore appears at the
        ' bottom of the open list.
        __ctrl.Add(item142)
    End Sub

    ''' <summary>
    ''' Each encoding builder follows the same pattern. It makes a new item, applies the page skin,
    ''' and sets a display name, the value the selection carries, and a tooltip that repeats the
    ''' value after "CodePage = ".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control244() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem
        item.ApplyStyleSheetSkin(Me)
        ' Text is only what the user reads. Code that stores or compares the choice sees Value, on
        ' the next line, instead.
        item.Text = "US-ASCII"
        item.Value = "us-ascii"
        ' The tooltip copies the value by hand. If the value is edited, this string has to be
        ' edited to match or the hover text will show the old value.
        item.ToolTip = "CodePage = us-ascii"
        Return item
    End Function 'BuildControl__control244

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control245() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem
        item.ApplyStyleSheetSkin(Me)
        ' The builders from control244 to control251 produce entries ordered by display text. A
        ' new encoding among these belongs at its alphabetical spot in the filler's sequence.
        item.Text = "Vietnamese (Windows)"
        item.Value = "windows-1258"
        item.ToolTip = "CodePage = windows-1258"
        Return item
    End Function 'BuildControl__control245

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control246() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Wang Taiwan"
        ' Values come in mixed forms, some with an x- prefix or an ibm prefix. Each value is kept
        ' exactly as written because it is the string the selection yields.
        item.Value = "x-cp20005"
        item.ToolTip = "CodePage = x-cp20005"
        Return item
    End Function 'BuildControl__control246

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control247() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Western European (DOS)"
        item.Value = "ibm850"
        item.ToolTip = "CodePage = ibm850"
        Return item
    End Function 'BuildControl__control247

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control248() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Western European (IA5)"
        item.Value = "x-IA5"
        item.ToolTip = "CodePage = x-IA5"
        Return item
    End Function 'BuildControl__control248

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control249() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Western European (ISO)"
        ' This is the ISO Latin-1 entry. Its display text differs from the DOS, IA5, Mac and
        ' Windows entries only in the bracketed part, so tell these five apart by value.
        item.Value = "iso-8859-1"
        item.ToolTip = "CodePage = iso-8859-1"
        Return item
    End Function 'BuildControl__control249

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control250() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Western European (Mac)"
        item.Value = "macintosh"
        item.ToolTip = "CodePage = macintosh"
        Return item
    End Function 'BuildControl__control250

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control251() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Western European (Windows)"
        ' The value keeps its capital W exactly as written. An exact, case-sensitive match against
        ' this value needs the same casing.
        item.Value = "Windows-1252"
        item.ToolTip = "CodePage = Windows-1252"
        Return item
    End Function 'BuildControl__control251

    ''' <summary>
    ''' Builds the horizontal checkbox list of password modify rights and stores it in the
    ''' ModifyPermission field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlModifyPermission() As System.Web.UI.WebControls.CheckBoxList
        Me.ModifyPermission = New System.Web.UI.WebControls.CheckBoxList
        Me.ModifyPermission.ApplyStyleSheetSkin(Me)
        Me.ModifyPermission.ID = "ModifyPermission"
        Me.ModifyPermission.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' With AutoPostBack on, ticking or clearing any box posts the page back at once. The
        ' server sees each change immediately rather than only when a form is submitted.
        Me.ModifyPermission.AutoPostBack = True
        ' The three checkboxes are added by the filler below, in the order Add, Edit, Delete.
        Me.__BuildControl__control252(Me.ModifyPermission.Items)
        Return Me.ModifyPermission
    End Function 'BuildControlModifyPermission

    ''' <summary>
    ''' This fixes the indexes at 0 for Add, 1 for Edit and 2 for Delete. Code that reads the boxes
    ''' by position depends on this order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control252(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item As System.Web.UI.WebControls.ListItem
        item = Me.__BuildControl__control253
        __ctrl.Add(item)
        Dim item1 As System.Web.UI.WebControls.ListItem
        item1 = Me.__BuildControl__control254
        __ctrl.Add(item1)
        Dim item2 As System.Web.UI.WebControls.ListItem
        item2 = Me.__BuildControl__control255
        __ctrl.Add(item2)
    End Sub

    ''' <summary>
    ''' All three permission items carry the same value, "True". A lookup by value, such as setting
    ''' SelectedValue, always lands on the first match, Add Passwords. Tell the items apart by index
    ''' or text. No item sets Selected, so every box starts cleared.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control253() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem
        item.Value = "True"
        item.Text = "Add Passwords"
        Return item
    End Function 'BuildControl__control253

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control254() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem
        item.Value = "True"
        item.Text = "Edit Passwords"
        Return item
    End Function 'BuildControl__control254

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control255() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem
        item.Value = "True"
        item.Text = "Delete Passwords"
        Return item
    End Function 'BuildControl__control255

    ''' <summary>
    ''' Builds an info icon whose hover text explains guest permissions on a Password List.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage5() As System.Web.UI.WebControls.Image
        Me.Image5 = New System.Web.UI.WebControls.Image
        Me.Image5.ApplyStyleSheetSkin(Me)
        Me.Image5.ID = "Image5"
        Me.Image5.ImageUrl = "~/images/comment.png"
        Me.Image5.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsMiddle
        ' The two literals join into one sentence. The split inside the word "password" exists
        ' only in the source. The <br> tag is part of the tooltip string itself.
        Me.Image5.ToolTip = "Guest permissions are applied to a Password List when <br>access to individual pas" & _
        "sword records is granted"
        Return Me.Image5
    End Function 'BuildControlImage5

    ''' <summary>
    ''' Builds the guest-create Yes/No radio list. Unlike the permission checkboxes it has no
    ''' AutoPostBack, so a change reaches the server only with the next postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGuestCanCreatePasswords() As System.Web.UI.WebControls.RadioButtonList
        Me.GuestCanCreatePasswords = New System.Web.UI.WebControls.RadioButtonList
        Me.GuestCanCreatePasswords.ApplyStyleSheetSkin(Me)
        Me.GuestCanCreatePasswords.ID = "GuestCanCreatePasswords"
        Me.GuestCanCreatePasswords.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' The filler adds Yes then No, which puts Yes at index 0 and No at index 1.
        Me.__BuildControl__control256(Me.GuestCanCreatePasswords.Items)
        Return Me.GuestCanCreatePasswords
    End Function 'BuildControlGuestCanCreatePasswords

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control256(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item As System.Web.UI.WebControls.ListItem
        item = Me.__BuildControl__control257
        __ctrl.Add(item)
        Dim item1 As System.Web.UI.WebControls.ListItem
        item1 = Me.__BuildControl__control258
        __ctrl.Add(item1)
    End Sub

    ''' <summary>
    ''' The value strings are "True" and "False", so the posted selection can be read with
    ''' Boolean.Parse. Yes is pre-selected, making guest creation default to allowed until saved
    ''' settings replace it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control257() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function 'BuildControl__control257

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control258() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function 'BuildControl__control258

    ''' <summary>
    ''' Builds the info icon that explains what choosing No means for copy, move and link targets.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage8() As System.Web.UI.WebControls.Image
        Me.Image8 = New System.Web.UI.WebControls.Image
        Me.Image8.ApplyStyleSheetSkin(Me)
        Me.Image8.ID = "Image8"
        Me.Image8.ImageUrl = "~/images/comment.png"
        Me.Image8.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsMiddle
        Me.Image8.ToolTip = "If you select No for this option, the users can only copy/move/link to <br>Passwor" & _
        "d Lists they have Modify or Admin rights to"
        Return Me.Image8
    End Function 'BuildControlImage8

    ''' <summary>
    ''' Builds the Yes/No list for copy and move with view access. It uses the same two-item layout
    ''' as the guest option but with the opposite default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyMoveForViewAccess() As System.Web.UI.WebControls.RadioButtonList
        Me.CopyMoveForViewAccess = New System.Web.UI.WebControls.RadioButtonList
        Me.CopyMoveForViewAccess.ApplyStyleSheetSkin(Me)
        Me.CopyMoveForViewAccess.ID = "CopyMoveForViewAccess"
        Me.CopyMoveForViewAccess.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control259(Me.CopyMoveForViewAccess.Items)
        Return Me.CopyMoveForViewAccess
    End Function 'BuildControlCopyMoveForViewAccess

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control259(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item As System.Web.UI.WebControls.ListItem
        item = Me.__BuildControl__control260
        __ctrl.Add(item)
        Dim item1 As System.Web.UI.WebControls.ListItem
        item1 = Me.__BuildControl__control261
        __ctrl.Add(item1)
    End Sub

    ''' <summary>
    ''' The Yes item here is not pre-selected. The default comes from its sibling below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control260() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function 'BuildControl__control260

    ''' <summary>
    ''' No is pre-selected, so the setting starts as "False". Each Yes/No list in this file
    ''' pre-selects exactly one of its two items.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control261() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function 'BuildControl__control261

    ''' <summary>
    ''' Builds the Yes/No list for copy and move across all lists. It is horizontal and has no
    ''' AutoPostBack.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyMoveViewAllLists() As System.Web.UI.WebControls.RadioButtonList
        Me.CopyMoveViewAllLists = New System.Web.UI.WebControls.RadioButtonList
        Me.CopyMoveViewAllLists.ApplyStyleSheetSkin(Me)
        Me.CopyMoveViewAllLists.ID = "CopyMoveViewAllLists"
        Me.CopyMoveViewAllLists.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control262(Me.CopyMoveViewAllLists.Items)
        Return Me.CopyMoveViewAllLists
    End Function 'BuildControlCopyMoveViewAllLists

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control262(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item As System.Web.UI.WebControls.ListItem
        item = Me.__BuildControl__control263
        __ctrl.Add(item)
        Dim item1 As System.Web.UI.WebControls.ListItem
        item1 = Me.__BuildControl__control264
        __ctrl.Add(item1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control263() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function 'BuildControl__control263

    ''' <summary>
    ''' No is the default here too, so a fresh form posts "False" for this option unless the user
    ''' changes it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control264() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function 'BuildControl__control264

    ''' <summary>
    ''' Builds the info icon saying this setting affects the regular user interface and not
    ''' administrators in the Administration area.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage4() As System.Web.UI.WebControls.Image
        Me.Image4 = New System.Web.UI.WebControls.Image
        Me.Image4.ApplyStyleSheetSkin(Me)
        Me.Image4.ID = "Image4"
        Me.Image4.ImageUrl = "~/images/comment.png"
        Me.Image4.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsMiddle
        ' Three literals join into one tooltip. The break inside "area" exists only in the source.
        ' Edit the text as a whole so the words still join up.
        Me.Image4.ToolTip = "This only applies to the main interface that regular users have access to, and doe" & _
        "s <br>not affect Security Administrators whilst working in the 'Administration' a" & _
        "rea"
        Return Me.Image4
    End Function 'BuildControlImage4

    ''' <summary>
    ''' Builds the Yes/No list that controls whether user searches are limited to common groups. It
    ''' defaults to No through its second item.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRestrictUserSearchToCommonGroups() As System.Web.UI.WebControls.RadioButtonList
        Me.RestrictUserSearchToCommonGroups = New System.Web.UI.WebControls.RadioButtonList
        Me.RestrictUserSearchToCommonGroups.ApplyStyleSheetSkin(Me)
        Me.RestrictUserSearchToCommonGroups.ID = "RestrictUserSearchToCommonGroups"
        Me.RestrictUserSearchToCommonGroups.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control265(Me.RestrictUserSearchToCommonGroups.Items)
        Return Me.RestrictUserSearchToCommonGroups
    End Function 'BuildControlRestrictUserSearchToCommonGroups

    ''' <summary>
    ''' Yes is added first and No second. The selected index is 1 on a fresh form because the No
    ''' item is the one marked Selected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control265(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item As System.Web.UI.WebControls.ListItem
        item = Me.__BuildControl__control266
        __ctrl.Add(item)
        Dim item1 As System.Web.UI.WebControls.ListItem
        item1 = Me.__BuildControl__control267
        __ctrl.Add(item1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control266() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function 'BuildControl__control266

    ''' <summary>
    ''' Being pre-selected, this item makes the search restriction start off unless stored settings
    ''' select Yes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control267() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function 'BuildControl__control267

    ''' <summary>
    ''' Builds an info icon whose hover text says private Password Lists where the user would be
    ''' List Administrator are excluded.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage6() As System.Web.UI.WebControls.Image
        Me.Image6 = New System.Web.UI.WebControls.Image
        Me.Image6.ApplyStyleSheetSkin(Me)
        Me.Image6.ID = "Image6"
        Me.Image6.ImageUrl = "~/images/comment.png"
        Me.Image6.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsMiddle
        ' This tooltip is a single literal with no markup.
        Me.Image6.ToolTip = "Excludes Private Password Lists where user will be the List Administrator"
        Return Me.Image6
    End Function 'BuildControlImage6

    ''' <summary>
    ''' Fills whichever list collection it is given with three access levels. The order is List
    ''' Administrator, then Modify, then View, at indexes 0 to 2.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control268(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item As System.Web.UI.WebControls.ListItem
        item = Me.__BuildControl__control269
        __ctrl.Add(item)
        Dim item1 As System.Web.UI.WebControls.ListItem
        item1 = Me.__BuildControl__control270
        __ctrl.Add(item1)
        Dim item2 As System.Web.UI.WebControls.ListItem
        item2 = Me.__BuildControl__control271
        __ctrl.Add(item2)
    End Sub

    ''' <summary>
    ''' Each access level carries a one-letter value: A for List Administrator, M for Modify, V for
    ''' View. Code reading the selection gets the letter, not the text. A is pre-selected, so a
    ''' collection filled here starts on List Administrator.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control269() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem
        item.Value = "A"
        item.Selected = True
        item.Text = "List Administrator"
        Return item
    End Function 'BuildControl__control269

    ''' <summary>
    ''' M has no Selected flag, leaving A as the only pre-selected entry.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control270() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem
        item.Value = "M"
        item.Text = "Modify"
        Return item
    End Function 'BuildControl__control270

    ''' <summary>
    ''' View is the last entry at index 2. Its value "V" is the string stored or compared when this
    ''' level is chosen.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control271() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem
        item.Value = "V"
        item.Text = "View"
        Return item
    End Function 'BuildControl__control271

End Class
End Namespace
