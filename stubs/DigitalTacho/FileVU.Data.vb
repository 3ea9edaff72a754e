' Stand-in for the maker's DigitalTacho library (not to be had): what a vehicle unit download holds besides its
' overview (activities, events and faults, detailed speed, technical data), read from the Gen1 TREP blocks
' 76 02 to 76 05 as Annex 1B Appendix 7 lays them out. Gen2 blocks are not read (GNSS and border crossings stay empty).
Imports DigitalTacho.FileTGD.Dictionary

Namespace DigitalTacho.FileTGD

    Partial Public Class FileVU

        Private Shared ReadOnly ActivityNames As String() = {"Break/rest", "Availability", "Work", "Driving"}
        Private Shared ReadOnly CalibrationPurposes As String() = {"Reserved", "Activation", "First installation", "Installation", "Periodic inspection"}
        Private Shared ReadOnly SpeedProperties As Reflection.PropertyInfo() =
            Enumerable.Range(0, 60).Select(Function(s) GetType(vuSpeedRecord).GetProperty("Speed_" & s.ToString("00"))).ToArray()

        ''' <summary>What the blocks of one read hold.</summary>
        Private Class VUContent
            Public ReadOnly Treps As New List(Of Integer)
            Public ReadOnly CardIWs As New List(Of CardIwComplete)
            Public ReadOnly Activities As New List(Of ActivityComplete)
            Public ReadOnly Places As New List(Of PlaceRecord)
            Public ReadOnly Events As New List(Of vuEventRecord)
            Public ReadOnly Faults As New List(Of vuFaultRecord)
            Public ReadOnly OverSpeeds As New List(Of vuOverSpeedingEventRecord)
            Public ReadOnly CompanyLocks As New List(Of vuCompanyLockRecord)
            Public ReadOnly Controls As New List(Of vuControlActivityRecord)
            Public ReadOnly Speeds As New List(Of vuSpeedRecord)
            Public ReadOnly Calibrations As New List(Of vuCalibrationRecord)
            Public Identification As String = String.Empty
            Public SensorPaired As String = String.Empty
        End Class

        Private m_Content As New VUContent

        ''' <summary>True when the overview and every block after it were read in full.</summary>
        Public Function IsFileValid() As Boolean
            Return vuResumHeader IsNot Nothing AndAlso Errors.Count = 0
        End Function

        ''' <summary>True when the file holds each Gen1 block: overview, activities, events and faults, detailed speed, technical data.</summary>
        Public ReadOnly Property ExistAllBlocks As Boolean
            Get
                Return Enumerable.Range(1, 5).All(Function(trep) m_Content.Treps.Contains(trep))
            End Get
        End Property

        ''' <summary>The VU's identification (TREP 05): maker, part and serial number, software, approval.</summary>
        Public Function getTachographIdentification() As String
            Return m_Content.Identification
        End Function

        ''' <summary>The motion sensor paired with the VU (TREP 05): serial number, approval, first pairing.</summary>
        Public Function getTachographSensorPaired() As String
            Return m_Content.SensorPaired
        End Function

        Public Function getCardIWs() As List(Of CardIwComplete)
            Return m_Content.CardIWs
        End Function

        ''' <summary>Where daily work periods began and ended, entered with each card (VuPlaceDailyWorkPeriodRecord).</summary>
        Public Function getPlaces() As List(Of PlaceRecord)
            Return m_Content.Places
        End Function

        ''' <summary>The days driven: each driver's begin and end places, with the holder's name.</summary>
        Public Function getDiesConduits() As List(Of PlaceRecord)
            Return m_Content.Places
        End Function

        Public Function getActivities() As List(Of ActivityComplete)
            Return m_Content.Activities
        End Function

        Public Function getOverSpeeds() As List(Of vuOverSpeedingEventRecord)
            Return m_Content.OverSpeeds
        End Function

        Public Function getEvents() As List(Of vuEventRecord)
            Return m_Content.Events
        End Function

        Public Function getFaults() As List(Of vuFaultRecord)
            Return m_Content.Faults
        End Function

        Public Function getGNSS() As List(Of GNSSItemReport)
            Return New List(Of GNSSItemReport)
        End Function

        Public Function getBorderCrossing() As List(Of vuBorderCrossingRecord)
            Return New List(Of vuBorderCrossingRecord)
        End Function

        Public Function getCompanyLockData() As List(Of vuCompanyLockRecord)
            Return m_Content.CompanyLocks
        End Function

        Public Function getCalibrations() As List(Of vuCalibrationRecord)
            Return m_Content.Calibrations
        End Function

        Public Function getControlActivities() As List(Of vuControlActivityRecord)
            Return m_Content.Controls
        End Function

        Public Function getDetailedSpeedData() As List(Of vuSpeedRecord)
            Return m_Content.Speeds
        End Function

        ''' <summary>
        ''' Reads the TREP blocks one after another (Gen1: 01 overview, 02 one day's activities, 03 events and
        ''' faults, 04 detailed speed, 05 technical data), each ending with its 128-byte signature. Stops at the
        ''' first block it cannot read; the records of that block read before the cut are kept.
        ''' </summary>
        Private Sub ReadBlocks()
            m_Content = New VUContent
            Dim p As Integer = 0
            While p < Data.Length
                Dim trep As Integer = If(p + 1 < Data.Length AndAlso Data(p) = &H76, CInt(Data(p + 1)), -1)
                Try
                    Select Case trep
                        Case 1 : p = ReadOverview(p + 2)
                        Case 2 : p = ReadActivities(p + 2)
                        Case 3 : p = ReadEventsAndFaults(p + 2)
                        Case 4 : p = ReadDetailedSpeed(p + 2)
                        Case 5 : p = ReadTechnicalData(p + 2)
                        Case Else
                            Errors.Add(New ErrorItem(String.Format("The data at byte {0} is no Gen1 block (76 01 to 76 05) and is not read.", p)))
                            Return
                    End Select
                    If p > Data.Length Then Throw New IndexOutOfRangeException()
                Catch ex As IndexOutOfRangeException
                    Errors.Add(New ErrorItem(String.Format("The block 76 {0:X2} is shorter than the regulation's size.", trep)))
                    Return
                End Try
                m_Content.Treps.Add(trep)
            End While
        End Sub

        ''' <summary>
        ''' The records of a list at _p: a count of _countBytes bytes (1 or 2), then the records of _size bytes,
        ''' each read by _read from its offset. _p moves past the list.
        ''' </summary>
        Private Function Records(Of T)(ByRef _p As Integer, ByVal _countBytes As Integer, ByVal _size As Integer, ByVal _read As Func(Of Integer, T)) As List(Of T)
            Dim count As Integer = If(_countBytes = 1, Data(_p), UInt16At(Data, _p))
            Dim first As Integer = _p + _countBytes
            _p = first + count * _size
            Return Enumerable.Range(0, count).Select(Function(i) _read(first + i * _size)).ToList()
        End Function

        ''' <summary>TREP 02, one day: date, odometer at midnight, card insertions and withdrawals, activity changes, places, specific conditions.</summary>
        Private Function ReadActivities(ByVal p As Integer) As Integer
            Dim day As Date = TimeRealAt(Data, p)
            p += 7
            m_Content.CardIWs.AddRange(Records(p, 2, 129, AddressOf CardIWAt))
            Dim changes As List(Of Integer) = Records(p, 2, 2, Function(c) UInt16At(Data, c))
            For i As Integer = 0 To changes.Count - 1
                Dim slot As Integer = changes(i) >> 15
                ' An activity lasts until the next change in its slot, the last one until midnight.
                Dim endMinute As Integer = changes.Skip(i + 1).Where(Function(c) c >> 15 = slot).Select(Function(c) c And &H7FF).DefaultIfEmpty(1440).First()
                m_Content.Activities.Add(ActivityOf(day, changes(i), endMinute - (changes(i) And &H7FF)))
            Next
            m_Content.Places.AddRange(Records(p, 1, 28, AddressOf PlaceAt))
            Records(p, 2, 5, Function(c) c)
            Return p + SIGNATURE_LENGTH
        End Function

        ''' <summary>
        ''' An ActivityChangeInfo ('scpaattttttttttt': slot, crew, card not inserted, activity, minutes since 00:00)
        ''' of _day that lasts _minutes.
        ''' </summary>
        Friend Shared Function ActivityOf(ByVal _day As Date, ByVal _change As Integer, ByVal _minutes As Integer) As ActivityComplete
            Dim activity As Integer = (_change >> 11) And 3
            Dim crew As Boolean = ((_change >> 14) And 1) = 1
            Dim inserted As Boolean = ((_change >> 13) And 1) = 0
            Return New ActivityComplete With {.TimeActivity = _day.AddMinutes(_change And &H7FF), .Type = CType(activity, eActivitatInfo),
                .CardSlotNumber = _change >> 15, .DrivingMode = If(crew, 1, 0), .CardInserted = inserted,
                .Duration = Util.GethhmmFromMinutes(_minutes), .Activitat = ActivityNames(activity),
                .NomRegimConduccio = If(crew, "Crew", "Single"), .EstatTarjeta = If(inserted, "Inserted", "Not inserted"),
                .CardSlotDescription = If(_change >> 15 = 0, "Driver", "Co-driver")}
        End Function

        Private Function CardIWAt(ByVal _p As Integer) As CardIwComplete
            Return New CardIwComplete With {.HolderCompleteName = (NameAt(Data, _p, 36) & " " & NameAt(Data, _p + 36, 36)).Trim,
                .FullCardNumber = FullCardNumberAt(Data, _p + 72), .CardInsertionTime = TimeRealAt(Data, _p + 94),
                .VehicleKmsValueAtInsertion = UInt24At(Data, _p + 98), .CardSlotNumber = Data(_p + 101),
                .CardWithdrawalTime = TimeRealAt(Data, _p + 102), .VehicleKmsWithdrawal = UInt24At(Data, _p + 106)}
        End Function

        ''' <summary>VuPlaceDailyWorkPeriodRecord: the card, then a PlaceRecord; the holder's name comes from the card's insertion.</summary>
        Private Function PlaceAt(ByVal _p As Integer) As PlaceRecord
            Dim card As FullCardNumber = FullCardNumberAt(Data, _p)
            Dim iw As CardIwComplete = m_Content.CardIWs.LastOrDefault(Function(c) c.FullCardNumber.CardNumber.Number16 = card.CardNumber.Number16)
            Return New PlaceRecord With {.CardNumber = card.ToString, .HolderCompleteName = If(iw Is Nothing, String.Empty, iw.HolderCompleteName),
                .Time = TimeRealAt(Data, _p + 18), .TypeDailyWorkPeriod = CType(Data(_p + 22), eTypeDailyWorkPeriod),
                .Nation = Country.FromNumeric(Data(_p + 23)), .Region = New Region(Data(_p + 24)), .Kms = UInt24At(Data, _p + 25)}
        End Function

        ''' <summary>TREP 03: faults, events, over-speeding control data, over-speeding events, time adjustments.</summary>
        Private Function ReadEventsAndFaults(ByVal p As Integer) As Integer
            m_Content.Faults.AddRange(Records(p, 1, 82, AddressOf EventAt(Of vuFaultRecord)))
            m_Content.Events.AddRange(Records(p, 1, 83, AddressOf EventAt(Of vuEventRecord)))
            p += 9
            m_Content.OverSpeeds.AddRange(Records(p, 1, 31, Function(r)
                                                                 Dim overSpeed As vuOverSpeedingEventRecord = EventAt(Of vuOverSpeedingEventRecord)(r)
                                                                 overSpeed.MaxSpeedValue = Data(r + 10)
                                                                 overSpeed.AverageSpeedValue = Data(r + 11)
                                                                 Return overSpeed
                                                             End Function))
            Records(p, 1, 98, Function(r) r)
            Return p + SIGNATURE_LENGTH
        End Function

        ''' <summary>The type, begin and end of an event or fault record.</summary>
        Private Function EventAt(Of T As {vuEventRecord, New})(ByVal _p As Integer) As T
            Dim record As New T
            record.Type = Data(_p)
            record.BeginTime = TimeRealAt(Data, _p + 2)
            record.EndTime = TimeRealAt(Data, _p + 6)
            Return record
        End Function

        ''' <summary>TREP 04: blocks of one minute, its begin time and the speed (km/h) of each second.</summary>
        Private Function ReadDetailedSpeed(ByVal p As Integer) As Integer
            m_Content.Speeds.AddRange(Records(p, 2, 64, Function(r)
                                                            Dim minute As New vuSpeedRecord With {.BeginTime = TimeRealAt(Data, r)}
                                                            For second As Integer = 0 To 59
                                                                SpeedProperties(second).SetValue(minute, CInt(Data(r + 4 + second)), Nothing)
                                                            Next
                                                            Return minute
                                                        End Function))
            Return p + SIGNATURE_LENGTH
        End Function

        ''' <summary>TREP 05: VU identification, paired sensor, calibrations.</summary>
        Private Function ReadTechnicalData(ByVal p As Integer) As Integer
            m_Content.Identification = String.Format("{0}, {1}. Part number {2}, serial number {3}, software {4}, approval {5}, made {6:d}",
                NameAt(Data, p, 36), NameAt(Data, p + 36, 36), IA5At(Data, p + 72, 16), UInt32At(Data, p + 88), IA5At(Data, p + 96, 4),
                IA5At(Data, p + 108, 8), TimeRealAt(Data, p + 104))
            m_Content.SensorPaired = String.Format("Serial number {0}, approval {1}, first paired {2:d}",
                UInt32At(Data, p + 116), IA5At(Data, p + 124, 8), TimeRealAt(Data, p + 132))
            p += 136
            m_Content.Calibrations.AddRange(Records(p, 1, 167, AddressOf CalibrationAt))
            Return p + SIGNATURE_LENGTH
        End Function

        ''' <summary>VuCalibrationRecord. Tyrecircumference is in 1/8 mm as recorded.</summary>
        Private Function CalibrationAt(ByVal _p As Integer) As vuCalibrationRecord
            Return New vuCalibrationRecord With {
                .CalibrationPurposeDescription = If(Data(_p) < CalibrationPurposes.Length, CalibrationPurposes(Data(_p)), Data(_p).ToString),
                .workshopName = NameAt(Data, _p + 1, 36), .workshopAddress = NameAt(Data, _p + 37, 36),
                .workshopFullCardnumber = FullCardNumberAt(Data, _p + 73), .workshopExpiryDate = TimeRealAt(Data, _p + 91),
                .VehicleIdentificationNumber = IA5At(Data, _p + 95, 17), .VehicleRegistration = VehicleRegistrationAt(Data, _p + 112),
                .VehicleCharacteristicConstant = UInt16At(Data, _p + 127), .ConstantOfRecordingEquipment = UInt16At(Data, _p + 129),
                .Tyrecircumference = UInt16At(Data, _p + 131), .TyreSize = IA5At(Data, _p + 133, 15), .authorisedSpeed = Data(_p + 148),
                .oldKmsValue = UInt24At(Data, _p + 149), .newKmsValue = UInt24At(Data, _p + 152), .oldTimeValue = TimeRealAt(Data, _p + 155),
                .newTimeValue = TimeRealAt(Data, _p + 159), .nextCalibrationDate = TimeRealAt(Data, _p + 163)}
        End Function

        ''' <summary>VuCompanyLocksRecord: lock in and out, company name and address, company card.</summary>
        Private Function CompanyLockAt(ByVal _p As Integer) As vuCompanyLockRecord
            Return New vuCompanyLockRecord With {.InTime = TimeRealAt(Data, _p), .OutTime = TimeRealAt(Data, _p + 4),
                .CompanyName = NameAt(Data, _p + 8, 36), .Number14 = FullCardNumberAt(Data, _p + 80).CardNumber.Number14}
        End Function

        ''' <summary>VuControlActivityRecord; ControlType 'cvpdxxxx': card download, VU download, printing, display.</summary>
        Private Function ControlAt(ByVal _p As Integer) As vuControlActivityRecord
            Dim type As Byte = Data(_p)
            Return New vuControlActivityRecord With {.Time = TimeRealAt(Data, _p + 1), .FullCardNumber = FullCardNumberAt(Data, _p + 5),
                .DownloadPeriodBeginTime = TimeRealAt(Data, _p + 23), .DownloadPeriodEndTime = TimeRealAt(Data, _p + 27),
                .Control_Type = New ControlType With {.TransferDriverCard = (type And &H80) <> 0, .TransferVehicleUnit = (type And &H40) <> 0,
                    .DataPrinted = (type And &H20) <> 0, .DataViewed = (type And &H10) <> 0}}
        End Function

    End Class

End Namespace
