' Stand-in for the maker's DigitalTacho library (not to be had): the records of a driver card download,
' with the property names the program reads and the reports bind.
Namespace DigitalTacho.FileTGD.Dictionary

    ''' <summary>CardNumber of a driver card: the 14-character driver identification, then replacement and renewal index.</summary>
    Public Class CardNumber
        Public Property IssuingMemberState As Country
        Public Property Number14 As String = String.Empty
        Public Property ReplacementIndex As String = String.Empty
        Public Property RenewalIndex As String = String.Empty

        Public ReadOnly Property Number16 As String
            Get
                Return Number14 & ReplacementIndex & RenewalIndex
            End Get
        End Property

        Public Overrides Function ToString() As String
            Return Number16
        End Function
    End Class

    Public Class FullCardNumber
        Public Property CardType As eEquipmentType
        Public Property CardNumber As New CardNumber

        Public Overrides Function ToString() As String
            If CardNumber.IssuingMemberState Is Nothing Then Return CardNumber.ToString
            Return CardNumber.IssuingMemberState.AlphaCode & " " & CardNumber.ToString
        End Function
    End Class

    Public Class Holder
        Public Property Surname As String = String.Empty
        Public Property FirstNames As String = String.Empty
        Public Property BirthDate As Date
        Public Property PreferredLanguage As String = String.Empty

        Public ReadOnly Property LargeName As String
            Get
                Return (Surname & " " & FirstNames).Trim
            End Get
        End Property
    End Class

    ''' <summary>EF Identification: CardIdentification and DriverCardHolderIdentification.</summary>
    Public Class Identification
        Public Property FullCardNumber As New FullCardNumber
        Public Property IssuingAuthorityName As String = String.Empty
        Public Property IssueDate As Date
        Public Property ValidityBegin As Date
        Public Property ExpireDate As Date
        Public Property Holder As New Holder
    End Class

    Public Class DrivingLicenseInfo
        Public Property IssuingAuthorityName As String = String.Empty
        Public Property IssuingAuthorityNation As Country
        Public Property Number As String = String.Empty
    End Class

    Public Class CardDownload
        Public Property LastCardDownload As Date
    End Class

    Public Class ApplicationIdentification
        Public Property TypeOfTachographCardId As eEquipmentType
        Public Property CardStructureVersion As Integer
        Public Property NoOfEventsPerType As Integer
        Public Property NoOfFaultsPerType As Integer
        Public Property ActivityStructureLength As Integer
        Public Property NoOfCardVehicleRecords As Integer
        Public Property NoOfCardPlaceRecords As Integer
    End Class

    Public Class ErrorItem
        Public Property Message As String = String.Empty

        Public Sub New(ByVal _message As String)
            Message = _message
        End Sub
    End Class

    Public Class ActivityComplete
        Public Property TimeActivity As Date
        Public Property Type As eActivitatInfo
        Public Property CardSlotNumber As Integer
        Public Property DrivingMode As Integer
        Public Property CardInserted As Boolean
        Public Property Duration As String = String.Empty
        Public Property Activitat As String = String.Empty
        Public Property NomRegimConduccio As String = String.Empty
        Public Property EstatTarjeta As String = String.Empty
        Public Property CardSlotDescription As String = String.Empty
        ''' <summary>How long the activity lasts (until the next change), in minutes.</summary>
        Friend Minutes As Integer

        Public ReadOnly Property HoraActividad As Date
            Get
                Return TimeActivity
            End Get
        End Property
    End Class

    Public Class CardVehicleRecord
        Public Property VehicleRegistration As VehicleRegistration
        Public Property BeginTime As Date
        Public Property EndTime As Date
        Public Property BeginKm As Integer
        Public Property EndKm As Integer
    End Class

    Public Class PlaceRecord
        Public Property Time As Date
        Public Property TypeDailyWorkPeriod As eTypeDailyWorkPeriod
        Public Property Nation As Country
        Public Property Region As Region
        Public Property Kms As Integer
        Public Property Latitude As Double
        Public Property Longitude As Double
        Public Property GNSSAuthenticate As Boolean
        Public Property CardNumber As String = String.Empty
        Public Property HolderCompleteName As String = String.Empty
    End Class

    Public Class EventFaultRecord
        Public Property Type As Byte
        Public Property Vehicle As VehicleRegistration
        Public Property BeginTime As Date
        Public Property EndTime As Date
        Public Property AverageSpeed As Integer
        Public Property MaximumSpeed As Integer

        Public ReadOnly Property TypeDescription As String
            Get
                Return Common.getEventDescription(Type)
            End Get
        End Property
    End Class

    Public Class GNSSItemReport
        Public Property DateHead As Date
        Public Property DateGNSS As Date
        Public Property Kms As Integer
        Public Property Accuracy As Integer
        Public Property Latitude As Double
        Public Property Longitude As Double
        Public Property GNSSAuthentication As Boolean
    End Class

    Public Class BorderCrossingItemReport
        Public Property DateGNSS As Date
        Public Property CountryLeft As Country
        Public Property CountryEntered As Country
        Public Property Kms As Integer
        Public Property Latitude As Double
        Public Property Longitude As Double
        Public Property GNSSAuthentication As Boolean
    End Class

    ''' <summary>Type: 1, 2 out of scope begin/end; 3, 4 ferry or train crossing begin/end.</summary>
    Public Class SpecificConditionPeriod
        Public Property BeginDateWithSeconds As Date
        Public Property EndDateWithSeconds As Date
        Public Property Type As Integer
    End Class

    Public Class DrivingSessionComplet
        Public Property Vehicle As String = String.Empty
        Public Property BeginTime As Date
        Public Property EndTime As Date
        Public Property BeginKms As Integer
        Public Property EndKms As Integer
        Public Property beginNation As Country
        Public Property endNation As Country
        Public Property IsSimulat As Boolean
        Public Property MinutesDrive As Integer
        Public Property MinutesWork As Integer
        Public Property MinutesAvailable As Integer
        Public Property MinutesPause As Integer
        Public Property MinutesCDT As Integer

        Public ReadOnly Property Kms As Integer
            Get
                Return EndKms - BeginKms
            End Get
        End Property
        Public ReadOnly Property Origin As String
            Get
                Return If(beginNation Is Nothing, String.Empty, beginNation.Description)
            End Get
        End Property
        Public ReadOnly Property Destination As String
            Get
                Return If(endNation Is Nothing, String.Empty, endNation.Description)
            End Get
        End Property
        Public ReadOnly Property MinutesDriveHHmm As String
            Get
                Return Util.GethhmmFromMinutes(MinutesDrive)
            End Get
        End Property
        Public ReadOnly Property MinutesWorkHHmm As String
            Get
                Return Util.GethhmmFromMinutes(MinutesWork)
            End Get
        End Property
        Public ReadOnly Property MinutesAvailableHHmm As String
            Get
                Return Util.GethhmmFromMinutes(MinutesAvailable)
            End Get
        End Property
        Public ReadOnly Property MinutesPauseHHmm As String
            Get
                Return Util.GethhmmFromMinutes(MinutesPause)
            End Get
        End Property
        Public ReadOnly Property MinutesCDTHHmm As String
            Get
                Return Util.GethhmmFromMinutes(MinutesCDT)
            End Get
        End Property
    End Class

    Public Class ActivityRecordInfo
        Public Property Minuts As Integer
        Public Property Durada As Integer
        Public Property CardSlotNumber As Integer
        Public Property DrivingMode As Integer
        Public Property IsManual As Boolean
        Public Property Activitat As eActivitatInfo
    End Class

    Public Class WorkingDay
        Public Property BeginDateOfFirstDisk As Date
        Public Property MinutesDrive As Integer
        Public Property MinutesPause As Integer
        Public Property MinutesWork As Integer
        Public Property MinutesAvailable As Integer
        Public Property MinutesCDT As Integer
        Public Property KmsVehicle As Integer
        Public Property KmsDriven As Integer
    End Class

    ''' <summary>One year of the month calendar: its months, each an ActivityMonth.</summary>
    Public Class ActivityPerMonth
        Public Property Year As Integer
        Public Property Months As New List(Of ActivityMonth)
    End Class

End Namespace
