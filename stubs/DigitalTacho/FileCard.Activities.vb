' Stand-in for the maker's DigitalTacho library (not to be had): the views the reports build on a driver card's
' activities, vehicles used and places (read in FileCard.Blocks.vb).
Imports DigitalTacho.FileTGD.Dictionary

Namespace DigitalTacho.FileTGD

    Partial Public Class FileCard

        ''' <summary>Every activity change of the card, in time order.</summary>
        Public Function getActivitiesComplete() As List(Of ActivityComplete)
            Return ReadCardDays().SelectMany(Function(d) d.Changes).ToList()
        End Function

        ''' <summary>The card's activities for the rules: each from its change for its minutes (changes of no length left out).</summary>
        Friend Function TimeActivities() As DigitalTacho.Dictionary.TimeActivityCollection
            Dim list As New DigitalTacho.Dictionary.TimeActivityCollection
            list.AddRange(getActivitiesComplete().Where(Function(c) c.Minutes > 0).Select(Function(c) New DigitalTacho.Dictionary.TimeActivity With {
                .DateStart = c.TimeActivity, .MinutesActivity = c.Minutes, .Activity = c.Type, .CardSlotNumber = c.CardSlotNumber, .DrivingMode = c.DrivingMode}))
            Return list
        End Function

        Public Function GetEvents(ByVal _day As Date) As List(Of EventFaultRecord)
            Return GetEvents().Where(Function(e) e.BeginTime.Date = _day.Date).ToList()
        End Function

        ''' <summary>Gen2 records: a Gen1 card has none.</summary>
        Public Function GetGNSS() As List(Of GNSSItemReport)
            Return New List(Of GNSSItemReport)
        End Function

        ''' <summary>Gen2 records: a Gen1 card has none.</summary>
        Public Function GetBorderCrossings() As List(Of BorderCrossingItemReport)
            Return New List(Of BorderCrossingItemReport)
        End Function

        ''' <summary>One disc for each use of a vehicle the card records.</summary>
        Public Function GetDiscs() As List(Of DigitalTacho.Dictionary.Disc)
            Return GetVehiclesUsed().Select(Function(v) New DigitalTacho.Dictionary.Disc With {.BeginDate = v.BeginTime, .EndDate = v.EndTime,
                .Vehicle = v.VehicleRegistration.Matricula, .BeginKms = v.BeginKm, .EndKms = v.EndKm}).ToList()
        End Function

        ''' <summary>
        ''' A row for each day the card records: minutes of each activity (CDT: driving, work and availability), the day's
        ''' distance from the card (KmsDriven) and the odometer distance of the vehicles used that day (KmsVehicle).
        ''' _fillRestDays adds the days without a record between the first and the last as rest days.
        ''' </summary>
        Public Function GetWorkingDays(ByVal _fillRestDays As Boolean) As List(Of WorkingDay)
            Dim days = ReadCardDays()
            Dim result As New List(Of WorkingDay)
            If days.Count = 0 Then Return result
            Dim day As Date = days.First.Day
            While day <= days.Last.Day
                Dim changes = DayChanges(days, day, _fillRestDays)
                If changes.Count > 0 Then
                    Dim row As New WorkingDay With {.BeginDateOfFirstDisk = day,
                        .MinutesDrive = MinutesIn(changes, day, day.AddDays(1), eActivitatInfo.Conduccio),
                        .MinutesWork = MinutesIn(changes, day, day.AddDays(1), eActivitatInfo.TreballDeLaFeina),
                        .MinutesAvailable = MinutesIn(changes, day, day.AddDays(1), eActivitatInfo.Disponibilitat),
                        .MinutesPause = MinutesIn(changes, day, day.AddDays(1), eActivitatInfo.Pausa),
                        .KmsDriven = days.Where(Function(d) d.Day = day).Sum(Function(d) d.Distance),
                        .KmsVehicle = Sessions(days, day, _fillRestDays).Sum(Function(s) s.Kms)}
                    row.MinutesCDT = row.MinutesDrive + row.MinutesWork + row.MinutesAvailable
                    result.Add(row)
                End If
                day = day.AddDays(1)
            End While
            Return result
        End Function

        ''' <summary>The changes of a day; with _fillRestDays a day without a record between the first and the last is rest entered by hand.</summary>
        Private Shared Function DayChanges(ByVal _days As List(Of CardDay), ByVal _day As Date, ByVal _fillRestDays As Boolean) As List(Of ActivityComplete)
            Dim record As CardDay = _days.FirstOrDefault(Function(d) d.Day = _day)
            If record IsNot Nothing Then Return record.Changes
            Dim changes As New List(Of ActivityComplete)
            If _fillRestDays AndAlso _days.Count > 0 AndAlso _day > _days.First.Day AndAlso _day < _days.Last.Day Then
                changes.Add(New ActivityComplete With {.TimeActivity = _day, .Minutes = 1440, .Type = eActivitatInfo.Descans, .DrivingMode = 1})
            End If
            Return changes
        End Function

        ''' <summary>The minutes of _activity between _from and _to.</summary>
        Private Shared Function MinutesIn(ByVal _changes As List(Of ActivityComplete), ByVal _from As Date, ByVal _to As Date, ByVal _activity As eActivitatInfo) As Integer
            Return CInt(_changes.Where(Function(c) c.Type = _activity).Sum(Function(c) Math.Max(0, (If(c.TimeActivity.AddMinutes(c.Minutes) < _to, c.TimeActivity.AddMinutes(c.Minutes), _to) -
                If(c.TimeActivity > _from, c.TimeActivity, _from)).TotalMinutes)))
        End Function

        ''' <summary>
        ''' The month calendar of each year with records: a day with driving is On, one with other work or availability
        ''' only is Work, the rest Off. Filled rest days are Off as well, so _fillRestDays changes nothing here.
        ''' </summary>
        Public Function GetActividadPorMeses(ByVal _fillRestDays As Boolean) As List(Of ActivityPerMonth)
            Dim years As New List(Of ActivityPerMonth)
            For Each d In ReadCardDays()
                Dim year As ActivityPerMonth = years.FirstOrDefault(Function(y) y.Year = d.Day.Year)
                If year Is Nothing Then year = New ActivityPerMonth With {.Year = d.Day.Year} : years.Add(year)
                Dim month As ActivityMonth = year.Months.FirstOrDefault(Function(m) m.Month = d.Day.Month)
                If month Is Nothing Then month = New ActivityMonth With {.Year = d.Day.Year, .Month = d.Day.Month} : year.Months.Add(month)
                If d.Changes.Any(Function(c) c.Type = eActivitatInfo.Conduccio AndAlso c.Minutes > 0) Then
                    month.Days(d.Day.Day - 1) = ActivityMonth.eActivityMonth.On
                ElseIf d.Changes.Any(Function(c) (c.Type = eActivitatInfo.TreballDeLaFeina OrElse c.Type = eActivitatInfo.Disponibilitat) AndAlso c.Minutes > 0) Then
                    month.Days(d.Day.Day - 1) = ActivityMonth.eActivityMonth.Work
                End If
            Next
            Return years
        End Function

        ''' <summary>
        ''' The uses of a vehicle on the day, cut to the day, with the odometer of the use, the countries of the last places
        ''' entered by their begin and end, and the minutes of each activity. A day with activities and no vehicle (or a
        ''' filled rest day) has one simulated session over the whole day.
        ''' </summary>
        Public Function GetDrivingSessions(ByVal _day As Date, ByVal _fillRestDays As Boolean) As List(Of DrivingSessionComplet)
            Return Sessions(ReadCardDays(), _day.Date, _fillRestDays)
        End Function

        Private Function Sessions(ByVal _days As List(Of CardDay), ByVal _day As Date, ByVal _fillRestDays As Boolean) As List(Of DrivingSessionComplet)
            Dim dayEnd As Date = _day.AddDays(1).AddSeconds(-1)
            Dim result As List(Of DrivingSessionComplet) = GetVehiclesUsed().Where(Function(v) v.BeginTime <= dayEnd AndAlso v.EndTime >= _day) _
                .Select(Function(v) New DrivingSessionComplet With {.Vehicle = v.VehicleRegistration.Matricula, .BeginKms = v.BeginKm, .EndKms = v.EndKm,
                    .BeginTime = If(v.BeginTime > _day, v.BeginTime, _day), .EndTime = If(v.EndTime < dayEnd, v.EndTime, dayEnd)}).ToList()
            Dim changes = DayChanges(_days, _day, _fillRestDays)
            If result.Count = 0 AndAlso changes.Count > 0 Then result.Add(New DrivingSessionComplet With {.BeginTime = _day, .EndTime = dayEnd, .IsSimulat = True})
            Dim places = GetPlaces()
            For Each s In result
                Dim begin As Date = s.BeginTime, finish As Date = s.EndTime
                s.beginNation = places.Where(Function(p) p.Time <= begin).Select(Function(p) p.Nation).DefaultIfEmpty(Country.FromNumeric(0)).Last()
                s.endNation = places.Where(Function(p) p.Time <= finish).Select(Function(p) p.Nation).DefaultIfEmpty(Country.FromNumeric(0)).Last()
                s.MinutesDrive = MinutesIn(changes, begin, finish, eActivitatInfo.Conduccio)
                s.MinutesWork = MinutesIn(changes, begin, finish, eActivitatInfo.TreballDeLaFeina)
                s.MinutesAvailable = MinutesIn(changes, begin, finish, eActivitatInfo.Disponibilitat)
                s.MinutesPause = MinutesIn(changes, begin, finish, eActivitatInfo.Pausa)
                s.MinutesCDT = s.MinutesDrive + s.MinutesWork + s.MinutesAvailable
            Next
            Return result
        End Function

        ''' <summary>The activity changes of the day (minute of the day, minutes, slot, driving status, entered by hand);
        ''' a simulated session of a day without a record gives its rest.</summary>
        Public Function GetActivitiesInfo(ByVal _day As Date, ByVal _sessions As List(Of DrivingSessionComplet)) As List(Of ActivityRecordInfo)
            Dim filled As Boolean = _sessions IsNot Nothing AndAlso _sessions.Any(Function(s) s.IsSimulat)
            Return DayChanges(ReadCardDays(), _day.Date, filled).Select(Function(c) New ActivityRecordInfo With {
                .Minuts = CInt((c.TimeActivity - _day.Date).TotalMinutes), .Durada = c.Minutes, .CardSlotNumber = c.CardSlotNumber,
                .DrivingMode = c.DrivingMode, .IsManual = Not c.CardInserted AndAlso c.DrivingMode = 1, .Activitat = c.Type}).ToList()
        End Function

    End Class

End Namespace
