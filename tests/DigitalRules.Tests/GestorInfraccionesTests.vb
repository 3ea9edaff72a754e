Imports DigitalRules
Imports DigitalTacho.Dictionary
Imports DigitalTacho.FileTGD.Dictionary

Public Class GestorInfraccionesTests
    ''' <summary>Activities one after another from _inicio: "C" driving, "D" rest, "T" work, then minutes (e.g. "C270").</summary>
    Private Shared Function Gestor(ByVal _inicio As Date, ByVal ParamArray _tramos() As String) As GestorInfracciones
        ' Each segment begins where the one before ended, because _inicio advances by its minutes.
        ' Any letter other than C or T is read as rest.
        Dim acts As New TimeActivityCollection
        For Each t As String In _tramos
            Dim tipo As eActivitatInfo = If(t(0) = "C"c, eActivitatInfo.Conduccio, If(t(0) = "T"c, eActivitatInfo.TreballDeLaFeina, eActivitatInfo.Descans))
            acts.Add(New TimeActivity With {.DateStart = _inicio, .MinutesActivity = CInt(t.Substring(1)), .Activity = tipo})
            _inicio = _inicio.AddMinutes(CInt(t.Substring(1)))
        Next
        ' Only the activities vary: discs, specific conditions and places are empty, and the RD560
        ' scale applies with Date.MinValue as the last argument.
        Return New GestorInfracciones(acts, New DiscCollection, True, False, Nothing, New List(Of SpecificConditionPeriod), New PlaceCollection, eBaremoSancionador.RD560, Date.MinValue)
    End Function

    Private Shared ReadOnly Lunes As New Date(2024, 1, 1, 6, 0, 0)

    ' The fleet infractions report lists a driver's periods that carry an infraction (006 ItemInfraccionAdapter).
    <Fact>
    Public Sub FiveHoursWithoutBreakIsOneContinuousDrivingInfraction()
        ' 300 minutes of driving with no break passes the 270-minute limit once. The same
        ' Infraccion object appears in both the summary list and the detail list.
        Dim item As New DigitalReports.ItemInfraccionAdapter(1, "Flota", "Conductor", "", "E000000000000000", Gestor(Lunes, "C300", "D1140"))
        Dim i As Infraccion = Assert.Single(item.ResumenDeInfracciones).InfraccionDetalle
        Assert.Same(i, Assert.Single(item.DetalleInfracciones))
        Assert.Equal(Infraccion.TipoInfraccion.ConducionContinuada, i.Tipo)
        Assert.Equal(300, i.ValorActual)
        Assert.Equal(270, i.ValorLimite)
        Assert.Equal("Art. 7", i.ArticuloInfraccion)
    End Sub

    <Fact>
    Public Sub TenHoursAndAHalfOfDrivingInADayPassTheExtendedDailyLimit()
        ' Each 270-minute block is followed by a 45-minute break, so only the day's total counts:
        ' 270 + 270 + 90 = 630 minutes against 600.
        Dim g = Gestor(Lunes, "C270", "D45", "C270", "D45", "C90", "D780")
        Dim i As Infraccion = Assert.Single(g.getInfracciones())
        Assert.Same(i, Assert.Single(g.PeriodosConduccionDiaria).InfraccionDetalle)
        Assert.Equal(630, i.ValorActual)
        Assert.Equal(600, i.ValorLimite)
    End Sub

    <Fact>
    Public Sub AWeekWithinEveryLimitHasNoInfraction()
        Dim dias As New List(Of String)
        For d As Integer = 1 To 5
            ' Days one to four each last 240 + 45 + 240 + 915 = 1440 minutes, and the fifth ends
            ' with 3795 minutes of weekly rest. Driving totals 5 × 480 = 2400 minutes.
            dias.AddRange({"C240", "D45", "C240", If(d < 5, "D915", "D3795")})
        Next
        Dim g = Gestor(Lunes, dias.ToArray())
        Assert.Empty(g.getInfracciones())
        Assert.Equal(5, g.PeriodosConduccionDiaria.Count)
        Assert.Equal(2400, CInt(Assert.Single(g.PeriodosConduccionSemanal).TotalConduccion.TotalMinutes))
        Assert.Single(g.PeriodosDescansoSemanal)
    End Sub

    <Fact>
    Public Sub ADailyRestOfEightHoursIsADailyRestInfraction()
        ' The first day runs 240 + 45 + 240 + 435 + 480 = 1440 minutes, so its rest of 480 falls
        ' short of 540. The next day starts again at 06:00.
        Dim g = Gestor(Lunes, "C240", "D45", "C240", "T435", "D480", "C240", "D720")
        Dim i As Infraccion = Assert.Single(g.getInfracciones())
        Assert.Equal(5, i.IdInfraccion)
        Assert.Equal(480, i.ValorActual)
        Assert.Equal(540, i.ValorLimite)
        Assert.Equal(2, g.PeriodosDescansoDiario.Count)
    End Sub
End Class
