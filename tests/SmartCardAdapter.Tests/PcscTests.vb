Imports System.IO
Imports Ixtavex.SmartCardAdapter.Models

' Through pcscd: these need pcscd running with the vsmartcard-vpcd readers (see the README); the card is
' the virtual card of stubs/VirtualTachoCard, started here on a card file the test writes.
Public Class PcscTests

    Private Const NO_SMARTCARD As Integer = &H8010000C

    <Fact>
    Public Sub ReaderWithoutCardFailsWithPcscCode()
        Dim reader As New WinSmartCardReader
        Assert.True(reader.Open(CardScopes.System))
        ' The second vpcd slot never has a card here.
        Assert.False(reader.Connect("Virtual PCD 00 01"))
        Assert.Equal(NO_SMARTCARD, reader.LastErrorCode)
        Assert.False(reader.CardConnected)
        reader.Close()
        Assert.Empty(reader.CardReaders)
    End Sub

    <Fact>
    Public Sub VirtualCardIsReadThroughPcscd()
        Dim cardFile As String = Path.GetTempFileName()
        File.WriteAllBytes(cardFile, CardImage("12345678901234"))
        Dim start As New ProcessStartInfo("mono", """" & GetType(VirtualTachoCard.TachoCard).Assembly.Location & """ """ & cardFile & """") With {.UseShellExecute = False}
        Using card As Process = Process.Start(start)
            Try
                ' Polls as FrmMain does: a new reader and ReadTachoIC each time, until pcscd sees the card.
                Dim tacho As DigitalTacho.FileTGD.ReadTachoIC = Nothing
                Dim found As Boolean = False
                For i As Integer = 1 To 40
                    tacho = New DigitalTacho.FileTGD.ReadTachoIC(New WinSmartCardReader)
                    found = tacho.DoReaderIDE()
                    If found Then Exit For
                    Threading.Thread.Sleep(250)
                Next
                Assert.True(found, tacho.LastMessageStr)
                Assert.Equal("12345678901234", tacho.CardIde.CardNumber.Number14)
            Finally
                card.Kill()
                File.Delete(cardFile)
            End Try
        End Using
    End Sub

    ' A Gen1 driver card download file: EF ICC, IC, Application_Identification, Identification and
    ' Card_Download, each EF of DF Tachograph followed by a 128-byte signature record.
    Private Shared Function CardImage(number14 As String) As Byte()
        Dim image As New List(Of Byte)
        Dim identification(142) As Byte
        identification(0) = &H11
        Text.Encoding.ASCII.GetBytes(number14 & "00").CopyTo(identification, 1)
        AddEf(image, &H2, New Byte(24) {})
        AddEf(image, &H5, New Byte(7) {})
        AddEf(image, &H501, {1, 0, 0, 12, 24, 5, 4, 0, 84, 112})
        AddEf(image, &H520, identification)
        AddEf(image, &H50E, New Byte(3) {})
        Return image.ToArray()
    End Function

    Private Shared Sub AddEf(image As List(Of Byte), fid As Integer, data As Byte())
        For Each record As Byte() In If(fid < &H500, {data}, {data, New Byte(127) {}})
            image.AddRange({CByte(fid >> 8), CByte(fid And &HFF), CByte(If(record Is data, 0, 1)), CByte(record.Length >> 8), CByte(record.Length And &HFF)})
            image.AddRange(record)
        Next
    End Sub

End Class
