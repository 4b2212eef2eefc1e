' The program's password generator (characters, word phrases, brackets, special characters).
Public Class RandomPassword

    Public Shared Function Generate(ByVal IncludeAlphaSpecial As Boolean, ByVal IncludeWordPhrases As Boolean, ByVal MinLength As Integer, ByVal MaxLength As Integer, ByVal LowerCaseChars As Boolean, ByVal UpperCaseChars As Boolean, ByVal NumberChars As Boolean, ByVal IncludeHigherAlphaRatio As Boolean, ByVal IncludeAmbiguousChars As Boolean, ByVal IncludeSpecialChars As Boolean, ByVal SpecialChars As String, ByVal IncludeBrackets As Boolean, ByVal BracketChars As String, ByVal NumberOfWords As Integer, ByVal MaxWordLength As Integer, ByVal PrefixAppend As String, ByVal SeparateWords As String) As String
        Throw New NotImplementedException()
    End Function

End Class
