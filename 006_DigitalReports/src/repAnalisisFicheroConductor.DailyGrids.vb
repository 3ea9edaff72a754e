' Supplies the display text and totals for the grids of a driver-file analysis report. Each grid's
' unbound-column handler reads raw row values (minute counts, TimeSpans, activity-type enums,
' infraction objects) and turns them into formatted strings. The driving-days grid also has a
' custom summary handler that adds five minute totals into shared fields and returns one of them
' per summary item, chosen by the item's Tag. The handlers are bound through Handles, so they run
' whenever a grid asks for cell or summary values.
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Printing
Imports DigitalRules
Imports System.Globalization
Imports System.Threading

Partial Public Class repAnalisisFicheroConductor
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Used only as a name to match against in the GridView2 handler's Select Case.
    ''' </summary>
    Private WithEvents colTotalDescanso2 As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents RepAnalisisFicheroConductorJornadasTrabajadas1 As repAnalisisFicheroConductorJornadasTrabajadas

    Public Sub New(ByVal _OmplirDiesDeDescansManual As Boolean)
        MyBase.New()
        InitializeComponent()

        ' The flag is assigned after DefineReport runs, so anything DefineReport reads from it
        ' would still see the field's earlier value.
        DefineReport()
        m_OmplirDiesDeDescansManual = _OmplirDiesDeDescansManual
    End Sub

#Region "Jornadas de conducción"
    ''' <summary>
    ''' Fills the computed columns of the driving-days grid. When the grid writes a value back
    ''' (IsGetData False), the handler returns, so edits are dropped.
    ''' </summary>
    Private Sub GridView5_CustomUnboundColumnData(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gvJornadasDeConduccion.CustomUnboundColumnData
        If e.IsGetData = False Then
            Return
        End If
        Dim view As ColumnView = CType(sender, ColumnView)

        ' The week number depends on the current thread culture's CalendarWeekRule and
        ' FirstDayOfWeek, so the same date can fall in a different week on another machine.
        Dim ci As CultureInfo = Thread.CurrentThread.CurrentCulture

        ' Any exception, such as a null date that fails CDate, is caught and ignored, leaving that
        ' cell with no value.
        Try
            If e.Column Is cSemana Then
                Dim BeginDateOfFirstDisk As Date = CDate(view.GetRowCellValue(e.RowHandle, "BeginDateOfFirstDisk"))
                Dim intWeekNumber As Integer = ci.Calendar.GetWeekOfYear(BeginDateOfFirstDisk, ci.DateTimeFormat.CalendarWeekRule, ci.DateTimeFormat.FirstDayOfWeek)
                Dim intWeekYear As Integer = BeginDateOfFirstDisk.Year
                ' A January date that the calendar places in week 52 or 53 belongs to the previous
                ' year's last week. For example, a date in January 2021 reported as week 53 is
                ' labelled 2020-53 rather than 2021-53.
                If BeginDateOfFirstDisk.Month = 1 AndAlso intWeekNumber >= 52 Then
                    intWeekYear -= 1
                End If
                ' Produces a zero-padded "yyyy-ww" key such as 2020-05, so sorting the text also
                ' sorts chronologically.
                e.Value = intWeekYear.ToString("0000") & "-" & intWeekNumber.ToString("00")
            ElseIf e.Column Is cBeginDate Then
                Dim BeginDateOfFirstDisk As Date = CDate(view.GetRowCellValue(e.RowHandle, "BeginDateOfFirstDisk"))
                Dim dayString As String = Util.LongDate(BeginDateOfFirstDisk)
                e.Value = dayString
            ElseIf e.Column Is cMinutesDrive Then
                ' Each minutes column is turned into hours-and-minutes text. The underlying field
                ' stays an integer so summaries can still add it.
                Dim Minutes As Integer = CInt(view.GetRowCellValue(e.RowHandle, "MinutesDrive"))
                e.Value = DigitalTacho.Util.GethhmmFromMinutes(Minutes)
            ElseIf e.Column Is cMinutesPause Then
                Dim Minutes As Integer = CInt(view.GetRowCellValue(e.RowHandle, "MinutesPause"))
                e.Value = DigitalTacho.Util.GethhmmFromMinutes(Minutes)
            ElseIf e.Column Is cMinutesWork Then
                Dim Minutes As Integer = CInt(view.GetRowCellValue(e.RowHandle, "MinutesWork"))
                e.Value = DigitalTacho.Util.GethhmmFromMinutes(Minutes)
            ElseIf e.Column Is cMinutesAvailable Then
                Dim Minutes As Integer = CInt(view.GetRowCellValue(e.RowHandle, "MinutesAvailable"))
                e.Value = DigitalTacho.Util.GethhmmFromMinutes(Minutes)
            ElseIf e.Column Is cMinutesCDT Then
                Dim Minutes As Integer = CInt(view.GetRowCellValue(e.RowHandle, "MinutesCDT"))
                e.Value = DigitalTacho.Util.GethhmmFromMinutes(Minutes)
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Running totals shared by every summary item on gvJornadasDeConduccion. They are reset on
    ''' each Start, so their values only hold within one Start–Calculate–Finalize pass.
    ''' </summary>
    Dim sumaDrive As Integer = 0
    Dim sumaPause As Integer = 0
    Dim sumaWork As Integer = 0
    Dim sumaAvailable As Integer = 0
    Dim sumaCDT As Integer = 0
    ''' <summary>
    ''' The grid runs this in three steps for each summary item: Start, then Calculate once per row,
    ''' then Finalize. Every item adds up all five fields, and its Tag (0 to 4) picks which total it
    ''' shows. A Tag outside that range leaves TotalValue unset. A Nothing Tag converts to 0, the
    ''' driving total.
    ''' </summary>
    Private Sub GridView5_CustomSummaryCalculate(ByVal sender As System.Object, ByVal e As DevExpress.Data.CustomSummaryEventArgs) Handles gvJornadasDeConduccion.CustomSummaryCalculate
        Dim gs As DevExpress.XtraGrid.GridSummaryItem = CType(e.Item, DevExpress.XtraGrid.GridSummaryItem)
        Dim iTag As Integer = Convert.ToInt32(gs.Tag)
        Dim view As GridView = CType(sender, GridView)

        If e.SummaryProcess = CustomSummaryProcess.Start Then
            sumaDrive = 0
            sumaPause = 0
            sumaWork = 0
            sumaAvailable = 0
            sumaCDT = 0
        End If
        'Calculating the value
        If e.SummaryProcess = CustomSummaryProcess.Calculate Then
            ' Convert.ToInt32 turns a Nothing cell into 0, so missing values add nothing to the
            ' total.
            sumaDrive += Convert.ToInt32(view.GetRowCellValue(e.RowHandle, "MinutesDrive"))
            sumaPause += Convert.ToInt32(view.GetRowCellValue(e.RowHandle, "MinutesPause"))
            sumaWork += Convert.ToInt32(view.GetRowCellValue(e.RowHandle, "MinutesWork"))
            sumaAvailable += Convert.ToInt32(view.GetRowCellValue(e.RowHandle, "MinutesAvailable"))
            sumaCDT += Convert.ToInt32(view.GetRowCellValue(e.RowHandle, "MinutesCDT"))
        End If
        'Finalization - a chance to set the final resulting value
        If e.SummaryProcess = CustomSummaryProcess.Finalize Then
            ' Example: rows with MinutesDrive 90 and 45 give sumaDrive 135, which the Tag 0 item
            ' shows as the hhmm text for 135 minutes.
            Select Case iTag
                Case 0
                    e.TotalValue = DigitalTacho.Util.GethhmmFromMinutes(sumaDrive)
                Case 1
                    e.TotalValue = DigitalTacho.Util.GethhmmFromMinutes(sumaPause)
                Case 2
                    e.TotalValue = DigitalTacho.Util.GethhmmFromMinutes(sumaWork)
                Case 3
                    e.TotalValue = DigitalTacho.Util.GethhmmFromMinutes(sumaAvailable)
                Case 4
                    e.TotalValue = DigitalTacho.Util.GethhmmFromMinutes(sumaCDT)
            End Select
        End If

    End Sub
#End Region

    Private Sub DefineReport()
    End Sub


    ''' <summary>
    ''' Matches columns by Name instead of by reference, so each column's Name property must be
    ''' unique within the view. Cell values arrive as Object and are converted implicitly. A Nothing
    ''' cell becomes a zero TimeSpan.
    ''' </summary>
    Private Sub GridView1_CustomUnboundColumnData(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gvResumenDeDescansos.CustomUnboundColumnData
        Dim view As ColumnView = CType(sender, ColumnView)
        If e.IsGetData Then

            Select Case e.Column.Name
                Case Me.colTotalConduccion.Name
                    Dim TotalConduccion As TimeSpan = view.GetRowCellValue(e.RowHandle, "TotalConduccion")
                    e.Value = DigitalRules.Util.FormatTimeSpan(TotalConduccion)
                Case Me.colMaximoConduccion.Name
                    Dim MaximoConduccion As TimeSpan = view.GetRowCellValue(e.RowHandle, "MaximoConduccion")
                    e.Value = DigitalRules.Util.FormatTimeSpan(MaximoConduccion)

                Case Me.colInfraccionDetalle.Name
                    ' Shows the infraction as "Id. Nombre". When there is no infraction, the cell
                    ' stays empty.
                    Dim InfraccionDetalle As Infraccion = view.GetRowCellValue(e.RowHandle, "InfraccionDetalle")
                    If Not InfraccionDetalle Is Nothing Then
                        e.Value = InfraccionDetalle.IdInfraccion & ". " & InfraccionDetalle.Nombre
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same formatting as the rest-summary handler, plus an activity-type column whose label comes
    ''' from getTipo.
    ''' </summary>
    Private Sub GridView1_CustomUnboundColumnData_1(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GridView1.CustomUnboundColumnData
        Dim view As ColumnView = CType(sender, ColumnView)
        If e.IsGetData Then

            Select Case e.Column.Name
                Case Me.colTotalConduccion1.Name
                    Dim TotalConduccion As TimeSpan = view.GetRowCellValue(e.RowHandle, "TotalConduccion")
                    e.Value = DigitalRules.Util.FormatTimeSpan(TotalConduccion)
                Case Me.colMaximoConduccion1.Name
                    Dim MaximoConduccion As TimeSpan = view.GetRowCellValue(e.RowHandle, "MaximoConduccion")
                    e.Value = DigitalRules.Util.FormatTimeSpan(MaximoConduccion)
                Case Me.colTipoDeActividad1.Name
                    Dim TipoActividad As DigitalRules.Util.TipoActividad = view.GetRowCellValue(e.RowHandle, "TipoActividad")
                    e.Value = getTipo(TipoActividad)
                Case Me.colInfraccionDetalle1.Name
                    Dim InfraccionDetalle As Infraccion = view.GetRowCellValue(e.RowHandle, "InfraccionDetalle")
                    If Not InfraccionDetalle Is Nothing Then
                        e.Value = InfraccionDetalle.IdInfraccion & ". " & InfraccionDetalle.Nombre
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Maps an activity type to a localized label from the FileReports resources. Several types
    ''' share one label; for example, CDT, InicioJornada and Tren all map to the "Normal" text.
    ''' Types not listed fall back to the enum member's name. It is Shared, so it can be called
    ''' without a report instance.
    ''' </summary>
    Friend Shared Function getTipo(ByVal p_tipo As DigitalRules.Util.TipoActividad) As String
        Select Case p_tipo
            Case DigitalRules.Util.TipoActividad.CDT
                Return My.Resources.FileReports.TipoActividadNormal
            Case DigitalRules.Util.TipoActividad.EsperaEuropa
                Return My.Resources.FileReports.TipoActividadNormal
            Case DigitalRules.Util.TipoActividad.Ferry
                Return My.Resources.FileReports.TipoActividadExtendida
            Case DigitalRules.Util.TipoActividad.FinEsperaEuropa
                Return My.Resources.FileReports.TipoActividadNormal
            Case DigitalRules.Util.TipoActividad.FueraJornada
                Return My.Resources.FileReports.TipoActividadEnEquipo
            Case DigitalRules.Util.TipoActividad.Fraccionamiento
                Return My.Resources.FileReports.TipoActividadFraccionado
            Case DigitalRules.Util.TipoActividad.InicioJornada
                Return My.Resources.FileReports.TipoActividadNormal
            Case DigitalRules.Util.TipoActividad.Pausa
                Return My.Resources.FileReports.TipoActividadReducido
            Case DigitalRules.Util.TipoActividad.Tren
                Return My.Resources.FileReports.TipoActividadNormal
            Case DigitalRules.Util.TipoActividad.Disponibilidad
                Return My.Resources.FileReports.TipoActividadReducido
            Case Else
                Return p_tipo.ToString

        End Select
    End Function

    ''' <summary>
    ''' Formats the rest grid: total and minimum rest durations, the activity-type label and an
    ''' infraction note.
    ''' </summary>
    Private Sub GridView1_CustomUnboundColumnData_2(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GridView2.CustomUnboundColumnData
        Dim view As ColumnView = CType(sender, ColumnView)
        If e.IsGetData Then

            Select Case e.Column.Name
                Case Me.colTotalDescanso2.Name
                    Dim TotalDescanso As TimeSpan = view.GetRowCellValue(e.RowHandle, "TotalDescanso")
                    e.Value = DigitalRules.Util.FormatTimeSpan(TotalDescanso)
                Case Me.colMinimoDescanso2.Name
                    Dim Minimo As TimeSpan = view.GetRowCellValue(e.RowHandle, "MinimoDescanso")
                    e.Value = DigitalRules.Util.FormatTimeSpan(Minimo)
                Case Me.colTipoDeActividad2.Name
                    Dim TipoActividad As DigitalRules.Util.TipoActividad = view.GetRowCellValue(e.RowHandle, "TipoActividad")
                    e.Value = getTipo(TipoActividad)
                Case Me.colInfraccionDetalle2.Name
                    Dim InfraccionDetalle As Infraccion = view.GetRowCellValue(e.RowHandle, "InfraccionDetalle")
                    ' The pause-unification marker is written first, and an infraction, when
                    ' present, overwrites it. The marker therefore only shows on rows that have no
                    ' infraction.
                    Dim UnificacionDePausas As Boolean = view.GetRowCellValue(e.RowHandle, "UnioDePausesPerInterrupcions")
                    If UnificacionDePausas Then
                        e.Value = "* " & My.Resources.FileReports.UnificacionDescansos
                    End If

                    If Not InfraccionDetalle Is Nothing Then
                        e.Value = InfraccionDetalle.IdInfraccion & ". " & InfraccionDetalle.Nombre
                    End If
            End Select
        End If
    End Sub

End Class
