' Test helper: an ISmartCardReader whose card is a function from command APDU to response APDU; it keeps
' every command it was given.
Friend Class ScriptedReader
    Implements ISmartCardReader

    ''' <summary>
    ''' Each command array is added as passed and in order, so tests can compare the exact bytes and
    ''' the number of commands.
    ''' </summary>
    Public ReadOnly Sent As New List(Of Byte())
    Private ReadOnly m_Card As Func(Of Byte(), Byte())

    Public Sub New(card As Func(Of Byte(), Byte()))
        m_Card = card
    End Sub

    Public Function TransmitAPDU(send As Byte(), expectedLength As Integer, ByRef received As Byte()) As Boolean Implements ISmartCardReader.TransmitAPDU
        Sent.Add(send)
        ' The reply comes only from the card function; expectedLength plays no part, so a short
        ' reply reaches APDU unchanged.
        received = m_Card(send)
        ' Transmit always reports success, so any failure a test sees comes from APDU checking the
        ' reply bytes.
        Return True
    End Function

    ''' <summary>
    ''' The reader is always connected, and Open and Connect always succeed, so APDU can be driven
    ''' without a physical reader.
    ''' </summary>
    Public ReadOnly Property CardConnected As Boolean Implements ISmartCardReader.CardConnected
        Get
            Return True
        End Get
    End Property

    Public ReadOnly Property CardReaders As IList(Of String) = {"scripted"} Implements ISmartCardReader.CardReaders
    Public ReadOnly Property LastErrorMessage As String = "" Implements ISmartCardReader.LastErrorMessage
    ''' <summary>
    ''' LastErrorCode is never assigned and stays 0.
    ''' </summary>
    Public ReadOnly Property LastErrorCode As Integer Implements ISmartCardReader.LastErrorCode

    Public Function Open(scope As CardScopes) As Boolean Implements ISmartCardReader.Open
        Return True
    End Function

    Public Function Connect(readerName As String) As Boolean Implements ISmartCardReader.Connect
        Return True
    End Function

    Public Sub Disconnect() Implements ISmartCardReader.Disconnect
    End Sub

    Public Sub Close() Implements ISmartCardReader.Close
    End Sub

End Class
