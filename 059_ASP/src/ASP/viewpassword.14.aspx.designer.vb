Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpassword_aspx
    Inherits Global.passwords_shared_viewpassword

    '''<summary>
    '''GenericField4FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField4FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField5FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField5FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField6FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField7FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField8FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField8FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField9FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField10FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''hiddenPasswordField control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hiddenPasswordField As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidingClass control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidingClass As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''DomainorHostField control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DomainorHostField As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''AddAuditLink control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AddAuditLink As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''PopUpMessage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control328() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 68218
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim control As New Global.System.Web.UI.WebControls.TextBox()
        GenericField4FieldType = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField4FieldType"
        control.Visible = False
        control.Text = "1"
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 68224
        traceData(3) = 95
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control329() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 68319
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim control As New Global.System.Web.UI.WebControls.TextBox()
        GenericField5FieldType = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField5FieldType"
        control.Visible = False
        control.Text = "1"
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 68325
        traceData(3) = 95
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control330() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 68420
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim control As New Global.System.Web.UI.WebControls.TextBox()
        GenericField6FieldType = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField6FieldType"
        control.Visible = False
        control.Text = "1"
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 68426
        traceData(3) = 95
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control331() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 68521
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim control As New Global.System.Web.UI.WebControls.TextBox()
        GenericField7FieldType = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField7FieldType"
        control.Visible = False
        control.Text = "1"
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 68527
        traceData(3) = 95
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control332() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 68622
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim control As New Global.System.Web.UI.WebControls.TextBox()
        GenericField8FieldType = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField8FieldType"
        control.Visible = False
        control.Text = "1"
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 68628
        traceData(3) = 95
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control333() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 68723
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim control As New Global.System.Web.UI.WebControls.TextBox()
        GenericField9FieldType = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField9FieldType"
        control.Visible = False
        control.Text = "1"
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 68729
        traceData(3) = 95
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control334() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 68824
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim control As New Global.System.Web.UI.WebControls.TextBox()
        GenericField10FieldType = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField10FieldType"
        control.Visible = False
        control.Text = "1"
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 68830
        traceData(3) = 96
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control335() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & "    <!-- End Hidden Fields -->" & vbCrLf & "    " & vbCrLf & "     <!-- AddAuditLink, in this instance, is only used to help display the popup message as we don't need to add an audit record to the database for copying a password to the clipboard. -->" & vbCrLf & "    ")
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 68926
        traceData(3) = 235
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhiddenPasswordField() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim result As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim control As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        hiddenPasswordField = control
        control.ID = "hiddenPasswordField"
        CType(control, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 69161
        traceData(3) = 63
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control336() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 69224
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidingClass() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim result As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim control As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        hidingClass = control
        control.ID = "hidingClass"
        CType(control, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 69230
        traceData(3) = 55
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control337() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 69285
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDomainorHostField() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim result As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim control As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        DomainorHostField = control
        control.ID = "DomainorHostField"
        CType(control, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 69291
        traceData(3) = 61
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control338() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 69352
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAddAuditLink() As Global.System.Web.UI.WebControls.LinkButton
        Dim result As Global.System.Web.UI.WebControls.LinkButton
        Dim control As New Global.System.Web.UI.WebControls.LinkButton()
        AddAuditLink = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "AddAuditLink"
        control.CausesValidation = False
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 69358
        traceData(3) = 91
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control339() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    ")
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 69449
        traceData(3) = 8
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPopUpMessage() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim result As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim control As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        PopUpMessage = control
        control.ID = "PopUpMessage"
        CType(control, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "popupmessage")
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 69457
        traceData(3) = 65
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control340() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim control As New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "    ")
        Dim page As passwords_shared_viewpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 69522
        traceData(3) = 7
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

End Class
End Namespace
