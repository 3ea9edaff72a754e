' Stand-in for the maker's DigitalTacho library (not to be had): settings, formatting helpers and the
' activity lists the reports and the rules are built on.
Namespace DigitalTacho

    ''' <summary>Library settings. SetInfoTachoG2 keeps where Gen2 signatures would be checked (not checked here).</summary>
    Public Class Manager
        Private Shared ReadOnly m_Config As New Manager

        Public Shared Function Config() As Manager
            Return m_Config
        End Function

        Public Property UrlSignatureG2 As String = String.Empty
        Public Property OrigenApp As String = String.Empty
        Public Property FileHardwareId As String = String.Empty

        Public Sub SetInfoTachoG2(ByVal _url As String, ByVal _origenApp As String, ByVal _fileHardwareId As String)
            UrlSignatureG2 = _url
            OrigenApp = _origenApp
            FileHardwareId = _fileHardwareId
        End Sub
    End Class

    Public Class Util
        ''' <summary>Minutes as "hh:mm", hours not wrapped at 24 (e.g. 1530 gives "25:30"); a negative value keeps its sign.</summary>
        Public Shared Function GethhmmFromMinutes(ByVal _minutes As Integer) As String
            Dim sign As String = If(_minutes < 0, "-", String.Empty)
            _minutes = Math.Abs(_minutes)
            Return String.Format("{0}{1:00}:{2:00}", sign, _minutes \ 60, _minutes Mod 60)
        End Function

        ''' <summary>As GethhmmFromMinutes; with _zeroAsText False a zero gives an empty text.</summary>
        Public Shared Function GethhmmFromMinutes(ByVal _minutes As Integer, ByVal _zeroAsText As Boolean) As String
            If _minutes = 0 AndAlso Not _zeroAsText Then Return String.Empty
            Return GethhmmFromMinutes(_minutes)
        End Function

        Public Shared Function GethhmmFromSeconds(ByVal _seconds As Integer) As String
            Return GethhmmFromMinutes(_seconds \ 60)
        End Function
    End Class

    ''' <summary>Activities of a driver card as the rules read them.</summary>
    Public Class CreateCommon
        Public Shared Function LoadTimeActivities(ByVal _card As FileTGD.FileCard) As Dictionary.TimeActivityCollection
            Return _card.TimeActivities()
        End Function
    End Class

End Namespace

Namespace DigitalTacho.Dictionary

    Public Class TimeActivity
        Public Property DateStart As Date
        Public Property MinutesActivity As Integer
        Public Property Activity As FileTGD.Dictionary.eActivitatInfo
        Public Property CardSlotNumber As Integer
        Public Property DrivingMode As Integer
        Public Property Origen As String = String.Empty
        Public Property IdVEH As String = String.Empty

        Public ReadOnly Property DateFinish As Date
            Get
                Return DateStart.AddMinutes(MinutesActivity)
            End Get
        End Property
        Public ReadOnly Property DateHour As Date
            Get
                Return DateStart
            End Get
        End Property
        Public ReadOnly Property Duracion As String
            Get
                Return Util.GethhmmFromMinutes(MinutesActivity)
            End Get
        End Property
        Public ReadOnly Property ActividadNombreLargo As String
            Get
                Return Activity.ToString
            End Get
        End Property
        Public ReadOnly Property ActividadNombreCorto As String
            Get
                Return Activity.ToString.Substring(0, 1)
            End Get
        End Property
    End Class

    Public Class TimeActivityCollection
        Inherits List(Of TimeActivity)
    End Class

    ''' <summary>A day's record of the card (the digital counterpart of a paper disc).</summary>
    Public Class Disc
        Public Property BeginDate As Date
        Public Property EndDate As Date
        Public Property Vehicle As String = String.Empty
        Public Property BeginKms As Integer
        Public Property EndKms As Integer
    End Class

    Public Class DiscCollection
        Inherits List(Of Disc)

        Public Shared Function GetDiscs(ByVal _discs As IEnumerable(Of Disc)) As DiscCollection
            Dim result As New DiscCollection
            If _discs IsNot Nothing Then result.AddRange(_discs.OrderBy(Function(d) d.BeginDate))
            Return result
        End Function
    End Class

    Public Class PlaceCollection
        Inherits List(Of FileTGD.Dictionary.PlaceRecord)

        Public Shared Function GetPlaces(ByVal _places As IEnumerable(Of FileTGD.Dictionary.PlaceRecord)) As PlaceCollection
            Dim result As New PlaceCollection
            If _places IsNot Nothing Then result.AddRange(_places.OrderBy(Function(p) p.Time))
            Return result
        End Function
    End Class

End Namespace

Namespace DigitalTacho.FileTGD

    Public Class Common
        ''' <summary>The text of an EventFaultType code of the regulation (Gen1 codes; others are reserved or the maker's).</summary>
        Public Shared Function getEventDescription(ByVal _type As Integer) As String
            Select Case _type
                Case &H0 : Return "General event"
                Case &H1 : Return "Insertion of a non-valid card"
                Case &H2 : Return "Card conflict"
                Case &H3 : Return "Time overlap"
                Case &H4 : Return "Driving without an appropriate card"
                Case &H5 : Return "Card insertion while driving"
                Case &H6 : Return "Last card session not correctly closed"
                Case &H7 : Return "Over speeding"
                Case &H8 : Return "Power supply interruption"
                Case &H9 : Return "Motion data error"
                Case &H10 : Return "Vehicle unit security breach attempt"
                Case &H11 : Return "Motion sensor authentication failure"
                Case &H12 : Return "Tachograph card authentication failure"
                Case &H13 : Return "Unauthorised change of motion sensor"
                Case &H14 : Return "Card data input integrity error"
                Case &H15 : Return "Stored user data integrity error"
                Case &H16, &H23 : Return "Internal data transfer error"
                Case &H17, &H24 : Return "Unauthorised case opening"
                Case &H18, &H25 : Return "Hardware sabotage"
                Case &H20 : Return "Sensor security breach attempt"
                Case &H21 : Return "Authentication failure"
                Case &H22 : Return "Stored data integrity error"
                Case &H30 : Return "Recording equipment fault"
                Case &H31 : Return "VU internal fault"
                Case &H32 : Return "Printer fault"
                Case &H33 : Return "Display fault"
                Case &H34 : Return "Downloading fault"
                Case &H35 : Return "Sensor fault"
                Case &H40 : Return "Card fault"
                Case Is >= &H80 : Return String.Format("Manufacturer specific (0x{0:X2})", _type)
                Case Else : Return String.Format("Reserved (0x{0:X2})", _type)
            End Select
        End Function
    End Class

    ''' <summary>One month of the calendar: for each day, off, on (activity) or work.</summary>
    Public Class ActivityMonth
        Public Enum eActivityMonth
            Off = 0
            [On] = 1
            Work = 2
        End Enum

        Public Property Year As Integer
        Public Property Month As Integer
        Public Property Days As eActivityMonth() = New eActivityMonth(30) {}

        Public ReadOnly Property Description As String
            Get
                Return New Date(Math.Max(Year, 1), Math.Max(Month, 1), 1).ToString("MMMM yyyy")
            End Get
        End Property

        Public Shared Function getActivityDay(ByVal _month As ActivityMonth, ByVal _day As Integer) As eActivityMonth
            If _month Is Nothing OrElse _day < 1 OrElse _day > _month.Days.Length Then Return eActivityMonth.Off
            Return _month.Days(_day - 1)
        End Function
    End Class

End Namespace
