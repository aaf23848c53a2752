Namespace DataHash

    ''' <summary>
    ''' Password hash as the shop keeps it in customers_password: the MD5 of a two-character salt
    ''' followed by the password, as 32 lower-case hex digits, then ":" and the salt.
    ''' </summary>
    Public Class MD5
        Public Function Encrypt(ByVal plainText As String) As String
            Dim salt As String = LCase(Hex(New Random().Next(256)).PadLeft(2, "0"c))
            ' SimpleHash returns the bare hash, Base64-encoded, when given an empty salt.
            Dim hash As Byte() = Convert.FromBase64String(SimpleHash.ComputeHash(salt & plainText, "MD5", New Byte() {}))
            Return LCase(BitConverter.ToString(hash).Replace("-", "")) & ":" & salt
        End Function
    End Class

End Namespace
