Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''Control __BuildControl__control141.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control141() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        &nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43338, 64, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControlPagerStyleAlert.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPagerStyleAlert() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.PagerStyleAlert = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PagerStyleAlert"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        ctrl.Visible = False
        ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        ctrl.Attributes("style") = "float: left; margin-top: 5px; margin-left: 5px;"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43402, 256, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control142.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control142() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        <br /><br /><br />" & vbCrLf & "                                                        <table cellspacing=""0"" cellpadding=""0"">" & vbCrLf & "                                                            <tr>" & vbCrLf & "                                                                <td style=""vertical-align: top; padding-bottom: 5px;""><strong>Next Previous Buttons</strong></td>" & vbCrLf & "                                                                <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43658, 501, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControlImage4.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage4() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image4 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image4"
        ctrl.ImageUrl = "~/images/spacer.gif"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(20, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(1, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44159, 93, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control143.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control143() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                                                <td style=""vertical-align: top;""><strong>Slider</strong></td>" & vbCrLf & "                                                                <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44252, 231, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControlImage5.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage5() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image5 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image5"
        ctrl.ImageUrl = "~/images/spacer.gif"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(20, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(1, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44483, 93, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control144.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control144() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                                                <td style=""vertical-align: top;""><strong>Numeric</strong></td>" & vbCrLf & "                                                            </tr>" & vbCrLf & "                                                            <tr>" & vbCrLf & "                                                                <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44576, 365, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControlImage1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage1() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image1 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image1"
        ctrl.ImageUrl = "~/images/nav_nextprev.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Middle
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44941, 97, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control145.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control145() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                                                <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45038, 104, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControlImage2.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image2 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image2"
        ctrl.ImageUrl = "~/images/spacer.gif"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(20, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(1, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45142, 93, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control146.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control146() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                                                <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45235, 104, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControlImage8.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage8() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image8 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image8"
        ctrl.ImageUrl = "~/images/nav_slider.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Bottom
        ctrl.Attributes("style") = "padding-top: 3px;"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45339, 121, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control147.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control147() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                                                <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45460, 104, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControlImage9.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage9() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image9 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image9"
        ctrl.ImageUrl = "~/images/spacer.gif"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(20, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(1, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45564, 93, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control148.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control148() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                                                <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45657, 104, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControlImage10.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage10() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image10 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image10"
        ctrl.ImageUrl = "~/images/nav_numeric.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Bottom
        ctrl.Attributes("style") = "padding-top: 3px;"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45761, 123, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control149.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control149() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                                            </tr>" & vbCrLf & "                                                        </table>" & vbCrLf & "                                                    </div>" & vbCrLf & "                                    </div>" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45884, 276, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControlPagerStylePage.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPagerStylePage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView

        ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.PagerStylePage = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PagerStylePage"

        Dim __ctrl As System.Web.UI.IParserAccessor

        __ctrl = CType(ctrl, System.Web.UI.IParserAccessor)
        __ctrl.AddParsedSubObject(Me.__BuildControl__control136)

        __ctrl.AddParsedSubObject(Me.__BuildControlPagerStyleRadioButton)

        __ctrl.AddParsedSubObject(Me.__BuildControl__control141)

        __ctrl.AddParsedSubObject(Me.__BuildControlPagerStyleAlert)

        __ctrl.AddParsedSubObject(Me.__BuildControl__control142)

        __ctrl.AddParsedSubObject(Me.__BuildControlImage4)

        __ctrl.AddParsedSubObject(Me.__BuildControl__control143)

        __ctrl.AddParsedSubObject(Me.__BuildControlImage5)

        __ctrl.AddParsedSubObject(Me.__BuildControl__control144)

        __ctrl.AddParsedSubObject(Me.__BuildControlImage1)

        __ctrl.AddParsedSubObject(Me.__BuildControl__control145)

        __ctrl.AddParsedSubObject(Me.__BuildControlImage2)

        __ctrl.AddParsedSubObject(Me.__BuildControl__control146)

        __ctrl.AddParsedSubObject(Me.__BuildControlImage8)

        __ctrl.AddParsedSubObject(Me.__BuildControl__control147)

        __ctrl.AddParsedSubObject(Me.__BuildControlImage9)

        __ctrl.AddParsedSubObject(Me.__BuildControl__control148)

        __ctrl.AddParsedSubObject(Me.__BuildControlImage10)

        __ctrl.AddParsedSubObject(Me.__BuildControl__control149)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42210, 3972, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control150.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control150() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- End of Grid Paging Style Tab -->" & vbCrLf & vbCrLf & "                                <!-- Beginning of Statistics Tab -->" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46182, 179, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control151.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control151() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        <div style=""padding: 10px; float: left"">" & vbCrLf & "                                            You can choose to show or hide the Passwords Statistics Chart, as well as change the type of chart, whether the data is 'stacked', and the color theme." & vbCrLf & "                                            <br /><br />" & vbCrLf & vbCrLf & "                                             <table cellspacing=""0"" cellpadding=""0"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td style=""vertical-align: top;"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46417, 624, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControlCB_ShowStatisticsChart.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCB_ShowStatisticsChart() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.CB_ShowStatisticsChart = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CB_ShowStatisticsChart"
        ctrl.Text = "Show the Statistics Chart"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47041, 92, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control152.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control152() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47133, 6, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControlStatisticsVisibleAlert.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlStatisticsVisibleAlert() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.StatisticsVisibleAlert = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StatisticsVisibleAlert"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        ctrl.Visible = False
        ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47139, 207, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control153.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control153() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("<br /><br />" & vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td style=""vertical-align: top;"">" & vbCrLf & "                                                        <strong>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47346, 333, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControlLabel1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel1() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label1 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label1"
        ctrl.Text = "Choose the Graph Type:"
        ctrl.Attributes("style") = "float: left; margin-top: 3px;"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47679, 118, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control154.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control154() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</strong>" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47797, 67, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control156.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control156() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "area"
        ctrl.Text = "Area"
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control157.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control157() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "line"
        ctrl.Text = "Line"
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control158.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control158() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "column"
        ctrl.Text = "Bar"
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control155.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control155(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control156
        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control157
        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control158
        __ctrl.Add(listItem)
    End Sub

    '''<summary>
    '''Control __BuildControlStatisticsGraphType.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlStatisticsGraphType() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.StatisticsGraphType = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StatisticsGraphType"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.Attributes("style") = "float: left;"

        Me.__BuildControl__control155(ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47864, 516, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control159.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control159() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                         &nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48380, 65, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControlStatisticsGraphTypeAlert.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlStatisticsGraphTypeAlert() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.StatisticsGraphTypeAlert = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StatisticsGraphTypeAlert"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        ctrl.Visible = False
        ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        ctrl.Attributes("style") = "float: left; margin-top: 5px; margin-left: 5px;"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48445, 265, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control160.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control160() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                 <tr>" & vbCrLf & "                                                    <td style=""vertical-align: top; padding-top: 15px;"">" & vbCrLf & "                                                        <strong>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48710, 341, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControlLabel2.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel2() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label2 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label2"
        ctrl.Text = "Stack the data points on top of each other:"
        ctrl.Attributes("style") = "float: left; margin-top: 3px;"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49051, 139, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control161.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control161() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</strong>" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49190, 67, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control163.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control163() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "True"
        ctrl.Text = "Yes"
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control164.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control164() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "False"
        ctrl.Text = "No"
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control162.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control162(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control163
        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control164
        __ctrl.Add(listItem)
    End Sub

    '''<summary>
    '''Control __BuildControlStatisticsGraphStacked.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlStatisticsGraphStacked() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.StatisticsGraphStacked = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StatisticsGraphStacked"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.Attributes("style") = "float: left;"

        Me.__BuildControl__control162(ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49257, 408, False})
        Return ctrl
    End Function

End Class
End Namespace
