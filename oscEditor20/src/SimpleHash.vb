Option Strict On


Public Class SimpleHash
    Public Shared Function ComputeHash(ByVal plainText As String, ByVal hashAlgorithm As String, ByVal saltBytes() As Byte) As String
        If saltBytes Is Nothing Then
            Dim minSaltSize As Integer = 2
            Dim maxSaltSize As Integer = 2
            Dim random As New Random()
            ' Random.Next returns its lower bound when both bounds are equal, so a generated salt
            ' is always 2 bytes.
            Dim saltSize As Integer = random.Next(minSaltSize, maxSaltSize)
            saltBytes = New Byte((saltSize) - 1) {}
            Dim rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
            ' GetNonZeroBytes fills the salt with random bytes that are never zero.
            rng.GetNonZeroBytes(saltBytes)
        End If


        'Convert plain Text to bytes 

        Dim plainTextBytes As Byte()
        plainTextBytes = System.Text.Encoding.UTF8.GetBytes(plainText)

        'allocate memory for the plaintext bytes and salt bytes 
        Dim plainTextWithSaltBytes As Byte()
        ' The buffer holds the UTF-8 text followed by the salt; "abc" (3 bytes) with a 2-byte salt
        ' gives 5 bytes.
        ReDim plainTextWithSaltBytes(plainTextBytes.Length + saltBytes.Length - 1)

        Dim i As Integer

        ' copy plainText and salt byres into the new array 
        For i = 0 To plainTextBytes.Length - 1

            plainTextWithSaltBytes(i) = plainTextBytes(i)
        Next i

        For i = 0 To saltBytes.Length - 1
            plainTextWithSaltBytes(plainTextBytes.Length + i) = saltBytes(i)
        Next i

        ' calculate the hash from the plainText and the salt 
        Dim hash As System.Security.Cryptography.HashAlgorithm

        If hashAlgorithm Is Nothing Then
            hashAlgorithm = ""
        End If
        ' The algorithm name is matched case-insensitively, and any name not listed, including
        ' Nothing or "", falls back to MD5.
        Select Case hashAlgorithm.ToUpper()
            Case "SHA1"
                hash = New System.Security.Cryptography.SHA1Managed()
            Case "SHA256"
                hash = New System.Security.Cryptography.SHA256Managed()
            Case "SHA384"
                hash = New System.Security.Cryptography.SHA384Managed()
            Case "SHA512"
                hash = New System.Security.Cryptography.SHA512Managed()
            Case Else
                hash = New System.Security.Cryptography.MD5CryptoServiceProvider()
        End Select

        Dim hashBytes() As Byte
        hashBytes = hash.ComputeHash(plainTextWithSaltBytes)

        Dim hashWithSaltBytes As Byte()
        ' The result is laid out as the digest followed by the salt, so VerifyHash can split it
        ' using the digest length alone.
        ReDim hashWithSaltBytes(hashBytes.Length + saltBytes.Length - 1)

        For i = 0 To hashBytes.Length - 1
            hashWithSaltBytes(i) = hashBytes(i)
        Next i

        For i = 0 To saltBytes.Length - 1
            hashWithSaltBytes(hashBytes.Length + i) = saltBytes(i)
        Next i

        Dim hashValue As String
        ' SHA256 gives 32 + 2 = 34 bytes, which encode to 48 Base64 characters; MD5 gives 16 + 2 =
        ' 18 bytes, or 24 characters.
        hashValue = Convert.ToBase64String(hashWithSaltBytes)


        Return hashValue


    End Function

    Public Shared Function VerifyHash(ByVal plainText As String, ByVal hashAlgorithm As String, ByVal hashValue As String) As Boolean

        Dim hashWithSaltBytes As Byte() = Convert.FromBase64String(hashValue)
        Dim hashSizeInBits As Integer

        If hashAlgorithm Is Nothing Then
            hashAlgorithm = ""
        End If
        ' These sizes must match the digest lengths of the algorithms chosen in ComputeHash,
        ' including the MD5 fallback, or the salt is split at the wrong place.
        Select Case hashAlgorithm.ToUpper()
            Case "SHA1"
                hashSizeInBits = 160
            Case "SHA256"
                hashSizeInBits = 256
            Case "SHA384"
                hashSizeInBits = 384
            Case "SHA512"
                hashSizeInBits = 512
            Case Else
                hashSizeInBits = 128 ' MD5 
        End Select
        Dim hashSizeInBytes As Integer = CInt(hashSizeInBits / 8)

        ' A value shorter than the digest cannot hold a hash, so it fails without hashing.
        If hashWithSaltBytes.Length < hashSizeInBytes Then
            Return False
        End If

        Dim saltBytes As Byte()
        ' If the value is exactly one digest long, the salt is an empty array rather than Nothing,
        ' so ComputeHash hashes with no salt instead of drawing a new one.
        ReDim saltBytes((hashWithSaltBytes.Length - hashSizeInBytes) - 1)

        Dim i As Integer
        For i = 0 To (saltBytes.Length) - 1
            saltBytes(i) = hashWithSaltBytes(hashSizeInBytes + i)
        Next i


        Dim newHashValue As String = ComputeHash(plainText, hashAlgorithm, saltBytes)

        ' The same text, algorithm and salt give the same bytes, so their Base64 strings match
        ' exactly.
        Return (hashValue = newHashValue)


    End Function


End Class
