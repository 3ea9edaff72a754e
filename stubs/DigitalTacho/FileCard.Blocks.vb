' Stand-in for the maker's DigitalTacho library (not to be had): the Gen1 driver card EFs of activities,
' vehicles used, places, events, faults and specific conditions, read as Annex 1B of the public tachograph
' regulation lays them out.
Imports DigitalTacho.FileTGD.Dictionary

Namespace DigitalTacho.FileTGD

    Partial Public Class FileCard

        ''' <summary>A CardActivityDailyRecord: its day, the distance of the day and the activity changes in order.</summary>
        Friend Class CardDay
            Public Day As Date
            Public Distance As Integer
            Public Changes As New List(Of ActivityComplete)
        End Class

        ''' <summary>
        ''' EF Driver_Activity_Data: the pointers to the oldest and to the newest daily record, then the cyclic buffer.
        ''' Each record (previous record length, record length, date, presence counter, day distance, then 2-byte
        ''' ActivityChangeInfo entries) is read from the oldest on, wrapping at the end of the buffer. An activity lasts
        ''' until the next change, the last one of a day until midnight or until the download.
        ''' </summary>
        Friend Function ReadCardDays() As List(Of CardDay)
            Dim days As New List(Of CardDay)
            Dim data As Byte() = Nothing
            If Not Blocks.TryGetValue(EF_DRIVER_ACTIVITY_DATA, data) OrElse data.Length < 16 Then Return days
            Dim size As Integer = data.Length - 4
            Dim pos As Integer = UInt16At(data, 0) Mod size, newest As Integer = UInt16At(data, 2)
            For count As Integer = 0 To size \ 12
                Dim record(11) As Byte
                For i As Integer = 0 To 11
                    record(i) = data(4 + (pos + i) Mod size)
                Next
                Dim length As Integer = UInt16At(record, 2)
                If length < 12 OrElse length > size Then Exit For
                ReDim Preserve record(length - 1)
                For i As Integer = 12 To length - 1
                    record(i) = data(4 + (pos + i) Mod size)
                Next
                Dim day As New CardDay With {.Day = TimeRealAt(record, 4), .Distance = UInt16At(record, 10)}
                Dim changes As New List(Of Integer)
                For i As Integer = 12 To length - 2 Step 2
                    changes.Add(UInt16At(record, i))
                Next
                For i As Integer = 0 To changes.Count - 1
                    Dim start As Date = day.Day.AddMinutes(changes(i) And &H7FF)
                    Dim finish As Date = If(i + 1 < changes.Count, day.Day.AddMinutes(changes(i + 1) And &H7FF), day.Day.AddDays(1))
                    If CreationDate > start AndAlso CreationDate < finish Then finish = CreationDate
                    Dim minutes As Integer = Math.Max(0, CInt(Math.Floor((finish - start).TotalMinutes)))
                    Dim change As ActivityComplete = FileVU.ActivityOf(day.Day, changes(i), minutes)
                    change.Minutes = minutes
                    If Not change.CardInserted Then
                        ' With the card not inserted the driving status bit tells whether the activity is known (entered by hand).
                        change.NomRegimConduccio = If(change.DrivingMode = 1, "Known", "Unknown")
                        If change.DrivingMode = 0 Then change.Type = eActivitatInfo.Unknown : change.Activitat = "Unknown"
                    End If
                    day.Changes.Add(change)
                Next
                days.Add(day)
                If pos = newest Then Exit For
                pos = (pos + length) Mod size
            Next
            Return days
        End Function

        ''' <summary>The records of _size bytes of an EF after its first _skip bytes (a pointer to the newest record).</summary>
        Private Iterator Function BlockRecords(ByVal _ef As Integer, ByVal _skip As Integer, ByVal _size As Integer) As IEnumerable(Of Byte())
            Dim data As Byte() = Nothing
            If Not Blocks.TryGetValue(_ef, data) Then Return
            For offset As Integer = _skip To data.Length - _size Step _size
                Yield data.Skip(offset).Take(_size).ToArray()
            Next
        End Function

        ''' <summary>EF Vehicles_Used: CardVehicleRecords (odometer at first and at last use, first and last use, registration,
        ''' VU data block counter) in order of first use; unused records left out.</summary>
        Public Function GetVehiclesUsed() As List(Of CardVehicleRecord)
            Return BlockRecords(EF_VEHICLES_USED, 2, 31).Select(Function(r) New CardVehicleRecord With {.BeginKm = UInt24At(r, 0),
                .EndKm = UInt24At(r, 3), .BeginTime = TimeRealAt(r, 6), .EndTime = TimeRealAt(r, 10),
                .VehicleRegistration = FileVU.VehicleRegistrationAt(r, 14)}).Where(Function(v) v.BeginTime > Date.MinValue).OrderBy(Function(v) v.BeginTime).ToList()
        End Function

        ''' <summary>EF Places: PlaceRecords (entry time, entry type, country, region, odometer) in time order; unused left out.</summary>
        Public Function GetPlaces() As List(Of PlaceRecord)
            Return BlockRecords(EF_PLACES, 1, 10).Select(Function(r) New PlaceRecord With {.Time = TimeRealAt(r, 0),
                .TypeDailyWorkPeriod = CType(r(4), eTypeDailyWorkPeriod), .Nation = Country.FromNumeric(r(5)), .Region = New Region(r(6)),
                .Kms = UInt24At(r, 7)}).Where(Function(p) p.Time > Date.MinValue).OrderBy(Function(p) p.Time).ToList()
        End Function

        ''' <summary>EF Events_Data and EF Faults_Data: CardEventRecords and CardFaultRecords (type, begin, end, vehicle)
        ''' of every type, in order of their begin; unused records left out.</summary>
        Public Function GetEvents() As List(Of EventFaultRecord)
            Return BlockRecords(EF_EVENTS_DATA, 0, 24).Concat(BlockRecords(EF_FAULTS_DATA, 0, 24)).Select(Function(r) New EventFaultRecord With {
                .Type = r(0), .BeginTime = TimeRealAt(r, 1), .EndTime = TimeRealAt(r, 5), .Vehicle = FileVU.VehicleRegistrationAt(r, 9)}) _
                .Where(Function(e) e.BeginTime > Date.MinValue).OrderBy(Function(e) e.BeginTime).ToList()
        End Function

        ''' <summary>
        ''' EF Specific_Conditions: records of entry time and type. A begin (1 out of scope, 3 ferry or train crossing) lasts
        ''' until the next end of its kind (2, 4); Gen1 records no end of a crossing, which then has no length.
        ''' </summary>
        Public ReadOnly Property SpecificConditionsPeriods As List(Of SpecificConditionPeriod)
            Get
                Dim entries = BlockRecords(EF_SPECIFIC_CONDITIONS, 0, 5).Select(Function(r) New SpecificConditionPeriod With {
                    .BeginDateWithSeconds = TimeRealAt(r, 0), .EndDateWithSeconds = TimeRealAt(r, 0), .Type = r(4)}) _
                    .Where(Function(e) e.BeginDateWithSeconds > Date.MinValue).OrderBy(Function(e) e.BeginDateWithSeconds).ToList()
                Dim periods As New List(Of SpecificConditionPeriod)
                For Each begin In entries.Where(Function(e) e.Type = 1 OrElse e.Type = 3)
                    Dim ending = entries.FirstOrDefault(Function(e) e.Type = begin.Type + 1 AndAlso e.BeginDateWithSeconds >= begin.BeginDateWithSeconds)
                    If ending IsNot Nothing Then begin.EndDateWithSeconds = ending.BeginDateWithSeconds
                    periods.Add(begin)
                Next
                Return periods
            End Get
        End Property

    End Class

End Namespace
