Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_viewpassword_aspx
    Inherits Global.passwords_shared_viewpassword

    '''<summary>
    '''Generic Field 9 Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl


    '''<summary>
    '''Generic Field 9 Text Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9TextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl


    '''<summary>
    '''Generic Field 9 Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9Label As Global.System.Web.UI.WebControls.Label


    '''<summary>
    '''Generic Field 9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9 As Global.System.Web.UI.WebControls.Label


    '''<summary>
    '''Generic Field 9 Password Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl


    '''<summary>
    '''Generic Field 9 Password control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9Password As Global.System.Web.UI.WebControls.Label


    '''<summary>
    '''Copy Clipboard control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CopyClipboard11 As Global.System.Web.UI.HtmlControls.HtmlGenericControl


    '''<summary>
    '''d_clip_container11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents d_clip_container11 As Global.System.Web.UI.HtmlControls.HtmlGenericControl


    '''<summary>
    '''Generic Field 9 Visibility Button control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9VisibilityButton As Global.System.Web.UI.WebControls.ImageButton


    '''<summary>
    '''Generic Field 10 Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl


    '''<summary>
    '''Generic Field 10 Text Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10TextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl


    '''<summary>
    '''Generic Field 10 Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10Label As Global.System.Web.UI.WebControls.Label


    '''<summary>
    '''Generic Field 10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10 As Global.System.Web.UI.WebControls.Label


    '''<summary>
    '''Generic Field 10 Password Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl


    '''<summary>
    '''Generic Field 10 Password control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10Password As Global.System.Web.UI.WebControls.Label


    '''<summary>
    '''Copy Clipboard control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CopyClipboard12 As Global.System.Web.UI.HtmlControls.HtmlGenericControl


    '''<summary>
    '''d_clip_container12 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents d_clip_container12 As Global.System.Web.UI.HtmlControls.HtmlGenericControl


    '''<summary>
    '''Generic Field 10 Visibility Button control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10VisibilityButton As Global.System.Web.UI.WebControls.ImageButton

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control206() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                <!-- Password Label -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53224, 61, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control207() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                    <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53335, 170, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Password() As Label
        Dim ctrl As Label = New Label()
        Me.GenericField9Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9Password"
        ctrl.Text = ""
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-right: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53505, 102, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control208() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td valign=""top"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53607, 300, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control209() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53951, 50, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard11() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.CopyClipboard11 = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "multiple")
        ctrl.ID = "CopyClipboard11"
        CType(ctrl, IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(ctrl, IAttributeAccessor).SetAttribute("commandargument", "GenericField9Password" & ChrW(191) & "Filler_So_Split_Works_In_ZeroClipboard.js")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54001, 232, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control210() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54233, 46, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControld_clip_container11() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.d_clip_container11 = ctrl
        ctrl.ID = "d_clip_container11"
        Dim leadingText As LiteralControl = Me.__BuildControl__control209()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingText)
        parser.AddParsedSubObject(Me.__BuildControlCopyClipboard11())
        parser.AddParsedSubObject(Me.__BuildControl__control210())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53907, 378, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control211() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td valign=""top"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54285, 152, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9VisibilityButton() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        Me.GenericField9VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9VisibilityButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ctrl.TabIndex = CShort(101)
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54437, 229, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control212() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("&nbsp;</td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54666, 210, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9PasswordDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.GenericField9PasswordDiv = ctrl
        ctrl.ID = "GenericField9PasswordDiv"
        Dim leadingText As LiteralControl = Me.__BuildControl__control207()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingText)
        parser.AddParsedSubObject(Me.__BuildControlGenericField9Password())
        parser.AddParsedSubObject(Me.__BuildControl__control208())
        parser.AddParsedSubObject(Me.__BuildControld_clip_container11())
        parser.AddParsedSubObject(Me.__BuildControl__control211())
        parser.AddParsedSubObject(Me.__BuildControlGenericField9VisibilityButton())
        parser.AddParsedSubObject(Me.__BuildControl__control212())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53285, 1597, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control213() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("                " & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54882, 30, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Div() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.GenericField9Div = ctrl
        ctrl.ID = "GenericField9Div"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim leadingText As LiteralControl = Me.__BuildControl__control202()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingText)
        parser.AddParsedSubObject(Me.__BuildControlGenericField9Label())
        parser.AddParsedSubObject(Me.__BuildControl__control203())
        parser.AddParsedSubObject(Me.__BuildControlGenericField9TextDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control206())
        parser.AddParsedSubObject(Me.__BuildControlGenericField9PasswordDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control213())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 52753, 2165, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control214() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54918, 16, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control215() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54999, 58, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10Label() As Label
        Dim ctrl As Label = New Label()
        Me.GenericField10Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10Label"
        ctrl.Text = "Generic Field 1:" & ChrW(160)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55057, 93, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control216() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(":</div>" & vbCrLf & vbCrLf & "                <!-- Standard Label -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55150, 68, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control217() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                    <div style=""float: left;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55265, 48, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10() As Label
        Dim ctrl As Label = New Label()
        Me.GenericField10 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10"
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55313, 66, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control218() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("</div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55379, 24, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10TextDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.GenericField10TextDiv = ctrl
        ctrl.ID = "GenericField10TextDiv"
        Dim leadingText As LiteralControl = Me.__BuildControl__control217()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingText)
        parser.AddParsedSubObject(Me.__BuildControlGenericField10())
        parser.AddParsedSubObject(Me.__BuildControl__control218())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55218, 191, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control219() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                <!-- Password Label -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55409, 61, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control220() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                    <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55521, 170, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10Password() As Label
        Dim ctrl As Label = New Label()
        Me.GenericField10Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10Password"
        ctrl.Text = ""
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-right: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55691, 103, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control221() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td valign=""top"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55794, 300, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control222() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56138, 50, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard12() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.CopyClipboard12 = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "multiple")
        ctrl.ID = "CopyClipboard12"
        CType(ctrl, IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(ctrl, IAttributeAccessor).SetAttribute("commandargument", "GenericField10Password" & ChrW(191) & "Filler_So_Split_Works_In_ZeroClipboard.js")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56188, 233, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control223() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56421, 46, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControld_clip_container12() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.d_clip_container12 = ctrl
        ctrl.ID = "d_clip_container12"
        Dim leadingText As LiteralControl = Me.__BuildControl__control222()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingText)
        parser.AddParsedSubObject(Me.__BuildControlCopyClipboard12())
        parser.AddParsedSubObject(Me.__BuildControl__control223())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56094, 379, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control224() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td valign=""top"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56473, 152, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10VisibilityButton() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        Me.GenericField10VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10VisibilityButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ctrl.TabIndex = CShort(101)
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56625, 230, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control225() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("&nbsp;</td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56855, 210, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10PasswordDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.GenericField10PasswordDiv = ctrl
        ctrl.ID = "GenericField10PasswordDiv"
        Dim leadingText As LiteralControl = Me.__BuildControl__control220()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingText)
        parser.AddParsedSubObject(Me.__BuildControlGenericField10Password())
        parser.AddParsedSubObject(Me.__BuildControl__control221())
        parser.AddParsedSubObject(Me.__BuildControld_clip_container12())
        parser.AddParsedSubObject(Me.__BuildControl__control224())
        parser.AddParsedSubObject(Me.__BuildControlGenericField10VisibilityButton())
        parser.AddParsedSubObject(Me.__BuildControl__control225())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55470, 1601, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control226() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("                " & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57071, 30, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10Div() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.GenericField10Div = ctrl
        ctrl.ID = "GenericField10Div"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim leadingText As LiteralControl = Me.__BuildControl__control215()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingText)
        parser.AddParsedSubObject(Me.__BuildControlGenericField10Label())
        parser.AddParsedSubObject(Me.__BuildControl__control216())
        parser.AddParsedSubObject(Me.__BuildControlGenericField10TextDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control219())
        parser.AddParsedSubObject(Me.__BuildControlGenericField10PasswordDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control226())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54934, 2173, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control227() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "           " & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57107, 27, True})
        Return ctrl
    End Function

End Class
End Namespace
