Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControlHP_SetTime control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHP_SetTime() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.HP_SetTime = __ctrl
        __ctrl.ID = "HP_SetTime"
        __ctrl.Visible = True
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; padding-left: 7px;")


        Dim parser As System.Web.UI.IParserAccessor
        parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        Dim ctrlAutoHidePasswords As System.Web.UI.WebControls.TextBox
        ctrlAutoHidePasswords = Me.__BuildControlAutoHidePasswords()
        parser.AddParsedSubObject(ctrlAutoHidePasswords)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;specify 0 to disable" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlVeryPoorComplexity control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlVeryPoorComplexity() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox
        Me.VeryPoorComplexity = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "VeryPoorComplexity"
        __ctrl.MaxLength = 100
        __ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlWeakComplexity control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlWeakComplexity() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox
        Me.WeakComplexity = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "WeakComplexity"
        __ctrl.MaxLength = 100
        __ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlAverageComplexity control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAverageComplexity() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox
        Me.AverageComplexity = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AverageComplexity"
        __ctrl.MaxLength = 100
        __ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlStrongComplexity control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlStrongComplexity() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox
        Me.StrongComplexity = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "StrongComplexity"
        __ctrl.MaxLength = 100
        __ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlExcellentComplexity control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExcellentComplexity() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox
        Me.ExcellentComplexity = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ExcellentComplexity"
        __ctrl.MaxLength = 100
        __ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlHP_Complexity control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHP_Complexity() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.HP_Complexity = __ctrl
        __ctrl.ID = "HP_Complexity"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; padding-left: 7px; display: none;")


        Dim parser As System.Web.UI.IParserAccessor
        parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25275, 749, True))

        Dim ctrlVeryPoorComplexity As System.Web.UI.WebControls.TextBox
        ctrlVeryPoorComplexity = Me.__BuildControlVeryPoorComplexity()
        parser.AddParsedSubObject(ctrlVeryPoorComplexity)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td>"))

        Dim ctrlWeakComplexity As System.Web.UI.WebControls.TextBox
        ctrlWeakComplexity = Me.__BuildControlWeakComplexity()
        parser.AddParsedSubObject(ctrlWeakComplexity)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td>"))

        Dim ctrlAverageComplexity As System.Web.UI.WebControls.TextBox
        ctrlAverageComplexity = Me.__BuildControlAverageComplexity()
        parser.AddParsedSubObject(ctrlAverageComplexity)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td>"))

        Dim ctrlStrongComplexity As System.Web.UI.WebControls.TextBox
        ctrlStrongComplexity = Me.__BuildControlStrongComplexity()
        parser.AddParsedSubObject(ctrlStrongComplexity)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td>"))

        Dim ctrlExcellentComplexity As System.Web.UI.WebControls.TextBox
        ctrlExcellentComplexity = Me.__BuildControlExcellentComplexity()
        parser.AddParsedSubObject(ctrlExcellentComplexity)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlLengthValue1 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLengthValue1() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox
        Me.LengthValue1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LengthValue1"
        __ctrl.MaxLength = 100
        __ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(17, System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlHideIn1 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHideIn1() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox
        Me.HideIn1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HideIn1"
        __ctrl.MaxLength = 100
        __ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(17, System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlLengthValue2 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLengthValue2() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox
        Me.LengthValue2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LengthValue2"
        __ctrl.MaxLength = 100
        __ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(17, System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlHideIn2 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHideIn2() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox
        Me.HideIn2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HideIn2"
        __ctrl.MaxLength = 100
        __ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(17, System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlLengthValue3 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLengthValue3() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox
        Me.LengthValue3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LengthValue3"
        __ctrl.MaxLength = 100
        __ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(17, System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlHideIn3 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHideIn3() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox
        Me.HideIn3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HideIn3"
        __ctrl.MaxLength = 100
        __ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(17, System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlHP_Length control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHP_Length() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.HP_Length = __ctrl
        __ctrl.ID = "HP_Length"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; padding-left: 7px; display: none;")


        Dim parser As System.Web.UI.IParserAccessor
        parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(26024, 741, True))

        Dim ctrlLengthValue1 As System.Web.UI.WebControls.TextBox
        ctrlLengthValue1 = Me.__BuildControlLengthValue1()
        parser.AddParsedSubObject(ctrlLengthValue1)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <div style=""padding-top: 3px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Hide in "))

        Dim ctrlHideIn1 As System.Web.UI.WebControls.TextBox
        ctrlHideIn1 = Me.__BuildControlHideIn1()
        parser.AddParsedSubObject(ctrlHideIn1)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(26765, 323, True))

        Dim ctrlLengthValue2 As System.Web.UI.WebControls.TextBox
        ctrlLengthValue2 = Me.__BuildControlLengthValue2()
        parser.AddParsedSubObject(ctrlLengthValue2)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <div style=""padding-top: 3px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Hide in "))

        Dim ctrlHideIn2 As System.Web.UI.WebControls.TextBox
        ctrlHideIn2 = Me.__BuildControlHideIn2()
        parser.AddParsedSubObject(ctrlHideIn2)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(27088, 323, True))

        Dim ctrlLengthValue3 As System.Web.UI.WebControls.TextBox
        ctrlLengthValue3 = Me.__BuildControlLengthValue3()
        parser.AddParsedSubObject(ctrlLengthValue3)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <div style=""padding-top: 3px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Hide in "))

        Dim ctrlHideIn3 As System.Web.UI.WebControls.TextBox
        ctrlHideIn3 = Me.__BuildControlHideIn3()
        parser.AddParsedSubObject(ctrlHideIn3)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlPasswordOptionsPage control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordOptionsPage() As Telerik.Web.UI.RadPageView

        Dim __ctrl As Telerik.Web.UI.RadPageView

        __ctrl = New Telerik.Web.UI.RadPageView
        Me.PasswordOptionsPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordOptionsPage"


        Dim parser As System.Web.UI.IParserAccessor
        parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(27411, 314, True))

        Dim ctrlImage7 As System.Web.UI.WebControls.Image
        ctrlImage7 = Me.__BuildControlImage7()
        parser.AddParsedSubObject(ctrlImage7)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim ctrlSyncLinkedPasswordDeleteStatus As System.Web.UI.WebControls.RadioButtonList
        ctrlSyncLinkedPasswordDeleteStatus = Me.__BuildControlSyncLinkedPasswordDeleteStatus()
        parser.AddParsedSubObject(ctrlSyncLinkedPasswordDeleteStatus)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <strong>When users add/edit passwords, alert them when a 'Bad Password' is specified and rate it as:</strong><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim ctrlBadPasswordStrengthIndicator As Telerik.Web.UI.RadComboBox
        ctrlBadPasswordStrengthIndicator = Me.__BuildControlBadPasswordStrengthIndicator()
        parser.AddParsedSubObject(ctrlBadPasswordStrengthIndicator)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <strong>Automatically clear clipboard after the following specified number of seconds:</strong>&nbsp;"))

        Dim ctrlImage3 As System.Web.UI.WebControls.Image
        ctrlImage3 = Me.__BuildControlImage3()
        parser.AddParsedSubObject(ctrlImage3)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim ctrlAutoClearClipboard As System.Web.UI.WebControls.TextBox
        ctrlAutoClearClipboard = Me.__BuildControlAutoClearClipboard()
        parser.AddParsedSubObject(ctrlAutoClearClipboard)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;specify 0 to disable" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <strong>When Password masking is displayed on the grid views (*****) show a fixed character length of:</strong><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim ctrlPasswordMaskingLength As System.Web.UI.WebControls.TextBox
        ctrlPasswordMaskingLength = Me.__BuildControlPasswordMaskingLength()
        parser.AddParsedSubObject(ctrlPasswordMaskingLength)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;specify 0 to show actual length" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <strong>Automatically hide visible passwords based on the following conditions (in seconds):</strong>&nbsp;<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim ctrlHidePasswordsRadioButton As System.Web.UI.WebControls.RadioButtonList
        ctrlHidePasswordsRadioButton = Me.__BuildControlHidePasswordsRadioButton()
        parser.AddParsedSubObject(ctrlHidePasswordsRadioButton)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim ctrlHP_SetTime As System.Web.UI.HtmlControls.HtmlGenericControl
        ctrlHP_SetTime = Me.__BuildControlHP_SetTime()
        parser.AddParsedSubObject(ctrlHP_SetTime)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim ctrlHP_Complexity As System.Web.UI.HtmlControls.HtmlGenericControl
        ctrlHP_Complexity = Me.__BuildControlHP_Complexity()
        parser.AddParsedSubObject(ctrlHP_Complexity)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim ctrlHP_Length As System.Web.UI.HtmlControls.HtmlGenericControl
        ctrlHP_Length = Me.__BuildControlHP_Length()
        parser.AddParsedSubObject(ctrlHP_Length)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control306 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control306() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control307 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control307() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "No"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control305 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control305(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim listItem1 As System.Web.UI.WebControls.ListItem
        listItem1 = Me.__BuildControl__control306()
        __ctrl.Add(listItem1)

        Dim listItem2 As System.Web.UI.WebControls.ListItem
        listItem2 = Me.__BuildControl__control307()
        __ctrl.Add(listItem2)

    End Sub

    '''<summary>
    '''__BuildControlFailedLoginAttemptsAlert control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFailedLoginAttemptsAlert() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As System.Web.UI.WebControls.RadioButtonList

        __ctrl = New System.Web.UI.WebControls.RadioButtonList
        Me.FailedLoginAttemptsAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "FailedLoginAttemptsAlert"
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control305(__ctrl.Items)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlExcessiveEvents control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExcessiveEvents() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox
        Me.ExcessiveEvents = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ExcessiveEvents"
        __ctrl.MaxLength = 4
        __ctrl.Width = New System.Web.UI.WebControls.Unit(30, System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlExcessiveMinutes control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExcessiveMinutes() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox
        Me.ExcessiveMinutes = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ExcessiveMinutes"
        __ctrl.MaxLength = 4
        __ctrl.Width = New System.Web.UI.WebControls.Unit(30, System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control309 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control309() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "All Security Administrators"
        __ctrl.ImageUrl = "~/images/vote_yes.png"
        __ctrl.Value = "1"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control310 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control310() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.IsSeparator = True

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control311 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control311() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "User Accounts"
        __ctrl.ImageUrl = "~/images/group.png"
        __ctrl.Value = "UA"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control312 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control312() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Security Administrators"
        __ctrl.ImageUrl = "~/images/securityadministrators.png"
        __ctrl.Value = "SA"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control313 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control313() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Security Groups"
        __ctrl.ImageUrl = "~/images/securitygroups.png"
        __ctrl.Value = "SG"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control314 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control314() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password Lists"
        __ctrl.ImageUrl = "~/images/sharedlistreporting.gif"
        __ctrl.Value = "PL"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control315 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control315() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reporting"
        __ctrl.ImageUrl = "~/images/report.png"
        __ctrl.Value = "R"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control316 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control316() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Export All Passwords"
        __ctrl.ImageUrl = "~/images/export.png"
        __ctrl.Value = "EP"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control317 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control317() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Auditing"
        __ctrl.ImageUrl = "~/images/tree_auditing.png"
        __ctrl.Value = "A"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control318 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control318() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Email Templates"
        __ctrl.ImageUrl = "~/images/email.png"
        __ctrl.Value = "ET"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control319 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control319() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password Strength Policy"
        __ctrl.ImageUrl = "~/images/passwordstrength.png"
        __ctrl.Value = "PS"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control320 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control320() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Bad Passwords"
        __ctrl.ImageUrl = "~/images/badpasswords.png"
        __ctrl.Value = "BP"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control321 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control321() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password Generator"
        __ctrl.ImageUrl = "~/images/passwordgenerator.png"
        __ctrl.Value = "PG"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control322 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control322() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Active Directory Domains"
        __ctrl.ImageUrl = "~/images/useracceptance.gif"
        __ctrl.Value = "AD"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control323 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control323() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "System Settings"
        __ctrl.ImageUrl = "~/images/systemsettings.png"
        __ctrl.Value = "SS"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control324 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control324() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Emergency Access"
        __ctrl.ImageUrl = "~/images/tab_accesspermissions.png"
        __ctrl.Value = "EA"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control325 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control325() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Licensing"
        __ctrl.ImageUrl = "~/images/license.gif"
        __ctrl.Value = "L"

        Return __ctrl

    End Function

End Class
End Namespace
