Namespace ASP
Partial Public Class passwords_shared_addpasswordlist_aspx
    Inherits Global.passwords_Shared_addpasswordlist

    '''<summary>
    '''__BuildControl__control112 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control112() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Japanese (EUC)"

        item.Value = "euc-jp"

        item.ToolTip = "CodePage = euc-jp"

        '-- end: __BuildControl__control112 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control113 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control113() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Japanese (JIS 0208-1990 and 0212-1990)"

        item.Value = "EUC-JP"

        item.ToolTip = "CodePage = EUC-JP"

        '-- end: __BuildControl__control113 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control114 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control114() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Japanese (JIS)"

        item.Value = "iso-2022-jp"

        item.ToolTip = "CodePage = iso-2022-jp"

        '-- end: __BuildControl__control114 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control115 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control115() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Japanese (JIS-Allow 1 byte Kana - SO/SI)"

        item.Value = "iso-2022-jp"

        item.ToolTip = "CodePage = iso-2022-jp"

        '-- end: __BuildControl__control115 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control116 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control116() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Japanese (JIS-Allow 1 byte Kana)"

        item.Value = "csISO2022JP"

        item.ToolTip = "CodePage = csISO2022JP"

        '-- end: __BuildControl__control116 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control117 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control117() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Japanese (Mac)"

        item.Value = "x-mac-japanese"

        item.ToolTip = "CodePage = x-mac-japanese"

        '-- end: __BuildControl__control117 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control118 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control118() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Japanese (Shift-JIS)"

        item.Value = "shift_jis"

        item.ToolTip = "CodePage = shift_jis"

        '-- end: __BuildControl__control118 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control119 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control119() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Korean"

        item.Value = "ks_c_5601-1987"

        item.ToolTip = "CodePage = ks_c_5601-1987"

        '-- end: __BuildControl__control119 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control120 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control120() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Korean (EUC)"

        item.Value = "euc-kr"

        item.ToolTip = "CodePage = euc-kr"

        '-- end: __BuildControl__control120 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control121 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control121() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Korean (ISO)"

        item.Value = "iso-2022-kr"

        item.ToolTip = "CodePage = iso-2022-kr"

        '-- end: __BuildControl__control121 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control122 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control122() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Korean (Johab)"

        item.Value = "Johab"

        item.ToolTip = "CodePage = Johab"

        '-- end: __BuildControl__control122 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control123 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control123() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Korean (Mac)"

        item.Value = "x-mac-korean"

        item.ToolTip = "CodePage = x-mac-korean"

        '-- end: __BuildControl__control123 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control124 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control124() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Korean Wansung"

        item.Value = "x-cp20949"

        item.ToolTip = "CodePage = x-cp20949"

        '-- end: __BuildControl__control124 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control125 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control125() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Latin 3 (ISO)"

        item.Value = "iso-8859-3"

        item.ToolTip = "CodePage = iso-8859-3"

        '-- end: __BuildControl__control125 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control126 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control126() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Latin 9 (ISO)"

        item.Value = "iso-8859-15"

        item.ToolTip = "CodePage = iso-8859-15"

        '-- end: __BuildControl__control126 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control127 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control127() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Nordic (DOS)"

        item.Value = "IBM865"

        item.ToolTip = "CodePage = IBM865"

        '-- end: __BuildControl__control127 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control128 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control128() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Norwegian (IA5)"

        item.Value = "x-IA5-Norwegian"

        item.ToolTip = "CodePage = x-IA5-Norwegian"

        '-- end: __BuildControl__control128 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control129 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control129() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "OEM Cyrillic"

        item.Value = "IBM855"

        item.ToolTip = "CodePage = IBM855"

        '-- end: __BuildControl__control129 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control130 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control130() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "OEM Multilingual Latin I"

        item.Value = "IBM00858"

        item.ToolTip = "CodePage = IBM00858"

        '-- end: __BuildControl__control130 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control131 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control131() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "OEM United States"

        item.Value = "IBM437"

        item.ToolTip = "CodePage = IBM437"

        '-- end: __BuildControl__control131 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control132 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control132() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Portuguese (DOS)"

        item.Value = "IBM860"

        item.ToolTip = "CodePage = IBM860"

        '-- end: __BuildControl__control132 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control133 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control133() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Romanian (Mac)"

        item.Value = "x-mac-romanian"

        item.ToolTip = "CodePage = x-mac-romanian"

        '-- end: __BuildControl__control133 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control134 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control134() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Swedish (IA5)"

        item.Value = "x-IA5-Swedish"

        item.ToolTip = "CodePage = x-IA5-Swedish"

        '-- end: __BuildControl__control134 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control135 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control135() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "T.61"

        item.Value = "x-cp20261"

        item.ToolTip = "CodePage = x-cp20261"

        '-- end: __BuildControl__control135 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control136 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control136() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "TCA Taiwan"

        item.Value = "x-cp20001"

        item.ToolTip = "CodePage = x-cp20001"

        '-- end: __BuildControl__control136 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control137 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control137() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "TeleText Taiwan"

        item.Value = "x-cp20004"

        item.ToolTip = "CodePage = x-cp20004"

        '-- end: __BuildControl__control137 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control138 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control138() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Thai (Mac)"

        item.Value = "x-mac-thai"

        item.ToolTip = "CodePage = x-mac-thai"

        '-- end: __BuildControl__control138 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control139 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control139() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Thai (Windows)"

        item.Value = "windows-874"

        item.ToolTip = "CodePage = windows-874"

        '-- end: __BuildControl__control139 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control140 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control140() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Turkish (DOS)"

        item.Value = "ibm857"

        item.ToolTip = "CodePage = ibm857"

        '-- end: __BuildControl__control140 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control141 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control141() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Turkish (ISO)"

        item.Value = "iso-8859-9"

        item.ToolTip = "CodePage = iso-8859-9"

        '-- end: __BuildControl__control141 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control142 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control142() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Turkish (Mac)"

        item.Value = "x-mac-turkish"

        item.ToolTip = "CodePage = x-mac-turkish"

        '-- end: __BuildControl__control142 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control143 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control143() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Turkish (Windows)"

        item.Value = "windows-1254"

        item.ToolTip = "CodePage = windows-1254"

        '-- end: __BuildControl__control143 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control144 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control144() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Ukrainian (Mac)"

        item.Value = "x-mac-ukrainian"

        item.ToolTip = "CodePage = x-mac-ukrainian"

        '-- end: __BuildControl__control144 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control145 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control145() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Unicode"

        item.Value = "utf-16"

        item.ToolTip = "CodePage = utf-16"

        '-- end: __BuildControl__control145 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control146 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control146() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Unicode (Big endian)"

        item.Value = "unicodeFFFE"

        item.ToolTip = "CodePage = unicodeFFFE"

        '-- end: __BuildControl__control146 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control147 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control147() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Unicode (UTF-32 Big endian)"

        item.Value = "utf-32BE"

        item.ToolTip = "CodePage = utf-32BE"

        '-- end: __BuildControl__control147 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control148 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control148() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Unicode (UTF-32)"

        item.Value = "utf-32"

        item.ToolTip = "CodePage = utf-32"

        '-- end: __BuildControl__control148 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control149 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control149() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Unicode (UTF-7)"

        item.Value = "utf-7"

        item.ToolTip = "CodePage = utf-7"

        '-- end: __BuildControl__control149 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control150 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control150() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Unicode (UTF-8)"

        item.Value = "utf-8"

        item.ToolTip = "CodePage = utf-8"

        '-- end: __BuildControl__control150 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control151 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control151() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "US-ASCII"

        item.Value = "us-ascii"

        item.ToolTip = "CodePage = us-ascii"

        '-- end: __BuildControl__control151 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control152 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control152() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Vietnamese (Windows)"

        item.Value = "windows-1258"

        item.ToolTip = "CodePage = windows-1258"

        '-- end: __BuildControl__control152 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control153 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control153() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Wang Taiwan"

        item.Value = "x-cp20005"

        item.ToolTip = "CodePage = x-cp20005"

        '-- end: __BuildControl__control153 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control154 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control154() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Western European (DOS)"

        item.Value = "ibm850"

        item.ToolTip = "CodePage = ibm850"

        '-- end: __BuildControl__control154 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control155 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control155() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Western European (IA5)"

        item.Value = "x-IA5"

        item.ToolTip = "CodePage = x-IA5"

        '-- end: __BuildControl__control155 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control156 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control156() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Western European (ISO)"

        item.Value = "iso-8859-1"

        item.ToolTip = "CodePage = iso-8859-1"

        '-- end: __BuildControl__control156 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control157 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control157() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Western European (Mac)"

        item.Value = "macintosh"

        item.ToolTip = "CodePage = macintosh"

        '-- end: __BuildControl__control157 method
        Return item

    End Function

    '''<summary>
    '''__BuildControl__control158 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control158() As Telerik.Web.UI.RadComboBoxItem

        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem

        item.ApplyStyleSheetSkin(Me)

        item.Text = "Western European (Windows)"

        item.Value = "Windows-1252"

        item.ToolTip = "CodePage = Windows-1252"

        '-- end: __BuildControl__control158 method
        Return item

    End Function
End Class
End Namespace
