Imports DigitalTacho.FileTGD
Imports DigitalTacho.FileTGD.Dictionary

''' <summary>A driver card's activities, vehicles, places and events, and the views the driver reports build on them.</summary>
Public Class CardActivityTests

    Private Shared ReadOnly Day1 As New Date(2024, 3, 2), Day2 As New Date(2024, 3, 4)

    ''' <summary>
    ''' 2 March: no card until 08:00, work, driving 08:30-12:30, break 45 min, driving 13:15-15:15, availability 15 min, work
    ''' until 16:05, then rest entered by hand; vehicle 1234ABC. 3 March: no record. 4 March: rest by hand until 06:00,
    ''' driving in 1234ABC until 10:00, work, driving in 5678XYZ 10:30-15:00, rest, work 16:00-17:00, rest by hand.
    ''' The first daily record wraps at the end of the 60-byte buffer.
    ''' </summary>
    Private Shared Function ReadCard() As FileCard
        Dim activities As Byte() = DriverActivityData(60, 50,
            DailyRecord(Day1, 350, Change(0, 0, 0, True), Change(2, 8, 0), Change(3, 8, 30), Change(0, 12, 30), Change(3, 13, 15),
                Change(1, 15, 15), Change(2, 15, 30), Change(0, 16, 5, True, True)),
            DailyRecord(Day2, 352, Change(0, 0, 0, True, True), Change(3, 6, 0), Change(2, 10, 0), Change(3, 10, 30), Change(0, 15, 0),
                Change(2, 16, 0), Change(0, 17, 0, True, True)))
        Dim vehicles As Byte() = VehiclesUsed(VehicleRecord(100000, 100350, Day1.AddMinutes(475), Day1.AddMinutes(965), "1234ABC"),
            VehicleRecord(100350, 100500, Day2.AddMinutes(355), Day2.AddMinutes(605), "1234ABC"),
            VehicleRecord(50000, 50200, Day2.AddMinutes(625), Day2.AddMinutes(1025), "5678XYZ"))
        Dim placeRecords As Byte() = Places(PlaceRecord(Day1.AddMinutes(475), 0, &HF, 5, 100000), PlaceRecord(Day1.AddMinutes(965), 1, &HF, 5, 100350),
            PlaceRecord(Day2.AddMinutes(355), 0, &HF, 5, 100350), PlaceRecord(Day2.AddMinutes(1025), 1, &H11, 0, 50200))
        Dim events As Byte() = Record(&H502, 0, EventRecord(5, Day2.AddSeconds(37530), Day2.AddSeconds(37530), "5678XYZ").Concat(New Byte(23) {}).ToArray())
        Dim faults As Byte() = Record(&H503, 0, EventRecord(&H35, Day1.AddHours(9), Day1.AddHours(9).AddMinutes(10), "1234ABC"))
        Return New FileCard(WriteTemp("card.ddd", DriverCardFile("GARCÍA", "JUAN", activities, vehicles, placeRecords, events, faults)), False, False, False)
    End Function

    ' HandlerFicheroConductor binds the working days to the analysis and the daily detail, which reads each day's sessions
    ' and activities; the calendar subreport reads the months.
    <Fact>
    Public Sub WorkingDaysSessionsAndCalendar()
        Dim card As FileCard = ReadCard()
        Dim days As List(Of WorkingDay) = card.GetWorkingDays(False)
        Assert.Equal({Day1, Day2}, days.Select(Function(d) d.BeginDateOfFirstDisk))
        Assert.Equal({360, 65, 15, 520, 440, 350, 350}, {days(0).MinutesDrive, days(0).MinutesWork, days(0).MinutesAvailable, days(0).MinutesPause, days(0).MinutesCDT, days(0).KmsDriven, days(0).KmsVehicle})
        Assert.Equal({510, 90, 0, 840, 600, 352, 350}, {days(1).MinutesDrive, days(1).MinutesWork, days(1).MinutesAvailable, days(1).MinutesPause, days(1).MinutesCDT, days(1).KmsDriven, days(1).KmsVehicle})

        Dim sessions As List(Of DrivingSessionComplet) = card.GetDrivingSessions(Day2, False)
        Assert.Equal({"1234ABC", "5678XYZ"}, sessions.Select(Function(s) s.Vehicle))
        Assert.Equal({Day2.AddMinutes(355), Day2.AddMinutes(605)}, {sessions(0).BeginTime, sessions(0).EndTime})
        Assert.Equal({240, 5, 5, 150}, {sessions(0).MinutesDrive, sessions(0).MinutesWork, sessions(0).MinutesPause, sessions(0).Kms})
        Assert.Equal({270, 65, 65, 200}, {sessions(1).MinutesDrive, sessions(1).MinutesWork, sessions(1).MinutesPause, sessions(1).Kms})
        Assert.Equal({"Spain", "Spain", "Spain", "France"}, {sessions(0).Origin, sessions(0).Destination, sessions(1).Origin, sessions(1).Destination})

        Dim month As ActivityMonth = card.GetActividadPorMeses(False).Single().Months.Single()
        Assert.Equal("On Off On", String.Join(" ", Enumerable.Range(2, 3).Select(Function(d) ActivityMonth.getActivityDay(month, d))))
    End Sub

    ' With the fill option a day without a record between two days is a rest day entered by hand, with one simulated
    ' session that the daily detail marks as manual information.
    <Fact>
    Public Sub DayWithoutRecordIsFilledAsRest()
        Dim card As FileCard = ReadCard()
        Dim gap As WorkingDay = card.GetWorkingDays(True)(1)
        Assert.Equal({1440, 0}, {gap.MinutesPause, gap.MinutesCDT})
        Dim sessions As List(Of DrivingSessionComplet) = card.GetDrivingSessions(Day1.AddDays(1), True)
        Assert.True(sessions.Single().IsSimulat)
        Dim rest As ActivityRecordInfo = card.GetActivitiesInfo(Day1.AddDays(1), sessions).Single()
        Assert.True(rest.IsManual)
        Assert.Equal(eActivitatInfo.Descans, rest.Activitat)
        Assert.Empty(card.GetDrivingSessions(Day1.AddDays(1), False))
    End Sub

    ' The card contents report lists the changes in time order; the rules read them as activities with their minutes.
    <Fact>
    Public Sub ActivitiesInTimeOrderAcrossTheWrap()
        Dim card As FileCard = ReadCard()
        Dim changes As List(Of ActivityComplete) = card.getActivitiesComplete()
        Assert.Equal(15, changes.Count)
        Assert.Equal(changes.OrderBy(Function(c) c.TimeActivity).Select(Function(c) c.TimeActivity), changes.Select(Function(c) c.TimeActivity))
        Assert.Equal(eActivitatInfo.Unknown, changes(0).Type)
        Assert.Equal("04:00", changes(2).Duration)
        Dim activities = DigitalTacho.CreateCommon.LoadTimeActivities(card)
        Assert.Equal(2880, activities.Sum(Function(a) a.MinutesActivity))
        Assert.Equal(Day2.AddHours(17), activities.Last().DateStart)
    End Sub

    <Fact>
    Public Sub EventRecordReadsBack()
        Dim card As FileCard = ReadCard()
        Assert.Equal({&H35, 5}, card.GetEvents().Select(Function(r) CInt(r.Type)))
        Dim e As EventFaultRecord = card.GetEvents(Day2).Single()
        Assert.Equal(Day2.AddSeconds(37530), e.BeginTime)
        Assert.Equal(Day2.AddSeconds(37530), e.EndTime)
        Assert.Equal("5678XYZ", e.Vehicle.Matricula)
        Assert.Equal("Card insertion while driving", Common.getEventDescription(e.Type))
    End Sub

End Class
