Imports DigitalTacho.FileTGD
Imports DigitalTacho.FileTGD.Dictionary

''' <summary>The download files as the program opens, names, renames and shows them.</summary>
Public Class FileFormatTests

    ' Utilities.CreateMailRegister, FrmImportFiles and Cache open a file by its content, whatever its name.
    <Fact>
    Public Sub DriverCardFileIsReadByContent()
        ' The .bin name matches no naming convention, so the equipment type and card data can only
        ' come from the content.
        Dim path As String = WriteTemp("download.bin", DriverCardFile("GARCÍA LÓPEZ", "JUAN"))
        Dim info As IFileInfo = Factory.CreateNewInstance(path, False)
        Assert.Equal(eEquipmentType.XOF_DC, info.EquipmentType)
        Assert.Equal(DownloadTime, info.CreationDate)
        With info.ContentDC.Identification
            Assert.Equal(CARD_NUMBER_14, .FullCardNumber.CardNumber.Number14)
            Assert.Equal("E", .FullCardNumber.CardNumber.IssuingMemberState.AlphaCode)
            Assert.Equal("GARCÍA LÓPEZ JUAN", .Holder.LargeName)
            Assert.Equal(New Date(1975, 3, 21), .Holder.BirthDate)
        End With
        Assert.Equal("ES", info.ContentDC.DrivingLicenseInfo.IssuingAuthorityNation.Code2)
        Assert.False(info.ContentDC.HasMajorErrors)
        Assert.False(info.ContentDC.ExistAllBlocks)
    End Sub

    <Fact>
    Public Sub VehicleUnitFileGivesPlateNationAndVin()
        ' The nation byte &H11 reads back as FR; the plate and VIN come from the same header.
        Dim info As IFileInfo = Factory.CreateNewInstance(WriteTemp("download.bin", VehicleUnitFile(&H11, "AB-123-CD", "VF1ABCDEFGH123456")))
        Assert.Equal(eEquipmentType.VEHICLE_VU, info.EquipmentType)
        With info.ContentVU.vuResumHeader
            Assert.Equal("AB-123-CD", .VehicleRegistration.Matricula)
            Assert.Equal("FR", .VehicleRegistration.Nation.Code2)
            Assert.Equal("VF1ABCDEFGH123456", .VehicleIdentificationNumber)
        End With
        Assert.Equal(DownloadTime, info.CreationDate)
    End Sub

    <Fact>
    Public Sub FileOfNeitherKindThrows()
        ' The name parses as a card download but the content is text, so reading the file throws.
        Assert.ThrowsAny(Of Exception)(Sub() Factory.CreateNewInstance(WriteTemp("C_1000000026092000_F _20061003_1026.TGD", Text.Encoding.ASCII.GetBytes("not a download"))))
    End Sub

    ' FrmFormatFiles copies a file under the name of another convention; Cache keys drivers by the name's card
    ' number, which must be the content's; FrmFormatFiles reads an unknown file under a Builder name and takes
    ' FileNameOfOriginalFormat.
    <Fact>
    Public Sub NamesOfEachConventionReadBack()
        Dim card As IFileInfo = Factory.CreateNewInstance(WriteTemp("x.bin", DriverCardFile("GARCÍA", "JUAN")))
        Dim vu As IFileInfo = Factory.CreateNewInstance(WriteTemp("y.bin", VehicleUnitFile(&HF, "1234_ABC", "VF1ABCDEFGH123456")))
        Dim minute As New Date(2024, 3, 5, 10, 26, 0)
        ' Each name the card's content produces reads back its type, its card number and its
        ' minute, 10:26 on 5 March 2024, and passes IsValidFileName. A card file written under
        ' that name reports it as its original name.
        For Each name As String In {card.FileNameOfSpainFormat(), card.FileNameOfFranceFormat(), card.FileNameOfRestOfEuropeFormat()}
            Assert.Equal(eEquipmentType.DriverCard, Tools.GetEquipmentTypeFromFile(name))
            Assert.Equal(CARD_NUMBER_14, Tools.GetCardNumberFromFileName(name))
            Assert.Equal(minute, Tools.GetCreationDateFromFile(name))
            Assert.True(Factory.IsValidFileName(name, String.Empty))
            Assert.Equal(name, Factory.CreateNewInstance(WriteTemp(name, DriverCardFile("GARCÍA", "JUAN"))).FileNameOfOriginalFormat)
        Next
        For Each name As String In {vu.FileNameOfSpainFormat(), vu.FileNameOfFranceFormat(), vu.FileNameOfRestOfEuropeFormat()}
            Assert.Equal(eEquipmentType.Vehicle, Tools.GetEquipmentTypeFromFile(name))
            ' The plate written as 1234_ABC reads back from every name as 1234-ABC.
            Assert.Equal("1234-ABC", Tools.GetMatriculaFromFileName(name))
            Assert.Equal(minute, Tools.GetCreationDateFromFile(name))
        Next
        Assert.Equal("C_E123456789012301_JG_20240305_1026.TGD", card.FileNameOfSpainFormat())
        ' This name's card field holds 16 characters, and the number read back is its first 14.
        Assert.Equal("10000000260920", Tools.GetCardNumberFromFileName("C_1000000026092000_F _20061003_1026.TGD"))
        ' CreateVU builds a France-format name from the literal fields "C", "VRN" and "VIN". A
        ' vehicle file written under that name reports as its original name the France name its
        ' content gives, not the built name.
        Dim dummy As String = Builder.CreateVU(IFileInfo.eFormats.Tachograph_France, "C", "VRN", "VIN", minute)
        Assert.Equal(vu.FileNameOfFranceFormat(), Factory.CreateNewInstance(WriteTemp(dummy, VehicleUnitFile(&HF, "1234_ABC", "VF1ABCDEFGH123456"))).FileNameOfOriginalFormat)
        ' Month 13 in the date field makes an otherwise valid Spain-format card name invalid.
        Assert.False(Factory.IsValidFileName("C_E123456789012301_JG_20241305_1026.TGD", String.Empty))
    End Sub

    ' Utilities.DoInformeHTML restyles the page by its style keys and writes it.
    <Fact>
    Public Sub PageHtmlHoldsTheIdentificationTable()
        ' GetTempFileName creates the file DoWriteHTML writes to. The text is HTML-decoded so that
        ' the accented name and the card number compare as plain strings.
        Dim html As String = IO.Path.GetTempFileName()
        ViewFileAnalisis.GetPageHTML(Ixtavex.Common.Idioma.eLanguage.English, WriteTemp("x.bin", DriverCardFile("GARCÍA", "JUAN"))).DoWriteHTML(html)
        Dim text As String = Net.WebUtility.HtmlDecode(IO.File.ReadAllText(html))
        Assert.Contains("class=""identification_table""", text)
        Assert.Contains("GARCÍA JUAN", text)
        Assert.Contains(CARD_NUMBER_14, text)
    End Sub

End Class
