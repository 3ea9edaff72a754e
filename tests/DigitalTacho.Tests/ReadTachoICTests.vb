Imports DigitalTacho.FileTGD
Imports DigitalTacho.FileTGD.Dictionary

''' <summary>A driver card in a reader read through ReadTachoIC: its identity, and the whole card into a download file.</summary>
Public Class ReadTachoICTests

    <Fact>
    Public Sub ReaderIDEGivesTheCardNumberAndName()
        ' Each command APDU goes to a virtual card built from the CardImage bytes, so the identity
        ' read back is the one DriverCardFile writes: card number E1234567890123 with index 01,
        ' and the holder's surname and first names joined with a space.
        Dim tacho As New ReadTachoIC(New CardReader(AddressOf New VirtualTachoCard.TachoCard(CardImage()).Answer))
        Assert.True(tacho.DoReaderIDE())
        Assert.Equal({CARD_NUMBER_14, "ES", "GARCÍA JUAN"}, {tacho.CardIde.CardNumber.Number14, tacho.CardIde.CardNumber.IssuingMemberState.Code2, tacho.CardIde.Name})
        ' LastDownload is read from EF 050E, which the image fills with DownloadTime.
        Assert.Equal(DownloadTime, tacho.CardIde.LastDownload)
        Assert.Equal(eEquipmentType.CardTacho, tacho.CardIde.EquipmentType)
    End Sub

    ' The file is named by the convention, read back by content with the card's activities, copied to the professional
    ' folder; the card keeps the download date; the progress count is the bytes received.
    <Fact>
    Public Sub ReadAllWritesTheDownloadFile()
        Dim image As Byte() = CardImage()
        ' The original image lands in a fresh temporary folder. That folder also takes the new
        ' download, and its "pro" subfolder takes the copy for the professional path.
        Dim original As String = WriteTemp("card.ddd", image)
        Dim folder As String = IO.Path.GetDirectoryName(original)
        Dim professional As String = IO.Directory.CreateDirectory(IO.Path.Combine(folder, "pro")).FullName
        Dim tacho As New ReadTachoIC(New CardReader(AddressOf New VirtualTachoCard.TachoCard(image).Answer))
        Dim received As Integer = 0
        AddHandler tacho.OnReceiveBytes, Sub(n) received += n
        ' dInit gives the date and time in the expected name (20240306_0915). Converted to UTC, it
        ' is also the written file's creation date and the card's new last-download date.
        Dim dInit As New Date(2024, 3, 6, 9, 15, 0)

        Assert.True(tacho.DoReadAll(eEquipmentType.CardTacho, folder, professional, True, IFileInfo.eFormats.Spanish, dInit, False))
        Assert.Equal(IO.Path.Combine(folder, "C_E123456789012301_JG_20240306_0915.TGD"), tacho.FileName)
        Assert.True(IO.File.Exists(IO.Path.Combine(professional, IO.Path.GetFileName(tacho.FileName))))
        ' The sizes reported through OnReceiveBytes add up to TotalBytesToRead, so the whole card
        ' is counted once.
        Assert.Equal(tacho.TotalBytesToRead(eEquipmentType.CardTacho), received)

        Dim written As IFileInfo = Factory.CreateNewInstance(tacho.FileName)
        Assert.Equal(CARD_NUMBER_14, written.ContentDC.Identification.FullCardNumber.CardNumber.Number14)
        Assert.True(written.ContentDC.ExistAllBlocks)
        ' Activities are compared as "time type" strings, so the original and the written file are
        ' checked for the same sequence in the same order.
        Dim activities As Func(Of IFileInfo, IEnumerable(Of String)) = Function(f) f.ContentDC.getActivitiesComplete().Select(Function(a) a.TimeActivity & " " & a.Type.ToString)
        Assert.NotEmpty(activities(written))
        Assert.Equal(activities(Factory.CreateNewInstance(original)), activities(written))
        Assert.Equal(dInit.ToUniversalTime(), written.CreationDate)
        ' Reading the identity again after DoReadAll shows that the download date was written back
        ' to the card.
        Assert.True(tacho.DoReaderIDE())
        Assert.Equal(dInit.ToUniversalTime(), tacho.CardIde.LastDownload)
    End Sub

    <Fact>
    Public Sub CardWithoutTachographApplicationGivesFalse()
        ' Every APDU gets status word 6A82, so the first command fails. LastMessageCode holds that
        ' status word as the integer &H6A82.
        Dim tacho As New ReadTachoIC(New CardReader(Function(apdu) New Byte() {&H6A, &H82}))
        Assert.False(tacho.DoReaderIDE())
        Assert.Equal(&H6A82, tacho.LastMessageCode)
        Assert.Contains("File not found", tacho.LastMessageStr)
    End Sub

End Class
