Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    Private Sub __RenderRadCodeBlock4(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/default.aspx", 100878, 71, True})
        __w.Write(vbCrLf & "        <script type=""text/javascript"">" & vbCrLf & vbCrLf & "            var UserID = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/default.aspx", 100949, 40, False})
        __w.Write(HttpUtility.JavaScriptStringEncode(CStr(Session("UserID").Replace("\", "¿"))))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/default.aspx", 100989, 38, True})
        __w.Write("';" & vbCrLf & "            var PasswordListID = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/default.aspx", 101027, 42, False})
        __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/default.aspx", 101069, 2856, True})
        Me.WriteUTF8ResourceString(__w, 20716, 2856, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control430() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "        <!-- Beginning of Hidden Password Generator Fields -->" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103948, 76, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPG_IncludeAlphaSpecial() As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        PG_IncludeAlphaSpecial = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_IncludeAlphaSpecial"
        ctrl.Text = ""
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104024, 83, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control431() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104107, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPG_IncludeWordPhrases() As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        PG_IncludeWordPhrases = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_IncludeWordPhrases"
        ctrl.Text = ""
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104117, 82, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control432() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104199, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMinLength() As TextBox
        Dim ctrl As TextBox = New TextBox()
        MinLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MinLength"
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104209, 84, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control433() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104293, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMaxLength() As TextBox
        Dim ctrl As TextBox = New TextBox()
        MaxLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MaxLength"
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104303, 84, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control434() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104387, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLowerCaseChars() As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        LowerCaseChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LowerCaseChars"
        ctrl.Text = "Lower-case"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104397, 85, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control435() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104482, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlUpperCaseChars() As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        UpperCaseChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UpperCaseChars"
        ctrl.Text = "Upper-case"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104492, 85, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control436() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104577, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlNumberChars() As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        NumberChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NumberChars"
        ctrl.Text = "Numbers"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104587, 79, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control437() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104666, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlIncludeHigherAlphaRatio() As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        IncludeHigherAlphaRatio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeHigherAlphaRatio"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104676, 76, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control438() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104752, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlIncludeAmbiguousChars() As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        IncludeAmbiguousChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeAmbiguousChars"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104762, 74, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control439() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104836, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlIncludeSpecialChars() As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        IncludeSpecialChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeSpecialChars"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104846, 72, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control440() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104918, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSpecialChars() As TextBox
        Dim ctrl As TextBox = New TextBox()
        SpecialChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SpecialChars"
        ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104928, 88, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control441() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105016, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlIncludeBrackets() As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        IncludeBrackets = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeBrackets"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105026, 68, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control442() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105094, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlBracketChars() As TextBox
        Dim ctrl As TextBox = New TextBox()
        BracketChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BracketChars"
        ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105104, 88, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control443() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105192, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPG_NumberOfWords() As TextBox
        Dim ctrl As TextBox = New TextBox()
        PG_NumberOfWords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_NumberOfWords"
        ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105202, 92, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control444() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105294, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPG_MaximumWordLength() As TextBox
        Dim ctrl As TextBox = New TextBox()
        PG_MaximumWordLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_MaximumWordLength"
        ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105304, 96, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control445() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105400, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPG_PrefixAppendWords() As TextBox
        Dim ctrl As TextBox = New TextBox()
        PG_PrefixAppendWords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_PrefixAppendWords"
        ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105410, 96, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control446() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105506, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPG_SeparateWordsWith() As TextBox
        Dim ctrl As TextBox = New TextBox()
        PG_SeparateWordsWith = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_SeparateWordsWith"
        ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105516, 96, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control447() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        <!-- End Of Hidden Password Generator Fields -->" & vbCrLf & vbCrLf & "        <!-- HiddenPasswordField is assigned a value whenever a user hovers the mouse over 'div class=""multiple""', and AddAuditLink is used to add an Audit record to the database when the user clicks on the clipboard graphic -->" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105612, 300, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlgraphType() As TextBox
        Dim ctrl As TextBox = New TextBox()
        graphType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "graphType"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105912, 80, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control448() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105992, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlgraphStacked() As TextBox
        Dim ctrl As TextBox = New TextBox()
        graphStacked = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "graphStacked"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106002, 83, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control449() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106085, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlgraphStyle() As TextBox
        Dim ctrl As TextBox = New TextBox()
        graphStyle = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "graphStyle"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106095, 81, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control450() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106176, 10, True})
        Return ctrl
    End Function
End Class
End Namespace
