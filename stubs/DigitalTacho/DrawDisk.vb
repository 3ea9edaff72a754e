' Stand-in for the maker's DigitalTacho library (not to be had): the 24-hour disc of a day's activities.
' Declared with its real types; the disc drawing work fills in the drawing.
Imports DigitalTacho.FileTGD.Dictionary

Namespace DigitalTacho.DrawDisk

    Public Class Disco
        Public Property Day As Date
        Public Property HolderName As String = String.Empty
        Public Property CardNumber14 As String = String.Empty
        Public Property Matricula As String = String.Empty
        Public Property CardSlotNumber As eCardSlotNumber
        Public ReadOnly Property Subdiscos As New List(Of SubDisco)

        Public Sub SetValues(ByVal _day As Date, ByVal _index As Integer, ByVal _holderName As String, ByVal _card14 As String,
                             ByVal _matricula As String, ByVal _manual As Boolean, ByVal _slot As eCardSlotNumber)
            Day = _day
            HolderName = _holderName
            CardNumber14 = _card14
            Matricula = _matricula
            CardSlotNumber = _slot
        End Sub
    End Class

    Public Class SubDiscoActivity
        Public Property Activity As eActivitatInfo
        Public Property Time As Date
        Public Property CardSlotNumber As Integer
        Public Property DrivingMode As Integer
        Public Property IsManual As Boolean
    End Class

    Public Class SubDiscoActivityCollection
        Inherits List(Of SubDiscoActivity)

        Public Overloads Sub Add(ByVal _activity As eActivitatInfo, ByVal _time As Date, ByVal _slot As Integer, ByVal _drivingMode As Integer, ByVal _manual As Boolean)
            Add(New SubDiscoActivity With {.Activity = _activity, .Time = _time, .CardSlotNumber = _slot, .DrivingMode = _drivingMode, .IsManual = _manual})
        End Sub
    End Class

    Public Class SubDisco
        Public Property Index As Integer
        Public Property CardSlotNumber As eCardSlotNumber
        Public Property BeginDate As Date
        Public Property EndDate As Date
        Public Property BeginKms As Integer
        Public Property EndKms As Integer
        Public Property BeginNation As String = String.Empty
        Public Property EndNation As String = String.Empty
        Public ReadOnly Property Activities As New SubDiscoActivityCollection

        Public Sub New(ByVal _index As Integer, ByVal _slot As eCardSlotNumber, ByVal _begin As Date, ByVal _end As Date, ByVal _manual As Boolean,
                       ByVal _beginKms As Integer, ByVal _endKms As Integer, ByVal _beginNation As String, ByVal _endNation As String,
                       ByVal _reserved1 As Integer, ByVal _reserved2 As Integer)
            Index = _index
            CardSlotNumber = _slot
            BeginDate = _begin
            EndDate = _end
            BeginKms = _beginKms
            EndKms = _endKms
            BeginNation = _beginNation
            EndNation = _endNation
        End Sub
    End Class

    Public Class DrawObject
        Private ReadOnly m_Graphics As Graphics
        Private ReadOnly m_Language As Ixtavex.Common.Idioma.eLanguage

        Public Property Disco As Disco
        Public Property ColorBackground As Color = Color.White
        Public Property ColorBackgroundCercleInt As Color = Color.White
        Public Property ColorActivityDriver As Color = Color.Firebrick
        Public Property ColorActivityDispone As Color = Color.SteelBlue
        Public Property ColorActivityPause As Color = Color.YellowGreen
        Public Property ColorActivityWork As Color = Color.Gold
        Public Property ColorActivityUnknown As Color = Color.LightGray
        Public Property ColorText As Color = Color.Black
        Public Property ColorTextValues As Color = Color.SteelBlue
        Public Property ViewDetailedHours As Boolean
        Public Property ViewSumatoryHours As Boolean

        Public Sub New(ByVal _language As Ixtavex.Common.Idioma.eLanguage, ByVal _graphics As Graphics)
            m_Language = _language
            m_Graphics = _graphics
        End Sub

        Public Sub Draw(ByVal _x As Integer, ByVal _y As Integer, ByVal _width As Integer, ByVal _height As Integer)
            m_Graphics.FillRectangle(New SolidBrush(ColorBackground), _x, _y, _width, _height)
        End Sub
    End Class

End Namespace
