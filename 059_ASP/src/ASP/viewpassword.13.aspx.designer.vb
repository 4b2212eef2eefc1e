Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_viewpassword_aspx
    Inherits Global.passwords_shared_viewpassword

    '''<summary>
    '''OriginalGenericField7Password control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents OriginalGenericField7Password As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''OriginalGenericField8Password control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents OriginalGenericField8Password As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''OriginalGenericField9Password control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents OriginalGenericField9Password As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''OriginalGenericField10Password control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents OriginalGenericField10Password As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''OriginalUsername control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents OriginalUsername As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''BadPasswords control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents BadPasswords As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''BadPasswordFound control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents BadPasswordFound As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''PasswordVisible control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordVisible As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''UsernameVisible control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UsernameVisible As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''PasswordStrengthVisible control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordStrengthVisible As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField1_Visible control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField1_Visible As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField2_Visible control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2_Visible As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField3_Visible control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3_Visible As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField4_Visible control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField4_Visible As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField5_Visible control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField5_Visible As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField6_Visible control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6_Visible As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField7_Visible control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7_Visible As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField8_Visible control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField8_Visible As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField9_Visible control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9_Visible As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField10_Visible control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10_Visible As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField1FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField1FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField2FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField3FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3FieldType As Global.System.Web.UI.WebControls.TextBox

    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalGenericField7Password() As TextBox
        Dim control As New TextBox()
        Me.OriginalGenericField7Password = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "OriginalGenericField7Password"
        CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 66039, 100, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control306() As LiteralControl
        Dim literal As New LiteralControl("    " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 66139, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalGenericField8Password() As TextBox
        Dim control As New TextBox()
        Me.OriginalGenericField8Password = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "OriginalGenericField8Password"
        CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 66149, 100, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control307() As LiteralControl
        Dim literal As New LiteralControl("    " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 66249, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalGenericField9Password() As TextBox
        Dim control As New TextBox()
        Me.OriginalGenericField9Password = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "OriginalGenericField9Password"
        CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 66259, 100, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control308() As LiteralControl
        Dim literal As New LiteralControl("    " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 66359, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalGenericField10Password() As TextBox
        Dim control As New TextBox()
        Me.OriginalGenericField10Password = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "OriginalGenericField10Password"
        CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 66369, 101, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control309() As LiteralControl
        Dim literal As New LiteralControl("    " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 66470, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalUsername() As TextBox
        Dim control As New TextBox()
        Me.OriginalUsername = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "OriginalUsername"
        control.Width = New Unit(250.0R, UnitType.Pixel)
        CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 66480, 99, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control310() As LiteralControl
        Dim literal As New LiteralControl("     " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 66579, 11, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlBadPasswords() As TextBox
        Dim control As New TextBox()
        Me.BadPasswords = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "BadPasswords"
        control.Width = New Unit(250.0R, UnitType.Pixel)
        CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 66590, 95, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control311() As LiteralControl
        Dim literal As New LiteralControl("  " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 66685, 8, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlBadPasswordFound() As TextBox
        Dim control As New TextBox()
        Me.BadPasswordFound = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "BadPasswordFound"
        control.Width = New Unit(250.0R, UnitType.Pixel)
        CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 66693, 99, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control312() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 66792, 6, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordVisible() As TextBox
        Dim control As New TextBox()
        Me.PasswordVisible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "PasswordVisible"
        control.Width = New Unit(250.0R, UnitType.Pixel)
        CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 66798, 98, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control313() As LiteralControl
        Dim literal As New LiteralControl(" " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 66896, 7, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUsernameVisible() As TextBox
        Dim control As New TextBox()
        Me.UsernameVisible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "UsernameVisible"
        control.Width = New Unit(250.0R, UnitType.Pixel)
        CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 66903, 98, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control314() As LiteralControl
        Dim literal As New LiteralControl(" " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 67001, 7, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthVisible() As TextBox
        Dim control As New TextBox()
        Me.PasswordStrengthVisible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "PasswordStrengthVisible"
        control.Width = New Unit(250.0R, UnitType.Pixel)
        CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 67008, 106, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control315() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 67114, 6, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1_Visible() As CheckBox
        Dim control As New CheckBox()
        Me.GenericField1_Visible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField1_Visible"
        control.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 67120, 74, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control316() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 67194, 6, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2_Visible() As CheckBox
        Dim control As New CheckBox()
        Me.GenericField2_Visible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField2_Visible"
        control.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 67200, 74, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control317() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 67274, 6, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3_Visible() As CheckBox
        Dim control As New CheckBox()
        Me.GenericField3_Visible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField3_Visible"
        control.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 67280, 74, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control318() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 67354, 6, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4_Visible() As CheckBox
        Dim control As New CheckBox()
        Me.GenericField4_Visible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField4_Visible"
        control.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 67360, 74, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control319() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 67434, 6, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5_Visible() As CheckBox
        Dim control As New CheckBox()
        Me.GenericField5_Visible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField5_Visible"
        control.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 67440, 74, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control320() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 67514, 6, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6_Visible() As CheckBox
        Dim control As New CheckBox()
        Me.GenericField6_Visible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField6_Visible"
        control.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 67520, 74, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control321() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 67594, 6, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7_Visible() As CheckBox
        Dim control As New CheckBox()
        Me.GenericField7_Visible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField7_Visible"
        control.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 67600, 74, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control322() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 67674, 6, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8_Visible() As CheckBox
        Dim control As New CheckBox()
        Me.GenericField8_Visible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField8_Visible"
        control.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 67680, 74, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control323() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 67754, 6, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9_Visible() As CheckBox
        Dim control As New CheckBox()
        Me.GenericField9_Visible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField9_Visible"
        control.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 67760, 74, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control324() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 67834, 6, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10_Visible() As CheckBox
        Dim control As New CheckBox()
        Me.GenericField10_Visible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField10_Visible"
        control.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 67840, 75, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control325() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 67915, 6, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1FieldType() As TextBox
        Dim control As New TextBox()
        Me.GenericField1FieldType = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField1FieldType"
        control.Visible = False
        control.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 67921, 95, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control326() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 68016, 6, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2FieldType() As TextBox
        Dim control As New TextBox()
        Me.GenericField2FieldType = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField2FieldType"
        control.Visible = False
        control.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 68022, 95, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control327() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 68117, 6, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3FieldType() As TextBox
        Dim control As New TextBox()
        Me.GenericField3FieldType = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField3FieldType"
        control.Visible = False
        control.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 68123, 95, False})
        Return control
    End Function

End Class
End Namespace
