Imports DigitalTacho.FileTGD
Imports DigitalTacho.FileTGD.Dictionary
Imports Ixtavex.SmartCardAdapter

''' <summary>A driver card in a reader read through ReadTachoIC: its identity, and the whole card into a download file.</summary>
Public Class ReadTachoICTests

    Private Shared ReadOnly Day As New Date(2024, 3, 4)

    ''' <summary>A Gen1 driver card download whose EFs have the sizes its application identification gives (12 events and
    ''' 24 faults a type, 13776 bytes of activities, 84 vehicles, 112 places), with one day of activities in one vehicle.</summary>
    Friend Shared Function CardImage() As Byte()
        Return DriverCardFile("GARCÍA", "JUAN",
            DriverActivityData(13776, 0, DailyRecord(Day, 120, Change(2, 7, 0), Change(3, 7, 30), Change(0, 11, 30))).Concat(Record(&H504, 1, New Byte(127) {})).ToArray(),
            SignedRecord(&H505, {CByte(0), CByte(0)}.Concat(VehicleRecord(1000, 1120, Day.AddHours(7), Day.AddHours(12), "1234ABC")).Concat(New Byte(83 * 31 - 1) {}).ToArray()),
            SignedRecord(&H502, New Byte(6 * 12 * 24 - 1) {}), SignedRecord(&H503, New Byte(2 * 24 * 24 - 1) {}), SignedRecord(&H506, New Byte(1120) {}),
            SignedRecord(&H507, New Byte(18) {}), SignedRecord(&H508, New Byte(45) {}), SignedRecord(&H522, New Byte(279) {}))
    End Function

    <Fact>
    Public Sub ReaderIDEGivesTheCardNumberAndName()
        Dim tacho As New ReadTachoIC(New CardReader(AddressOf New VirtualTachoCard.TachoCard(CardImage()).Answer))
        Assert.True(tacho.DoReaderIDE())
        Assert.Equal({CARD_NUMBER_14, "ES", "GARCÍA JUAN"}, {tacho.CardIde.CardNumber.Number14, tacho.CardIde.CardNumber.IssuingMemberState.Code2, tacho.CardIde.Name})
        Assert.Equal(DownloadTime, tacho.CardIde.LastDownload)
        Assert.Equal(eEquipmentType.CardTacho, tacho.CardIde.EquipmentType)
    End Sub

    ' The file is named by the convention, read back by content with the card's activities, copied to the professional
    ' folder; the card keeps the download date; the progress count is the bytes received.
    <Fact>
    Public Sub ReadAllWritesTheDownloadFile()
        Dim image As Byte() = CardImage()
        Dim original As String = WriteTemp("card.ddd", image)
        Dim folder As String = IO.Path.GetDirectoryName(original)
        Dim professional As String = IO.Directory.CreateDirectory(IO.Path.Combine(folder, "pro")).FullName
        Dim tacho As New ReadTachoIC(New CardReader(AddressOf New VirtualTachoCard.TachoCard(image).Answer))
        Dim received As Integer = 0
        AddHandler tacho.OnReceiveBytes, Sub(n) received += n
        Dim dInit As New Date(2024, 3, 6, 9, 15, 0)

        Assert.True(tacho.DoReadAll(eEquipmentType.CardTacho, folder, professional, True, IFileInfo.eFormats.Spanish, dInit, False))
        Assert.Equal(IO.Path.Combine(folder, "C_E123456789012301_JG_20240306_0915.TGD"), tacho.FileName)
        Assert.True(IO.File.Exists(IO.Path.Combine(professional, IO.Path.GetFileName(tacho.FileName))))
        Assert.Equal(tacho.TotalBytesToRead(eEquipmentType.CardTacho), received)

        Dim written As IFileInfo = Factory.CreateNewInstance(tacho.FileName)
        Assert.Equal(CARD_NUMBER_14, written.ContentDC.Identification.FullCardNumber.CardNumber.Number14)
        Assert.True(written.ContentDC.ExistAllBlocks)
        Dim activities As Func(Of IFileInfo, IEnumerable(Of String)) = Function(f) f.ContentDC.getActivitiesComplete().Select(Function(a) a.TimeActivity & " " & a.Type.ToString)
        Assert.NotEmpty(activities(written))
        Assert.Equal(activities(Factory.CreateNewInstance(original)), activities(written))
        Assert.Equal(dInit.ToUniversalTime(), written.CreationDate)
        Assert.True(tacho.DoReaderIDE())
        Assert.Equal(dInit.ToUniversalTime(), tacho.CardIde.LastDownload)
    End Sub

    <Fact>
    Public Sub CardWithoutTachographApplicationGivesFalse()
        Dim tacho As New ReadTachoIC(New CardReader(Function(apdu) New Byte() {&H6A, &H82}))
        Assert.False(tacho.DoReaderIDE())
        Assert.Equal(&H6A82, tacho.LastMessageCode)
        Assert.Contains("File not found", tacho.LastMessageStr)
    End Sub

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

End Class
