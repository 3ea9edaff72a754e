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
            Dim reader As New WinSmartCardReader
            Try
                Dim connected As Boolean = False
                For i As Integer = 1 To 40
                    connected = reader.Open(CardScopes.User) AndAlso reader.Connect(reader.CardReaders(0))
                    If connected Then Exit For
                    Threading.Thread.Sleep(250)
                Next
                Assert.True(connected, "no card in the first reader: " & reader.LastErrorMessage)

                Dim apdu As New APDU(reader)
                Dim cmd As New APDU.APDUCommand With {.INS = &HA4, .P1 = 4, .P2 = &HC, .bSendData = True, .LenDataIO = 6, .vDataIO = {&HFF, &H54, &H41, &H43, &H48, &H4F}}
                Assert.True(apdu.SendData(cmd), apdu.LastErrorMessage)
                cmd = New APDU.APDUCommand With {.INS = &HA4, .P1 = 2, .P2 = &HC, .bSendData = True, .LenDataIO = 2, .vDataIO = {5, &H20}}
                Assert.True(apdu.SendData(cmd), apdu.LastErrorMessage)
                cmd = New APDU.APDUCommand With {.INS = &HB0, .LenDataIO = 143}
                Assert.True(apdu.SendData(cmd), apdu.LastErrorMessage)
                Assert.Equal("12345678901234", Text.Encoding.ASCII.GetString(cmd.vDataIO, 1, 14))
            Finally
                reader.Close()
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
