Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_viewpassword_aspx
    Inherits Global.passwords_shared_viewpassword

    '''<summary>
    '''GenericField5Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField5Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField6Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField6Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField6TextDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6TextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField6Password control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6Password As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''CopyClipboard8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CopyClipboard8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''d_clip_container8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents d_clip_container8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField6VisibilityButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6VisibilityButton As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''GenericField6PasswordDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField7Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField7TextDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7TextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField7Password control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7Password As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''CopyClipboard9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CopyClipboard9 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5Div() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        GenericField5Div = ctrl
        ctrl.ID = "GenericField5Div"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(__BuildControl__control150())
        parser.AddParsedSubObject(__BuildControlGenericField5Label())
        parser.AddParsedSubObject(__BuildControl__control151())
        parser.AddParsedSubObject(__BuildControlGenericField5TextDiv())
        parser.AddParsedSubObject(__BuildControl__control154())
        parser.AddParsedSubObject(__BuildControlGenericField5PasswordDiv())
        parser.AddParsedSubObject(__BuildControl__control161())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44024, 2165, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 46189, 16, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control163() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 46269, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6Label() As Label
        Dim ctrl As New Label()
        GenericField6Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6Label"
        ctrl.Text = "Generic Field 6:" & ChrW(160)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46327, 92, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control164() As LiteralControl
        Dim literal As New LiteralControl(":</div>" & vbCrLf & vbCrLf & "                <!-- Standard Label -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 46419, 68, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control165() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                    <div style=""float: left;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 46533, 48, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6() As Label
        Dim ctrl As New Label()
        GenericField6 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6"
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46581, 65, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control166() As LiteralControl
        Dim literal As New LiteralControl("</div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 46646, 24, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6TextDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        GenericField6TextDiv = ctrl
        ctrl.ID = "GenericField6TextDiv"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(__BuildControl__control165())
        parser.AddParsedSubObject(__BuildControlGenericField6())
        parser.AddParsedSubObject(__BuildControl__control166())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46487, 189, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control167() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                <!-- Password Label -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 46676, 61, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control168() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                    <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 46787, 170, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6Password() As Label
        Dim ctrl As New Label()
        GenericField6Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6Password"
        ctrl.Text = ""
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-right: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46957, 102, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control169() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td valign=""top"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 47059, 300, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control170() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 47402, 50, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard8() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        CopyClipboard8 = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "multiple")
        ctrl.ID = "CopyClipboard8"
        CType(ctrl, IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(ctrl, IAttributeAccessor).SetAttribute("commandargument", "GenericField6Password¿Filler_So_Split_Works_In_ZeroClipboard.js")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47452, 231, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control171() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 47683, 46, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControld_clip_container8() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        d_clip_container8 = ctrl
        ctrl.ID = "d_clip_container8"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(__BuildControl__control170())
        parser.AddParsedSubObject(__BuildControlCopyClipboard8())
        parser.AddParsedSubObject(__BuildControl__control171())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47359, 376, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control172() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td valign=""top"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 47735, 152, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6VisibilityButton() As ImageButton
        Dim ctrl As New ImageButton()
        GenericField6VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6VisibilityButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ctrl.TabIndex = 101S
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47887, 229, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control173() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;</td>" & vbCrLf & "                                       </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 48116, 213, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6PasswordDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        GenericField6PasswordDiv = ctrl
        ctrl.ID = "GenericField6PasswordDiv"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(__BuildControl__control168())
        parser.AddParsedSubObject(__BuildControlGenericField6Password())
        parser.AddParsedSubObject(__BuildControl__control169())
        parser.AddParsedSubObject(__BuildControld_clip_container8())
        parser.AddParsedSubObject(__BuildControl__control172())
        parser.AddParsedSubObject(__BuildControlGenericField6VisibilityButton())
        parser.AddParsedSubObject(__BuildControl__control173())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46737, 1598, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control174() As LiteralControl
        Dim literal As New LiteralControl("                " & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 48335, 30, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6Div() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        GenericField6Div = ctrl
        ctrl.ID = "GenericField6Div"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(__BuildControl__control163())
        parser.AddParsedSubObject(__BuildControlGenericField6Label())
        parser.AddParsedSubObject(__BuildControl__control164())
        parser.AddParsedSubObject(__BuildControlGenericField6TextDiv())
        parser.AddParsedSubObject(__BuildControl__control167())
        parser.AddParsedSubObject(__BuildControlGenericField6PasswordDiv())
        parser.AddParsedSubObject(__BuildControl__control174())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46205, 2166, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control175() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 48371, 16, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control176() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 48451, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7Label() As Label
        Dim ctrl As New Label()
        GenericField7Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7Label"
        ctrl.Text = "Generic Field 7:" & ChrW(160)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48509, 92, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control177() As LiteralControl
        Dim literal As New LiteralControl(":</div>" & vbCrLf & vbCrLf & "                <!-- Standard Label -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 48601, 68, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control178() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                    <div style=""float: left;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 48715, 48, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7() As Label
        Dim ctrl As New Label()
        GenericField7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7"
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48763, 65, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control179() As LiteralControl
        Dim literal As New LiteralControl("</div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 48828, 24, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7TextDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        GenericField7TextDiv = ctrl
        ctrl.ID = "GenericField7TextDiv"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(__BuildControl__control178())
        parser.AddParsedSubObject(__BuildControlGenericField7())
        parser.AddParsedSubObject(__BuildControl__control179())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48669, 189, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control180() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                <!-- Password Label -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 48858, 61, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control181() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                    <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 48969, 170, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7Password() As Label
        Dim ctrl As New Label()
        GenericField7Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7Password"
        ctrl.Text = ""
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-right: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49139, 102, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control182() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td valign=""top"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 49241, 300, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control183() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 49584, 50, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard9() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        CopyClipboard9 = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "multiple")
        ctrl.ID = "CopyClipboard9"
        CType(ctrl, IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(ctrl, IAttributeAccessor).SetAttribute("commandargument", "GenericField7Password¿Filler_So_Split_Works_In_ZeroClipboard.js")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49634, 231, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control184() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 49865, 46, True})
        Return literal
    End Function

End Class
End Namespace
