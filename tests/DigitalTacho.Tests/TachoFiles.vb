''' <summary>
''' Download files made as the public tachograph regulation lays them out, for the tests. A Gen1 driver card
''' download is a list of records: EF id (2 bytes), type (0 data, 1 signature), length (2 bytes), data. A Gen1
''' vehicle unit download is a list of TREP blocks, 76 then 01 (overview) ... 05.
''' </summary>
Public Module TachoFiles

    Public Const CARD_NUMBER_14 As String = "E1234567890123"
    Public ReadOnly DownloadTime As New Date(2024, 3, 5, 10, 26, 40)

    Public Function Record(ByVal fid As Integer, ByVal type As Byte, ByVal data As Byte()) As Byte()
        Return {CByte(fid >> 8), CByte(fid And &HFF), type, CByte(data.Length >> 8), CByte(data.Length And &HFF)}.Concat(data).ToArray()
    End Function

    ''' <summary>The EF's data record followed by its (dummy, unverified) 128-byte signature record.</summary>
    Public Function SignedRecord(ByVal fid As Integer, ByVal data As Byte()) As Byte()
        Return Record(fid, 0, data).Concat(Record(fid, 1, New Byte(127) {})).ToArray()
    End Function

    Public Function TimeReal(ByVal d As Date) As Byte()
        Dim s As Long = CLng((d - New Date(1970, 1, 1)).TotalSeconds)
        Return {CByte(s >> 24 And &HFF), CByte(s >> 16 And &HFF), CByte(s >> 8 And &HFF), CByte(s And &HFF)}
    End Function

    ''' <summary>IA5String padded with spaces to the length.</summary>
    Public Function Ia5(ByVal value As String, ByVal length As Integer) As Byte()
        Return Text.Encoding.ASCII.GetBytes(value.PadRight(length))
    End Function

    ''' <summary>Name: code page 1 (ISO 8859-1), then the text padded to length - 1.</summary>
    Public Function Name(ByVal value As String, ByVal length As Integer) As Byte()
        Return {CByte(1)}.Concat(Text.Encoding.GetEncoding(28591).GetBytes(value.PadRight(length - 1))).ToArray()
    End Function

    ''' <summary>A Gen1 driver card download: ICC, IC, certificates, application identification, identification,
    ''' card download, driving licence; extra records (e.g. activities) are appended as given.</summary>
    Public Function DriverCardFile(ByVal surname As String, ByVal firstNames As String, ByVal ParamArray extra As Byte()()) As Byte()
        Dim identification As Byte() = {CByte(&HF)}.Concat(Ia5(CARD_NUMBER_14 & "01", 16)).Concat(Name("DGT MADRID", 36)) _
            .Concat(TimeReal(New Date(2020, 1, 10))).Concat(TimeReal(New Date(2020, 1, 10))).Concat(TimeReal(New Date(2025, 1, 9))) _
            .Concat(Name(surname, 36)).Concat(Name(firstNames, 36)).Concat({CByte(&H19), CByte(&H75), CByte(&H3), CByte(&H21)}) _
            .Concat(Ia5("es", 2)).ToArray()
        Dim applicationId As Byte() = {1, 0, 2, 12, 24, &H35, &HD0, 0, 84, 112}
        Dim licence As Byte() = Name("DGT", 36).Concat({CByte(&HF)}).Concat(Ia5("12345678Z", 16)).ToArray()
        Dim parts As New List(Of Byte())({Record(&H2, 0, New Byte(24) {}), Record(&H5, 0, New Byte(7) {}),
            Record(&HC100, 0, New Byte(193) {}), Record(&HC108, 0, New Byte(193) {}),
            SignedRecord(&H501, applicationId), SignedRecord(&H520, identification),
            SignedRecord(&H50E, TimeReal(DownloadTime)), SignedRecord(&H521, licence)})
        parts.AddRange(extra)
        Return parts.SelectMany(Function(p) p).ToArray()
    End Function

    ''' <summary>A Gen1 vehicle unit download holding the overview block (76 01) only.</summary>
    Public Function VehicleUnitFile(ByVal nation As Byte, ByVal plate As String, ByVal vin As String) As Byte()
        Return {CByte(&H76), CByte(&H1)}.Concat(New Byte(387) {}).Concat(Ia5(vin, 17)).Concat({nation}).Concat(Name(plate, 14)) _
            .Concat(TimeReal(DownloadTime)).Concat(New Byte(7) {}).Concat({CByte(0)}).Concat(New Byte(57) {}) _
            .Concat({CByte(0), CByte(0)}).Concat(New Byte(127) {}).ToArray()
    End Function

    ''' <summary>
    ''' Gen1 vehicle unit blocks to follow the overview, each with a dummy signature; only the TREPs given are made.
    ''' 76 02, the day before the download: the card goes in at 08:00 (123500 km) and out at 17:00 (123900 km);
    ''' driver break from 00:00 (no card), work from 08:00, driving from 08:30; co-driver availability from 08:00;
    ''' a begin place in Spain. 76 03: one over-speeding event from 10:00, 95 / 91 km/h. 76 04: the minute from
    ''' 09:00, second s at 60 + s km/h. 76 05: one calibration, authorised speed 90 km/h.
    ''' </summary>
    Public Function VehicleUnitBlocks(ByVal ParamArray treps As Integer()) As Byte()
        Dim day As Date = DownloadTime.Date.AddDays(-1)
        Dim card As Byte() = {CByte(1), CByte(&HF)}.Concat(Ia5(CARD_NUMBER_14 & "01", 16)).ToArray()
        Dim km As Func(Of Integer, Byte()) = Function(k) {CByte(k >> 16), CByte(k >> 8 And &HFF), CByte(k And &HFF)}
        ' ActivityChangeInfo 'scpaattttttttttt': the top five bits (slot, crew, no card, activity), then the minute.
        Dim change As Func(Of Integer, Integer, Byte()) = Function(scpaa, minute) {CByte(scpaa << 3 Or minute >> 8), CByte(minute And &HFF)}
        Dim activities As Byte() = TimeReal(day).Concat(km(123000)).Concat({CByte(0), CByte(1)}).Concat(Name("GARCÍA", 36)) _
            .Concat(Name("JUAN", 36)).Concat(card).Concat(New Byte(3) {}).Concat(TimeReal(day.AddHours(8))).Concat(km(123500)) _
            .Concat({CByte(0)}).Concat(TimeReal(day.AddHours(17))).Concat(km(123900)).Concat(New Byte(19) {}) _
            .Concat({CByte(0), CByte(4)}).Concat(change(4, 0)).Concat(change(2, 480)).Concat(change(17, 480)).Concat(change(3, 510)) _
            .Concat({CByte(1)}).Concat(card).Concat(TimeReal(day.AddHours(8))).Concat({CByte(0), CByte(&HF), CByte(0)}).Concat(km(123500)) _
            .Concat({CByte(0), CByte(0)}).ToArray()
        Dim events As Byte() = {CByte(0), CByte(0)}.Concat(New Byte(8) {}).Concat({CByte(1), CByte(7), CByte(1)}) _
            .Concat(TimeReal(day.AddHours(10))).Concat(TimeReal(day.AddHours(10).AddMinutes(2))).Concat({CByte(95), CByte(91)}) _
            .Concat(card).Concat({CByte(1), CByte(0)}).ToArray()
        Dim speeds As Byte() = {CByte(0), CByte(1)}.Concat(TimeReal(day.AddHours(9))).Concat(Enumerable.Range(60, 60).Select(Function(v) CByte(v))).ToArray()
        Dim technical As Byte() = Name("MAKER", 36).Concat(New Byte(99) {}).Concat({CByte(1), CByte(3)}).Concat(Name("TALLER", 36)) _
            .Concat(New Byte(110) {}).Concat({CByte(90)}).Concat(New Byte(17) {}).ToArray()
        Dim blocks As Byte()() = {activities, events, speeds, technical}
        Return treps.SelectMany(Function(t) {CByte(&H76), CByte(t)}.Concat(blocks(t - 2)).Concat(New Byte(127) {})).ToArray()
    End Function

    ''' <summary>Writes the bytes to a new file of that name in a fresh temporary folder and gives its path.</summary>
    Public Function WriteTemp(ByVal fileName As String, ByVal bytes As Byte()) As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Dim path As String = IO.Path.Combine(folder, fileName)
        IO.File.WriteAllBytes(path, bytes)
        Return path
    End Function

End Module
