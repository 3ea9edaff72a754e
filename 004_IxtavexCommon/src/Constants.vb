''' <summary>
''' Holds shared constants: -1 as an invalid id, byte flags 0 and 1 for no and yes, a year marker,
''' two read-only dates backed by private shared fields, CR+LF, and Comma, which returns Chr(34),
''' the double-quote character.
''' </summary>
Public Class Constants
    Public Const InvalidId As Integer = -1
    Public Const NO As Byte = 0
    Public Const YES As Byte = 1

    Public Const YearInfinite As Integer = 2100

    Private Shared m_DateNull As Date
    Public Shared ReadOnly Property DateNull() As Date
        Get
            Return m_DateNull
        End Get
    End Property

    Private Shared m_DateInfinite As Date
    Public Shared ReadOnly Property DateInfinite() As Date
        Get
            Return m_DateInfinite
        End Get
    End Property

    Public Shared ReadOnly Property CrLf() As String
        Get
            Return Chr(13) + Chr(10)
        End Get
    End Property

    Public Shared ReadOnly Property Comma() As String
        Get
            Return Chr(34)
        End Get
    End Property
End Class
