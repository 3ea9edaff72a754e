''' <summary>
''' The EFs of a Gen1 driver card download that hold its activities, vehicles, places and events, as the public
''' tachograph regulation lays them out, to append to DriverCardFile.
''' </summary>
Partial Module TachoFiles

    Private Function UInt(ByVal value As Long, ByVal length As Integer) As Byte()
        Return Enumerable.Range(0, length).Select(Function(i) CByte(value >> (8 * (length - 1 - i)) And &HFF)).ToArray()
    End Function

    ''' <summary>ActivityChangeInfo 'scpaattttttttttt': driver slot, single, card inserted unless said, activity 0 to 3, minute
    ''' of the day; with the card not inserted, known says the activity was entered by hand.</summary>
    Public Function Change(ByVal activity As Integer, ByVal hour As Integer, ByVal minute As Integer, Optional ByVal notInserted As Boolean = False, Optional ByVal known As Boolean = False) As Integer
        Return If(known, &H4000, 0) Or If(notInserted, &H2000, 0) Or activity << 11 Or (hour * 60 + minute)
    End Function

    ''' <summary>A CardActivityDailyRecord (its previous record length left 0): length, day, presence counter, distance, changes.</summary>
    Public Function DailyRecord(ByVal day As Date, ByVal distance As Integer, ByVal ParamArray changes As Integer()) As Byte()
        Return UInt(0, 2).Concat(UInt(12 + 2 * changes.Length, 2)).Concat(TimeReal(day)).Concat({CByte(0), CByte(1)}) _
            .Concat(UInt(distance, 2)).Concat(changes.SelectMany(Function(c) UInt(c, 2))).ToArray()
    End Function

    ''' <summary>EF Driver_Activity_Data: the daily records laid one after another into a cyclic buffer of _size bytes from
    ''' _oldest on, wrapping at its end, each with the length of the one before it; the pointers to the oldest and newest.</summary>
    Public Function DriverActivityData(ByVal size As Integer, ByVal oldest As Integer, ByVal ParamArray records As Byte()()) As Byte()
        Dim buffer(size - 1) As Byte
        Dim pos As Integer = oldest, newest As Integer = oldest, previous As Integer = 0
        For Each r As Byte() In records
            UInt(previous, 2).CopyTo(r, 0)
            For i As Integer = 0 To r.Length - 1
                buffer((pos + i) Mod size) = r(i)
            Next
            newest = pos
            previous = r.Length
            pos = (pos + r.Length) Mod size
        Next
        Return Record(&H504, 0, UInt(oldest, 2).Concat(UInt(newest, 2)).Concat(buffer).ToArray())
    End Function

    ''' <summary>EF Vehicles_Used from CardVehicleRecords (and one unused record).</summary>
    Public Function VehiclesUsed(ByVal ParamArray records As Byte()()) As Byte()
        Return Record(&H505, 0, UInt(records.Length - 1, 2).Concat(records.SelectMany(Function(r) r)).Concat(New Byte(30) {}).ToArray())
    End Function

    ''' <summary>A CardVehicleRecord: odometer at first and at last use, first and last use, registration (Spain), block counter.</summary>
    Public Function VehicleRecord(ByVal kmBegin As Integer, ByVal kmEnd As Integer, ByVal firstUse As Date, ByVal lastUse As Date, ByVal plate As String) As Byte()
        Return UInt(kmBegin, 3).Concat(UInt(kmEnd, 3)).Concat(TimeReal(firstUse)).Concat(TimeReal(lastUse)).Concat({CByte(&HF)}) _
            .Concat(Name(plate, 14)).Concat(UInt(1, 2)).ToArray()
    End Function

    ''' <summary>EF Places from PlaceRecords (and one unused record).</summary>
    Public Function Places(ByVal ParamArray records As Byte()()) As Byte()
        Return Record(&H506, 0, {CByte(records.Length - 1)}.Concat(records.SelectMany(Function(r) r)).Concat(New Byte(9) {}).ToArray())
    End Function

    ''' <summary>A PlaceRecord: entry time, entry type (0 begin, 1 end), country, region, odometer.</summary>
    Public Function PlaceRecord(ByVal time As Date, ByVal type As Byte, ByVal nation As Byte, ByVal region As Byte, ByVal km As Integer) As Byte()
        Return TimeReal(time).Concat({type, nation, region}).Concat(UInt(km, 3)).ToArray()
    End Function

    ''' <summary>A CardEventRecord or CardFaultRecord: type, begin, end, vehicle registration (Spain).</summary>
    Public Function EventRecord(ByVal type As Byte, ByVal begin As Date, ByVal [end] As Date, ByVal plate As String) As Byte()
        Return {type}.Concat(TimeReal(begin)).Concat(TimeReal([end])).Concat({CByte(&HF)}).Concat(Name(plate, 14)).ToArray()
    End Function

End Module
