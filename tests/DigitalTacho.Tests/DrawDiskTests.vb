Imports DigitalTacho.DrawDisk
Imports DigitalTacho.FileTGD
Imports DigitalTacho.FileTGD.Dictionary

''' <summary>The 24-hour disc of the daily detail report, built the way the report builds it from a driver card's day.</summary>
Public Class DrawDiskTests

    ' 1 March: rest, driving 08:00-10:00, rest. With no vehicle the day is one simulated session; the report puts each
    ' activity into the session it starts in and draws the disc on a 380-pixel bitmap.
    <Fact>
    Public Sub DrivingAndRestFillTheirArcs()
        Dim day As New Date(2024, 3, 1)
        Dim card As New FileCard(WriteTemp("card.ddd", DriverCardFile("GARCÍA", "JUAN",
            DriverActivityData(40, 0, DailyRecord(day, 120, Change(0, 0, 0), Change(3, 8, 0), Change(0, 10, 0))))), False, False, False)

        Dim sessions As List(Of DrivingSessionComplet) = card.GetDrivingSessions(day, False)
        Dim subdiscos As List(Of SubDisco) = sessions.Select(Function(s, n) New SubDisco(n, eCardSlotNumber.ConductorIndex, s.BeginTime, s.EndTime,
            False, s.BeginKms, s.EndKms, s.beginNation.Description, s.endNation.Description, 0, 0)).ToList()
        For Each a As ActivityRecordInfo In card.GetActivitiesInfo(day, sessions)
            Dim ini As Date = day.AddMinutes(a.Minuts)
            subdiscos.First(Function(sd) ini >= sd.BeginDate AndAlso ini < sd.EndDate).Activities.Add(a.Activitat, ini, a.CardSlotNumber, a.DrivingMode, a.IsManual)
        Next
        Dim disco As New Disco()
        disco.SetValues(day, -1, card.Identification.Holder.LargeName, card.Identification.FullCardNumber.CardNumber.Number14, String.Empty, False, eCardSlotNumber.ConductorIndex)
        subdiscos.ForEach(Sub(sd) disco.Subdiscos.Add(sd))

        Using bmp As New Drawing.Bitmap(380, 380, Drawing.Imaging.PixelFormat.Format24bppRgb), g As Drawing.Graphics = Drawing.Graphics.FromImage(bmp)
            Dim disc As New DrawObject(Ixtavex.Common.Idioma.eLanguage.Spanish, g) With {
                .ColorBackground = Drawing.Color.WhiteSmoke, .ColorBackgroundCercleInt = Drawing.Color.WhiteSmoke, .Disco = disco,
                .ColorActivityDriver = Drawing.Color.Red, .ColorActivityPause = Drawing.Color.Lime, .ColorActivityDispone = Drawing.Color.Blue,
                .ColorActivityWork = Drawing.Color.Yellow, .ColorActivityUnknown = Drawing.Color.Gray, .ViewSumatoryHours = True}
            disc.Draw(0, 0, 380, 380)
            ' 00:00 at the top, clockwise: 09:00 lies at 135 degrees, 12:00 straight down, in the middle of the ring.
            Dim at = Function(hour As Double) bmp.GetPixel(CInt(190 + 125 * Math.Sin(hour * Math.PI / 12)), CInt(190 - 125 * Math.Cos(hour * Math.PI / 12))).ToArgb()
            Assert.Equal(Drawing.Color.Red.ToArgb(), at(9))
            Assert.Equal(Drawing.Color.Lime.ToArgb(), at(12))
        End Using
    End Sub

End Class
