' Encrypts ASCII text to Base64 and decrypts it back with Triple DES, keyed by the MD5 hash of
' keyPhrase and using ivBytes as IV. Both methods use the same key derivation, so text encrypted
' by one instance decrypts with another holding equal keyPhrase and ivBytes.
Imports System.Security.Cryptography
Imports System.Text

Public Class TripleDesCipher

    Private ivBytes() As Byte
    Private keyPhrase As String

    Public Function Decrypt(sQueryString As String) As String
        Dim inputBytes() As Byte
        Dim result As String

        Dim desProvider As New TripleDESCryptoServiceProvider()
        Dim hashProvider As New MD5CryptoServiceProvider()
        Try
            inputBytes = System.Convert.FromBase64String(sQueryString)
            ' MD5 yields 16 bytes, which Triple DES accepts as a two-part key.
            desProvider.Key = hashProvider.ComputeHash(Encoding.ASCII.GetBytes(keyPhrase))
            desProvider.IV = ivBytes
            ' ASCII decoding turns any byte above 127 into '?'.
            result = Encoding.ASCII.GetString(desProvider.CreateDecryptor().TransformFinalBlock(inputBytes, 0, inputBytes.Length))
            Return result
        Catch ex As System.Exception
            Throw ex
        Finally
            desProvider.Clear()
            hashProvider.Clear()
            desProvider = Nothing
            hashProvider = Nothing
        End Try
    End Function

    Public Function Encrypt(sInputVal As String) As String
        Dim inputBytes() As Byte
        Dim result As String

        Dim desProvider As New TripleDESCryptoServiceProvider()
        Dim hashProvider As New MD5CryptoServiceProvider()

        Try

            ' Characters outside ASCII become '?' before encryption, so they do not survive a
            ' round trip.
            inputBytes = Encoding.ASCII.GetBytes(sInputVal)

            desProvider.Key = hashProvider.ComputeHash(Encoding.ASCII.GetBytes(keyPhrase))
            desProvider.IV = ivBytes

            sInputVal = Convert.ToBase64String(desProvider.CreateEncryptor().TransformFinalBlock(inputBytes, 0, inputBytes.Length))

            result = sInputVal
            Return result
        Catch ex As System.Security.Cryptography.CryptographicException
            Throw ex
        Catch ex As System.FormatException
            Throw ex
        Catch ex As System.Exception
            Throw ex
        Finally
            ' Clears both providers whether or not the transform succeeded.
            desProvider.Clear()

            hashProvider.Clear()
            desProvider = Nothing
            hashProvider = Nothing
        End Try
    End Function
End Class
