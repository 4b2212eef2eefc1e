Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpassword_aspx
    Inherits Global.passwords_shared_viewpassword

    '''<summary>
    '''d_clip_container4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents d_clip_container4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''CopyClipboard4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CopyClipboard4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField2VisibilityButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2VisibilityButton As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''GenericField2PasswordDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField2Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField3Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField3TextDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3TextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField3Password control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3Password As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''d_clip_container5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents d_clip_container5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''CopyClipboard5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CopyClipboard5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField3VisibilityButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3VisibilityButton As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''GenericField3PasswordDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField3Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField4Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField4Label As Global.System.Web.UI.WebControls.Label

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38680, 50, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard4() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        CopyClipboard4 = __ctrl
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "multiple")
        __ctrl.ID = "CopyClipboard4"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("commandargument", "GenericField2Password¿Filler_So_Split_Works_In_ZeroClipboard.js")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38730, 231, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control119() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38961, 46, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControld_clip_container4() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        d_clip_container4 = __ctrl
        __ctrl.ID = "d_clip_container4"
        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control118()
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl3 As System.Web.UI.LiteralControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = __BuildControlCopyClipboard4()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = __BuildControl__control119()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38637, 376, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td valign=""top"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39013, 152, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2VisibilityButton() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As System.Web.UI.WebControls.ImageButton = New System.Web.UI.WebControls.ImageButton()
        GenericField2VisibilityButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2VisibilityButton"
        __ctrl.ImageUrl = "~/images/zoomin.png"
        __ctrl.ToolTip = "Click to toggle password visibility"
        __ctrl.TabIndex = CShort(101)
        __ctrl.CausesValidation = False
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39165, 229, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39394, 210, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2PasswordDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        GenericField2PasswordDiv = __ctrl
        __ctrl.ID = "GenericField2PasswordDiv"
        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control116()
        Dim __ctrl2 As System.Web.UI.WebControls.Label
        Dim __ctrl3 As System.Web.UI.LiteralControl
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl5 As System.Web.UI.LiteralControl
        Dim __ctrl6 As System.Web.UI.WebControls.ImageButton
        Dim __ctrl7 As System.Web.UI.LiteralControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = __BuildControlGenericField2Password()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = __BuildControl__control117()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = __BuildControld_clip_container4()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = __BuildControl__control120()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = __BuildControlGenericField2VisibilityButton()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = __BuildControl__control121()
        __parser.AddParsedSubObject(__ctrl7)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38015, 1595, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("                " & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39610, 30, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2Div() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        GenericField2Div = __ctrl
        __ctrl.ID = "GenericField2Div"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control111()
        Dim __ctrl2 As System.Web.UI.WebControls.Label
        Dim __ctrl3 As System.Web.UI.LiteralControl
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl5 As System.Web.UI.LiteralControl
        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl7 As System.Web.UI.LiteralControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = __BuildControlGenericField2Label()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = __BuildControl__control112()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = __BuildControlGenericField2TextDiv()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = __BuildControl__control115()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = __BuildControlGenericField2PasswordDiv()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = __BuildControl__control122()
        __parser.AddParsedSubObject(__ctrl7)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37483, 2163, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control123() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39646, 16, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control124() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39726, 58, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Label() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
        GenericField3Label = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField3Label"
        __ctrl.Text = "Generic Field 3:" & ChrW(160)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39784, 92, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(":</div>" & vbCrLf & vbCrLf & "                <!-- Standard Label -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39876, 68, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control126() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""float: left;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39990, 48, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
        GenericField3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField3"
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40038, 65, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control127() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40103, 24, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3TextDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        GenericField3TextDiv = __ctrl
        __ctrl.ID = "GenericField3TextDiv"
        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control126()
        Dim __ctrl2 As System.Web.UI.WebControls.Label
        Dim __ctrl3 As System.Web.UI.LiteralControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = __BuildControlGenericField3()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = __BuildControl__control127()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39944, 189, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control128() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                <!-- Password Label -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40133, 61, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control129() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                    <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40244, 170, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Password() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
        GenericField3Password = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField3Password"
        __ctrl.Text = ""
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-right: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40414, 102, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control130() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td valign=""top"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40516, 300, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40859, 50, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard5() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        CopyClipboard5 = __ctrl
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "multiple")
        __ctrl.ID = "CopyClipboard5"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("commandargument", "GenericField3Password¿Filler_So_Split_Works_In_ZeroClipboard.js")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40909, 231, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41140, 46, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControld_clip_container5() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        d_clip_container5 = __ctrl
        __ctrl.ID = "d_clip_container5"
        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control131()
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl3 As System.Web.UI.LiteralControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = __BuildControlCopyClipboard5()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = __BuildControl__control132()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40816, 376, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control133() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td valign=""top"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41192, 152, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3VisibilityButton() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As System.Web.UI.WebControls.ImageButton = New System.Web.UI.WebControls.ImageButton()
        GenericField3VisibilityButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField3VisibilityButton"
        __ctrl.ImageUrl = "~/images/zoomin.png"
        __ctrl.ToolTip = "Click to toggle password visibility"
        __ctrl.TabIndex = CShort(101)
        __ctrl.CausesValidation = False
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41344, 229, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41573, 214, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3PasswordDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        GenericField3PasswordDiv = __ctrl
        __ctrl.ID = "GenericField3PasswordDiv"
        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control129()
        Dim __ctrl2 As System.Web.UI.WebControls.Label
        Dim __ctrl3 As System.Web.UI.LiteralControl
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl5 As System.Web.UI.LiteralControl
        Dim __ctrl6 As System.Web.UI.WebControls.ImageButton
        Dim __ctrl7 As System.Web.UI.LiteralControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = __BuildControlGenericField3Password()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = __BuildControl__control130()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = __BuildControld_clip_container5()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = __BuildControl__control133()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = __BuildControlGenericField3VisibilityButton()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = __BuildControl__control134()
        __parser.AddParsedSubObject(__ctrl7)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40194, 1599, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("                " & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41793, 30, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Div() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        GenericField3Div = __ctrl
        __ctrl.ID = "GenericField3Div"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control124()
        Dim __ctrl2 As System.Web.UI.WebControls.Label
        Dim __ctrl3 As System.Web.UI.LiteralControl
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl5 As System.Web.UI.LiteralControl
        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl7 As System.Web.UI.LiteralControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = __BuildControlGenericField3Label()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = __BuildControl__control125()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = __BuildControlGenericField3TextDiv()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = __BuildControl__control128()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = __BuildControlGenericField3PasswordDiv()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = __BuildControl__control135()
        __parser.AddParsedSubObject(__ctrl7)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39662, 2167, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control136() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41829, 16, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control137() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41909, 58, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4Label() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
        GenericField4Label = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField4Label"
        __ctrl.Text = "Generic Field 4:" & ChrW(160)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41967, 92, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(":</div>" & vbCrLf & vbCrLf & "                <!-- Standard Label -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42059, 68, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""float: left;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42173, 48, True})
        Return __ctrl
    End Function

End Class
End Namespace
