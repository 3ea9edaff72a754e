Imports DigitalTacho.FileTGD

''' <summary>A vehicle unit download's blocks, as HandlerFicheroVehiculo puts them into the vehicle reports.</summary>
Public Class VehicleUnitTests

    ''' <summary>
    ''' This is the day that VehicleUnitBlocks uses for its activities, its over-speeding event and
    ''' its detailed speeds: the day before DownloadTime.
    ''' </summary>
    Private Shared ReadOnly Day As Date = DownloadTime.Date.AddDays(-1)

    ''' <summary>
    ''' The overview block comes first, then the TREPs given (2 to 5) in that order, each followed
    ''' by a 128-byte dummy signature.
    ''' </summary>
    Private Shared Function VUBytes(ByVal ParamArray treps As Integer()) As Byte()
        Return VehicleUnitFile(&HF, "1234ABC", "VF1ABCDEFGH123456").Concat(VehicleUnitBlocks(treps)).ToArray()
    End Function

    <Fact>
    Public Sub EachBlockGivesItsRecords()
        ' With all four blocks after the overview, ExistAllBlocks and IsFileValid are both
        ' expected to hold.
        Dim vu As New FileVU(WriteTemp("vu.ddd", VUBytes(2, 3, 4, 5)))
        Assert.True(vu.ExistAllBlocks)
        Assert.True(vu.IsFileValid())
        With vu.getCardIWs.Single
            Assert.Equal("GARCÍA JUAN", .HolderCompleteName)
            Assert.Equal(CARD_NUMBER_14, .FullCardNumber.CardNumber.Number14)
            Assert.Equal(Day.AddHours(8), .CardInsertionTime)
            ' TotalKms is the odometer at withdrawal minus the odometer at insertion: 123900 -
            ' 123500 = 400.
            Assert.Equal(400, .TotalKms)
        End With
        ' Each activity lasts until the next change in its own slot.
        Assert.Equal({"00:00 0 0 08:00 Not inserted", "08:00 0 2 00:30 Inserted", "08:00 1 1 16:00 Inserted", "08:30 0 3 15:30 Inserted"},
                     vu.getActivities.Select(Function(a) String.Format("{0:HH:mm} {1} {2} {3} {4}", a.TimeActivity, a.CardSlotNumber, CInt(a.Type), a.Duration, a.EstatTarjeta)))
        Assert.Equal("GARCÍA JUAN", vu.getDiesConduits.Single.HolderCompleteName)
        With vu.getOverSpeeds.Single
            Assert.Equal(Day.AddHours(10), .BeginTime)
            Assert.Equal(95, .MaxSpeedValue)
            Assert.Equal(91, .AverageSpeedValue)
        End With
        With vu.getDetailedSpeedData.Single
            Assert.Equal(Day.AddHours(9), .BeginTime)
            ' The speed for second s is 60 + s km/h, so second 0 gives 60 and second 59 gives 119.
            Assert.Equal(60, .Speed_00)
            Assert.Equal(119, .Speed_59)
        End With
        Assert.Equal(90, vu.getCalibrations.Single.authorisedSpeed)
    End Sub

    ' The contents report shows ExistAllBlocks as a Yes/No label and lists Errors.
    <Fact>
    Public Sub MissingOrCutBlockIsReported()
        ' Leaving out 76 04 makes ExistAllBlocks false, yet the 76 05 block that follows the gap
        ' is still read.
        Dim vu As New FileVU(WriteTemp("vu.ddd", VUBytes(2, 3, 5)))
        Assert.False(vu.ExistAllBlocks)
        Assert.Equal(90, vu.getCalibrations.Single.authorisedSpeed)
        Dim bytes As Byte() = VUBytes(2, 3)
        ' Dropping the last byte cuts the signature of the trailing 76 03 block. The error names
        ' that block, and the card record from 76 02 before it still loads.
        Dim cut As New FileVU(WriteTemp("vu.ddd", bytes.Take(bytes.Length - 1).ToArray()))
        Assert.False(cut.IsFileValid())
        Assert.Contains("76 03", cut.Errors.Single.Message)
        Assert.Single(cut.getCardIWs)
    End Sub

End Class
