' Stand-in for AjaxControlToolkit's PasswordStrength extender: it keeps the settings the pages give it; the strength
' hint of the original lives in the toolkit's browser script, which is not part of this stand-in, so nothing renders.
Imports System.Web.UI

Namespace AjaxControlToolkit

    Public Enum DisplayPosition
        RightSide
        AboveRight
        AboveLeft
        LeftSide
        BelowRight
        BelowLeft
    End Enum

    Public Enum StrengthIndicatorTypes
        Text
        BarIndicator
    End Enum

    Public Class PasswordStrength
        Inherits Control

        Public Property TargetControlID As String = ""
        Public Property DisplayPosition As DisplayPosition
        Public Property StrengthIndicatorType As StrengthIndicatorTypes
        Public Property TextStrengthDescriptions As String = ""
        Public Property TextStrengthDescriptionStyles As String = ""
        Public Property PrefixText As String = ""
        Public Property HelpStatusLabelID As String = ""
        Public Property CalculationWeightings As String = ""
        Public Property PreferredPasswordLength As Integer
        Public Property MinimumLowerCaseCharacters As Integer
        Public Property MinimumUpperCaseCharacters As Integer
        Public Property MinimumNumericCharacters As Integer
        Public Property MinimumSymbolCharacters As Integer
        Public Property RequiresUpperAndLowerCaseCharacters As Boolean

        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub
    End Class

End Namespace
