Imports DevExpress.XtraReports.UI
Imports DigitalReports

''' <summary>The IPreviewRibbon reports: the caller binds the report's labels to the fields of its rows and calls
''' ShowPreviewRibbon; the report groups, sums and formats them in its preview.</summary>
Public Class PreviewRibbonTests

    ''' <summary>
    ''' Shows a report over the given rows, with each label bound by name to a field of the rows. A
    ''' check box is bound on its Checked property and any other control on Text. Each binding's
    ''' data source is Nothing, so it reads the report's DataSource set just before, and all
    ''' bindings are in place before the preview builds the document.
    ''' </summary>
    Private Shared Function Show(ByVal report As XtraReport, ByVal rows As IEnumerable, ByVal ParamArray binds As (Label As XRControl, Field As String)()) As String
        report.DataSource = rows
        For Each b In binds
            b.Label.DataBindings.Add(New XRBinding(If(TypeOf b.Label Is XRCheckBox, "Checked", "Text"), Nothing, b.Field))
        Next
        ' The DirectCast throws if the report does not implement IPreviewRibbon; the preview's
        ' text is what Shown returns.
        Return Preview.Shown(AddressOf DirectCast(report, IPreviewRibbon).ShowPreviewRibbon)
    End Function

    <Fact>
    Public Sub Actividades()
        Dim r As New repActividades
        ' The anonymous type's property names are the field names bound below; the ticked check
        ' box prints as [X].
        Dim text As String = Show(r, {New With {.Conductor = "PEREZ ANA", .Empresa = "TRANSPORTES SL", .Vacaciones = True}},
                                  (r.lblApellidosNombreConductor, "Conductor"), (r.lblNombreEmpresa, "Empresa"), (r.checkVacaciones, "Vacaciones"))
        Assert.Contains("PEREZ ANA", text)
        Assert.Contains("TRANSPORTES SL", text)
        Assert.Contains("[X]", text)
    End Sub

    ' The document fills the preview window (the ribbon and status bar of the stand-in take no room).
    <Fact>
    Public Sub DocumentFillsThePreviewWindow()
        ' The tick handler is written here instead of using Preview.Shown because the test needs
        ' the window's size and the print control's size, not the text.
        Dim window As Size, view As Size
        Using timer As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each f As RibbonFormReport In Windows.Forms.Application.OpenForms.OfType(Of RibbonFormReport).ToList()
                                           window = f.ClientSize
                                           ' Find searches nested controls too; Single fails
                                           ' unless exactly one control is named PrintControl1.
                                           view = f.Controls.Find("PrintControl1", True).Single.Size
                                           f.Close()
                                       Next
                                   End Sub
            timer.Start()
            DirectCast(New repActividades, IPreviewRibbon).ShowPreviewRibbon()
        End Using
        ' The size check stops a window that never grew from passing just because both sizes are
        ' equal and tiny. Equality then means the print control covers the whole client area.
        Assert.True(window.Width > 200 AndAlso window.Height > 200)
        Assert.Equal(window, view)
    End Sub

    ' Minutes of each day print as hours, and the week's sum below them.
    <Fact>
    Public Sub AnalisisTiempos()
        Dim r As New repAnalisisTiempos
        ' 270 minutes prints 04:30 and 300 prints 05:00, and the week's sum of 270 + 300 = 570
        ' prints 09:30. The vbCrLf pins 04:30 to the end of a printed line.
        Dim text As String = Show(r, {New With {.Conductor = "PEREZ ANA", .Cond = 270}, New With {.Conductor = "PEREZ ANA", .Cond = 300}},
                                  (r.lblConductor, "Conductor"), (r.dCond, "Cond"), (r.dCondSem, "Cond"))
        Assert.Contains("PEREZ ANA", text)
        Assert.Contains("04:30" & vbCrLf, text)
        Assert.Contains("09:30", text)
    End Sub

    ' The speeds of an over-speeding incident print, the maximum in red (after another incident's, in white).
    <Fact>
    Public Sub Incidencies()
        Dim r As New repIncidencies
        ' The over-speeding row comes last, so the label's ForeColor read after the preview closes
        ' is the one set for that row.
        Dim text As String = Show(r, {New With {.Conductor = "PEREZ ANA", .Matricula = "9999ZZZ", .Descripcion = "Otra", .Maxima = 0},
                                      New With {.Conductor = "PEREZ ANA", .Matricula = "9999ZZZ", .Descripcion = "Exceso velocidad", .Maxima = 95}},
                                  (r.lblConductor, "Conductor"), (r.lblMatricula, "Matricula"), (r.lblDescripcio, "Descripcion"), (r.lblVelocitatMaxima, "Maxima"))
        For Each value As String In {"PEREZ ANA", "9999ZZZ", "Exceso velocidad", "95"}
            Assert.Contains(value, text)
        Next
        Assert.Equal(Color.FromArgb(167, 0, 67), r.lblVelocitatMaxima.ForeColor)
    End Sub

    <Fact>
    Public Sub Infraccions()
        Dim r As New repInfraccions
        Dim text As String = Show(r, {New With {.Flota = "FLOTA NORTE", .LargeName = "PEREZ ANA", .Infraccion = "Conducción diaria", .Detalle = "10:30 (09:00)"}},
                                  (r.lblFlotaGrup, "Flota"), (r.lblConductor, "LargeName"), (r.xInfraccio, "Infraccion"), (r.xDLin1, "Detalle"))
        For Each value As String In {"FLOTA NORTE", "PEREZ ANA", "Conducción diaria", "10:30 (09:00)"}
            Assert.Contains(value, text)
        Next
    End Sub

    <Fact>
    Public Sub KmsAnuales()
        Dim rows = {New With {.Matricula = "9999ZZZ", .KmsIniciales = 118000, .KmsFinales = 120500, .Total = 2500, .OnlyVehicle = True, .AlgunaIncoherencia = False}}
        ' repKmsAnuales takes its rows in its constructor, so the bindings are added here by hand
        ' on Text and the preview is opened without Show.
        Dim r As New repKmsAnuales(rows)
        For Each b In {(r.Matricula, "Matricula"), (r.BeginKms, "KmsIniciales"), (r.EndKms, "KmsFinales"), (r.Total, "Total")}
            b.Item1.DataBindings.Add(New XRBinding("Text", Nothing, b.Item2))
        Next
        Dim text As String = Preview.Shown(AddressOf r.ShowPreviewRibbon)
        ' The kilometres print as plain digits; the Total of 2500 is the data's 120500 - 118000.
        For Each value As String In {"9999ZZZ", "118000", "120500", "2500"}
            Assert.Contains(value, text)
        Next
    End Sub

    ' A km reading of -1 prints as "no data".
    <Fact>
    Public Sub KmsPerConductor()
        Dim r As New repKmsPerConductor
        ' A BeginKms of -1 prints as "no data rep", while EndKms prints its number.
        Dim text As String = Show(r, {New With {.Flota = "FLOTA NORTE", .Conductor = "PEREZ ANA", .BeginDate = New Date(2024, 3, 4), .Matricula = "9999ZZZ", .BeginKms = -1, .EndKms = 123900}},
                                  (r.lblConductor, "Conductor"), (r.lblMatricula, "Matricula"), (r.xBKms, "BeginKms"), (r.xEKms, "EndKms"))
        For Each value As String In {"PEREZ ANA", "9999ZZZ", "no data rep", "123900"}
            Assert.Contains(value, text)
        Next
    End Sub

    <Fact>
    Public Sub KmsPerVehicle()
        Dim r As New repKmsPerVehicle
        ' Here EndKms is -1 and BeginKms prints its number.
        Dim text As String = Show(r, {New With {.Flota = "FLOTA NORTE", .Matricula = "9999ZZZ", .BeginDate = New Date(2024, 3, 4), .Conductor = "PEREZ ANA", .BeginKms = 123500, .EndKms = -1}},
                                  (r.lblMatricula, "Matricula"), (r.lblConductor, "Conductor"), (r.xBKms, "BeginKms"), (r.xEKms, "EndKms"))
        For Each value As String In {"PEREZ ANA", "9999ZZZ", "123500", "no data rep"}
            Assert.Contains(value, text)
        Next
    End Sub

    ' Two sessions of one day: each prints its driving minutes, the day and the week their sum as hours.
    <Fact>
    Public Sub ResumenTiempos()
        ' BeginSeconds values of 21600 and 37800 are 06:00 and 10:30 on the same day and week.
        ' Driving of 240 + 270 = 510 minutes prints 08:30 as both the day's and the week's total.
        Dim rows = {New With {.VisualNameXOF = "PEREZ ANA", .Week = 10, .DateDisk = New Date(2024, 3, 4), .BeginSeconds = 21600, .Drive = 240},
                    New With {.VisualNameXOF = "PEREZ ANA", .Week = 10, .DateDisk = New Date(2024, 3, 4), .BeginSeconds = 37800, .Drive = 270}}
        Dim check = Sub(text As String)
                        For Each value As String In {"PEREZ ANA", "240", "270", "08:30"}
                            Assert.Contains(value, text)
                        Next
                    End Sub
        ' Both reports take the fleet name in their constructor and are checked on the same rows
        ' and fields.
        Dim r As New repResumenTiempos("FLOTA NORTE")
        check(Show(r, rows, (r.lblConductor, "VisualNameXOF"), (r.dTotalDrive, "Drive"), (r.TotalDrive, "Drive"), (r.WeekDrive, "Drive")))
        Dim e As New repResumenTiemposEfectivos("FLOTA NORTE")
        check(Show(e, rows, (e.lblConductor, "VisualNameXOF"), (e.dTotalDrive, "Drive"), (e.TotalDrive, "Drive"), (e.WeekDrive, "Drive")))
    End Sub

    ' The effective work of the rows is summed in minutes in the group footer.
    <Fact>
    Public Sub HoresTreballEfectives()
        Dim r As New repHoresTreballEfectives("FLOTA NORTE")
        ' Both rows share one group key, so 480 + 390 = 870 minutes prints 14:30 in the footer.
        Dim rows = {New With {.FlotaConductorAndAnyMes = "FLOTA NORTE PEREZ ANA 2024/03", .Week = 10, .BeginSeconds = 21600, .Conductor = "PEREZ ANA", .Minutos = 480},
                    New With {.FlotaConductorAndAnyMes = "FLOTA NORTE PEREZ ANA 2024/03", .Week = 10, .BeginSeconds = 50400, .Conductor = "PEREZ ANA", .Minutos = 390}}
        Dim text As String = Show(r, rows, (r.lblConductor, "Conductor"), (r.lblTotalMes, "Minutos"))
        Assert.Contains("PEREZ ANA", text)
        Assert.Contains("14:30", text)
    End Sub

End Class
