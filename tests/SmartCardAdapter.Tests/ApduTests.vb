''' <summary>
''' Drives APDU.SendData against ScriptedReader cards that answer with fixed bytes, and checks both
''' the command bytes sent and the result. A read longer than the buffer size given to the APDU
''' constructor is split into several READ BINARY commands. A status other than 90 00, or a reply
''' shorter than asked for, makes SendData return false with LastErrorCode set. A write goes out as
''' one command of header, length and data.
''' </summary>
Public Class ApduTests

    Private Shared Function Reply(data As Byte(), sw1 As Byte, sw2 As Byte) As Byte()
        Return data.Concat({sw1, sw2}).ToArray()
    End Function

    ' A card that answers READ BINARY with Le bytes counting up from the offset in P1/P2.
    Private Shared Function CountingCard(cmd As Byte()) As Byte()
        ' P1 is the high byte and P2 the low byte of the offset; cmd(4) is Le, the number of bytes
        ' asked for.
        Dim offset As Integer = cmd(2) * 256 + cmd(3)
        Return Reply(Enumerable.Range(offset, cmd(4)).Select(Function(i) CByte(i And &HFF)).ToArray(), &H90, 0)
    End Function

    <Fact>
    Public Sub ReadLongerThanBufferIsSplitWithOffsetsInP1P2()
        Dim reader As New ScriptedReader(AddressOf CountingCard)
        Dim apdu As New APDU(reader, 128)
        Dim cmd As New APDU.APDUCommand With {.CLA = 0, .INS = &HB0, .P1 = 0, .P2 = 0, .LenDataIO = 300}

        Assert.True(apdu.SendData(cmd))

        ' With a 128-byte buffer, 300 bytes take chunks of 128, 128 and 44 (0x2C), at offsets 0,
        ' 0x80 and 0x100.
        Assert.Equal({"00B0000080", "00B0008080", "00B001002C"}, reader.Sent.Select(Function(s) BitConverter.ToString(s).Replace("-", "")))
        ' Each byte equals its offset mod 256, so a chunk placed out of order would fail this
        ' check.
        Assert.Equal(Enumerable.Range(0, 300).Select(Function(i) CByte(i And &HFF)), cmd.vDataIO)
        Assert.Equal(APDU.ErrorCodes.SUCCESS, apdu.LastErrorCode)
    End Sub

    <Fact>
    Public Sub BadStatusOrShortReplyFails()
        Dim apdu As New APDU(New ScriptedReader(Function(c) Reply({}, &H6A, &H82)))
        Dim selectEf As New APDU.APDUCommand With {.CLA = 0, .INS = &HA4, .P1 = 2, .P2 = &HC, .bSendData = True, .LenDataIO = 2, .vDataIO = {5, &H20}}
        Assert.False(apdu.SendData(selectEf))
        Assert.Equal(APDU.ErrorCodes.ErrorAPDU, apdu.LastErrorCode)
        ' 6A 82 is the ISO 7816 status for file not found.
        Assert.Contains("File not found", apdu.LastErrorMessage)

        ' 90 00 with fewer data bytes than asked for.
        apdu = New APDU(New ScriptedReader(Function(c) Reply({1, 2}, &H90, 0)))
        ' CLA, P1 and P2 stay 0; only the length asked for matters here.
        Dim read As New APDU.APDUCommand With {.INS = &HB0, .LenDataIO = 4}
        Assert.False(apdu.SendData(read))
        Assert.Equal(APDU.ErrorCodes.ReceptionIncorrectLength, apdu.LastErrorCode)
    End Sub

    <Fact>
    Public Sub WriteSendsHeaderLengthAndData()
        Dim reader As New ScriptedReader(Function(c) Reply({}, &H90, 0))
        Dim cmd As New APDU.APDUCommand With {.CLA = 0, .INS = &HD6, .P1 = 0, .P2 = 0, .bSendData = True, .LenDataIO = 4, .vDataIO = {&H5E, &H10, &H20, &H30}}

        Assert.True(New APDU(reader).SendData(cmd))

        ' Case 3 layout: CLA, INS, P1, P2, Lc = 4, then the four data bytes, with no Le.
        Assert.Equal(New Byte() {0, &HD6, 0, 0, 4, &H5E, &H10, &H20, &H30}, reader.Sent.Single())
    End Sub

End Class
