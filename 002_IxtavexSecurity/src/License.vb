' Written for this build: 001 (Config.vb, FrmLicense.vb, FrmConfig.vb, WebComm.vb) calls this class and no file defined it.
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' A licence number as the server issues it for one hardware ID: 20 characters of 0-9/A-Z, entered as 4 x 5.
''' Characters 1-4 are the tag (see 001's LicenseTag4), 5-8 the expiry date in base 36 (days since 1/1/2000),
''' 9-20 a check tied to the hardware ID and the first 8. A number that fails any part is refused: it then
''' has no number, tag or expiry date, and counts as expired.
''' </summary>
Public Class License
    Private Const Digits As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ"
    Private Shared ReadOnly m_FirstDay As New Date(2000, 1, 1)

    Private ReadOnly m_IsValidate As Boolean
    Private ReadOnly m_Number As String = String.Empty
    Private ReadOnly m_ExpireDate As Date = Date.MinValue

    Public Sub New(ByVal hardwareNumber As String, ByVal licenseNumber As String)
        Dim number As String = If(licenseNumber, String.Empty).Trim().ToUpperInvariant()
        If Not HardwareID.IsValidate(If(hardwareNumber, String.Empty)) OrElse number.Length <> 20 Then Exit Sub
        For Each c As Char In number
            If Digits.IndexOf(c) < 0 Then Exit Sub
        Next
        If String.CompareOrdinal(CheckPart(hardwareNumber, number.Substring(0, 8)), number.Substring(8, 12)) <> 0 Then Exit Sub

        m_IsValidate = True
        m_Number = number
        m_ExpireDate = m_FirstDay.AddDays(Encryption.ConvertNumberFromChr36(number.Substring(4, 4)))
    End Sub

    Public ReadOnly Property IsValidate() As Boolean
        Get
            Return m_IsValidate
        End Get
    End Property

    Public ReadOnly Property LicenseNumber() As String
        Get
            Return m_Number
        End Get
    End Property

    ''' <summary>Four groups of 5 joined by "-", or "" without a valid number.</summary>
    Public ReadOnly Property LicenseNumberVisual() As String
        Get
            If Not m_IsValidate Then Return String.Empty
            Return String.Join("-", m_Number.Substring(0, 5), m_Number.Substring(5, 5), m_Number.Substring(10, 5), m_Number.Substring(15, 5))
        End Get
    End Property

    Public ReadOnly Property Tag() As String
        Get
            If Not m_IsValidate Then Return String.Empty
            Return m_Number.Substring(0, 4)
        End Get
    End Property

    ''' <summary>The last day the licence is in force.</summary>
    Public ReadOnly Property ExpireDate() As Date
        Get
            Return m_ExpireDate
        End Get
    End Property

    Public Function IsExpiredToday(ByVal today As Date) As Boolean
        Return Not m_IsValidate OrElse today.Date > m_ExpireDate
    End Function

    ''' <summary>Days from today to the expiry date (negative once past).</summary>
    Public Function GetNearExpire(ByVal today As Date) As Integer
        Return CInt((m_ExpireDate - today.Date).TotalDays)
    End Function

    Private Shared Function CheckPart(ByVal hardwareNumber As String, ByVal head As String) As String
        Dim hash As Byte()
        Using sha As SHA256 = SHA256.Create()
            hash = sha.ComputeHash(Encoding.UTF8.GetBytes("License" & ChrW(0) & hardwareNumber & ChrW(0) & head))
        End Using
        Dim result As New StringBuilder(12)
        For i As Integer = 0 To 11
            result.Append(Digits(hash(i) Mod 36))
        Next
        Return result.ToString()
    End Function
End Class
