Public Class ManagerTests
    ' WebComm sends text as hex and reads the server's hex answers back.
    <Fact>
    Public Sub TextRoundTripsThroughHexAsWebCommUsesIt()
        Dim hex As String = ConvHex.Manager.ConvertirTextHexadecimal("AB")
        Assert.Equal("41-42-", hex)
        Assert.Equal("AB", ConvHex.Manager.TornarHexAText(hex))
        Assert.Equal("", ConvHex.Manager.TornarHexAText(""))
    End Sub
End Class
