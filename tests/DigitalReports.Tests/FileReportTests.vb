Imports DevExpress.XtraReports.UI
Imports DigitalRules
Imports DigitalTacho.FileTGD
Imports DigitalReports

''' <summary>001's summary window: a download file through FactoryFileReport, each report run into its preview.</summary>
Public Class FileReportTests

    ''' <summary>
    ''' Day1 is Saturday 2 March 2024 and Day2 Monday 4 March, so 3 March lies between them with no
    ''' daily record. The analysis prints that Sunday as 24:00 of rest. Spain is the country passed
    ''' to every driver and vehicle report below.
    ''' </summary>
    Private Shared ReadOnly Day1 As New Date(2024, 3, 2), Day2 As New Date(2024, 3, 4)
    Private Shared ReadOnly Spain As Country = Country.GetCountry("ES")

    ''' <summary>2 March: work from 08:00, driving 08:30-14:30 (six hours without a break), break, work, rest by hand;
    ''' 4 March: driving 06:00-10:00, work, driving 10:30-15:00, rest. Vehicle 1234ABC; a card insertion while driving.</summary>
    Friend Shared Function DriverFile() As String
        ' Change takes the hour and minute at which each activity of the summary begins. On 2
        ' March driving runs 08:30 to 14:30, which is 360 minutes, printed 06:00 against the 04:30
        ' limit. Work from 08:00 to 08:30 and from 15:30 to 16:05 adds 30 + 35 = 65 minutes,
        ' printed 01:05.
        Dim activities As Byte() = DriverActivityData(200, 0,
            DailyRecord(Day1, 350, Change(0, 0, 0, True), Change(2, 8, 0), Change(3, 8, 30), Change(0, 14, 30), Change(2, 15, 30), Change(0, 16, 5, True, True)),
            DailyRecord(Day2, 350, Change(0, 0, 0, True, True), Change(3, 6, 0), Change(2, 10, 0), Change(3, 10, 30), Change(0, 15, 0), Change(0, 17, 0, True, True)))
        ' Day1.AddMinutes(475) is 07:55 and 965 is 16:05; Day2's 355 and 1025 are 05:55 and 17:05.
        ' The second record starts at the odometer reading where the first ends, 100350, which the
        ' contents report prints beside 05:55 on 4 March.
        Dim vehicles As Byte() = VehiclesUsed(VehicleRecord(100000, 100350, Day1.AddMinutes(475), Day1.AddMinutes(965), "1234ABC"),
            VehicleRecord(100350, 100700, Day2.AddMinutes(355), Day2.AddMinutes(1025), "1234ABC"))
        ' Both places fall on 2 March, at the vehicle record's 07:55 and 16:05, with its start and
        ' end odometer readings. The contents report lists the first as a card insertion begin at
        ' 100,000.
        Dim placeRecords As Byte() = Places(PlaceRecord(Day1.AddMinutes(475), 0, &HF, 5, 100000), PlaceRecord(Day1.AddMinutes(965), 1, &HF, 5, 100350))
        ' The event of type 5 falls at 10:00 on 4 March, inside that day's driving, and prints as
        ' a card insertion while driving.
        Dim events As Byte() = Record(&H502, 0, EventRecord(5, Day2.AddHours(10), Day2.AddHours(10), "1234ABC").Concat(New Byte(23) {}).ToArray())
        Return WriteTemp("card.ddd", DriverCardFile("GARCÍA", "JUAN", activities, vehicles, placeRecords, events))
    End Function

    ''' <summary>
    ''' The report is built from the path DriverFile returns. The last argument is the acceleration,
    ''' and the error test shows that 0 is refused for a vehicle unit file.
    ''' </summary>
    Private Shared Function Driver() As IFileReport
        Return FactoryFileReport.getFileReport(DriverFile(), Dictionary.eEquipmentType.Conductor, True, True, 1)
    End Function

    Private Shared Function Vehicle() As IFileReport
        ' The vehicle unit header is followed by the blocks VehicleUnitBlocks builds; the error
        ' test reads the same header without them.
        Dim path As String = WriteTemp("vu.ddd", VehicleUnitFile(&HF, "1234ABC", "VF1ABCDEFGH123456").Concat(VehicleUnitBlocks(2, 3, 4, 5)).ToArray())
        Return FactoryFileReport.getFileReport(path, Dictionary.eEquipmentType.Vehiculo, True, True, 1)
    End Function

    ' Header, working days, month calendar, daily detail (activities, session, event), periods and infractions; as 001 asks
    ' it, with the day without a record filled as rest.
    <Fact>
    Public Sub DriverAnalysis()
        ' Shown returns the text of the preview the call opens, with the cells of a row joined by
        ' tabs.
        Dim text As String = Preview.Shown(Sub() Driver().RunReportAnalysis(eBaremoSancionador.RD560, Color.Red, Color.Green, Color.Yellow, Color.Blue, True, False, True, Spain, Date.MinValue))
        For Each value As String In {CARD_NUMBER_14, "GARCÍA JUAN", "March 2024", "Saturday, 03/02/2024" & vbTab & "06:00" & vbTab & "01:05",
                                     "Sunday, 03/03/2024" & vbTab & "00:00" & vbTab & "00:00" & vbTab & "00:00" & vbTab & "24:00",
                                     "08:30" & vbTab & "06:00" & vbTab & "Actividad conduccion", "1234ABC" & vbTab & "07:55" & vbTab & "16:05", "Card insertion while driving",
                                     "03/02/2024 08:30" & vbTab & "03/02/2024 14:30" & vbTab & "06:00" & vbTab & "04:30" & vbTab & "1. Conducción ininterrumpida",
                                     "Conducción ininterrumpida superior a 4h30: 06:00 (04:30)"}
            Assert.Contains(value, text)
        Next
    End Sub

    ' The daily detail draws each day's disc; the last day printed, 4 March, drives at 08:00 and rests at 20:00.
    <Fact>
    Public Sub DriverAnalysisDrawsTheDisc()
        ' getReportAnalysis returns the report without a preview. CreateDocument builds it here so
        ' that the daily detail subreport and its disc picture can be read from the controls.
        Dim report As XtraReport = Driver().getReportAnalysis(eBaremoSancionador.RD560, True, False, False, Spain, Date.MinValue)
        report.CreateDocument()
        Dim daily As XtraReport = AllControls(report).OfType(Of XRSubreport).Single(Function(s) s.Name = "subDetalleDiario").ReportSource
        Dim disc As Bitmap = AllControls(daily).OfType(Of XRPictureBox).Single(Function(p) p.Name = "imgDisc").Image
        ' 00:00 at the top of the 380-pixel disc, clockwise, in the middle of the activity ring.
        Dim at = Function(hour As Double) disc.GetPixel(CInt(190 + 125 * Math.Sin(hour * Math.PI / 12)), CInt(190 - 125 * Math.Cos(hour * Math.PI / 12)))
        ' On 4 March driving runs 06:00-10:00, so 07:00 and 09:00 must be the same colour; by the
        ' formula above, hour 7 maps to pixel (311, 222). 20:00 falls in the rest after 17:00, so
        ' it must differ from the driving at 08:00.
        Assert.Equal(at(7), at(9))
        Assert.NotEqual(at(8), at(20))
    End Sub

    ''' <summary>
    ''' Walks every band depth first, yielding each control before its children. The Func is
    ''' declared as Nothing first so that the lambda can call itself.
    ''' </summary>
    Private Shared Function AllControls(ByVal report As XtraReport) As IEnumerable(Of XRControl)
        Dim below As Func(Of XRControl, IEnumerable(Of XRControl)) = Nothing
        below = Function(c) c.Controls.Cast(Of XRControl).SelectMany(Function(k) {k}.Concat(below(k)))
        Return report.Bands.Cast(Of Band).SelectMany(below)
    End Function

    <Fact>
    Public Sub DriverContents()
        ' AddressOf evaluates Driver() when the delegate is created, so the file is written and
        ' read before Shown starts its timer.
        Dim text As String = Preview.Shown(AddressOf Driver().RunReportContents)
        For Each value As String In {"GARCÍA, JUAN", "03/02/2024 08:30" & vbTab & "Driving", "E 1234ABC" & vbTab & "03/04/2024 05:55" & vbTab & "100,350",
                                     "03/02/2024 07:55" & vbTab & "100,000" & vbTab & "Card insertion begin", "Card insertion while driving"}
            Assert.Contains(value, text)
        Next
    End Sub

    <Fact>
    Public Sub DriverInfractions()
        ' On 4 March, driving 06:00-10:00 (240 minutes), 30 minutes of work and driving
        ' 10:30-15:00 (270 minutes) make one period with no break: 240 + 270 = 510 minutes,
        ' printed 08:30h against 04:30h.
        Dim text As String = Preview.Shown(Sub() Driver().RunReportInfractions(eBaremoSancionador.RD560, True, False, Spain, Date.MinValue))
        Assert.Contains(CARD_NUMBER_14, text)
        Assert.Contains("03/04/2024 06:00" & vbTab & "03/04/2024 15:00" & vbTab & "Conducción ininterrumpida superior a 4h30" & vbTab & "04:30h" & vbTab & "08:30h", text)
    End Sub

    ' Card insertions, over-speeding and places of the vehicle unit's day.
    <Fact>
    Public Sub VehicleAnalysis()
        Dim text As String = Preview.Shown(Sub() Vehicle().RunReportAnalysis(eBaremoSancionador.RD560, True, False, False, Spain, Date.MinValue))
        For Each value As String In {"VF1ABCDEFGH123456", "GARCÍA JUAN" & vbTab & "04/03/24 08:00" & vbTab & "123,500", "Over speeding" & vbTab & "04/03/24 10:00" & vbTab & "04/03/24 10:02" & vbTab & "00:03" & vbTab & "95"}
            Assert.Contains(value, text)
        Next
    End Sub

    <Fact>
    Public Sub VehicleContents()
        Dim text As String = Preview.Shown(AddressOf Vehicle().RunReportContents)
        For Each value As String In {"E 1234ABC", "03/04/2024 08:30:00" & vbTab & "Inserted" & vbTab & "Driving", "03/04/2024 10:00" & vbTab & "03/04/2024 10:02" & vbTab & "00:03" & vbTab & "95", "TALLER"}
            Assert.Contains(value, text)
        Next
    End Sub

    <Fact>
    Public Sub VehicleDetailedSpeed()
        Dim text As String = Preview.Shown(AddressOf Vehicle().RunReportcontentsDetailedSpeed)
        Assert.Contains("04/03/24 09:00" & vbTab & "60" & vbTab & "61", text)
        Assert.Contains("118" & vbTab & "119", text)
    End Sub

    ' A file that cannot be read, or that holds no download under a download's name, gives the error report with the
    ' reader's message, whichever report is asked; so does a vehicle unit file asked with no acceleration.
    <Fact>
    Public Sub UnreadableFileGivesTheErrorReport()
        ' A path that does not exist still yields a report object. The error shows only when a
        ' report is run, and its text carries the path.
        Dim report As IFileReport = FactoryFileReport.getFileReport("/nonexistent/card.ddd", Dictionary.eEquipmentType.Conductor, True, True, 1)
        Dim text As String = Preview.Shown(Sub() report.RunReportAnalysis(eBaremoSancionador.RD560, True, False, False, Spain, Date.MinValue))
        Assert.Contains("/nonexistent/card.ddd", text)
        ' The name follows the Spain card convention but the content is plain text, so the
        ' reader's message replaces the infractions report.
        report = FactoryFileReport.getFileReport(WriteTemp("C_E123456789012301_JG_20240305_1026.TGD", System.Text.Encoding.ASCII.GetBytes("not a download")), Dictionary.eEquipmentType.Conductor, True, True, 1)
        Assert.Contains("not a driver card download", Preview.Shown(Sub() report.RunReportInfractions(eBaremoSancionador.RD560, True, False, Spain, Date.MinValue)))
        Dim vu As String = WriteTemp("vu.ddd", VehicleUnitFile(&HF, "1234ABC", "VF1ABCDEFGH123456"))
        ' The same header without VehicleUnitBlocks, asked with an acceleration of 0, gives the
        ' acceleration message on the contents report.
        report = FactoryFileReport.getFileReport(vu, Dictionary.eEquipmentType.Vehiculo, True, True, 0)
        Assert.Contains("Acceleracion no admitida", Preview.Shown(AddressOf report.RunReportContents))
    End Sub

End Class
