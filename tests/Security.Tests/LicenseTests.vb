Public Class LicenseTests
    ' Config and FrmLicense build a License from the stored hardware ID and the number typed or fetched.
    ' Only refusals are tested: no valid number exists in code, tests or data.
    <Theory>
    <InlineData("")>
    <InlineData("A01-X")>
    <InlineData("A01XB2C3D4E5F6G7H8J-")>
    <InlineData("A01XB2C3D4E5F6G7H8J9")>
    Public Sub NumberNotIssuedForThisHardwareIsRefused(ByVal number As String)
        Dim lic As New License(HardwareID.GetComputerID("DTL"), number)
        Assert.False(lic.IsValidate)
        Assert.Equal("", lic.LicenseNumber)
        Assert.Equal("", lic.LicenseNumberVisual)
        Assert.Equal("", lic.Tag)
        Assert.True(lic.IsExpiredToday(Date.Today))
    End Sub

    <Fact>
    Public Sub InvalidHardwareIdRefusesAnyNumber()
        Assert.False(New License("", "A01XB2C3D4E5F6G7H8J9").IsValidate)
        Assert.False(New License(Nothing, Nothing).IsValidate)
    End Sub
End Class
