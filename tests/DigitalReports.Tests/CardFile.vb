' Test helper: a Gen1 driver card download file (Annex 1B), made of records of EF id (2 bytes), type (0 = data),
' length (2 bytes) and data. Blocks that a test does not fill are present and zero (empty records).
Imports System.IO
Imports System.Text

Friend Module CardFile

    Private Const EventsPerType As Integer = 6, FaultsPerType As Integer = 12, VehicleRecords As Integer = 84, PlaceRecords As Integer = 112
    Private Const ActivityBufferLength As Integer = 5544

    ''' <summary>A driver card holding one day; each change is (minute of the day, activity 0 rest, 1 availability, 2 work, 3 driving).</summary>
    Friend Function Build(cardNumber16 As String, surname As String, firstNames As String, day As Date, changes As (Minute As Integer, Activity As Integer)()) As Byte()
        Dim file As New MemoryStream
        Record(file, &H2, New Byte(24) {})                                   ' EF ICC
        Record(file, &H5, New Byte(7) {})                                    ' EF IC
        Record(file, &H501, Concat({1, 0, 0, EventsPerType, FaultsPerType}, Word(ActivityBufferLength), Word(VehicleRecords), {PlaceRecords}))
        Record(file, &H520, Concat({&HF}, Ascii(cardNumber16, 16), Name("DGT"), Time(day.AddYears(-1)), Time(day.AddYears(-1)), Time(day.AddYears(4)),
                                   Name(surname), Name(firstNames), {&H19, &H70, &H1, &H2}, Ascii("es", 2)))
        Record(file, &H521, Concat(Name("DGT"), {&HF}, Ascii("LIC0001", 16)))
        Record(file, &H50E, Time(day.AddDays(1)))
        Record(file, &H502, New Byte(6 * EventsPerType * 24 - 1) {})
        Record(file, &H503, New Byte(2 * FaultsPerType * 24 - 1) {})
        ' Activity buffer: oldest and newest day pointers (both the only record, at 0), then the daily record.
        Dim daily As Byte() = Concat(Word(0), Word(12 + 2 * changes.Length), Time(day.Date), {0, &H1}, Word(0))
        For Each c In changes
            daily = Concat(daily, Word((c.Activity << 11) Or c.Minute))
        Next
        Dim buffer(ActivityBufferLength - 1) As Byte
        daily.CopyTo(buffer, 0)
        Record(file, &H504, Concat(Word(0), Word(0), buffer))
        Record(file, &H505, New Byte(2 + VehicleRecords * 31 - 1) {})
        Record(file, &H506, New Byte(1 + PlaceRecords * 10 - 1) {})
        Record(file, &H507, New Byte(18) {})
        Record(file, &H508, New Byte(45) {})
        Record(file, &H522, New Byte(5 * 56 - 1) {})
        Return file.ToArray()
    End Function

    Private Sub Record(file As Stream, fid As Integer, data As Byte())
        file.Write(Concat(Word(fid), {0}, Word(data.Length), data), 0, data.Length + 5)
    End Sub

    Private Function Word(value As Integer) As Byte()
        Return {CByte(value >> 8 And &HFF), CByte(value And &HFF)}
    End Function

    ''' <summary>TimeReal: seconds since 1970-01-01 00:00 UTC, 4 bytes.</summary>
    Private Function Time(value As Date) As Byte()
        Dim s As Long = CLng((value - New Date(1970, 1, 1)).TotalSeconds)
        Return {CByte(s >> 24 And &HFF), CByte(s >> 16 And &HFF), CByte(s >> 8 And &HFF), CByte(s And &HFF)}
    End Function

    Private Function Ascii(text As String, length As Integer) As Byte()
        Return Encoding.ASCII.GetBytes(text.PadRight(length).Substring(0, length))
    End Function

    ''' <summary>Name: code page 1 (ISO 8859-1) and 35 characters.</summary>
    Private Function Name(text As String) As Byte()
        Return Concat({1}, Ascii(text, 35))
    End Function

    Private Function Concat(ParamArray parts As Byte()()) As Byte()
        Return parts.SelectMany(Function(p) p).ToArray()
    End Function

End Module
