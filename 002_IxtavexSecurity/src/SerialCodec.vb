' Written for this build: HardwareID.vb builds its 20-character ID with these and no file defined them.
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' The pieces of the hardware ID, all in upper-case base 36 (0-9, A-Z). Lengths as HardwareID needs them:
''' Scramble gives 3 characters, Shuffle 6, so 3 (key) + 3 + 3 + 3 + 6 = 18, then a 2-character Checksum.
''' </summary>
Friend NotInheritable Class SerialCodec
    Private Const Digits As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ"
    ' Shuffle takes 6 of the 7 characters of the machine half, in this order.
    Private Shared ReadOnly m_ShuffleOrder As Integer() = {3, 0, 5, 1, 6, 2}

    Private Sub New()
    End Sub

    ''' <summary>Keyed transform of one reading; an empty (failed) reading stays empty.</summary>
    Friend Shared Function Encode(ByVal value As String, ByVal key As String) As String
        If String.IsNullOrEmpty(value) Then Return String.Empty
        Return Digest(key & ChrW(0) & value, 16)
    End Function

    ''' <summary>Upper case; every character outside 0-9 and A-Z becomes "0". The length is kept.</summary>
    Friend Shared Function Normalize(ByVal value As String) As String
        Dim result As New StringBuilder(value.Length)
        For Each c As Char In value.ToUpperInvariant()
            result.Append(If(Digits.IndexOf(c) >= 0, c, "0"c))
        Next
        Return result.ToString()
    End Function

    ''' <summary>Any text to 3 characters.</summary>
    Friend Shared Function Scramble(ByVal value As String) As String
        Return Digest(value, 3)
    End Function

    ''' <summary>Reorders the 7 characters of the machine half and keeps 6 of them.</summary>
    Friend Shared Function Shuffle(ByVal value As String) As String
        Dim result As New StringBuilder(m_ShuffleOrder.Length)
        For Each index As Integer In m_ShuffleOrder
            result.Append(If(index < value.Length, value(index), "0"c))
        Next
        Return result.ToString()
    End Function

    ''' <summary>2 characters: the position-weighted sum of the character codes, modulo 36 * 36.</summary>
    Friend Shared Function Checksum(ByVal value As String) As String
        Dim sum As Integer = 0
        For i As Integer = 0 To value.Length - 1
            sum = (sum + AscW(value(i)) * (i + 1)) Mod 1296
        Next
        Return String.Concat(Digits(sum \ 36), Digits(sum Mod 36))
    End Function

    Private Shared Function Digest(ByVal value As String, ByVal length As Integer) As String
        Dim hash As Byte()
        Using sha As SHA256 = SHA256.Create()
            hash = sha.ComputeHash(Encoding.UTF8.GetBytes(value))
        End Using
        Dim result As New StringBuilder(length)
        For i As Integer = 0 To length - 1
            result.Append(Digits(hash(i) Mod 36))
        Next
        Return result.ToString()
    End Function
End Class
