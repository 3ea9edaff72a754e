' Written for this build: 001 (Config.vb, FrmConfig.vb, WebComm.vb, LicenseTag4.vb) calls this class and no file defined it.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Keyed, reversible encryption of the settings blob and the stored passwords (AES-256-CBC; the key is the
''' SHA-256 of the key text, a random IV goes in front of the cipher text), plus base 36 and the session id.
''' </summary>
Public NotInheritable Class Encryption
    Private Const Digits As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ"
    Private Shared ReadOnly m_SessionID As String = Guid.NewGuid().ToString("N")

    Private Sub New()
    End Sub

#Region " Text "
    ''' <summary>Encrypts the text into Base64 text; Nothing or "" gives "".</summary>
    Public Shared Function Base64_Encrypt(ByVal key As String, ByVal text As String) As String
        If String.IsNullOrEmpty(text) Then Return String.Empty
        Return Convert.ToBase64String(EncryptBytes(key, Encoding.UTF8.GetBytes(text)))
    End Function

    ''' <summary>The inverse of Base64_Encrypt; "" when the text is empty, not Base64 or not from this key.</summary>
    Public Shared Function Base64_Decrypt(ByVal key As String, ByVal text As String) As String
        If String.IsNullOrEmpty(text) Then Return String.Empty
        Try
            Return DecryptText(key, Convert.FromBase64String(text))
        Catch ex As FormatException
            Return String.Empty
        End Try
    End Function
#End Region

#Region " Settings blob "
    ''' <summary>
    ''' The text held in the blob. Nothing, empty, the {0,0,0} marker (shorter than any cipher text) or a
    ''' blob that does not decrypt with this key give "".
    ''' </summary>
    Public Shared Function ArrayReadText(ByVal key As String, ByVal data As Byte()) As String
        Return DecryptText(key, data)
    End Function

    ''' <summary>Replaces the blob with the encrypted text; False if that fails.</summary>
    Public Shared Function ArrayWriteText(ByVal key As String, ByRef data As Byte(), ByVal text As String) As Boolean
        Try
            data = EncryptBytes(key, Encoding.UTF8.GetBytes(If(text, String.Empty)))
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
#End Region

#Region " Others "
    ''' <summary>Base 36 (0-9, A-Z, either case) to a number; another character throws.</summary>
    Public Shared Function ConvertNumberFromChr36(ByVal value As String) As Long
        Dim result As Long = 0
        For Each c As Char In value.ToUpperInvariant()
            Dim digit As Integer = Digits.IndexOf(c)
            If digit < 0 Then Throw New ArgumentException("Not a base 36 number: " & value, "value")
            result = result * 36 + digit
        Next
        Return result
    End Function

    ''' <summary>The session id the SOAP header carries: one per run of the program.</summary>
    Public Shared Function GetMagicWord1() As String
        Return m_SessionID
    End Function
#End Region

#Region " AES "
    Private Shared Function CreateAes(ByVal key As String) As Aes
        Dim result As Aes = Aes.Create()
        Using sha As SHA256 = SHA256.Create()
            result.Key = sha.ComputeHash(Encoding.UTF8.GetBytes(If(key, String.Empty)))
        End Using
        result.Mode = CipherMode.CBC
        result.Padding = PaddingMode.PKCS7
        Return result
    End Function

    Private Shared Function EncryptBytes(ByVal key As String, ByVal plain As Byte()) As Byte()
        Using aesAlg As Aes = CreateAes(key)
            aesAlg.GenerateIV()
            Using output As New MemoryStream()
                output.Write(aesAlg.IV, 0, aesAlg.IV.Length)
                Using encryptor As ICryptoTransform = aesAlg.CreateEncryptor()
                    Dim cipher As Byte() = encryptor.TransformFinalBlock(plain, 0, plain.Length)
                    output.Write(cipher, 0, cipher.Length)
                End Using
                Return output.ToArray()
            End Using
        End Using
    End Function

    Private Shared Function DecryptText(ByVal key As String, ByVal data As Byte()) As String
        ' IV (16 bytes) plus at least one cipher block of 16.
        If data Is Nothing OrElse data.Length < 32 OrElse data.Length Mod 16 <> 0 Then Return String.Empty
        Try
            Using aesAlg As Aes = CreateAes(key)
                Dim iv(15) As Byte
                Array.Copy(data, iv, 16)
                aesAlg.IV = iv
                Using decryptor As ICryptoTransform = aesAlg.CreateDecryptor()
                    Return Encoding.UTF8.GetString(decryptor.TransformFinalBlock(data, 16, data.Length - 16))
                End Using
            End Using
        Catch ex As CryptographicException
            Return String.Empty
        End Try
    End Function
#End Region
End Class
