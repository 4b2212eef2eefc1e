Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpassword_aspx
    Inherits Global.passwords_shared_viewpassword

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMainPasswordStrengthImage() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.MainPasswordStrengthImage = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "MainPasswordStrengthImage"
        ctrl.ImageUrl = "~/images/pstrength0_l.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("CausesValidation", "false")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 59738, 143, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control251() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 59881, 14, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordStrengthDiv = ctrl
        ctrl.ID = "PasswordStrengthDiv"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 27px; width: 270px; z-index: 10; float: left;")

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        Dim __ctrl3 As Global.System.Web.UI.WebControls.Image
        Dim __ctrl4 As Global.System.Web.UI.LiteralControl

        __ctrl = __BuildControl__control249()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)
        __ctrl1 = __BuildControlLabel1()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        __ctrl2 = __BuildControl__control250()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl2)
        __ctrl3 = __BuildControlMainPasswordStrengthImage()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl3)
        __ctrl4 = __BuildControl__control251()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl4)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 59448, 453, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control252() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 59901, 28, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control253() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <div style=""float: left; width: 130px; height: 27px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60040, 72, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel12() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label12 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "Label12"
        ctrl.Text = "Compliance Strength"
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(27.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60112, 90, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control254() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60202, 24, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordComplianceStrengthImage() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.PasswordComplianceStrengthImage = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "PasswordComplianceStrengthImage"
        ctrl.ImageUrl = "~/images/pstrength3_l.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("CausesValidation", "false")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60226, 171, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control255() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("                         " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60397, 39, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordComplianceStrengthDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordComplianceStrengthDiv = ctrl
        ctrl.ID = "PasswordComplianceStrengthDiv"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 27px; float: left; padding-right: 20px;")

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        Dim __ctrl3 As Global.System.Web.UI.WebControls.Image
        Dim __ctrl4 As Global.System.Web.UI.LiteralControl

        __ctrl = __BuildControl__control253()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)
        __ctrl1 = __BuildControlLabel12()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        __ctrl2 = __BuildControl__control254()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl2)
        __ctrl3 = __BuildControlPasswordComplianceStrengthImage()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl3)
        __ctrl4 = __BuildControl__control255()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl4)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 59929, 513, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control256() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60442, 38, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control257() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60594, 18, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBadPasswordLabel() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.BadPasswordLabel = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "BadPasswordLabel"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60612, 60, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control258() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60672, 14, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlStrengthStatusDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.StrengthStatusDiv = ctrl
        ctrl.ID = "StrengthStatusDiv"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "color: #f08500; float: left; position: relative; width: 530px;")

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl2 As Global.System.Web.UI.LiteralControl

        __ctrl = __BuildControl__control257()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)
        __ctrl1 = __BuildControlBadPasswordLabel()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        __ctrl2 = __BuildControl__control258()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl2)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60480, 212, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control259() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60692, 16, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlline2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.line2 = ctrl
        ctrl.ID = "line2"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "line")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; width: 510px; position: relative; margin-top: 10px; margin-bottom: 15px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60708, 144, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control260() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            <div style=""float: left; position: relative;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <div style=""float: left;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60852, 128, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control261() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 61041, 26, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowExport() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.AllowExport = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "AllowExport"
        ctrl.Checked = True
        ctrl.Enabled = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 61067, 79, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control262() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(" Allow Password Export " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 61146, 45, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowExportDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.AllowExportDiv = ctrl
        ctrl.ID = "AllowExportDiv"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        Dim __ctrl1 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl2 As Global.System.Web.UI.LiteralControl

        __ctrl = __BuildControl__control261()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)
        __ctrl1 = __BuildControlAllowExport()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        __ctrl2 = __BuildControl__control262()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl2)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60980, 217, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control263() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 61197, 24, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlComplianceMandatoryImage() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.ComplianceMandatoryImage = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "ComplianceMandatoryImage"
        ctrl.ImageUrl = "~/images/enabled.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("CausesValidation", "false")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 61221, 166, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control264() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 61387, 22, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel13() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label13 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "Label13"
        ctrl.Text = "Compliance Mandatory"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 61409, 79, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control265() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 61488, 24, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventBadPasswordUseImage() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.PreventBadPasswordUseImage = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "PreventBadPasswordUseImage"
        ctrl.ImageUrl = "~/images/enabled.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("CausesValidation", "false")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 61512, 168, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control266() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 61680, 22, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel3() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label3 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "Label3"
        ctrl.Text = "Prevent Bad Password Usage"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 61702, 84, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control267() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                </div>         " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            </div>" & Global.Microsoft.VisualBasic.ChrW(13) &
        Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 61786, 92, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbottomPositionDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.bottomPositionDiv = ctrl
        ctrl.ID = "bottomPositionDiv"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 1px; float: left; width: 510px; position: relative; margin-top: 10px; margin-bottom: 15px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 61878, 156, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control268() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 62034, 10, True})
        Return ctrl
    End Function
End Class
End Namespace
