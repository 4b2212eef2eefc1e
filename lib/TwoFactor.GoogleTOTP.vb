Namespace TwoFactor

    ' Google Authenticator time-based one-time codes (RFC 6238).
    Public Class GoogleTOTP

        ' Returns "True" for a valid code, "Reused" for a code already used, anything else for a wrong code.
        Public Function IsValid(ByVal Code As String, ByVal SecretKey As Object) As String
            Throw New NotImplementedException()
        End Function

    End Class

End Namespace
