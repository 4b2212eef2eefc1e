' Builds the entries of a drop-down list of character encodings. Each private builder function
' creates one RadComboBoxItem. Its Text is a readable label, its Value is an encoding identifier,
' and its ToolTip repeats that identifier after "CodePage = ". Every builder follows the same
' steps in the same order: create the item, apply the page's stylesheet skin, set the three
' properties, then return the item. The builders share no fields, so they can be called in any
' order, and each call produces a separate object. The numeric suffixes run in ascending order of
' the display text, from the Cyrillic entries to the two IBM Latin-1 entries at the end.
Imports Telerik.Web.UI
Imports System.Web.UI
Imports Telerik.Web
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx

    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' DebuggerNonUserCode makes a debugger running with Just My Code step over this builder rather
    ''' than into it. It has no effect on the item the method returns, and every builder below
    ''' carries it for the same reason.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control137() As Telerik.Web.UI.RadComboBoxItem

        ' A new item is created on every call. Two calls therefore give two independent objects
        ' that can be placed in different lists without sharing any state.
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ' The skin is applied before any property is set, so the Text, Value and ToolTip
        ' assignments below override anything the page's stylesheet theme defines for a
        ' RadComboBoxItem. Moving this call after them would let the skin's values replace them.
        ' Me is passed because the method needs the page whose theme supplies the skin.
        ctrl.ApplyStyleSheetSkin(Me)


        ' Text is only the label shown in the list. It is independent of Value, so renaming a
        ' label does not change what the combo box reports when this entry is chosen.
        ctrl.Text = "Cyrillic (ISO)"


        ' Value is the identifier the combo box reports for the selected entry. It is a plain
        ' string, and nothing here checks that the name is a known encoding.
        ctrl.Value = "iso-8859-5"


        ' The tooltip is its own literal and is not built from Value, so the two must be edited
        ' together by hand. For this entry, Value iso-8859-5 pairs with the tooltip text CodePage
        ' = iso-8859-5.
        ctrl.ToolTip = "CodePage = iso-8859-5"



        ' The item is returned without being attached to any control. Adding it to a combo box's
        ' item collection is left to the caller.
        Return ctrl

    End Function

    ''' <summary>
    ''' Same steps as the builder above; only the three literals differ. Value koi8-r is lower case,
    ''' while entries such as IBM863 further down are upper case, and each value is stored exactly
    ''' as written.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "Cyrillic (KOI8-R)"


        ctrl.Value = "koi8-r"


        ctrl.ToolTip = "CodePage = koi8-r"



        Return ctrl

    End Function

    ''' <summary>
    ''' The KOI8-U entry differs from the KOI8-R one only by its final letter, in both Value and
    ''' tooltip. That single character is all that separates the two selections.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "Cyrillic (KOI8-U)"


        ctrl.Value = "koi8-u"


        ctrl.ToolTip = "CodePage = koi8-u"



        Return ctrl

    End Function

    ''' <summary>
    ''' Identifiers with an x- prefix are stored verbatim like every other value, and the prefix
    ''' gets no special handling in this file. Examples are x-mac-cyrillic here and x-Europa,
    ''' x-IA5-German and x-mac-greek further on.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "Cyrillic (Mac)"


        ctrl.Value = "x-mac-cyrillic"


        ctrl.ToolTip = "CodePage = x-mac-cyrillic"



        Return ctrl

    End Function

    ''' <summary>
    ''' Last of the Cyrillic group. Its label keeps the group in alphabetical order: ISO, KOI8-R,
    ''' KOI8-U, Mac, Windows.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "Cyrillic (Windows)"


        ctrl.Value = "windows-1251"


        ctrl.ToolTip = "CodePage = windows-1251"



        Return ctrl

    End Function

    ''' <summary>
    ''' Estonian follows the Cyrillic block and precedes Europa, which keeps the suffix numbers in
    ''' step with the alphabetical order of the labels.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "Estonian (ISO)"


        ctrl.Value = "iso-8859-13"


        ctrl.ToolTip = "CodePage = iso-8859-13"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "Europa"


        ctrl.Value = "x-Europa"


        ctrl.ToolTip = "CodePage = x-Europa"



        Return ctrl

    End Function

    ''' <summary>
    ''' IBM863 is written in upper case, while the Greek DOS entry two builders down uses ibm737.
    ''' Matching a saved string against these values by exact comparison must use each spelling as
    ''' it appears here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "French Canadian (DOS)"


        ctrl.Value = "IBM863"


        ctrl.ToolTip = "CodePage = IBM863"



        Return ctrl

    End Function

    ''' <summary>
    ''' The German entry's Value carries both the x- prefix and mixed case, and its tooltip copies
    ''' that spelling character for character.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "German (IA5)"


        ctrl.Value = "x-IA5-German"


        ctrl.ToolTip = "CodePage = x-IA5-German"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "Greek (DOS)"


        ctrl.Value = "ibm737"


        ctrl.ToolTip = "CodePage = ibm737"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "Greek (ISO)"


        ctrl.Value = "iso-8859-7"


        ctrl.ToolTip = "CodePage = iso-8859-7"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "Greek (Mac)"


        ctrl.Value = "x-mac-greek"


        ctrl.ToolTip = "CodePage = x-mac-greek"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "Greek (Windows)"


        ctrl.Value = "windows-1253"


        ctrl.ToolTip = "CodePage = windows-1253"



        Return ctrl

    End Function

    ''' <summary>
    ''' Greek, Modern (DOS) sorts after Greek (Windows) because a comma comes after a space in
    ''' character order. That is why this builder takes the next suffix rather than sitting beside
    ''' Greek (DOS).
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control150() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "Greek, Modern (DOS)"


        ctrl.Value = "ibm869"


        ctrl.ToolTip = "CodePage = ibm869"



        Return ctrl

    End Function

    ''' <summary>
    ''' DOS-862 follows a different naming form from the ibm-prefixed values of the other DOS
    ''' entries. Like every value here, it is passed through unchanged into the tooltip.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control151() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "Hebrew (DOS)"


        ctrl.Value = "DOS-862"


        ctrl.ToolTip = "CodePage = DOS-862"



        Return ctrl

    End Function

    ''' <summary>
    ''' The two ISO Hebrew entries differ in Value only by the trailing -I. iso-8859-8-I is labelled
    ''' Logical and iso-8859-8 is labelled Visual, so that suffix alone decides which of the two
    ''' entries a stored value selects.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "Hebrew (ISO-Logical)"


        ctrl.Value = "iso-8859-8-I"


        ctrl.ToolTip = "CodePage = iso-8859-8-I"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "Hebrew (ISO-Visual)"


        ctrl.Value = "iso-8859-8"


        ctrl.ToolTip = "CodePage = iso-8859-8"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "Hebrew (Mac)"


        ctrl.Value = "x-mac-hebrew"


        ctrl.ToolTip = "CodePage = x-mac-hebrew"



        Return ctrl

    End Function

    ''' <summary>
    ''' Windows closes the Hebrew group, following DOS, ISO-Logical, ISO-Visual and Mac in label
    ''' order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "Hebrew (Windows)"


        ctrl.Value = "windows-1255"


        ctrl.ToolTip = "CodePage = windows-1255"



        Return ctrl

    End Function

    ''' <summary>
    ''' The IBM EBCDIC block starts here and runs through the US-Canada-Euro entry. Each label in it
    ''' names a region or script in parentheses after the common prefix.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Arabic)"


        ctrl.Value = "IBM420"


        ctrl.ToolTip = "CodePage = IBM420"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control157() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Cyrillic Russian)"


        ctrl.Value = "IBM880"


        ctrl.ToolTip = "CodePage = IBM880"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control158() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Cyrillic Serbian-Bulgarian)"


        ctrl.Value = "cp1025"


        ctrl.ToolTip = "CodePage = cp1025"



        Return ctrl

    End Function

    ''' <summary>
    ''' Many regions in this block come as a pair: a base label and one ending in -Euro, each with
    ''' its own Value. For example, Denmark-Norway uses IBM277, and the Denmark-Norway-Euro entry
    ''' that follows uses IBM01142.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control159() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Denmark-Norway)"


        ctrl.Value = "IBM277"


        ctrl.ToolTip = "CodePage = IBM277"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Denmark-Norway-Euro)"


        ctrl.Value = "IBM01142"


        ctrl.ToolTip = "CodePage = IBM01142"



        Return ctrl

    End Function

    ''' <summary>
    ''' Finland-Sweden repeats the pairing: this builder holds the base label, and the next one
    ''' holds the -Euro label with a different IBM number.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Finland-Sweden)"


        ctrl.Value = "IBM278"


        ctrl.ToolTip = "CodePage = IBM278"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Finland-Sweden-Euro)"


        ctrl.Value = "IBM01143"


        ctrl.ToolTip = "CodePage = IBM01143"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control163() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (France)"


        ctrl.Value = "IBM297"


        ctrl.ToolTip = "CodePage = IBM297"



        Return ctrl

    End Function

    ''' <summary>
    ''' The France-Euro entry is the second half of the France pair. Changing one half of a pair
    ''' leaves the other untouched, because no value is derived from another.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control164() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (France-Euro)"


        ctrl.Value = "IBM01147"


        ctrl.ToolTip = "CodePage = IBM01147"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control165() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Germany)"


        ctrl.Value = "IBM273"


        ctrl.ToolTip = "CodePage = IBM273"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control166() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Germany-Euro)"


        ctrl.Value = "IBM01141"


        ctrl.ToolTip = "CodePage = IBM01141"



        Return ctrl

    End Function

    ''' <summary>
    ''' Greek Modern precedes plain Greek in the list because the space after Greek sorts lower than
    ''' the closing parenthesis.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control167() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Greek Modern)"


        ctrl.Value = "cp875"


        ctrl.ToolTip = "CodePage = cp875"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control168() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Greek)"


        ctrl.Value = "IBM423"


        ctrl.ToolTip = "CodePage = IBM423"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control169() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Hebrew)"


        ctrl.Value = "IBM424"


        ctrl.ToolTip = "CodePage = IBM424"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control170() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Icelandic)"


        ctrl.Value = "IBM871"


        ctrl.ToolTip = "CodePage = IBM871"



        Return ctrl

    End Function

    ''' <summary>
    ''' Icelandic-Euro completes the Icelandic pair begun by the previous builder, with IBM01149 as
    ''' its Value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control171() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Icelandic-Euro)"


        ctrl.Value = "IBM01149"


        ctrl.ToolTip = "CodePage = IBM01149"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control172() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (International)"


        ctrl.Value = "IBM500"


        ctrl.ToolTip = "CodePage = IBM500"



        Return ctrl

    End Function

    ''' <summary>
    ''' International-Euro pairs with the International entry above, which uses IBM500.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control173() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (International-Euro)"


        ctrl.Value = "IBM01148"


        ctrl.ToolTip = "CodePage = IBM01148"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control174() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Italy)"


        ctrl.Value = "IBM280"


        ctrl.ToolTip = "CodePage = IBM280"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control175() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Italy-Euro)"


        ctrl.Value = "IBM01144"


        ctrl.ToolTip = "CodePage = IBM01144"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control176() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Japanese katakana)"


        ctrl.Value = "IBM290"


        ctrl.ToolTip = "CodePage = IBM290"



        Return ctrl

    End Function

    ''' <summary>
    ''' This entry's Value is a long x- name rather than an IBM number. The tooltip carries the
    ''' whole string, so it is much longer than its neighbours'.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control177() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Korean Extended)"


        ctrl.Value = "x-EBCDIC-KoreanExtended"


        ctrl.ToolTip = "CodePage = x-EBCDIC-KoreanExtended"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control178() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Multilingual Latin-2)"


        ctrl.Value = "IBM870"


        ctrl.ToolTip = "CodePage = IBM870"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control179() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Spain)"


        ctrl.Value = "IBM284"


        ctrl.ToolTip = "CodePage = IBM284"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control180() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Spain-Euro)"


        ctrl.Value = "IBM01145"


        ctrl.ToolTip = "CodePage = IBM01145"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control181() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Thai)"


        ctrl.Value = "IBM-Thai"


        ctrl.ToolTip = "CodePage = IBM-Thai"



        Return ctrl

    End Function

    ''' <summary>
    ''' Turkish Latin-5 is placed before plain Turkish for the same reason as the Greek entries: a
    ''' space sorts below a closing parenthesis.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control182() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Turkish Latin-5)"


        ctrl.Value = "IBM1026"


        ctrl.ToolTip = "CodePage = IBM1026"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control183() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (Turkish)"


        ctrl.Value = "IBM905"


        ctrl.ToolTip = "CodePage = IBM905"



        Return ctrl

    End Function

    ''' <summary>
    ''' The UK entries come before US-Canada because K precedes S in the labels.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control184() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (UK)"


        ctrl.Value = "IBM285"


        ctrl.ToolTip = "CodePage = IBM285"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control185() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (UK-Euro)"


        ctrl.Value = "IBM01146"


        ctrl.ToolTip = "CodePage = IBM01146"



        Return ctrl

    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control186() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (US-Canada)"


        ctrl.Value = "IBM037"


        ctrl.ToolTip = "CodePage = IBM037"



        Return ctrl

    End Function

    ''' <summary>
    ''' US-Canada-Euro is the last EBCDIC entry. Its Value IBM01140 is the Euro counterpart of the
    ''' IBM037 entry just before it, as the label indicates.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control187() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM EBCDIC (US-Canada-Euro)"


        ctrl.Value = "IBM01140"


        ctrl.ToolTip = "CodePage = IBM01140"



        Return ctrl

    End Function

    ''' <summary>
    ''' This entry and the next share the display text IBM Latin-1. Only Value (IBM01047 here,
    ''' IBM00924 next) and the tooltip tell them apart, so a user sees two identical labels, and
    ''' anything matching on Text cannot distinguish them.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control188() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM Latin-1"


        ctrl.Value = "IBM01047"


        ctrl.ToolTip = "CodePage = IBM01047"



        Return ctrl

    End Function

    ''' <summary>
    ''' Second of the two IBM Latin-1 items and the last builder in the sequence. It returns an
    ''' independent item like every other builder, and apart from the tooltip, its Value IBM00924 is
    ''' the only field separating it from the previous entry.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control189() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.Text = "IBM Latin-1"


        ctrl.Value = "IBM00924"


        ctrl.ToolTip = "CodePage = IBM00924"



        Return ctrl

    End Function

End Class
End Namespace
