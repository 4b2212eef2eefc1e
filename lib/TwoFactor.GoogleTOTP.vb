Imports System.Security.Cryptography

Namespace TwoFactor

    ' Google Authenticator time-based one-time codes (RFC 6238): HMAC-SHA1 over 30-second steps, 6 digits,
    ' secret key in base32. A code is accepted one step either side of now, and each step only once per key.
    Public Class GoogleTOTP

        Private Shared ReadOnly LastStepUsed As New Dictionary(Of String, Long)

        ' Returns "True" for a valid code, "Reused" for a code already used, "False" for a wrong code.
        Public Function IsValid(ByVal Code As String, ByVal SecretKey As Object) As String
            Dim Key As Byte() = Base32Decode(SecretKey.ToString())
            Dim CurrentStep As Long = CLng(Math.Floor((DateTime.UtcNow - New DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc)).TotalSeconds / 30))
            For TimeStep As Long = CurrentStep - 1 To CurrentStep + 1
                If Code IsNot Nothing AndAlso Code.Trim() = ComputeCode(Key, TimeStep) Then
                    SyncLock LastStepUsed
                        If LastStepUsed.ContainsKey(SecretKey.ToString()) AndAlso LastStepUsed(SecretKey.ToString()) >= TimeStep Then Return "Reused"
                        LastStepUsed(SecretKey.ToString()) = TimeStep
                    End SyncLock
                    Return "True"
                End If
            Next
            Return "False"
        End Function

        ' RFC 4226 HOTP value of one time step, as 6 digits.
        Private Shared Function ComputeCode(ByVal Key As Byte(), ByVal TimeStep As Long) As String
            Dim Counter As Byte() = BitConverter.GetBytes(TimeStep)
            If BitConverter.IsLittleEndian Then Array.Reverse(Counter)
            Dim Hash As Byte() = New HMACSHA1(Key).ComputeHash(Counter)
            Dim Offset As Integer = Hash(Hash.Length - 1) And &HF
            Dim Binary As Integer = ((Hash(Offset) And &H7F) << 24) Or (CInt(Hash(Offset + 1)) << 16) Or (CInt(Hash(Offset + 2)) << 8) Or Hash(Offset + 3)
            Return (Binary Mod 1000000).ToString("D6")
        End Function

        Private Shared Function Base32Decode(ByVal Secret As String) As Byte()
            Const Alphabet As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ234567"
            Dim Bytes As New List(Of Byte)
            Dim Buffer As Integer = 0, Bits As Integer = 0
            For Each c As Char In Secret.ToUpperInvariant()
                Dim Value As Integer = Alphabet.IndexOf(c)
                If Value < 0 Then Continue For
                Buffer = ((Buffer << 5) Or Value) And &HFFFF
                Bits += 5
                If Bits >= 8 Then
                    Bits -= 8
                    Bytes.Add(CByte((Buffer >> Bits) And &HFF))
                End If
            Next
            Return Bytes.ToArray()
        End Function

    End Class

End Namespace
