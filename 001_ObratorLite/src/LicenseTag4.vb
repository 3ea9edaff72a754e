' Parses a four-character license tag into three values. The first character selects the customer
' type, characters two and three give the card limit through Encryption.ConvertNumberFromChr36,
' and the fourth character is kept as the module code.
Imports Ixtavex.Common
Imports Ixtavex.security
Friend Class LicenseTag4
    Private m_CustomerType As eCustomerType = eCustomerType.Undefined
    Private m_LimitCards As Integer = 0
    Private m_Modul As String

    Public Sub New(ByVal tag4 As String)
        ' A tag of any other length leaves the defaults in place: Undefined, a limit of 0 and
        ' Moduls as Nothing.
        If tag4.Length = 4 Then
            Dim _type As String = tag4.Substring(0, 1)
            If _type = "A" Then
                m_CustomerType = eCustomerType.Customer
            ElseIf _type = "T" Then
                m_CustomerType = eCustomerType.Taller
            ElseIf _type = "G" Then
                m_CustomerType = eCustomerType.Gestoria
            ElseIf _type = "P" Then
                m_CustomerType = eCustomerType.PuntDescarrega
            ElseIf _type = "D" Then
                m_CustomerType = eCustomerType.Distribuidor
            Else
                ' An unknown first letter still lets the limit and module be parsed.
                m_CustomerType = eCustomerType.Undefined
            End If
            ' CInt raises an exception if the converted value does not fit in an Integer.
            m_LimitCards = CInt(Ixtavex.Security.Encryption.ConvertNumberFromChr36(tag4.Substring(1, 2)))
            m_Modul = tag4.Substring(3, 1)
        End If
    End Sub
    Public ReadOnly Property CustomerType() As eCustomerType
        Get
            Return m_CustomerType
        End Get
    End Property
    Public ReadOnly Property LimitCards() As Integer
        Get
            Return m_LimitCards
        End Get
    End Property
    Public ReadOnly Property Moduls() As String
        Get
            Return m_Modul
        End Get
    End Property
End Class
