Imports System.Security.Cryptography
Imports System.IO

Partial Public Class Decryptor
    ''' <summary>
    ''' Shared by every call; DecryptBase64 overwrites its fields each time it runs, so values left
    ''' here describe only the most recent call.
    ''' </summary>
    Public Shared CryptoState As DecryptState

    Public Structure DecryptState
        Public DecryptStream As CryptoStream
        Public Cipher As TripleDES
        Public KeyDerivation As PasswordDeriveBytes
        Public Reader As StreamReader
        Public DecodedText As String
        Public Index As Integer

        Public Sub New(ByVal startIndex As Integer)
            Index = startIndex
        End Sub

        Public Sub New(ByVal initialText As String)
            DecodedText = initialText
        End Sub
    End Structure

    ''' <summary>
    ''' Gives an empty string for invalid Base64 or a failed decryption, because DecryptBase64
    ''' catches every exception.
    ''' </summary>
    Shared Function DecryptValue(ByVal value As String) As String
        Dim result As String = String.Empty
        result = DecryptBase64(value)
        Return result
    End Function

    ''' <summary>
    ''' Returns 2 for even values and 1 for odd ones. For example, 4 gives 2.0 = 2, so 2; 5 gives
    ''' 2.5, which is not CInt(2.5) = 2, so 1.
    ''' </summary>
    Public Shared Function ParityStep(ByVal value As Integer) As Integer
        Dim result As Integer = [IIf]((value / 2) = CInt((value / 2)), 2, 1)
        Return result
    End Function

    '"5F 37 37 4C 65 74 6D 65 69 6E 37 37"
    Shared Function HexFragment01() As String
        Dim result As String = "5F "
        Return result
    End Function

    Shared Function HexFragment02() As String
        Dim result As String = "37 "
        Return result
    End Function

    Shared Function HexFragment03() As String
        Dim result As String = "37 "
        Return result
    End Function

    Shared Function HexFragment04() As String
        Dim result As String = "4C "
        Return result
    End Function

    Shared Function HexFragment05() As String
        Dim result As String = "65 "
        Return result
    End Function

    Shared Function HexFragment06() As String
        Dim result As String = "74 "
        Return result
    End Function

    Shared Function HexFragment07() As String
        Dim result As String = "6D "
        Return result
    End Function

    Shared Function HexFragment08() As String
        Dim result As String = "65 "
        Return result
    End Function

    Shared Function HexFragment09() As String
        Dim result As String = "69 "
        Return result
    End Function

    Shared Function HexFragment10() As String
        Dim result As String = "6E "
        Return result
    End Function

    Shared Function HexFragment11() As String
        Dim result As String = "37 "
        Return result
    End Function

    Shared Function HexFragment12() As String
        Dim result As String = "37 "
        Return result
    End Function

    ''' <summary>
    ''' Each fragment ends in a space, so the joined string has a trailing space that DecryptBase64
    ''' trims before splitting. Fragment order decides the password.
    ''' </summary>
    Shared Function BuildHexKey() As String
        Dim result As String = ""
        result += HexFragment01()
        result += HexFragment02()
        result += HexFragment03()
        result += HexFragment04()
        result += HexFragment05()
        result += HexFragment06()
        result += HexFragment07()
        result += HexFragment08()
        result += HexFragment09()
        result += HexFragment10()
        result += HexFragment11()
        result += HexFragment12()
        Return result
    End Function

    Public Shared Function DecryptBase64(ByVal value As String) As String
        Try
            Dim password As String = ""
            Dim salt As String = "751DEGDE4:7E2FE5"
            ' UnshiftReversed must run before the hex pairs are parsed below.
            salt = UnshiftReversed(salt)
            CryptoState.DecodedText = ""
            Dim hexParts = Trim(BuildHexKey()).Split(" ")
            For CryptoState.Index = 0 To hexParts.GetUpperBound(0)
                ' Values above 255 need ChrW. Smaller ones go through Chr, which maps bytes
                ' through the system ANSI code page.
                If CInt("&H" & hexParts(CryptoState.Index)) > 255 Then
                    CryptoState.DecodedText = CryptoState.DecodedText & ChrW(CInt("&H" & hexParts(CryptoState.Index)))
                Else
                    CryptoState.DecodedText = CryptoState.DecodedText & Chr(CInt("&H" & hexParts(CryptoState.Index)))
                End If
            Next
            password = CryptoState.DecodedText
            ' Each pair of hex digits becomes one byte, so a 16-character salt yields 8 bytes.
            Dim saltBytes As Byte() = New Byte(salt.Length / 2 - 1) {}
            For i As Integer = 0 To saltBytes.Length - 1
                saltBytes(i) = Convert.ToByte(salt.Substring(i * 2, 2), 16)
            Next
            Dim cipherBytes As Byte() = Convert.FromBase64String(value)
            CryptoState.KeyDerivation = New PasswordDeriveBytes(password, saltBytes)
            Dim memory As New MemoryStream
            CryptoState.Cipher = TripleDES.Create
            ' Key and IV are drawn one after another from the same derivation, so swapping these
            ' two lines changes both values.
            CryptoState.Cipher.Key = CryptoState.KeyDerivation.GetBytes(16)
            CryptoState.Cipher.IV = CryptoState.KeyDerivation.GetBytes(8)
            CryptoState.DecryptStream = New CryptoStream(memory, CryptoState.Cipher.CreateDecryptor, CryptoStreamMode.Write)
            CryptoState.DecryptStream.Write(cipherBytes, 0, cipherBytes.Length)
            ' Closing flushes the final block and strips padding; reading the memory stream before
            ' this would miss the last block.
            CryptoState.DecryptStream.Close()
            Dim plainBytes As Byte() = memory.ToArray
            Return Text.Encoding.Unicode.GetString(plainBytes)
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

    Public Shared Function UnshiftReversed(ByVal s As String) As String
        Dim result As String = String.Empty
        Dim start As Integer = 1
        For position As Integer = start To s.Length
            result &= ChrW(AscW(Mid(StrReverse(s), position, 1)) - 1)
        Next
        Return result
    End Function
End Class
