' The program's password generator (characters, word phrases, brackets, special characters).
Imports System.Security.Cryptography

Public Class RandomPassword

    Private Const AmbiguousCharacters As String = "Il1O0o"

    Private Shared Function RandomNumber(ByVal MaxExclusive As Integer) As Integer
        Dim Bytes(3) As Byte
        Using Rng As New RNGCryptoServiceProvider()
            Rng.GetBytes(Bytes)
        End Using
        Return CInt(BitConverter.ToUInt32(Bytes, 0) Mod CUInt(MaxExclusive))
    End Function

    ' Characters: a length from MinLength to MaxLength, at least one of each chosen set (letters
    ' weigh double with the higher alpha ratio). Word phrases: NumberOfWords words of at most
    ' MaxWordLength letters from the Words table, put before (PrefixAppend "P"), after ("A") or into
    ' ("I") the characters and separated by SeparateWords (D dash, U underscore, S space, else nothing).
    Public Shared Function Generate(ByVal IncludeAlphaSpecial As Boolean, ByVal IncludeWordPhrases As Boolean, ByVal MinLength As Integer, ByVal MaxLength As Integer, ByVal LowerCaseChars As Boolean, ByVal UpperCaseChars As Boolean, ByVal NumberChars As Boolean, ByVal IncludeHigherAlphaRatio As Boolean, ByVal IncludeAmbiguousChars As Boolean, ByVal IncludeSpecialChars As Boolean, ByVal SpecialChars As String, ByVal IncludeBrackets As Boolean, ByVal BracketChars As String, ByVal NumberOfWords As Integer, ByVal MaxWordLength As Integer, ByVal PrefixAppend As String, ByVal SeparateWords As String) As String
        Dim Characters As String = ""
        If IncludeAlphaSpecial Then
            Dim Sets As New List(Of String)
            Dim Alpha As Integer = If(IncludeHigherAlphaRatio, 2, 1)
            For i As Integer = 1 To Alpha
                If LowerCaseChars Then Sets.Add("abcdefghijklmnopqrstuvwxyz")
                If UpperCaseChars Then Sets.Add("ABCDEFGHIJKLMNOPQRSTUVWXYZ")
            Next
            If NumberChars Then Sets.Add("0123456789")
            If IncludeSpecialChars AndAlso SpecialChars <> "" Then Sets.Add(SpecialChars)
            If IncludeBrackets AndAlso BracketChars <> "" Then Sets.Add(BracketChars)
            If Not IncludeAmbiguousChars Then
                For i As Integer = 0 To Sets.Count - 1
                    For Each c As Char In AmbiguousCharacters
                        If Sets(i).Length > 1 Then Sets(i) = Sets(i).Replace(c, "")
                    Next
                Next
            End If
            If Sets.Count > 0 Then
                Dim Length As Integer = MinLength + RandomNumber(Math.Max(MaxLength - MinLength, 0) + 1)
                Dim Chosen As New List(Of Char)
                For Each CharacterSet As String In Sets.Distinct()
                    If Chosen.Count < Length Then Chosen.Add(CharacterSet(RandomNumber(CharacterSet.Length)))
                Next
                While Chosen.Count < Length
                    Dim CharacterSet As String = Sets(RandomNumber(Sets.Count))
                    Chosen.Add(CharacterSet(RandomNumber(CharacterSet.Length)))
                End While
                For i As Integer = Chosen.Count - 1 To 1 Step -1
                    Dim j As Integer = RandomNumber(i + 1)
                    Dim c As Char = Chosen(i) : Chosen(i) = Chosen(j) : Chosen(j) = c
                Next
                Characters = New String(Chosen.ToArray())
            End If
        End If

        If Not IncludeWordPhrases OrElse NumberOfWords < 1 Then Return Characters

        Dim Separator As String = ""
        Select Case SeparateWords
            Case "D" : Separator = "-"
            Case "U" : Separator = "_"
            Case "S" : Separator = " "
        End Select
        Dim Words As New List(Of String)
        For Each Row As DataRow In cs_lib.QueryCoreSql("SELECT Word FROM [Words] WHERE CHAR_LENGTH(Word) <= ? ORDER BY RAND() LIMIT " & NumberOfWords, MaxWordLength).Rows
            Words.Add(Row("Word").ToString)
        Next
        If Characters <> "" Then
            ' "I": the words go in at a random place among the characters.
            If PrefixAppend = "I" Then Return Characters.Insert(RandomNumber(Characters.Length + 1), String.Join(Separator, Words))
            If PrefixAppend = "P" Then Words.Add(Characters) Else Words.Insert(0, Characters)
        End If
        Return String.Join(Separator, Words)
    End Function

End Class
