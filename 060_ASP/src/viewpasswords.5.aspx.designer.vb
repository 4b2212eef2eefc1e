Option Strict On
Option Explicit On

Imports System.Web

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__BuildControl__control182 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control182() As Global.System.Web.UI.WebControls.ListItem

        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        '<asp:ListItem Value="Slider">Slider</asp:ListItem>
        ctrl.Value = "Slider"
        ctrl.Text = "Slider"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control183 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control183() As Global.System.Web.UI.WebControls.ListItem

        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        '<asp:ListItem Value="Numeric Pages">
        ctrl.Value = "Numeric Pages"
        ctrl.Text = ""

        '</asp:ListItem>
        ctrl.Text = "Numeric Pages"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control180 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control180(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = Me.__BuildControl__control181()

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control182()

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control183()

        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControlPagerStyleRadioButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPagerStyleRadioButton() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.PagerStyleRadioButton = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        '<asp:RadioButtonList ID="PagerStyleRadioButton" RepeatDirection="Horizontal" runat="server" style="float: left;" >
        ctrl.ID = "PagerStyleRadioButton"

        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal

        ctrl.Attributes("style") = "float: left;"

        '<asp:ListItem Value="Slider">Slider</asp:ListItem>
        '<asp:ListItem Value="Numeric Pages">
        '</asp:ListItem>
        Me.__BuildControl__control180(ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53193, 613, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control184 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control184() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        &nbsp;")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53806, 64, True})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControlPagerStyleAlert control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPagerStyleAlert() As Global.System.Web.UI.WebControls.Image

        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.PagerStyleAlert = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        '<asp:Image ID="PagerStyleAlert" ImageUrl="~/images/red-info-16.png" ImageAlign="AbsBottom" Visible="False" ToolTip="Setting disabled - set by a Passwordstate Security Administrator." style="float: left; margin-top: 5px; margin-left: 5px;" runat="server" />
        ctrl.ID = "PagerStyleAlert"

        ctrl.ImageUrl = "~/images/red-info-16.png"

        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom

        ctrl.Visible = False

        ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."

        ctrl.Attributes("style") = "float: left; margin-top: 5px; margin-left: 5px;"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53870, 256, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control185 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control185() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                        <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                        <table cellspacing=" & Global.Microsoft.VisualBasic.ChrW(34) & "0" & Global.Microsoft.VisualBasic.ChrW(34) & " cellpadding=" & Global.Microsoft.VisualBasic.ChrW(34) & "0" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                            <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                                <td style=" & Global.Microsoft.VisualBasic.ChrW(34) & "vertical-align: top; padding-bottom: 5px;" & Global.Microsoft.VisualBasic.ChrW(34) & "><strong>Next Previous Buttons</strong></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                                <td style=" & Global.Microsoft.VisualBasic.ChrW(34) & "vertical-align: top;" & Global.Microsoft.VisualBasic.ChrW(34) & ">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54126, 501, True})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControlImage4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage4() As Global.System.Web.UI.WebControls.Image

        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image4 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        '<asp:Image ID="Image4" ImageUrl="~/images/spacer.gif" Width="20" Height="1" runat="server" />
        ctrl.ID = "Image4"

        ctrl.ImageUrl = "~/images/spacer.gif"

        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(20.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(1.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54627, 93, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control186 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control186() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                                <td style=" & Global.Microsoft.VisualBasic.ChrW(34) & "vertical-align: top;" & Global.Microsoft.VisualBasic.ChrW(34) & "><strong>Slider</strong></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                                <td style=" & Global.Microsoft.VisualBasic.ChrW(34) & "vertical-align: top;" & Global.Microsoft.VisualBasic.ChrW(34) & ">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54720, 231, True})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControlImage5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage5() As Global.System.Web.UI.WebControls.Image

        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image5 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        '<asp:Image ID="Image5" ImageUrl="~/images/spacer.gif" Width="20" Height="1" runat="server" />
        ctrl.ID = "Image5"

        ctrl.ImageUrl = "~/images/spacer.gif"

        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(20.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(1.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54951, 93, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control187 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control187() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                                <td style=" & Global.Microsoft.VisualBasic.ChrW(34) & "vertical-align: top;" & Global.Microsoft.VisualBasic.ChrW(34) & "><strong>Numeric</strong></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                            </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                            <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                                <td style=" & Global.Microsoft.VisualBasic.ChrW(34) & "vertical-align: top;" & Global.Microsoft.VisualBasic.ChrW(34) & ">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55044, 365, True})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControlImage1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage1() As Global.System.Web.UI.WebControls.Image

        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image1 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        '<asp:Image ID="Image1" ImageUrl="~/images/nav_nextprev.png" ImageAlign="Middle" runat="server" />
        ctrl.ID = "Image1"

        ctrl.ImageUrl = "~/images/nav_nextprev.png"

        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Middle

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55409, 97, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control188 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control188() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                                <td style=" & Global.Microsoft.VisualBasic.ChrW(34) & "vertical-align: top;" & Global.Microsoft.VisualBasic.ChrW(34) & ">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55506, 104, True})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControlImage6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage6() As Global.System.Web.UI.WebControls.Image

        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image6 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        '<asp:Image ID="Image6" ImageUrl="~/images/spacer.gif" Width="20" Height="1" runat="server" />
        ctrl.ID = "Image6"

        ctrl.ImageUrl = "~/images/spacer.gif"

        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(20.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(1.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55610, 93, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control189 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control189() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                                <td style=" & Global.Microsoft.VisualBasic.ChrW(34) & "vertical-align: top;" & Global.Microsoft.VisualBasic.ChrW(34) & ">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55703, 104, True})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControlImage2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image

        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image2 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        '<asp:Image ID="Image2" ImageUrl="~/images/nav_slider.png" ImageAlign="Bottom" style="padding-top: 3px;" runat="server" />
        ctrl.ID = "Image2"

        ctrl.ImageUrl = "~/images/nav_slider.png"

        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Bottom

        ctrl.Attributes("style") = "padding-top: 3px;"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55807, 121, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control190 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control190() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                                <td style=" & Global.Microsoft.VisualBasic.ChrW(34) & "vertical-align: top;" & Global.Microsoft.VisualBasic.ChrW(34) & ">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55928, 104, True})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControlImage7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage7() As Global.System.Web.UI.WebControls.Image

        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image7 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        '<asp:Image ID="Image7" ImageUrl="~/images/spacer.gif" Width="20" Height="1" runat="server" />
        ctrl.ID = "Image7"

        ctrl.ImageUrl = "~/images/spacer.gif"

        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(20.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(1.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56032, 93, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control191 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control191() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                                <td style=" & Global.Microsoft.VisualBasic.ChrW(34) & "vertical-align: top;" & Global.Microsoft.VisualBasic.ChrW(34) & ">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56125, 104, True})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControlImage3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage3() As Global.System.Web.UI.WebControls.Image

        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image3 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        '<asp:Image ID="Image3" ImageUrl="~/images/nav_numeric.png" ImageAlign="Bottom" style="padding-top: 3px;" runat="server" />
        ctrl.ID = "Image3"

        ctrl.ImageUrl = "~/images/nav_numeric.png"

        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Bottom

        ctrl.Attributes("style") = "padding-top: 3px;"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56229, 122, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control192 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control192() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                            </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                        </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56351, 300, True})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControlPagerStylePage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPagerStylePage() As Global.Telerik.Web.UI.RadPageView

        Dim ctrl As Global.Telerik.Web.UI.RadPageView

        ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.PagerStylePage = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        '<telerik:RadPageView ID="PagerStylePage" runat="server">

        ctrl.ID = "PagerStylePage"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control179

        Dim __ctrl As System.Web.UI.IParserAccessor = ctrl

        __ctrl.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl2 = Me.__BuildControlPagerStyleRadioButton

        __ctrl.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl

        __ctrl3 = Me.__BuildControl__control184

        __ctrl.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.Image

        __ctrl4 = Me.__BuildControlPagerStyleAlert

        __ctrl.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl

        __ctrl5 = Me.__BuildControl__control185

        __ctrl.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.WebControls.Image

        __ctrl6 = Me.__BuildControlImage4

        __ctrl.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl

        __ctrl7 = Me.__BuildControl__control186

        __ctrl.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.System.Web.UI.WebControls.Image

        __ctrl8 = Me.__BuildControlImage5

        __ctrl.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl

        __ctrl9 = Me.__BuildControl__control187

        __ctrl.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.System.Web.UI.WebControls.Image

        __ctrl10 = Me.__BuildControlImage1

        __ctrl.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As Global.System.Web.UI.LiteralControl

        __ctrl11 = Me.__BuildControl__control188

        __ctrl.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As Global.System.Web.UI.WebControls.Image

        __ctrl12 = Me.__BuildControlImage6

        __ctrl.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As Global.System.Web.UI.LiteralControl

        __ctrl13 = Me.__BuildControl__control189

        __ctrl.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As Global.System.Web.UI.WebControls.Image

        __ctrl14 = Me.__BuildControlImage2

        __ctrl.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As Global.System.Web.UI.LiteralControl

        __ctrl15 = Me.__BuildControl__control190

        __ctrl.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As Global.System.Web.UI.WebControls.Image

        __ctrl16 = Me.__BuildControlImage7

        __ctrl.AddParsedSubObject(__ctrl16)

        Dim __ctrl17 As Global.System.Web.UI.LiteralControl

        __ctrl17 = Me.__BuildControl__control191

        __ctrl.AddParsedSubObject(__ctrl17)

        Dim __ctrl18 As Global.System.Web.UI.WebControls.Image

        __ctrl18 = Me.__BuildControlImage3

        __ctrl.AddParsedSubObject(__ctrl18)

        Dim __ctrl19 As Global.System.Web.UI.LiteralControl

        __ctrl19 = Me.__BuildControl__control192

        __ctrl.AddParsedSubObject(__ctrl19)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 52663, 4010, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control193 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control193() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                        <!-- End of Grid Paging Style Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                            <!-- Beginning of Chart Settings Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56673, 219, True})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control194 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control194() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                    <div style=" & Global.Microsoft.VisualBasic.ChrW(34) & "padding: 10px;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                        You can choose to show or hide the charts by using the checkbox below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                        <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56951, 344, True})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControlCB3_ShowCharts control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCB3_ShowCharts() As Global.System.Web.UI.WebControls.CheckBox

        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.CB3_ShowCharts = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        '<asp:CheckBox ID="CB3_ShowCharts" Text="Visible" runat="server" />
        ctrl.ID = "CB3_ShowCharts"

        ctrl.Text = "Visible"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57295, 66, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control195 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control195() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57361, 6, True})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControlChartsVisibleAlert control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlChartsVisibleAlert() As Global.System.Web.UI.WebControls.Image

        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.ChartsVisibleAlert = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        '<asp:Image ID="ChartsVisibleAlert" ImageUrl="~/images/red-info-16.png" ImageAlign="AbsBottom" Visible="False" ToolTip="Setting disabled - set by a Passwordstate Security Administrator." runat="server" />
        ctrl.ID = "ChartsVisibleAlert"

        ctrl.ImageUrl = "~/images/red-info-16.png"

        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom

        ctrl.Visible = False

        ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57367, 203, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control196 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control196() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("<br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57570, 122, True})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControlChartSettingsPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlChartSettingsPage() As Global.Telerik.Web.UI.RadPageView

        Dim ctrl As Global.Telerik.Web.UI.RadPageView

        ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.ChartSettingsPage = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        '<telerik:RadPageView ID="ChartSettingsPage" runat="server">

        ctrl.ID = "ChartSettingsPage"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control194

        Dim __ctrl As System.Web.UI.IParserAccessor = ctrl

        __ctrl.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl2 = Me.__BuildControlCB3_ShowCharts

        __ctrl.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl

        __ctrl3 = Me.__BuildControl__control195

        __ctrl.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.Image

        __ctrl4 = Me.__BuildControlChartsVisibleAlert

        __ctrl.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl

        __ctrl5 = Me.__BuildControl__control196

        __ctrl.AddParsedSubObject(__ctrl5)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56892, 822, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control197 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control197() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                            <!-- End of Chart Settings Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57714, 146, True})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControlRadMultiPage1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadMultiPage1() As Global.Telerik.Web.UI.RadMultiPage

        Dim ctrl As Global.Telerik.Web.UI.RadMultiPage

        ctrl = New Global.Telerik.Web.UI.RadMultiPage

        Me.RadMultiPage1 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        '<telerik:RadMultiPage ID="RadMultiPage1" SelectedIndex="0" width="686" height="250" runat="server" CssClass="multiPage" BorderStyle="Solid" BorderWidth="2px" BorderColor="#DFE9F5">

        ctrl.ID = "RadMultiPage1"

        ctrl.SelectedIndex = 0

        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(686.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(250.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.CssClass = "multiPage"

        ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.Solid

        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(2.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.BorderColor = Global.System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(245, Byte), Integer))

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control142

        Dim __ctrl As System.Web.UI.IParserAccessor = ctrl

        __ctrl.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadPageView

        __ctrl2 = Me.__BuildControlPasswordsColumnPage

        __ctrl.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl

        __ctrl3 = Me.__BuildControl__control167

        __ctrl.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadPageView

        __ctrl4 = Me.__BuildControlPasswordSettingsPage

        __ctrl.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl

        __ctrl5 = Me.__BuildControl__control172

        __ctrl.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadPageView

        __ctrl6 = Me.__BuildControlRecentActivityPage

        __ctrl.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl

        __ctrl7 = Me.__BuildControl__control178

        __ctrl.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadPageView

        __ctrl8 = Me.__BuildControlPagerStylePage

        __ctrl.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl

        __ctrl9 = Me.__BuildControl__control193

        __ctrl.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadPageView

        __ctrl10 = Me.__BuildControlChartSettingsPage

        __ctrl.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As Global.System.Web.UI.LiteralControl

        __ctrl11 = Me.__BuildControl__control197

        __ctrl.AddParsedSubObject(__ctrl11)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43213, 14670, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control198 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control198() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("                                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                            <div style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align: right; margin-right: 10px; padding-top: 3px;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57883, 282, True})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control199 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control199() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("Cancel")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 58321, 6, True})

        Return ctrl

    End Function

End Class
End Namespace
