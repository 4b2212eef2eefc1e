' Builds the entries of a drop-down list of text encodings for a system settings page, one factory
' function per entry, inside a partial page class that derives from admin_systemsettings_default.
' Every function does the same three steps: create a new RadComboBoxItem, apply the page's style
' sheet skin to it, then set its display label, its value and a tooltip before returning it. The
' functions share no fields and do not call one another, so the order of the entries in the list
' depends only on the order in which the caller adds the returned items. Each value is an encoding
' name, and each tooltip repeats that value after the fixed prefix "CodePage = ".
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Imports Telerik
Imports Telerik.Web.UI


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Each call returns a new item, so no two list entries ever share one instance; the user sees
    ''' "Icelandic (DOS)", while the item reports "ibm861" as its value.
    ''' </summary>
    Private Function __BuildControl__control190() As Telerik.Web.UI.RadComboBoxItem
        ' The Nothing initializer is never returned, because the next line always assigns a new
        ' item before anything reads ctrl.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ' The skin is applied before any property is set, so the Text, Value and ToolTip assigned
        ' below take precedence over anything the page's style sheet theme supplies for this item
        ' type. Moving this call after those assignments could let skin values overwrite them.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Icelandic (DOS)"
        ctrl.Value = "ibm861"
        ' The tooltip is built by hand as "CodePage = " plus the value, giving "CodePage = ibm861"
        ' here; nothing keeps the two in step, so a change to Value needs the same change here.
        ctrl.ToolTip = "CodePage = ibm861"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the "IBM5550 Taiwan" entry, whose value "x-cp20003" is the string a selection of this
    ''' label yields.
    ''' </summary>
    Private Function __BuildControl__control191() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM5550 Taiwan"
        ctrl.Value = "x-cp20003"
        ctrl.ToolTip = "CodePage = x-cp20003"
        Return ctrl
    End Function

    ''' <summary>
    ''' Follows the same pattern as the other builders; the tooltip again mirrors the value, so it
    ''' reads "CodePage = ibm861".
    ''' </summary>
    Private Function __BuildControl__control192() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Icelandic (DOS)"
        ctrl.Value = "ibm861"
        ctrl.ToolTip = "CodePage = ibm861"
        Return ctrl
    End Function

    ''' <summary>
    ''' The Mac Icelandic entry, which uses the lowercase name "x-mac-icelandic" as both its value
    ''' and the tail of its tooltip.
    ''' </summary>
    Private Function __BuildControl__control193() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Icelandic (Mac)"
        ctrl.Value = "x-mac-icelandic"
        ctrl.ToolTip = "CodePage = x-mac-icelandic"
        Return ctrl
    End Function

    ''' <summary>
    ''' Starts the ISCII run of builders, each of which differs from the others only in the label
    ''' and the "x-iscii-" suffix; here the suffix is "as".
    ''' </summary>
    Private Function __BuildControl__control194() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Assamese"
        ctrl.Value = "x-iscii-as"
        ctrl.ToolTip = "CodePage = x-iscii-as"
        Return ctrl
    End Function

    ''' <summary>
    ''' The ISCII Bengali entry, whose value suffix is "be".
    ''' </summary>
    Private Function __BuildControl__control195() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Bengali"
        ctrl.Value = "x-iscii-be"
        ctrl.ToolTip = "CodePage = x-iscii-be"
        Return ctrl
    End Function

    ''' <summary>
    ''' The ISCII Devanagari entry, whose value suffix is "de", so its tooltip reads "CodePage =
    ''' x-iscii-de".
    ''' </summary>
    Private Function __BuildControl__control196() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Devanagari"
        ctrl.Value = "x-iscii-de"
        ctrl.ToolTip = "CodePage = x-iscii-de"
        Return ctrl
    End Function

    ''' <summary>
    ''' The ISCII Gujarati entry, whose value suffix is "gu".
    ''' </summary>
    Private Function __BuildControl__control197() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Gujarati"
        ctrl.Value = "x-iscii-gu"
        ctrl.ToolTip = "CodePage = x-iscii-gu"
        Return ctrl
    End Function

    ''' <summary>
    ''' The ISCII Kannada entry, whose value suffix is "ka".
    ''' </summary>
    Private Function __BuildControl__control198() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Kannada"
        ctrl.Value = "x-iscii-ka"
        ctrl.ToolTip = "CodePage = x-iscii-ka"
        Return ctrl
    End Function

    ''' <summary>
    ''' The ISCII Malayalam entry, whose value suffix is "ma".
    ''' </summary>
    Private Function __BuildControl__control199() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Malayalam"
        ctrl.Value = "x-iscii-ma"
        ctrl.ToolTip = "CodePage = x-iscii-ma"
        Return ctrl
    End Function

    ''' <summary>
    ''' The ISCII Oriya entry, whose value suffix is "or".
    ''' </summary>
    Private Function __BuildControl__control200() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Oriya"
        ctrl.Value = "x-iscii-or"
        ctrl.ToolTip = "CodePage = x-iscii-or"
        Return ctrl
    End Function

    ''' <summary>
    ''' The ISCII Punjabi entry, whose value suffix is "pa".
    ''' </summary>
    Private Function __BuildControl__control201() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Punjabi"
        ctrl.Value = "x-iscii-pa"
        ctrl.ToolTip = "CodePage = x-iscii-pa"
        Return ctrl
    End Function

    ''' <summary>
    ''' The ISCII Tamil entry, whose value suffix is "ta".
    ''' </summary>
    Private Function __BuildControl__control202() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Tamil"
        ctrl.Value = "x-iscii-ta"
        ctrl.ToolTip = "CodePage = x-iscii-ta"
        Return ctrl
    End Function

    ''' <summary>
    ''' The ISCII Telugu entry, whose value suffix is "te", and the last entry in the ISCII run.
    ''' </summary>
    Private Function __BuildControl__control203() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Telugu"
        ctrl.Value = "x-iscii-te"
        ctrl.ToolTip = "CodePage = x-iscii-te"
        Return ctrl
    End Function

    ''' <summary>
    ''' The label "ISO-6937" and the value "x-cp20269" differ completely, so the label cannot be
    ''' used to recover the value; only Value carries the encoding name.
    ''' </summary>
    Private Function __BuildControl__control204() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISO-6937"
        ctrl.Value = "x-cp20269"
        ctrl.ToolTip = "CodePage = x-cp20269"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Japanese (EUC)" entry, whose value is written in lowercase as "euc-jp".
    ''' </summary>
    Private Function __BuildControl__control205() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (EUC)"
        ctrl.Value = "euc-jp"
        ctrl.ToolTip = "CodePage = euc-jp"
        Return ctrl
    End Function

    ''' <summary>
    ''' The value here is written in uppercase as "EUC-JP". Each value is stored exactly as written,
    ''' so any comparison made against it sees the case difference.
    ''' </summary>
    Private Function __BuildControl__control206() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (JIS 0208-1990 and 0212-1990)"
        ctrl.Value = "EUC-JP"
        ctrl.ToolTip = "CodePage = EUC-JP"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Japanese (JIS)" entry, whose value is "iso-2022-jp".
    ''' </summary>
    Private Function __BuildControl__control207() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (JIS)"
        ctrl.Value = "iso-2022-jp"
        ctrl.ToolTip = "CodePage = iso-2022-jp"
        Return ctrl
    End Function

    ''' <summary>
    ''' The label adds the SO/SI detail, while the value and tooltip stay "iso-2022-jp".
    ''' </summary>
    Private Function __BuildControl__control208() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (JIS-Allow 1 byte Kana - SO/SI)"
        ctrl.Value = "iso-2022-jp"
        ctrl.ToolTip = "CodePage = iso-2022-jp"
        Return ctrl
    End Function

    ''' <summary>
    ''' The value "csISO2022JP" is mixed case and is stored unchanged, so the tooltip shows
    ''' "CodePage = csISO2022JP" exactly.
    ''' </summary>
    Private Function __BuildControl__control209() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (JIS-Allow 1 byte Kana)"
        ctrl.Value = "csISO2022JP"
        ctrl.ToolTip = "CodePage = csISO2022JP"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Japanese (Mac)" entry, whose value is "x-mac-japanese".
    ''' </summary>
    Private Function __BuildControl__control210() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (Mac)"
        ctrl.Value = "x-mac-japanese"
        ctrl.ToolTip = "CodePage = x-mac-japanese"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Japanese (Shift-JIS)" entry. Its value "shift_jis" uses an underscore, and the tooltip
    ''' reproduces it character for character.
    ''' </summary>
    Private Function __BuildControl__control211() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (Shift-JIS)"
        ctrl.Value = "shift_jis"
        ctrl.ToolTip = "CodePage = shift_jis"
        Return ctrl
    End Function

    ''' <summary>
    ''' The plain "Korean" label maps to "ks_c_5601-1987", so selecting this entry yields that
    ''' longer name rather than the label.
    ''' </summary>
    Private Function __BuildControl__control212() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Korean"
        ctrl.Value = "ks_c_5601-1987"
        ctrl.ToolTip = "CodePage = ks_c_5601-1987"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Korean (EUC)" entry, whose value is "euc-kr".
    ''' </summary>
    Private Function __BuildControl__control213() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Korean (EUC)"
        ctrl.Value = "euc-kr"
        ctrl.ToolTip = "CodePage = euc-kr"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Korean (ISO)" entry, whose value is "iso-2022-kr".
    ''' </summary>
    Private Function __BuildControl__control214() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Korean (ISO)"
        ctrl.Value = "iso-2022-kr"
        ctrl.ToolTip = "CodePage = iso-2022-kr"
        Return ctrl
    End Function

    ''' <summary>
    ''' Here the value "Johab" matches the word in the label's parentheses, unlike most entries,
    ''' where label and value differ.
    ''' </summary>
    Private Function __BuildControl__control215() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Korean (Johab)"
        ctrl.Value = "Johab"
        ctrl.ToolTip = "CodePage = Johab"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Korean (Mac)" entry, whose value is "x-mac-korean".
    ''' </summary>
    Private Function __BuildControl__control216() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Korean (Mac)"
        ctrl.Value = "x-mac-korean"
        ctrl.ToolTip = "CodePage = x-mac-korean"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Korean Wansung" entry, whose value is "x-cp20949".
    ''' </summary>
    Private Function __BuildControl__control217() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Korean Wansung"
        ctrl.Value = "x-cp20949"
        ctrl.ToolTip = "CodePage = x-cp20949"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Latin 3 (ISO)" entry. The number in the label is not the number in the value, which is
    ''' "iso-8859-3".
    ''' </summary>
    Private Function __BuildControl__control218() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Latin 3 (ISO)"
        ctrl.Value = "iso-8859-3"
        ctrl.ToolTip = "CodePage = iso-8859-3"
        Return ctrl
    End Function

    ''' <summary>
    ''' "Latin 9" in the label pairs with "iso-8859-15" in the value, so label numbers and part
    ''' numbers do not line up and must be copied, not derived.
    ''' </summary>
    Private Function __BuildControl__control219() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Latin 9 (ISO)"
        ctrl.Value = "iso-8859-15"
        ctrl.ToolTip = "CodePage = iso-8859-15"
        Return ctrl
    End Function

    ''' <summary>
    ''' The value keeps the uppercase "IBM865", while other DOS entries in this list use lowercase
    ''' "ibm"; values are taken verbatim from these literals.
    ''' </summary>
    Private Function __BuildControl__control220() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Nordic (DOS)"
        ctrl.Value = "IBM865"
        ctrl.ToolTip = "CodePage = IBM865"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Norwegian (IA5)" entry, whose mixed-case value "x-IA5-Norwegian" passes unchanged into
    ''' the tooltip.
    ''' </summary>
    Private Function __BuildControl__control221() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Norwegian (IA5)"
        ctrl.Value = "x-IA5-Norwegian"
        ctrl.ToolTip = "CodePage = x-IA5-Norwegian"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "OEM Cyrillic" entry, whose value is "IBM855".
    ''' </summary>
    Private Function __BuildControl__control222() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "OEM Cyrillic"
        ctrl.Value = "IBM855"
        ctrl.ToolTip = "CodePage = IBM855"
        Return ctrl
    End Function

    ''' <summary>
    ''' The value "IBM00858" keeps its leading zeros, since it is a string and not a number, so the
    ''' tooltip shows "CodePage = IBM00858".
    ''' </summary>
    Private Function __BuildControl__control223() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "OEM Multilingual Latin I"
        ctrl.Value = "IBM00858"
        ctrl.ToolTip = "CodePage = IBM00858"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "OEM United States" entry, whose value is "IBM437".
    ''' </summary>
    Private Function __BuildControl__control224() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "OEM United States"
        ctrl.Value = "IBM437"
        ctrl.ToolTip = "CodePage = IBM437"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Portuguese (DOS)" entry, whose value is "IBM860".
    ''' </summary>
    Private Function __BuildControl__control225() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Portuguese (DOS)"
        ctrl.Value = "IBM860"
        ctrl.ToolTip = "CodePage = IBM860"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Romanian (Mac)" entry, whose value is "x-mac-romanian".
    ''' </summary>
    Private Function __BuildControl__control226() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Romanian (Mac)"
        ctrl.Value = "x-mac-romanian"
        ctrl.ToolTip = "CodePage = x-mac-romanian"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Swedish (IA5)" entry, whose value is "x-IA5-Swedish", keeping the same mixed case as
    ''' the Norwegian IA5 entry.
    ''' </summary>
    Private Function __BuildControl__control227() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Swedish (IA5)"
        ctrl.Value = "x-IA5-Swedish"
        ctrl.ToolTip = "CodePage = x-IA5-Swedish"
        Return ctrl
    End Function

    ''' <summary>
    ''' The short label "T.61" pairs with the value "x-cp20261"; as elsewhere, the tooltip is the
    ''' only place besides Value where that name appears.
    ''' </summary>
    Private Function __BuildControl__control228() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "T.61"
        ctrl.Value = "x-cp20261"
        ctrl.ToolTip = "CodePage = x-cp20261"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "TCA Taiwan" entry, whose value is "x-cp20001".
    ''' </summary>
    Private Function __BuildControl__control229() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "TCA Taiwan"
        ctrl.Value = "x-cp20001"
        ctrl.ToolTip = "CodePage = x-cp20001"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "TeleText Taiwan" entry, whose value is "x-cp20004".
    ''' </summary>
    Private Function __BuildControl__control230() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "TeleText Taiwan"
        ctrl.Value = "x-cp20004"
        ctrl.ToolTip = "CodePage = x-cp20004"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Thai (Mac)" entry, whose value is "x-mac-thai".
    ''' </summary>
    Private Function __BuildControl__control231() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Thai (Mac)"
        ctrl.Value = "x-mac-thai"
        ctrl.ToolTip = "CodePage = x-mac-thai"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Thai (Windows)" entry, whose value is "windows-874".
    ''' </summary>
    Private Function __BuildControl__control232() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Thai (Windows)"
        ctrl.Value = "windows-874"
        ctrl.ToolTip = "CodePage = windows-874"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Turkish (DOS)" entry, whose value is the lowercase "ibm857".
    ''' </summary>
    Private Function __BuildControl__control233() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Turkish (DOS)"
        ctrl.Value = "ibm857"
        ctrl.ToolTip = "CodePage = ibm857"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Turkish (ISO)" entry, whose value is "iso-8859-9".
    ''' </summary>
    Private Function __BuildControl__control234() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Turkish (ISO)"
        ctrl.Value = "iso-8859-9"
        ctrl.ToolTip = "CodePage = iso-8859-9"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Turkish (Mac)" entry, whose value is "x-mac-turkish".
    ''' </summary>
    Private Function __BuildControl__control235() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Turkish (Mac)"
        ctrl.Value = "x-mac-turkish"
        ctrl.ToolTip = "CodePage = x-mac-turkish"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Turkish (Windows)" entry, whose value is "windows-1254".
    ''' </summary>
    Private Function __BuildControl__control236() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Turkish (Windows)"
        ctrl.Value = "windows-1254"
        ctrl.ToolTip = "CodePage = windows-1254"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Ukrainian (Mac)" entry, whose value is "x-mac-ukrainian".
    ''' </summary>
    Private Function __BuildControl__control237() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Ukrainian (Mac)"
        ctrl.Value = "x-mac-ukrainian"
        ctrl.ToolTip = "CodePage = x-mac-ukrainian"
        Return ctrl
    End Function

    ''' <summary>
    ''' The bare "Unicode" label maps to "utf-16", so the value, not the label, names the concrete
    ''' encoding.
    ''' </summary>
    Private Function __BuildControl__control238() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Unicode"
        ctrl.Value = "utf-16"
        ctrl.ToolTip = "CodePage = utf-16"
        Return ctrl
    End Function

    ''' <summary>
    ''' The big-endian UTF-16 entry, whose value is "unicodeFFFE" rather than a "utf-" name. It is
    ''' stored and shown exactly as written.
    ''' </summary>
    Private Function __BuildControl__control239() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Unicode (Big endian)"
        ctrl.Value = "unicodeFFFE"
        ctrl.ToolTip = "CodePage = unicodeFFFE"
        Return ctrl
    End Function

    ''' <summary>
    ''' The value "utf-32BE" carries the byte order in its suffix, which is what tells it apart from
    ''' the plain "utf-32" entry built next.
    ''' </summary>
    Private Function __BuildControl__control240() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Unicode (UTF-32 Big endian)"
        ctrl.Value = "utf-32BE"
        ctrl.ToolTip = "CodePage = utf-32BE"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Unicode (UTF-32)" entry, whose value is "utf-32".
    ''' </summary>
    Private Function __BuildControl__control241() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Unicode (UTF-32)"
        ctrl.Value = "utf-32"
        ctrl.ToolTip = "CodePage = utf-32"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Unicode (UTF-7)" entry, whose value is "utf-7".
    ''' </summary>
    Private Function __BuildControl__control242() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Unicode (UTF-7)"
        ctrl.Value = "utf-7"
        ctrl.ToolTip = "CodePage = utf-7"
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Unicode (UTF-8)" entry, whose value is "utf-8", so its tooltip reads "CodePage =
    ''' utf-8".
    ''' </summary>
    Private Function __BuildControl__control243() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = Nothing
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Unicode (UTF-8)"
        ctrl.Value = "utf-8"
        ctrl.ToolTip = "CodePage = utf-8"
        Return ctrl
    End Function

End Class
End Namespace
