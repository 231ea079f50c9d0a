''' <summary>
''' Encrypts and decrypts short strings with Triple DES and hashes strings with SHA-512, all through
''' shared methods with no instance state. psEncrypt and psDecrypt are inverses. Both derive the
''' same key from the MD5 hash of the shared key string and use the same fixed IV. They also agree
''' on a token mapping that writes the Base64 characters "/", "+" and "=" as "abs", "plus" and
''' "equals". Text is converted as ASCII, so characters outside that range do not round-trip.
''' </summary>
Public Class Crypto

    Private Shared ReadOnly lbtVector() As Byte = {&H1, &H2, &H3, &H4, &H5, &H6, &H7, &H8}
    Private Shared ReadOnly lscryptoKey As String = "<ENCRYPTION_KEY>"

    Public Shared Function psDecrypt(ByVal sQueryString As String) As String
        ' Null or empty input returns an empty string without attempting decryption.
        If String.IsNullOrEmpty(sQueryString) Then Return String.Empty
        Dim lbtArray() As Byte
        Dim lo3Des As New System.Security.Cryptography.TripleDESCryptoServiceProvider()
        Dim loMD5 As New System.Security.Cryptography.MD5CryptoServiceProvider()
        Try
            ' Undoes psEncrypt's token mapping so that Convert.FromBase64String receives standard
            ' Base64 again.
            sQueryString = sQueryString.Replace("abs", "/").Replace("plus", "+").Replace("equals", "=")
            lbtArray = Convert.FromBase64String(sQueryString)
            lo3Des.Key = loMD5.ComputeHash(System.Text.ASCIIEncoding.ASCII.GetBytes(lscryptoKey))
            lo3Des.IV = lbtVector
            Return System.Text.ASCIIEncoding.ASCII.GetString(lo3Des.CreateDecryptor().TransformFinalBlock(lbtArray, 0, lbtArray.Length))
        Catch Ex As Exception
        Finally
            lo3Des.Clear()
            loMD5.Clear()
            lo3Des = Nothing
            loMD5 = Nothing
        End Try
        ' Reached when any step in the Try throws, because the Catch discards the exception; a
        ' failed decryption therefore also yields an empty string.
        Return String.Empty
    End Function

    Public Shared Function psEncrypt(ByVal sInputVal As String) As String
        Dim lo3Des As New System.Security.Cryptography.TripleDESCryptoServiceProvider()
        Dim loMD5 As New System.Security.Cryptography.MD5CryptoServiceProvider()
        Try
            Dim lbtArray() As Byte
            lbtArray = System.Text.ASCIIEncoding.ASCII.GetBytes(sInputVal)
            lo3Des.Key = loMD5.ComputeHash(System.Text.ASCIIEncoding.ASCII.GetBytes(lscryptoKey))
            lo3Des.IV = lbtVector
            ' The provider pads to 8-byte blocks, so a 5-character input gives 8 cipher bytes,
            ' which Base64 encodes as 12 characters ending in one "=", later written as "equals".
            sInputVal = Convert.ToBase64String(lo3Des.CreateEncryptor().TransformFinalBlock(lbtArray, 0, lbtArray.Length))
            Return sInputVal.Replace("/", "abs").Replace("+", "plus").Replace("=", "equals")
        Catch Ex As System.Security.Cryptography.CryptographicException
            Throw Ex
        Catch Ex As System.FormatException
            Throw Ex
        Catch Ex As Exception
            Throw Ex
        Finally
            lo3Des.Clear()
            loMD5.Clear()
            lo3Des = Nothing
            loMD5 = Nothing
        End Try
    End Function

    Public Shared Function SHA512(ByVal Input As String)
        Dim lbtInput() As Byte = System.Text.Encoding.UTF8.GetBytes(Input)

        Using sha As System.Security.Cryptography.SHA512 = System.Security.Cryptography.SHA512.Create
            Dim lbtHash() As Byte = sha.ComputeHash(lbtInput)
            ' SHA-512 yields 64 bytes, each appended as two uppercase hex digits, so the result is
            ' always 128 characters, matching the builder's capacity.
            Dim loStrBuilder As New System.Text.StringBuilder(128)
            For Each Elm As Byte In lbtHash
                loStrBuilder.Append(Elm.ToString("X2"))
            Next
            Return (loStrBuilder.ToString())
        End Using
    End Function

End Class
