Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control165() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        &nbsp;")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 49665, 64, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlStatisticsGraphStackedAlert() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image
        Me.StatisticsGraphStackedAlert = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StatisticsGraphStackedAlert"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        ctrl.Visible = false
        ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        ctrl.Attributes.Add("style", "float: left; margin-top: 5px; margin-left: 5px;")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 49729, 268, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control166() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                 <tr>" & vbCrLf & "                                                    <td style=""vertical-align: top; padding-top: 15px;"">" & vbCrLf & "                                                        <strong>")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 49997, 341, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabel3() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label3"
        ctrl.Text = "Choose Color Theme :"
        ctrl.Attributes.Add("style", "float: left; margin-top: 3px;")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 50338, 116, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control167() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</strong>  " & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 50454, 69, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control169() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Default"
        ctrl.Value = "default"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 50895, 58, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control170() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Blue Opal"
        ctrl.Value = "blueopal"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 51019, 61, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control171() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Bootstrap"
        ctrl.Value = "bootstrap"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 51146, 62, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control172() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Silver"
        ctrl.Value = "silver"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 51274, 56, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control173() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Uniform"
        ctrl.Value = "uniform"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 51396, 58, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control174() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Metro"
        ctrl.Value = "metro"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 51520, 54, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control168(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control169
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control170
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control171
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control172
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control173
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control174
        __ctrl.Add(__ctrl6)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlStatisticsGraphTheme() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.StatisticsGraphTheme = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StatisticsGraphTheme"
        ctrl.Skin = "Metro"
        ctrl.AutoPostBack = false
        ctrl.CausesValidation = false
        ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        ctrl.AllowCustomText = false
        ctrl.MarkFirstMatch = false
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(150, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; margin-left: 5px;")
        Me.__BuildControl__control168(ctrl.Items)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 50523, 1201, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control175() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        &nbsp;")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 51724, 64, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlStatisticsGraphThemeAlert() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image
        Me.StatisticsGraphThemeAlert = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StatisticsGraphThemeAlert"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        ctrl.Visible = false
        ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        ctrl.Attributes.Add("style", "float: left; margin-top: 5px; margin-left: 5px;")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 51788, 266, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control176() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </div>" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 52054, 254, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlStatisticsPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView
        ctrl = New Global.Telerik.Web.UI.RadPageView
        Me.StatisticsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StatisticsPage"
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        __ctrl = Me.__BuildControl__control151
        __parser.AddParsedSubObject(__ctrl)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl1 = Me.__BuildControlCB_ShowStatisticsChart
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control152
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.WebControls.Image
        __ctrl3 = Me.__BuildControlStatisticsVisibleAlert
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control153
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.System.Web.UI.WebControls.Label
        __ctrl5 = Me.__BuildControlLabel1
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Global.System.Web.UI.LiteralControl
        __ctrl6 = Me.__BuildControl__control154
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl7 = Me.__BuildControlStatisticsGraphType
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As Global.System.Web.UI.LiteralControl
        __ctrl8 = Me.__BuildControl__control159
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As Global.System.Web.UI.WebControls.Image
        __ctrl9 = Me.__BuildControlStatisticsGraphTypeAlert
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As Global.System.Web.UI.LiteralControl
        __ctrl10 = Me.__BuildControl__control160
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As Global.System.Web.UI.WebControls.Label
        __ctrl11 = Me.__BuildControlLabel2
        __parser.AddParsedSubObject(__ctrl11)
        Dim __ctrl12 As Global.System.Web.UI.LiteralControl
        __ctrl12 = Me.__BuildControl__control161
        __parser.AddParsedSubObject(__ctrl12)
        Dim __ctrl13 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl13 = Me.__BuildControlStatisticsGraphStacked
        __parser.AddParsedSubObject(__ctrl13)
        Dim __ctrl14 As Global.System.Web.UI.LiteralControl
        __ctrl14 = Me.__BuildControl__control165
        __parser.AddParsedSubObject(__ctrl14)
        Dim __ctrl15 As Global.System.Web.UI.WebControls.Image
        __ctrl15 = Me.__BuildControlStatisticsGraphStackedAlert
        __parser.AddParsedSubObject(__ctrl15)
        Dim __ctrl16 As Global.System.Web.UI.LiteralControl
        __ctrl16 = Me.__BuildControl__control166
        __parser.AddParsedSubObject(__ctrl16)
        Dim __ctrl17 As Global.System.Web.UI.WebControls.Label
        __ctrl17 = Me.__BuildControlLabel3
        __parser.AddParsedSubObject(__ctrl17)
        Dim __ctrl18 As Global.System.Web.UI.LiteralControl
        __ctrl18 = Me.__BuildControl__control167
        __parser.AddParsedSubObject(__ctrl18)
        Dim __ctrl19 As Global.Telerik.Web.UI.RadComboBox
        __ctrl19 = Me.__BuildControlStatisticsGraphTheme
        __parser.AddParsedSubObject(__ctrl19)
        Dim __ctrl20 As Global.System.Web.UI.LiteralControl
        __ctrl20 = Me.__BuildControl__control175
        __parser.AddParsedSubObject(__ctrl20)
        Dim __ctrl21 As Global.System.Web.UI.WebControls.Image
        __ctrl21 = Me.__BuildControlStatisticsGraphThemeAlert
        __parser.AddParsedSubObject(__ctrl21)
        Dim __ctrl22 As Global.System.Web.UI.LiteralControl
        __ctrl22 = Me.__BuildControl__control176
        __parser.AddParsedSubObject(__ctrl22)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 46361, 5969, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control177() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                <!-- End of Statistics Tab -->" & vbCrLf & "                        " & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 52330, 118, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadMultiPage1() As Global.Telerik.Web.UI.RadMultiPage
        Dim ctrl As Global.Telerik.Web.UI.RadMultiPage
        ctrl = New Global.Telerik.Web.UI.RadMultiPage
        Me.RadMultiPage1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMultiPage1"
        ctrl.SelectedIndex = 0
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(676, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(250, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CssClass = "multiPage"
        ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.Solid
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(2, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.BorderColor = Global.System.Drawing.Color.FromArgb(CType(CType(223,byte),Integer), CType(CType(233,byte),Integer), CType(CType(245,byte),Integer))
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        __ctrl = Me.__BuildControl__control104
        __parser.AddParsedSubObject(__ctrl)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadPageView
        __ctrl1 = Me.__BuildControlRadPageView1
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control117
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.RadPageView
        __ctrl3 = Me.__BuildControlRadPageView2
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control132
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.RadPageView
        __ctrl5 = Me.__BuildControlNumberRecordsPage
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Global.System.Web.UI.LiteralControl
        __ctrl6 = Me.__BuildControl__control135
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.Telerik.Web.UI.RadPageView
        __ctrl7 = Me.__BuildControlPagerStylePage
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As Global.System.Web.UI.LiteralControl
        __ctrl8 = Me.__BuildControl__control150
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As Global.Telerik.Web.UI.RadPageView
        __ctrl9 = Me.__BuildControlStatisticsPage
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As Global.System.Web.UI.LiteralControl
        __ctrl10 = Me.__BuildControl__control177
        __parser.AddParsedSubObject(__ctrl10)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 33564, 18907, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control178() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("                                        " & vbCrLf & vbTab & vbTab & vbTab & "                            " & vbCrLf & vbTab & vbTab & vbTab & "            </div>" & vbCrLf & "                    </div>" & vbCrLf & "                <div style=""text-align: right; margin-right: 23px; padding-top: 3px;"">" & vbCrLf & vbTab & vbTab & "            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 52471, 228, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control179() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("Cancel")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 52855, 6, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCancelSaveOptionsButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.CancelSaveOptionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CancelSaveOptionsButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = true
        ctrl.OnClientClick = "showHideScreenOptions(); return true;"
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        __ctrl = Me.__BuildControl__control179
        __parser.AddParsedSubObject(__ctrl)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 52699, 179, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control180() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & vbCrLf & vbTab & vbTab & "            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 52878, 29, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control181() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("Save")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 53057, 4, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSaveOptionsButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.SaveOptionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveOptionsButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = true
        ctrl.OnClientClick = "showHideScreenOptions(); return true;"
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        __ctrl = Me.__BuildControl__control181
        __parser.AddParsedSubObject(__ctrl)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 52907, 171, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control182() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                </div>" & vbCrLf & "            </div>    " & vbCrLf & "            <br />" & vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 53078, 84, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control183() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 53233, 14, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control184() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div class=""homePageTitle"">")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 53346, 45, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlImage6() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image
        Me.Image6 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image6"
        ctrl.ImageUrl = "~/images/black-search-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 53391, 101, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control185() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 53492, 18, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadCodeBlock2() As Global.Telerik.Web.UI.RadCodeBlock
        Dim ctrl As Global.Telerik.Web.UI.RadCodeBlock
        ctrl = New Global.Telerik.Web.UI.RadCodeBlock
        Me.RadCodeBlock2 = ctrl
        ctrl.ID = "RadCodeBlock2"
        ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock2))
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 53510, 401, False)
        Return ctrl
    End Function

End Class
End Namespace
