Imports DigitalReports
Imports DigitalReports.SampleData
Imports DigitalReports.SampleData.itemReportAvisosProximasDescargasAvisos
Imports DigitalTacho.FileTGD

''' <summary>factoryReport's reports from content that implements their interfaces, and the fleet infractions report.</summary>
Public Class DataReportTests

    ''' <summary>
    ''' The two vehicles are listed with the south fleet first, the reverse of the order in which
    ''' the test expects the fleets to appear in the output.
    ''' </summary>
    Private Class Kms
        Implements KmsInicioFinPeriodo.IReport
        Public ReadOnly Property FechaInicial As Date = New Date(2024, 1, 1) Implements KmsInicioFinPeriodo.IReport.FechaInicial
        Public ReadOnly Property FechaFinal As Date = New Date(2024, 3, 31) Implements KmsInicioFinPeriodo.IReport.FechaFinal
        ''' <summary>
        ''' The arguments are fleet, plate, first and last day, and start and end kilometres. The
        ''' differences 51000 − 50000 = 1000 and 120500 − 118000 = 2500 are the totals checked
        ''' below.
        ''' </summary>
        Public ReadOnly Property Kilometraje As New List(Of KmsInicioFinPeriodo.IKilometraje) From {
            New itemReportKmsInicioFinPeriodo("FLOTA SUR", "5678XYZ", New Date(2024, 1, 3), New Date(2024, 3, 29), 50000, 51000),
            New itemReportKmsInicioFinPeriodo("FLOTA NORTE", "1234ABC", New Date(2024, 1, 2), New Date(2024, 3, 30), 118000, 120500)} Implements KmsInicioFinPeriodo.IReport.Kilometraje
    End Class

    ''' <summary>One fleet with one driver (who stands for his one infraction too).</summary>
    Private Class PorConductor
        Implements ResumenInfraccionesPorConductor.IReport, ResumenInfraccionesPorConductor.IFlota
        Public ReadOnly Property FechaInicio As Date = New Date(2024, 3, 4, 6, 0, 0) Implements ResumenInfraccionesPorConductor.IReport.FechaInicio
        Public ReadOnly Property FechaFin As Date = New Date(2024, 3, 4, 15, 0, 0) Implements ResumenInfraccionesPorConductor.IReport.FechaFin
        ''' <summary>
        ''' The class lists itself as its only fleet, so one object serves as both the report and
        ''' the fleet.
        ''' </summary>
        Public ReadOnly Property Flotas As List(Of ResumenInfraccionesPorConductor.IFlota) = New List(Of ResumenInfraccionesPorConductor.IFlota) From {Me} Implements ResumenInfraccionesPorConductor.IReport.Flotas
        ''' <summary>
        ''' Left at its default, False, so the report is not asked for a page break per driver.
        ''' </summary>
        Public ReadOnly Property SaltoDePaginaPorConductor As Boolean Implements ResumenInfraccionesPorConductor.IReport.SaltoDePaginaPorConductor
        Public ReadOnly Property Nombre As String = "FLOTA NORTE" Implements ResumenInfraccionesPorConductor.IFlota.Nombre
        ''' <summary>
        ''' Each Conductor lists itself as its one infraction, which completes the report → fleet →
        ''' driver → infraction chain with just two classes.
        ''' </summary>
        Public ReadOnly Property Conductores As List(Of ResumenInfraccionesPorConductor.IConductor) = New List(Of ResumenInfraccionesPorConductor.IConductor) From {New Conductor} Implements ResumenInfraccionesPorConductor.IFlota.Conductores
    End Class

    Private Class Conductor
        Implements ResumenInfraccionesPorConductor.IConductor, ResumenInfraccionesPorConductor.IInfraccion
        Public ReadOnly Property Nombre As String = "PEREZ ANA" Implements ResumenInfraccionesPorConductor.IConductor.Nombre
        Public ReadOnly Property ExternalCode As String = "X7" Implements ResumenInfraccionesPorConductor.IConductor.ExternalCode
        Public ReadOnly Property NombreAndExternalCode As String = "PEREZ ANA (X7)" Implements ResumenInfraccionesPorConductor.IConductor.NombreAndExternalCode
        Public ReadOnly Property Infracciones As List(Of ResumenInfraccionesPorConductor.IInfraccion) = New List(Of ResumenInfraccionesPorConductor.IInfraccion) From {Me} Implements ResumenInfraccionesPorConductor.IConductor.Infracciones
        Public ReadOnly Property FechaInicio As Date = New Date(2024, 3, 4, 6, 0, 0) Implements ResumenInfraccionesPorConductor.IInfraccion.FechaInicio
        Public ReadOnly Property FechaFin As Date = New Date(2024, 3, 4, 15, 0, 0) Implements ResumenInfraccionesPorConductor.IInfraccion.FechaFin
        Public ReadOnly Property Infraccion As String = "Conducción ininterrumpida" Implements ResumenInfraccionesPorConductor.IInfraccion.Infraccion
        Public ReadOnly Property DescripcionLimite As String = "04:30h" Implements ResumenInfraccionesPorConductor.IInfraccion.DescripcionLimite
        Public ReadOnly Property DescripcionTiempo As String = "08:30h" Implements ResumenInfraccionesPorConductor.IInfraccion.DescripcionTiempo
        ''' <summary>
        ''' The description strings are passed through unchanged, and the test looks for them
        ''' verbatim in the preview.
        ''' </summary>
        Public ReadOnly Property DescripcionImporte As String = "1.001 - 2.000 €" Implements ResumenInfraccionesPorConductor.IInfraccion.DescripcionImporte
    End Class

    Private Class PorGravedad
        Implements ResumenInfraccionesPorGravedad.IReport, ResumenInfraccionesPorGravedad.IFlota, ResumenInfraccionesPorGravedad.IInfraccion
        Public ReadOnly Property FechaInicial As Date = New Date(2024, 3, 1) Implements ResumenInfraccionesPorGravedad.IReport.FechaInicial
        Public ReadOnly Property FechaFinal As Date = New Date(2024, 3, 31) Implements ResumenInfraccionesPorGravedad.IReport.FechaFinal
        ''' <summary>
        ''' The same object is the report, its one fleet and that fleet's one infraction, since
        ''' Infracciones on 453 also lists Me.
        ''' </summary>
        Public ReadOnly Property Flotas As List(Of ResumenInfraccionesPorGravedad.IFlota) = New List(Of ResumenInfraccionesPorGravedad.IFlota) From {Me} Implements ResumenInfraccionesPorGravedad.IReport.Flotas
        Public ReadOnly Property NombreFlota As String = "FLOTA NORTE" Implements ResumenInfraccionesPorGravedad.IFlota.NombreFlota
        Public ReadOnly Property Infracciones As List(Of ResumenInfraccionesPorGravedad.IInfraccion) = New List(Of ResumenInfraccionesPorGravedad.IInfraccion) From {Me} Implements ResumenInfraccionesPorGravedad.IFlota.Infracciones
        Public ReadOnly Property ImporteAAvaluarMax As Integer = 2000 Implements ResumenInfraccionesPorGravedad.IInfraccion.ImporteAAvaluarMax
        Public ReadOnly Property ImporteAAvaluarMin As Integer = 1001 Implements ResumenInfraccionesPorGravedad.IInfraccion.ImporteAAvaluarMin
        Public ReadOnly Property Conductor As String = "PEREZ ANA" Implements ResumenInfraccionesPorGravedad.IInfraccion.Conductor
        Public ReadOnly Property ConductorAndExternalCode As String = "PEREZ ANA (X7)" Implements ResumenInfraccionesPorGravedad.IInfraccion.ConductorAndExternalCode
        Public ReadOnly Property ExternalCode As String = "X7" Implements ResumenInfraccionesPorGravedad.IInfraccion.ExternalCode
        Public ReadOnly Property FechaInicio As Date = New Date(2024, 3, 4, 6, 0, 0) Implements ResumenInfraccionesPorGravedad.IInfraccion.FechaInicio
        Public ReadOnly Property FechaFin As Date = New Date(2024, 3, 4, 15, 0, 0) Implements ResumenInfraccionesPorGravedad.IInfraccion.FechaFin
        Public ReadOnly Property Infraccion As String = "Conducción diaria" Implements ResumenInfraccionesPorGravedad.IInfraccion.Infraccion
        Public ReadOnly Property Limite As String = "09:00h" Implements ResumenInfraccionesPorGravedad.IInfraccion.Limite
        Public ReadOnly Property Tiempo As String = "10:30h" Implements ResumenInfraccionesPorGravedad.IInfraccion.Tiempo
        ''' <summary>
        ''' Only this amount text, not the numeric bounds above, is looked for in the preview.
        ''' </summary>
        Public ReadOnly Property Importe As String = "401 - 600 €" Implements ResumenInfraccionesPorGravedad.IInfraccion.Importe
        Public ReadOnly Property Gravedad As Integer = 2 Implements ResumenInfraccionesPorGravedad.IInfraccion.Gravedad
    End Class

    ''' <summary>The notices of two fleets, each fleet's list followed by a page break.</summary>
    Private Class NoticesBreakingAfterFleet
        Implements AvisosProximasRevisionesDescargas.IReport
        Public ReadOnly Property Title As String = "Avisos" Implements AvisosProximasRevisionesDescargas.IReport.Title
        Public ReadOnly Property SubTitle As String = "" Implements AvisosProximasRevisionesDescargas.IReport.SubTitle
        Public ReadOnly Property BreakAfterFleet As Boolean = True Implements AvisosProximasRevisionesDescargas.IReport.BreakAfterFleet
        ''' <summary>
        ''' Each fleet has one driver with one sent card-download notice. BreakAfterFleet is True,
        ''' so the test expects the two drivers on different pages.
        ''' </summary>
        Public ReadOnly Property Flotas As AvisosProximasRevisionesDescargas.IFlota() = {Fleet("FLOTA NORTE", "PEREZ ANA"), Fleet("FLOTA SUR", "LOPEZ LUIS")} Implements AvisosProximasRevisionesDescargas.IReport.Flotas
        ''' <summary>
        ''' The builder nests notice → category → driver → fleet, the same nesting DownloadNotices
        ''' builds inline.
        ''' </summary>
        Private Shared Function Fleet(ByVal name As String, ByVal driver As String) As itemReportFlotas
            Return New itemReportFlotas({New itemReportConductorVehiculo({New itemReportCategoria(
                {New itemReportAviso("Enviado", New Date(2024, 3, 4, 9, 30, 0), "600111222")}, "Descarga tarjeta")}, driver)}, name)
        End Function
    End Class

    <Fact>
    Public Sub KmsAtStartAndEndOfPeriod()
        ' Preview.Shown is given the report's DisplayPreview method and returns the text the
        ' preview shows, which the assertions search.
        Dim text As String = Preview.Shown(AddressOf factoryReport.getReport(New Kms).DisplayPreview)
        ' Dates are expected day first. 2500 is 120500 − 118000 for the north fleet's vehicle.
        For Each value As String In {"(01/01/2024 - 31/03/2024)", "1234ABC", "02/01/2024", "118000", "30/03/2024", "120500", "2500"}
            Assert.Contains(value, text)
        Next
        ' Each fleet heads its own vehicles.
        Assert.Matches("Flota: FLOTA NORTE\s+2500\s[^F]*Flota: FLOTA SUR\s+1000\s", text)
    End Sub

    <Fact>
    Public Sub InfractionsPerDriver()
        ' The cast makes the call resolve to the report-interface form of getReport, since the
        ' object also implements the fleet interface.
        Dim text As String = Preview.Shown(AddressOf factoryReport.getReport(CType(New PorConductor, ResumenInfraccionesPorConductor.IReport)).DisplayPreview)
        For Each value As String In {"Flota: FLOTA NORTE", "PEREZ ANA (X7)", "04/03/2024 06:00", "Conducción ininterrumpida", "08:30h", "1.001 - 2.000 €"}
            Assert.Contains(value, text)
        Next
    End Sub

    <Fact>
    Public Sub InfractionsBySeverity()
        Dim text As String = Preview.Shown(AddressOf factoryReport.getReport(CType(New PorGravedad, ResumenInfraccionesPorGravedad.IReport)).DisplayPreview)
        ' The time checked here is the infraction's end time, not its start time.
        For Each value As String In {"FLOTA NORTE", "PEREZ ANA (X7)", "04/03/2024 15:00", "Conducción diaria", "10:30h", "401 - 600 €"}
            Assert.Contains(value, text)
        Next
    End Sub

    <Fact>
    Public Sub DownloadNotices()
        ' This builds the same single fleet, driver, category and notice nesting as the Fleet
        ' helper, but directly as report content.
        Dim content As New itemReportAvisosProximasDescargasAvisos({New itemReportFlotas({New itemReportConductorVehiculo({New itemReportCategoria(
            {New itemReportAviso("Enviado", New Date(2024, 3, 4, 9, 30, 0), "600111222")}, "Descarga tarjeta")}, "PEREZ ANA")}, "FLOTA NORTE")})
        Dim text As String = Preview.Shown(AddressOf factoryReport.getReport(content).DisplayPreview)
        For Each value As String In {"FLOTA NORTE", "PEREZ ANA", "Descarga tarjeta", "Enviado", "600111222"}
            Assert.Contains(value, text)
        Next
        ' Asked to break after each fleet, each fleet's notices begin a page.
        Dim pages As String() = Preview.Shown(AddressOf factoryReport.getReport(New NoticesBreakingAfterFleet).DisplayPreview).Split(vbFormFeed(0))
        ' Assert.Single requires exactly one page that holds this driver without the other, so the
        ' two fleets never share a page.
        Assert.Single(pages, Function(page) page.Contains("PEREZ ANA") AndAlso Not page.Contains("LOPEZ LUIS"))
        ' The mirror check for the second fleet's driver rules out a page break that falls after
        ' the second fleet only.
        Assert.Single(pages, Function(page) page.Contains("LOPEZ LUIS") AndAlso Not page.Contains("PEREZ ANA"))
    End Sub

    ''' <summary>
    ''' Loads one card file and builds the infraction manager from its activities, discs, places and
    ''' specific-condition periods, judged for Spain on the RD560 scale.
    ''' </summary>
    Private Shared Function Gestor(ByVal path As String) As DigitalRules.GestorInfracciones
        Dim card As New FileCard(path, False, False, False)
        Return New DigitalRules.GestorInfracciones(DigitalTacho.CreateCommon.LoadTimeActivities(card), DigitalTacho.Dictionary.DiscCollection.GetDiscs(card.GetDiscs),
            True, False, Country.GetCountry("ES"), card.SpecificConditionsPeriods, DigitalTacho.Dictionary.PlaceCollection.GetPlaces(card.GetPlaces), DigitalRules.eBaremoSancionador.RD560, Date.MinValue)
    End Function

    ' Drivers' cards judged by the rules: each one's periods, with their infractions, in the fleet's report; asked to leave
    ' out drivers without infractions, the one who drove two hours is not listed.
    <Fact>
    Public Sub FleetInfractions()
        ' Writing this card to a temporary file sends it through the same FileCard loading in
        ' Gestor as the other driver's file.
        Dim rested As String = WriteTemp("card.ddd", DriverCardFile("LOPEZ", "ANA", DriverActivityData(40, 0, DailyRecord(New Date(2024, 3, 4), 120, Change(0, 0, 0), Change(3, 8, 0), Change(0, 10, 0)))))
        ' Both items share the fleet and card number and differ only in name, code and card file,
        ' so an absence from the report comes from the second card's activities alone.
        Dim items As New List(Of ItemInfraccionAdapter) From {New ItemInfraccionAdapter(1, "FLOTA NORTE", "GARCÍA JUAN", "X7", CARD_NUMBER_14, Gestor(FileReportTests.DriverFile())),
                                                              New ItemInfraccionAdapter(1, "FLOTA NORTE", "LOPEZ ANA", "X8", CARD_NUMBER_14, Gestor(rested))}
        ' The period covers the whole month, and the four colours and the flags go unchanged to
        ' the report that GetReport builds.
        Dim report = New ManagerRepInfracciones(True, True, True, New Date(2024, 3, 1), New Date(2024, 3, 31), items, Color.Blue, Color.Red, Color.Green, Color.Yellow, True).GetReport()
        ' CreateDocument lays the report out. PrintingSystem.Text is read afterwards, so the
        ' assertions search the laid-out text.
        report.CreateDocument()
        ' Rows are tab-separated: start, end, then the time columns and the rule text. The times
        ' are written month first, unlike the day-first previews. The last row spans seven days
        ' from the day of the infraction.
        For Each value As String In {"FLOTA NORTE", "GARCÍA JUAN " & CARD_NUMBER_14 & " (X7)",
                                     "03/04/2024 06:00:00" & vbTab & "03/04/2024 15:00:00" & vbTab & "08:30" & vbTab & "04:30" & vbTab & "1. Conducción ininterrumpida superior a 4h30",
                                     "03/04/2024 06:00:00" & vbTab & "03/04/2024 15:00:00" & vbTab & "2" & vbTab & "08:30" & vbTab & "09:00" & vbTab & "Tipo actividad normal",
                                     "03/04/2024 15:00:00" & vbTab & "03/05/2024 00:00:00" & vbTab & "2" & vbTab & "09:00" & vbTab & "09:00" & vbTab & "Tipo actividad reducido",
                                     "03/04/2024 00:00:00" & vbTab & "03/11/2024 00:00:00" & vbTab & "08:30" & vbTab & "56:00"}
            Assert.Contains(value, report.PrintingSystem.Text)
        Next
        ' The driver without infractions must be absent from the whole text, headers included, not
        ' only from the rows.
        Assert.DoesNotContain("LOPEZ ANA", report.PrintingSystem.Text)
    End Sub

End Class
