' The designer part of repInfracciones, written for the controls repInfracciones.vb declares (it was missing): the same grids
' and columns as repAnalisisFicheroConductor.Designer.vb, in their plainest form (no layout, captions in plain text).
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class repInfracciones

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.PageHeader = New PageHeaderBand
        Me.Detail = New DetailBand
        Me.PageFooter = New PageFooterBand
        Me.XrPictureBox1 = New XRPictureBox
        Me.lblTitol = New XRLabel
        Me.XrPanel3 = New XRPanel
        Me.XrLabel1 = New XRLabel
        Me.lblNombreConductor = New XRLabel
        Me.pageFoot1 = New XRPageInfo
        Me.pageFoot2 = New XRPageInfo
        Me.XrPageBreak1 = New XRPageBreak
        Me.breakSubinfractions = New XRPageBreak
        Me.subInfracciones = New XRSubreport
        Me.RepFileDriverAnalysisInfracciones1 = New repAnalisisFicheroConductorInfraccionesMaster
        Me.XrControlStyle1 = New XRControlStyle
        Me.XrControlStyle2 = New XRControlStyle
        Me.ItemInfraccionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InfraccionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PeriodoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SpecificConditionPeriodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ActividadesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ActividadesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ResumenDeInfraccionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PeriodosConduccionBisemanalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SpecificConditionPeriodsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PeriodosDescansoSemanalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PeriodosConduccionSemanalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PeriodosDescansoDiarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PeriodosConduccionDiariaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PeriodosConduccionIninterrumpidaBindingSource = New System.Windows.Forms.BindingSource(Me.components)

        'Cabecera de página y datos del conductor
        Me.lblTitol.Name = "lblTitol"
        Me.lblTitol.Font = commonStyle.font.titol
        Me.lblTitol.BackColor = commonStyle.backgroundColor.titol
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Controls.AddRange(New XRControl() {Me.XrPictureBox1, Me.lblTitol})
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "NombreFlota")})
        Me.lblNombreConductor.Name = "lblNombreConductor"
        Me.lblNombreConductor.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "NombreConductorAndExternalCode")})
        Me.XrPanel3.Name = "XrPanel3"
        Me.XrPanel3.Controls.AddRange(New XRControl() {Me.XrLabel1, Me.lblNombreConductor})

        'Rejillas de periodos: las mismas columnas que repAnalisisFicheroConductor
        Me.WinControlContainer6 = NewGrid("WinControlContainer6", Me.gridInfracciones, Me.gvInfracciones, "gvInfracciones", Me.lblResumenInfracciones, "lblResumenInfracciones", My.Resources.DigitalReports.Infracciones)
        Me.colInicio7 = NewColumn("colInicio7", "Inicio", "Inicio", False)
        Me.colFin7 = NewColumn("colFin7", "Fin", "Fin", False)
        Me.colInfraccionDetalle7 = NewColumn("colInfraccionDetalle7", "InfraccionDetallex", "Infracción", True)
        Me.colLimite7 = NewColumn("colLimite7", "colLimite", "Límite", True)
        Me.colTiempo7 = NewColumn("colTiempo7", "colTiempo", "Tiempo", True)
        Me.colImporte = NewColumn("colImporte", "colImporte", "Importe", True)
        Me.gvInfracciones.Columns.AddRange(New GridColumn() {Me.colInicio7, Me.colFin7, Me.colInfraccionDetalle7, Me.colLimite7, Me.colTiempo7, Me.colImporte})

        Me.WinControlContainer1 = NewGrid("WinControlContainer1", Me.gridConduccionIninterrumpida, Me.gvConduccionIninterrumpida, "gvConduccionIninterrumpida", Me.lblConduccionIninterrumpida, "lblConduccionIninterrumpida", "Conducción ininterrumpida")
        Me.colInicio = NewColumn("colInicio", "Inicio", "Inicio", False)
        Me.colFin = NewColumn("colFin", "Fin", "Fin", False)
        Me.colTotalConduccion = NewColumn("colTotalConduccion", "TotalConduccionx", "Total conducción", True)
        Me.colMaximoConduccion = NewColumn("colMaximoConduccion", "MaximoConduccionx", "Máximo conducción", True)
        Me.colInfraccionDetalle = NewColumn("colInfraccionDetalle", "InfraccionDetallex", "Infracción", True)
        Me.gvConduccionIninterrumpida.Columns.AddRange(New GridColumn() {Me.colInicio, Me.colFin, Me.colTotalConduccion, Me.colMaximoConduccion, Me.colInfraccionDetalle})
        ' Declared by the report but placed in no grid, as in its copies.
        Me.colTotalConduccion2 = NewColumn("colTotalConduccion2", "TotalConduccionx", "Total conducción", True)
        Me.colMaximoConduccion2 = NewColumn("colMaximoConduccion2", "MaximoConduccionx", "Máximo conducción", True)

        Me.WinControlContainer2 = NewGrid("WinControlContainer2", Me.gridConduccionDiaria, Me.gvConduccionDiaria, "gvConduccionDiaria", Me.lblConduccionDiaria, "lblConduccionDiaria", "Conducción diaria")
        Me.colInicio1 = NewColumn("colInicio1", "Inicio", "Inicio", False)
        Me.colFin1 = NewColumn("colFin1", "Fin", "Fin", False)
        Me.colSemanaDescanso = NewColumn("colSemanaDescanso", "SemanaDescanso", "Semana", False)
        Me.colTotalConduccion1 = NewColumn("colTotalConduccion1", "TotalConduccionx", "Total conducción", True)
        Me.colMaximoConduccion1 = NewColumn("colMaximoConduccion1", "MaximoConduccionx", "Máximo conducción", True)
        Me.colTipoDeActividad1 = NewColumn("colTipoDeActividad1", "TipoDeActividadx", "Tipo", True)
        Me.colInfraccionDetalle1 = NewColumn("colInfraccionDetalle1", "InfraccionDetallex", "Infracción", True)
        Me.gvConduccionDiaria.Columns.AddRange(New GridColumn() {Me.colInicio1, Me.colFin1, Me.colSemanaDescanso, Me.colTotalConduccion1, Me.colMaximoConduccion1, Me.colTipoDeActividad1, Me.colInfraccionDetalle1})

        Me.WinControlContainer3 = NewGrid("WinControlContainer3", Me.gridDescansoDiario, Me.gvDescansoDiario, "gvDescansoDiario", Me.lblDescansoDiario, "lblDescansoDiario", "Descanso diario")
        Me.colInicio2 = NewColumn("colInicio2", "Inicio", "Inicio", False)
        Me.colFin2 = NewColumn("colFin2", "Fin", "Fin", False)
        Me.colSemanaDescanso1 = NewColumn("colSemanaDescanso1", "SemanaDescanso", "Semana", False)
        Me.colTotalDescanso2 = NewColumn("colTotalDescanso2", "TotalDescansox", "Total descanso", True)
        Me.colMinimoDescanso2 = NewColumn("colMinimoDescanso2", "MinimoDescansox", "Mínimo descanso", True)
        Me.colTipoDeActividad2 = NewColumn("colTipoDeActividad2", "TipoDeActividadx", "Tipo", True)
        Me.colInfraccionDetalle2 = NewColumn("colInfraccionDetalle2", "InfraccionDetallex", "Infracción", True)
        Me.gvDescansoDiario.Columns.AddRange(New GridColumn() {Me.colInicio2, Me.colFin2, Me.colSemanaDescanso1, Me.colTotalDescanso2, Me.colMinimoDescanso2, Me.colTipoDeActividad2, Me.colInfraccionDetalle2})

        Me.WinControlContainer4 = NewGrid("WinControlContainer4", Me.gridConduccionSemanal, Me.gvConduccionSemanal, "gvConduccionSemanal", Me.lblConduccionSemanal, "lblConduccionSemanal", "Conducción semanal")
        Me.colInicio3 = NewColumn("colInicio3", "Inicio", "Inicio", False)
        Me.colFin3 = NewColumn("colFin3", "Fin", "Fin", False)
        Me.colTotalConduccion3 = NewColumn("colTotalConduccion3", "TotalConduccionx", "Total conducción", True)
        Me.colMaximoConduccion3 = NewColumn("colMaximoConduccion3", "MaximoConduccionx", "Máximo conducción", True)
        Me.colTipoDeActividad3 = NewColumn("colTipoDeActividad3", "TipoDeActividadx", "Tipo", True)
        Me.colInfraccionDetalle3 = NewColumn("colInfraccionDetalle3", "InfraccionDetallex", "Infracción", True)
        Me.gvConduccionSemanal.Columns.AddRange(New GridColumn() {Me.colInicio3, Me.colFin3, Me.colTotalConduccion3, Me.colMaximoConduccion3, Me.colTipoDeActividad3, Me.colInfraccionDetalle3})

        Me.WinControlContainer5 = NewGrid("WinControlContainer5", Me.gridDescansoSemanal, Me.gvDescansoSemanal, "gvDescansoSemanal", Me.lblDescansoSemanal, "lblDescansoSemanal", "Descanso semanal")
        Me.colIdSemana = NewColumn("colIdSemana", "getIdSemana", "Semana", False)
        Me.colInicio4 = NewColumn("colInicio4", "Inicio", "Inicio", False)
        Me.colFin4 = NewColumn("colFin4", "Fin", "Fin", False)
        Me.colTotalDescanso4 = NewColumn("colTotalDescanso4", "TotalDescansox", "Total descanso", True)
        Me.colMinimoDescanso4 = NewColumn("colMinimoDescanso4", "MinimoDescansox", "Mínimo descanso", True)
        Me.colTipoDeActividad4 = NewColumn("colTipoDeActividad4", "TipoDeActividadx", "Tipo", True)
        Me.colInfraccionDetalle4 = NewColumn("colInfraccionDetalle4", "InfraccionDetallex", "Infracción", True)
        Me.gvDescansoSemanal.Columns.AddRange(New GridColumn() {Me.colIdSemana, Me.colInicio4, Me.colFin4, Me.colTotalDescanso4, Me.colMinimoDescanso4, Me.colTipoDeActividad4, Me.colInfraccionDetalle4})

        Me.WinControlContainer8 = NewGrid("WinControlContainer8", Me.gridConduccionBisemanal, Me.gvConduccionBisemanal, "gvConduccionBisemanal", Me.lblConduccionBisemanal, "lblConduccionBisemanal", "Conducción bisemanal")
        Me.colInicio5 = NewColumn("colInicio5", "Inicio", "Inicio", False)
        Me.colFin5 = NewColumn("colFin5", "Fin", "Fin", False)
        Me.colTotalConduccion5 = NewColumn("colTotalConduccion5", "colTotalConduccion", "Total conducción", True)
        Me.colMaximoConduccion5 = NewColumn("colMaximoConduccion5", "colMaximoConduccion", "Máximo conducción", True)
        Me.colInfraccionDetalle5 = NewColumn("colInfraccionDetalle5", "InfraccionDetallex", "Infracción", True)
        Me.gvConduccionBisemanal.Columns.AddRange(New GridColumn() {Me.colInicio5, Me.colFin5, Me.colTotalConduccion5, Me.colMaximoConduccion5, Me.colInfraccionDetalle5})

        Me.WinControlContainer7 = NewGrid("WinControlContainer7", Me.gridCondicionesEspecificas, Me.gvCondicionesEspecificas, "gvCondicionesEspecificas", Me.lblFueraAmbito, "lblFueraAmbito", "Fuera de ámbito y ferry")
        Me.colTipo = NewColumn("colTipo", "colTipo", "Tipo", True)
        Me.colStartTime = NewColumn("colStartTime", "BeginDateWithSeconds", "Inicio", False)
        Me.colEndTime = NewColumn("colEndTime", "EndDateWithSeconds", "Fin", False)
        Me.colDuracion = NewColumn("colDuracion", "colDuracion", "Duración", True)
        Me.gvCondicionesEspecificas.Columns.AddRange(New GridColumn() {Me.colTipo, Me.colStartTime, Me.colEndTime, Me.colDuracion})

        'Detalle de infracciones (subinforme) y saltos de página
        Me.subInfracciones.Name = "subInfracciones"
        Me.subInfracciones.ReportSource = Me.RepFileDriverAnalysisInfracciones1
        Me.breakSubinfractions.Name = "breakSubinfractions"
        Me.XrPageBreak1.Name = "XrPageBreak1"
        Me.Detail.Name = "Detail"
        Me.Detail.Controls.AddRange(New XRControl() {Me.XrPanel3, Me.lblResumenInfracciones, Me.WinControlContainer6, Me.lblConduccionIninterrumpida, Me.WinControlContainer1, Me.lblConduccionDiaria, Me.WinControlContainer2, Me.lblDescansoDiario, Me.WinControlContainer3, Me.lblConduccionSemanal, Me.WinControlContainer4, Me.lblDescansoSemanal, Me.WinControlContainer5, Me.lblConduccionBisemanal, Me.WinControlContainer8, Me.lblFueraAmbito, Me.WinControlContainer7, Me.breakSubinfractions, Me.subInfracciones, Me.XrPageBreak1})

        'Pie de página
        Me.pageFoot1.Name = "pageFoot1"
        Me.pageFoot1.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.pageFoot1.Format = My.Resources.DigitalReports.ReportFooterFecha
        Me.pageFoot2.Name = "pageFoot2"
        Me.pageFoot2.Format = My.Resources.DigitalReports.ReportFooterPagina
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Controls.AddRange(New XRControl() {Me.pageFoot1, Me.pageFoot2})

        Me.XrControlStyle1.Name = "XrControlStyle1"
        Me.XrControlStyle2.Name = "XrControlStyle2"
        Me.Bands.AddRange(New Band() {Me.PageHeader, Me.Detail, Me.PageFooter})
        Me.StyleSheet.AddRange(New XRControlStyle() {Me.XrControlStyle1, Me.XrControlStyle2})
        Me.DataSource = Me.ItemInfraccionBindingSource
    End Sub

    ''' <summary>
    ''' Joins a grid and its view, with the heading label above it, into the container that prints them.
    ''' </summary>
    Private Function NewGrid(ByVal name As String, ByRef grid As GridControl, ByRef view As GridView, ByVal viewName As String, ByRef label As XRLabel, ByVal labelName As String, ByVal title As String) As WinControlContainer
        grid = New GridControl
        view = New GridView
        label = New XRLabel
        label.Name = labelName
        label.Text = title
        label.Font = commonStyle.font.titol
        view.Name = viewName
        view.GridControl = grid
        view.OptionsView.ShowGroupPanel = False
        grid.MainView = view
        grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {view})
        Dim container As New WinControlContainer
        container.Name = name
        container.WinControl = grid
        Return container
    End Function

    Private Shared Function NewColumn(ByVal name As String, ByVal fieldName As String, ByVal caption As String, ByVal unbound As Boolean) As GridColumn
        Dim column As New GridColumn
        column.Name = name
        column.FieldName = fieldName
        column.Caption = caption
        column.Visible = True
        If unbound Then column.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Return column
    End Function

End Class
