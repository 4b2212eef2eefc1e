Option Strict On
Option Explicit On

Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control394() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "17"
        item.Value = "17"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control395() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "18"
        item.Value = "18"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control396() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "19"
        item.Value = "19"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control397() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control398() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "21"
        item.Value = "21"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control399() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "22"
        item.Value = "22"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control400() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "23"
        item.Value = "23"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control376(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = __BuildControl__control377()
        __ctrl.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control378()
        __ctrl.Add(item2)
        Dim item3 As RadComboBoxItem = __BuildControl__control379()
        __ctrl.Add(item3)
        Dim item4 As RadComboBoxItem = __BuildControl__control380()
        __ctrl.Add(item4)
        Dim item5 As RadComboBoxItem = __BuildControl__control381()
        __ctrl.Add(item5)
        Dim item6 As RadComboBoxItem = __BuildControl__control382()
        __ctrl.Add(item6)
        Dim item7 As RadComboBoxItem = __BuildControl__control383()
        __ctrl.Add(item7)
        Dim item8 As RadComboBoxItem = __BuildControl__control384()
        __ctrl.Add(item8)
        Dim item9 As RadComboBoxItem = __BuildControl__control385()
        __ctrl.Add(item9)
        Dim item10 As RadComboBoxItem = __BuildControl__control386()
        __ctrl.Add(item10)
        Dim item11 As RadComboBoxItem = __BuildControl__control387()
        __ctrl.Add(item11)
        Dim item12 As RadComboBoxItem = __BuildControl__control388()
        __ctrl.Add(item12)
        Dim item13 As RadComboBoxItem = __BuildControl__control389()
        __ctrl.Add(item13)
        Dim item14 As RadComboBoxItem = __BuildControl__control390()
        __ctrl.Add(item14)
        Dim item15 As RadComboBoxItem = __BuildControl__control391()
        __ctrl.Add(item15)
        Dim item16 As RadComboBoxItem = __BuildControl__control392()
        __ctrl.Add(item16)
        Dim item17 As RadComboBoxItem = __BuildControl__control393()
        __ctrl.Add(item17)
        Dim item18 As RadComboBoxItem = __BuildControl__control394()
        __ctrl.Add(item18)
        Dim item19 As RadComboBoxItem = __BuildControl__control395()
        __ctrl.Add(item19)
        Dim item20 As RadComboBoxItem = __BuildControl__control396()
        __ctrl.Add(item20)
        Dim item21 As RadComboBoxItem = __BuildControl__control397()
        __ctrl.Add(item21)
        Dim item22 As RadComboBoxItem = __BuildControl__control398()
        __ctrl.Add(item22)
        Dim item23 As RadComboBoxItem = __BuildControl__control399()
        __ctrl.Add(item23)
        Dim item24 As RadComboBoxItem = __BuildControl__control400()
        __ctrl.Add(item24)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlAD_HourRadComboBox() As RadComboBox
        Dim result As RadComboBox
        Dim combo As New RadComboBox()
        AD_HourRadComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "AD_HourRadComboBox"
        combo.Skin = "Windows7"
        combo.Width = New Unit(45.0R, UnitType.Pixel)
        __BuildControl__control376(combo.Items)
        result = combo
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control402() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "00"
        item.Value = "00"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control403() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "05"
        item.Value = "05"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control404() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control405() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15"
        item.Value = "15"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control406() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control407() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "25"
        item.Value = "25"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control408() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "30"
        item.Value = "30"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control409() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "35"
        item.Value = "35"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control410() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "40"
        item.Value = "40"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control411() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "45"
        item.Value = "45"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control412() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "50"
        item.Value = "50"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control413() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "55"
        item.Value = "55"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control401(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = __BuildControl__control402()
        __ctrl.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control403()
        __ctrl.Add(item2)
        Dim item3 As RadComboBoxItem = __BuildControl__control404()
        __ctrl.Add(item3)
        Dim item4 As RadComboBoxItem = __BuildControl__control405()
        __ctrl.Add(item4)
        Dim item5 As RadComboBoxItem = __BuildControl__control406()
        __ctrl.Add(item5)
        Dim item6 As RadComboBoxItem = __BuildControl__control407()
        __ctrl.Add(item6)
        Dim item7 As RadComboBoxItem = __BuildControl__control408()
        __ctrl.Add(item7)
        Dim item8 As RadComboBoxItem = __BuildControl__control409()
        __ctrl.Add(item8)
        Dim item9 As RadComboBoxItem = __BuildControl__control410()
        __ctrl.Add(item9)
        Dim item10 As RadComboBoxItem = __BuildControl__control411()
        __ctrl.Add(item10)
        Dim item11 As RadComboBoxItem = __BuildControl__control412()
        __ctrl.Add(item11)
        Dim item12 As RadComboBoxItem = __BuildControl__control413()
        __ctrl.Add(item12)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlAD_MinuteRadComboBox() As RadComboBox
        Dim result As RadComboBox
        Dim combo As New RadComboBox()
        AD_MinuteRadComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "AD_MinuteRadComboBox"
        combo.Skin = "Windows7"
        combo.Width = New Unit(45.0R, UnitType.Pixel)
        __BuildControl__control401(combo.Items)
        result = combo
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlSynchronizationPage() As RadPageView
        Dim result As RadPageView
        Dim pageView As New RadPageView()
        SynchronizationPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "SynchronizationPage"
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35303, 465, True))
        Dim autoAddUsers As RadioButtonList = __BuildControlADSyncAutoAddUsers()
        parser.AddParsedSubObject(autoAddUsers)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>When an account in Active Directory is enabled or disabled, perform the following in Passwordstate:</strong>&nbsp;<br />" & vbCrLf & "                        "))
        Dim enabledStatus As RadioButtonList = __BuildControlSyncADEnabledStatus()
        parser.AddParsedSubObject(enabledStatus)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35768, 322, True))
        Dim deleteStatus As RadioButtonList = __BuildControlSyncADDeleteStatus()
        parser.AddParsedSubObject(deleteStatus)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36090, 824, True))
        Dim syncUserID As TextBox = __BuildControlWindowsSyncUserID()
        parser.AddParsedSubObject(syncUserID)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36914, 485, True))
        Dim syncPassword As TextBox = __BuildControlWindowsSyncPassword()
        parser.AddParsedSubObject(syncPassword)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37399, 375, True))
        Dim hourCombo As RadComboBox = __BuildControlAD_HourRadComboBox()
        parser.AddParsedSubObject(hourCombo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    &nbsp;Hour" & vbCrLf & "                                    "))
        Dim minuteCombo As RadComboBox = __BuildControlAD_MinuteRadComboBox()
        parser.AddParsedSubObject(minuteCombo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    &nbsp;Minute" & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            </table>" & vbCrLf & vbCrLf & vbCrLf & "                    </div>" & vbCrLf & "                "))
        result = pageView
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control415() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Only Use the default Passthrough AD Authentication"
        item.Value = "0"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control416() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Manual AD Authentication only after logout"
        item.Value = "1"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control417() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Manual AD Authentication always"
        item.Value = "2"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control418() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use ScramblePad Authentication"
        item.Value = "3"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control414(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = __BuildControl__control415()
        __ctrl.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control416()
        __ctrl.Add(item2)
        Dim item3 As RadComboBoxItem = __BuildControl__control417()
        __ctrl.Add(item3)
        Dim item4 As RadComboBoxItem = __BuildControl__control418()
        __ctrl.Add(item4)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlSecondaryAuthentication() As RadComboBox
        Dim result As RadComboBox
        Dim combo As New RadComboBox()
        SecondaryAuthentication = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "SecondaryAuthentication"
        combo.Skin = "Windows7"
        combo.CausesValidation = False
        combo.Width = New Unit(300.0R, UnitType.Pixel)
        combo.MaxHeight = New Unit(300.0R, UnitType.Pixel)
        CType(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        __BuildControl__control414(combo.Items)
        result = combo
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control420() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use the default Passthrough AD Authentication"
        item.Value = "0"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control421() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Manual AD Authentication only after logout"
        item.Value = "1"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control422() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Manual AD Authentication always"
        item.Value = "2"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control423() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use ScramblePad Authentication"
        item.Value = "3"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control419(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = __BuildControl__control420()
        __ctrl.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control421()
        __ctrl.Add(item2)
        Dim item3 As RadComboBoxItem = __BuildControl__control422()
        __ctrl.Add(item3)
        Dim item4 As RadComboBoxItem = __BuildControl__control423()
        __ctrl.Add(item4)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlConflictingAuthentication() As RadComboBox
        Dim result As RadComboBox
        Dim combo As New RadComboBox()
        ConflictingAuthentication = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "ConflictingAuthentication"
        combo.Skin = "Windows7"
        combo.CausesValidation = False
        combo.Width = New Unit(310.0R, UnitType.Pixel)
        combo.MaxHeight = New Unit(300.0R, UnitType.Pixel)
        CType(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        __BuildControl__control419(combo.Items)
        result = combo
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control425() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control426() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control424(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control425()
        __ctrl.Add(item1)
        Dim item2 As ListItem = __BuildControl__control426()
        __ctrl.Add(item2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGlobalAuthenticationMandatory() As RadioButtonList
        Dim result As RadioButtonList
        Dim list As New RadioButtonList()
        GlobalAuthenticationMandatory = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "GlobalAuthenticationMandatory"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control424(list.Items)
        result = list
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control428() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control429() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control427(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control428()
        __ctrl.Add(item1)
        Dim item2 As ListItem = __BuildControl__control429()
        __ctrl.Add(item2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlAutoPopManualUserID() As RadioButtonList
        Dim result As RadioButtonList
        Dim list As New RadioButtonList()
        AutoPopManualUserID = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "AutoPopManualUserID"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control427(list.Items)
        result = list
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlScramblePadMinPinLength() As TextBox
        Dim result As TextBox
        Dim box As New TextBox()
        ScramblePadMinPinLength = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "ScramblePadMinPinLength"
        box.MaxLength = 100
        box.Width = New Unit(70.0R, UnitType.Pixel)
        box.Text = "4"
        result = box
        Return result
    End Function

End Class
End Namespace
