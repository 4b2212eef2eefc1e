Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class admin_systemsettings_default_aspx
        Inherits Global.admin_systemsettings_default

        '''<summary>
        '''RequiredFieldValidator3 control.
        '''</summary>
        Protected WithEvents RequiredFieldValidator3 As Global.System.Web.UI.WebControls.RequiredFieldValidator

        '''<summary>
        '''RequiredFieldValidator6 control.
        '''</summary>
        Protected WithEvents RequiredFieldValidator6 As Global.System.Web.UI.WebControls.RequiredFieldValidator

        '''<summary>
        '''RequiredFieldValidator4 control.
        '''</summary>
        Protected WithEvents RequiredFieldValidator4 As Global.System.Web.UI.WebControls.RequiredFieldValidator

        '''<summary>
        '''RequiredFieldValidator5 control.
        '''</summary>
        Protected WithEvents RequiredFieldValidator5 As Global.System.Web.UI.WebControls.RequiredFieldValidator

        '''<summary>
        '''RequiredFieldValidator7 control.
        '''</summary>
        Protected WithEvents RequiredFieldValidator7 As Global.System.Web.UI.WebControls.RequiredFieldValidator

        '''<summary>
        '''RequiredFieldValidator8 control.
        '''</summary>
        Protected WithEvents RequiredFieldValidator8 As Global.System.Web.UI.WebControls.RequiredFieldValidator

        '''<summary>
        '''RequiredFieldValidator9 control.
        '''</summary>
        Protected WithEvents RequiredFieldValidator9 As Global.System.Web.UI.WebControls.RequiredFieldValidator

        '''<summary>
        '''RequiredFieldValidator10 control.
        '''</summary>
        Protected WithEvents RequiredFieldValidator10 As Global.System.Web.UI.WebControls.RequiredFieldValidator

        '''<summary>
        '''RequiredFieldValidator11 control.
        '''</summary>
        Protected WithEvents RequiredFieldValidator11 As Global.System.Web.UI.WebControls.RequiredFieldValidator

        '''<summary>
        '''RequiredFieldValidator12 control.
        '''</summary>
        Protected WithEvents RequiredFieldValidator12 As Global.System.Web.UI.WebControls.RequiredFieldValidator

        '''<summary>
        '''RequiredFieldValidator20 control.
        '''</summary>
        Protected WithEvents RequiredFieldValidator20 As Global.System.Web.UI.WebControls.RequiredFieldValidator

        '''<summary>
        '''RequiredFieldValidator13 control.
        '''</summary>
        Protected WithEvents RequiredFieldValidator13 As Global.System.Web.UI.WebControls.RequiredFieldValidator

        '''<summary>
        '''RequiredFieldValidator14 control.
        '''</summary>
        Protected WithEvents RequiredFieldValidator14 As Global.System.Web.UI.WebControls.RequiredFieldValidator

        '''<summary>
        '''RequiredFieldValidator15 control.
        '''</summary>
        Protected WithEvents RequiredFieldValidator15 As Global.System.Web.UI.WebControls.RequiredFieldValidator

        '''<summary>
        '''RequiredFieldValidator16 control.
        '''</summary>
        Protected WithEvents RequiredFieldValidator16 As Global.System.Web.UI.WebControls.RequiredFieldValidator

        '''<summary>
        '''RequiredFieldValidator17 control.
        '''</summary>
        Protected WithEvents RequiredFieldValidator17 As Global.System.Web.UI.WebControls.RequiredFieldValidator

        '''<summary>
        '''RequiredFieldValidator18 control.
        '''</summary>
        Protected WithEvents RequiredFieldValidator18 As Global.System.Web.UI.WebControls.RequiredFieldValidator

        '''<summary>
        '''RequiredFieldValidator19 control.
        '''</summary>
        Protected WithEvents RequiredFieldValidator19 As Global.System.Web.UI.WebControls.RequiredFieldValidator

        '''<summary>
        '''RegularExpressionValidator1 control.
        '''</summary>
        Protected WithEvents RegularExpressionValidator1 As Global.System.Web.UI.WebControls.RegularExpressionValidator

        '''<summary>
        '''RegularExpressionValidator2 control.
        '''</summary>
        Protected WithEvents RegularExpressionValidator2 As Global.System.Web.UI.WebControls.RegularExpressionValidator

        '''<summary>
        '''RegularExpressionValidator3 control.
        '''</summary>
        Protected WithEvents RegularExpressionValidator3 As Global.System.Web.UI.WebControls.RegularExpressionValidator

        '''<summary>
        '''RegularExpressionValidator4 control.
        '''</summary>
        Protected WithEvents RegularExpressionValidator4 As Global.System.Web.UI.WebControls.RegularExpressionValidator

        '''<summary>
        '''RegularExpressionValidator5 control.
        '''</summary>
        Protected WithEvents RegularExpressionValidator5 As Global.System.Web.UI.WebControls.RegularExpressionValidator

        '''<summary>
        '''RegularExpressionValidator6 control.
        '''</summary>
        Protected WithEvents RegularExpressionValidator6 As Global.System.Web.UI.WebControls.RegularExpressionValidator

        '''<summary>
        '''RegularExpressionValidator7 control.
        '''</summary>
        Protected WithEvents RegularExpressionValidator7 As Global.System.Web.UI.WebControls.RegularExpressionValidator

        '''<summary>
        '''RegularExpressionValidator8 control.
        '''</summary>
        Protected WithEvents RegularExpressionValidator8 As Global.System.Web.UI.WebControls.RegularExpressionValidator

        '''<summary>
        '''RegularExpressionValidator9 control.
        '''</summary>
        Protected WithEvents RegularExpressionValidator9 As Global.System.Web.UI.WebControls.RegularExpressionValidator

        '''<summary>
        '''RegularExpressionValidator10 control.
        '''</summary>
        Protected WithEvents RegularExpressionValidator10 As Global.System.Web.UI.WebControls.RegularExpressionValidator

        '''<summary>
        '''RegularExpressionValidator18 control.
        '''</summary>
        Protected WithEvents RegularExpressionValidator18 As Global.System.Web.UI.WebControls.RegularExpressionValidator

        '''<summary>
        '''RegularExpressionValidator11 control.
        '''</summary>
        Protected WithEvents RegularExpressionValidator11 As Global.System.Web.UI.WebControls.RegularExpressionValidator

        '''<summary>
        '''RegularExpressionValidator12 control.
        '''</summary>
        Protected WithEvents RegularExpressionValidator12 As Global.System.Web.UI.WebControls.RegularExpressionValidator

        '''<summary>
        '''RegularExpressionValidator13 control.
        '''</summary>
        Protected WithEvents RegularExpressionValidator13 As Global.System.Web.UI.WebControls.RegularExpressionValidator

        '''<summary>
        '''RegularExpressionValidator14 control.
        '''</summary>
        Protected WithEvents RegularExpressionValidator14 As Global.System.Web.UI.WebControls.RegularExpressionValidator

        '''<summary>
        '''RegularExpressionValidator15 control.
        '''</summary>
        Protected WithEvents RegularExpressionValidator15 As Global.System.Web.UI.WebControls.RegularExpressionValidator

        '''<summary>
        '''RegularExpressionValidator16 control.
        '''</summary>
        Protected WithEvents RegularExpressionValidator16 As Global.System.Web.UI.WebControls.RegularExpressionValidator

        '''<summary>
        '''RegularExpressionValidator17 control.
        '''</summary>
        Protected WithEvents RegularExpressionValidator17 As Global.System.Web.UI.WebControls.RegularExpressionValidator

        '''<summary>
        '''RegularExpressionValidator19 control.
        '''</summary>
        Protected WithEvents RegularExpressionValidator19 As Global.System.Web.UI.WebControls.RegularExpressionValidator

        '''<summary>
        '''RegularExpressionValidator20 control.
        '''</summary>
        Protected WithEvents RegularExpressionValidator20 As Global.System.Web.UI.WebControls.RegularExpressionValidator

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator3() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator3 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator3"
            validator.ControlToValidate = "InactivityTimeout"
            validator.Display = ValidatorDisplay.None
            validator.ErrorMessage = "Inactivity Time Out is a required field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator6() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator6 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator6"
            validator.ControlToValidate = "AutoClearClipboard"
            validator.Display = ValidatorDisplay.None
            validator.ErrorMessage = "Automatically Clear Clipboard is a required field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator4() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator4 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator4"
            validator.ControlToValidate = "UserName"
            validator.Display = ValidatorDisplay.None
            validator.ErrorMessage = "UserName is a required field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator5() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator5 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator5"
            validator.ControlToValidate = "Password"
            validator.Display = ValidatorDisplay.None
            validator.ErrorMessage = "Password is a required field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator7() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator7 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator7"
            validator.ControlToValidate = "AutoHidePasswords"
            validator.Display = ValidatorDisplay.None
            validator.Enabled = False
            validator.ErrorMessage = "Set Time is a required field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator8() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator8 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator8"
            validator.ControlToValidate = "VeryPoorComplexity"
            validator.Display = ValidatorDisplay.None
            validator.Enabled = False
            validator.ErrorMessage = "Very Poor Password Complexity is a required field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator9() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator9 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator9"
            validator.ControlToValidate = "WeakComplexity"
            validator.Display = ValidatorDisplay.None
            validator.Enabled = False
            validator.ErrorMessage = "Weak Password Complexity is a required field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator10() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator10 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator10"
            validator.ControlToValidate = "AverageComplexity"
            validator.Display = ValidatorDisplay.None
            validator.Enabled = False
            validator.ErrorMessage = "Average Password Complexity is a required field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator11() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator11 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator11"
            validator.ControlToValidate = "StrongComplexity"
            validator.Display = ValidatorDisplay.None
            validator.Enabled = False
            validator.ErrorMessage = "Strong Password Complexity is a required field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator12() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator12 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator12"
            validator.ControlToValidate = "ExcellentComplexity"
            validator.Display = ValidatorDisplay.None
            validator.Enabled = False
            validator.ErrorMessage = "Excellent Password Complexity is a required field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator20() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator20 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator20"
            validator.ControlToValidate = "PasswordMaskingLength"
            validator.Display = ValidatorDisplay.None
            validator.Enabled = True
            validator.ErrorMessage = "Password Masking Length is a required field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator13() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator13 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator13"
            validator.ControlToValidate = "LengthValue1"
            validator.Display = ValidatorDisplay.None
            validator.Enabled = False
            validator.ErrorMessage = "Password Length 1 is a required field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator14() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator14 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator14"
            validator.ControlToValidate = "HideIn1"
            validator.Display = ValidatorDisplay.None
            validator.Enabled = False
            validator.ErrorMessage = "Hide In 1 is a required field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator15() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator15 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator15"
            validator.ControlToValidate = "LengthValue2"
            validator.Display = ValidatorDisplay.None
            validator.Enabled = False
            validator.ErrorMessage = "Password Length 2 is a required field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator16() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator16 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator16"
            validator.ControlToValidate = "HideIn2"
            validator.Display = ValidatorDisplay.None
            validator.Enabled = False
            validator.ErrorMessage = "Hide In 2 is a required field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator17() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator17 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator17"
            validator.ControlToValidate = "LengthValue3"
            validator.Display = ValidatorDisplay.None
            validator.Enabled = False
            validator.ErrorMessage = "Password Length 3 is a required field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator18() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator18 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator18"
            validator.ControlToValidate = "HideIn3"
            validator.Display = ValidatorDisplay.None
            validator.Enabled = False
            validator.ErrorMessage = "Hide In 3 is a required field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator19() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator19 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator19"
            validator.ControlToValidate = "HACheckForImages"
            validator.Display = ValidatorDisplay.None
            validator.ErrorMessage = "High Availability Image Check is a required field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator1() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator1 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator1"
            validator.ControlToValidate = "InactivityTimeout"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
            validator.ErrorMessage = "Please enter a positive integer value for the Inactivity Time Out field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator2() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator2 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator2"
            validator.ControlToValidate = "PortNumber"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
            validator.ErrorMessage = "Please enter a positive integer value for the Port Number field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator3() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator3 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator3"
            validator.ControlToValidate = "ScramblePadMinPinLength"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
            validator.ErrorMessage = "Please enter a positive integer value for the ScramblePad Minimum Pin Length"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator4() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator4 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator4"
            validator.ControlToValidate = "AutoClearClipboard"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
            validator.ErrorMessage = "Please enter a positive integer value for the Automatically Clear Clipboard field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator5() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator5 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator5"
            validator.ControlToValidate = "AutoHidePasswords"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
            validator.ErrorMessage = "Please enter a positive integer value for the Set Time field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator6() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator6 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator6"
            validator.ControlToValidate = "VeryPoorComplexity"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
            validator.Enabled = False
            validator.ErrorMessage = "Please enter a positive integer value for Very Poor Password Complexity"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator7() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator7 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator7"
            validator.ControlToValidate = "WeakComplexity"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
            validator.Enabled = False
            validator.ErrorMessage = "Please enter a positive integer value for Weak Password Complexity"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator8() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator8 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator8"
            validator.ControlToValidate = "AverageComplexity"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
            validator.Enabled = False
            validator.ErrorMessage = "Please enter a positive integer value for Average Password Complexity"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator9() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator9 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator9"
            validator.ControlToValidate = "StrongComplexity"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
            validator.Enabled = False
            validator.ErrorMessage = "Please enter a positive integer value for Strong Password Complexity"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator10() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator10 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator10"
            validator.ControlToValidate = "ExcellentComplexity"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
            validator.Enabled = False
            validator.ErrorMessage = "Please enter a positive integer value for Excellent Password Complexity"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator18() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator18 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator18"
            validator.ControlToValidate = "PasswordMaskingLength"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
            validator.Enabled = True
            validator.ErrorMessage = "Please enter a positive integer value for Password Masking Length"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator11() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator11 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator11"
            validator.ControlToValidate = "LengthValue1"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
            validator.Enabled = False
            validator.ErrorMessage = "Please enter a positive integer value for Password Length 1"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator12() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator12 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator12"
            validator.ControlToValidate = "HideIn1"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
            validator.Enabled = False
            validator.ErrorMessage = "Please enter a positive integer value for Hide In 1"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator13() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator13 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator13"
            validator.ControlToValidate = "LengthValue2"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
            validator.Enabled = False
            validator.ErrorMessage = "Please enter a positive integer value for Password Length 2"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator14() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator14 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator14"
            validator.ControlToValidate = "HideIn2"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
            validator.Enabled = False
            validator.ErrorMessage = "Please enter a positive integer value for Hide In 2"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator15() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator15 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator15"
            validator.ControlToValidate = "LengthValue3"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
            validator.Enabled = False
            validator.ErrorMessage = "Please enter a positive integer value for Password Length 3"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator16() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator16 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator16"
            validator.ControlToValidate = "HideIn3"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
            validator.Enabled = False
            validator.ErrorMessage = "Please enter a positive integer value for Hide In 3"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator17() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator17 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator17"
            validator.ControlToValidate = "HACheckForImages"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
            validator.ErrorMessage = "Please enter a positive integer value for the High Availability Image Check field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator19() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator19 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator19"
            validator.ControlToValidate = "ExcessiveEvents"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
            validator.ErrorMessage = "Please enter a positive integer value for the Excessive Access Events field"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator20() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator20 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator20"
            validator.ControlToValidate = "ExcessiveMinutes"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
            validator.ErrorMessage = "Please enter a positive integer value for the Excessive Access Minutes field"
            Return validator
        End Function
    End Class
End Namespace
