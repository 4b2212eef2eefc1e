Option Strict On
Option Explicit On

Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_addpasswordlist_aspx
    Inherits Global.passwords_Shared_addpasswordlist

    '''<summary>
    '''Image7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image7 As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''GeneratePasswordButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GeneratePasswordButton As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''Label7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Label7 As Global.System.Web.UI.WebControls.Label

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordGeneratorComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As New Global.Telerik.Web.UI.RadComboBox()
        Me.PasswordGeneratorComboBox = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "PasswordGeneratorComboBox"
        comboBox.Skin = "Windows7"
        comboBox.Width = New Unit(307, UnitType.Pixel)
        comboBox.AutoPostBack = True
        comboBox.CausesValidation = False
        comboBox.MaxHeight = New Unit(220, UnitType.Pixel)
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage7() As Global.System.Web.UI.WebControls.Image
        Dim img As New Global.System.Web.UI.WebControls.Image()
        Me.Image7 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image7"
        img.ImageUrl = "~/images/viewguide.png"
        img.ImageAlign = ImageAlign.AbsMiddle
        img.ToolTip = "Select which Password Generator you would like applied to this Password List"
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGeneratePasswordButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim button As New Global.System.Web.UI.WebControls.ImageButton()
        Me.GeneratePasswordButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "GeneratePasswordButton"
        button.BorderStyle = BorderStyle.None
        button.BorderWidth = New Unit(0, UnitType.Pixel)
        button.CausesValidation = False
        button.ImageUrl = "~/images/generatepassword_embedded.png"
        button.ToolTip = "Click to view Password Generator options for this selection"
        button.OnClientClick = "PreviewPasswordGeneratorOptions(); return false;"
        DirectCast(button, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 2px; position: absolute;")
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordGeneratorPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.PasswordGeneratorPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "PasswordGeneratorPanel"
        Dim comboBox As Global.Telerik.Web.UI.RadComboBox
        Dim img As Global.System.Web.UI.WebControls.Image
        Dim button As Global.System.Web.UI.WebControls.ImageButton
        Dim parser As Global.System.Web.UI.IParserAccessor
        panel.Width = New Unit(100, UnitType.Percentage)
        panel.Height = New Unit(100, UnitType.Percentage)
        parser = DirectCast(panel, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
        comboBox = Me.__BuildControlPasswordGeneratorComboBox()
        parser.AddParsedSubObject(comboBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        &nbsp;"))
        img = Me.__BuildControlImage7()
        parser.AddParsedSubObject(img)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        &nbsp;"))
        button = Me.__BuildControlGeneratePasswordButton()
        parser.AddParsedSubObject(button)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "                                                        <br /><br />" & vbCrLf & "                                                        "))
        Return panel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel7() As Global.System.Web.UI.WebControls.Label
        Dim lbl As New Global.System.Web.UI.WebControls.Label()
        Me.Label7 = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label7"
        lbl.Text = "Code Page"
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Passwordstate Default Code Page"
        item.Value = ""
        item.Selected = True
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Web Server Default Code Page"
        item.Value = "0"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (864)"
        item.Value = "IBM864"
        item.ToolTip = "CodePage = IBM864"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (ASMO 708)"
        item.Value = "ASMO-708"
        item.ToolTip = "CodePage = ASMO-708"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (DOS)"
        item.Value = "DOS-720"
        item.ToolTip = "CodePage = DOS-720"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (ISO)"
        item.Value = "iso-8859-6"
        item.ToolTip = "CodePage = iso-8859-6"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (Mac)"
        item.Value = "x-mac-arabic"
        item.ToolTip = "CodePage = x-mac-arabic"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (Windows)"
        item.Value = "windows-1256"
        item.ToolTip = "CodePage = windows-1256"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Baltic (DOS)"
        item.Value = "ibm775"
        item.ToolTip = "CodePage = ibm775"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Baltic (ISO)"
        item.Value = "iso-8859-4"
        item.ToolTip = "CodePage = iso-8859-4"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Baltic (Windows)"
        item.Value = "windows-1257"
        item.ToolTip = "CodePage = windows-1257"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (DOS)"
        item.Value = "ibm852"
        item.ToolTip = "CodePage = ibm852"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (ISO)"
        item.Value = "iso-8859-2"
        item.ToolTip = "CodePage = iso-8859-2"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (Mac)"
        item.Value = "x-mac-ce"
        item.ToolTip = "CodePage = x-mac-ce"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (Windows)"
        item.Value = "windows-1250"
        item.ToolTip = "CodePage = windows-1250"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (EUC)"
        item.Value = "EUC-CN"
        item.ToolTip = "CodePage = EUC-CN"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB18030)"
        item.Value = "GB18030"
        item.ToolTip = "CodePage = GB18030"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB2312)"
        item.Value = "gb2312"
        item.ToolTip = "CodePage = gb2312"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB2312-80)"
        item.Value = "x-cp20936"
        item.ToolTip = "CodePage = x-cp20936"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (HZ)"
        item.Value = "hz-gb-2312"
        item.ToolTip = "CodePage = hz-gb-2312"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (ISO-2022)"
        item.Value = "x-cp50227"
        item.ToolTip = "CodePage = x-cp50227"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (Mac)"
        item.Value = "x-mac-chinesesimp"
        item.ToolTip = "CodePage = x-mac-chinesesimp"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (Big5)"
        item.Value = "big5"
        item.ToolTip = "CodePage = big5"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (CNS)"
        item.Value = "x-Chinese-CNS"
        item.ToolTip = "CodePage = x-Chinese-CNS"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (Eten)"
        item.Value = "x-Chinese-Eten"
        item.ToolTip = "CodePage = x-Chinese-Eten"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (Mac)"
        item.Value = "x-mac-chinesetrad"
        item.ToolTip = "CodePage = x-mac-chinesetrad"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Croatian (Mac)"
        item.Value = "x-mac-croatian"
        item.ToolTip = "CodePage = x-mac-croatian"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (DOS)"
        item.Value = "cp866"
        item.ToolTip = "CodePage = cp866"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (ISO)"
        item.Value = "iso-8859-5"
        item.ToolTip = "CodePage = iso-8859-5"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (KOI8-R)"
        item.Value = "koi8-r"
        item.ToolTip = "CodePage = koi8-r"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (KOI8-U)"
        item.Value = "koi8-u"
        item.ToolTip = "CodePage = koi8-u"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (Mac)"
        item.Value = "x-mac-cyrillic"
        item.ToolTip = "CodePage = x-mac-cyrillic"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (Windows)"
        item.Value = "windows-1251"
        item.ToolTip = "CodePage = windows-1251"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Estonian (ISO)"
        item.Value = "iso-8859-13"
        item.ToolTip = "CodePage = iso-8859-13"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Europa"
        item.Value = "x-Europa"
        item.ToolTip = "CodePage = x-Europa"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "French Canadian (DOS)"
        item.Value = "IBM863"
        item.ToolTip = "CodePage = IBM863"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "German (IA5)"
        item.Value = "x-IA5-German"
        item.ToolTip = "CodePage = x-IA5-German"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Greek (DOS)"
        item.Value = "ibm737"
        item.ToolTip = "CodePage = ibm737"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Greek (ISO)"
        item.Value = "iso-8859-7"
        item.ToolTip = "CodePage = iso-8859-7"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Greek (Mac)"
        item.Value = "x-mac-greek"
        item.ToolTip = "CodePage = x-mac-greek"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Greek (Windows)"
        item.Value = "windows-1253"
        item.ToolTip = "CodePage = windows-1253"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Greek, Modern (DOS)"
        item.Value = "ibm869"
        item.ToolTip = "CodePage = ibm869"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Hebrew (DOS)"
        item.Value = "DOS-862"
        item.ToolTip = "CodePage = DOS-862"
        Return item
    End Function

End Class
End Namespace
