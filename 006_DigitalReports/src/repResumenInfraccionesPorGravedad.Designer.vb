<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class repResumenInfraccionesPorGravedad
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

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repResumenInfraccionesPorGravedad))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrPanel3 = New DevExpress.XtraReports.UI.XRPanel
        Me.pageFoot2 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.pageFoot1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.lblFlota = New DevExpress.XtraReports.UI.XRLabel
        Me.XrControlStyle1 = New DevExpress.XtraReports.UI.XRControlStyle
        Me.XrControlStyle2 = New DevExpress.XtraReports.UI.XRControlStyle
        Me.XrControlStyle3 = New DevExpress.XtraReports.UI.XRControlStyle
        Me.XrControlStyle4 = New DevExpress.XtraReports.UI.XRControlStyle
        Me.XrControlStyle5 = New DevExpress.XtraReports.UI.XRControlStyle
        Me.XrControlStyle6 = New DevExpress.XtraReports.UI.XRControlStyle
        Me.XrControlStyle7 = New DevExpress.XtraReports.UI.XRControlStyle
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.iConductor = New DevExpress.XtraReports.UI.XRLabel
        Me.iFechaInicial = New DevExpress.XtraReports.UI.XRLabel
        Me.iFechaFinal = New DevExpress.XtraReports.UI.XRLabel
        Me.iImporte = New DevExpress.XtraReports.UI.XRLabel
        Me.iInfraccion = New DevExpress.XtraReports.UI.XRLabel
        Me.iLimite = New DevExpress.XtraReports.UI.XRLabel
        Me.iTiempo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblConductor = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFechaInicio = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFechaFin = New DevExpress.XtraReports.UI.XRLabel
        Me.lblImporte = New DevExpress.XtraReports.UI.XRLabel
        Me.lblInfraccion = New DevExpress.XtraReports.UI.XRLabel
        Me.lblLimite = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTiempo = New DevExpress.XtraReports.UI.XRLabel
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand
        Me.DetailReport1 = New DevExpress.XtraReports.UI.DetailReportBand
        Me.Detail2 = New DevExpress.XtraReports.UI.DetailBand
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.bindReport = New System.Windows.Forms.BindingSource(Me.components)
        Me.XrControlStyle8 = New DevExpress.XtraReports.UI.XRControlStyle
        CType(Me.bindReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 0
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.Detail, "Detail")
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
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel3})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.Height = 53
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.PageFooter, "PageFooter")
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
        'lblFlota
        '
        resources.ApplyResources(Me.lblFlota, "lblFlota")
        Me.lblFlota.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flotas.NombreFlota", "Flota: {0}")})
        Me.lblFlota.Dpi = 254.0!
        Me.lblFlota.Name = "lblFlota"
        Me.lblFlota.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblFlota.StylePriority.UseBackColor = False
        Me.lblFlota.StylePriority.UseFont = False
        '
        'XrControlStyle1
        '
        Me.XrControlStyle1.BackColor = System.Drawing.Color.White
        Me.XrControlStyle1.BorderColor = System.Drawing.SystemColors.ControlLight
        Me.XrControlStyle1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrControlStyle1.BorderWidth = 2
        Me.XrControlStyle1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrControlStyle1.Name = "XrControlStyle1"
        Me.XrControlStyle1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrControlStyle2
        '
        Me.XrControlStyle2.BackColor = System.Drawing.Color.LavenderBlush
        Me.XrControlStyle2.BorderColor = System.Drawing.SystemColors.ControlLight
        Me.XrControlStyle2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrControlStyle2.BorderWidth = 2
        Me.XrControlStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrControlStyle2.Name = "XrControlStyle2"
        Me.XrControlStyle2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrControlStyle3
        '
        Me.XrControlStyle3.BorderColor = System.Drawing.SystemColors.ControlLight
        Me.XrControlStyle3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrControlStyle3.BorderWidth = 1
        Me.XrControlStyle3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrControlStyle3.Name = "XrControlStyle3"
        Me.XrControlStyle3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrControlStyle4
        '
        Me.XrControlStyle4.Name = "XrControlStyle4"
        Me.XrControlStyle4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrControlStyle4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrControlStyle5
        '
        Me.XrControlStyle5.Name = "XrControlStyle5"
        Me.XrControlStyle5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        '
        'XrControlStyle6
        '
        Me.XrControlStyle6.Name = "XrControlStyle6"
        Me.XrControlStyle6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrControlStyle7
        '
        Me.XrControlStyle7.Name = "XrControlStyle7"
        Me.XrControlStyle7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 254.0!)
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.lblTitulo})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.Height = 85
        Me.PageHeader.Name = "PageHeader"
        resources.ApplyResources(Me.PageHeader, "PageHeader")
        '
        'iConductor
        '
        Me.iConductor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flotas.Infracciones.ConductorAndExternalCode", "{0}")})
        Me.iConductor.Dpi = 254.0!
        resources.ApplyResources(Me.iConductor, "iConductor")
        Me.iConductor.Name = "iConductor"
        Me.iConductor.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iConductor.StylePriority.UseFont = False
        Me.iConductor.WordWrap = False
        '
        'iFechaInicial
        '
        Me.iFechaInicial.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flotas.Infracciones.FechaInicio", "{0:dd/MM/yyyy HH:mm}")})
        Me.iFechaInicial.Dpi = 254.0!
        resources.ApplyResources(Me.iFechaInicial, "iFechaInicial")
        Me.iFechaInicial.Name = "iFechaInicial"
        Me.iFechaInicial.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iFechaInicial.StylePriority.UseFont = False
        Me.iFechaInicial.WordWrap = False
        '
        'iFechaFinal
        '
        Me.iFechaFinal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flotas.Infracciones.FechaFin", "{0:dd/MM/yyyy HH:mm}")})
        Me.iFechaFinal.Dpi = 254.0!
        resources.ApplyResources(Me.iFechaFinal, "iFechaFinal")
        Me.iFechaFinal.Name = "iFechaFinal"
        Me.iFechaFinal.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iFechaFinal.StylePriority.UseFont = False
        Me.iFechaFinal.WordWrap = False
        '
        'iImporte
        '
        Me.iImporte.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flotas.Infracciones.Importe", "{0}")})
        Me.iImporte.Dpi = 254.0!
        resources.ApplyResources(Me.iImporte, "iImporte")
        Me.iImporte.Name = "iImporte"
        Me.iImporte.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iImporte.StylePriority.UseFont = False
        Me.iImporte.StylePriority.UseTextAlignment = False
        Me.iImporte.WordWrap = False
        '
        'iInfraccion
        '
        Me.iInfraccion.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flotas.Infracciones.Infraccion", "{0}")})
        Me.iInfraccion.Dpi = 254.0!
        resources.ApplyResources(Me.iInfraccion, "iInfraccion")
        Me.iInfraccion.Name = "iInfraccion"
        Me.iInfraccion.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iInfraccion.StylePriority.UseFont = False
        Me.iInfraccion.WordWrap = False
        '
        'iLimite
        '
        Me.iLimite.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flotas.Infracciones.Limite", "{0}")})
        Me.iLimite.Dpi = 254.0!
        resources.ApplyResources(Me.iLimite, "iLimite")
        Me.iLimite.Name = "iLimite"
        Me.iLimite.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iLimite.StylePriority.UseFont = False
        Me.iLimite.WordWrap = False
        '
        'iTiempo
        '
        Me.iTiempo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flotas.Infracciones.Tiempo", "{0}")})
        Me.iTiempo.Dpi = 254.0!
        resources.ApplyResources(Me.iTiempo, "iTiempo")
        Me.iTiempo.Name = "iTiempo"
        Me.iTiempo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iTiempo.StylePriority.UseFont = False
        Me.iTiempo.WordWrap = False
        '
        'lblConductor
        '
        Me.lblConductor.Dpi = 254.0!
        resources.ApplyResources(Me.lblConductor, "lblConductor")
        Me.lblConductor.Name = "lblConductor"
        Me.lblConductor.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblConductor.StylePriority.UseFont = False
        '
        'lblFechaInicio
        '
        Me.lblFechaInicio.Dpi = 254.0!
        resources.ApplyResources(Me.lblFechaInicio, "lblFechaInicio")
        Me.lblFechaInicio.Name = "lblFechaInicio"
        Me.lblFechaInicio.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblFechaInicio.StylePriority.UseFont = False
        '
        'lblFechaFin
        '
        Me.lblFechaFin.Dpi = 254.0!
        resources.ApplyResources(Me.lblFechaFin, "lblFechaFin")
        Me.lblFechaFin.Name = "lblFechaFin"
        Me.lblFechaFin.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblFechaFin.StylePriority.UseFont = False
        '
        'lblImporte
        '
        Me.lblImporte.Dpi = 254.0!
        resources.ApplyResources(Me.lblImporte, "lblImporte")
        Me.lblImporte.Name = "lblImporte"
        Me.lblImporte.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblImporte.StylePriority.UseFont = False
        Me.lblImporte.StylePriority.UseTextAlignment = False
        '
        'lblInfraccion
        '
        Me.lblInfraccion.Dpi = 254.0!
        resources.ApplyResources(Me.lblInfraccion, "lblInfraccion")
        Me.lblInfraccion.Name = "lblInfraccion"
        Me.lblInfraccion.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblInfraccion.StylePriority.UseFont = False
        '
        'lblLimite
        '
        Me.lblLimite.Dpi = 254.0!
        resources.ApplyResources(Me.lblLimite, "lblLimite")
        Me.lblLimite.Name = "lblLimite"
        Me.lblLimite.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLimite.StylePriority.UseFont = False
        '
        'lblTiempo
        '
        Me.lblTiempo.Dpi = 254.0!
        resources.ApplyResources(Me.lblTiempo, "lblTiempo")
        Me.lblTiempo.Name = "lblTiempo"
        Me.lblTiempo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTiempo.StylePriority.UseFont = False
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1, Me.DetailReport1})
        Me.DetailReport.DataMember = "Flotas"
        Me.DetailReport.DataSource = Me.bindReport
        Me.DetailReport.Dpi = 254.0!
        Me.DetailReport.Level = 0
        Me.DetailReport.Name = "DetailReport"
        resources.ApplyResources(Me.DetailReport, "DetailReport")
        '
        'Detail1
        '
        Me.Detail1.Dpi = 254.0!
        Me.Detail1.Height = 0
        Me.Detail1.Name = "Detail1"
        resources.ApplyResources(Me.Detail1, "Detail1")
        '
        'DetailReport1
        '
        Me.DetailReport1.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail2, Me.GroupHeader1, Me.GroupFooter1})
        Me.DetailReport1.DataMember = "Flotas.Infracciones"
        Me.DetailReport1.DataSource = Me.bindReport
        Me.DetailReport1.Dpi = 254.0!
        Me.DetailReport1.Level = 0
        Me.DetailReport1.Name = "DetailReport1"
        resources.ApplyResources(Me.DetailReport1, "DetailReport1")
        '
        'Detail2
        '
        Me.Detail2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.iConductor, Me.iFechaInicial, Me.iFechaFinal, Me.iImporte, Me.iInfraccion, Me.iLimite, Me.iTiempo})
        Me.Detail2.Dpi = 254.0!
        Me.Detail2.Height = 64
        Me.Detail2.Name = "Detail2"
        Me.Detail2.OddStyleName = "XrControlStyle8"
        Me.Detail2.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("ImporteAAvaluarMax", DevExpress.XtraReports.UI.XRColumnSortOrder.Descending), New DevExpress.XtraReports.UI.GroupField("Infraccion", DevExpress.XtraReports.UI.XRColumnSortOrder.Descending), New DevExpress.XtraReports.UI.GroupField("Conductor", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending), New DevExpress.XtraReports.UI.GroupField("FechaInicio", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        resources.ApplyResources(Me.Detail2, "Detail2")
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFlota, Me.lblConductor, Me.lblFechaInicio, Me.lblFechaFin, Me.lblImporte, Me.lblInfraccion, Me.lblLimite, Me.lblTiempo})
        Me.GroupHeader1.Dpi = 254.0!
        Me.GroupHeader1.Height = 128
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatEveryPage = True
        resources.ApplyResources(Me.GroupHeader1, "GroupHeader1")
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Dpi = 254.0!
        Me.GroupFooter1.Height = 0
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBand
        resources.ApplyResources(Me.GroupFooter1, "GroupFooter1")
        '
        'bindReport
        '
        Me.bindReport.DataSource = GetType(Global.DigitalReports.ResumenInfraccionesPorGravedad.IReport)
        '
        'XrControlStyle8
        '
        Me.XrControlStyle8.BackColor = System.Drawing.Color.LavenderBlush
        Me.XrControlStyle8.Name = "XrControlStyle8"
        Me.XrControlStyle8.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'repResumenInfraccionesPorGravedad
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageFooter, Me.PageHeader, Me.DetailReport})
        Me.DataSource = Me.bindReport
        Me.Dpi = 254.0!
        Me.ExportOptions.Csv.EncodingType = CType(resources.GetObject("repResumenInfraccionesPorGravedad.ExportOptions.Csv.EncodingType"), DevExpress.XtraPrinting.EncodingType)
        Me.ExportOptions.Html.CharacterSet = resources.GetString("repResumenInfraccionesPorGravedad.ExportOptions.Html.CharacterSet")
        Me.ExportOptions.Html.Title = resources.GetString("repResumenInfraccionesPorGravedad.ExportOptions.Html.Title")
        Me.ExportOptions.Mht.CharacterSet = resources.GetString("repResumenInfraccionesPorGravedad.ExportOptions.Mht.CharacterSet")
        Me.ExportOptions.Mht.Title = resources.GetString("repResumenInfraccionesPorGravedad.ExportOptions.Mht.Title")
        Me.ExportOptions.Pdf.DocumentOptions.Application = resources.GetString("repResumenInfraccionesPorGravedad.ExportOptions.Pdf.DocumentOptions.Appli" & _
                "cation")
        Me.ExportOptions.Pdf.DocumentOptions.Author = resources.GetString("repResumenInfraccionesPorGravedad.ExportOptions.Pdf.DocumentOptions.Author")
        Me.ExportOptions.Pdf.DocumentOptions.Keywords = resources.GetString("repResumenInfraccionesPorGravedad.ExportOptions.Pdf.DocumentOptions.Keyword" & _
                "s")
        Me.ExportOptions.Pdf.DocumentOptions.Subject = resources.GetString("repResumenInfraccionesPorGravedad.ExportOptions.Pdf.DocumentOptions.Subject")
        Me.ExportOptions.Pdf.DocumentOptions.Title = resources.GetString("repResumenInfraccionesPorGravedad.ExportOptions.Pdf.DocumentOptions.Title")
        Me.ExportOptions.Text.EncodingType = CType(resources.GetObject("repResumenInfraccionesPorGravedad.ExportOptions.Text.EncodingType"), DevExpress.XtraPrinting.EncodingType)
        Me.ExportOptions.Xls.SheetName = resources.GetString("repResumenInfraccionesPorGravedad.ExportOptions.Xls.SheetName")
        Me.ExportOptions.Xlsx.SheetName = resources.GetString("repResumenInfraccionesPorGravedad.ExportOptions.Xlsx.SheetName")
        resources.ApplyResources(Me, "$this")
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(99, 99, 85, 61)
        Me.PageHeight = 2101
        Me.PageWidth = 2969
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.XrControlStyle1, Me.XrControlStyle2, Me.XrControlStyle3, Me.XrControlStyle4, Me.XrControlStyle5, Me.XrControlStyle6, Me.XrControlStyle7, Me.XrControlStyle8})
        Me.Version = "9.2"
        CType(Me.bindReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel3 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents pageFoot2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents pageFoot1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblFlota As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrControlStyle1 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents XrControlStyle2 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents XrControlStyle3 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents XrControlStyle4 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents XrControlStyle5 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents XrControlStyle6 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents XrControlStyle7 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents bindReport As System.Windows.Forms.BindingSource
    Friend WithEvents iConductor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iFechaInicial As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iFechaFinal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iImporte As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iInfraccion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iLimite As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iTiempo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblConductor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFechaInicio As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFechaFin As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblImporte As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInfraccion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLimite As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTiempo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DetailReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents DetailReport1 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail2 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrControlStyle8 As DevExpress.XtraReports.UI.XRControlStyle

End Class
