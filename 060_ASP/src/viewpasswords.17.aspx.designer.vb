Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    <DebuggerNonUserCode>
    Private Function __BuildControl__control561() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 137181
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField10_Visible() As CheckBox
        Dim result As CheckBox
        Dim ctrl As New CheckBox()
        GenericField10_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10_Visible"
        ctrl.Visible = False
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 137191
        traceData(3) = 75
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control562() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 137266
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlAccountType_Visible() As CheckBox
        Dim result As CheckBox
        Dim ctrl As New CheckBox()
        AccountType_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AccountType_Visible"
        ctrl.Visible = False
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 137276
        traceData(3) = 72
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control563() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 137348
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlURL_Visible() As CheckBox
        Dim result As CheckBox
        Dim ctrl As New CheckBox()
        URL_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URL_Visible"
        ctrl.Visible = False
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 137358
        traceData(3) = 64
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control564() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 137422
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPassword_Visible() As CheckBox
        Dim result As CheckBox
        Dim ctrl As New CheckBox()
        Password_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Password_Visible"
        ctrl.Visible = False
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 137432
        traceData(3) = 69
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control565() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 137501
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPasswordStrength_Visible() As CheckBox
        Dim result As CheckBox
        Dim ctrl As New CheckBox()
        PasswordStrength_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordStrength_Visible"
        ctrl.Visible = False
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 137511
        traceData(3) = 77
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control566() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 137588
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlExpiryDate_Visible() As CheckBox
        Dim result As CheckBox
        Dim ctrl As New CheckBox()
        ExpiryDate_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExpiryDate_Visible"
        ctrl.Visible = False
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 137598
        traceData(3) = 71
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control567() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 137669
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlNotes_Visible() As CheckBox
        Dim result As CheckBox
        Dim ctrl As New CheckBox()
        Notes_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Notes_Visible"
        ctrl.Visible = False
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 137679
        traceData(3) = 66
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control568() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 137745
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField1_Label() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        GenericField1_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField1"
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 137755
        traceData(3) = 104
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control569() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 137859
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField2_Label() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        GenericField2_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField2"
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 137869
        traceData(3) = 104
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control570() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 137973
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField3_Label() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        GenericField3_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField3"
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 137983
        traceData(3) = 104
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control571() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 138087
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField4_Label() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        GenericField4_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField4"
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 138097
        traceData(3) = 104
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control572() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 138201
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField5_Label() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        GenericField5_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField5"
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 138211
        traceData(3) = 104
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control573() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 138315
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField6_Label() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        GenericField6_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField6"
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 138325
        traceData(3) = 104
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control574() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 138429
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField7_Label() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        GenericField7_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField7"
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 138439
        traceData(3) = 104
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control575() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 138543
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField8_Label() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        GenericField8_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField8"
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 138553
        traceData(3) = 104
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control576() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 138657
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField9_Label() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        GenericField9_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField9"
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 138667
        traceData(3) = 104
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control577() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 138771
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField10_Label() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        GenericField10_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField10"
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 138781
        traceData(3) = 106
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control578() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 138887
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField1FieldType() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        GenericField1FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 138897
        traceData(3) = 94
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control579() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 138991
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField2FieldType() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        GenericField2FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 139001
        traceData(3) = 94
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control580() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 139095
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField3FieldType() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        GenericField3FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 139105
        traceData(3) = 94
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control581() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 139199
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField4FieldType() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        GenericField4FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 139209
        traceData(3) = 94
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control582() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 139303
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField5FieldType() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        GenericField5FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 139313
        traceData(3) = 94
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control583() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 139407
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField6FieldType() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        GenericField6FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 139417
        traceData(3) = 94
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control584() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 139511
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField7FieldType() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        GenericField7FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Dim page As passwords_shared_viewpasswords_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 139521
        traceData(3) = 94
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

End Class
End Namespace
