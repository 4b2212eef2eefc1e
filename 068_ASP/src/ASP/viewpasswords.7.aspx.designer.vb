Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control272(ByVal items As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control273()
        items.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control274()
        items.Add(item2)
        Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control275()
        items.Add(item3)
        Dim item4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control276()
        items.Add(item4)
        Dim item5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control277()
        items.Add(item5)
        Dim item6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control278()
        items.Add(item6)
        Dim item7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control279()
        items.Add(item7)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridActionsComboBox3() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GridActionsComboBox3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GridActionsComboBox3"
        ctrl.Skin = "Windows7"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(150.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
        ctrl.AutoPostBack = True
        Me.__BuildControl__control272(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridActions3() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GridActions3 = ctrl
        ctrl.ID = "GridActions3"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim comboCtrl As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlGridActionsComboBox3()
        parser.AddParsedSubObject(comboCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRecentActivityPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxPanel = New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.RecentActivityPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RecentActivityPanel"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <h3 class=""home"" style=""padding-top: 25px;"">Recent Activity&nbsp;"))
        Dim clearFilterCtrl As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlClearFilterButton()
        parser.AddParsedSubObject(clearFilterCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</h3>" & vbCrLf & "                            "))
        Dim gridCtrl As Global.Telerik.Web.UI.RadGrid = Me.__BuildControlRadGrid2()
        parser.AddParsedSubObject(gridCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <div style=""margin-top: 8px;"">" & vbCrLf & "                           "))
        Dim actionsCtrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGridActions3()
        parser.AddParsedSubObject(actionsCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                        "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control280(ByVal style As Global.Telerik.Charting.Styles.StyleChart)
        style.Border.Width = 0.1F
        style.Corners = Global.Telerik.Charting.Styles.Corners.Parse("Round, Round, Round, Round, 5", Global.System.Globalization.CultureInfo.InvariantCulture)
        style.FillStyle.MainColor = Global.System.Drawing.Color.FromArgb(159, 213, 253)
        style.FillStyle.SecondColor = Global.System.Drawing.Color.FromArgb(24, 103, 146)
        style.FillStyle.FillType = Global.Telerik.Charting.Styles.FillType.Gradient
        style.FillStyle.FillSettings.GradientMode = CType(5, Global.Telerik.Charting.Styles.GradientFillStyle)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadChart1() As Global.Telerik.Web.UI.RadChart
        Dim ctrl As Global.Telerik.Web.UI.RadChart = New Global.Telerik.Web.UI.RadChart()
        Me.RadChart1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadChart1"
        ctrl.Skin = "DeepBlue"
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(310.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.PlotArea.EmptySeriesMessage.TextBlock.Text = "No data to display"
        ctrl.AutoLayout = True
        ctrl.IntelligentLabelsEnabled = False
        ctrl.EnableViewState = False
        ctrl.ChartTitle.Appearance.Visible = False
        ctrl.PlotArea.EmptySeriesMessage.TextBlock.Appearance.TextProperties.Color = Global.System.Drawing.Color.FromArgb(240, 133, 0)
        ctrl.PlotArea.Appearance.FillStyle.MainColor = Global.System.Drawing.Color.Empty
        ctrl.Legend.Appearance.FillStyle.MainColor = Global.System.Drawing.Color.Empty
        ctrl.PlotArea.Appearance.Border.Visible = False
        ctrl.Legend.Appearance.Border.Visible = False
        Me.__BuildControl__control280(ctrl.Appearance)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control281(ByVal style As Global.Telerik.Charting.Styles.StyleChart)
        style.Border.Width = 0.8F
        style.Corners = Global.Telerik.Charting.Styles.Corners.Parse("Round, Round, Round, Round, 5", Global.System.Globalization.CultureInfo.InvariantCulture)
        style.FillStyle.MainColor = Global.System.Drawing.Color.FromArgb(159, 213, 253)
        style.FillStyle.SecondColor = Global.System.Drawing.Color.FromArgb(24, 103, 146)
        style.FillStyle.FillType = Global.Telerik.Charting.Styles.FillType.Gradient
        style.FillStyle.FillSettings.GradientMode = CType(5, Global.Telerik.Charting.Styles.GradientFillStyle)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadChart2() As Global.Telerik.Web.UI.RadChart
        Dim ctrl As Global.Telerik.Web.UI.RadChart = New Global.Telerik.Web.UI.RadChart()
        Me.RadChart2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadChart2"
        ctrl.Skin = "DeepBlue"
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(310.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.PlotArea.EmptySeriesMessage.TextBlock.Text = "No data to display"
        ctrl.AutoLayout = True
        ctrl.IntelligentLabelsEnabled = True
        ctrl.EnableViewState = False
        ctrl.ChartTitle.Appearance.Visible = False
        ctrl.PlotArea.EmptySeriesMessage.TextBlock.Appearance.TextProperties.Color = Global.System.Drawing.Color.FromArgb(240, 133, 0)
        ctrl.PlotArea.Appearance.FillStyle.MainColor = Global.System.Drawing.Color.Empty
        ctrl.Legend.Appearance.FillStyle.MainColor = Global.System.Drawing.Color.Empty
        ctrl.PlotArea.Appearance.Border.Visible = False
        ctrl.Legend.Appearance.Border.Visible = False
        Me.__BuildControl__control281(ctrl.Appearance)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlChartPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxPanel = New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.ChartPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ChartPanel"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(310.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Scrolling", "None")
        ctrl.EnableViewState = False
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <h3 class=""home"" style=""padding-top: 45px;"">Password Strength Summary</h3>" & vbCrLf & "                        "))
        Dim strengthChartCtrl As Global.Telerik.Web.UI.RadChart = Me.__BuildControlRadChart1()
        parser.AddParsedSubObject(strengthChartCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <h3 class=""home"" style=""padding-top: 20px;"">Most Active Users (past 30 days)</h3>" & vbCrLf & "                        "))
        Dim usersChartCtrl As Global.Telerik.Web.UI.RadChart = Me.__BuildControlRadChart2()
        parser.AddParsedSubObject(usersChartCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxPanel = New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPanel"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        ctrl.CssClass = "mainPanel"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow: hidden auto;")
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37623, 309, True))
        Dim comboCtrl As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlRadComboBox1()
        parser.AddParsedSubObject(comboCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim searchCtrl As Global.System.Web.UI.WebControls.ImageButton = Me.__BuildControlSearchButton()
        parser.AddParsedSubObject(searchCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "                        "))
        Dim generateCtrl As Global.System.Web.UI.WebControls.ImageButton = Me.__BuildControlGeneratePasswordButton()
        parser.AddParsedSubObject(generateCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "                        "))
        Dim eraseCtrl As Global.System.Web.UI.WebControls.ImageButton = Me.__BuildControlEraseButton()
        parser.AddParsedSubObject(eraseCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "                        <div style=""position: absolute; left: 385px; padding-left: 5px; top: 20px !important;"">" & vbCrLf & "                          "))
        Dim screenOptionsCtrl As Global.System.Web.UI.WebControls.ImageButton = Me.__BuildControlScreenOptionsButton()
        parser.AddParsedSubObject(screenOptionsCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                          "))
        Dim imageCtrl As Global.System.Web.UI.WebControls.ImageButton = Me.__BuildControlImageButton1()
        parser.AddParsedSubObject(imageCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim codeBlock4Ctrl As Global.Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock4()
        parser.AddParsedSubObject(codeBlock4Ctrl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37932, 930, True))
        Dim tabStripCtrl As Global.Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStrip1()
        parser.AddParsedSubObject(tabStripCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                                    "))
        Dim multiPageCtrl As Global.Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPage1()
        parser.AddParsedSubObject(multiPageCtrl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38862, 282, True))
        Dim cancelCtrl As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlCancelSaveOptionsButton()
        parser.AddParsedSubObject(cancelCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & vbCrLf & vbTab & vbTab & "                        "))
        Dim saveCtrl As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlSaveOptionsButton()
        parser.AddParsedSubObject(saveCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        </div>" & vbCrLf & "                        <br />" & vbCrLf & "                        <br />" & vbCrLf & "                        " & vbCrLf & "                        "))
        Dim codeBlock3Ctrl As Global.Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock3()
        parser.AddParsedSubObject(codeBlock3Ctrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <!-- Beginning of Passwords Grid -->" & vbCrLf & vbCrLf & "                        "))
        Dim codeBlock2Ctrl As Global.Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock2()
        parser.AddParsedSubObject(codeBlock2Ctrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        "))
        Dim toolbar2Ctrl As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlActionsToolbarPanel2()
        parser.AddParsedSubObject(toolbar2Ctrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim passwordsCtrl As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlPasswordsPanel()
        parser.AddParsedSubObject(passwordsCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim toolbarCtrl As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlActionsToolbarPanel()
        parser.AddParsedSubObject(toolbarCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <!-- End of Passwords Grid -->" & vbCrLf & vbCrLf & "                        <!-- Beginning of Recent Activity Grid -->" & vbCrLf & "                        "))
        Dim recentCtrl As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlRecentActivityPanel()
        parser.AddParsedSubObject(recentCtrl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(39144, 561, True))
        Dim chartCtrl As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlChartPanel()
        parser.AddParsedSubObject(chartCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <!-- End of Chart Column -->" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        </div>" & vbCrLf & "        " & vbCrLf & "        "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserName_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.UserName_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserName_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescription_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.Description_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Description_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField1_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField2_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField3_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAccountType_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.AccountType_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AccountType_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlURL_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.URL_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URL_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPassword_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.Password_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Password_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrength_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.PasswordStrength_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordStrength_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDate_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.ExpiryDate_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExpiryDate_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNotes_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.Notes_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Notes_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField1_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField1"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField2_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField2"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField3_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField3"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordAuditingFilter() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.PasswordAuditingFilter = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordAuditingFilter"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTheValue() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.TheValue = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TheValue"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlObjectID() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.ObjectID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ObjectID"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlObjectValue() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.ObjectValue = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ObjectValue"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordID() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.PasswordID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordID"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPG_IncludeAlphaSpecial() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.PG_IncludeAlphaSpecial = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_IncludeAlphaSpecial"
        ctrl.Text = ""
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPG_IncludeWordPhrases() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.PG_IncludeWordPhrases = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_IncludeWordPhrases"
        ctrl.Text = ""
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMinLength() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.MinLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MinLength"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMaxLength() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.MaxLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MaxLength"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLowerCaseChars() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.LowerCaseChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LowerCaseChars"
        ctrl.Text = "Lower-case"
        ctrl.Visible = False
        Return ctrl
    End Function
End Class
End Namespace
