Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class passwords_shared_viewpassword_aspx
        Inherits Global.passwords_shared_viewpassword

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control283() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 63923
            traceData(3) = 6
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMinLength() As TextBox
            Dim result As TextBox
            Dim ctrl As New TextBox()
            MinLength = ctrl
            ctrl.ApplyStyleSheetSkin(CType(Me, Page))
            ctrl.ID = "MinLength"
            Dim box As TextBox = ctrl
            Dim size As New Unit(50.0R, UnitType.Pixel)
            box.Width = size
            ctrl.Visible = False
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 63929
            traceData(3) = 84
            traceData(4) = False
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control284() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64013
            traceData(3) = 6
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMaxLength() As TextBox
            Dim result As TextBox
            Dim ctrl As New TextBox()
            MaxLength = ctrl
            ctrl.ApplyStyleSheetSkin(CType(Me, Page))
            ctrl.ID = "MaxLength"
            Dim box As TextBox = ctrl
            Dim size As New Unit(50.0R, UnitType.Pixel)
            box.Width = size
            ctrl.Visible = False
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64019
            traceData(3) = 84
            traceData(4) = False
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control285() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64103
            traceData(3) = 6
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLowerCaseChars() As CheckBox
            Dim result As CheckBox
            Dim ctrl As New CheckBox()
            LowerCaseChars = ctrl
            ctrl.ApplyStyleSheetSkin(CType(Me, Page))
            ctrl.ID = "LowerCaseChars"
            ctrl.Text = "Lower-case"
            ctrl.Visible = False
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64109
            traceData(3) = 85
            traceData(4) = False
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control286() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64194
            traceData(3) = 6
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUpperCaseChars() As CheckBox
            Dim result As CheckBox
            Dim ctrl As New CheckBox()
            UpperCaseChars = ctrl
            ctrl.ApplyStyleSheetSkin(CType(Me, Page))
            ctrl.ID = "UpperCaseChars"
            ctrl.Text = "Upper-case"
            ctrl.Visible = False
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64200
            traceData(3) = 85
            traceData(4) = False
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control287() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64285
            traceData(3) = 6
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlNumberChars() As CheckBox
            Dim result As CheckBox
            Dim ctrl As New CheckBox()
            NumberChars = ctrl
            ctrl.ApplyStyleSheetSkin(CType(Me, Page))
            ctrl.ID = "NumberChars"
            ctrl.Text = "Numbers"
            ctrl.Visible = False
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64291
            traceData(3) = 79
            traceData(4) = False
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control288() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64370
            traceData(3) = 6
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlIncludeHigherAlphaRatio() As CheckBox
            Dim result As CheckBox
            Dim ctrl As New CheckBox()
            IncludeHigherAlphaRatio = ctrl
            ctrl.ApplyStyleSheetSkin(CType(Me, Page))
            ctrl.ID = "IncludeHigherAlphaRatio"
            ctrl.Visible = False
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64376
            traceData(3) = 76
            traceData(4) = False
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control289() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64452
            traceData(3) = 6
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlIncludeAmbiguousChars() As CheckBox
            Dim result As CheckBox
            Dim ctrl As New CheckBox()
            IncludeAmbiguousChars = ctrl
            ctrl.ApplyStyleSheetSkin(CType(Me, Page))
            ctrl.ID = "IncludeAmbiguousChars"
            ctrl.Visible = False
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64458
            traceData(3) = 74
            traceData(4) = False
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control290() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64532
            traceData(3) = 6
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlIncludeSpecialChars() As CheckBox
            Dim result As CheckBox
            Dim ctrl As New CheckBox()
            IncludeSpecialChars = ctrl
            ctrl.ApplyStyleSheetSkin(CType(Me, Page))
            ctrl.ID = "IncludeSpecialChars"
            ctrl.Visible = False
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64538
            traceData(3) = 72
            traceData(4) = False
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control291() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64610
            traceData(3) = 6
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSpecialChars() As TextBox
            Dim result As TextBox
            Dim ctrl As New TextBox()
            SpecialChars = ctrl
            ctrl.ApplyStyleSheetSkin(CType(Me, Page))
            ctrl.ID = "SpecialChars"
            Dim box As TextBox = ctrl
            Dim size As New Unit(250.0R, UnitType.Pixel)
            box.Width = size
            ctrl.Visible = False
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64616
            traceData(3) = 88
            traceData(4) = False
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control292() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64704
            traceData(3) = 6
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlIncludeBrackets() As CheckBox
            Dim result As CheckBox
            Dim ctrl As New CheckBox()
            IncludeBrackets = ctrl
            ctrl.ApplyStyleSheetSkin(CType(Me, Page))
            ctrl.ID = "IncludeBrackets"
            ctrl.Visible = False
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64710
            traceData(3) = 68
            traceData(4) = False
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control293() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64778
            traceData(3) = 6
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlBracketChars() As TextBox
            Dim result As TextBox
            Dim ctrl As New TextBox()
            BracketChars = ctrl
            ctrl.ApplyStyleSheetSkin(CType(Me, Page))
            ctrl.ID = "BracketChars"
            Dim box As TextBox = ctrl
            Dim size As New Unit(250.0R, UnitType.Pixel)
            box.Width = size
            ctrl.Visible = False
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64784
            traceData(3) = 88
            traceData(4) = False
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control294() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64872
            traceData(3) = 6
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPG_NumberOfWords() As TextBox
            Dim result As TextBox
            Dim ctrl As New TextBox()
            PG_NumberOfWords = ctrl
            ctrl.ApplyStyleSheetSkin(CType(Me, Page))
            ctrl.ID = "PG_NumberOfWords"
            Dim box As TextBox = ctrl
            Dim size As New Unit(250.0R, UnitType.Pixel)
            box.Width = size
            ctrl.Visible = False
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64878
            traceData(3) = 92
            traceData(4) = False
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control295() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64970
            traceData(3) = 6
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPG_MaximumWordLength() As TextBox
            Dim result As TextBox
            Dim ctrl As New TextBox()
            PG_MaximumWordLength = ctrl
            ctrl.ApplyStyleSheetSkin(CType(Me, Page))
            ctrl.ID = "PG_MaximumWordLength"
            Dim box As TextBox = ctrl
            Dim size As New Unit(250.0R, UnitType.Pixel)
            box.Width = size
            ctrl.Visible = False
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 64976
            traceData(3) = 96
            traceData(4) = False
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control296() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 65072
            traceData(3) = 6
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPG_PrefixAppendWords() As TextBox
            Dim result As TextBox
            Dim ctrl As New TextBox()
            PG_PrefixAppendWords = ctrl
            ctrl.ApplyStyleSheetSkin(CType(Me, Page))
            ctrl.ID = "PG_PrefixAppendWords"
            Dim box As TextBox = ctrl
            Dim size As New Unit(250.0R, UnitType.Pixel)
            box.Width = size
            ctrl.Visible = False
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 65078
            traceData(3) = 96
            traceData(4) = False
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control297() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 65174
            traceData(3) = 6
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPG_SeparateWordsWith() As TextBox
            Dim result As TextBox
            Dim ctrl As New TextBox()
            PG_SeparateWordsWith = ctrl
            ctrl.ApplyStyleSheetSkin(CType(Me, Page))
            ctrl.ID = "PG_SeparateWordsWith"
            Dim box As TextBox = ctrl
            Dim size As New Unit(250.0R, UnitType.Pixel)
            box.Width = size
            ctrl.Visible = False
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 65180
            traceData(3) = 96
            traceData(4) = False
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control298() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 65276
            traceData(3) = 6
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlOriginalPassword() As TextBox
            Dim result As TextBox
            Dim ctrl As New TextBox()
            OriginalPassword = ctrl
            ctrl.ApplyStyleSheetSkin(CType(Me, Page))
            ctrl.ID = "OriginalPassword"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 65282
            traceData(3) = 87
            traceData(4) = False
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control299() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl("    " & vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 65369
            traceData(3) = 10
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlOriginalGenericField1Password() As TextBox
            Dim result As TextBox
            Dim ctrl As New TextBox()
            OriginalGenericField1Password = ctrl
            ctrl.ApplyStyleSheetSkin(CType(Me, Page))
            ctrl.ID = "OriginalGenericField1Password"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 65379
            traceData(3) = 100
            traceData(4) = False
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control300() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl("    " & vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 65479
            traceData(3) = 10
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlOriginalGenericField2Password() As TextBox
            Dim result As TextBox
            Dim ctrl As New TextBox()
            OriginalGenericField2Password = ctrl
            ctrl.ApplyStyleSheetSkin(CType(Me, Page))
            ctrl.ID = "OriginalGenericField2Password"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 65489
            traceData(3) = 100
            traceData(4) = False
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control301() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl("    " & vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 65589
            traceData(3) = 10
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlOriginalGenericField3Password() As TextBox
            Dim result As TextBox
            Dim ctrl As New TextBox()
            OriginalGenericField3Password = ctrl
            ctrl.ApplyStyleSheetSkin(CType(Me, Page))
            ctrl.ID = "OriginalGenericField3Password"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 65599
            traceData(3) = 100
            traceData(4) = False
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control302() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl("    " & vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 65699
            traceData(3) = 10
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlOriginalGenericField4Password() As TextBox
            Dim result As TextBox
            Dim ctrl As New TextBox()
            OriginalGenericField4Password = ctrl
            ctrl.ApplyStyleSheetSkin(CType(Me, Page))
            ctrl.ID = "OriginalGenericField4Password"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 65709
            traceData(3) = 100
            traceData(4) = False
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control303() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl("    " & vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 65809
            traceData(3) = 10
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlOriginalGenericField5Password() As TextBox
            Dim result As TextBox
            Dim ctrl As New TextBox()
            OriginalGenericField5Password = ctrl
            ctrl.ApplyStyleSheetSkin(CType(Me, Page))
            ctrl.ID = "OriginalGenericField5Password"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 65819
            traceData(3) = 100
            traceData(4) = False
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control304() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl("    " & vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 65919
            traceData(3) = 10
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlOriginalGenericField6Password() As TextBox
            Dim result As TextBox
            Dim ctrl As New TextBox()
            OriginalGenericField6Password = ctrl
            ctrl.ApplyStyleSheetSkin(CType(Me, Page))
            ctrl.ID = "OriginalGenericField6Password"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 65929
            traceData(3) = 100
            traceData(4) = False
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control305() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl("    " & vbCrLf & "    ")
            Dim pageInstance As passwords_shared_viewpassword_aspx = Me
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 66029
            traceData(3) = 10
            traceData(4) = True
            pageInstance.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function
    End Class
End Namespace
