' Builds a fixed set of dropdown entries for a Telerik RadComboBox, each naming a character
' encoding. Every function follows the same pattern. It creates a new RadComboBoxItem, skins it
' from the page, then sets display text, an encoding name as the Value, and a tooltip that repeats
' that Value. The functions take no arguments and share no state, so they can be called in any
' order. Each call returns a new item that is not yet attached to any combo box.
Imports System
Imports System.Data.SqlClient
Imports System.DateTime
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.WebControls.WebControl
Imports System.Web.Security
Imports System.Web.Security.FormsAuthentication
Imports System.Data.Sql
Imports System.Data.SqlTypes
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Security.Cryptography
Imports System.String
Imports System.Security.Permissions
Imports System.Web.Mail
Imports Telerik.Web.UI
Imports System.Web.UI.HtmlControls
Imports Microsoft.VisualBasic
Imports System.DirectoryServices


Namespace ASP
Partial Public Class passwords_shared_addpasswordlist_aspx
  Inherits Global.passwords_Shared_addpasswordlist

  ''' <summary>
  ''' Skins the item first and then assigns Text, Value and ToolTip, so these explicit settings win
  ''' over anything the page's stylesheet theme sets for the item. Every builder in this class keeps
  ''' that order.
  ''' </summary>
  Private Function __BuildControl__control59() As RadComboBoxItem
    ' The result local only holds the item on its way out; returning item directly would hand back
    ' the same object.
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    ' Passing Me makes this page the source of the stylesheet theme. Calling this before the
    ' property assignments is what lets those assignments override skin values.
    item.ApplyStyleSheetSkin(Me)
    item.Text = "Hebrew (ISO-Logical)"
    ' The Value is what a selection of this entry reports. When changing it, change the tooltip
    ' literal below as well, because nothing links the two and both repeat the same encoding name.
    ' This applies to every builder in the class.
    item.Value = "iso-8859-8-I"
    ' The tooltip is the fixed prefix "CodePage = " followed by the exact Value text, so
    ' "iso-8859-8-I" here gives "CodePage = iso-8859-8-I".
    item.ToolTip = "CodePage = iso-8859-8-I"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' Only the three string literals differ from the builder above. A new entry is therefore added
  ''' by copying one function and changing those three strings.
  ''' </summary>
  Private Function __BuildControl__control60() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "Hebrew (ISO-Visual)"
    ' This differs from the ISO-Logical Value only by the missing "-I" suffix, so the two Hebrew
    ' ISO entries are told apart by that suffix and by their bracketed text.
    item.Value = "iso-8859-8"
    item.ToolTip = "CodePage = iso-8859-8"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' The Mac Hebrew entry uses an "x-" prefixed name as its Value, and the tooltip copies that
  ''' prefix unchanged.
  ''' </summary>
  Private Function __BuildControl__control61() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "Hebrew (Mac)"
    item.Value = "x-mac-hebrew"
    item.ToolTip = "CodePage = x-mac-hebrew"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' The Windows Hebrew entry closes the run of Hebrew items before the EBCDIC group.
  ''' </summary>
  Private Function __BuildControl__control62() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "Hebrew (Windows)"
    item.Value = "windows-1255"
    item.ToolTip = "CodePage = windows-1255"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This starts the run of entries whose Text begins "IBM EBCDIC" with a region or script in
  ''' brackets. Their Values mostly take an "IBM" plus digits form.
  ''' </summary>
  Private Function __BuildControl__control63() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Arabic)"
    item.Value = "IBM420"
    item.ToolTip = "CodePage = IBM420"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' Same builder shape as the others; only the Cyrillic Russian strings differ.
  ''' </summary>
  Private Function __BuildControl__control64() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Cyrillic Russian)"
    item.Value = "IBM880"
    item.ToolTip = "CodePage = IBM880"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' The Value uses a lower-case "cp" prefix instead of "IBM", and the tooltip must copy that exact
  ''' form to stay in step.
  ''' </summary>
  Private Function __BuildControl__control65() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Cyrillic Serbian-Bulgarian)"
    item.Value = "cp1025"
    item.ToolTip = "CodePage = cp1025"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is the base Denmark-Norway entry; its Euro counterpart follows in the next builder.
  ''' </summary>
  Private Function __BuildControl__control66() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Denmark-Norway)"
    item.Value = "IBM277"
    item.ToolTip = "CodePage = IBM277"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' In the Euro variants, the Value takes the "IBM0114" plus one digit form, while the matching
  ''' base entry uses a three-digit "IBM" number, here IBM277 against IBM01142.
  ''' </summary>
  Private Function __BuildControl__control67() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Denmark-Norway-Euro)"
    item.Value = "IBM01142"
    item.ToolTip = "CodePage = IBM01142"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is the base Finland-Sweden entry, paired with the Euro builder that follows.
  ''' </summary>
  Private Function __BuildControl__control68() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Finland-Sweden)"
    item.Value = "IBM278"
    item.ToolTip = "CodePage = IBM278"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is the Euro counterpart of the Finland-Sweden entry, following the same "IBM0114" form.
  ''' </summary>
  Private Function __BuildControl__control69() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Finland-Sweden-Euro)"
    item.Value = "IBM01143"
    item.ToolTip = "CodePage = IBM01143"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is the base France entry.
  ''' </summary>
  Private Function __BuildControl__control70() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (France)"
    item.Value = "IBM297"
    item.ToolTip = "CodePage = IBM297"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is the Euro counterpart of the France entry.
  ''' </summary>
  Private Function __BuildControl__control71() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (France-Euro)"
    item.Value = "IBM01147"
    item.ToolTip = "CodePage = IBM01147"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is the base Germany entry.
  ''' </summary>
  Private Function __BuildControl__control72() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Germany)"
    item.Value = "IBM273"
    item.ToolTip = "CodePage = IBM273"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is the Euro counterpart of the Germany entry.
  ''' </summary>
  Private Function __BuildControl__control73() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Germany-Euro)"
    item.Value = "IBM01141"
    item.ToolTip = "CodePage = IBM01141"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' Like the Cyrillic Serbian-Bulgarian item, this Value uses the lower-case "cp" prefix rather
  ''' than "IBM".
  ''' </summary>
  Private Function __BuildControl__control74() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Greek Modern)"
    item.Value = "cp875"
    item.ToolTip = "CodePage = cp875"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' The Text "IBM EBCDIC (Greek)" differs from the Greek Modern entry only in its bracket, so both
  ''' Text and Value separate the two Greek items.
  ''' </summary>
  Private Function __BuildControl__control75() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Greek)"
    item.Value = "IBM423"
    item.ToolTip = "CodePage = IBM423"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is a Hebrew EBCDIC entry, separate from the ISO, Mac and Windows Hebrew entries above.
  ''' </summary>
  Private Function __BuildControl__control76() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Hebrew)"
    item.Value = "IBM424"
    item.ToolTip = "CodePage = IBM424"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is the base Icelandic entry.
  ''' </summary>
  Private Function __BuildControl__control77() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Icelandic)"
    item.Value = "IBM871"
    item.ToolTip = "CodePage = IBM871"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is the Euro counterpart of the Icelandic entry.
  ''' </summary>
  Private Function __BuildControl__control78() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Icelandic-Euro)"
    item.Value = "IBM01149"
    item.ToolTip = "CodePage = IBM01149"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is the base International entry.
  ''' </summary>
  Private Function __BuildControl__control79() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (International)"
    item.Value = "IBM500"
    item.ToolTip = "CodePage = IBM500"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is the Euro counterpart of the International entry.
  ''' </summary>
  Private Function __BuildControl__control80() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (International-Euro)"
    item.Value = "IBM01148"
    item.ToolTip = "CodePage = IBM01148"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is the base Italy entry.
  ''' </summary>
  Private Function __BuildControl__control81() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Italy)"
    item.Value = "IBM280"
    item.ToolTip = "CodePage = IBM280"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is the Euro counterpart of the Italy entry.
  ''' </summary>
  Private Function __BuildControl__control82() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Italy-Euro)"
    item.Value = "IBM01144"
    item.ToolTip = "CodePage = IBM01144"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' Same builder shape; only the Japanese katakana strings differ.
  ''' </summary>
  Private Function __BuildControl__control83() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Japanese katakana)"
    item.Value = "IBM290"
    item.ToolTip = "CodePage = IBM290"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' The Value here is a spelled-out "x-EBCDIC-" name rather than an IBM number, and the tooltip
  ''' copies it in full.
  ''' </summary>
  Private Function __BuildControl__control84() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Korean Extended)"
    item.Value = "x-EBCDIC-KoreanExtended"
    item.ToolTip = "CodePage = x-EBCDIC-KoreanExtended"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' Same builder shape; only the Multilingual Latin-2 strings differ.
  ''' </summary>
  Private Function __BuildControl__control85() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Multilingual Latin-2)"
    item.Value = "IBM870"
    item.ToolTip = "CodePage = IBM870"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is the base Spain entry.
  ''' </summary>
  Private Function __BuildControl__control86() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Spain)"
    item.Value = "IBM284"
    item.ToolTip = "CodePage = IBM284"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is the Euro counterpart of the Spain entry.
  ''' </summary>
  Private Function __BuildControl__control87() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Spain-Euro)"
    item.Value = "IBM01145"
    item.ToolTip = "CodePage = IBM01145"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' The Value "IBM-Thai" contains a hyphen and no digits, unlike most entries in this group.
  ''' </summary>
  Private Function __BuildControl__control88() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Thai)"
    item.Value = "IBM-Thai"
    item.ToolTip = "CodePage = IBM-Thai"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' Turkish Latin-5 and plain Turkish, in the next builder, have different Values, so the bracket
  ''' text is what tells a user which is which.
  ''' </summary>
  Private Function __BuildControl__control89() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Turkish Latin-5)"
    item.Value = "IBM1026"
    item.ToolTip = "CodePage = IBM1026"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is the plain Turkish entry, separate from Turkish Latin-5 above.
  ''' </summary>
  Private Function __BuildControl__control90() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (Turkish)"
    item.Value = "IBM905"
    item.ToolTip = "CodePage = IBM905"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is the base UK entry.
  ''' </summary>
  Private Function __BuildControl__control91() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (UK)"
    item.Value = "IBM285"
    item.ToolTip = "CodePage = IBM285"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is the Euro counterpart of the UK entry.
  ''' </summary>
  Private Function __BuildControl__control92() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (UK-Euro)"
    item.Value = "IBM01146"
    item.ToolTip = "CodePage = IBM01146"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is the base US-Canada entry.
  ''' </summary>
  Private Function __BuildControl__control93() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (US-Canada)"
    item.Value = "IBM037"
    item.ToolTip = "CodePage = IBM037"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is the Euro counterpart of US-Canada; its Value ends in 0, where the other Euro Values
  ''' end in 1 to 9.
  ''' </summary>
  Private Function __BuildControl__control94() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM EBCDIC (US-Canada-Euro)"
    item.Value = "IBM01140"
    item.ToolTip = "CodePage = IBM01140"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' The Text no longer carries the "EBCDIC" word, though the Value keeps the "IBM" plus digits
  ''' form.
  ''' </summary>
  Private Function __BuildControl__control95() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM Latin-1"
    item.Value = "IBM01047"
    item.ToolTip = "CodePage = IBM01047"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' The Text is identical to the previous builder's, so only Value and ToolTip distinguish the two
  ''' "IBM Latin-1" items.
  ''' </summary>
  Private Function __BuildControl__control96() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM Latin-1"
    item.Value = "IBM00924"
    item.ToolTip = "CodePage = IBM00924"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' The Value is all lower case ("ibm861"), unlike the upper-case "IBM" Values above, and the
  ''' tooltip repeats it as written.
  ''' </summary>
  Private Function __BuildControl__control97() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "Icelandic (DOS)"
    item.Value = "ibm861"
    item.ToolTip = "CodePage = ibm861"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' The Value uses an "x-cp" form that does not echo the Text, so the tooltip is the only place a
  ''' user sees it.
  ''' </summary>
  Private Function __BuildControl__control98() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "IBM5550 Taiwan"
    item.Value = "x-cp20003"
    item.ToolTip = "CodePage = x-cp20003"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' All three strings match the earlier Icelandic (DOS) builder. Calling both yields two separate
  ''' objects with equal contents.
  ''' </summary>
  Private Function __BuildControl__control99() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "Icelandic (DOS)"
    item.Value = "ibm861"
    item.ToolTip = "CodePage = ibm861"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' The Mac Icelandic entry follows the same "x-mac-" Value form as the Mac Hebrew entry.
  ''' </summary>
  Private Function __BuildControl__control100() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "Icelandic (Mac)"
    item.Value = "x-mac-icelandic"
    item.ToolTip = "CodePage = x-mac-icelandic"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This starts the ISCII run. Each Value is "x-iscii-" plus a two-letter suffix, mostly the start
  ''' of the language name in the Text, so Assamese gives "as".
  ''' </summary>
  Private Function __BuildControl__control101() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "ISCII Assamese"
    item.Value = "x-iscii-as"
    item.ToolTip = "CodePage = x-iscii-as"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' For Bengali, the suffix "be" is the first two letters of the language name.
  ''' </summary>
  Private Function __BuildControl__control102() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "ISCII Bengali"
    item.Value = "x-iscii-be"
    item.ToolTip = "CodePage = x-iscii-be"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' For Devanagari, the suffix "de" follows the same two-letter rule.
  ''' </summary>
  Private Function __BuildControl__control103() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "ISCII Devanagari"
    item.Value = "x-iscii-de"
    item.ToolTip = "CodePage = x-iscii-de"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' For Gujarati, the suffix is "gu".
  ''' </summary>
  Private Function __BuildControl__control104() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "ISCII Gujarati"
    item.Value = "x-iscii-gu"
    item.ToolTip = "CodePage = x-iscii-gu"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' For Kannada, the suffix is "ka".
  ''' </summary>
  Private Function __BuildControl__control105() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "ISCII Kannada"
    item.Value = "x-iscii-ka"
    item.ToolTip = "CodePage = x-iscii-ka"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' For Malayalam, the suffix is "ma".
  ''' </summary>
  Private Function __BuildControl__control106() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "ISCII Malayalam"
    item.Value = "x-iscii-ma"
    item.ToolTip = "CodePage = x-iscii-ma"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' For Oriya, the suffix is "or".
  ''' </summary>
  Private Function __BuildControl__control107() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "ISCII Oriya"
    item.Value = "x-iscii-or"
    item.ToolTip = "CodePage = x-iscii-or"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' Punjabi uses the suffix "pa", not the first two letters of its Text.
  ''' </summary>
  Private Function __BuildControl__control108() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "ISCII Punjabi"
    item.Value = "x-iscii-pa"
    item.ToolTip = "CodePage = x-iscii-pa"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' For Tamil, the suffix is "ta", which differs from the Telugu entry's "te" by one letter.
  ''' </summary>
  Private Function __BuildControl__control109() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "ISCII Tamil"
    item.Value = "x-iscii-ta"
    item.ToolTip = "CodePage = x-iscii-ta"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is the last ISCII entry; "te" keeps it distinct from Tamil's "ta".
  ''' </summary>
  Private Function __BuildControl__control110() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "ISCII Telugu"
    item.Value = "x-iscii-te"
    item.ToolTip = "CodePage = x-iscii-te"
    result = item
    Return result
  End Function

  ''' <summary>
  ''' This is the final builder. The Text names a standard while the Value is an "x-cp" form, and
  ''' the tooltip shows that Value.
  ''' </summary>
  Private Function __BuildControl__control111() As RadComboBoxItem
    Dim result As RadComboBoxItem
    Dim item As New RadComboBoxItem()
    item.ApplyStyleSheetSkin(Me)
    item.Text = "ISO-6937"
    item.Value = "x-cp20269"
    item.ToolTip = "CodePage = x-cp20269"
    result = item
    Return result
  End Function

End Class
End Namespace
