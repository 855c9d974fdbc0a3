' Encrypts text to Base64 with Triple DES and decrypts it back, deriving the key on each call by
' MD5-hashing the ASCII bytes of m_key and using m_vector as the IV. Decrypt only restores output
' from Encrypt when both fields match, and each call builds and clears its own providers.
Imports System.Security.Cryptography
Imports System.Text

Public Class TripleDesCipher
    Private m_vector As Byte()
    Private m_key As String

    Public Function Decrypt(ByVal sQueryString As String) As String
        Dim buffer As Byte()
        Dim desprovider As New TripleDESCryptoServiceProvider
        Dim hashmd5 As New MD5CryptoServiceProvider
        Try
            ' Input that is not valid Base64 raises a FormatException before any key work.
            buffer = Convert.FromBase64String(sQueryString)
            desprovider.Key = hashmd5.ComputeHash(ASCIIEncoding.ASCII.GetBytes(m_key))
            desprovider.IV = m_vector
            Decrypt = ASCIIEncoding.ASCII.GetString(desprovider.CreateDecryptor().TransformFinalBlock(buffer, 0, buffer.Length))
        Catch ex As Exception
            Throw ex
        Finally
            ' Clear releases the providers' key material whether decryption succeeded or threw.
            desprovider.Clear()
            hashmd5.Clear()
            desprovider = Nothing
            hashmd5 = Nothing
        End Try
    End Function

    Public Function Encrypt(ByVal sInputVal As String) As String
        Dim buffer As Byte()
        Dim desprovider As New TripleDESCryptoServiceProvider
        Dim hashmd5 As New MD5CryptoServiceProvider
        Try
            ' Characters outside ASCII become '?' here, so they do not survive a round trip.
            buffer = ASCIIEncoding.ASCII.GetBytes(sInputVal)
            desprovider.Key = hashmd5.ComputeHash(ASCIIEncoding.ASCII.GetBytes(m_key))
            desprovider.IV = m_vector
            ' Output covers whole padded 8-byte blocks; a 5-character input pads to 8 bytes and
            ' yields 12 Base64 characters.
            sInputVal = (Convert.ToBase64String(desprovider.CreateEncryptor().TransformFinalBlock(buffer, 0, buffer.Length)))
            Return sInputVal
        Catch ex As CryptographicException
            Throw ex
        Catch ex As FormatException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            desprovider.Clear()
            hashmd5.Clear()
            desprovider = Nothing
            hashmd5 = Nothing
        End Try
    End Function

End Class
