' Stand-in for the maker's DigitalTacho library (not to be had): the 24-hour disc of a day's activities.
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

        ''' <summary>
        ''' Draws the disc in the rectangle: a 24-hour dial (00:00 at the top, clockwise) whose ring holds each activity
        ''' of each subdisc from its start to the next change (the last one to the subdisc's end) in its colour, with a
        ''' mark for each hour (and quarter with ViewDetailedHours), the hour numbers around it, the day in the middle
        ''' and, with ViewSumatoryHours, the time summed per activity under it.
        ''' </summary>
        Public Sub Draw(ByVal _x As Integer, ByVal _y As Integer, ByVal _width As Integer, ByVal _height As Integer)
            Dim g As Graphics = m_Graphics
            Dim size As Single = Math.Min(_width, _height)
            Dim cx As Single = _x + _width / 2.0F, cy As Single = _y + _height / 2.0F
            Dim outer As Single = size * 0.4F, inner As Single = size * 0.26F
            Dim minutes As New Dictionary(Of eActivitatInfo, Double)
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Using b As New SolidBrush(ColorBackground)
                g.FillRectangle(b, _x, _y, _width, _height)
            End Using

            If Disco IsNot Nothing Then
                Dim dayBegin As Date = Disco.Day.Date, dayEnd As Date = Disco.Day.Date.AddDays(1)
                For Each sd As SubDisco In Disco.Subdiscos
                    Dim acts As List(Of SubDiscoActivity) = sd.Activities.OrderBy(Function(a) a.Time).ToList()
                    For i As Integer = 0 To acts.Count - 1
                        Dim begin As Date = If(acts(i).Time > dayBegin, acts(i).Time, dayBegin)
                        Dim finish As Date = If(i < acts.Count - 1, acts(i + 1).Time, sd.EndDate)
                        If finish.Second = 59 Then finish = finish.AddSeconds(1)
                        If finish > dayEnd Then finish = dayEnd
                        If finish <= begin Then Continue For
                        Dim act As eActivitatInfo = If(acts(i).Activity > eActivitatInfo.Conduccio, eActivitatInfo.Unknown, acts(i).Activity)
                        Using b As New SolidBrush(ActivityColor(act))
                            g.FillPie(b, cx - outer, cy - outer, 2 * outer, 2 * outer, Angle((begin - dayBegin).TotalMinutes), CSng((finish - begin).TotalMinutes / 4))
                        End Using
                        minutes(act) = If(minutes.ContainsKey(act), minutes(act), 0) + (finish - begin).TotalMinutes
                    Next
                Next
            End If

            Using b As New SolidBrush(ColorBackgroundCercleInt), pen As New Pen(ColorText), font As New Font(FontFamily.GenericSansSerif, size / 38),
                  values As New SolidBrush(ColorTextValues), text As New SolidBrush(ColorText)
                g.FillEllipse(b, cx - inner, cy - inner, 2 * inner, 2 * inner)
                g.DrawEllipse(pen, cx - inner, cy - inner, 2 * inner, 2 * inner)
                g.DrawEllipse(pen, cx - outer, cy - outer, 2 * outer, 2 * outer)
                Dim centred As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                For q As Integer = 0 To 95
                    If q Mod 4 <> 0 AndAlso Not ViewDetailedHours Then Continue For
                    Dim a As Double = Angle(q * 15) * Math.PI / 180
                    Dim len As Single = If(q Mod 24 = 0, size * 0.04F, If(q Mod 4 = 0, size * 0.025F, size * 0.012F))
                    g.DrawLine(pen, cx + CSng(Math.Cos(a)) * outer, cy + CSng(Math.Sin(a)) * outer,
                               cx + CSng(Math.Cos(a)) * (outer + len), cy + CSng(Math.Sin(a)) * (outer + len))
                    If q Mod 4 = 0 Then g.DrawString((q \ 4).ToString(), font, text, cx + CSng(Math.Cos(a)) * size * 0.46F, cy + CSng(Math.Sin(a)) * size * 0.46F, centred)
                Next

                If Disco IsNot Nothing Then
                    Dim lines As New List(Of KeyValuePair(Of eActivitatInfo, String))
                    If ViewSumatoryHours Then
                        For Each act As eActivitatInfo In {eActivitatInfo.Conduccio, eActivitatInfo.TreballDeLaFeina, eActivitatInfo.Disponibilitat, eActivitatInfo.Pausa, eActivitatInfo.Unknown}
                            If minutes.ContainsKey(act) Then lines.Add(New KeyValuePair(Of eActivitatInfo, String)(act, Util.GethhmmFromMinutes(CInt(Math.Round(minutes(act))))))
                        Next
                    End If
                    Dim lineHeight As Single = font.GetHeight(g) * 1.2F
                    Dim top As Single = cy - (lines.Count + 1) * lineHeight / 2
                    g.DrawString(Disco.Day.ToString("d", Culture()), font, text, cx, top + lineHeight / 2, centred)
                    For n As Integer = 0 To lines.Count - 1
                        Dim lineY As Single = top + (n + 1.5F) * lineHeight
                        Using swatch As New SolidBrush(ActivityColor(lines(n).Key))
                            g.FillRectangle(swatch, cx - size * 0.09F, lineY - lineHeight / 3, lineHeight * 2 / 3, lineHeight * 2 / 3)
                        End Using
                        g.DrawString(lines(n).Value, font, values, cx + size * 0.02F, lineY, centred)
                    Next
                End If
            End Using
        End Sub

        ''' <summary>The GDI+ angle (degrees clockwise from 3 o'clock) of a minute of the day on a dial with 00:00 at the top.</summary>
        Private Shared Function Angle(ByVal _minuteOfDay As Double) As Single
            Return CSng(_minuteOfDay / 4 - 90)
        End Function

        Private Function ActivityColor(ByVal _activity As eActivitatInfo) As Color
            Select Case _activity
                Case eActivitatInfo.Conduccio : Return ColorActivityDriver
                Case eActivitatInfo.Disponibilitat : Return ColorActivityDispone
                Case eActivitatInfo.TreballDeLaFeina : Return ColorActivityWork
                Case eActivitatInfo.Pausa : Return ColorActivityPause
                Case Else : Return ColorActivityUnknown
            End Select
        End Function

        ''' <summary>The culture of the disc's language (its value is the culture's LCID), or the current one.</summary>
        Private Function Culture() As Globalization.CultureInfo
            Try
                Return Globalization.CultureInfo.GetCultureInfo(CInt(m_Language))
            Catch ex As ArgumentException
                Return Globalization.CultureInfo.CurrentCulture
            End Try
        End Function

    End Class

End Namespace
