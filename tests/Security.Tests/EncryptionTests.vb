''' <summary>
''' Checks that Encryption turns text into something else and back again in two ways: the
''' Base64_Encrypt and Base64_Decrypt pair under a string key, and ArrayWriteText and ArrayReadText
''' over a byte array. Unusable input (null, an empty array, the three-zero array, or text that is
''' not Base64) reads back as an empty string. A two-character base-36 number converts to its
''' integer.
''' </summary>
Public Class EncryptionTests
    ' Config keeps the passwords as Base64_Encrypt text and the settings XML as the My.Settings.Info blob.
    <Fact>
    Public Sub PasswordsAndSettingsBlobGiveTheTextBack()
        Dim cipher As String = Encryption.Base64_Encrypt("gUaY!", "contraseña 1")
        Assert.NotEqual("contraseña 1", cipher)
        Assert.Equal("contraseña 1", Encryption.Base64_Decrypt("gUaY!", cipher))
        ' A wrong key must not give the plain text back; the test asks only that.
        Assert.NotEqual("contraseña 1", Encryption.Base64_Decrypt("PROVA", cipher))

        Dim blob As Byte() = New Byte() {0, 0, 0}
        Assert.True(Encryption.ArrayWriteText("9zuLU", blob, "<Config><Path>C:\TGD</Path></Config>"))
        Assert.Equal("<Config><Path>C:\TGD</Path></Config>", Encryption.ArrayReadText("9zuLU", blob))
    End Sub

    <Fact>
    Public Sub EmptyMarkedOrForeignDataReadsAsEmpty()
        Assert.Equal("", Encryption.ArrayReadText("9zuLU", Nothing))
        Assert.Equal("", Encryption.ArrayReadText("9zuLU", New Byte() {}))
        Assert.Equal("", Encryption.ArrayReadText("9zuLU", New Byte() {0, 0, 0}))
        Assert.Equal("", Encryption.Base64_Decrypt("gUaY!", "not base64!"))
    End Sub

    ' LicenseTag4 reads the card limit as 2 base-36 characters.
    <Fact>
    Public Sub CardLimitIsBase36()
        ' Z is 35, so ZZ is 35 × 36 + 35 = 1295, the largest value two characters can hold.
        Assert.Equal(1295, CInt(Encryption.ConvertNumberFromChr36("ZZ")))
    End Sub
End Class
