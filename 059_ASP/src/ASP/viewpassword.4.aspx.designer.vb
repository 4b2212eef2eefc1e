Namespace ASP
Partial Public Class passwords_shared_viewpassword_aspx
    Inherits Global.passwords_shared_viewpassword

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control94() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                <div style=""float: left; width: 350px;"">" & vbCrLf & "                    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34978, 86, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlNodeImage() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.NodeImage = ctrl
        Me.NodeImage.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NodeImage"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35064, 82, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control95() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35146, 22, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAccountType() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.AccountType = ctrl
        Me.AccountType.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AccountType"
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35168, 63, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control96() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                 </div>" & vbCrLf & "            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35231, 39, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAccountTypeDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.AccountTypeDiv = ctrl
        ctrl.ID = "AccountTypeDiv"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 30px;")

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control93
        __parser.AddParsedSubObject(__ctrl)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControlLabel14
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control94
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.WebControls.Image
        __ctrl3 = Me.__BuildControlNodeImage
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control95
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.WebControls.Label
        __ctrl5 = Me.__BuildControlAccountType
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.LiteralControl
        __ctrl6 = Me.__BuildControl__control96
        __parser.AddParsedSubObject(__ctrl6)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34780, 496, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control97() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            " & vbCrLf & "            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35276, 28, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control98() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35368, 58, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField1Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.GenericField1Label = ctrl
        Me.GenericField1Label.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1Label"
        ctrl.Text = "Generic Field 1:" & ChrW(160)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35426, 92, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control99() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(":</div>" & vbCrLf & vbCrLf & "                <!-- Standard Label -->" & vbCrLf & "                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35518, 68, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control100() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""float: left;"">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35632, 48, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField1() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.GenericField1 = ctrl
        Me.GenericField1.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1"
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35680, 65, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control101() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35745, 24, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField1TextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField1TextDiv = ctrl
        ctrl.ID = "GenericField1TextDiv"

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control100
        __parser.AddParsedSubObject(__ctrl)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControlGenericField1
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control101
        __parser.AddParsedSubObject(__ctrl2)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35586, 189, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control102() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                <!-- Password Label -->" & vbCrLf & "                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35775, 61, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control103() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35886, 170, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField1Password() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.GenericField1Password = ctrl
        Me.GenericField1Password.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1Password"
        ctrl.Text = ""
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-right: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36056, 102, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control104() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td valign=""top"">" & vbCrLf & "                                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36158, 300, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control105() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36501, 50, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCopyClipboard3() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.CopyClipboard3 = ctrl
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "multiple")
        ctrl.ID = "CopyClipboard3"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("passwordvalue", "")

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Copy to clipboard")

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("commandargument", "GenericField1Password¿Filler_So_Split_Works_In_ZeroClipboard.js")

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36551, 231, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control106() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36782, 46, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControld_clip_container3() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.d_clip_container3 = ctrl
        ctrl.ID = "d_clip_container3"

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control105
        __parser.AddParsedSubObject(__ctrl)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl1 = Me.__BuildControlCopyClipboard3
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control106
        __parser.AddParsedSubObject(__ctrl2)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36458, 376, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control107() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td valign=""top"">" & vbCrLf & "                                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36834, 152, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField1VisibilityButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton

        ctrl = New Global.System.Web.UI.WebControls.ImageButton

        Me.GenericField1VisibilityButton = ctrl
        Me.GenericField1VisibilityButton.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1VisibilityButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ctrl.TabIndex = CType(101, Short)
        ctrl.CausesValidation = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36986, 229, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control108() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37215, 210, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField1PasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField1PasswordDiv = ctrl
        ctrl.ID = "GenericField1PasswordDiv"

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control103
        __parser.AddParsedSubObject(__ctrl)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControlGenericField1Password
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control104
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl3 = Me.__BuildControld_clip_container3
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control107
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl5 = Me.__BuildControlGenericField1VisibilityButton
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.LiteralControl
        __ctrl6 = Me.__BuildControl__control108
        __parser.AddParsedSubObject(__ctrl6)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35836, 1595, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control109() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("                " & vbCrLf & "            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37431, 30, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField1Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField1Div = ctrl
        ctrl.ID = "GenericField1Div"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 30px;")

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control98
        __parser.AddParsedSubObject(__ctrl)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControlGenericField1Label
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control99
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl3 = Me.__BuildControlGenericField1TextDiv
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control102
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl5 = Me.__BuildControlGenericField1PasswordDiv
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.LiteralControl
        __ctrl6 = Me.__BuildControl__control109
        __parser.AddParsedSubObject(__ctrl6)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35304, 2163, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control110() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37467, 16, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control111() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37547, 58, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField2Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.GenericField2Label = ctrl
        Me.GenericField2Label.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2Label"
        ctrl.Text = "Generic Field 2:" & ChrW(160)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37605, 92, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control112() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(":</div>" & vbCrLf & vbCrLf & "                <!-- Standard Label -->" & vbCrLf & "                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37697, 68, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control113() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""float: left;"">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37811, 48, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField2() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.GenericField2 = ctrl
        Me.GenericField2.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2"
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37859, 65, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control114() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37924, 24, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField2TextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField2TextDiv = ctrl
        ctrl.ID = "GenericField2TextDiv"

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control113
        __parser.AddParsedSubObject(__ctrl)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControlGenericField2
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control114
        __parser.AddParsedSubObject(__ctrl2)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37765, 189, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control115() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                <!-- Password Label -->" & vbCrLf & "                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37954, 61, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control116() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38065, 170, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField2Password() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.GenericField2Password = ctrl
        Me.GenericField2Password.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2Password"
        ctrl.Text = ""
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-right: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38235, 102, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control117() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td valign=""top"">" & vbCrLf & "                                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38337, 300, True})

        Return ctrl
    End Function

End Class
End Namespace
