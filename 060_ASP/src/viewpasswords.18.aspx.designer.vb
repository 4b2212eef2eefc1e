Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control585() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 139615, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField8FieldType() As TextBox
            Dim ctrl As New TextBox()
            Me.GenericField8FieldType = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField8FieldType"
            ctrl.Visible = False
            ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 139625, 94, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control586() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 139719, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9FieldType() As TextBox
            Dim ctrl As New TextBox()
            Me.GenericField9FieldType = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField9FieldType"
            ctrl.Visible = False
            ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 139729, 94, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control587() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 139823, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField10FieldType() As TextBox
            Dim ctrl As New TextBox()
            Me.GenericField10FieldType = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField10FieldType"
            ctrl.Visible = False
            ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 139833, 95, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control588() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 139928, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordAuditingFilter() As TextBox
            Dim ctrl As New TextBox()
            Me.PasswordAuditingFilter = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PasswordAuditingFilter"
            ctrl.Visible = False
            ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 139938, 94, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control589() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140032, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTheValue() As TextBox
            Dim ctrl As New TextBox()
            Me.TheValue = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "TheValue"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140042, 79, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control590() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140121, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlObjectID() As TextBox
            Dim ctrl As New TextBox()
            Me.ObjectID = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ObjectID"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140131, 79, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control591() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140210, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlObjectValue() As TextBox
            Dim ctrl As New TextBox()
            Me.ObjectValue = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ObjectValue"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140220, 82, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control592() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140302, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordID() As TextBox
            Dim ctrl As New TextBox()
            Me.PasswordID = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PasswordID"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140312, 81, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control593() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "        <!-- End Hidden Fields -->" & vbCrLf & vbCrLf & "         <!-- Beginning of Hidden Password Generator Fields -->" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140393, 115, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPG_IncludeAlphaSpecial() As CheckBox
            Dim ctrl As New CheckBox()
            Me.PG_IncludeAlphaSpecial = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PG_IncludeAlphaSpecial"
            ctrl.Text = ""
            ctrl.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140508, 83, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control594() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140591, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPG_IncludeWordPhrases() As CheckBox
            Dim ctrl As New CheckBox()
            Me.PG_IncludeWordPhrases = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PG_IncludeWordPhrases"
            ctrl.Text = ""
            ctrl.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140601, 82, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control595() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140683, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMinLength() As TextBox
            Dim ctrl As New TextBox()
            Me.MinLength = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MinLength"
            ctrl.Width = New Unit(50.0R, UnitType.Pixel)
            ctrl.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140693, 84, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control596() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140777, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMaxLength() As TextBox
            Dim ctrl As New TextBox()
            Me.MaxLength = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MaxLength"
            ctrl.Width = New Unit(50.0R, UnitType.Pixel)
            ctrl.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140787, 84, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control597() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140871, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLowerCaseChars() As CheckBox
            Dim ctrl As New CheckBox()
            Me.LowerCaseChars = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LowerCaseChars"
            ctrl.Text = "Lower-case"
            ctrl.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140881, 85, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control598() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140966, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUpperCaseChars() As CheckBox
            Dim ctrl As New CheckBox()
            Me.UpperCaseChars = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UpperCaseChars"
            ctrl.Text = "Upper-case"
            ctrl.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140976, 85, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control599() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141061, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNumberChars() As CheckBox
            Dim ctrl As New CheckBox()
            Me.NumberChars = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NumberChars"
            ctrl.Text = "Numbers"
            ctrl.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141071, 79, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control600() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141150, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlIncludeHigherAlphaRatio() As CheckBox
            Dim ctrl As New CheckBox()
            Me.IncludeHigherAlphaRatio = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "IncludeHigherAlphaRatio"
            ctrl.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141160, 76, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control601() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141236, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlIncludeAmbiguousChars() As CheckBox
            Dim ctrl As New CheckBox()
            Me.IncludeAmbiguousChars = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "IncludeAmbiguousChars"
            ctrl.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141246, 74, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control602() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141320, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlIncludeSpecialChars() As CheckBox
            Dim ctrl As New CheckBox()
            Me.IncludeSpecialChars = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "IncludeSpecialChars"
            ctrl.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141330, 72, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control603() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141402, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSpecialChars() As TextBox
            Dim ctrl As New TextBox()
            Me.SpecialChars = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SpecialChars"
            ctrl.Width = New Unit(250.0R, UnitType.Pixel)
            ctrl.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141412, 88, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control604() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141500, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlIncludeBrackets() As CheckBox
            Dim ctrl As New CheckBox()
            Me.IncludeBrackets = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "IncludeBrackets"
            ctrl.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141510, 68, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control605() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141578, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlBracketChars() As TextBox
            Dim ctrl As New TextBox()
            Me.BracketChars = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "BracketChars"
            ctrl.Width = New Unit(250.0R, UnitType.Pixel)
            ctrl.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141588, 88, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control606() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141676, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPG_NumberOfWords() As TextBox
            Dim ctrl As New TextBox()
            Me.PG_NumberOfWords = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PG_NumberOfWords"
            ctrl.Width = New Unit(250.0R, UnitType.Pixel)
            ctrl.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141686, 92, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control607() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141778, 10, True})
            Return ctrl
        End Function
    End Class
End Namespace
