' Turns a Base64 string into plain text by Triple DES decryption, with the password and salt built
' inside the class. DecryptValue hands off to DecryptBase64, which builds the password from the
' hex tokens of BuildKeyHex and the salt from a literal passed through ReverseAndShift. It then
' derives the key and IV from both with PasswordDeriveBytes. Working objects sit in the shared
' State field, which every call overwrites, and any failure yields an empty string rather than an
' exception.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

Partial Public Class StringConstants

    Public Sub New()
    End Sub

    Public Shared Function DecryptValue(encryptedText As String) As String
        Dim result As String = String.Empty
        result = DecryptBase64(encryptedText)
        Return result
    End Function

    ''' <summary>
    ''' Returns 2 for even and 1 for odd by comparing the floating quotient with its rounded
    ''' integer: 4/2 is 2.0, equal to CInt, so 2; 3/2 is 1.5 against CInt 2, so 1.
    ''' </summary>
    Public Shared Function GetParityCode(ByVal number As Integer) As Integer
        Return CInt(IIf((number / 2 = CInt(number / 2)), 2, 1))
    End Function

    ''' <summary>
    ''' Holds the working objects of one DecryptBase64 run; each constructor sets only one field and
    ''' leaves the rest at defaults.
    ''' </summary>
    Public Structure DecryptState
        Public CipherStream As CryptoStream
        Public TripleDes As System.Security.Cryptography.TripleDES
        Public KeyDerivation As PasswordDeriveBytes
        Public Reader As StreamReader
        Public Output As String
        Public Index As Integer

        Sub New(startIndex As Integer)
            Me.Index = startIndex
        End Sub

        Sub New(initialOutput As String)
            Me.Output = initialOutput
        End Sub

    End Structure

    Public Shared Function KeyChunk01() As String
        KeyChunk01 = "00 "
    End Function

    Public Shared Function KeyChunk02() As String
        KeyChunk02 = "00 "
    End Function

    Public Shared Function KeyChunk03() As String
        KeyChunk03 = "00 "
    End Function

    Public Shared Function KeyChunk04() As String
        KeyChunk04 = "00 "
    End Function

    Public Shared Function KeyChunk05() As String
        KeyChunk05 = "00 "
    End Function

    Public Shared Function KeyChunk06() As String
        KeyChunk06 = "00 "
    End Function

    Public Shared Function KeyChunk07() As String
        KeyChunk07 = "00 "
    End Function

    Public Shared Function KeyChunk08() As String
        KeyChunk08 = "00 "
    End Function

    Public Shared Function KeyChunk09() As String
        KeyChunk09 = "00 "
    End Function

    Public Shared Function KeyChunk10() As String
        KeyChunk10 = "00 "
    End Function

    Public Shared Function KeyChunk11() As String
        KeyChunk11 = "00 "
    End Function

    Public Shared Function KeyChunk12() As String
        KeyChunk12 = "00 "
    End Function

    Public Shared State As DecryptState

    ''' <summary>
    ''' Joins the twelve chunks in order; each ends with a space, so the result has a trailing space
    ''' that the caller trims before splitting.
    ''' </summary>
    Public Shared Function BuildKeyHex() As String
        Dim hexText As String

        hexText = ""
        hexText += KeyChunk01()
        hexText += KeyChunk02()
        hexText += KeyChunk03()
        hexText += KeyChunk04()
        hexText += KeyChunk05()
        hexText += KeyChunk06()
        hexText += KeyChunk07()
        hexText += KeyChunk08()
        hexText += KeyChunk09()
        hexText += KeyChunk10()
        hexText += KeyChunk11()
        hexText += KeyChunk12()

        BuildKeyHex = hexText
    End Function

    Public Shared Function DecryptBase64(ByVal encodedText As String) As String
        Dim salt As String
        Dim iCtr As Integer
        Dim password As String = ""
        Dim plainBytes As Byte()
        Dim cipherBytes As Byte()
        Dim outputStream As System.IO.MemoryStream
        Dim saltBytes As Byte()

        Try
            salt = "1111111111111111"
            salt = ReverseAndShift(salt)

            State.Output = ""

            ' Each token is parsed as hexadecimal and appended as one character, so token order
            ' fixes the password's character order.
            Dim keyParts() As String = Trim(BuildKeyHex()).Split(" "c)
            For State.Index = 0 To keyParts.GetUpperBound(0)
                If CInt("&H" & keyParts(State.Index)) > 255 Then
                    State.Output = State.Output & ChrW(CInt("&H" & keyParts(State.Index)))
                Else
                    State.Output = State.Output & Chr(CInt("&H" & keyParts(State.Index)))
                End If
            Next

            password = State.Output

            ' Allocates one byte per two salt characters; the salt must be an even count of hex
            ' digits, or Convert.ToByte throws and the Catch returns empty.
            ReDim saltBytes((salt.Length() / 2) - 1)
            For iCtr = 0 To saltBytes.Length() - 1
                saltBytes(iCtr) = Convert.ToByte(salt.Substring(iCtr * 2, 2), 16)
            Next

            cipherBytes = Convert.FromBase64String(encodedText)

            State.KeyDerivation = New PasswordDeriveBytes(password, saltBytes)

            outputStream = New MemoryStream()
            State.TripleDes = TripleDES.Create()

            ' Key (16 bytes) and IV (8 bytes) come from one derivation in this order, so swapping
            ' the calls changes both.
            State.TripleDes.Key = State.KeyDerivation.GetBytes(16)
            State.TripleDes.IV = State.KeyDerivation.GetBytes(8)

            State.CipherStream = New CryptoStream(outputStream, State.TripleDes.CreateDecryptor(), CryptoStreamMode.Write)
            State.CipherStream.Write(cipherBytes, 0, cipherBytes.Length())
            ' Closing flushes the final block and strips padding, so it must precede ToArray.
            State.CipherStream.Close()

            plainBytes = outputStream.ToArray()

            ' Reads the bytes as UTF-16 little-endian, so the plaintext must have been encoded
            ' that way.
            DecryptBase64 = Encoding.Unicode.GetString(plainBytes)
        Catch ex As System.Exception
            DecryptBase64 = String.Empty
        End Try
    End Function

    ''' <summary>
    ''' Reverses the text, then lowers each character code by one: "abc" becomes "cba", then "ba`".
    ''' </summary>
    Public Shared Function ReverseAndShift(ByVal text As String) As String
        Dim result As String
        Dim iICtr As Integer
        Dim shifted As String = String.Empty

        For iICtr = 1 To text.Length()
            shifted += ChrW(AscW(Mid(StrReverse(text), iICtr, 1)) - 1)
        Next

        result = shifted

        ReverseAndShift = result
    End Function

End Class
