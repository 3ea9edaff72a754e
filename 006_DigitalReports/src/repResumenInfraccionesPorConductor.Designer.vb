<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class repResumenInfraccionesPorConductor
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repResumenInfraccionesPorConductor))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel
        Me.iFechaInicio = New DevExpress.XtraReports.UI.XRLabel
        Me.iFechaFin = New DevExpress.XtraReports.UI.XRLabel
        Me.iInfraccion = New DevExpress.XtraReports.UI.XRLabel
        Me.iLimite = New DevExpress.XtraReports.UI.XRLabel
        Me.iTiempo = New DevExpress.XtraReports.UI.XRLabel
        Me.iImporte = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTitolConductor = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrPanel3 = New DevExpress.XtraReports.UI.XRPanel
        Me.pageFoot2 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.pageFoot1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.lblInicio = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFin = New DevExpress.XtraReports.UI.XRLabel
        Me.lblInfraccion = New DevExpress.XtraReports.UI.XRLabel
        Me.lblLimite = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTiempo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblImporte = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTitolFlota = New DevExpress.XtraReports.UI.XRLabel
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand
        Me.DetailReport1 = New DevExpress.XtraReports.UI.DetailReportBand
        Me.DetailBandConductor = New DevExpress.XtraReports.UI.DetailBand
        Me.DetailReport2 = New DevExpress.XtraReports.UI.DetailReportBand
        Me.Detail3 = New DevExpress.XtraReports.UI.DetailBand
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.XrControlStyle1 = New DevExpress.XtraReports.UI.XRControlStyle
        Me.XrControlStyle2 = New DevExpress.XtraReports.UI.XRControlStyle
        Me.XrControlStyle3 = New DevExpress.XtraReports.UI.XRControlStyle
        Me.bindReport = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepDetallDia1 = New DigitalReports.repAnalisisFicheroConductorDetalleDiario
        CType(Me.bindReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepDetallDia1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        resources.ApplyResources(Me.Detail, "Detail")
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.lblTitulo})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 64
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.StylePriority.UseBackColor = False
        '
        'XrPictureBox1
        '
        resources.ApplyResources(Me.XrPictureBox1, "XrPictureBox1")
        Me.XrPictureBox1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPictureBox1.Dpi = 254.0!
        Me.XrPictureBox1.Image = CType(resources.GetObject("XrPictureBox1.Image"), System.Drawing.Image)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.XrPictureBox1.StylePriority.UseBorderColor = False
        Me.XrPictureBox1.StylePriority.UseBorders = False
        '
        'lblTitulo
        '
        resources.ApplyResources(Me.lblTitulo, "lblTitulo")
        Me.lblTitulo.CanGrow = False
        Me.lblTitulo.Dpi = 254.0!
        Me.lblTitulo.Multiline = True
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTitulo.StylePriority.UseBackColor = False
        Me.lblTitulo.StylePriority.UseFont = False
        '
        'iFechaInicio
        '
        Me.iFechaInicio.CanGrow = False
        Me.iFechaInicio.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flotas.Conductores.Infracciones.FechaInicio", "{0:dd/MM/yyyy HH:mm}")})
        Me.iFechaInicio.Dpi = 254.0!
        resources.ApplyResources(Me.iFechaInicio, "iFechaInicio")
        Me.iFechaInicio.Name = "iFechaInicio"
        Me.iFechaInicio.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iFechaInicio.WordWrap = False
        '
        'iFechaFin
        '
        Me.iFechaFin.CanGrow = False
        Me.iFechaFin.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flotas.Conductores.Infracciones.FechaFin", "{0:dd/MM/yyyy HH:mm}")})
        Me.iFechaFin.Dpi = 254.0!
        resources.ApplyResources(Me.iFechaFin, "iFechaFin")
        Me.iFechaFin.Name = "iFechaFin"
        Me.iFechaFin.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iFechaFin.WordWrap = False
        '
        'iInfraccion
        '
        Me.iInfraccion.CanGrow = False
        Me.iInfraccion.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flotas.Conductores.Infracciones.Infraccion", "{0}")})
        Me.iInfraccion.Dpi = 254.0!
        resources.ApplyResources(Me.iInfraccion, "iInfraccion")
        Me.iInfraccion.Name = "iInfraccion"
        Me.iInfraccion.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iInfraccion.WordWrap = False
        '
        'iLimite
        '
        Me.iLimite.CanGrow = False
        Me.iLimite.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flotas.Conductores.Infracciones.DescripcionLimite", "{0}")})
        Me.iLimite.Dpi = 254.0!
        resources.ApplyResources(Me.iLimite, "iLimite")
        Me.iLimite.Name = "iLimite"
        Me.iLimite.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iLimite.WordWrap = False
        '
        'iTiempo
        '
        Me.iTiempo.CanGrow = False
        Me.iTiempo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flotas.Conductores.Infracciones.DescripcionTiempo", "{0}")})
        Me.iTiempo.Dpi = 254.0!
        resources.ApplyResources(Me.iTiempo, "iTiempo")
        Me.iTiempo.Name = "iTiempo"
        Me.iTiempo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iTiempo.WordWrap = False
        '
        'iImporte
        '
        Me.iImporte.CanGrow = False
        Me.iImporte.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flotas.Conductores.Infracciones.DescripcionImporte", "{0}")})
        Me.iImporte.Dpi = 254.0!
        resources.ApplyResources(Me.iImporte, "iImporte")
        Me.iImporte.Name = "iImporte"
        Me.iImporte.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iImporte.WordWrap = False
        '
        'lblTitolConductor
        '
        resources.ApplyResources(Me.lblTitolConductor, "lblTitolConductor")
        Me.lblTitolConductor.BorderWidth = 0
        Me.lblTitolConductor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Bookmark", Nothing, "NombreConductor", "{0}"), New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flotas.Conductores.NombreAndExternalCode", "{0}")})
        Me.lblTitolConductor.Dpi = 254.0!
        Me.lblTitolConductor.Name = "lblTitolConductor"
        Me.lblTitolConductor.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTitolConductor.StylePriority.UseBackColor = False
        Me.lblTitolConductor.StylePriority.UseBorderWidth = False
        Me.lblTitolConductor.StylePriority.UseFont = False
        '
        'PageFooter
        '
        resources.ApplyResources(Me.PageFooter, "PageFooter")
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel3})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.Height = 71
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageFooter.StylePriority.UseBackColor = False
        '
        'XrPanel3
        '
        resources.ApplyResources(Me.XrPanel3, "XrPanel3")
        Me.XrPanel3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pageFoot2, Me.pageFoot1})
        Me.XrPanel3.Dpi = 254.0!
        Me.XrPanel3.Name = "XrPanel3"
        Me.XrPanel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'pageFoot2
        '
        Me.pageFoot2.Dpi = 254.0!
        resources.ApplyResources(Me.pageFoot2, "pageFoot2")
        Me.pageFoot2.Name = "pageFoot2"
        Me.pageFoot2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.pageFoot2.StylePriority.UseFont = False
        '
        'pageFoot1
        '
        Me.pageFoot1.Dpi = 254.0!
        resources.ApplyResources(Me.pageFoot1, "pageFoot1")
        Me.pageFoot1.Name = "pageFoot1"
        Me.pageFoot1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.pageFoot1.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.pageFoot1.StylePriority.UseFont = False
        '
        'lblInicio
        '
        resources.ApplyResources(Me.lblInicio, "lblInicio")
        Me.lblInicio.Dpi = 254.0!
        Me.lblInicio.Name = "lblInicio"
        Me.lblInicio.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblInicio.StylePriority.UseBackColor = False
        Me.lblInicio.StylePriority.UseFont = False
        '
        'lblFin
        '
        resources.ApplyResources(Me.lblFin, "lblFin")
        Me.lblFin.Dpi = 254.0!
        Me.lblFin.Name = "lblFin"
        Me.lblFin.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblFin.StylePriority.UseBackColor = False
        Me.lblFin.StylePriority.UseFont = False
        '
        'lblInfraccion
        '
        resources.ApplyResources(Me.lblInfraccion, "lblInfraccion")
        Me.lblInfraccion.Dpi = 254.0!
        Me.lblInfraccion.Name = "lblInfraccion"
        Me.lblInfraccion.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblInfraccion.StylePriority.UseBackColor = False
        Me.lblInfraccion.StylePriority.UseFont = False
        '
        'lblLimite
        '
        resources.ApplyResources(Me.lblLimite, "lblLimite")
        Me.lblLimite.Dpi = 254.0!
        Me.lblLimite.Name = "lblLimite"
        Me.lblLimite.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLimite.StylePriority.UseBackColor = False
        Me.lblLimite.StylePriority.UseFont = False
        '
        'lblTiempo
        '
        resources.ApplyResources(Me.lblTiempo, "lblTiempo")
        Me.lblTiempo.Dpi = 254.0!
        Me.lblTiempo.Name = "lblTiempo"
        Me.lblTiempo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTiempo.StylePriority.UseBackColor = False
        Me.lblTiempo.StylePriority.UseFont = False
        '
        'lblImporte
        '
        resources.ApplyResources(Me.lblImporte, "lblImporte")
        Me.lblImporte.Dpi = 254.0!
        Me.lblImporte.Name = "lblImporte"
        Me.lblImporte.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblImporte.StylePriority.UseBackColor = False
        Me.lblImporte.StylePriority.UseFont = False
        '
        'lblTitolFlota
        '
        resources.ApplyResources(Me.lblTitolFlota, "lblTitolFlota")
        Me.lblTitolFlota.BorderWidth = 0
        Me.lblTitolFlota.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Bookmark", Nothing, "NombreConductor", "{0}"), New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flotas.Nombre", "Flota: {0}")})
        Me.lblTitolFlota.Dpi = 254.0!
        Me.lblTitolFlota.Name = "lblTitolFlota"
        Me.lblTitolFlota.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTitolFlota.StylePriority.UseBackColor = False
        Me.lblTitolFlota.StylePriority.UseBorderWidth = False
        Me.lblTitolFlota.StylePriority.UseFont = False
        Me.lblTitolFlota.StylePriority.UseForeColor = False
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1, Me.DetailReport1})
        Me.DetailReport.DataMember = "Flotas"
        Me.DetailReport.DataSource = Me.bindReport
        Me.DetailReport.Dpi = 254.0!
        Me.DetailReport.Level = 0
        Me.DetailReport.Name = "DetailReport"
        '
        'Detail1
        '
        Me.Detail1.Dpi = 254.0!
        Me.Detail1.Height = 0
        Me.Detail1.Name = "Detail1"
        '
        'DetailReport1
        '
        Me.DetailReport1.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.DetailBandConductor, Me.DetailReport2, Me.GroupHeader2, Me.GroupFooter1})
        Me.DetailReport1.DataMember = "Flotas.Conductores"
        Me.DetailReport1.DataSource = Me.bindReport
        Me.DetailReport1.Dpi = 254.0!
        Me.DetailReport1.Level = 0
        Me.DetailReport1.Name = "DetailReport1"
        '
        'DetailBandConductor
        '
        Me.DetailBandConductor.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitolConductor})
        Me.DetailBandConductor.Dpi = 254.0!
        Me.DetailBandConductor.Height = 64
        Me.DetailBandConductor.Name = "DetailBandConductor"
        '
        'DetailReport2
        '
        Me.DetailReport2.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail3})
        Me.DetailReport2.DataMember = "Flotas.Conductores.Infracciones"
        Me.DetailReport2.DataSource = Me.bindReport
        Me.DetailReport2.Dpi = 254.0!
        Me.DetailReport2.Level = 0
        Me.DetailReport2.Name = "DetailReport2"
        '
        'Detail3
        '
        Me.Detail3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.iFechaInicio, Me.iTiempo, Me.iLimite, Me.iInfraccion, Me.iFechaFin, Me.iImporte})
        Me.Detail3.Dpi = 254.0!
        Me.Detail3.EvenStyleName = "XrControlStyle1"
        Me.Detail3.Height = 64
        Me.Detail3.Name = "Detail3"
        Me.Detail3.OddStyleName = "XrControlStyle2"
        Me.Detail3.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("FechaInicio", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending), New DevExpress.XtraReports.UI.GroupField("FechaFin", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFin, Me.lblInicio, Me.lblInfraccion, Me.lblLimite, Me.lblTiempo, Me.lblImporte, Me.lblTitolFlota})
        Me.GroupHeader2.Dpi = 254.0!
        Me.GroupHeader2.Height = 154
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.RepeatEveryPage = True
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Dpi = 254.0!
        Me.GroupFooter1.Height = 0
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBand
        '
        'XrControlStyle1
        '
        Me.XrControlStyle1.BackColor = System.Drawing.Color.White
        Me.XrControlStyle1.Name = "XrControlStyle1"
        Me.XrControlStyle1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrControlStyle2
        '
        Me.XrControlStyle2.BackColor = System.Drawing.Color.LavenderBlush
        Me.XrControlStyle2.Name = "XrControlStyle2"
        Me.XrControlStyle2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrControlStyle3
        '
        Me.XrControlStyle3.Name = "XrControlStyle3"
        Me.XrControlStyle3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'bindReport
        '
        Me.bindReport.DataSource = GetType(DigitalReports.ResumenInfraccionesPorConductor.IReport)
        '
        'repResumenInfraccionesPorConductor
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageFooter, Me.DetailReport})
        Me.DataSource = Me.bindReport
        Me.Dpi = 254.0!
        resources.ApplyResources(Me, "$this")
        Me.Margins = New System.Drawing.Printing.Margins(99, 99, 66, 61)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.XrControlStyle1, Me.XrControlStyle2, Me.XrControlStyle3})
        Me.Version = "8.1"
        CType(Me.bindReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepDetallDia1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents pageFoot2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents pageFoot1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPanel3 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents colTotalConduccion2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMaximoConduccion2 As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents RepDetallDia1 As repAnalisisFicheroConductorDetalleDiario
    Friend WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitolConductor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblInicio As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFin As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInfraccion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLimite As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTiempo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblImporte As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitolFlota As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iFechaInicio As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iFechaFin As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iInfraccion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iLimite As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iTiempo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iImporte As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bindReport As System.Windows.Forms.BindingSource
    Friend WithEvents DetailReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents DetailReport1 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents DetailBandConductor As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents DetailReport2 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail3 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrControlStyle1 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents XrControlStyle2 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents XrControlStyle3 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
End Class
