Imports Ixtavex.SmartCardAdapter

''' <summary>A driver card for the card-reading tests: its download image and a reader that holds it.</summary>
Friend Module TestCard

    Private ReadOnly Day As New Date(2024, 3, 4)

    ''' <summary>A Gen1 driver card download whose EFs have the sizes its application identification gives (12 events and
    ''' 24 faults a type, 13776 bytes of activities, 84 vehicles, 112 places), with one day of activities in one vehicle.</summary>
    Friend Function CardImage() As Byte()
        Return DriverCardFile("GARCÍA", "JUAN",
            DriverActivityData(13776, 0, DailyRecord(Day, 120, Change(2, 7, 0), Change(3, 7, 30), Change(0, 11, 30))).Concat(Record(&H504, 1, New Byte(127) {})).ToArray(),
            SignedRecord(&H505, {CByte(0), CByte(0)}.Concat(VehicleRecord(1000, 1120, Day.AddHours(7), Day.AddHours(12), "1234ABC")).Concat(New Byte(83 * 31 - 1) {}).ToArray()),
            SignedRecord(&H502, New Byte(6 * 12 * 24 - 1) {}), SignedRecord(&H503, New Byte(2 * 24 * 24 - 1) {}), SignedRecord(&H506, New Byte(1120) {}),
            SignedRecord(&H507, New Byte(18) {}), SignedRecord(&H508, New Byte(45) {}), SignedRecord(&H522, New Byte(279) {}))
    End Function

    ''' <summary>A reader holding one card that answers each command APDU through the function given.</summary>
    Friend Class CardReader
        Implements ISmartCardReader

        Private ReadOnly m_Answer As Func(Of Byte(), Byte())
        Private m_Connected As Boolean

        Public Sub New(ByVal answer As Func(Of Byte(), Byte()))
            m_Answer = answer
        End Sub

        Public ReadOnly Property CardReaders As IList(Of String) Implements ISmartCardReader.CardReaders
            Get
                Return {"Test reader 0"}
            End Get
        End Property

        Public ReadOnly Property CardConnected As Boolean Implements ISmartCardReader.CardConnected
            Get
                Return m_Connected
            End Get
        End Property

        Public ReadOnly Property LastErrorMessage As String Implements ISmartCardReader.LastErrorMessage
            Get
                Return "0"
            End Get
        End Property

        Public ReadOnly Property LastErrorCode As Integer Implements ISmartCardReader.LastErrorCode
            Get
                Return 0
            End Get
        End Property

        Public Function Open(ByVal scope As CardScopes) As Boolean Implements ISmartCardReader.Open
            Return True
        End Function

        Public Sub Close() Implements ISmartCardReader.Close
            m_Connected = False
        End Sub

        Public Function Connect(ByVal readerName As String) As Boolean Implements ISmartCardReader.Connect
            m_Connected = True
            Return True
        End Function

        Public Sub Disconnect() Implements ISmartCardReader.Disconnect
            m_Connected = False
        End Sub

        Public Function TransmitAPDU(ByVal send As Byte(), ByVal expectedLength As Integer, ByRef received As Byte()) As Boolean Implements ISmartCardReader.TransmitAPDU
            received = m_Answer(send)
            Return True
        End Function

    End Class

End Module
