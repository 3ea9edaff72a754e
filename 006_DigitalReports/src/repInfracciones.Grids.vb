' Fills the unbound display columns of the infractions report's grids and decides, for each
' printed detail row, which grids and the detail subreport appear and what they are bound to. The
' constructor stores the display flags and the date range and sets the title. Detail_BeforePrint
' then reads the current row as an ItemInfraccionAdapter, toggles each section through
' ManagerRepInfracciones.DoVisible, and assigns or clears its DataSource. Once a grid is bound, it
' raises CustomUnboundColumnData for its cells, and the handlers here turn values into text:
' TimeSpan fields through DigitalRules.Util.FormatTimeSpan, activity types into names, and
' attached Infraccion objects into an id and name label. The constructor's flags are the state the
' printing code shares, and they are set before any row prints.
#Region " Imports "

Imports System.Drawing.Printing
Imports DigitalTacho

Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports DigitalRules

#End Region

Partial Public Class repInfracciones
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region " Declarations "

#End Region

    ''' <summary>
    ''' ManagerRepInfracciones.GetReport passes the infractions flag before the activities flag.
    ''' </summary>
    Public Sub New(ByVal verDetalleInfracciones As Boolean, ByVal verActividades As Boolean, ByVal noShowEmpty As Boolean, ByVal dataI As Date, ByVal dataF As Date)
        ' InitializeComponent creates the designer controls, including lblTitol, so it has to run
        ' before the title is assigned at the end of this constructor.
        MyBase.New()
        InitializeComponent()
        ' These three flags are read only in Detail_BeforePrint. The infraction flag controls the
        ' detail subreport, the activity flag controls the seven period and condition grids, and
        ' the empty flag decides whether a row with no summarized infractions still prints the
        ' summary section.
        m_verDetalleInfracciones = verDetalleInfracciones
        m_verActividades = verActividades
        m_NoShowReportInfraccionsEmpty = noShowEmpty
        ' The start and end dates are used here only to build the title. Format "d" is the current
        ' culture's short date pattern, so the title reads as the localized resource text followed
        ' by both dates in parentheses, separated by a dash.
        m_fechaInicial = dataI
        m_fechaFinal = dataF
        lblTitol.Text = My.Resources.DigitalReports.Infracciones & " (" & m_fechaInicial.ToString("d") & " - " & m_fechaFinal.ToString("d") & ")"
    End Sub

#Region " Grid 0 - Conducción ininterrumpida "

    ''' <summary>
    ''' Called by the grid for cells of unbound columns, and IsGetData is true when the grid asks
    ''' for a value to display. A column whose Name matches no Case is not given a value by this
    ''' handler.
    ''' </summary>
    Private Sub gvConduccionIninterrumpida_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gvConduccionIninterrumpida.CustomUnboundColumnData
        Dim view As ColumnView = CType(sender, ColumnView)
        If e.IsGetData Then
            Select Case e.Column.Name
                Case colTotalConduccion.Name
                    ' The bound TimeSpan fields are read and rendered as text, so the visible
                    ' column holds the formatted string rather than the raw TimeSpan.
                    Dim TotalConduccion As TimeSpan = view.GetRowCellValue(e.RowHandle, "TotalConduccion")
                    e.Value = DigitalRules.Util.FormatTimeSpan(TotalConduccion)
                Case colMaximoConduccion.Name
                    Dim MaximoConduccion As TimeSpan = view.GetRowCellValue(e.RowHandle, "MaximoConduccion")
                    e.Value = DigitalRules.Util.FormatTimeSpan(MaximoConduccion)
                Case colInfraccionDetalle.Name
                    ' InfraccionDetalle is Nothing for periods without an infraction, and then the
                    ' cell is not filled. Otherwise the id and the name are joined with a period
                    ' and a space, so id 7 with name "X" gives "7. X".
                    Dim infraccionDetalle As Infraccion = CType(view.GetRowCellValue(e.RowHandle, "InfraccionDetalle"), Infraccion)
                    If infraccionDetalle IsNot Nothing Then e.Value = infraccionDetalle.IdInfraccion & ". " & infraccionDetalle.Nombre
            End Select
        End If
    End Sub

#End Region

#Region " Grid 1 - Conducción diaria "

    ''' <summary>
    ''' Follows the same pattern as the uninterrupted-driving grid, plus an activity type column.
    ''' Each grid has its own column instances, which is why these names carry the suffix 1.
    ''' </summary>
    Private Sub gvConduccionDiaria_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gvConduccionDiaria.CustomUnboundColumnData
        Dim view As ColumnView = CType(sender, ColumnView)
        If e.IsGetData Then
            Select Case e.Column.Name
                Case colTotalConduccion1.Name
                    Dim TotalConduccion As TimeSpan = view.GetRowCellValue(e.RowHandle, "TotalConduccion")
                    e.Value = DigitalRules.Util.FormatTimeSpan(TotalConduccion)
                Case colMaximoConduccion1.Name
                    Dim MaximoConduccion As TimeSpan = view.GetRowCellValue(e.RowHandle, "MaximoConduccion")
                    e.Value = DigitalRules.Util.FormatTimeSpan(MaximoConduccion)
                Case colTipoDeActividad1.Name
                    ' The stored value is converted to Integer and then to the TipoActividad enum.
                    ' repAnalisisFicheroConductor.getTipo supplies the display text, so both
                    ' reports label activity types through the same method.
                    Dim tipoDeActividad As DigitalRules.Util.TipoActividad = CType(view.GetRowCellValue(e.RowHandle, "TipoActividad"), Integer)
                    e.Value = repAnalisisFicheroConductor.getTipo(tipoDeActividad)
                Case colInfraccionDetalle1.Name
                    Dim infraccionDetalle As Infraccion = CType(view.GetRowCellValue(e.RowHandle, "InfraccionDetalle"), Infraccion)
                    If infraccionDetalle IsNot Nothing Then e.Value = infraccionDetalle.IdInfraccion & ". " & infraccionDetalle.Nombre
            End Select
        End If
    End Sub

#End Region

#Region " Grid 2 - Descanso diario "

    ''' <summary>
    ''' The infraction text replaces the rest-unification marker when both apply.
    ''' </summary>
    Private Sub gvDescansoDiario_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gvDescansoDiario.CustomUnboundColumnData
        Dim view As ColumnView = CType(sender, ColumnView)
        If e.IsGetData Then
            Select Case e.Column.Name
                Case colTotalDescanso2.Name
                    Dim TotalDescanso As TimeSpan = view.GetRowCellValue(e.RowHandle, "TotalDescanso")
                    e.Value = DigitalRules.Util.FormatTimeSpan(TotalDescanso)
                Case colMinimoDescanso2.Name
                    Dim MinimoDescanso As TimeSpan = view.GetRowCellValue(e.RowHandle, "MinimoDescanso")
                    e.Value = DigitalRules.Util.FormatTimeSpan(MinimoDescanso)
                Case colTipoDeActividad2.Name
                    Dim tipoDeActividad As DigitalRules.Util.TipoActividad = CType(view.GetRowCellValue(e.RowHandle, "TipoActividad"), Integer)
                    e.Value = repAnalisisFicheroConductor.getTipo(tipoDeActividad)
                Case colInfraccionDetalle2.Name
                    ' The marker is set first, so a row with pause unification but no infraction
                    ' still shows "* " plus the localized unification text. A row with neither
                    ' condition gets no value from this handler.
                    Dim UnificacionDePausas As Boolean = view.GetRowCellValue(e.RowHandle, "UnioDePausesPerInterrupcions")
                    If UnificacionDePausas Then e.Value = "* " & My.Resources.FileReports.UnificacionDescansos
                    Dim infraccionDetalle As Infraccion = CType(view.GetRowCellValue(e.RowHandle, "InfraccionDetalle"), Infraccion)
                    If infraccionDetalle IsNot Nothing Then e.Value = infraccionDetalle.IdInfraccion & ". " & infraccionDetalle.Nombre
            End Select
        End If
    End Sub

#End Region

#Region " Grid 3 - Conducción semanal "

    ''' <summary>
    ''' Weekly driving periods use the same four columns and the same formatting as the daily grid,
    ''' read from the same field names in the bound items.
    ''' </summary>
    Private Sub gvConduccionSemanal_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gvConduccionSemanal.CustomUnboundColumnData
        Dim view As ColumnView = CType(sender, ColumnView)
        If e.IsGetData Then
            Select Case e.Column.Name
                Case colTotalConduccion3.Name
                    Dim TotalConduccion As TimeSpan = view.GetRowCellValue(e.RowHandle, "TotalConduccion")
                    e.Value = DigitalRules.Util.FormatTimeSpan(TotalConduccion)
                Case colMaximoConduccion3.Name
                    Dim MaximoConduccion As TimeSpan = view.GetRowCellValue(e.RowHandle, "MaximoConduccion")
                    e.Value = DigitalRules.Util.FormatTimeSpan(MaximoConduccion)
                Case colTipoDeActividad3.Name
                    Dim tipoDeActividad As DigitalRules.Util.TipoActividad = CType(view.GetRowCellValue(e.RowHandle, "TipoActividad"), Integer)
                    e.Value = repAnalisisFicheroConductor.getTipo(tipoDeActividad)
                Case colInfraccionDetalle3.Name
                    Dim infraccionDetalle As Infraccion = CType(view.GetRowCellValue(e.RowHandle, "InfraccionDetalle"), Infraccion)
                    If infraccionDetalle IsNot Nothing Then e.Value = infraccionDetalle.IdInfraccion & ". " & infraccionDetalle.Nombre
            End Select
        End If
    End Sub

#End Region

#Region " Grid 4 - Descanso semanal "

    ''' <summary>
    ''' The detail column of a weekly rest row shows one of two notes: a reduced-rest recovery note
    ''' when a recovery date exists, or the infraction label otherwise.
    ''' </summary>
    Private Sub GridView1_CustomUnboundColumnData_4(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gvDescansoSemanal.CustomUnboundColumnData

        Dim view As ColumnView = CType(sender, ColumnView)
        If e.IsGetData Then
            Select Case e.Column.Name
                Case colTotalDescanso4.Name
                    Dim TotalDescanso As TimeSpan = view.GetRowCellValue(e.RowHandle, "TotalDescanso")
                    e.Value = DigitalRules.Util.FormatTimeSpan(TotalDescanso)

                Case colMinimoDescanso4.Name
                    Dim MinimoDescanso As TimeSpan = view.GetRowCellValue(e.RowHandle, "MinimoDescanso")
                    e.Value = DigitalRules.Util.FormatTimeSpan(MinimoDescanso)

                Case colTipoDeActividad4.Name
                    Dim tipoDeActividad As DigitalRules.Util.TipoActividad = CType(view.GetRowCellValue(e.RowHandle, "TipoActividad"), Integer)
                    e.Value = repAnalisisFicheroConductor.getTipo(tipoDeActividad)

                Case colInfraccionDetalle4.Name
                    Dim recuperacionDescanso As DateTime
                    Dim esRecuperacionDescansosSemanalesReducidosExtranjero As Boolean

                    ' A row without a recovery date holds the default DateTime, which is what
                    ' comparing against Nothing tests in Visual Basic. Only rows with an actual
                    ' date take the recovery branch.
                    recuperacionDescanso = CType(view.GetRowCellValue(e.RowHandle, "RecuperacionDescansoSemanalReducido"), DateTime)

                    If (recuperacionDescanso <> Nothing) Then

                        ' The flag is read only when a date exists, and it chooses between the
                        ' foreign and the domestic recovery resource strings. Both strings get the
                        ' date in the "g" pattern, which is the culture's short date plus short
                        ' time.
                        esRecuperacionDescansosSemanalesReducidosExtranjero = CType(view.GetRowCellValue(e.RowHandle, "IsRecuperacionDescansosSemanalesReducidosExtranjero"), Boolean)

                        If (esRecuperacionDescansosSemanalesReducidosExtranjero = True) Then
                            e.Value = "* " + String.Format(My.Resources.FileReports.DescansoExtRecuFechaFormat, recuperacionDescanso.ToString("g"))
                        Else
                            e.Value = "* " + String.Format(My.Resources.FileReports.DescansoRecuFechaFormat, recuperacionDescanso.ToString("g"))
                        End If
                    Else
                        ' Unlike the daily rest grid, the recovery note wins here: the infraction
                        ' label is shown only when no recovery date is set.
                        Dim infraccionDetalle As Infraccion = CType(view.GetRowCellValue(e.RowHandle, "InfraccionDetalle"), Infraccion)
                        If (Not (infraccionDetalle Is Nothing)) Then
                            e.Value = infraccionDetalle.IdInfraccion & ". " & infraccionDetalle.Nombre
                        End If
                    End If
            End Select
        End If
    End Sub

#End Region

#Region " Cabeceras "

    ''' <summary>
    ''' Centers the text of the header being drawn by setting horizontal alignment on the appearance
    ''' passed in for that header only.
    ''' </summary>
    Private Sub gvJornadasDeConduccion_CustomDrawColumnHeader(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.ColumnHeaderCustomDrawEventArgs)
        e.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    End Sub

#End Region

#Region " Grid 5 Condiciones Específicas "

    ''' <summary>
    ''' Specific-condition rows get a category text and a duration. Ferry entry and exit map to one
    ''' label, out-of-scope entry and exit map to another, and any other type value leaves the
    ''' column unset.
    ''' </summary>
    Private Sub GridView5_CustomUnboundColumnData_1(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gvCondicionesEspecificas.CustomUnboundColumnData
        Dim view As ColumnView = CType(sender, ColumnView)
        If e.IsGetData Then
            Dim condicion As TimeSpan
            Select Case e.Column.Name
                Case colTipo.Name
                    Select Case CInt(view.GetRowCellValue(e.RowHandle, "Type"))
                        Case DigitalRules.Util.TipoCondicionEspecifica.SalidaDeFerry, DigitalRules.Util.TipoCondicionEspecifica.EntradaEnFerry
                            e.Value = My.Resources.DigitalRules.SpecialCondition_Ferry
                        Case DigitalRules.Util.TipoCondicionEspecifica.SalidaFueraDeÁmbito, DigitalRules.Util.TipoCondicionEspecifica.EntradaFueraDeÁmbito
                            e.Value = My.Resources.DigitalRules.SpecialCondition_Out
                        Case Else
                    End Select

                Case colDuracion.Name
                    ' The duration is end minus start, read through the time columns' FieldName
                    ' values rather than hard-coded strings. For example, a start at 08:00 and an
                    ' end at 10:30 give a TimeSpan of 2 hours 30 minutes before formatting.
                    condicion = CType(view.GetRowCellValue(e.RowHandle, colEndTime.FieldName), DateTime) - CType(view.GetRowCellValue(e.RowHandle, colStartTime.FieldName), DateTime)
                    e.Value = DigitalRules.Util.FormatTimeSpan(condicion)
            End Select
        End If

    End Sub

#End Region

#Region " Grid 6 - Conducción-Bisemanal "

    ''' <summary>
    ''' Two-week driving periods reuse the total and maximum driving formatting. This handler fills
    ''' no activity type column.
    ''' </summary>
    Private Sub GridView6_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gvConduccionBisemanal.CustomUnboundColumnData
        Dim view As ColumnView = CType(sender, ColumnView)
        If e.IsGetData Then
            Select Case e.Column.Name
                Case colTotalConduccion5.Name
                    Dim TotalConduccionBisemanal As TimeSpan = view.GetRowCellValue(e.RowHandle, "TotalConduccion")
                    e.Value = DigitalRules.Util.FormatTimeSpan(TotalConduccionBisemanal)
                Case colMaximoConduccion5.Name
                    Dim MaximoConduccionBisemanal As TimeSpan = view.GetRowCellValue(e.RowHandle, "MaximoConduccion")
                    e.Value = DigitalRules.Util.FormatTimeSpan(MaximoConduccionBisemanal)

                Case colInfraccionDetalle5.Name
                    Dim infraccionDetalle As Infraccion = CType(view.GetRowCellValue(e.RowHandle, "InfraccionDetalle"), Infraccion)
                    If (Not (infraccionDetalle Is Nothing)) Then
                        e.Value = infraccionDetalle.IdInfraccion & ". " & infraccionDetalle.Nombre
                    End If
            End Select
        End If
    End Sub

#End Region

#Region " Grid 7 - Tiempos de infracciones "

    ''' <summary>
    ''' The infraction summary grid shows several members of one Infraccion, and InfraccionDetalle
    ''' is fetched once per cell before the Select.
    ''' </summary>
    Private Sub GridView7_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gvInfracciones.CustomUnboundColumnData
        Dim view As ColumnView = CType(sender, ColumnView)
        If e.IsGetData Then

            Dim infraccionDetalle As Infraccion = CType(view.GetRowCellValue(e.RowHandle, "InfraccionDetalle"), Infraccion)

            ' Si el importe no empieza por un número se corta la cadena en la primera ocurrencia del " " espacio

            Dim importe As String
            Dim index As Integer
            ' Columns are matched by FieldName here, whereas the other grids match by Name, so
            ' each unbound column in this grid needs its own FieldName.
            Select Case e.Column.FieldName
                Case colTiempo7.FieldName
                    If (Not (infraccionDetalle Is Nothing)) Then
                        ' ValorActual and ValorLimite both go through
                        ' DigitalTacho.Util.GethhmmFromMinutes and get an "h" suffix, so the
                        ' current value and its limit display side by side in the same form.
                        e.Value = DigitalTacho.Util.GethhmmFromMinutes(infraccionDetalle.ValorActual) & "h"
                    End If
                Case colLimite7.FieldName
                    If (Not (infraccionDetalle Is Nothing)) Then
                        e.Value = DigitalTacho.Util.GethhmmFromMinutes(infraccionDetalle.ValorLimite) & "h"
                    End If
                Case colInfraccionDetalle7.FieldName
                    If (Not (infraccionDetalle Is Nothing)) Then
                        e.Value = infraccionDetalle.Nombre
                    End If
                Case colImporte.FieldName
                    If (Not (infraccionDetalle Is Nothing)) Then
                        ' When there is no infraction, importe stays Nothing and the cell is set
                        ' to Nothing below.
                        importe = infraccionDetalle.ImporteSancion
                    End If
                    ' Trimming applies only to amounts whose first character is not numeric, so
                    ' "300 EUR" is kept whole. For "Grave 300", the space is at index 5, and
                    ' Mid(importe, 1, 5) keeps "Grave". A text without a space is kept whole.
                    If (Not infraccionDetalle Is Nothing AndAlso importe.Length > 0 AndAlso Not IsNumeric(importe(0))) Then
                        index = importe.IndexOf(" ")
                        If index > -1 Then ' Si hay espacio cortamos en la primera ocurrencia
                            importe = Mid(importe, 1, index)
                        End If
                    End If

                    e.Value = importe
            End Select
        End If
    End Sub

#End Region

#Region "  detail "

    ''' <summary>
    ''' Runs before each detail row prints. The same grid and subreport controls are reused for
    ''' every row, so each section is shown or hidden and is given either a new DataSource or an
    ''' empty one, which keeps one row's lists from staying bound under the next row.
    ''' </summary>
    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' The current row of the report's data source is read as an ItemInfraccionAdapter. When
        ' there is none, only the summary section is hidden and cleared before returning, and the
        ' other sections keep whatever state they had.
        Dim itemInfracciones As ItemInfraccionAdapter = Me.GetCurrentRow()

        If (itemInfracciones Is Nothing) Then
            ManagerRepInfracciones.DoVisible(lblResumenInfracciones, gridInfracciones, gvInfracciones, False)
            Me.gridInfracciones.DataSource = Nothing

            Return
        End If

        'Resumen infracciones
        If (itemInfracciones.ResumenDeInfracciones Is Nothing OrElse itemInfracciones.ResumenDeInfracciones.Count = 0) Then
            ' A missing or empty summary list hides the section only when
            ' m_NoShowReportInfraccionsEmpty is True. Otherwise the label and a grid with no data
            ' source still print.
            Dim VisibleResumenInfracciones As Boolean = False
            If (Not m_NoShowReportInfraccionsEmpty) Then
                VisibleResumenInfracciones = True
            End If

            ManagerRepInfracciones.DoVisible(lblResumenInfracciones, gridInfracciones, gvInfracciones, VisibleResumenInfracciones)
            Me.gridInfracciones.DataSource = Nothing
        Else
            ManagerRepInfracciones.DoVisible(lblResumenInfracciones, gridInfracciones, gvInfracciones, True)
            Me.gridInfracciones.DataSource = itemInfracciones.ResumenDeInfracciones
        End If

        ' Se indica parametros de salida de fichas, para que solamente no se carguen datos si el usuario los deselecciona y no se tiene 
        ' que pintar, en todos lo demás casos se cargan los datos 

        'Descansos semanales
        If m_verActividades AndAlso Not (itemInfracciones.PeriodosDescansoSemanal Is Nothing) AndAlso (itemInfracciones.PeriodosDescansoSemanal.Count <> 0) Then
            ManagerRepInfracciones.DoVisible(lblDescansoSemanal, gridDescansoSemanal, gvDescansoSemanal, True)
            Me.gridDescansoSemanal.DataSource = itemInfracciones.PeriodosDescansoSemanal
        Else
            ManagerRepInfracciones.DoVisible(lblDescansoSemanal, gridDescansoSemanal, gvDescansoSemanal, False)
            Me.gridDescansoSemanal.DataSource = Nothing
        End If

        'Descansos diarios
        If m_verActividades AndAlso Not (itemInfracciones.PeriodosDescansoDiario Is Nothing) AndAlso (itemInfracciones.PeriodosDescansoDiario.Count <> 0) Then
            ManagerRepInfracciones.DoVisible(lblDescansoDiario, gridDescansoDiario, gvDescansoDiario, True)
            Me.gridDescansoDiario.DataSource = itemInfracciones.PeriodosDescansoDiario
        Else
            ManagerRepInfracciones.DoVisible(lblDescansoDiario, gridDescansoDiario, gvDescansoDiario, False)
            Me.gridDescansoDiario.DataSource = Nothing
        End If


        'Periodos semanales
        If m_verActividades AndAlso Not (itemInfracciones.PeriodosConduccionSemanal Is Nothing) AndAlso (itemInfracciones.PeriodosConduccionSemanal.Count <> 0) Then
            ManagerRepInfracciones.DoVisible(lblConduccionSemanal, gridConduccionSemanal, gvConduccionSemanal, True)
            Me.gridConduccionSemanal.DataSource = itemInfracciones.PeriodosConduccionSemanal
        Else
            ManagerRepInfracciones.DoVisible(lblConduccionSemanal, gridConduccionSemanal, gvConduccionSemanal, False)
            Me.gridConduccionSemanal.DataSource = Nothing
        End If

        'Periodos ininterrumpidos
        If m_verActividades AndAlso Not (itemInfracciones.PeriodosConduccionIninterrumpida Is Nothing) AndAlso (itemInfracciones.PeriodosConduccionIninterrumpida.Count <> 0) Then
            ManagerRepInfracciones.DoVisible(lblConduccionIninterrumpida, gridConduccionIninterrumpida, gvConduccionIninterrumpida, True)
            Me.gridConduccionIninterrumpida.DataSource = itemInfracciones.PeriodosConduccionIninterrumpida
        Else
            ManagerRepInfracciones.DoVisible(lblConduccionIninterrumpida, gridConduccionIninterrumpida, gvConduccionIninterrumpida, False)
            Me.gridConduccionIninterrumpida.DataSource = Nothing
        End If

        'Periodos diarios
        If m_verActividades AndAlso Not (itemInfracciones.PeriodosConduccionDiaria Is Nothing) AndAlso (itemInfracciones.PeriodosConduccionDiaria.Count <> 0) Then
            ManagerRepInfracciones.DoVisible(lblConduccionDiaria, gridConduccionDiaria, gvConduccionDiaria, True)
            Me.gridConduccionDiaria.DataSource = itemInfracciones.PeriodosConduccionDiaria
        Else
            ManagerRepInfracciones.DoVisible(lblConduccionDiaria, gridConduccionDiaria, gvConduccionDiaria, False)
            Me.gridConduccionDiaria.DataSource = Nothing
        End If

        'Periodos bisemanales
        If m_verActividades AndAlso Not (itemInfracciones.PeriodosConduccionBisemanal Is Nothing) AndAlso (itemInfracciones.PeriodosConduccionBisemanal.Count <> 0) Then
            ManagerRepInfracciones.DoVisible(lblConduccionBisemanal, gridConduccionBisemanal, gvConduccionBisemanal, True)
            Me.gridConduccionBisemanal.DataSource = itemInfracciones.PeriodosConduccionBisemanal
        Else
            ManagerRepInfracciones.DoVisible(lblConduccionBisemanal, gridConduccionBisemanal, gvConduccionBisemanal, False)
            Me.gridConduccionBisemanal.DataSource = Nothing
        End If

        'Periodos de fuera ámbitos y ferry
        If m_verActividades AndAlso Not (itemInfracciones.SpecificConditionPeriods Is Nothing) AndAlso (itemInfracciones.SpecificConditionPeriods.Count <> 0) Then
            ManagerRepInfracciones.DoVisible(lblFueraAmbito, gridCondicionesEspecificas, gvCondicionesEspecificas, True)
            Me.gridCondicionesEspecificas.DataSource = itemInfracciones.SpecificConditionPeriods
        Else
            ManagerRepInfracciones.DoVisible(lblFueraAmbito, gridCondicionesEspecificas, gvCondicionesEspecificas, False)
            Me.gridCondicionesEspecificas.DataSource = Nothing
        End If

        'Detalle de infracciones
        If Not m_verDetalleInfracciones OrElse (itemInfracciones.DetalleInfracciones Is Nothing OrElse itemInfracciones.DetalleInfracciones.Count = 0) Then
            Me.breakSubinfractions.Visible = False
            Me.subInfracciones.Visible = False
            Me.subInfracciones.ReportSource.DataSource = Nothing
        Else
            Me.breakSubinfractions.Visible = True
            Me.subInfracciones.Visible = True
            ' The subreport's ReportSource has to be a
            ' repAnalisisFicheroConductorInfraccionesMaster, or this cast throws. Its title gets
            ' the localized heading and the item count, so three detailed infractions end the
            ' title with the localized Total text and ": 3" inside parentheses.
            CType(Me.subInfracciones.ReportSource, repAnalisisFicheroConductorInfraccionesMaster).tituloInfracciones.Text = My.Resources.DigitalReports.DetalleDeInfracciones & " (" & My.Resources.DigitalReports.Total & ": " & CStr(itemInfracciones.DetalleInfracciones.Count) & ")"
            Me.subInfracciones.ReportSource.DataSource = itemInfracciones.DetalleInfracciones
        End If
    End Sub
#End Region


#Region " Designer variables "

#End Region

End Class
