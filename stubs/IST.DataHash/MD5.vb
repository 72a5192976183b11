' Stand-in for the outside IST.DataHash library, which no package registry serves. It holds only
' the two members that src calls, and hashes for real with the framework's MD5.
Public Class MD5

    'Returns the MD5 hash of the value's UTF-8 bytes as 32 lowercase hex digits.
    Public Function Encrypt(ByVal value As String) As String
        Using hasher = System.Security.Cryptography.MD5.Create()
            Return BitConverter.ToString(hasher.ComputeHash(System.Text.Encoding.UTF8.GetBytes(value))).Replace("-", "").ToLowerInvariant()
        End Using
    End Function

    'True when the plain text hashes to the stored hash.
    Public Function Verify(ByVal plainText As String, ByVal storedHash As String) As Boolean
        Return String.Equals(Encrypt(plainText), storedHash, StringComparison.OrdinalIgnoreCase)
    End Function

End Class
