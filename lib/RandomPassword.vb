' The program's password generator (characters, word phrases, brackets, special characters).
Public Class RandomPassword

    Private Shared ReadOnly Rng As System.Security.Cryptography.RandomNumberGenerator = System.Security.Cryptography.RandomNumberGenerator.Create()

    Private Shared Function RandomIndex(ByVal Count As Integer) As Integer
        Dim b(3) As Byte
        Rng.GetBytes(b)
        Return CInt(BitConverter.ToUInt32(b, 0) Mod CUInt(Count))
    End Function

    ' A password of MinLength..MaxLength characters from the chosen sets (at least one of each, letters
    ' weighted up with IncludeHigherAlphaRatio, no I/l/1 without IncludeAmbiguousChars) and/or
    ' NumberOfWords words of up to MaxWordLength letters, put before (P), after (A) or into (I) the
    ' characters and separated by dashes (D), spaces (S) or nothing (N).
    Public Shared Function Generate(ByVal IncludeAlphaSpecial As Boolean, ByVal IncludeWordPhrases As Boolean, ByVal MinLength As Integer, ByVal MaxLength As Integer, ByVal LowerCaseChars As Boolean, ByVal UpperCaseChars As Boolean, ByVal NumberChars As Boolean, ByVal IncludeHigherAlphaRatio As Boolean, ByVal IncludeAmbiguousChars As Boolean, ByVal IncludeSpecialChars As Boolean, ByVal SpecialChars As String, ByVal IncludeBrackets As Boolean, ByVal BracketChars As String, ByVal NumberOfWords As Integer, ByVal MaxWordLength As Integer, ByVal PrefixAppend As String, ByVal SeparateWords As String) As String
        Dim Chars As String = ""
        If IncludeAlphaSpecial Then
            Dim Sets As New List(Of String)
            Dim Letters As Integer = 0
            For Each s As String In {If(LowerCaseChars, "abcdefghijklmnopqrstuvwxyz", ""), If(UpperCaseChars, "ABCDEFGHIJKLMNOPQRSTUVWXYZ", "")}
                If s <> "" Then Sets.Add(If(IncludeAmbiguousChars, s, s.Replace("l", "").Replace("I", ""))) : Letters += 1
            Next
            If NumberChars Then Sets.Add(If(IncludeAmbiguousChars, "0123456789", "023456789"))
            If IncludeSpecialChars AndAlso SpecialChars <> "" Then Sets.Add(SpecialChars)
            If IncludeBrackets AndAlso BracketChars <> "" Then Sets.Add(BracketChars)
            If Sets.Count > 0 Then
                Dim Length As Integer = Math.Max(MinLength, Sets.Count) + RandomIndex(Math.Max(MaxLength - MinLength, 0) + 1)
                Dim Picked As New List(Of Char)
                For Each s As String In Sets
                    Picked.Add(s(RandomIndex(s.Length)))
                Next
                ' With the higher ratio the letter sets are drawn from three times as often.
                Dim Draw As New List(Of String)(Sets)
                If IncludeHigherAlphaRatio Then
                    For i As Integer = 1 To 2
                        Draw.AddRange(Sets.Take(Letters))
                    Next
                End If
                While Picked.Count < Length
                    Dim s As String = Draw(RandomIndex(Draw.Count))
                    Picked.Add(s(RandomIndex(s.Length)))
                End While
                Chars = New String(Picked.OrderBy(Function(c) RandomIndex(Integer.MaxValue)).ToArray())
            End If
        End If
        If Not IncludeWordPhrases OrElse NumberOfWords < 1 Then Return Chars

        Dim dt As DataTable = cs_lib.PW_Table("SELECT Word FROM [Words] WHERE CHAR_LENGTH(Word) <= ? ORDER BY RAND() LIMIT ?", MaxWordLength, NumberOfWords)
        Dim Words As List(Of String) = dt.Rows.Cast(Of DataRow).Select(Function(r) r("Word").ToString).ToList()
        Dim Separator As String = If(SeparateWords = "D", "-", If(SeparateWords = "S", " ", ""))
        If Chars = "" Then Return String.Join(Separator, Words)
        Dim Phrase As String = String.Join(Separator, Words)
        Select Case PrefixAppend
            Case "A"
                Return Chars & Separator & Phrase
            Case "I"
                Return Chars.Insert(RandomIndex(Chars.Length + 1), Phrase)
            Case Else
                Return Phrase & Separator & Chars
        End Select
    End Function

End Class
